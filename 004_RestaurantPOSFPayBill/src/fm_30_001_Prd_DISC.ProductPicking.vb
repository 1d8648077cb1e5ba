' Lets the user pick products for a discount on this form. It draws selected cells in the class
' and name grids with a blue outline. Clicked product names are looked up in PRD_MAS and added
' once each, by PRD_ID, to Q_Line3, whose new rows are expected to appear at the end of
' dgv_MealList. Four grids page by fixed row steps, and each grid keeps its position in its own
' temp_nowindex field. The discount textbox is tied to the on-screen keyboard, and two radio
' buttons switch its labels between amount and percent.
Partial Public Class fm_30_001_Prd_DISC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For a selected cell, the handler repaints the background in the normal back colour and draws
    ''' 12-pixel blue strokes along the bottom and right edges. It then draws a thin blue rectangle
    ''' inset by 1 pixel and 5 pixels smaller; a cell at (10,20) sized 100x40 gets the rectangle
    ''' (11,21,95,35). The remaining parts are painted on top and Handled is set. For an unselected
    ''' cell Handled stays False, so the grid also does its normal painting after the background
    ''' paint.
    ''' </summary>
    Private Sub dgv_PrdClass_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdClass.CellPainting

        ' Keeps only the background and selection-background bits that this paint request actually
        ' asked for.
        Dim paintParts As DataGridViewPaintParts = (e.PaintParts _
And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground))

        e.Paint(e.ClipBounds, paintParts)
        Dim _color As Color = CType(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        If CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected = True Then

            Dim x As Integer = CInt(e.CellBounds.X + (e.CellBounds.Width / 2) - 9)
            Dim y = e.CellBounds.Y + 2
            Dim rect As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            Dim back_color As New SolidBrush(e.CellStyle.BackColor)
            Dim fore_color As New SolidBrush(Color.Blue)
            Dim pn As New Pen(fore_color, 12)

            Try
                e.Graphics.FillRectangle(back_color, e.CellBounds)
                e.Graphics.DrawLine(pn, e.CellBounds.Left, e.CellBounds.Bottom - 1,
                    e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(pn, e.CellBounds.Right - 1, e.CellBounds.Top,
                    e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, rect)
            Finally
                pn.Dispose()
                fore_color.Dispose()
                back_color.Dispose()
            End Try

            ' These are all the requested parts not yet painted, such as content and border, drawn
            ' last so the text stays above the blue strokes.
            Dim paintPart2 As DataGridViewPaintParts = e.PaintParts And Not paintParts

            e.Paint(e.ClipBounds, paintPart2)
            ' Without this the grid would run its default painting and cover the custom strokes.
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Draws selected product-name cells exactly as dgv_PrdClass_CellPainting draws class cells.
    ''' </summary>
    Private Sub dgv_PrdName_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdName.CellPainting

        Dim paintParts As DataGridViewPaintParts = (e.PaintParts _
And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground))

        e.Paint(e.ClipBounds, paintParts)
        Dim _color As Color = CType(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        If CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected = True Then

            Dim x As Integer = CInt(e.CellBounds.X + (e.CellBounds.Width / 2) - 9)
            Dim y = e.CellBounds.Y + 2
            Dim rect As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            Dim back_color As New SolidBrush(e.CellStyle.BackColor)
            Dim fore_color As New SolidBrush(Color.Blue)
            Dim pn As New Pen(fore_color, 12)

            Try
                e.Graphics.FillRectangle(back_color, e.CellBounds)
                e.Graphics.DrawLine(pn, e.CellBounds.Left, e.CellBounds.Bottom - 1,
                    e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(pn, e.CellBounds.Right - 1, e.CellBounds.Top,
                    e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, rect)
            Finally
                pn.Dispose()
                fore_color.Dispose()
                back_color.Dispose()
            End Try

            Dim paintPart2 As DataGridViewPaintParts = e.PaintParts And Not paintParts

            e.Paint(e.ClipBounds, paintPart2)
            e.Handled = True

        End If
    End Sub

    Private Sub dgv_PrdName_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdName.CellFormatting

        ' Setting the selection fill to the normal back colour hides the standard selection
        ' highlight. Only the blue text and the painted outline then mark the selected cell.
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

    End Sub

    ''' <summary>
    ''' Double-click opens a product's combo contents, and only while btn_Change is visible. Header
    ''' clicks give index -1 and are ignored.
    ''' </summary>
    Private Sub dgv_PrdName_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdName.CellDoubleClick

        ' 當點選cell的時候，顯示該商品的下拉內容
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then

            If btn_Change.Visible Then

                ' Fills dgv_ComboData from the clicked cell's product name, then the name grid is
                ' hidden in favour of the combo grid.
                Show_Combo_Data(dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value)

                dgv_PrdName.Visible = False
                dgv_ComboData.Visible = True
                gpb_PrdName.Text = "<" & dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value & ">  套餐內容 清單"

            End If
        End If

    End Sub

    ''' <summary>
    ''' A single click adds the clicked product to Q_Line3, but only while pnl_DiscPrice is shown.
    ''' When the panel is hidden, every pick made so far is cleared instead.
    ''' </summary>
    Private Sub dgv_PrdName_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdName.CellClick

        ' 確保有設定過折扣商品才可動作
        Dim dt As New DataSet
        If Not pnl_DiscPrice.Visible Then
            Q_Line3.Clear()
            Exit Sub
        End If

        Dim prdId, prdName, prdPrice As String
        Dim Q_Str_temp As String

        ' Empty cells in the grid hold no product, so clicking them adds nothing.
        If dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value = "" Then
            Exit Sub
        End If


        prdName = dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value


        ' Single quotes in the name are doubled so that a name such as O'Neil stays inside the SQL
        ' string literal.
        Q_Str_temp = "select * from PRD_MAS where PRD_CH_NAME = '" & prdName.Replace("'", "''") & "' "
        Main_Form.fOraCon.SELECT_SQL_Execute(dt, Q_Str_temp)

        ' If several PRD_MAS rows share the name, only the first returned row supplies PRD_ID and
        ' PRICE.
        If dt.Tables(0).Rows.Count > 0 Then
            prdId = dt.Tables(0).Rows(0).Item("PRD_ID").ToString.Trim
            prdPrice = dt.Tables(0).Rows(0).Item("PRICE").ToString.Trim

            ' 確認該商品不存在才新增
            Dim OK_NO_dr As DataRow()
            ' A product whose PRD_ID is already in Q_Line3 is not added again, so repeated clicks
            ' leave one entry.
            OK_NO_dr = Q_Line3.Select("PRD_ID='" & prdId & "'")

            If OK_NO_dr.Length < 1 Then
                ' row is a form-level field that btn_AllAdd_Click also writes.
                row = Q_Line3.NewRow()
                row("PRD_ID") = prdId
                row("PRD_NAME") = prdName
                row("PRICE") = prdPrice
                Q_Line3.Rows.Add(row)
                ' Sizes the newest meal-list row, which relies on the added table row showing up
                ' as the last grid row.
                dgv_MealList.Rows(dgv_MealList.RowCount - 1).Height = RowHeight

            End If
        End If


    End Sub


    ''' <summary>
    ''' Adds every non-null product name in the grid, cell by cell, with the same lookup and PRD_ID
    ''' check as a single click. Unlike a single click, it does not check whether pnl_DiscPrice is
    ''' visible.
    ''' </summary>
    Private Sub btn_AllAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AllAdd.Click
        Dim prdId, prdName, prdPrice As String, sql As String
        Dim dt As New DataSet
        Dim i, j As Integer

        'i 是row 累數
        For i = 0 To dgv_PrdName.RowCount - 1
            'j 是column累數
            For j = 0 To dgv_PrdName.Rows(i).Cells.Count - 1

                If IsDBNull(dgv_PrdName.Rows(i).Cells(j).Value) Then
                    Continue For
                Else
                    prdName = dgv_PrdName.Rows(i).Cells(j).Value
                End If

                sql = "select * from PRD_MAS where PRD_CH_NAME = '" & prdName.Replace("'", "''") & "' "
                Main_Form.fOraCon.SELECT_SQL_Execute(dt, sql)

                If dt.Tables(0).Rows.Count > 0 Then
                    prdId = dt.Tables(0).Rows(0).Item("PRD_ID").ToString.Trim
                    prdPrice = dt.Tables(0).Rows(0).Item("PRICE").ToString.Trim

                    ' 確認該商品不存在才新增
                    Dim OK_NO_dr As DataRow()
                    OK_NO_dr = Q_Line3.Select("PRD_ID='" & prdId & "'")

                    If OK_NO_dr.Length < 1 Then
                        row = Q_Line3.NewRow()
                        row("PRD_ID") = prdId
                        row("PRD_NAME") = prdName
                        row("PRICE") = prdPrice
                        Q_Line3.Rows.Add(row)
                        dgv_MealList.Rows(dgv_MealList.RowCount - 1).Height = RowHeight

                    End If
                End If
            Next
        Next

    End Sub

    Private Sub btn_AllDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AllDel.Click

        ' Removes every pick at once.
        Q_Line3.Rows.Clear()

    End Sub

    Private Sub dgv_MealList_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MealList.CellClick
        ' Any click on any cell of the meal list removes that whole row.
        dgv_MealList.Rows.RemoveAt(dgv_MealList.CurrentRow.Index)
    End Sub

    ''' <summary>
    ''' Moves the meal list up by 7 rows and never goes past row 0. For example, position 10 goes to
    ''' 3, and position 5 goes to 0.
    ''' </summary>
    Private Sub btn_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Up.Click
        If Q_Line3.Rows.Count < 1 Then Exit Sub
        If temp_nowindex_MealList - 7 > 0 Then
            temp_nowindex_MealList = temp_nowindex_MealList - 7
            dgv_MealList.FirstDisplayedScrollingRowIndex = temp_nowindex_MealList
        ElseIf temp_nowindex_MealList - 7 <= 0 Then
            temp_nowindex_MealList = 0
            dgv_MealList.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Moves the meal list down by 7 rows. With 20 rows at position 14, the sum 21 is not below 20,
    ''' so the list scrolls to (20\7)*7 = 14 and the stored index is left unchanged. When position+7
    ''' equals the row count exactly, neither branch runs and nothing moves.
    ''' </summary>
    Private Sub btn_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Down.Click
        If Q_Line3.Rows.Count < 1 Then Exit Sub
        If temp_nowindex_MealList + 7 < dgv_MealList.Rows.Count Then
            temp_nowindex_MealList = temp_nowindex_MealList + 7
            dgv_MealList.FirstDisplayedScrollingRowIndex = temp_nowindex_MealList
        ElseIf temp_nowindex_MealList + 7 > dgv_MealList.Rows.Count Then
            dgv_MealList.FirstDisplayedScrollingRowIndex = (dgv_MealList.Rows.Count \ 7) * 7
        End If
    End Sub

    ''' <summary>
    ''' Moves the product-name grid up by 5 rows, clamped at row 0.
    ''' </summary>
    Private Sub btn_PrdName_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdName_Prev.Click

        If temp_nowindex_PrdName - 5 > 0 Then
            temp_nowindex_PrdName = temp_nowindex_PrdName - 5
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdName
        ElseIf temp_nowindex_PrdName - 5 <= 0 Then
            temp_nowindex_PrdName = 0
            dgv_PrdName.FirstDisplayedScrollingRowIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' The end of the name list is temp_prdname_quonum rather than the grid's row count. With 12 at
    ''' position 10, the sum 15 reaches the end, so the grid scrolls to (12\5)*5 = 10.
    ''' </summary>
    Private Sub btn_PrdName_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdName_Next.Click

        If temp_nowindex_PrdName + 5 < temp_prdname_quonum Then
            temp_nowindex_PrdName = temp_nowindex_PrdName + 5
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdName
        ElseIf temp_nowindex_PrdName + 5 >= temp_prdname_quonum Then
            dgv_PrdName.FirstDisplayedScrollingRowIndex = (temp_prdname_quonum \ 5) * 5
        End If

    End Sub

    ''' <summary>
    ''' Moves the class grid up by 2 rows, clamped at row 0.
    ''' </summary>
    Private Sub btn_PrdClass_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Prev.Click

        If temp_nowindex_PrdClass - 2 > 0 Then
            temp_nowindex_PrdClass = temp_nowindex_PrdClass - 2
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdClass
        ElseIf temp_nowindex_PrdClass - 2 <= 0 Then
            temp_nowindex_PrdClass = 0
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' At the end, the class grid snaps to the last even row below temp_prdclass_quonum; with 7
    ''' that is (7\2)*2 = 6.
    ''' </summary>
    Private Sub btn_PrdClass_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Next.Click

        If temp_nowindex_PrdClass + 2 < temp_prdclass_quonum Then
            temp_nowindex_PrdClass = temp_nowindex_PrdClass + 2
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdClass
        ElseIf temp_nowindex_PrdClass + 2 >= temp_prdclass_quonum Then
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = (temp_prdclass_quonum \ 2) * 2
        End If


    End Sub
    ''' <summary>
    ''' Moves the discount grid up by 4 rows, but only when Q_Line4 has rows.
    ''' </summary>
    Private Sub btn_Disc_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Disc_Prev.Click

        If Q_Line4.Rows.Count < 1 Then Exit Sub
        If temp_nowindex_DiscPrd - 4 > 0 Then
            temp_nowindex_DiscPrd = temp_nowindex_DiscPrd - 4
            dgv_Disc.FirstDisplayedScrollingRowIndex = temp_nowindex_DiscPrd
        ElseIf temp_nowindex_DiscPrd - 4 <= 0 Then
            temp_nowindex_DiscPrd = 0
            dgv_Disc.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Moves the discount grid down by 4 rows. At the end it snaps to the last multiple of 4; with
    ''' 10 rows that is 8. As in the meal list, position+4 equal to the row count causes no move.
    ''' </summary>
    Private Sub btn_DiscNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DiscNext.Click

        If Q_Line4.Rows.Count < 1 Then Exit Sub
        If temp_nowindex_DiscPrd + 4 < dgv_Disc.Rows.Count Then
            temp_nowindex_DiscPrd = temp_nowindex_DiscPrd + 4
            dgv_Disc.FirstDisplayedScrollingRowIndex = temp_nowindex_DiscPrd
        ElseIf temp_nowindex_DiscPrd + 4 > dgv_Disc.Rows.Count Then
            dgv_Disc.FirstDisplayedScrollingRowIndex = (dgv_Disc.Rows.Count \ 4) * 4
        End If
    End Sub

    Private Sub txt_DiscPrice_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txt_DiscPrice.MouseClick
        ' Makes txt_DiscPrice the keyboard's target in numeric mode. The textbox has to be clicked
        ' before the keyboard picture, or the keyboard types into whatever control was set last.
        fm_TrueKeyboard.obj = txt_DiscPrice
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub

    Private Sub rob_DiffMon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rob_DiffMon.Click
        ' Switches the labels to an amount of money with the unit 元.
        If rob_DiffMon.Checked Then
            lbl_DiscDesc.Text = "元"
            lbl_DiscPrice.Text = "折扣金頠"
        End If

    End Sub

    Private Sub rob_DiffPercent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rob_DiffPercent.Click
        ' Switches the labels to a percentage with the unit %.
        If rob_DiffPercent.Checked Then
            lbl_DiscDesc.Text = "%"
            lbl_DiscPrice.Text = "折扣百分比"
        End If

    End Sub

End Class
