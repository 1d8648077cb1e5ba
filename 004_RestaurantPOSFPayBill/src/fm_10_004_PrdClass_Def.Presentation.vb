' Presentation code for the product class form. It routes focus from four text boxes to the
' fm_TrueKeyboard form, repaints selected cells in two product grids with a custom frame, recolors
' the add and edit sell-out radio pairs, and clears the add and edit panels. Each text box, on
' focus, stores itself in fm_TrueKeyboard.obj, so whichever box gained focus last is the current
' target. fm_TrueKeyboard is shown by the keyboard picture box and closed together with this form.
Option Strict On

Partial Public Class fm_10_004_PrdClass_Def
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closes the shared fm_TrueKeyboard form first so it does not stay open after this form is
    ''' gone, then disposes this form.
    ''' </summary>
    Private Sub fm_10_004_PrdClass_Def_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        fm_TrueKeyboard.Close()
        Me.Dispose()
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub

    ''' <summary>
    ''' All four GotFocus handlers do the same thing. Each points fm_TrueKeyboard.obj at its own
    ''' text box and sets NumStrFlag to "STR". A new text box must get a matching handler, or the
    ''' keyboard form keeps its previous target.
    ''' </summary>
    Private Sub txt_Add_ClassDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_ClassDesc.GotFocus
        fm_TrueKeyboard.obj = txt_Add_ClassDesc
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Add_Remarks_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_Remarks.GotFocus
        fm_TrueKeyboard.obj = txt_Add_Remarks
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Edit_ClassDesc_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_ClassDesc.GotFocus
        fm_TrueKeyboard.obj = txt_Edit_ClassDesc
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Edit_Remarks_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_Remarks.GotFocus
        fm_TrueKeyboard.obj = txt_Edit_Remarks
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    ''' <summary>
    ''' The order matters. SelectionBackColor is copied from BackColor before BackColor is
    ''' overridden. Unselected cells therefore show light green with dark green text, while selected
    ''' cells keep the grid's original background with blue text.
    ''' </summary>
    Private Sub dgv_NewPrdName_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_NewPrdName.CellFormatting
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue
        e.CellStyle.BackColor = Color.FromArgb(128, 255, 128)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    ''' <summary>
    ''' Paints only the background and selection-background parts that the grid asked for. For a
    ''' selected cell it then draws a custom frame over them, paints the remaining parts on top, and
    ''' sets Handled. For an unselected cell Handled stays False, so the grid paints the cell
    ''' normally.
    ''' </summary>
    Private Sub dgv_PrdName_CellPainting(sender As System.Object, e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdName.CellPainting
        Dim PaintParts As DataGridViewPaintParts = _
            e.PaintParts And (DataGridViewPaintParts.Background Or _
                              DataGridViewPaintParts.SelectionBackground)

        ' Paint the given parts on the target grid cell.
        e.Paint(e.ClipBounds, PaintParts)

        Dim ForeColor As Color = (DirectCast(sender, DataGridView)).RowHeadersDefaultCellStyle.ForeColor

        If (DirectCast(sender, DataGridView)).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then

            Dim startPoint As Integer = CInt(e.CellBounds.X + e.CellBounds.Width / 2 - 9)
            Dim startPoint_Y As Integer = e.CellBounds.Y + 2
            ' The inner frame sits one pixel in from the top-left corner and is five pixels
            ' smaller in each dimension. For a cell at (0,0) of size 100x20, the frame is
            ' (1,1,95,15), so it ends at x=96 and y=16.
            Dim rect As Rectangle = New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            Dim SelectionBackBrush As SolidBrush = New SolidBrush(e.CellStyle.BackColor)
            Dim Fill As SolidBrush = New SolidBrush(Color.Blue)
            ' The 12-pixel pen is centered on the cell's last row and column of pixels. Only about
            ' half of its width lands inside the cell, which gives a thick blue bottom edge and
            ' right edge.
            Dim Penn As Pen = New Pen(Fill, 12)

            Try
                e.Graphics.FillRectangle(SelectionBackBrush, e.CellBounds)
                e.Graphics.DrawLine(Penn, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(Penn, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, rect)

            Finally

                ' Dispose GDI+ objects.
                Penn.Dispose()
                ' Disposing in Finally releases the brushes and pen even if a Graphics call
                ' throws.
                Fill.Dispose()
                SelectionBackBrush.Dispose()
            End Try

            ' Paint specified parts of the cell except 
            ' "Background" and "SelectionBackground".
            Dim Parts As DataGridViewPaintParts = _
            e.PaintParts And Not PaintParts
            ' Content, borders and focus parts are painted after the custom fill so the text stays
            ' visible. Handled must be True, or the grid's default painting would overwrite the
            ' custom frame.
            e.Paint(e.ClipBounds, Parts)
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Same painting logic as dgv_PrdName, applied to the second grid. A change to one handler
    ''' likely needs the same change in the other.
    ''' </summary>
    Private Sub dgv_NewPrdName_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_NewPrdName.CellPainting
        Dim PaintParts As DataGridViewPaintParts = _
        e.PaintParts And (DataGridViewPaintParts.Background Or _
                          DataGridViewPaintParts.SelectionBackground)

        ' Paint the given parts on the target grid cell.
        e.Paint(e.ClipBounds, PaintParts)

        Dim ForeColor As Color = (DirectCast(sender, DataGridView)).RowHeadersDefaultCellStyle.ForeColor

        If (DirectCast(sender, DataGridView)).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then

            Dim startPoint As Integer = CInt(e.CellBounds.X + e.CellBounds.Width / 2 - 9)
            Dim startPoint_Y As Integer = e.CellBounds.Y + 2
            Dim rect As Rectangle = New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            Dim SelectionBackBrush As SolidBrush = New SolidBrush(e.CellStyle.BackColor)
            Dim Fill As SolidBrush = New SolidBrush(Color.Blue)
            Dim Penn As Pen = New Pen(Fill, 12)

            Try
                e.Graphics.FillRectangle(SelectionBackBrush, e.CellBounds)
                e.Graphics.DrawLine(Penn, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(Penn, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, rect)

            Finally

                ' Dispose GDI+ objects.
                Penn.Dispose()
                Fill.Dispose()
                SelectionBackBrush.Dispose()
            End Try

            ' Paint specified parts of the cell except 
            ' "Background" and "SelectionBackground".
            Dim Parts As DataGridViewPaintParts = _
            e.PaintParts And Not PaintParts
            e.Paint(e.ClipBounds, Parts)
            e.Handled = True

        End If
    End Sub

#Region "rdi FOR SELL_OUT / NONE_SELL_OUT "

    ''' <summary>
    ''' CheckedChanged fires on both buttons of a pair when the selection moves. The newly checked
    ''' button turns itself DarkRed and its partner purple, and the button being unchecked resets
    ''' itself to purple. The three other radio handlers follow the same rule.
    ''' </summary>
    Private Sub rdi_Edit_SELL_OUT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdi_Edit_SELL_OUT.CheckedChanged
        If rdi_Edit_SELL_OUT.Checked Then
            rdi_Edit_SELL_OUT.ForeColor = Color.DarkRed
            rdi_Edit_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Edit_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If
    End Sub

    Private Sub rdi_Edit_NonSELL_OUT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdi_Edit_NonSELL_OUT.CheckedChanged
        If rdi_Edit_NonSELL_OUT.Checked Then
            rdi_Edit_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Edit_NonSELL_OUT.ForeColor = Color.DarkRed
        Else
            rdi_Edit_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If
    End Sub

    Private Sub rdi_Add_SELL_OUT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdi_Add_SELL_OUT.CheckedChanged
        If rdi_Add_SELL_OUT.Checked Then
            rdi_Add_SELL_OUT.ForeColor = Color.DarkRed
            rdi_Add_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Add_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If
    End Sub

    Private Sub rdi_Add_NonSELL_OUT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdi_Add_NonSELL_OUT.CheckedChanged
        If rdi_Add_NonSELL_OUT.Checked Then
            rdi_Add_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Add_NonSELL_OUT.ForeColor = Color.DarkRed
        Else
            rdi_Add_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If
    End Sub

#End Region


#Region "清除資料"

    ''' <summary>
    ''' Unchecking both radios leaves neither selected. Through the CheckedChanged handlers, this
    ''' also resets the previously checked button's color to purple.
    ''' </summary>
    Private Sub Clean_gpb_EditPrdClass()
        txt_Edit_ClassDesc.Text = ""
        txt_Edit_Remarks.Text = ""
        rdi_Edit_SELL_OUT.Checked = False
        rdi_Edit_NonSELL_OUT.Checked = False
    End Sub

    ''' <summary>
    ''' Empties the add panel's text boxes and unchecks both of its sell-out radios in the same way
    ''' as the edit panel.
    ''' </summary>
    Private Sub Clean_gpb_AddPrdClass()
        txt_Add_ClassDesc.Text = ""
        txt_Add_Remarks.Text = ""
        rdi_Add_SELL_OUT.Checked = False
        rdi_Add_NonSELL_OUT.Checked = False
        txt_Add_Remarks.Text = ""
    End Sub

#End Region

End Class
