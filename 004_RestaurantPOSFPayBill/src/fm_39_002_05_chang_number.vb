Imports System.Data.OleDb

Public Class fm_39_002_05_chang_number

    Private Sub fm_39_002_05_chang_number_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    '載入 -- 顯示點選那筆的發票號碼
    Private Sub fm_39_002_05_chang_number_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Convert.ToString turns a DBNull number into an empty string, so a record without a
        ' receipt number shows a blank label.
        lbl_OldNumber.Text = Convert.ToString(fm_39_002_RCPT_BackFill.grd_TranMas1.CurrentRow.Cells("RCPT_NUMBER").Value)
    End Sub

    '確定 -- 更改 Sel_SerNo 那筆的發票號碼
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ' Trimmed and uppercased before ChkRCPTNumber, so the stored number has the same form as
        ' the values the number search sends.
        txt_NewNumber.Text = UCase(Trim(txt_NewNumber.Text))
        If ChkRCPTNumber(txt_NewNumber.Text) = False Then
            Dim fm As New fm_Message(0, "請正確輸入發票格式!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        ' Opened before Try so the Catch can always roll back the single update.
        Dim OleDbT As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            ' Values bind by position: the new number, then Sel_SerNo, which UPDATE_NUM_Click set
            ' from the selected row.
            fm_39_002_RCPT_BackFill.ExecuteTranMasUpdate("UPDATE TRAN_MAS SET RCPT_NUMBER = ? WHERE SER_NO = ?", OleDbT, _
                txt_NewNumber.Text, fm_39_002_RCPT_BackFill.Sel_SerNo)
            OleDbT.Commit()
        Catch myException As Exception
            OleDbT.Rollback()
            Dim fm_Message As New fm_Message(2, "請連絡系統人員" + myException.Message, 0)
            fm_Message.ShowDialog()
        End Try

        ' Runs after either outcome, and Refresh_Grid selects the Sel_SerNo row again.
        fm_39_002_RCPT_BackFill.Refresh_Grid()
        Me.Close()
    End Sub

    '離開
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

End Class
