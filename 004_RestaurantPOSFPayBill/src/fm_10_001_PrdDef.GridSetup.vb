' Builds the touch-grid pages of the product definition screen: product classes, the products of
' the chosen class, flavor groups and the flavor items of a group. Each list is laid out as a
' fixed number of cells per row in a string DataTable, which is bound to a DataGridView. Load
' creates the grid columns and the tables, fills the class grid from PRD_CLASS_DEF, then selects
' the first class and the first product in code. That selection cascades through Show_PrdName,
' ShowFlavorGroup and Show_FlavorItem. Each selection turns the cell's displayed text back into a
' key with Get_Dsc and stores it in form fields (FPRD_CLASS, FPRD_ID, SPRD_ID, FFLAVOR_CLASS),
' which the next query reads. The form-level row and column fields are scratch objects shared by
' every fill and build routine.
Partial Public Class fm_10_001_PrdDef
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Docks the three group boxes and makes them visible before anything is laid out, then hides
    ''' them again near the end, once the grids, tables and default selection have been built in
    ''' between.
    ''' </summary>
    Private Sub fm_10_001_PrdDef_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        gpb_FavorGroup.Visible = True
        gpb_FavorGroup.Dock = DockStyle.Fill

        gpb_PrdInfo.Visible = True
        gpb_PrdInfo.Dock = DockStyle.Fill

        gpb_AddPrd.Visible = True
        gpb_AddPrd.Dock = DockStyle.Fill

        ''===計算方塊間空白的大小
        temp_AutoW = ((pnl_PrdClass.Width - pnl_Page1.Width) \ PrdClassColCount)
        ' Each width is the panel's width minus its pager panel, split with integer division: a
        ' 610-pixel panel with a 50-pixel pager and 5 columns gives 112 per column. These values
        ' must be set before the SetDataGrid routines read them.
        temp_AutoW2 = ((pnl_PrdName.Width - pnl_Page2.Width) \ PrdNameColCount)
        temp_AutoW3 = ((pnl_FlavorGroup.Width - pnl_Page3.Width) \ FlavorGroupColCount)
        ' The flavor item width is taken from the flavor group panel, so both flavor grids share
        ' that panel's width, divided by the item column count.
        temp_AutoW4 = ((pnl_FlavorGroup.Width - pnl_Page3.Width) \ FlavorItemColCount)

        ' SetDataGrid01 runs first, so the grid already holds columns whose DataPropertyName
        ' matches the table's column names when CreatTable_Q_Line1 binds the table.
        SetDataGrid01() : CreatTable_Q_Line1() ''==== 4個餐點類別/行, 4行*3=12個/頁

        With dgv_PrdClass
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .ScrollBars = ScrollBars.None
            .RowTemplate.Height = 80

            ' Columns(i) exists because SetDataGrid01 added one column per index; the divider
            ' width draws the gap between the touch cells.
            For i As Integer = 0 To PrdClassColCount - 1
                .Columns(i).DividerWidth = 2
            Next
        End With

        SetDataGrid02() : CreatTable_Q_Line2() ''==== 5個餐點資料/行, 6行*5=30個/頁

        With dgv_PrdName
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .ScrollBars = ScrollBars.None
            .RowTemplate.Height = 75

            For i As Integer = 0 To PrdNameColCount - 1
                .Columns(i).DividerWidth = 2
            Next
        End With

        ' Q_Line3 and the unbound Q_Line4 created next must both exist before ShowFlavorGroup
        ' first runs from the default product selection, because it fills them row by row in step.
        SetDataGrid03() : CreatTable_Q_Line3() ''==== 6個群組/行, 1行*6=6個/頁

        With dgv_FlavorGroup
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .ScrollBars = ScrollBars.None
            .RowTemplate.Height = 86

            For i As Integer = 0 To FlavorGroupColCount - 1
                .Columns(i).DividerWidth = 3
            Next
        End With

        ''--- 5個群組/行, 1行*5=5個/頁
        CreatTable_Q_Line4()

        ' The item grid's columns and Q_Line5 are sized by FlavorItemColCount; Show_FlavorItem
        ' fills the table only after a flavor group is chosen.
        SetDataGrid05() : CreatTable_Q_Line5() ''==== 8個項目/行, 2行*4=8個/頁

        With dgv_FlavorItem
            .RowHeadersVisible = False
            .ColumnHeadersVisible = False
            .ScrollBars = ScrollBars.None
            .RowTemplate.Height = 86

            For i As Integer = 0 To FlavorItemColCount - 1
                .Columns(i).DividerWidth = 3
            Next
        End With

        ''=== Show Data
        ShowPrdClass()

        ' 1.設定GroupBox、Button隱藏 
        gpb_FavorGroup.Visible = False
        ' Once the data is loaded, all three boxes are hidden and the action buttons disabled; the
        ' default selection below turns back on the ones that apply.
        gpb_PrdInfo.Visible = False
        gpb_AddPrd.Visible = False

        btn_PrdInfo.Enabled = False
        btn_FlavorClass.Enabled = False
        btn_AddPrd.Enabled = False
        btn_EditPrd.Enabled = False

        ' 2.設定第一個餐點類別、餐點名稱被点击
        If dgv_PrdClass.RowCount > 0 Then
            ' Runs only when ShowPrdClass produced rows. With no classes, ShowPrdClass has already
            ' cleared Q_Line1 and closed the form, so this branch is skipped.
            Fun_ClickPrdClassList()

            ' Fun_ClickPrdClassList has just refilled Q_Line2 for the first class; with no
            ' products there, the user is asked to add one instead.
            If dgv_PrdName.RowCount > 0 Then
                Fun_ClickPrdNameList()
            Else
                fm_SuperKeyBoard.Fun_PopupMessage("請點選「新增」鍵來新增該餐別餐點!")
            End If
        End If

        ' Q_Line7 gets its six columns here, after the default selection; nothing in this file
        ' binds or fills it.
        CreatTable_Q_Line7()

        '========權限開啟
        Get_Priv("P1-06-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)

        ' The flags read after Get_Priv for function P1-06-01 decide which buttons appear: insert,
        ' edit and execute rights each show their buttons. The forced-flavor add button is hidden
        ' whatever the rights.
        btn_AddPrd.Visible = pbInsert
        btn_EditPrd.Visible = pbEdit
        btn_OK.Visible = pbExec
        btn_Add_OK.Visible = pbExec
        btn_Add_FORCE_FLAVOR.Visible = False

    End Sub


    ''' <summary>
    ''' Handles a choice in the class grid. It resolves the class key, reloads the product grid for
    ''' that key, and records the class name and the cell position. It then sets the buttons for a
    ''' class-level selection, where product editing and flavor setup stay off.
    ''' </summary>
    Private Sub Fun_ClickPrdClassList()
        ' The cell holds CLASS_DESC text, not the class code, so the code is requested through
        ' Get_Dsc. Padding cells hold "".
        ' Mono's grid leaves no current cell when rows are added to its bound table.
        If dgv_PrdClass.CurrentCell Is Nothing Then dgv_PrdClass.CurrentCell = dgv_PrdClass(0, 0)
        FPRD_CLASS = Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value)

        ' Show_PrdName must run after FPRD_CLASS is set, because that key is its only input to the
        ' product query.
        Show_PrdName(FPRD_CLASS)

        ' The visible cell text is kept as the class name alongside the key resolved above.
        FPRD_CLASS_NAME = dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value
        btn_PrdInfo.Enabled = True : btn_FlavorClass.Enabled = False
        btn_AddPrd.Enabled = True : btn_EditPrd.Enabled = False

        Dim tempRow As Integer = dgv_PrdClass.CurrentCell.RowIndex + 1      ''取得點選按鈕之行、列座標
        Dim tempCol As Integer = dgv_PrdClass.CurrentCell.ColumnIndex + 1
        ' The map number is the 1-based row and column, two digits each: the cell at row index 1,
        ' column index 2 becomes 0203.
        Dim tempFunMapNo As String = Format(tempRow, "00") + Format(tempCol, "00")

        lbl_FunMapNo.Text = tempFunMapNo

        ''=== 非Grid 內的Botten 參數要先設定歸零 (使用 dgv_PrdClassList_Enter)
        temp_nowindex = 0

    End Sub

    ''' <summary>
    ''' Handles a choice in the product grid. It resolves the product key from its name, loads the
    ''' details through Show_PrdNameInfo and rebuilds the flavor group flags for the product. It
    ''' then shows the product info box with all four action buttons enabled.
    ''' </summary>
    Private Sub Fun_ClickPrdNameList()
        ' Mono's grid leaves no current cell when rows are added to its bound table.
        If dgv_PrdName.CurrentCell Is Nothing Then dgv_PrdName.CurrentCell = dgv_PrdName(0, 0)
        FPRD_ID = Get_Dsc("PRD_ID", "PRD_MAS", "PRD_NAME", dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value)
        ' Show_PrdNameInfo receives the class from the last class selection, so a class must be
        ' chosen before any product.
        Show_PrdNameInfo(FPRD_CLASS, FPRD_ID, dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value)

        Dim tempRow As Integer = dgv_PrdName.CurrentCell.RowIndex + 1      ''取得點選按鈕之行、列座標
        Dim tempCol As Integer = dgv_PrdName.CurrentCell.ColumnIndex + 1
        Dim tempFunMapNo As String = Format(tempRow, "00") + Format(tempCol, "00")

        lbl_FunMapNo2.Text = tempFunMapNo

        ' SPRD_ID must be set before ShowFlavorGroup, which reads it to flag the groups this
        ' product already uses.
        SPRD_ID = FPRD_ID

        ShowFlavorGroup()
        ' The first flavor group is selected automatically so that the item grid matches it; with
        ' no groups, the item grid keeps its previous contents.
        If dgv_FlavorGroup.RowCount > 0 Then Fun_ClickFlavorGroupList()
        btn_Edit_FORCE_FLAVOR.Enabled = True

        gpb_PrdInfo.Visible = True
        gpb_PrdInfo.Dock = DockStyle.Fill

        txt_Edit_PrdName.Focus()
        btn_PrdInfo.Enabled = True
        btn_FlavorClass.Enabled = True

        btn_AddPrd.Enabled = True
        btn_EditPrd.Enabled = True

        btn_PrdInfo.Enabled = True

    End Sub

    ''=== 顯示餐點類別
    Private Sub ShowPrdClass()

        ' Fills Q_Line1 with class descriptions from PRD_CLASS_DEF, ordered by PRD_CLASS, row by
        ' row with PrdClassColCount per row, padded to whole pages of three rows. With no classes,
        ' it shows a message and closes the form.
        Dim i As Integer
        Dim j As Integer

        Dim TempDS As New DataSet
        Dim StrSQL As String = "Select * From PRD_CLASS_DEF order by PRD_CLASS"

        Main_Form.fOraCon.SELECT_SQL_Execute(TempDS, StrSQL)

        ''=== 設定總頁數
        Q_Line1.Clear()

        Dim LastColumn As Integer
        Dim CountColumn As Integer
        Dim Message As fm_Message

        If TempDS.Tables(0).Rows.Count > 0 Then
            ' quonum is the 0-based index of the last grid row that holds a class, and LastColumn
            ' is the column of the last class; CountColumn rounds the row count up to a multiple
            ' of three. With 4 columns and 14 classes, quonum is 3, LastColumn is 1 and
            ' CountColumn is 6, so rows 0 to 5 are built.
            temp_prdclass_quonum = (TempDS.Tables(0).Rows.Count - 1) \ PrdClassColCount        ''==== Modify For 連續出餐 05/20/2005
            LastColumn = (TempDS.Tables(0).Rows.Count - 1) Mod PrdClassColCount
            CountColumn = ((temp_prdclass_quonum \ 3) + 1) * 3

            For i = 0 To CountColumn - 1           ''每一列4個餐點類別

                ' row is the form-level field reused by every fill routine; each pass builds one
                ' new grid row.
                row = Q_Line1.NewRow

                For j = 0 To PrdClassColCount - 1

                    ' The class at cell (i, j) is record i * PrdClassColCount + j; past the last
                    ' record, the cell gets an empty string.
                    If i * PrdClassColCount + j >= TempDS.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = TempDS.Tables(0).Rows(i * PrdClassColCount + j)("CLASS_DESC")
                    End If

                    ' On the final row, the loop stops at LastColumn, so later cells in that row
                    ' are never assigned; in the 14-class example, row 5 stops after column 1.
                    If (i = CountColumn - 1) And (j = LastColumn) Then Exit For
                Next

                Q_Line1.Rows.Add(row)

            Next

            ' Pager buttons appear only when the classes overflow one three-row page. pnl_Page1 is
            ' shown in that case and left as it was otherwise.
            If TempDS.Tables(0).Rows.Count > PrdClassColCount * 3 Then
                pnl_Page1.Visible = True
                btn_Upload1.Visible = True
                btn_Download1.Visible = True
            Else
                btn_Upload1.Visible = False
                btn_Download1.Visible = False
            End If
        Else
            ' With no class, the form closes and Exit Sub skips the dataset clear; Load then finds
            ' the class grid empty.
            Message = New fm_Message(0, "無任何餐點類別，請先新增!!!", 0)
            Message.ShowDialog()
            Me.Close()
            Exit Sub
        End If

        TempDS.Clear()

    End Sub

    ''=== 顯示餐點
    Private Sub Show_PrdName(ByVal pPrd_Class As String)

        ' Fills Q_Line2 with the names of the products linked to the given class through
        ' PRD_GROUP_DEF, ordered by PRD_ID, in pages of six rows.
        Dim i As Integer
        Dim j As Integer

        Dim TempDS As New DataSet
        ' Single quotes in the class key are doubled so the value stays inside the SQL string
        ' literal.
        Dim StrSQL As String = "select * from PRD_MAS where PRD_ID IN (SELECT PRD_ID FROM PRD_GROUP_DEF WHERE PRD_CLASS = '" + Replace(pPrd_Class, "'", "''") + "')  order by PRD_ID"

        Main_Form.fOraCon.SELECT_SQL_Execute(TempDS, StrSQL)

        ''=== 設定總頁數
        Q_Line2.Clear()

        If TempDS.Tables(0).Rows.Count <> 0 Then
            ' Same layout arithmetic as the class grid, but with six-row pages. With 5 columns and
            ' 31 products, quonum is 6, LastColumn is 0, and CountColumn is (6 \ 6 + 1) * 6 = 12
            ' rows.
            temp_prdname_quonum = (TempDS.Tables(0).Rows.Count - 1) \ PrdNameColCount       ''==== Modify For 連續出餐 05/20/2005
            Dim LastColumn As Integer = (TempDS.Tables(0).Rows.Count - 1) Mod PrdNameColCount
            Dim CountColumn As Integer = ((temp_prdname_quonum \ 6) + 1) * 6           ''Modify for 連續出餐 05/20/2005

            For i = 0 To CountColumn - 1               ''每一列4個餐點名稱

                row = Q_Line2.NewRow

                For j = 0 To PrdNameColCount - 1                      ''每半個餐點類別佔5個Q_Line2.Rows

                    If i * PrdNameColCount + j >= TempDS.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = TempDS.Tables(0).Rows(i * PrdNameColCount + j)("PRD_NAME")
                    End If

                    If i = CountColumn - 1 And j = LastColumn Then Exit For
                Next

                Q_Line2.Rows.Add(row)

            Next

            ' Pager buttons show only when the products overflow one page of six rows.
            If TempDS.Tables(0).Rows.Count > PrdNameColCount * 6 Then           ''Modify for 連續出餐 05/20/2005
                btn_Upload2.Visible = True
                btn_Download2.Visible = True
            Else
                btn_Upload2.Visible = False
                btn_Download2.Visible = False
            End If

        Else
            ' With no products, Q_Line2 stays empty after the clear and the pagers are hidden;
            ' Load reacts to that empty grid with its prompt.
            btn_Upload2.Visible = False
            btn_Download2.Visible = False

        End If

        TempDS.Clear()

    End Sub

    ''' <summary>
    ''' Fills Q_Line3 with each flavor group's description. Cell for cell, it fills Q_Line4 with "1"
    ''' or "0" for whether PRD_FLAVOR_DEF links SPRD_ID to that group, so both tables share the same
    ''' row and column positions.
    ''' </summary>
    Private Sub ShowFlavorGroup()
        Dim i As Integer
        Dim j As Integer

        Dim TempDS_FLAVOR As New DataSet
        Dim TempDS_PRD_FLAVOR As New DataSet

        Dim StrSQL1 As String = "Select * From FLAVOR_CLASS_DEF order by FLAVOR_CLASS"

        Main_Form.fOraCon.SELECT_SQL_Execute(TempDS_FLAVOR, StrSQL1)

        ''=== 設定總頁數
        Q_Line3.Clear()
        Q_Line4.Clear()

        Dim LastColumn As Integer
        Dim CountColumn As Integer
        Dim Message As fm_Message

        If TempDS_FLAVOR.Tables(0).Rows.Count > 0 Then

            ' The arithmetic matches the other grids, with three-row pages, but the loop below
            ' runs to CountColumn inclusive and so adds one more row. With 6 columns and 4 groups,
            ' LastColumn is 3 and CountColumn is 3, so rows 0 to 3 are built.
            temp_flaovrgroup_quonum = (TempDS_FLAVOR.Tables(0).Rows.Count - 1) \ FlavorGroupColCount
            LastColumn = (TempDS_FLAVOR.Tables(0).Rows.Count - 1) Mod FlavorGroupColCount
            CountColumn = ((temp_flaovrgroup_quonum \ 3) + 1) * 3       ''Modify for 連續出餐 05/20/2005

            For i = 0 To CountColumn

                row = Q_Line3.NewRow

                For j = 0 To FlavorGroupColCount - 1

                    If i * FlavorGroupColCount + j >= TempDS_FLAVOR.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = TempDS_FLAVOR.Tables(0).Rows(i * FlavorGroupColCount + j)("DESCPT")
                    End If

                    ' The final-row stop is tested against CountColumn itself, to match the
                    ' inclusive loop.
                    If i = CountColumn And j = LastColumn Then Exit For

                Next

                Q_Line3.Rows.Add(row)

                ' Q_Line4 reuses row for the parallel flag record. Its column names "00" up to
                ' FlavorGroupColCount - 1 must exist in Q_Line4, which CreatTable_Q_Line4 built
                ' with FlavorItemColCount columns.
                row = Q_Line4.NewRow

                For j = 0 To FlavorGroupColCount - 1

                    If i * FlavorGroupColCount + j >= TempDS_FLAVOR.Tables(0).Rows.Count Then
                        ' Padding cells are flagged "0" rather than left empty.
                        row(Format(j, "00")) = "0"
                    Else
                        Dim sql_sting As String

                        ' One query is run per real group cell, keyed on the product and that
                        ' group's FLAVOR_CLASS, both with quotes doubled.
                        sql_sting = "Select * FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & Replace(SPRD_ID, "'", "''") & _
                                    "' AND FLAVOR_CLASS = '" & _
                                    Replace(Convert.ToString(TempDS_FLAVOR.Tables(0).Rows(i * FlavorGroupColCount + j)("FLAVOR_CLASS")), "'", "''") & "'"

                        Main_Form.fOraCon.SELECT_SQL_Execute(TempDS_PRD_FLAVOR, sql_sting)

                        ' Any matching row marks the group as used by the product.
                        If TempDS_PRD_FLAVOR.Tables(0).Rows.Count <> 0 Then
                            row(Format(j, "00")) = "1"
                        Else
                            row(Format(j, "00")) = "0"
                        End If

                    End If

                    If i = CountColumn And j = LastColumn Then Exit For

                Next

                Q_Line4.Rows.Add(row)
            Next

            ' Pager buttons show only when the groups overflow one three-row page.
            If TempDS_FLAVOR.Tables(0).Rows.Count > FlavorGroupColCount * 3 Then
                btn_Upload3.Visible = True
                btn_Download3.Visible = True
            Else
                btn_Upload3.Visible = False
                btn_Download3.Visible = False
            End If
        Else
            btn_Upload3.Visible = False
            btn_Download3.Visible = False

            ' Unlike ShowPrdClass, the form stays open here, and both flag and group tables stay
            ' empty after their clears.
            Message = New fm_Message(0, "無任何調味群組，請先新增!!!", 0)
            Message.ShowDialog()
            Exit Sub
        End If

    End Sub

    ''=== 顯示調味別
    Private Sub Show_FlavorItem(ByVal pPrd_Class As String)

        ' Fills Q_Line5 with the DESCPT of each item in FLAVOR_ID_DEF for the given flavor class,
        ' ordered by FLAVOR_SID, three rows per page. The argument is the flavor class key passed
        ' by Fun_ClickFlavorGroupList.
        Dim i As Integer
        Dim j As Integer

        Dim TempDS_Flavor As New DataSet                ''Modify for 連續出餐 05/20/2005
        Dim TempDS As New DataSet
        Dim StrSQL As String = "select * from FLAVOR_ID_DEF where FLAVOR_CLASS = '" + Replace(pPrd_Class, "'", "''") + "'  order by FLAVOR_CLASS,FLAVOR_SID"

        Main_Form.fOraCon.SELECT_SQL_Execute(TempDS, StrSQL)

        ''=== 設定總頁數
        Q_Line5.Clear()

        If TempDS.Tables(0).Rows.Count <> 0 Then
            ' With 8 columns and 20 items, quonum is 19 \ 8 = 2, LastColumn is 19 Mod 8 = 3, and
            ' CountColumn is (2 \ 3 + 1) * 3 = 3 rows.
            temp_flaovritem_quonum = (TempDS.Tables(0).Rows.Count - 1) \ FlavorItemColCount
            Dim LastColumn As Integer = (TempDS.Tables(0).Rows.Count - 1) Mod FlavorItemColCount
            Dim CountColumn As Integer = ((temp_flaovritem_quonum \ 3) + 1) * 3        ''Modify for 連續出餐 05/20/2005

            For i = 0 To CountColumn - 1                                     ''每一列4個調味別

                row = Q_Line5.NewRow

                For j = 0 To FlavorItemColCount - 1                 ''每半個調味別佔8個rows

                    If i * FlavorItemColCount + j >= TempDS.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = TempDS.Tables(0).Rows(i * FlavorItemColCount + j)("DESCPT")
                    End If

                    If i = CountColumn - 1 And j = LastColumn Then Exit For
                Next

                Q_Line5.Rows.Add(row)

            Next

            ' Pager buttons show only when the items overflow one three-row page.
            If TempDS.Tables(0).Rows.Count > FlavorItemColCount * 3 Then       ''Modify for 連續出餐 05/20/2005
                btn_Upload4.Visible = True
                btn_Download4.Visible = True
            Else
                btn_Upload4.Visible = False
                btn_Download4.Visible = False
            End If

        Else
            ' With no items, Q_Line5 stays empty after the clear.
            btn_Upload4.Visible = False
            btn_Download4.Visible = False
        End If

        TempDS.Clear()

    End Sub

    ''' <summary>
    ''' Resolves the selected group's FLAVOR_CLASS key into FFLAVOR_CLASS and reloads the item grid
    ''' for it.
    ''' </summary>
    Private Sub Fun_ClickFlavorGroupList()
        ' The cell holds the group's DESCPT text, not its FLAVOR_CLASS code.
        ' Mono's grid leaves no current cell when rows are added to its bound table.
        If dgv_FlavorGroup.CurrentCell Is Nothing Then dgv_FlavorGroup.CurrentCell = dgv_FlavorGroup(0, 0)
        FFLAVOR_CLASS = Get_Dsc("FLAVOR_CLASS", "FLAVOR_CLASS_DEF", "DESCPT", dgv_FlavorGroup.CurrentRow.Cells(dgv_FlavorGroup.CurrentCell.ColumnIndex).Value)
        Show_FlavorItem(FFLAVOR_CLASS)
    End Sub

    ''' <summary>
    ''' Adds one text column per class position. Each DataPropertyName "00", "01" and so on matches
    ''' a Q_Line1 column name, so bound values land in the matching cell; sorting is turned off so
    ''' rows keep the order the cell positions depend on.
    ''' </summary>
    Private Sub SetDataGrid01()
        Dim dgtb As DataGridViewTextBoxColumn
        With dgv_PrdClass
            For i As Integer = 0 To PrdClassColCount - 1
                dgtb = New DataGridViewTextBoxColumn
                With dgtb
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(dgtb)
                dgv_PrdClass.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Builds Q_Line1's string columns, named "00" upward, and binds the table to the class grid.
    ''' The guard returns early once columns exist, because adding an existing column name to a
    ''' DataTable throws.
    ''' </summary>
    Private Sub CreatTable_Q_Line1()
        If Q_Line1.Columns.Count > 0 Then Exit Sub
        For i As Integer = 0 To PrdClassColCount - 1
            column = New DataColumn
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line1.Columns.Add(column)
        Next
        Q_Line1.TableName = "BIN"
        dgv_PrdClass.DataSource = Q_Line1

    End Sub

    ''' <summary>
    ''' Same as SetDataGrid01 for the product grid, using PrdNameColCount columns of width
    ''' temp_AutoW2.
    ''' </summary>
    Private Sub SetDataGrid02()
        Dim dgtb As DataGridViewTextBoxColumn
        With dgv_PrdName
            For i As Integer = 0 To PrdNameColCount - 1
                dgtb = New DataGridViewTextBoxColumn
                With dgtb
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW2
                End With
                .Columns.Add(dgtb)
                dgv_PrdName.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same as CreatTable_Q_Line1 for Q_Line2, bound to the product grid.
    ''' </summary>
    Private Sub CreatTable_Q_Line2()
        If Q_Line2.Columns.Count > 0 Then Exit Sub
        For i As Integer = 0 To PrdNameColCount - 1
            column = New DataColumn
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line2.Columns.Add(column)
        Next
        Q_Line2.TableName = "BIN"
        dgv_PrdName.DataSource = Q_Line2
    End Sub

    ''' <summary>
    ''' Same as SetDataGrid01 for the flavor group grid, using FlavorGroupColCount columns of width
    ''' temp_AutoW3.
    ''' </summary>
    Private Sub SetDataGrid03()
        Dim dgtb As DataGridViewTextBoxColumn
        With dgv_FlavorGroup
            For i As Integer = 0 To FlavorGroupColCount - 1
                dgtb = New DataGridViewTextBoxColumn
                With dgtb
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW3
                End With
                .Columns.Add(dgtb)
                dgv_FlavorGroup.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same as CreatTable_Q_Line1 for Q_Line3, bound to the flavor group grid.
    ''' </summary>
    Private Sub CreatTable_Q_Line3()
        If Q_Line3.Columns.Count > 0 Then Exit Sub
        For i As Integer = 0 To FlavorGroupColCount - 1
            column = New DataColumn
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line3.Columns.Add(column)
        Next
        Q_Line3.TableName = "BIN"
        dgv_FlavorGroup.DataSource = Q_Line3
    End Sub

    ''' <summary>
    ''' Builds Q_Line4 like the other tables but never binds it to a grid. Its column count comes
    ''' from FlavorItemColCount, while ShowFlavorGroup writes up to FlavorGroupColCount columns into
    ''' it.
    ''' </summary>
    Private Sub CreatTable_Q_Line4()
        If Q_Line4.Columns.Count > 0 Then Exit Sub
        For i As Integer = 0 To FlavorItemColCount - 1
            column = New DataColumn
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line4.Columns.Add(column)
        Next
        Q_Line4.TableName = "BIN"
    End Sub

    ''' <summary>
    ''' Same as SetDataGrid01 for the flavor item grid, using FlavorItemColCount columns of width
    ''' temp_AutoW4.
    ''' </summary>
    Private Sub SetDataGrid05()
        Dim dgtb As DataGridViewTextBoxColumn
        With dgv_FlavorItem
            For i As Integer = 0 To FlavorItemColCount - 1
                dgtb = New DataGridViewTextBoxColumn
                With dgtb
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW4
                End With
                .Columns.Add(dgtb)
                dgv_FlavorItem.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Same as CreatTable_Q_Line1 for Q_Line5, bound to the flavor item grid.
    ''' </summary>
    Private Sub CreatTable_Q_Line5()
        If Q_Line5.Columns.Count > 0 Then Exit Sub
        For i As Integer = 0 To FlavorItemColCount - 1
            column = New DataColumn
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line5.Columns.Add(column)
        Next
        Q_Line5.TableName = "BIN"
        dgv_FlavorItem.DataSource = Q_Line5
    End Sub

    ''' <summary>
    ''' Builds Q_Line7 once, with six string columns: flavor class, flavor number, description,
    ''' product number, default flag and price difference, each with its caption.
    ''' </summary>
    Private Sub CreatTable_Q_Line7()
        If Q_Line7.Columns.Count > 0 Then Exit Sub

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "FLAVOR_CLASS"
        column.AutoIncrement = False
        column.Caption = "調味別"
        column.ReadOnly = False
        column.Unique = False
        Q_Line7.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "FLAVOR_ID"
        column.AutoIncrement = False
        column.Caption = "調味編號"
        column.ReadOnly = False
        column.Unique = False
        Q_Line7.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "DESCPT"
        column.AutoIncrement = False
        column.Caption = "說明"
        column.ReadOnly = False
        column.Unique = False
        Q_Line7.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_ID"
        column.AutoIncrement = False
        column.Caption = "餐點編號"
        column.ReadOnly = False
        column.Unique = False
        Q_Line7.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "DEFAULTED"
        column.AutoIncrement = False
        column.Caption = "設定為預設值"
        column.ReadOnly = False
        column.Unique = False
        Q_Line7.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "DIF_MON"
        column.AutoIncrement = False
        column.Caption = "補差價"
        column.ReadOnly = False
        column.Unique = False
        Q_Line7.Columns.Add(column)
    End Sub

    ''' <summary>
    ''' Shows the class and product panels, their pager panels and both grids again.
    ''' </summary>
    Private Sub btn_Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pnl_PrdClass.Visible = True
        pnl_PrdName.Visible = True
        pnl_Page1.Visible = True
        pnl_Page2.Visible = True
        dgv_PrdClass.Visible = True
        dgv_PrdName.Visible = True
    End Sub

    ''' <summary>
    ''' Closes fm_TrueKeyboard along with this form, then disposes this form.
    ''' </summary>
    Private Sub fm_10_001_PrdDef_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        fm_TrueKeyboard.Close()
        Dispose()
    End Sub

    Private Sub dgv_PrdClass_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgv_PrdClass.CellFormatting
        ' The order matters: copying BackColor before overriding it makes a selected cell show the
        ' style's original back color with blue text, while unselected cells show light yellow
        ' with dark green text.
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.FromArgb(255, 255, 128)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    Private Sub dgv_PrdName_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgv_PrdName.CellFormatting
        ' Same selection scheme as the class grid, with a light green background for unselected
        ' cells.
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.FromArgb(128, 255, 128)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub
End Class
