' Builds and runs the product-category screen of the POS. It lays out three tile grids:
' categories, the products linked to the chosen category, and products that can be added to it.
' Each grid is bound to a DataTable whose string columns are named "00", "01", and so on, matching
' each grid column's DataPropertyName. Load must build the grid columns and tables before filling
' them. Categories from PRD_CLASS_DEF are wrapped row by row into tiles. Picking a tile resolves
' the category code from its description and stores it in FPRD_CLASS and FPRD_CLASS_NAME, which
' the info, product-list and insert code then read. Clicking a tile in the new-product grid links
' that product to the current category in PRD_GROUP_DEF inside one transaction.
Partial Public Class fm_10_004_PrdClass_Def
    Inherits System.Windows.Forms.Form

    '----------------<GPB_Listgroup>---------------- 

    Private Sub fm_10_004_PrdClass_Def_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The three group boxes are made visible and docked while the grids are built and filled,
        ' then hidden again once the data has been shown further down.
        gpb_PrdClass.Visible = True
        gpb_PrdClass.Dock = DockStyle.Fill
        gpb_EditPrdClass.Visible = True
        gpb_EditPrdClass.Dock = DockStyle.Fill
        gpb_AddPrdClass.Visible = True
        gpb_AddPrdClass.Dock = DockStyle.Fill

        ' Tile width is the panel width left beside the paging panel, integer-divided by the
        ' column count; for example, an 800 px panel, an 80 px page panel and 6 columns give 120
        ' px tiles.
        temp_AutoW = (pnl_PrdClass.Width - pnl_Page1.Width) \ PrdClassColCount
        temp_AutoW2 = (pnl_PrdName.Width - pnl_Page2.Width) \ PrdNameColCount
        temp_AutoW3 = (pnl_PrdName.Width - pnl_Page3.Width) \ NewPrdNameColCount

        '==SetDataGrid Def DataGridView
        SetDataGrid01()
        ' The grid columns must exist before the table is bound, so their "00".."NN"
        ' DataPropertyNames pick up the matching table columns.
        Call CreatTable_Q_Line1()

        dgv_PrdClass.RowHeadersVisible = False
        dgv_PrdClass.ColumnHeadersVisible = False

        dgv_PrdClass.ScrollBars = ScrollBars.None
        ' A fixed row height together with no scrollbars makes the grid show a fixed page of tile
        ' rows.
        dgv_PrdClass.RowTemplate.Height = 77

        For j As Integer = 0 To PrdClassColCount - 1
            dgv_PrdClass.Columns(j).DividerWidth = 2
        Next

        '==SetDataGrid Def DataGridView
        SetDataGrid02()
        Call CreatTable_Q_Line2()

        dgv_PrdName.RowHeadersVisible = False
        dgv_PrdName.ColumnHeadersVisible = False

        dgv_PrdName.ScrollBars = ScrollBars.None
        dgv_PrdName.RowTemplate.Height = 80

        For j As Integer = 0 To PrdNameColCount - 1
            dgv_PrdName.Columns(j).DividerWidth = 3
        Next

        '==SetDataGrid Def DataGridView
        SetDataGrid03()
        Call CreatTable_Q_Line3()

        dgv_NewPrdName.RowHeadersVisible = False
        dgv_NewPrdName.ColumnHeadersVisible = False

        dgv_NewPrdName.ScrollBars = ScrollBars.None
        dgv_NewPrdName.RowTemplate.Height = 80

        For j As Integer = 0 To PrdNameColCount - 1
            dgv_NewPrdName.Columns(j).DividerWidth = 3
        Next

        ' ShowPrdClass can exit early with a message when no category exists; the group boxes are
        ' still hidden afterwards.
        Call ShowPrdClass()
        Call ShowAllPrdNeme()
        gpb_PrdClass.Visible = False
        gpb_EditPrdClass.Visible = False
        gpb_AddPrdClass.Visible = False

        ' The first category is auto-selected only when the grid has rows, because
        ' Fun_ClickPrdClassList reads cell (0,0).
        If dgv_PrdClass.RowCount > 0 Then
            Fun_ClickPrdClassList()
        End If

        '----DB PRIVILEGE------------------------
        Call Get_Priv("P1-05-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_AddPrdClass.Visible = pbInsert
        btn_EditPrdClass.Visible = pbEdit
        btn_DelPrdClass.Visible = pbDelete
        btn_PrdClass.Visible = pbExec
        btn_Add_OK.Visible = pbExec

    End Sub

    ''' <summary>
    ''' Does the same selection work as the category CellClick handler, but for the grid's current
    ''' cell, so Load can open the first category without a click.
    ''' </summary>
    Private Sub Fun_ClickPrdClassList()
        ' A tile holds only the description, so the category code is looked up from CLASS_DESC.
        ' This assumes one description maps to one category.
        ' Mono's grid leaves no current cell when rows are added to its bound table.
        If dgv_PrdClass.CurrentCell Is Nothing Then dgv_PrdClass.CurrentCell = dgv_PrdClass(0, 0)
        FPRD_CLASS = Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value)
        FPRD_CLASS_NAME = dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value

        Call Show_PrdClassInfo(FPRD_CLASS)
        Call Show_PrdName(FPRD_CLASS)

        ' The map number uses 1-based row and column, each padded to two digits; the cell at row
        ' index 1, column index 2 gives "0203".
        Dim rind As Integer = dgv_PrdClass.CurrentCell.RowIndex + 1
        Dim cind As Integer = dgv_PrdClass.CurrentCell.ColumnIndex + 1

        Dim Map_No As String = Format(rind, "00") & Format(cind, "00")

        lbl_FunMapNo.Text = Map_No
        gpb_EditPrdClass.Visible = True

      
    End Sub


    ''' <summary>
    ''' Adds one unsortable text column per category slot, so a tile never moves when a header is
    ''' clicked.
    ''' </summary>
    Private Sub SetDataGrid01()
        '新增欄位至 DataGridView
        With dgv_PrdClass
            Dim i As Integer
            For i = 0 To PrdClassColCount - 1
                Dim newColumn As New DataGridViewTextBoxColumn()
                With newColumn
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(newColumn)
                'Set Sort = False
                dgv_PrdClass.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    Private Sub CreatTable_Q_Line1()
        Dim i As Integer

        ' A table that already has columns is reused as is; in that case the DataSource assignment
        ' below is also skipped.
        If Q_Line1.Columns.Count > 0 Then
            Exit Sub
        End If
        For i = 0 To PrdClassColCount - 1
            ' column is a form-level field reused for each new DataColumn.
            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = CStr(i)
            column.ReadOnly = False
            column.Unique = False
            Q_Line1.Columns.Add(column)
        Next

        ' All three tables get the same table name.
        Q_Line1.TableName = "BIN"
        dgv_PrdClass.DataSource = Q_Line1

    End Sub

    ''' <summary>
    ''' Same layout as SetDataGrid01 for the linked-product grid, using PrdNameColCount and
    ''' temp_AutoW2.
    ''' </summary>
    Private Sub SetDataGrid02()
        '新增欄位至 DataGridView
        With dgv_PrdName
            Dim i As Integer
            For i = 0 To PrdNameColCount - 1
                Dim newColumn As New DataGridViewTextBoxColumn()
                With newColumn
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW2
                End With
                .Columns.Add(newColumn)
                'Set Sort = False
                dgv_PrdName.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same build-once-and-bind rule as CreatTable_Q_Line1, for the linked-product table.
    ''' </summary>
    Private Sub CreatTable_Q_Line2()
        Dim i As Integer

        If Q_Line2.Columns.Count > 0 Then
            Exit Sub
        End If
        For i = 0 To PrdNameColCount - 1
            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = CStr(i)
            column.ReadOnly = False
            column.Unique = False
            Q_Line2.Columns.Add(column)
        Next

        Q_Line2.TableName = "BIN"
        dgv_PrdName.DataSource = Q_Line2
    End Sub

    ''' <summary>
    ''' Same layout for the grid of products that can be added, using NewPrdNameColCount and
    ''' temp_AutoW3.
    ''' </summary>
    Private Sub SetDataGrid03()
        '新增欄位至 DataGridView
        With dgv_NewPrdName
            Dim i As Integer
            For i = 0 To NewPrdNameColCount - 1
                Dim newColumn As New DataGridViewTextBoxColumn()
                With newColumn
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW3
                End With
                .Columns.Add(newColumn)
                'Set Sort = False
                dgv_NewPrdName.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same build-once-and-bind rule, for the table of products that can be added.
    ''' </summary>
    Private Sub CreatTable_Q_Line3()
        Dim i As Integer

        If Q_Line3.Columns.Count > 0 Then
            Exit Sub
        End If
        For i = 0 To NewPrdNameColCount - 1
            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = CStr(i)
            column.ReadOnly = False
            column.Unique = False
            Q_Line3.Columns.Add(column)
        Next

        Q_Line3.TableName = "BIN"
        dgv_NewPrdName.DataSource = Q_Line3

    End Sub

    '======<ShowALL PrdClass Data>==================
    Private Sub ShowPrdClass()
        ' Reloads every category and wraps the descriptions row-major into Q_Line1, padded to
        ' whole pages of nine tile rows.
        Dim selcmd As String
        Dim i As Integer, j As Integer
        Dim myDataSet As New DataSet

        selcmd = "Select * From PRD_CLASS_DEF order by PRD_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(myDataSet, selcmd)

        ' Old tiles are cleared first, so a reload never appends to an earlier list.
        Q_Line1.Clear()
        If myDataSet.Tables(0).Rows.Count > 0 Then
            ' The last data index is split into a row quotient and a column remainder; ShowRowQTY
            ' then rounds the rows up to a multiple of 9. With 25 categories and 6 columns:
            ' quotient 24\6=4, remainder 0, rows (4\9+1)*9=9.
            temp_prdclass_quonum = (myDataSet.Tables(0).Rows.Count - 1) \ PrdClassColCount
            Dim temp_prd_remainder As Integer = ((myDataSet.Tables(0).Rows.Count - 1) Mod PrdClassColCount)
            Dim ShowRowQTY As Integer
            ShowRowQTY = ((temp_prdclass_quonum \ 9) + 1) * 9

            For i = 0 To ShowRowQTY - 1

                row = Q_Line1.NewRow

                For j = 0 To PrdClassColCount - 1
                    ' Slots past the last category get an empty string instead of a description.
                    If i * PrdClassColCount + j >= myDataSet.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = myDataSet.Tables(0).Rows(i * PrdClassColCount + j)("CLASS_DESC")
                    End If

                    ' In the final padded row, filling stops at the remainder column, so later
                    ' cells stay DBNull. In the 25/6 example, row 8 gets only column 0 set to "".
                    If i = ShowRowQTY - 1 And j = temp_prd_remainder Then
                        Exit For
                    End If
                Next
                Q_Line1.Rows.Add(row)
            Next
            ' The paging panel and buttons are shown only when there are more categories than nine
            ' full tile rows hold.
            If myDataSet.Tables(0).Rows.Count > PrdClassColCount * 9 Then
                pnl_Page1.Visible = True
                btn_Upload1.Visible = True
                btn_Download1.Visible = True
            Else
                btn_Upload1.Visible = False
                btn_Download1.Visible = False
            End If
        Else
            ' With no categories, a message is shown and focus moves to the Add button; the grid
            ' is left empty.
            Dim MyMessage As New fm_Message(0, "無任何餐別，請先新增!!!", TimerInterval_.[Default])
            MyMessage.ShowDialog()
            btn_AddPrdClass.Enabled = True
            btn_AddPrdClass.Focus()
            Exit Sub
        End If

        myDataSet.Clear()

    End Sub


    ''' <summary>
    ''' The selection back colour is copied from the original back colour before the back colour is
    ''' forced to light yellow. As a result, a selected tile keeps its look and only its text turns
    ''' blue.
    ''' </summary>
    Private Sub dgv_PrdClass_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdClass.CellFormatting

        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.FromArgb(255, 255, 128)
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Paints only the background parts first; for a selected cell it then draws a custom frame and
    ''' paints the remaining parts over it.
    ''' </summary>
    Private Sub dgv_PrdClass_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdClass.CellPainting

        Dim paintParts As DataGridViewPaintParts = _
            e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintParts)

        Dim foreColor As Color = (CType(sender, DataGridView)).RowHeadersDefaultCellStyle.ForeColor

        ' Use the selected color if the cell is selected.
        If CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
            Dim selectedBackgroundBrush As SolidBrush
            Dim X_pos As Integer
            Dim Y_pos As Integer

            X_pos = CInt(e.CellBounds.X + e.CellBounds.Width / 2 - 9)
            Y_pos = e.CellBounds.Y + 2

            ' The inner border is inset by 1 px and shrunk by 5 px, so it sits inside the thick
            ' edge lines.
            Dim rectBorder As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            selectedBackgroundBrush = New SolidBrush(e.CellStyle.BackColor)
            Dim selectedBrush As SolidBrush = New SolidBrush(Color.Blue)
            ' The 12 px pen draws heavy blue lines along the bottom and right edges, giving the
            ' selected tile a raised look.
            Dim selectedPen As Pen = New Pen(selectedBrush, 12)

            Try
                e.Graphics.FillRectangle(selectedBackgroundBrush, e.CellBounds)

                e.Graphics.DrawLine(selectedPen, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(selectedPen, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, rectBorder)

            Finally
                selectedPen.Dispose()
                selectedBrush.Dispose()
                selectedBackgroundBrush.Dispose()
            End Try

            ' Leaves out the background parts already painted, so the text and borders draw on top
            ' of the custom fill.
            Dim newPaintParts As DataGridViewPaintParts = _
            e.PaintParts And Not paintParts

            e.Paint(e.ClipBounds, newPaintParts)

            ' Handled is set only for selected cells; other cells fall through to the grid's
            ' normal painting.
            e.Handled = True
        End If

    End Sub

    '======<PrdClass_CellClick Event>================
    Private Sub dgv_PrdClass_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdClass.CellClick


        ' Header clicks (index -1) clear the info panel instead of selecting a category.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then

            ' DBNull padding cells skip the lookup, so the edit view below opens with the previous
            ' FPRD_CLASS still set.
            If Not IsDBNull(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) Then
                FPRD_CLASS = Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value)
                FPRD_CLASS_NAME = dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value

                Call Show_PrdClassInfo(FPRD_CLASS)
                Call Show_PrdName(FPRD_CLASS)

                Dim rind As Integer = e.RowIndex + 1
                Dim cind As Integer = e.ColumnIndex + 1

                Dim Map_No As String = Format(rind, "00") & Format(cind, "00")

                lbl_FunMapNo.Text = Map_No
            End If


        Else
            Call Show_PrdClassInfo("")

        End If

        ' Every click switches to the edit view, whether or not a category was resolved.
        gpb_EditPrdClass.Visible = True
        gpb_EditPrdClass.Dock = DockStyle.Fill
        gpb_AddPrdClass.Visible = False
        gpb_PrdClass.Visible = False

        ' The category with code "99999" and the gift name is locked: its fields cannot be edited.
        If FPRD_CLASS = "99999" And FPRD_CLASS_NAME = "贈品" Then
            GroupBox5.Enabled = False
            txt_Edit_Remarks.Enabled = False
            txt_Edit_ClassDesc.Enabled = False
        Else
            GroupBox5.Enabled = True
            txt_Edit_Remarks.Enabled = True
            txt_Edit_ClassDesc.Enabled = True
        End If

        ' With no resolved code, the edit fields are disabled and blanked, so no stale category is
        ' shown.
        If FPRD_CLASS = "" Then
            GroupBox5.Enabled = False
            txt_Edit_Remarks.Enabled = False
            txt_Edit_ClassDesc.Enabled = False
            txt_Edit_PrdClass.Text = ""
            txt_Edit_Remarks.Text = ""
            txt_Edit_ClassDesc.Text = ""
        End If

    End Sub

    '======<Click Show PrdClass>================================
    Private Sub dgv_NewPrdName_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_NewPrdName.CellClick

        Dim PrdName As String
        Dim SRC_chklDataSet As New DataSet
        Dim sSql As String
        ' Header clicks and DBNull padding cells do nothing; empty-string padding tiles exit at
        ' the next check.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso Not IsDBNull(dgv_NewPrdName.CurrentRow.Cells(e.ColumnIndex).Value) Then
            If dgv_NewPrdName.CurrentRow.Cells(e.ColumnIndex).Value = "" Then
                Exit Sub
            Else
                Dim MyTrans As OleDb.OleDbTransaction
                ' One transaction covers the ID lookup, the duplicate check and the insert, so all
                ' three see the same data.
                MyTrans = Main_Form.fOraCon.OraCon.BeginTransaction()
                Try
                    ' The product ID is resolved from the tile's name, which assumes product names
                    ' are unique in PRD_MAS.
                    FPRD_ID = Get_Dsc_Trans("PRD_ID", "PRD_MAS", "PRD_NAME", dgv_NewPrdName.CurrentRow.Cells(e.ColumnIndex).Value, MyTrans)
                    PrdName = dgv_NewPrdName.CurrentRow.Cells(e.ColumnIndex).Value
                    ' Single quotes are doubled before values are placed into the SQL text.
                    sSql = "SELECT* FROM PRD_GROUP_DEF " & _
                                       " Where PRD_CLASS= '" & Replace(FPRD_CLASS, "'", "''") & "' and PRD_ID='" & Replace(FPRD_ID, "'", "''") & "'"
                    Main_Form.fOraCon.SELECT_SQL_TExecute(SRC_chklDataSet, sSql, MyTrans)
                    ' Exactly one existing link counts as a duplicate. The method rolls back and
                    ' exits, which also skips the FPRD_ID reset and the refresh at the end.
                    If SRC_chklDataSet.Tables(0).Rows.Count = 1 Then
                        MyTrans.Rollback()
                        Dim MyMessage As New fm_Message(0, "資料已存在!!無法建立，請確認!!!", TimerInterval_.[Default])
                        MyMessage.ShowDialog()
                        Exit Sub
                    End If

                    sSql = "Insert Into PRD_GROUP_DEF (PRD_CLASS,PRD_ID) Values ('"

                    sSql = sSql & Replace(FPRD_CLASS, "'", "''") & "','"
                    sSql = sSql & Replace(FPRD_ID, "'", "''") & "' )"

                    ' The insert runs on the same transaction and is committed only after it
                    ' succeeds.
                    Main_Form.fOraCon.INSERT_SQL_TExecute(sSql, MyTrans)

                    MyTrans.Commit()
                    fm_SuperKeyBoard.Fun_PopupMessage("新增 餐點：「" & PrdName & "」至餐別：「" & FPRD_CLASS_NAME & "」 成功!")
                    SRC_chklDataSet.Clear()
                Catch ex As Exception
                    ' Any failure in the lookup, check or insert rolls the whole transaction back
                    ' and shows the error text.
                    MyTrans.Rollback()
                    Dim MyMessage As New fm_Message(2, "請連絡系統人員" & ex.Message, TimerInterval_.[Default])
                    MyMessage.ShowDialog()
                End Try
            End If
        End If
        ' FPRD_ID is cleared and the linked-product grid reloaded, so a newly added product
        ' appears at once.
        FPRD_ID = ""
        Call Show_PrdName(FPRD_CLASS)
    End Sub

    
End Class
