''' <summary>
''' Takes a from/to receipt number range, trimmed and uppercased, into fm_39_002_RCPT_BackFill's
''' shared range fields and refreshes its grid, where the range is applied only when both ends are
''' non-empty and is compared as text.
''' </summary>
Public Class fm_39_002_02_RCPT_NumSearch

    Private Sub fm_39_002_02_RCPT_NumSearch_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    '確定 -- 設定回填畫面的發票號碼區間並更新Grid
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        fm_39_002_RCPT_BackFill.gRcptNumber_Rng1 = UCase(Trim(txt_Number1.Text))
        fm_39_002_RCPT_BackFill.gRcptNumber_Rng2 = UCase(Trim(txt_Number2.Text))
        fm_39_002_RCPT_BackFill.Refresh_Grid()
        Me.Close()
    End Sub

    '離開
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

End Class
