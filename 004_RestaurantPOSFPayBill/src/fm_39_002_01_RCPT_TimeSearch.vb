Public Class fm_39_002_01_RCPT_TimeSearch

    Private Sub fm_39_002_01_RCPT_TimeSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    '載入 -- 預設為 fm_39_001 選定的年月整月
    Private Sub fm_39_002_01_RCPT_TimeSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtp_Start.Value = DateSerial(Val(fm_39_002_RCPT_BackFill.strTmp_YEAR), Val(fm_39_002_RCPT_BackFill.strTmp_MONTH), 1)
        dtp_End.Value = DateAdd(DateInterval.Minute, -1, DateAdd(DateInterval.Month, 1, dtp_Start.Value))
    End Sub

    '確定 -- 設定回填畫面的查詢條件並更新Grid
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' gQueryStr is appended to the parent's SQL as is, so it starts with AND; the two times come
        ' from the pickers, never from typed text.
        fm_39_002_RCPT_BackFill.gQueryStr = " AND END_TIME >= to_date('" & Format(dtp_Start.Value, "yyyy/MM/dd HH:mm") & ":00','yyyy/MM/dd hh24:mi:ss')" & _
                                            " AND END_TIME <= to_date('" & Format(dtp_End.Value, "yyyy/MM/dd HH:mm") & ":59','yyyy/MM/dd hh24:mi:ss') "
        fm_39_002_RCPT_BackFill.gQueryStrToShow = "開立時間: " & Format(dtp_Start.Value, "yyyy/MM/dd HH:mm") & " ~ " & Format(dtp_End.Value, "yyyy/MM/dd HH:mm")
        fm_39_002_RCPT_BackFill.Refresh_Grid()
        Me.Close()
    End Sub

    '離開
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

End Class
