' Checks that the transaction grid has rows, saves the selected row's SER_NO in Sel_SerNo, and
' shows the time-change form embedded, maximized, inside Main_Form.
Partial Public Class fm_39_002_RCPT_BackFill
    Inherits System.Windows.Forms.Form

    Private Sub btn_EditEndTime_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_EditEndTime.Click
        v2number = ""
        If grd_TranMas1.Rows.Count < 1 Then
            Dim fm As New fm_Message(0, "目前尚無資料可供更改時間!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        ' Reads the row of the current cell, so grid focus decides which record is edited.
        Sel_SerNo = CStr(grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("SER_NO").Value)
        ' TopLevel must be False before Parent is assigned, since WinForms rejects a top-level
        ' form as a child control.
        fm_39_002_06_chang_time.TopLevel = False
        fm_39_002_06_chang_time.Parent = Main_Form
        fm_39_002_06_chang_time.WindowState = FormWindowState.Maximized
        fm_39_002_06_chang_time.Dock = DockStyle.Fill
        fm_39_002_06_chang_time.Show()
        fm_39_002_06_chang_time.BringToFront()
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

    End Sub
End Class
