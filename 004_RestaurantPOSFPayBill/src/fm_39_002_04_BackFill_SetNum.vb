''' <summary>
''' Asks for a starting receipt number and a count, checks the number with ChkRCPTNumber, and hands
''' both to fm_39_002_RCPT_BackFill through its shared fields before calling its
''' FillBack_RcptNumber.
''' </summary>
Public Class fm_39_002_04_BackFill_SetNum

    Private Sub fm_39_002_04_BackFill_SetNum_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    '確定 -- 交回起始號碼與張數, 由回填畫面自點選的那筆往上回填
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        txt_RcptNumber.Text = UCase(Trim(txt_RcptNumber.Text))
        If ChkRCPTNumber(txt_RcptNumber.Text) = False Then
            Dim fm As New fm_Message(0, "請正確輸入發票格式!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        fm_39_002_RCPT_BackFill.gFillBack_RcptNumber = txt_RcptNumber.Text
        ' The count is stored as text without a check. FillBack_RcptNumber reads it with Val and
        ' exits when it is empty.
        fm_39_002_RCPT_BackFill.gFillBack_Num = Trim(txt_Num.Text)
        Me.Close()
        fm_39_002_RCPT_BackFill.FillBack_RcptNumber()
    End Sub

    '離開
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

End Class
