''' <summary>
''' A form that lists temporarily parked orders and lets the user resume one of them. On load, one
''' query fills the master grid with unfinished, valid, parked orders, sorted by login time. Each
''' selection change in that grid reloads the detail grid and the amount fields for the selected
''' serial number. The confirm button runs two updates in one transaction. It parks any order
''' already held in [GLOBAL].pSerNo_AddMeal, then makes the selected order the current one and
''' clears its parked state. The up and down buttons page each grid by a fixed number of rows,
''' tracked in the temp_* fields.
''' </summary>
Public Class fm_40_001_TempSave
    ''' <summary>
    ''' Both tables are built once by the CreatTable_* methods and stay bound to their grids. The
    ''' master table holds one row per order, and the detail table holds the items of the selected
    ''' order.
    ''' </summary>
    Dim Q_Line1 As DataTable = New DataTable("ParentTable")
    Dim Q_Line2 As DataTable = New DataTable("ParentTable")
    ''' <summary>
    ''' Shared scratch variables that the table builders and row loaders overwrite on every use.
    ''' </summary>
    Dim row As DataRow
    Dim column As DataColumn

    ''' <summary>
    ''' Index of the first visible row in each grid, moved by the paging buttons.
    ''' </summary>
    Dim temp_nowindex_MasList As Integer = 0
    Dim temp_nowindex_DetList As Integer = 0
    ''' <summary>
    ''' Row counts of the last query for each grid, used as the upper bound when paging down.
    ''' </summary>
    Dim temp_MasList_quonum As Integer
    Dim temp_DetList_quonum As Integer
    ''' <summary>
    ''' Rows per page for each grid, set in Load and also used to size rows so that one page fills
    ''' the grid.
    ''' </summary>
    Dim temp_MasCount As Integer
    Dim temp_DetCount As Integer

    Private Sub CreatTable_Q_Line1()
        ' Reopening the form reuses this table, and adding a column whose name already exists
        ' would throw, so a table that already has columns is left as it is.
        If Q_Line1.Columns.Count > 0 Then
            Exit Sub
        End If
        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SER_NO"
        column.AutoIncrement = False
        column.Caption = "序號"
        column.ReadOnly = False
        column.Unique = False
        ' 將欄位加入 DataTable 中。 
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "LOGIN_TIME"
        column.AutoIncrement = False
        column.Caption = "建立時間"
        column.ReadOnly = False
        column.Unique = False
        ' 將欄位加入 DataTable 中。 
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "USER_ID"
        column.AutoIncrement = False
        column.Caption = "使用者"
        column.ReadOnly = False
        column.Unique = False
        ' 將欄位加入 DataTable 中。 
        Q_Line1.Columns.Add(column)

        dgv_TrkMasList.DataSource = Q_Line1

    End Sub

    Private Sub CreatTable_Q_Line2()
        ' Same guard as the master table, so the detail columns and grid binding are set up only
        ' once.
        If Q_Line2.Columns.Count > 0 Then
            Exit Sub
        End If
        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_ID"
        column.AutoIncrement = False
        column.Caption = "餐點編號"
        column.ReadOnly = False
        column.Unique = False
        ' 將欄位加入 DataTable 中。 
        Q_Line2.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_NAME"
        column.AutoIncrement = False
        column.Caption = "餐點名稱"
        column.ReadOnly = False
        column.Unique = False
        Q_Line2.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRICE"
        column.AutoIncrement = False
        column.Caption = "單價"
        column.ReadOnly = False
        column.Unique = False
        Q_Line2.Columns.Add(column)

        dgv_TrkDetList.DataSource = Q_Line2

    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_40_001_TempSave_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tbl_select As New DataSet
        Dim sql As String
        Dim i As Integer

        ' Stale orders from an earlier opening of the form are cleared before the new query
        ' refills the table.
        Q_Line1.Rows.Clear()

        temp_MasCount = 8
        temp_DetCount = 15


        ' For example, a grid 400 high with a 40-high header gets rows of (400-40)/8 = 45, so
        ' exactly 8 rows are visible. This makes a page step match what is on screen.
        dgv_TrkMasList.RowTemplate.Height = (dgv_TrkMasList.Height - dgv_TrkMasList.ColumnHeadersHeight) / temp_MasCount
        dgv_TrkDetList.RowTemplate.Height = (dgv_TrkDetList.Height - dgv_TrkDetList.ColumnHeadersHeight) / temp_DetCount
        ' The splitter is placed at half the form width, giving each grid an equal share.
        SplitContainer1.SplitterDistance = Me.Width * 50 / 100

        CreatTable_Q_Line1()
        CreatTable_Q_Line2()

        ' Orders are joined to employees by matching USER_ID against EMPLOYEE_NAME. The employee's
        ' title is then shown in the USER_ID column, and orders with no matching employee are left
        ' out.
        sql = "select b.EMPLOYEE_TITLE,a.* from TRAN_MAS_TMP a,EMPLOYEE_DATA b where FINISHED='0' and INVALID='0' and TMP_SAVE='1' and a.USER_ID=b.EMPLOYEE_NAME order by LOGIN_TIME "
        Main_Form.fOraCon.SELECT_SQL_Execute(tbl_select, sql)
        If tbl_select.Tables(0).Rows.Count > 0 Then
            For i = 0 To tbl_select.Tables(0).Rows.Count - 1
                row = Q_Line1.NewRow
                row.Item("SER_NO") = tbl_select.Tables(0).Rows(i).Item("SER_NO").ToString.Trim
                row.Item("LOGIN_TIME") = tbl_select.Tables(0).Rows(i).Item("LOGIN_TIME").ToString.Trim
                row.Item("USER_ID") = tbl_select.Tables(0).Rows(i).Item("EMPLOYEE_TITLE").ToString.Trim
                Q_Line1.Rows.Add(row)
            Next
            ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
            If dgv_TrkMasList.CurrentCell Is Nothing Then dgv_TrkMasList.CurrentCell = dgv_TrkMasList(0, 0)
        End If
        ' An empty result stores 0, so the down button can never page past the first row.
        temp_MasList_quonum = tbl_select.Tables(0).Rows.Count


    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrtBill.Click
        Dim Temp_Sernum As String
        Dim sql As String

        ' With an empty list there is no current cell, and the button does nothing.
        If dgv_TrkMasList.CurrentCell Is Nothing Then
            Exit Sub
        End If

        Temp_Sernum = dgv_TrkMasList.Rows.Item(dgv_TrkMasList.CurrentCell.RowIndex).Cells("SER_NO").Value
        Dim sOraTran As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            ' An order that is already being worked on (a non-empty serial) is parked again first.
            ' Its current amount is saved as TMP_MON, so it shows up in this list and its amount
            ' can be restored later.
            If Not [GLOBAL].pSerNo_AddMeal.Trim.Equals("") Then
                If GlobalVB.fm09001_ACTUAL_MON.ToString.Trim.Equals("") Then
                    ' Falls back to 0 so that the amount pasted into the update is never empty.
                    GlobalVB.fm09001_ACTUAL_MON = 0
                End If
                sql = "update TRAN_MAS_TMP set TMP_SAVE='1',TMP_MON= " & GlobalVB.fm09001_ACTUAL_MON & " where SER_NO = '" & Replace([GLOBAL].pSerNo_AddMeal, "'", "''") & "' "
                Main_Form.fOraCon.UPDATE_SQL_TExecute(sql, sOraTran)
            End If
            ' The selected order becomes the active add-meal order, and its parked amount, read
            ' from the text box that SelectionChanged filled, moves into the global. Any failure
            ' up to the commit, including a text that cannot be converted, rolls back both
            ' updates.
            [GLOBAL].pFlag_AddMeal = True
            [GLOBAL].pSerNo_AddMeal = Temp_Sernum
            GlobalVB.fm09001_ACTUAL_MON = Int(txt_TmpMon.Text.Trim)
            ' Clearing TMP_SAVE removes the resumed order from this list, and the update shares
            ' the transaction with the re-parking above.
            sql = "update TRAN_MAS_TMP set TMP_SAVE='0',TMP_MON= '0' where SER_NO = '" & Replace(Temp_Sernum, "'", "''") & "' "
            Main_Form.fOraCon.UPDATE_SQL_TExecute(sql, sOraTran)

            sOraTran.Commit()
        Catch ex As Exception
            sOraTran.Rollback()
            Dim fm_mess = New fm_Message(2, "暫存失敗" & ex.Message, 0)
            fm_mess.ShowDialog()

            Exit Sub
        End Try

        ' After the commit, pSerNo_AddMeal holds the resumed serial. The order form and keyboard
        ' form are then refreshed to show it before this form closes.
        [GLOBAL].pMsg = "流水號:<" & [GLOBAL].pSerNo_AddMeal & "> "
        fm_04_006_OrderMeal2.Show_Message([GLOBAL].pMsg)
        fm_04_006_OrderMeal2.Refresh()
        fm_04_006_OrderMeal2.Refresh_Data(Temp_Sernum)
        fm_04_006_OrderMeal2.Refresh_OrderChangeData()
        fm_SuperKeyBoard.Refresh()
        fm_SuperKeyBoard.Refresh_Data()
        fm_SuperKeyBoard.Refresh_Data1()
        Me.Close()


    End Sub

    Private Sub dgv_TrkMasList_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_TrkMasList.CellFormatting
        ' Selected rows in the master list are drawn pink with blue text, while selection in the
        ' detail grid is drawn white with black text.
        e.CellStyle.SelectionBackColor = Color.Pink
        e.CellStyle.SelectionForeColor = Color.Blue

    End Sub
    Private Sub dgv_TrkDetList_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_TrkDetList.CellFormatting
        e.CellStyle.SelectionBackColor = Color.White
        e.CellStyle.SelectionForeColor = Color.Black

    End Sub

    Private Sub btn_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Up.Click
        If dgv_TrkMasList.RowCount <> 0 Then
            ' Moves back one page, clamping at the top. For a page of 8, index 16 goes to 8, and
            ' index 8 gives 8-8=0 and falls through to reset to 0.
            If temp_nowindex_MasList - temp_MasCount > 0 Then
                temp_nowindex_MasList = temp_nowindex_MasList - temp_MasCount
                dgv_TrkMasList.FirstDisplayedScrollingRowIndex = temp_nowindex_MasList
            ElseIf temp_nowindex_MasList - temp_MasCount <= 0 Then
                temp_nowindex_MasList = 0
                dgv_TrkMasList.FirstDisplayedScrollingRowIndex = 0
            End If
        End If
    End Sub

    Private Sub btn_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Down.Click
        If dgv_TrkMasList.RowCount <> 0 Then
            ' Moves forward one page only while the next page start is below the row count.
            ' Otherwise it shows the start of the last page and leaves the index unchanged. For 20
            ' rows and a page of 8, index 0 goes to 8 and then 16. At 16, 16+8 >= 20, so the view
            ' goes to ((20-1)\8)*8 = 16.
            If temp_nowindex_MasList + temp_MasCount < temp_MasList_quonum Then
                temp_nowindex_MasList = temp_nowindex_MasList + temp_MasCount
                dgv_TrkMasList.FirstDisplayedScrollingRowIndex = temp_nowindex_MasList
            ElseIf temp_nowindex_MasList + temp_MasCount >= temp_MasList_quonum Then
                dgv_TrkMasList.FirstDisplayedScrollingRowIndex = ((temp_MasList_quonum - 1) \ temp_MasCount) * temp_MasCount
            End If
        End If
    End Sub
    Private Sub btn_TrkDetUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TrkDetUp.Click
        If dgv_TrkDetList.RowCount <> 0 Then
            ' The same clamped paging as the master up button, using detail pages of 15 rows.
            If temp_nowindex_DetList - temp_DetCount > 0 Then
                temp_nowindex_DetList = temp_nowindex_DetList - temp_DetCount
                dgv_TrkDetList.FirstDisplayedScrollingRowIndex = temp_nowindex_DetList
            ElseIf temp_nowindex_DetList - temp_DetCount <= 0 Then
                temp_nowindex_DetList = 0
                dgv_TrkDetList.FirstDisplayedScrollingRowIndex = 0
            End If
        End If
    End Sub

    Private Sub btn_TrkDetDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_TrkDetDown.Click
        If dgv_TrkDetList.RowCount <> 0 Then
            ' The same rule as the master down button, bounded by the detail row count that the
            ' last selection change stored.
            If temp_nowindex_DetList + temp_DetCount < temp_DetList_quonum Then
                temp_nowindex_DetList = temp_nowindex_DetList + temp_DetCount
                dgv_TrkDetList.FirstDisplayedScrollingRowIndex = temp_nowindex_DetList
            ElseIf temp_nowindex_DetList + temp_DetCount >= temp_DetList_quonum Then
                dgv_TrkDetList.FirstDisplayedScrollingRowIndex = ((temp_DetList_quonum - 1) \ temp_DetCount) * temp_DetCount
            End If
        End If
    End Sub

    Private Sub dgv_TrkMasList_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_TrkMasList.SelectionChanged
        Dim tbl_select As New DataSet
        Dim sql As String
        Dim i As Integer
        Dim Temp_Sernum As String

        ' Selection can change while the grid has no current row, for example while it is being
        ' filled, and nothing is loaded then.
        If dgv_TrkMasList.CurrentRow Is Nothing Then
            Exit Sub
        End If
        Q_Line2.Rows.Clear()

        Temp_Sernum = dgv_TrkMasList.Rows.Item(dgv_TrkMasList.CurrentCell.RowIndex).Cells("SER_NO").Value
        ' Only valid item lines with STATUS below 4 are shown for the selected serial.
        sql = "select * from TRAN_DET_TMP where SER_NO='" & Replace(Temp_Sernum, "'", "''") & "' and INVALID='0' and STATUS<4 "

        Main_Form.fOraCon.SELECT_SQL_Execute(tbl_select, sql)

        If tbl_select.Tables(0).Rows.Count > 0 Then
            For i = 0 To tbl_select.Tables(0).Rows.Count - 1
                row = Q_Line2.NewRow
                row.Item("PRD_ID") = tbl_select.Tables(0).Rows(i).Item("PRD_ID").ToString.Trim
                row.Item("PRD_NAME") = tbl_select.Tables(0).Rows(i).Item("PRD_NAME").ToString.Trim
                row.Item("PRICE") = Int(tbl_select.Tables(0).Rows(i).Item("PRICE").ToString.Trim)
                Q_Line2.Rows.Add(row)
            Next
        End If

        ' Stored as the bound for the detail paging buttons.
        temp_DetList_quonum = tbl_select.Tables(0).Rows.Count

        sql = "select * from TRAN_MAS_TMP where SER_NO='" & Replace(Temp_Sernum, "'", "''") & "' "

        Main_Form.fOraCon.SELECT_SQL_Execute(tbl_select, sql)

        If tbl_select.Tables(0).Rows.Count > 0 Then
            txt_PRICE.Text = Int(tbl_select.Tables(0).Rows(0).Item("MON1").ToString.Trim)
            lbl_ServiceFee.Text = Int(tbl_select.Tables(0).Rows(0).Item("SERVICE_FEE").ToString.Trim)

            txt_TmpMon.Text = Int(tbl_select.Tables(0).Rows(0).Item("TMP_MON").ToString.Trim)
            ' The amount still to collect is the order amount plus service fee minus the parked
            ' amount. For example, 500 + 50 - 100 = 450.
            txt_CASH.Text = Int(txt_PRICE.Text) + Int(lbl_ServiceFee.Text) - Int(txt_TmpMon.Text)
        End If

    End Sub
End Class
