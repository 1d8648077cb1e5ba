Imports System.Data.OleDb

Public Class fm_39_002_06_chang_time

    Private Sub fm_39_002_06_chang_time_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    '載入 -- 顯示點選那筆的開立時間
    Private Sub fm_39_002_06_chang_time_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the END_TIME of the BackFill grid's current row, so this screen must open while a
        ' row is current.
        dtp_EndTime.Value = fm_39_002_RCPT_BackFill.grd_TranMas1.CurrentRow.Cells("END_TIME").Value
        ' The old time stays in the label while the picker is being edited.
        lbl_OldTime.Text = Format(dtp_EndTime.Value, "yyyy/MM/dd HH:mm:ss")
    End Sub

    '確定 -- 更改 Sel_SerNo 那筆的開立時間
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim OleDbT As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            ' The picker value is formatted with HH to match hh24 in to_date, so 9:30 PM goes as
            ' 21:30:00. Values bind by position: the time, then Sel_SerNo.
            fm_39_002_RCPT_BackFill.ExecuteTranMasUpdate("UPDATE TRAN_MAS SET END_TIME = to_date(?,'yyyy/MM/dd hh24:mi:ss') WHERE SER_NO = ?", OleDbT, _
                Format(dtp_EndTime.Value, "yyyy/MM/dd HH:mm:ss"), fm_39_002_RCPT_BackFill.Sel_SerNo)
            OleDbT.Commit()
        Catch myException As Exception
            OleDbT.Rollback()
            Dim fm_Message As New fm_Message(2, "請連絡系統人員" + myException.Message, 0)
            fm_Message.ShowDialog()
        End Try

        ' Runs after success or rollback, and Refresh_Grid selects the Sel_SerNo row again so the
        ' edited record stays highlighted.
        fm_39_002_RCPT_BackFill.Refresh_Grid()
        Me.Close()
    End Sub

    '離開
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

End Class
