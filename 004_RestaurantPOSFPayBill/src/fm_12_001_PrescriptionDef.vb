' Maintains flavor groups (FLAVOR_CLASS_DEF) and the flavor items inside each group
' (FLAVOR_ID_DEF), shown as two grids of touch buttons. Each grid is bound to an in-memory table
' whose string columns "00", "01", ... hold names laid out row by row and padded to whole pages:
' two rows for groups and four for items. The Upload and Download buttons page through each grid
' by moving a first-visible-row index. Clicking a group looks up its code and color by name into
' FFLAVOR_CLASS and FFCOLOR and reloads the item grid; clicking an item likewise fills FFLAVOR_ID
' and FFLAVOR_MON, which the item edit and delete handlers then depend on. Inserts share one
' pop-up panel whose meaning AddFlavorClass selects, and each write runs in a transaction on
' Main_Form.fOraCon's connection with string values passed through SqlStr.
Imports System.Data.OleDb
Public Class fm_12_001_PrescriptionDef
    ''' <summary>
    ''' Selects what btn_OK does: 1 inserts a new group, 2 inserts a new item into the current
    ''' group; btn_GroupInsert_Click and btn_ItemInsert_Click set it before opening the shared
    ''' panel.
    ''' </summary>
    Dim AddFlavorClass As Integer = "1"
    ''' <summary>
    ''' Set to 0 when ShowFlavorGroup finds no groups at all.
    ''' </summary>
    Dim FlavorGroup As Integer = "1"
    ''' <summary>
    ''' row and column are scratch objects reused by the grid fill routines and the table builders.
    ''' </summary>
    Dim row As DataRow
    Dim column As DataColumn
    ''' <summary>
    ''' FFLAVOR_CLASS is the code of the group last clicked and FFLAVOR_ID the code of the item last
    ''' clicked; item insert, edit and delete all key on them, so a cell click must set them before
    ''' those buttons can act.
    ''' </summary>
    Dim FFLAVOR_CLASS As String = "", FFLAVOR_ID As String = ""
    ''' <summary>
    ''' Holds the default item's name only while one cell of the item grid is painted, and is
    ''' cleared after each cell.
    ''' </summary>
    Dim tempDefaulted As String = ""
    ''' <summary>
    ''' FFCOLOR is the current group color as ARGB integer text for Color.FromArgb: it is loaded on
    ''' a group click, changed by the color buttons, and written back only by the group edit update.
    ''' FFLAVOR_MON is the clicked item's DIF_MON, and item edit refuses to run while it is empty.
    ''' </summary>
    Dim FFCOLOR As String = "-5439572", FFLAVOR_MON As String = ""
    ''' <summary>
    ''' In the code this is the zero-based index of the last grid row that holds a group, (count -
    ''' 1) \ 3, and the Download paging uses it as its end bound; for example, 7 groups give 2.
    ''' </summary>
    Dim temp_flaovrgroup_quonum As Integer ' 一頁有的資料數
    ''' <summary>
    ''' The same figure for the item grid with five items per row; for example, 12 items give 11 \ 5
    ''' = 2.
    ''' </summary>
    Dim temp_flaovritem_quonum As Integer
    ''' <summary>
    ''' First visible row of the group grid, moved in steps of two by the paging buttons and
    ''' restored after a group edit; temp_nowindex does the same for the item grid in steps of four
    ''' and is reset to 0 on each group click.
    ''' </summary>
    Dim temp_nowindex_Class As Integer = 0
    Dim temp_nowindex As Integer = 0
    ''' <summary>
    ''' Backing tables for the two grids, each with one string column per grid column named "00",
    ''' "01", ..., which the grid columns' DataPropertyName values match.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    Dim Q_Line2 As New DataTable("ParentTable")
    Dim FArryFlavorGroup(,) As String = New String(0, 0) {}
    ''' <summary>
    ''' Buttons per row in each grid. These drive both the table columns and the fill arithmetic,
    ''' while the page heights of 2 and 4 rows are written inline in the fill and paging code.
    ''' </summary>
    Dim FlavorGroupColCount As Integer = 3
    Dim FlavorItemColCount As Integer = 5
    Dim FRow As DataRow
    ''' <summary>
    ''' Column widths; Load replaces both with the space each grid panel has beside its paging
    ''' panel, divided by the column count.
    ''' </summary>
    Dim temp_AutoW As Integer = 50
    Dim temp_AutoW2 As Integer = 80
    ''' <summary>
    ''' Check image drawn on the default item's cell. It is loaded from a fixed disk path while the
    ''' form is being constructed, so the form cannot be created without that file.
    ''' </summary>
    Dim cellBackImage1 As System.Drawing.Bitmap = New System.Drawing.Bitmap("C:\RES_POS\Check_32_Bluelight.gif")
    Dim pbInsert As Boolean ' 表單的權限-新增
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal; for example, Mom's
    ''' becomes Mom''s.
    ''' </summary>
    Private Function SqlStr(ByVal pValue As String) As String
        Return Replace(pValue, "'", "''")
    End Function
    ''' <summary>
    ''' Builds both grids, fills the group grid, selects its first cell when any row exists, and
    ''' then shows or hides the edit buttons according to the permission flags.
    ''' </summary>
    Private Sub fm_12_001_PrescriptionDef_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        temp_AutoW = (pnl_FlavorGroup.Width - pnl_Page1.Width) \ FlavorGroupColCount
        temp_AutoW2 = (pnl_FlavorItem.Width - pnl_Page2.Width) \ FlavorItemColCount
        ' The grid's own columns must exist before the table is bound and before the divider loop
        ' below, which indexes them by position; the columns then take their values by
        ' DataPropertyName from the table's "00".."02" columns.
        SetDataGrid01()
        CreatTable_Q_Line1()
        dgv_FlavorGroup.RowHeadersVisible = False
        dgv_FlavorGroup.ColumnHeadersVisible = False
        dgv_FlavorGroup.ScrollBars = ScrollBars.None
        dgv_FlavorGroup.RowTemplate.Height = 74
        For i = 0 To FlavorGroupColCount - 1
            dgv_FlavorGroup.Columns(i).DividerWidth = 3
        Next
        SetDataGrid02()
        CreatTable_Q_Line2()
        dgv_FlavorItem.RowHeadersVisible = False
        dgv_FlavorItem.ColumnHeadersVisible = False
        dgv_FlavorItem.ScrollBars = ScrollBars.None
        dgv_FlavorItem.RowTemplate.Height = 94
        For i = 0 To FlavorItemColCount - 1
            dgv_FlavorItem.Columns(i).DividerWidth = 3
        Next
        ' Fun_ClickFlavorGroupList needs at least one grid row, because it falls back to cell (0,
        ' 0) when no cell is current.
        ShowFlavorGroup()
        If dgv_FlavorGroup.RowCount > 0 Then
            Fun_ClickFlavorGroupList()
        End If

        ' Permission flags for this form come from Get_Priv under the code "P1-07-01"; they decide
        ' only the visibility of the insert, edit, delete and OK buttons.
        Get_Priv("P1-07-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail) ' 表單的權限

        btn_GroupInsert.Visible = pbInsert
        btn_GroupEdit.Visible = pbEdit
        btn_GroupDelete.Visible = pbDelete

        btn_ItemInsert.Visible = pbInsert
        btn_ItemEdit.Visible = pbEdit
        btn_ItemDelete.Visible = pbDelete

        btn_OK.Visible = pbExec
    End Sub
    ''' <summary>
    ''' Does in code what a click on the current group cell does: it fills FFLAVOR_CLASS and
    ''' FFCOLOR, reloads the item grid, records the cell position, and shows the group's name, color
    ''' and single/complex flag.
    ''' </summary>
    Private Sub Fun_ClickFlavorGroupList()
        ' Groups are found by name, so this relies on DESCPT being unique among groups, which the
        ' insert and edit paths check.
        ' Mono's grid leaves no current cell when rows are added to its bound table.
        If dgv_FlavorGroup.CurrentCell Is Nothing Then dgv_FlavorGroup.CurrentCell = dgv_FlavorGroup(0, 0)
        ' Both lookups pass the cell's text, so the group code and color come from the
        ' FLAVOR_CLASS_DEF row whose DESCPT equals the displayed name.
        FFLAVOR_CLASS = Get_Dsc("FLAVOR_CLASS", "FLAVOR_CLASS_DEF", "DESCPT", dgv_FlavorGroup.CurrentRow.Cells(dgv_FlavorGroup.CurrentCell.ColumnIndex).Value)
        FFCOLOR = Get_Dsc("COLOR", "FLAVOR_CLASS_DEF", "DESCPT", dgv_FlavorGroup.CurrentRow.Cells(dgv_FlavorGroup.CurrentCell.ColumnIndex).Value)
        Dim ix As Integer
        Dim iy As Integer
        Dim fstr As String
        Show_FlavorItem(FFLAVOR_CLASS)
        ix = dgv_FlavorGroup.CurrentCell.RowIndex + 1
        iy = dgv_FlavorGroup.CurrentCell.ColumnIndex + 1
        ' Builds a four-digit position code, row then column, each one-based with two digits; for
        ' example, row index 1 and column index 2 give "0203". btn_GroupEdit_Click parses this
        ' code back to reselect the same cell after a reload.
        fstr = Format(ix, "00") & Format(iy, "00")
        lbl_FunMapNo.Text = fstr
        txt_GroupName.Text = dgv_FlavorGroup.CurrentRow.Cells(dgv_FlavorGroup.CurrentCell.ColumnIndex).Value
        ' An empty color leaves the label showing its previous color.
        If FFCOLOR <> "" Then
            lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
        End If

        ' Sets the single/complex radio buttons from the group's COMPLEX value and clears the item
        ' name, because no item is selected in the freshly loaded item grid.
        Check_Complex(FFLAVOR_CLASS)
        txt_ItemName.Text = ""
    End Sub
    ''' <summary>
    ''' Reads all groups ordered by code and lays their names into Q_Line1 row by row, three per
    ''' row. It pads the last row and rounds the row count up to an even number, so the grid pages
    ''' cleanly two rows at a time.
    ''' </summary>
    Private Sub ShowFlavorGroup()
        Dim i As Integer
        Dim j As Integer
        Dim LtSQL As String '...........放SQL指令用
        Dim GSDS1 As New DataSet
        LtSQL = "Select * From FLAVOR_CLASS_DEF order by FLAVOR_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(GSDS1, LtSQL)
        Q_Line1.Clear()
        If GSDS1.Tables(0).Rows.Count > 0 Then
            ' Worked example with 7 groups: quonum = 6 \ 3 = 2, fill = 6 Mod 3 = 0, rows = (2 \ 2
            ' + 1) * 2 = 4. Rows 0 and 1 hold groups 0-5, row 2 holds group 6 followed by two
            ' empty strings, and row 3 gets "" in column 0 only.
            temp_flaovrgroup_quonum = (GSDS1.Tables(0).Rows.Count - 1) \ FlavorGroupColCount
            Dim temp_fill As Integer = (GSDS1.Tables(0).Rows.Count - 1) Mod FlavorGroupColCount
            Dim temp_rows = (temp_flaovrgroup_quonum \ 2 + 1) * 2
            For i = 0 To temp_rows - 1 ' 行數設定
                row = Q_Line1.NewRow
                For j = 0 To FlavorGroupColCount - 1 ' 列數設定
                    If (i * FlavorGroupColCount + j) >= GSDS1.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = GSDS1.Tables(0).Rows(i * FlavorGroupColCount + j)("DESCPT")
                    End If
                    ' On the last row the loop stops after column temp_fill, so the cells after it
                    ' stay DBNull rather than ""; the cell click handlers skip DBNull cells but
                    ' still act on "" cells.
                    If i = temp_rows - 1 And j = temp_fill Then
                        Exit For
                    End If
                Next
                Q_Line1.Rows.Add(row)
            Next

            ' The paging buttons appear only when there are more groups than fit in two full rows,
            ' which is six with three columns.
            If GSDS1.Tables(0).Rows.Count > FlavorGroupColCount * 2 Then
                pnl_Page1.Visible = True
                btn_Upload1.Visible = True
                btn_Download1.Visible = True
            Else
                btn_Upload1.Visible = False
                btn_Download1.Visible = False
            End If
        Else
            ' With no groups the method shows a message, focuses the insert button and returns;
            ' the grid stays empty because Q_Line1 was already cleared.
            Dim fm As New fm_Message(0, "無任何調味群組，請先新增!!!", 0)
            fm.ShowDialog()
            FlavorGroup = 0
            btn_GroupInsert.Focus()
            Exit Sub
        End If
        GSDS1.Clear()
    End Sub
    ''' <summary>
    ''' Uses the same layout as ShowFlavorGroup for the items of one group, ordered by FLAVOR_SID:
    ''' five per row, padded to a multiple of four rows, which is the item grid's page height.
    ''' </summary>
    Private Sub Show_FlavorItem(ByVal pPrd_Class As String)
        Dim i As Integer
        Dim j As Integer
        Dim LtSQL As String '...........放SQL指令用
        Dim GSDS1 As New DataSet
        LtSQL = "select * from FLAVOR_ID_DEF where FLAVOR_CLASS = '" & SqlStr(pPrd_Class) & "' " & " order by FLAVOR_CLASS,FLAVOR_SID"
        Main_Form.fOraCon.SELECT_SQL_Execute(GSDS1, LtSQL)
        Q_Line2.Clear()
        If GSDS1.Tables(0).Rows.Count <> 0 Then
            temp_flaovritem_quonum = (GSDS1.Tables(0).Rows.Count - 1) \ FlavorItemColCount
            Dim temp_fill As Integer = (GSDS1.Tables(0).Rows.Count - 1) Mod FlavorItemColCount
            ' Worked example with 12 items: quonum = 11 \ 5 = 2, fill = 11 Mod 5 = 1, rows = (2 \
            ' 4 + 1) * 4 = 4. Row 2 ends with three empty strings, and row 3 gets "" in columns 0
            ' and 1 only.
            Dim temp_rows = (temp_flaovritem_quonum \ 4 + 1) * 4

            For i = 0 To temp_rows - 1 ' 行數設定
                row = Q_Line2.NewRow
                For j = 0 To FlavorItemColCount - 1 ' 列數設定
                    If (i * FlavorItemColCount + j) >= GSDS1.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = GSDS1.Tables(0).Rows(i * FlavorItemColCount + j)("DESCPT")
                    End If
                    If i = temp_rows - 1 And j = temp_fill Then
                        Exit For
                    End If
                Next
                Q_Line2.Rows.Add(row)
            Next
            ' Paging appears only above 20 items, which is four full rows of five.
            If GSDS1.Tables(0).Rows.Count > FlavorItemColCount * 4 Then
                btn_Upload2.Visible = True
                btn_Download2.Visible = True
            Else
                btn_Upload2.Visible = False
                btn_Download2.Visible = False
            End If
        Else
            ' With no items the paging buttons are hidden, and the grid is left empty by the
            ' earlier Clear.
            btn_Upload2.Visible = False
            btn_Download2.Visible = False
        End If
        GSDS1.Clear()
    End Sub
    ''' <summary>
    ''' Empties the item table and rebinds it to the item grid.
    ''' </summary>
    Private Sub gdv_FlavorItem_Refresh()
        Q_Line2.Clear()
        dgv_FlavorItem.DataSource = Q_Line2
    End Sub
    ''' <summary>
    ''' Commits the shared pop-up panel. Mode 1 inserts a group and mode 2 inserts an item under
    ''' FFLAVOR_CLASS. An empty name or a duplicate exits early and leaves the panel open with the
    ''' other controls still disabled, so the user can correct the name or press cancel.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Dim tempFlavor_Class As String
        Dim tempFlavor_ID As String
        Dim tempFlavor_Scd As String
        Dim tmpsid As String
        Dim tempFlavor_Mon As String
        Dim LtSQL As String '...........放SQL指令用
        Dim GSDS2 As New DataSet
        If AddFlavorClass = 1 Then
            If Trim(txt_NewGroupName.Text) = "" Then
                Dim fm As New fm_Message(0, "請輸入群組名稱!!!", 0)
                fm.ShowDialog()
                Exit Sub
            End If
            tempFlavor_Class = Trim(txt_NewGroupName.Text)

            ' An existing group with the same trimmed name stops the insert before any transaction
            ' is opened.
            LtSQL = "Select * From FLAVOR_CLASS_DEF where DESCPT= '" & SqlStr(tempFlavor_Class) & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(GSDS2, LtSQL)
            If GSDS2.Tables(0).Rows.Count = 1 Then
                Dim fm As New fm_Message(0, "群組名稱：" & tempFlavor_Class & " 資料已存在，請確認!!!", 0)
                fm.ShowDialog()
                Exit Sub
            End If
            Dim tran As System.Data.OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
            Try
                ' The new group code comes from Get_TableID inside the same transaction as the
                ' insert. Only the code and name are written; COMPLEX and COLOR are set later
                ' through group edit.
                tempFlavor_Scd = Get_TableID("FLAVOR_CLASS_DEF", "FLAVOR_CLASS", 3, tran)
                LtSQL = "Insert Into FLAVOR_CLASS_DEF (FLAVOR_CLASS,DESCPT) Values ('"
                LtSQL += SqlStr(tempFlavor_Scd) & "','"
                LtSQL += SqlStr(tempFlavor_Class) & "')"
                Main_Form.fOraCon.INSERT_SQL_TExecute(LtSQL, tran)
                tran.Commit()
                ' The group grid is reloaded only after the commit, so it shows the new row before
                ' the panel closes.
                ShowFlavorGroup()
                gpb_NewFlavorGroup.Visible = False

                fm_SuperKeyBoard.Fun_PopupMessage("新增 調味群組：「" & tempFlavor_Class & "」 成功!")
                tempFlavor_Class = ""
                txt_NewGroupName.Text = ""
            Catch ex As Exception
                tran.Rollback()
                Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                fm.ShowDialog()
            Finally
                gpb_FavorGroup.Enabled = True
                gpb_FavorGroupControl.Enabled = True
                dgv_FlavorItem.Enabled = True
                pnl_ItemControl1.Enabled = True
                btn_ItemInsert.Enabled = True
                btn_ItemEdit.Enabled = True
                btn_ItemDelete.Enabled = True
                ' Scrolls to the first row of the page that holds the last group row; for example,
                ' a last row index of 2 gives 2. This runs after a rollback as well.
                dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = (temp_flaovrgroup_quonum \ 2) * 2
                GSDS2.Clear()
            End Try
        End If
        If AddFlavorClass = 2 Then
            If Trim(txt_NewGroupName.Text) = "" Then
                Dim fm As New fm_Message(0, "請輸入調味名稱!!!", 0)
                fm.ShowDialog()
                Exit Sub
            End If
            tempFlavor_Class = Trim(txt_NewGroupName.Text)
            ' Duplicate item names are checked only within the current group here, while the item
            ' edit check starts from a lookup across all groups.
            LtSQL = "Select * From FLAVOR_ID_DEF where DESCPT= '" & SqlStr(tempFlavor_Class) & "'" & "and FLAVOR_CLASS= '" & SqlStr(FFLAVOR_CLASS) & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(GSDS2, LtSQL)
            If GSDS2.Tables(0).Rows.Count = 1 Then
                Dim fm As New fm_Message(0, "種類名稱：" & tempFlavor_Class & " 資料已存在，請確認！", 0)
                fm.ShowDialog()
                Exit Sub
            End If

            Dim tran As System.Data.OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
            Try
                ' tmpsid is the next FLAVOR_SID that Get_TableID2 returns for this group, and the
                ' Mid calls keep its last three digits with zero padding: "7" becomes "0007" and
                ' then "007", and "12" becomes "00012" and then "012". The item code is the group
                ' code followed by those digits; for example, group "001" and "007" give "001007".
                tmpsid = Get_TableID2("FLAVOR_ID_DEF", "FLAVOR_CLASS", FFLAVOR_CLASS, "FLAVOR_SID", 1, tran)
                tempFlavor_Scd = "000" & tmpsid
                If tempFlavor_Scd.Length < 4 Then
                    tempFlavor_Scd = Mid(tempFlavor_Scd, 2, 3)
                Else
                    tempFlavor_Scd = Mid(tempFlavor_Scd, tempFlavor_Scd.Length - 2, 3)
                End If
                tempFlavor_ID = FFLAVOR_CLASS & tempFlavor_Scd
                ' New items start with DIF_MON 0, because the price field is hidden while
                ' inserting.
                tempFlavor_Mon = 0
                LtSQL = "Insert Into FLAVOR_ID_DEF (FLAVOR_CLASS,FLAVOR_SID,FLAVOR_ID,DESCPT,DIF_MON) Values ('"
                LtSQL += SqlStr(FFLAVOR_CLASS) & "','"
                LtSQL += SqlStr(tmpsid) & "','"
                LtSQL += SqlStr(tempFlavor_ID) & "','"
                LtSQL += SqlStr(tempFlavor_Class) & "','"
                LtSQL += SqlStr(tempFlavor_Mon) & "')"
                Main_Form.fOraCon.INSERT_SQL_TExecute(LtSQL, tran)
                tran.Commit()
                Show_FlavorItem(FFLAVOR_CLASS)
                gpb_NewFlavorGroup.Visible = False
                fm_SuperKeyBoard.Fun_PopupMessage("新增 調味種類：「" & tempFlavor_Class & "」 成功!")
                txt_NewGroupName.Text = ""
            Catch ex As Exception
                tran.Rollback()
                Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                fm.ShowDialog()
            Finally
                gpb_FavorGroup.Enabled = True
                gpb_FavorGroupControl.Enabled = True
                dgv_FlavorItem.Enabled = True
                pnl_ItemControl1.Enabled = True
                pnl_ItemControl2.Enabled = True
                ' Scrolls the item grid to the first row of its last page; for example, a last row
                ' index of 6 gives (6 \ 4) * 4 = 4.
                dgv_FlavorItem.FirstDisplayedScrollingRowIndex = (temp_flaovritem_quonum \ 4) * 4
                GSDS2.Clear()
            End Try
        End If
        ' These lines repeat the re-enabling done in the Finally blocks, and also cover an
        ' AddFlavorClass value other than 1 or 2.
        gpb_FavorGroup.Enabled = True
        gpb_FavorGroupControl.Enabled = True
        dgv_FlavorItem.Enabled = True
        pnl_ItemControl1.Enabled = True
        btn_ItemInsert.Enabled = True
        btn_ItemEdit.Enabled = True
        btn_ItemDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Closes the panel without writing, re-enables what the insert buttons disabled, and restores
    ''' the label from FFCOLOR, because group insert had shown a preset color there.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        gpb_NewFlavorGroup.Visible = False
        gpb_FavorGroup.Enabled = True
        gpb_FavorGroupControl.Enabled = True
        dgv_FlavorItem.Enabled = True
        pnl_ItemControl1.Enabled = True
        btn_ItemInsert.Enabled = True
        btn_ItemEdit.Enabled = True
        btn_ItemDelete.Enabled = True
        If FFCOLOR <> "" Then
            lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
        End If
    End Sub
#Region "FavorGroup"
    ''' <summary>
    ''' Opens the panel in group mode: it clears the selected group name, previews a preset color,
    ''' hides the price field, and disables both grids' controls until OK or cancel.
    ''' </summary>
    Private Sub btn_GroupInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GroupInsert.Click
        AddFlavorClass = 1
        gpb_NewFlavorGroup.Visible = True
        txt_NewGroupName.Focus()
        gpb_NewFlavorGroup.Text = "新調味群組"
        txt_NewGroupName.Text = ""
        txt_GroupName.Text = ""
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(-5439572)
        lbl_NewGroupItemMon.Visible = False
        txt_NewFlavorItemDifMon.Visible = False
        gpb_FavorGroup.Enabled = False
        gpb_FavorGroupControl.Enabled = False
        dgv_FlavorItem.Enabled = False
        pnl_ItemControl1.Enabled = False
        btn_ItemInsert.Enabled = False
        btn_ItemEdit.Enabled = False
        btn_ItemDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Saves the selected group's new name, single/complex flag and color. The name in
    ''' txt_GroupName is looked up first, and if it already belongs to a different group code the
    ''' edit stops before any transaction.
    ''' </summary>
    Private Sub btn_GroupEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GroupEdit.Click
        Dim fComplex As String = ""
        Dim GSDS1 As New DataSet
        Dim LtSQL As String
        If Trim(txt_GroupName.Text) = "" Then
            Dim fm As New fm_Message(0, "請點選欲修改調味群組!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If
        LtSQL = "Select * From FLAVOR_CLASS_DEF Where DESCPT='" & SqlStr(Trim(txt_GroupName.Text)) & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(GSDS1, LtSQL)
        If GSDS1.Tables(0).Rows.Count > 0 Then
            If GSDS1.Tables(0).Rows(0)("FLAVOR_CLASS").ToString <> FFLAVOR_CLASS Then
                Dim fm As New fm_Message(0, "調味別編號：" & GSDS1.Tables(0).Rows(0)("FLAVOR_CLASS").ToString & "，調味別名稱：" & Trim(txt_GroupName.Text) & " 資料已存在!!無法修改！請確認!!!", 0)
                fm.Size = New Size(400, 150)
                fm.lbl_Msg.Size = New Size(340, 90)
                fm.btn_Ok.Location = New Point(120, 100)
                fm.btn_Cancel.Location = New Point(210, 100)
                fm.ShowDialog()
                Exit Sub
            End If
        End If
        Dim k As Integer
        Dim l As Integer
        Dim tran As System.Data.OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            ' An empty FFLAVOR_CLASS means no group has been clicked, so the open transaction is
            ' rolled back before returning.
            If FFLAVOR_CLASS <> "" Then
            Else
                tran.Rollback()
                Dim fm As New fm_Message(0, "請點選欲修改調味群組!!!", 0)
                fm.ShowDialog()
                Exit Sub
            End If
            ' COMPLEX is written as "0" for single and "1" for complex, matching what
            ' Check_Complex reads back.
            If rdb_Single.Checked = True Then
                rdb_Complex.Checked = False
                fComplex = 0
            ElseIf rdb_Complex.Checked = True Then
                rdb_Single.Checked = False
                fComplex = 1
            End If
            LtSQL = "Update FLAVOR_CLASS_DEF Set DESCPT = '" & SqlStr(txt_GroupName.Text) & "', " & "COMPLEX= '" & SqlStr(fComplex) & "', " & "COLOR= '" & SqlStr(FFCOLOR) & "' " & _
            "Where  FLAVOR_CLASS = '" & SqlStr(FFLAVOR_CLASS) & "'"
            Main_Form.fOraCon.UPDATE_SQL_TExecute(LtSQL, tran)
            tran.Commit()
            ShowFlavorGroup()
            If dgv_FlavorGroup.RowCount > 0 Then
                ' lbl_FunMapNo still holds the edited cell's position, with characters 3-4 as the
                ' column and 1-2 as the row; for example, "0203" gives column 2 and row 1. The
                ' reload orders by code, which the edit leaves unchanged, so the renamed group
                ' returns to that cell.
                k = Val(Mid(lbl_FunMapNo.Text, 3, 2)) - 1
                l = Val(Mid(lbl_FunMapNo.Text, 1, 2)) - 1

                dgv_FlavorGroup.CurrentCell = dgv_FlavorGroup(k, l)
                dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
            End If
            fm_SuperKeyBoard.Fun_PopupMessage("修改 調味群組：「" & Trim(txt_GroupName.Text) & "」 成功!")
            GSDS1.Clear()
            ' Re-runs the group click logic, so FFLAVOR_CLASS, the color and the item grid match
            ' the reselected cell.
            Fun_ClickFlavorGroupList()
        Catch ex As Exception
            ' After a commit the transaction's Connection is Nothing, so a failure in the refresh
            ' steps skips the rollback, while a failure before the commit still rolls back.
            If tran.Connection IsNot Nothing Then tran.Rollback()
            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub
    ''' <summary>
    ''' After confirmation, deletes the group row, every item of the group, and the PRD_FLAVOR_DEF
    ''' rows for the group in one transaction, so all three deletes are kept or none are.
    ''' </summary>
    Private Sub btn_GroupDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GroupDelete.Click
        Dim fm As fm_Message
        Dim GSDS1 As New DataSet
        Dim LtSQL As String
        Dim CDefreturn As Boolean
        If Trim(txt_GroupName.Text) = "" Then
            Dim fmm As New fm_Message(0, "請點選欲刪除調味群組名稱!!!", 0)
            fmm.ShowDialog()
            Exit Sub
        End If
        fm = New fm_Message(1, "確定要刪除調味群組：「" & Trim(txt_GroupName.Text) & "」的設定資料?", 1)
        ' Only an OK result from the confirmation dialog goes on to delete.
        If fm.ShowDialog = DialogResult.OK Then
            CDefreturn = True
        Else
            CDefreturn = False
        End If
        If CDefreturn = True Then
            Dim tran As System.Data.OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
            Try
                If FFLAVOR_CLASS <> "" Then
                    LtSQL = "Delete FLAVOR_CLASS_DEF Where FLAVOR_CLASS = '" & SqlStr(FFLAVOR_CLASS) & "' and DESCPT='" & SqlStr(Trim(txt_GroupName.Text)) & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(LtSQL, tran)
                    LtSQL = "Delete FLAVOR_ID_DEF Where FLAVOR_CLASS  = '" & SqlStr(FFLAVOR_CLASS) & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(LtSQL, tran)
                    LtSQL = "Delete PRD_FLAVOR_DEF Where FLAVOR_CLASS = '" & SqlStr(FFLAVOR_CLASS) & "' "
                    Main_Form.fOraCon.DELETE_SQL_TExecute(LtSQL, tran)
                    tran.Commit()
                    ' The first group is selected again only when groups remain, because
                    ' Fun_ClickFlavorGroupList reads cell (0, 0).
                    ShowFlavorGroup()
                    If dgv_FlavorGroup.RowCount > 0 Then
                        Fun_ClickFlavorGroupList()
                    End If
                    fm_SuperKeyBoard.Fun_PopupMessage("刪除 調味群組：「" & Trim(txt_GroupName.Text) & "」 成功!")
                    GSDS1.Clear()
                Else
                    tran.Rollback()
                    Dim fmm As New fm_Message(0, "請點選欲修改群組名稱!!!", 0)
                    fmm.ShowDialog()
                    Exit Sub
                End If
            Catch ex As Exception
                If tran.Connection IsNot Nothing Then tran.Rollback()
                Dim fmm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                fmm.ShowDialog()
            End Try
        End If
    End Sub
#End Region
#Region "FavorItem"
    ''' <summary>
    ''' Requires a clicked group, because the new item is filed under FFLAVOR_CLASS; it then opens
    ''' the shared panel in item mode with the price field hidden.
    ''' </summary>
    Private Sub btn_ItemInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ItemInsert.Click
        If FFLAVOR_CLASS = "" Then
            Dim fm As New fm_Message(0, "請先選則調味群組名稱!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If
        AddFlavorClass = 2
        gpb_NewFlavorGroup.Visible = True
        gpb_NewFlavorGroup.Text = "新調味種類"
        lbl_NewGroupName.Text = "調味名稱"
        txt_NewGroupName.Text = ""
        txt_ItemName.Text = ""
        txt_FlavorItemDifMon.Text = ""
        txt_NewGroupName.Focus()
        lbl_NewGroupItemMon.Visible = False
        txt_NewFlavorItemDifMon.Visible = False
        gpb_FavorGroup.Enabled = False
        gpb_FavorGroupControl.Enabled = False
        dgv_FlavorItem.Enabled = False
        pnl_ItemControl1.Enabled = False
        btn_ItemInsert.Enabled = False
        btn_ItemEdit.Enabled = False
        btn_ItemDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Saves the clicked item's name, price difference (DIF_MON) and default flag.
    ''' </summary>
    Private Sub btn_ItemEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ItemEdit.Click
        Dim fComplex As String
        Dim GSDS1 As New DataSet
        Dim LtSQL As String
        If Trim(txt_ItemName.Text) = "" Then
            Dim fmm As New fm_Message(0, "請點選欲修改種類名稱!!!", 0)
            fmm.ShowDialog()
            Exit Sub
        End If
        ' An empty price box is set to 0 here, and its text is written as DIF_MON below.
        If Trim(txt_FlavorItemDifMon.Text) = "" Then
            txt_FlavorItemDifMon.Text = "0"
        End If
        ' The name lookup spans all classes. A name held by an item with a different FLAVOR_ID in
        ' the same group stops the edit.
        LtSQL = "Select * From FLAVOR_ID_DEF Where DESCPT='" & SqlStr(Trim(txt_ItemName.Text)) & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(GSDS1, LtSQL)
        If GSDS1.Tables(0).Rows.Count > 0 Then
            ' Select filters the fetched rows in memory. Only rows in FFLAVOR_CLASS with a
            ' different FLAVOR_ID count, so saving an item under its own current name passes.
            If GSDS1.Tables(0).Select("FLAVOR_CLASS='" & SqlStr(FFLAVOR_CLASS) & "' and FLAVOR_ID<>'" & SqlStr(FFLAVOR_ID) & "'").Length > 0 Then
                Dim fm As New fm_Message(0, "調味種類名稱：" & Trim(txt_ItemName.Text) & " 資料已存在!!無法修改！請確認!!!", 0)
                fm.Size = New Size(400, 150)
                fm.lbl_Msg.Size = New Size(340, 90)
                fm.btn_Ok.Location = New Point(120, 100)
                fm.btn_Cancel.Location = New Point(210, 100)
                fm.ShowDialog()
                GSDS1.Clear()
                Exit Sub
            End If
        End If

        Dim ix As Integer
        Dim iy As Integer
        Dim tran As System.Data.OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            ' FFLAVOR_ID and FFLAVOR_MON both come from an item click; if either is empty, no item
            ' is treated as selected and the transaction is rolled back.
            If FFLAVOR_ID <> "" And FFLAVOR_MON <> "" Then
                If chk_DefaultedFlavor.Checked = True Then
                    fComplex = 1
                    ' When the box is ticked, every item in the group is first set to DEFAULTED
                    ' '0' and then this one to '1', in one transaction, so this path leaves
                    ' exactly one default in the group.
                    LtSQL = "Update FLAVOR_ID_DEF Set DEFAULTED ='0' " & "Where FLAVOR_CLASS= '" & SqlStr(FFLAVOR_CLASS) & "'"
                    Main_Form.fOraCon.UPDATE_SQL_TExecute(LtSQL, tran)
                    LtSQL = "Update FLAVOR_ID_DEF Set DESCPT = '" & SqlStr(txt_ItemName.Text) & "' ," & _
                    "DEFAULTED= '" & SqlStr(fComplex) & "' ," & _
                    "DIF_MON= '" & SqlStr(Trim(txt_FlavorItemDifMon.Text)) & "'" & _
                    "Where  FLAVOR_ID = '" & SqlStr(FFLAVOR_ID) & "'"
                    Main_Form.fOraCon.UPDATE_SQL_TExecute(LtSQL, tran)
                Else
                    fComplex = 0
                    LtSQL = "Update FLAVOR_ID_DEF Set DESCPT = '" & SqlStr(txt_ItemName.Text) & "' ," & _
                    "DEFAULTED= '" & SqlStr(fComplex) & "' ," & _
                    "DIF_MON= '" & SqlStr(Trim(txt_FlavorItemDifMon.Text)) & "'" & _
                    "Where  FLAVOR_ID = '" & SqlStr(FFLAVOR_ID) & "'"
                    Main_Form.fOraCon.UPDATE_SQL_TExecute(LtSQL, tran)
                End If
                tran.Commit()
                Show_FlavorItem(FFLAVOR_CLASS)
                If dgv_FlavorItem.RowCount > 0 Then
                    ' lbl_FunMapNo2 is decoded column first, then row, as for groups; the cell is
                    ' reselected and the grid scrolled back to the page the user was on.
                    ix = Val(Mid(lbl_FunMapNo2.Text, 3, 2)) - 1
                    iy = Val(Mid(lbl_FunMapNo2.Text, 1, 2)) - 1

                    dgv_FlavorItem(ix, iy).Selected = True
                    dgv_FlavorItem.FirstDisplayedScrollingRowIndex = temp_nowindex
                End If
                fm_SuperKeyBoard.Fun_PopupMessage("修改 調味種類：「" & Trim(txt_ItemName.Text) & "」 成功!")
                ' Clearing FFLAVOR_ID forces a new item click before the next edit or delete.
                FFLAVOR_ID = ""
                txt_ItemName.Text = ""
                txt_FlavorItemDifMon.Text = ""
                chk_DefaultedFlavor.Checked = False
                GSDS1.Clear()
            Else
                tran.Rollback()
                Dim fm As New fm_Message(0, "請點選欲修改種類名稱!!!", 0)
                fm.ShowDialog()
            End If
        Catch ex As Exception
            tran.Rollback()
            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, deletes the item row and its PRD_FLAVOR_DEF rows, matched by item code
    ''' and by the name in txt_ItemName, in one transaction.
    ''' </summary>
    Private Sub btn_ItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ItemDelete.Click
        Dim fm As fm_Message
        Dim LtSQL As String
        Dim CDefreturn As Boolean
        If Trim(txt_ItemName.Text) = "" Then
            Dim fmm As New fm_Message(0, "請點選欲刪除種類名稱!!!", 0)
            fmm.ShowDialog()
            Exit Sub
        End If
        fm = New fm_Message(1, "確定要刪除調味種類：「" & Trim(txt_ItemName.Text) & "」 的設定資料?", 1)
        If fm.ShowDialog = DialogResult.OK Then
            CDefreturn = True
        Else
            CDefreturn = False
        End If
        If CDefreturn = True Then
            Dim tran As System.Data.OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
            Try
                If FFLAVOR_ID <> "" Then
                    LtSQL = "Delete FLAVOR_ID_DEF Where FLAVOR_ID = '" & SqlStr(FFLAVOR_ID) & "' and DESCPT='" & SqlStr(Trim(txt_ItemName.Text)) & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(LtSQL, tran)
                    LtSQL = "Delete PRD_FLAVOR_DEF Where FLAVOR_ID = '" & SqlStr(FFLAVOR_ID) & "' and DESCPT='" & SqlStr(Trim(txt_ItemName.Text)) & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(LtSQL, tran)
                    tran.Commit()
                    Show_FlavorItem(FFLAVOR_CLASS)
                    fm_SuperKeyBoard.Fun_PopupMessage("刪除 調味種類：「" & Trim(txt_ItemName.Text) & "」 成功!")
                    FFLAVOR_ID = ""
                    txt_ItemName.Text = ""
                    txt_FlavorItemDifMon.Text = ""
                Else
                    tran.Rollback()
                    Dim fmm As New fm_Message(0, "請點選欲修改群組名稱!!!", 0)
                    fmm.ShowDialog()
                    Exit Sub
                End If
            Catch ex As Exception
                tran.Rollback()
                Dim fmm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                fmm.ShowDialog()
            End Try
        End If
    End Sub
#End Region
    ''' <summary>
    ''' A DBNull cell (padding after the last filled column) only resets the item fields at the end.
    ''' A "" cell still runs the lookups and disables the group name box. temp_nowindex is reset
    ''' because the new item list is shown from its top.
    ''' </summary>
    Private Sub dgv_FlavorGroup_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_FlavorGroup.CellClick
        Dim ix As Integer
        Dim iy As Integer
        Dim fstr As String
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If IsDBNull(dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                FFLAVOR_CLASS = Get_Dsc("FLAVOR_CLASS", "FLAVOR_CLASS_DEF", "DESCPT", dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value)
                FFCOLOR = Get_Dsc("COLOR", "FLAVOR_CLASS_DEF", "DESCPT", dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value)
                Show_FlavorItem(FFLAVOR_CLASS)

                ix = e.RowIndex + 1
                iy = e.ColumnIndex + 1

                fstr = Format(ix, "00") & Format(iy, "00")

                lbl_FunMapNo.Text = fstr

                txt_GroupName.Text = dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value

                If FFCOLOR <> "" Then
                    lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
                End If
                Check_Complex(FFLAVOR_CLASS)
                txt_ItemName.Text = ""
                temp_nowindex = 0

                If dgv_FlavorGroup.CurrentRow.Cells(e.ColumnIndex).Value = "" Then
                    txt_GroupName.Enabled = False
                Else
                    txt_GroupName.Enabled = True
                End If
            End If
        Else
            ' A click outside any cell (negative index) reloads the item grid for an empty class
            ' code.
            Show_FlavorItem("")
        End If
        ' The item fields are always cleared and disabled here, so an item must be clicked before
        ' it can be edited.
        txt_ItemName.Text = ""
        txt_FlavorItemDifMon.Text = ""
        txt_ItemName.Enabled = False
        txt_FlavorItemDifMon.Enabled = False
    End Sub

    ''' <summary>
    ''' Loads the clicked item's code, DIF_MON and default flag into the edit fields and records its
    ''' position in lbl_FunMapNo2 as a row-and-column code.
    ''' </summary>
    Private Sub dgv_FlavorItem_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_FlavorItem.CellClick
        Dim ix As Integer
        Dim iy As Integer
        Dim fstr As String
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If IsDBNull(dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                ' Items are looked up by name within the current class.
                FFLAVOR_ID = Get_Dsc1("FLAVOR_ID", "FLAVOR_ID_DEF", "FLAVOR_CLASS", FFLAVOR_CLASS, "DESCPT", dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value)
                FFLAVOR_MON = Get_Dsc1("DIF_MON", "FLAVOR_ID_DEF", "FLAVOR_CLASS", FFLAVOR_CLASS, "DESCPT", dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value)
                ix = e.RowIndex + 1
                iy = e.ColumnIndex + 1
                fstr = Format(ix, "00") & Format(iy, "00")
                lbl_FunMapNo2.Text = fstr
                txt_ItemName.Text = dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value
                ' The price box shows DIF_MON as it was read, and item edit writes this box back.
                txt_FlavorItemDifMon.Text = FFLAVOR_MON
                Check_Defaulted(FFLAVOR_ID)
                ' A filler "" cell clears and disables the fields, while FFLAVOR_ID and
                ' FFLAVOR_MON keep whatever the lookups returned for that empty name.
                If dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value = "" Then
                    txt_ItemName.Text = ""
                    txt_FlavorItemDifMon.Text = ""
                    txt_ItemName.Enabled = False
                    txt_FlavorItemDifMon.Enabled = False
                Else
                    txt_ItemName.Enabled = True
                    txt_FlavorItemDifMon.Enabled = True
                End If
            End If
        Else
            Show_FlavorItem("")
        End If
    End Sub
    ''' <summary>
    ''' COMPLEX text is compared with 0 as a number: "0" selects single and any other value selects
    ''' complex. When no row is found, the buttons are left as they were.
    ''' </summary>
    Private Sub Check_Complex(ByVal pFlavor_Class As String)
        Dim GSDS1 As New DataSet
        Dim LtSQL As String = "select COMPLEX from FLAVOR_CLASS_DEF where FLAVOR_CLASS = '" & SqlStr(pFlavor_Class) & "' " & " order by FLAVOR_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(GSDS1, LtSQL)
        If GSDS1.Tables(0).Rows.Count > 0 Then
            If GSDS1.Tables(0).Rows(0)(0).ToString.Trim = 0 Then
                rdb_Single.Checked = True

                rdb_Complex.Checked = False
            Else
                rdb_Single.Checked = False

                rdb_Complex.Checked = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' DEFAULTED equal to 1 ticks the box and any other value clears it; when no row is found, the
    ''' box is left as it was.
    ''' </summary>
    Private Sub Check_Defaulted(ByVal pFlavor_ID As String)
        Dim GSDS1 As New DataSet
        Dim LtSQL As String = "select DEFAULTED from FLAVOR_ID_DEF where FLAVOR_ID = '" & SqlStr(pFlavor_ID) & "' " & " order by FLAVOR_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(GSDS1, LtSQL)
        If GSDS1.Tables(0).Rows.Count > 0 Then
            If GSDS1.Tables(0).Rows(0)(0).ToString.Trim = 1 Then
                chk_DefaultedFlavor.Checked = True
            Else
                chk_DefaultedFlavor.Checked = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' For each painted cell, queries the group's first item with DEFAULTED '1'. If the cell shows
    ''' that name, the handler paints the background, draws the check image near the top at the
    ''' cell's center less 25 pixels, paints the remaining parts, and marks the paint handled. The
    ''' database is queried once per painted cell.
    ''' </summary>
    Private Sub dgv_FlavorItem_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_FlavorItem.CellPainting
        Dim GSDS1 As New DataSet
        Dim LtSQL As String = "select DESCPT from FLAVOR_ID_DEF where FLAVOR_CLASS= '" & SqlStr(FFLAVOR_CLASS) & "' and DEFAULTED='1' order by FLAVOR_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(GSDS1, LtSQL)
        If GSDS1.Tables(0).Rows.Count > 0 Then
            tempDefaulted = (GSDS1.Tables(0).Rows(0)(0).ToString.Trim)
        End If
        Try
            If IsDBNull(Q_Line2.Rows(e.RowIndex)(e.ColumnIndex)) = False Then

                ' The non-empty test keeps filler cells from being drawn as the default item.
                If Q_Line2.Rows(e.RowIndex)(e.ColumnIndex).ToString = tempDefaulted And Q_Line2.Rows(e.RowIndex)(e.ColumnIndex).ToString <> "" Then


                    Dim paintPartsToPaint As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)

                    e.Paint(e.ClipBounds, paintPartsToPaint)
                    Dim cellvaluex As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 25
                    Dim cellvaluey As Integer = e.CellBounds.Y + 2
                    e.Graphics.DrawImage(cellBackImage1, cellvaluex, cellvaluey)

                    Dim paintPartsNotPainted As DataGridViewPaintParts = (e.PaintParts And Not paintPartsToPaint)
                    e.Paint(e.ClipBounds, paintPartsNotPainted)
                    e.Handled = True
                End If
            End If
            ' Cleared after each cell, so the next cell uses only its own query result.
            tempDefaulted = ""
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
        GSDS1.Clear()
    End Sub
    ''' <summary>
    ''' Adds three unsortable text columns, each temp_AutoW wide, bound by DataPropertyName to
    ''' Q_Line1's "00".."02" columns.
    ''' </summary>
    Private Sub SetDataGrid01()
        Dim i As Integer
        Dim tempColumn As DataGridViewTextBoxColumn

        With dgv_FlavorGroup
            For i = 0 To FlavorGroupColCount - 1
                tempColumn = New DataGridViewTextBoxColumn
                With tempColumn
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(tempColumn)
                dgv_FlavorGroup.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub
    ''' <summary>
    ''' Returns early when columns already exist, so a second call cannot add duplicates; the grid
    ''' is bound only after all columns are added.
    ''' </summary>
    Private Sub CreatTable_Q_Line1()
        Dim i As Integer
        If Q_Line1.Columns.Count > 0 Then Exit Sub
        For i = 0 To FlavorGroupColCount - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False

            Q_Line1.Columns.Add(column)
        Next
        Q_Line1.TableName = "BIN"
        dgv_FlavorGroup.DataSource = Q_Line1
    End Sub
    ''' <summary>
    ''' Same as SetDataGrid01 for the five item columns, using temp_AutoW2.
    ''' </summary>
    Private Sub SetDataGrid02()
        Dim i As Integer
        Dim tempColumn As DataGridViewTextBoxColumn

        With dgv_FlavorItem
            For i = 0 To FlavorItemColCount - 1
                tempColumn = New DataGridViewTextBoxColumn
                With tempColumn
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW2
                End With
                .Columns.Add(tempColumn)
                dgv_FlavorItem.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub
    ''' <summary>
    ''' Same as CreatTable_Q_Line1 for the item table, with five columns.
    ''' </summary>
    Private Sub CreatTable_Q_Line2()
        Dim i As Integer
        If Q_Line2.Columns.Count > 0 Then Exit Sub
        For i = 0 To FlavorItemColCount - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False

            Q_Line2.Columns.Add(column)
        Next
        Q_Line2.TableName = "BIN"
        dgv_FlavorItem.DataSource = Q_Line2
    End Sub
    ''' <summary>
    ''' The on-screen keyboard form is closed before this form.
    ''' </summary>
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Moves up two rows and clamps at 0; for example, 4 goes to 2 and 2 goes to 0.
    ''' </summary>
    Private Sub btn_Upload1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload1.Click
        If temp_nowindex_Class - 2 > 0 Then
            temp_nowindex_Class = temp_nowindex_Class - 2
            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
        ElseIf temp_nowindex_Class - 2 <= 0 Then
            temp_nowindex_Class = 0
            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Moves down two rows, but never past the page holding the last row. With quonum 5: 0 goes to
    ''' 2, 2 goes to 4, and 4 stays at (5 \ 2) * 2 = 4.
    ''' </summary>
    Private Sub btn_Download1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Download1.Click
        If temp_nowindex_Class + 2 < temp_flaovrgroup_quonum Then
            temp_nowindex_Class = temp_nowindex_Class + 2

            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
        ElseIf temp_nowindex_Class + 2 >= temp_flaovrgroup_quonum Then

            temp_nowindex_Class = (temp_flaovrgroup_quonum \ 2) * 2
            dgv_FlavorGroup.FirstDisplayedScrollingRowIndex = (temp_flaovrgroup_quonum \ 2) * 2
        End If
    End Sub
    ''' <summary>
    ''' Same as the group paging but in steps of four rows, clamped at 0.
    ''' </summary>
    Private Sub btn_Upload2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload2.Click
        If temp_nowindex - 4 > 0 Then
            temp_nowindex = temp_nowindex - 4

            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf temp_nowindex - 4 <= 0 Then
            temp_nowindex = 0

            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = 0
        End If

    End Sub
    ''' <summary>
    ''' With quonum 6: 0 goes to 4, then 4 stays at (6 \ 4) * 4 = 4.
    ''' </summary>
    Private Sub btn_Download2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Download2.Click
        If temp_nowindex + 4 < temp_flaovritem_quonum Then
            temp_nowindex = temp_nowindex + 4

            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf temp_nowindex + 4 >= temp_flaovritem_quonum Then
            temp_nowindex = (temp_flaovritem_quonum \ 4) * 4

            dgv_FlavorItem.FirstDisplayedScrollingRowIndex = (temp_flaovritem_quonum \ 4) * 4
        End If
    End Sub
    ''' <summary>
    ''' Each color button sets FFCOLOR to a fixed preset and previews it; only a group edit saves
    ''' it.
    ''' </summary>
    Private Sub Color1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color1.Click
        FFCOLOR = "-5439572"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color2.Click
        FFCOLOR = "-90"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color3.Click
        FFCOLOR = "-11566"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color4.Click
        FFCOLOR = "-15738"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color5.Click
        FFCOLOR = "-3997977"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color6.Click
        FFCOLOR = "-3092225"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color7.Click
        FFCOLOR = "-2047489"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color8.Click
        FFCOLOR = "-1"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub
    Private Sub Color9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Color9.Click
        FFCOLOR = "-1776412"
        lbl_FlavorGroupColor.BackColor = Color.FromArgb(FFCOLOR)
    End Sub

    ''' <summary>
    ''' For the selected cell only, paints the background, fills it with the cell color, draws thick
    ''' blue lines along the bottom and right edges and a thin blue frame inset from the edges, and
    ''' then paints the content. Other cells keep the default painting.
    ''' </summary>
    Private Sub dgv_FlavorGroup_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_FlavorGroup.CellPainting
        Dim paintPartsToPaint As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)

        e.Paint(e.ClipBounds, paintPartsToPaint)

        Dim headerForeColor As Color = CType(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        If (CType(sender, DataGridView)).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected = True Then

            Dim cellvaluex As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 9
            Dim cellvaluey As Integer = e.CellBounds.Y + 2


            Dim paintBounds As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            Dim BruchFill1 As SolidBrush = New SolidBrush(e.CellStyle.BackColor)
            Dim p2 As New SolidBrush(Color.Blue)
            Dim p1 As New Pen(p2, 12)
            Try
                ' The Finally block disposes the brushes and pen even if drawing throws.
                e.Graphics.FillRectangle(BruchFill1, e.CellBounds)
                e.Graphics.DrawLine(p1, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(p1, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, paintBounds)
            Finally
                p1.Dispose()
                p2.Dispose()
                BruchFill1.Dispose()
            End Try
            Dim paintPartsNotPainted As DataGridViewPaintParts = (e.PaintParts And Not paintPartsToPaint)
            e.Paint(e.ClipBounds, paintPartsNotPainted)

            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes the keyboard form and disposes this form when it closes.
    ''' </summary>
    Private Sub fm_12_001_PrescriptionDef_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        fm_TrueKeyboard.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' SelectionBackColor is copied before BackColor is replaced, so a selected cell keeps the
    ''' grid's prior back color while the other cells use the fixed RGB color.
    ''' </summary>
    Private Sub dgv_FlavorGroup_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_FlavorGroup.CellFormatting
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue
        e.CellStyle.BackColor = Color.FromArgb(209, 186, 106)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub
    ''' <summary>
    ''' Item cells, selected or not, take the current group's color, so a change to FFCOLOR recolors
    ''' them the next time they are formatted.
    ''' </summary>
    Private Sub dgv_FlavorItem_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_FlavorItem.CellFormatting

        e.CellStyle.SelectionBackColor = Color.FromArgb(FFCOLOR)
        e.CellStyle.SelectionForeColor = Color.Blue
        e.CellStyle.BackColor = Color.FromArgb(FFCOLOR)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    Private Sub lbl_FlavorGroupColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_FlavorGroupColor.Click
    End Sub
    ''' <summary>
    ''' Shows the on-screen keyboard; the GotFocus handlers below choose which box it types into.
    ''' </summary>
    Private Sub pbx_Keyboard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub
    ''' <summary>
    ''' Points the on-screen keyboard at the focused box: "NUM" mode for the new item price box, and
    ''' "STR" for the others.
    ''' </summary>
    Private Sub txt_NewGroupName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_NewGroupName.GotFocus
        fm_TrueKeyboard.obj = txt_NewGroupName
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_NewFlavorItemDifMon_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_NewFlavorItemDifMon.GotFocus
        fm_TrueKeyboard.obj = txt_NewFlavorItemDifMon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_ItemName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_ItemName.GotFocus
        fm_TrueKeyboard.obj = txt_ItemName
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_FlavorItemDifMon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_FlavorItemDifMon.GotFocus
        fm_TrueKeyboard.obj = txt_FlavorItemDifMon
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_GroupName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_GroupName.GotFocus
        fm_TrueKeyboard.obj = txt_GroupName
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    ''' <summary>
    ''' The two handlers highlight whichever option is checked and dim the other.
    ''' </summary>
    Private Sub rdb_Single_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_Single.CheckedChanged
        If rdb_Single.Checked = True Then
            rdb_Single.ForeColor = Color.DarkRed
            rdb_Complex.ForeColor = Color.FromArgb(64, 0, 64)
        End If
    End Sub
    Private Sub rdb_Complex_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdb_Complex.CheckedChanged
        If rdb_Complex.Checked = True Then
            rdb_Single.ForeColor = Color.FromArgb(64, 0, 64)
            rdb_Complex.ForeColor = Color.DarkRed
        End If
    End Sub
End Class
