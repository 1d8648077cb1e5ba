' Handles the grids and buttons of a product definition screen. It paints a custom frame on the
' selected cell of the class and product grids and an image on marked flavor-group cells. Clicks
' move from class to product to flavor group, fixed-step buttons page each grid, and other buttons
' switch which group box fills the editing area. A class click fills the product grid through
' Show_PrdName, and a product click fills the edit fields through Show_PrdNameInfo and then loads
' the flavor groups. Form fields FPRD_CLASS, FPRD_ID, FPRD_CLASS_NAME and FFLAVOR_CLASS carry the
' current selection between handlers, and the buttons stop with a message while the value they
' need is blank. Q_Line4 holds a 0/1 mark for each flavor-group cell, which the flavor painter
' reads and the flavor click handler flips.
Partial Public Class fm_10_001_PrdDef
    Inherits Form

#Region "自定function、sub"


#Region "畫面處理.DataGridView"

    '**********------forms.datagridview移动时改变单元背景颜色  2009-11-23 19:05:34
    Private Sub dgv_PrdClass_CellPainting(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) _
        Handles dgv_PrdClass.CellPainting

        ' Paints only the background layers first, by masking PaintParts down to Background and
        ' SelectionBackground, so that the custom frame sits on top of the fill and the remaining
        ' parts can be painted over it later.
        Dim paintParts As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintParts)
        Dim foreBrush As Color = CType(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        ' Only the selected cell gets the frame; every other cell leaves e.Handled False, so the
        ' grid paints the rest of that cell itself.
        If (CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected) Then

            Dim x As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 9
            Dim y As Integer = e.CellBounds.Y + 2
            ' The inner outline is inset by one pixel and shrunk by five, e.g. a 100x40 cell at
            ' (0,0) gives the rectangle (1,1,95,35).
            Dim rect As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            Dim br As New SolidBrush(e.CellStyle.BackColor)
            Dim br1 As New SolidBrush(Color.Blue)
            ' A 12-pixel pen is centred on the line it draws, so the bottom and right edges come
            ' out as thick blue bars.
            Dim p As New Pen(br1, 12)


            ' Finally releases the pen and both brushes even if a drawing call throws, so no GDI+
            ' handles are left behind on each repaint.
            Try
                '绘制单元格背景  
                e.Graphics.FillRectangle(br, e.CellBounds)
                ' Draws the bottom edge, then the right edge, forming an L-shaped bar along the
                ' lower right of the cell.
                e.Graphics.DrawLine(p, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(p, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, rect)
            Finally
                p.Dispose()
                br1.Dispose()
                br.Dispose()
            End Try


            ' Paints every part not painted in the first call, such as content and border, so the
            ' text appears over the frame; Handled = True then stops the grid from repainting the
            ' cell and wiping the frame out.
            Dim paintPart As DataGridViewPaintParts = e.PaintParts And Not paintParts
            e.Paint(e.ClipBounds, paintPart)
            e.Handled = True

        End If

    End Sub

    '**********------forms.datagridview移动时改变单元背景颜色  2009-11-23 19:05:34
    Private Sub dgv_PrdName_CellPainting(ByVal sender As Object, _
         ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) _
         Handles dgv_PrdName.CellPainting

        ' Uses the same drawing as dgv_PrdClass_CellPainting for the product grid; keep the two in
        ' step if both grids must look alike.
        Dim paintParts As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintParts)
        Dim foreBrush As Color = CType(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        If (CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected) Then

            Dim x As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 9
            Dim y As Integer = e.CellBounds.Y + 2
            Dim rect As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            Dim br As New SolidBrush(e.CellStyle.BackColor)
            Dim br1 As New SolidBrush(Color.Blue)
            Dim p As New Pen(br1, 12)


            Try
                '绘制单元格背景  
                e.Graphics.FillRectangle(br, e.CellBounds)
                e.Graphics.DrawLine(p, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(p, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, rect)
            Finally
                p.Dispose()
                br1.Dispose()
                br.Dispose()
            End Try


            Dim paintPart As DataGridViewPaintParts = e.PaintParts And Not paintParts
            e.Paint(e.ClipBounds, paintPart)
            e.Handled = True

        End If

    End Sub

    '**********------forms.datagridview移动时改变单元背景颜色  2009-11-23 19:05:34
    Private Sub dgv_FlavorGroup_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) _
          Handles dgv_FlavorGroup.CellPainting

        ' Skips header cells, where an index is -1, and calls that do not ask for the background,
        ' so the image is drawn only once, with the background pass.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso _
            (e.PaintParts And DataGridViewPaintParts.Background) = DataGridViewPaintParts.Background Then
            Try
                ' Q_Line4 is indexed by the same row and column as the grid cell, so its layout
                ' must match dgv_FlavorGroup; a DBNull mark leaves the default painting.
                If IsDBNull(Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex)) = False Then

                    ' A mark of 0 returns with Handled still False, so the grid paints normally;
                    ' only a mark of 1 draws cellBackImage1, and any other value also falls
                    ' through to the default painting.
                    If Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex) = 0 Then
                        Exit Sub
                    ElseIf Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex) = 1 Then

                        Dim paintParts As DataGridViewPaintParts

                        paintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
                        e.Paint(e.ClipBounds, paintParts)

                        ' The image's left edge is placed 25 pixels left of the cell's centre;
                        ' Width / 2 is a Double and the sum is rounded to Integer, e.g. X=0 and
                        ' Width=121 give 35.5, which becomes 36.
                        Dim x As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 25
                        Dim y As Integer = e.CellBounds.Y + 2
                        e.Graphics.DrawImage(cellBackImage1, x, y)

                        Dim paintPart As DataGridViewPaintParts = e.PaintParts And Not paintParts
                        e.Paint(e.ClipBounds, paintPart)

                        e.Handled = True
                    End If
                End If

            Catch er As Exception
                ' An error from reading Q_Line4 or from drawing is shown in a modal fm_Message
                ' with the exception text, instead of leaving the paint event.
                Dim rMsg As fm_Message = New fm_Message(2, "請連絡系統人員" & er.Message, 0)
                rMsg.ShowDialog()
            End Try
        End If

    End Sub

    Private Sub dgv_PrdClass_CellClick(ByVal sender As Object, _
          ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
          Handles dgv_PrdClass.CellClick

        ' Resets the buttons, edit fields and radio pairs before checking the click, so a click on
        ' a header or empty cell leaves no details of the previous product on screen.
        btn_FlavorClass.Enabled = False
        btn_Edit_FORCE_FLAVOR.Enabled = False

        txt_Edit_PrdClass.Text = ""
        txt_Edit_PrdID.Text = ""
        txt_Edit_PrdName.Text = ""
        txt_Edit_PrdChName.Text = ""
        txt_Edit_Price.Text = ""

        rdi_Edit_Shelf.Checked = False
        rdi_Edit_Unshelf.Checked = False
        rdi_Edit_OrderAloneEnable.Checked = False
        rdi_Edit_OrderAloneDisable.Checked = False
        rdi_Edit_SELL_OUT.Checked = False
        rdi_Edit_NonSELL_OUT.Checked = False
        rdi_Edit_FreeFlagEnable.Checked = False
        rdi_Edit_FreeFlagDisable.Checked = False
        rdi_Edit_CHK_CUR_QTY.Checked = False
        rdi_Edit_NonCHK_CUR_QTY.Checked = False
        rdi_Edit_FORCE_FLAVOR.Checked = False
        rdi_Edit_NonFORCE_FLAVOR.Checked = False

        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If IsDBNull(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                FPanelKind = "3"
                ' Get_Dsc is given PRD_CLASS, PRD_CLASS_DEF, CLASS_DESC and the displayed cell
                ' text; its result becomes FPRD_CLASS, which filters the product grid and is later
                ' required by btn_AddPrd_Click.
                FPRD_CLASS = Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value)
                Show_PrdName(FPRD_CLASS)
                FPRD_CLASS_NAME = dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value
                btn_PrdInfo.Enabled = True
                btn_FlavorClass.Enabled = False
                btn_AddPrd.Enabled = True
                btn_EditPrd.Enabled = False

                '秀出位置資訊
                Dim mNO_row As Integer = e.RowIndex + 1
                Dim mNO_col As Integer = e.ColumnIndex + 1
                ' Builds the position label from 1-based row and column numbers, two digits each,
                ' e.g. row index 2 and column index 0 give "0301".
                Dim mNO As String = Format(mNO_row, "00") & Format(mNO_col, "00")
                lbl_FunMapNo.Text = mNO

                ' The product grid has just been refilled, so its paging offset, which btn_Upload2
                ' and btn_Download2 use, starts again from the top.
                temp_nowindex = 0

            End If
        Else
            ' A header click passes an empty class, which refills the product grid for no class.
            Show_PrdName("")
        End If

    End Sub

    Private Sub dgv_PrdName_CellClick(ByVal sender As Object, _
              ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
              Handles dgv_PrdName.CellClick


        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If IsDBNull(dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                FPanelKind = "4"
                ' Uses the same lookup pattern against PRD_MAS and PRD_NAME to get FPRD_ID; both
                ' the id and the displayed name go to Show_PrdNameInfo, whose query must match
                ' both.
                FPRD_ID = Get_Dsc("PRD_ID", "PRD_MAS", "PRD_NAME", dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value)
                Show_PrdNameInfo(FPRD_CLASS, FPRD_ID, dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value)

                '秀出位置資訊
                Dim mNO_row As Integer = e.RowIndex + 1
                Dim mNO_col As Integer = e.ColumnIndex + 1
                Dim mNO As String = Format(mNO_row, "00") & Format(mNO_col, "00")
                lbl_FunMapNo2.Text = mNO

                SPRD_ID = FPRD_ID
                ShowFlavorGroup()
                ' The items shown are for the first group (none without groups), not one the user
                ' picked.
                If dgv_FlavorGroup.RowCount > 0 Then Fun_ClickFlavorGroupList()
                ' The forced-flavour button is enabled here even though Show_PrdNameInfo has
                ' already set it from whether the query found a row.
                btn_Edit_FORCE_FLAVOR.Enabled = True

                ' Shows the info box filling the editing area and focuses the name field; unlike
                ' btn_PrdInfo_Click, this does not hide the flavour and add boxes.
                gpb_PrdInfo.Visible = True
                gpb_PrdInfo.Dock = DockStyle.Fill
                txt_Edit_PrdName.Focus()
                btn_PrdInfo.Enabled = True
                btn_FlavorClass.Enabled = True
                btn_AddPrd.Enabled = True
                btn_EditPrd.Enabled = True
                btn_PrdInfo.Enabled = True
            Else
                ' The empty strings query a blank PRD_ID and PRD_NAME; when no row matches, the
                ' else branch of Show_PrdNameInfo blanks the fields and disables the flavour
                ' buttons.
                Show_PrdNameInfo("", "", "")
            End If
        Else
            Show_PrdNameInfo("", "", "")
        End If


    End Sub

    Private Sub dgv_FlavorGroup_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles dgv_FlavorGroup.CellClick


        ' Clears the price-difference flag and its text on every click, even one that selects
        ' nothing.
        DIF_MON_FLAG = False
        txt_FlavorItemDifMon.Text = ""

        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If IsDBNull(dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                ' Blank cells are skipped along with DBNull ones, so clicking padding in the group
                ' grid neither loads items nor flips a mark.
                If dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value <> "" Then
                    FFLAVOR_CLASS = Get_Dsc("FLAVOR_CLASS", "FLAVOR_CLASS_DEF", "DESCPT", dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value)
                    Show_FlavorItem(FFLAVOR_CLASS)
                    ' When FSetFlavorClass is 1, the click also flips the Q_Line4 mark that
                    ' dgv_FlavorGroup_CellPainting reads: 1 becomes 0, and any other value becomes
                    ' 1.
                    If FSetFlavorClass = 1 Then
                        If Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex) = 1 Then
                            Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex) = 0
                        Else
                            Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex) = 1
                        End If
                    End If

                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Fills the info box from one query; the first row supplies every field except the class text,
    ''' which joins the descriptions of all returned rows. Single quotes in the id and name are
    ''' doubled, so an apostrophe stays inside the SQL literal.
    ''' </summary>
    Private Sub Show_PrdNameInfo(ByVal pPrd_CLASS As String, ByVal pPrd_ID As String, ByVal pPrd_Name As String)

        Dim mRow_No As Integer
        Dim mDataSet As DataSet
        Dim sqlstring As String

        Dim mTempClassName As String = ""
        mDataSet = New DataSet
        ' PRD_GROUP_DEF links the product to PRD_CLASS_DEF, so a product placed in several classes
        ' returns one row per class.
        sqlstring = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.* from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c " &
                    " where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and a.PRD_ID='" & Replace(pPrd_ID, "'", "''") & "'" &
                    "and a.PRD_NAME ='" & Replace(pPrd_Name, "'", "''") & "'"

        '----依PRD_ID 讀PRD_MAS
        Main_Form.fOraCon.SELECT_SQL_Execute(mDataSet, sqlstring)

        If mDataSet.Tables(0).Rows.Count > 0 Then

            ' Joins the class descriptions with "、", e.g. rows "Rice" and "Set" give "Rice、Set".
            For mRow_No = 0 To mDataSet.Tables(0).Rows.Count - 1
                If mTempClassName = "" Then
                    mTempClassName = mTempClassName & "" & mDataSet.Tables(0).Rows(mRow_No).Item("CLASS_DESC").ToString
                Else
                    mTempClassName = mTempClassName & "、" & mDataSet.Tables(0).Rows(mRow_No).Item("CLASS_DESC").ToString
                End If
            Next

            txt_Edit_PrdClass.Text = mTempClassName
            txt_Edit_PrdID.Text = mDataSet.Tables(0).Rows(0).Item("PRD_ID").ToString
            txt_Edit_PrdName.Text = mDataSet.Tables(0).Rows(0).Item("PRD_NAME").ToString
            txt_Edit_PrdChName.Text = mDataSet.Tables(0).Rows(0).Item("PRD_CH_NAME").ToString
            txt_Edit_Price.Text = mDataSet.Tables(0).Rows(0).Item("PRICE").ToString
            ' The field text is compared numerically with 1, so only a value equal to 1 checks the
            ' Enable radio, and any other number checks the Disable one; the other flag pairs
            ' below follow the same rule.
            If mDataSet.Tables(0).Rows(0).Item("ORDER_ALONE").ToString = 1 Then
                rdi_Edit_OrderAloneEnable.Checked = True
                rdi_Edit_OrderAloneDisable.Checked = False
            Else
                rdi_Edit_OrderAloneEnable.Checked = False
                rdi_Edit_OrderAloneDisable.Checked = True
            End If
            If mDataSet.Tables(0).Rows(0).Item("SELL_OUT").ToString = 1 Then
                rdi_Edit_SELL_OUT.Checked = True
                rdi_Edit_NonSELL_OUT.Checked = False
            Else
                rdi_Edit_SELL_OUT.Checked = False
                rdi_Edit_NonSELL_OUT.Checked = True
            End If
            If mDataSet.Tables(0).Rows(0).Item("FORCE_FLAVOR").ToString = 1 Then
                rdi_Edit_FORCE_FLAVOR.Checked = True
                rdi_Edit_NonFORCE_FLAVOR.Checked = False
            Else
                rdi_Edit_FORCE_FLAVOR.Checked = False
                rdi_Edit_NonFORCE_FLAVOR.Checked = True
            End If

            txt_Edit_Remarks.Text = mDataSet.Tables(0).Rows(0).Item("REMARKS").ToString
            If mDataSet.Tables(0).Rows(0).Item("FREE_FLAG").ToString = 1 Then
                rdi_Edit_FreeFlagEnable.Checked = True
                rdi_Edit_FreeFlagDisable.Checked = False
            Else
                rdi_Edit_FreeFlagEnable.Checked = False
                rdi_Edit_FreeFlagDisable.Checked = True
            End If
            ' The combo's Text is set straight from COMBO_CLASS, so the value appears even if it
            ' is not one of the list items.
            cmb_Edit_ComboClass.Text = mDataSet.Tables(0).Rows(0).Item("COMBO_CLASS").ToString
            If mDataSet.Tables(0).Rows(0).Item("SHELF").ToString = 1 Then
                rdi_Edit_Shelf.Checked = True
                rdi_Edit_Unshelf.Checked = False
            Else
                rdi_Edit_Shelf.Checked = False
                rdi_Edit_Unshelf.Checked = True
            End If

            If mDataSet.Tables(0).Rows(0).Item("CHK_CUR_QTY").ToString = 1 Then
                rdi_Edit_CHK_CUR_QTY.Checked = True
                rdi_Edit_NonCHK_CUR_QTY.Checked = False
            Else
                rdi_Edit_CHK_CUR_QTY.Checked = False
                rdi_Edit_NonCHK_CUR_QTY.Checked = True
            End If
            If mDataSet.Tables(0).Rows(0).Item("PRT_PROMPT").ToString = 1 Then
                rdi_Edit_PrtPrompt.Checked = True
                rdi_Edit_NonPrtPrompt.Checked = False
            Else
                rdi_Edit_PrtPrompt.Checked = False
                rdi_Edit_NonPrtPrompt.Checked = True
            End If
            txt_Edit_PrtTitle.Text = mDataSet.Tables(0).Rows(0).Item("PRT_CLASS_LST").ToString

            ' The flavour and forced-flavour buttons are enabled only when the query returned a
            ' row.
            btn_FlavorClass.Enabled = True
            btn_Edit_FORCE_FLAVOR.Enabled = True
        Else
            btn_FlavorClass.Enabled = False
            btn_Edit_FORCE_FLAVOR.Enabled = False

            txt_Edit_PrdClass.Text = ""
            txt_Edit_PrdID.Text = ""
            txt_Edit_PrdName.Text = ""
            txt_Edit_PrdChName.Text = ""
            txt_Edit_Price.Text = ""


            rdi_Edit_Shelf.Checked = False
            rdi_Edit_Unshelf.Checked = False
            rdi_Edit_OrderAloneEnable.Checked = False
            rdi_Edit_OrderAloneDisable.Checked = False
            rdi_Edit_SELL_OUT.Checked = False
            rdi_Edit_NonSELL_OUT.Checked = False
            rdi_Edit_FreeFlagEnable.Checked = False
            rdi_Edit_FreeFlagDisable.Checked = False
            rdi_Edit_CHK_CUR_QTY.Checked = False
            rdi_Edit_NonCHK_CUR_QTY.Checked = False
            rdi_Edit_FORCE_FLAVOR.Checked = False
            rdi_Edit_NonFORCE_FLAVOR.Checked = False
        End If

    End Sub

    '往上翻頁
    Private Sub btn_Upload1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload1.Click

        ' Steps back three rows and clamps at the top, e.g. index 4 goes to 1, and index 3 or less
        ' goes to 0.
        If temp_nowindex_Class - 3 > 0 Then
            temp_nowindex_Class = temp_nowindex_Class - 3
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
        ElseIf temp_nowindex_Class - 3 <= 0 Then
            temp_nowindex_Class = 0
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = 0
        End If


    End Sub

    '往下翻頁
    Private Sub btn_Download1_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles btn_Download1.Click

        ' Steps forward three rows; once that would reach the count, it jumps to the last multiple
        ' of 3, e.g. with a count of 10, index 6 goes to 9, and index 9 stays at (10\3)*3 = 9.
        If temp_nowindex_Class + 3 < temp_prdclass_quonum Then
            temp_nowindex_Class = temp_nowindex_Class + 3
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
        ElseIf temp_nowindex_Class + 3 >= temp_prdclass_quonum Then
            temp_nowindex_Class = (temp_prdclass_quonum \ 3) * 3
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = (temp_prdclass_quonum \ 3) * 3
        End If

    End Sub

    '往上翻頁
    Private Sub btn_Upload2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload2.Click

        ' The product grid pages in steps of six rows, with the same clamp at 0.
        If temp_nowindex - 6 > 0 Then
            temp_nowindex = temp_nowindex - 6
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf temp_nowindex - 6 <= 0 Then
            temp_nowindex = 0
            dgv_PrdName.FirstDisplayedScrollingRowIndex = 0
        End If


    End Sub

    '往下翻頁
    Private Sub btn_Download2_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles btn_Download2.Click

        ' E.g. with a count of 20, index 12 goes to 18, and index 18 goes to (20\6)*6 = 18.
        If temp_nowindex + 6 < temp_prdname_quonum Then
            temp_nowindex = temp_nowindex + 6
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf temp_nowindex + 6 >= temp_prdname_quonum Then
            temp_nowindex = (temp_prdname_quonum \ 6) * 6
            dgv_PrdName.FirstDisplayedScrollingRowIndex = (temp_prdname_quonum \ 6) * 6
        End If

    End Sub

    '往上翻頁
    Private Sub btn_Upload3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload3.Click

        ' The flavour-group grid pages in steps of three, with its own offset
        ' temp_nowindex_flavor.
        If temp_nowindex_flavor - 3 > 0 Then
            temp_nowindex_flavor = temp_nowindex_flavor - 3
            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = temp_nowindex_flavor
        ElseIf temp_nowindex_flavor - 3 <= 0 Then
            temp_nowindex_flavor = 0
            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = 0
        End If

    End Sub

    '往下翻頁
    Private Sub btn_Download3_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles btn_Download3.Click

        If temp_nowindex_flavor + 3 < temp_flaovrgroup_quonum Then
            temp_nowindex_flavor = temp_nowindex_flavor + 3
            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = temp_nowindex_flavor
        ElseIf temp_nowindex_flavor + 3 >= temp_flaovrgroup_quonum Then

            ' Unlike the class and product handlers, this branch scrolls without storing the new
            ' index in temp_nowindex_flavor, so the next Up click steps back from the earlier
            ' stored value.
            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = (temp_flaovrgroup_quonum \ 3) * 3
        End If

    End Sub

    '往上翻頁
    Private Sub btn_Upload4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload4.Click

        ' The flavour-item grid pages in steps of three, with the offset
        ' temp_nowindex_flavor_item.
        If temp_nowindex_flavor_item - 3 > 0 Then
            temp_nowindex_flavor_item = temp_nowindex_flavor_item - 3
            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = temp_nowindex_flavor_item
        ElseIf temp_nowindex_flavor_item - 3 <= 0 Then
            temp_nowindex_flavor_item = 0
            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = 0
        End If


    End Sub


    '往下翻頁
    Private Sub btn_Download4_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles btn_Download4.Click

        If temp_nowindex_flavor_item + 3 < temp_flaovritem_quonum Then
            temp_nowindex_flavor_item = temp_nowindex_flavor_item + 3
            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = temp_nowindex_flavor_item
        ElseIf temp_nowindex_flavor_item + 3 >= temp_flaovritem_quonum Then
            ' As in btn_Download3_Click, temp_nowindex_flavor_item is left unchanged when the last
            ' page is reached.
            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = (temp_flaovritem_quonum \ 3) * 3
        End If

    End Sub


#End Region

    Private Sub btn_End_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles btn_End.Click

        ' Closes fm_TrueKeyboard before closing this form.
        fm_TrueKeyboard.Close()
        Me.Close()

    End Sub

    Private Sub btn_PrdInfo_Click(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles btn_PrdInfo.Click

        ' Trim also rejects an id made only of spaces.
        If Trim(FPRD_ID) = "" Then '-沒抓到餐點選取格式
            Dim rMsg As fm_Message
            rMsg = New fm_Message(0, "請先點選餐點名稱!!!", 0)
            rMsg.ShowDialog()
            Exit Sub
        End If
        gpb_PrdInfo.Visible = True
        gpb_PrdInfo.Dock = DockStyle.Fill
        gpb_FavorGroup.Visible = False
        gpb_AddPrd.Visible = False

    End Sub

    Private Sub btn_FlavorClass_Click(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) _
                                       Handles btn_FlavorClass.Click
        DIF_MON_FLAG = False
        If Trim(FPRD_ID) = "" Then '-沒抓到餐點選取格式
            Dim rMsg As fm_Message
            rMsg = New fm_Message(0, "請先點選餐點名稱!!!", 0)
            rMsg.ShowDialog()
            Exit Sub
        End If

        ' Loads the groups, then the items for the current FFLAVOR_CLASS, then the product's own
        ' flavour settings, in that order.
        ShowFlavorGroup()
        Show_FlavorItem(FFLAVOR_CLASS)
        Read_PRD_FLAVOR_DEF(FPRD_ID) '讀指定口味細項到Item tabel

        gpb_FavorGroup.Visible = True
        gpb_FavorGroup.Dock = DockStyle.Fill
        gpb_PrdInfo.Visible = False
        gpb_AddPrd.Visible = False
        ' Gives the top flavour panel half the panel's height; the Double result of the division
        ' is rounded when it is assigned to Height.
        pnl_FlavorGroupTop.Height = pnl_FlavorGroup.Height / 2
        ' Locks the action buttons and both grid panels while the flavour box is open, so the
        ' selected class and product cannot change under it.
        btn_PrdInfo.Enabled = False
        btn_FlavorClass.Enabled = False
        btn_AddPrd.Enabled = False
        btn_EditPrd.Enabled = False
        pnl_PrdClass.Enabled = False
        pnl_PrdName.Enabled = False

    End Sub

    Private Sub btn_AddPrd_Click(ByVal sender As System.Object, _
                                  ByVal e As System.EventArgs) _
                                  Handles btn_AddPrd.Click

        If Trim(FPRD_CLASS) = "" Then '-沒抓到餐點選取格式
            Dim rMsg As fm_Message
            rMsg = New fm_Message(0, "請先點選餐點類別!!!", 0)
            rMsg.ShowDialog()
            Exit Sub
        End If
        gpb_AddPrd.Visible = True
        gpb_AddPrd.Dock = DockStyle.Fill
        txt_Add_PrdName.Focus()
        gpb_FavorGroup.Visible = False
        gpb_PrdInfo.Visible = False
        ' Clean_gpb_AddPrd runs before txt_Add_PrdClass and txt_Add_PrdID are filled, so those two
        ' values are set after the box is cleared.
        Clean_gpb_AddPrd()
        btn_PrdInfo.Enabled = False
        btn_FlavorClass.Enabled = False
        btn_AddPrd.Enabled = False
        btn_EditPrd.Enabled = False
        pnl_PrdClass.Enabled = False
        pnl_PrdName.Enabled = False

        txt_Add_PrdClass.Text = FPRD_CLASS_NAME

        ' Replaces FPRD_ID with the value Get_TableID3 returns for PRD_MAS.PRD_ID with the
        ' argument 5, so the earlier product selection is no longer held, and the guards in
        ' btn_PrdInfo_Click and btn_FlavorClass_Click then see this new id.
        FPRD_ID = Get_TableID3("PRD_MAS", "PRD_ID", 5)
        txt_Add_PrdID.Text = FPRD_ID

    End Sub

#End Region


End Class
