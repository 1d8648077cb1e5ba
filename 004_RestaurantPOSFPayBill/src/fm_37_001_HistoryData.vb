''' <summary>
''' Lists the history tables found in the connected schema, lets the user tick them in a grid, and
''' deletes their rows up to a chosen date in one transaction. On load, USER_TABLES is read and only
''' nine known table names become rows of Q_Line1 with flag "0". The grid is bound to Q_Line1, so
''' clicks that flip the grid's CHECK_FLAG cell are what btn_OK_Click reads back from the table.
''' Cell painting draws one of two images from img_RadioBtn in the Check column according to the
''' flag. Load also stores the latest date the picker may hold in StaticNowDate, and btn_OK_Click
''' refuses to run until that value is set.
''' </summary>
Public Class fm_37_001_HistoryData
   '權限控制
    Private pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

    ''' <summary>
    ''' Backing table for dgv_TableList; each row holds the Check image column, the "0"/"1" flag and
    ''' the table name.
    ''' </summary>
    Private Q_Line1 As New DataTable("ParentTable")
    Private row As DataRow
    Private column As DataColumn

    Private temp_nowindex_TableList As Integer = 0
    Private temp_TableList_quonum As Integer
    Private temp_TableCount As Integer
    ''' <summary>
    ''' Latest date allowed in dtp_Date, as "yyyy/MM/dd". It stays empty until Load has run.
    ''' </summary>
    Private StaticNowDate As String

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    ''' <summary>
    ''' Builds the three columns only once; a second call exits before binding again, so the columns
    ''' are never duplicated.
    ''' </summary>
    Private Sub CreatTable_Q_Line1() '建立Q_Line1欄位
        Dim row As DataRow
        ' Create new DataColumn, set DataType, ColumnName and add to DataTable.

        If Q_Line1.Columns.Count > 0 Then
            Exit Sub
        End If

        ' Check never receives a value; its picture comes only from the CellPainting handler.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.Object")
        column.ColumnName = "Check"
        column.AutoIncrement = False
        column.Caption = "圖示"
        column.ReadOnly = False
        column.Unique = False
        ' Add the Column to the DataColumnCollection.
        Q_Line1.Columns.Add(column)


        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "Check_Flag"
        column.AutoIncrement = False
        column.Caption = "註記"
        column.ReadOnly = False
        column.Unique = False
        ' Add the Column to the DataColumnCollection.
        Q_Line1.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TABLE_NAME"
        column.AutoIncrement = False
        column.Caption = "資料表名稱"
        column.ReadOnly = False
        column.Unique = False
        ' Add the Column to the DataColumnCollection.
        Q_Line1.Columns.Add(column)
        ' Bound after the columns exist, so the grid generates one column per DataColumn, named
        ' after its ColumnName. Later lookups use "CHECK_FLAG", which resolves because DataTable
        ' and DataGridView column names match regardless of case.
        dgv_TableList.DataSource = Q_Line1
    End Sub

    Private Sub btn_End_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds one DELETE per ticked row and runs all of them on a single transaction. It commits
    ''' only when at least one table was ticked. It rolls back when none was ticked or when any
    ''' statement throws, so a failure undoes the tables already emptied in the same click.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Dim i As Integer
        Dim strSQL As String = ""
        Dim D_Temp As New DataSet
        Dim NextDate As String
        Dim yyyyMMdd As String
        Dim sTABLE_NAME As String
        Dim temp_Count As Integer
        Dim Myoratran As OleDb.OleDbTransaction

        ' Guards against a click before Load has set the date cap.
        If StaticNowDate = "" Then Exit Sub

        ' The string is converted to a date for the comparison. If the form opened on 2024-03-01,
        ' the cap is 2023-03-02, so picking 2023-05-01 shows the message and resets the picker to
        ' the cap.
        If (dtp_Date.Value > StaticNowDate) Then
            Dim fm_Message As New fm_Message(0, "請選擇一年以前的日期！", 0)
            fm_Message.ShowDialog()
            dtp_Date.Value = StaticNowDate
            Exit Sub
        End If
        ' Counts ticked tables; it decides below between commit and rollback.
        temp_Count = 0
        ' Time-based tables use the start of the following day as the bound, so the whole picked
        ' day goes. For 2022-06-15 this gives "2022/06/16", and rows stamped exactly at that
        ' midnight are kept.
        NextDate = Format(DateAdd(DateInterval.Day, 1, dtp_Date.Value), "yyyy/MM/dd")
        ' Shift tables are filtered by a string key. For 2022-06-15 the bound is "20220615_30", so
        ' "20220615_01" and "20220614_99" sort at or below it and are deleted, while "20220616_01"
        ' sorts above it and is kept.
        yyyyMMdd = Format(dtp_Date.Value, "yyyyMMdd") & "_30"
        ' All deletes in this click share this transaction, so they take effect together or not at
        ' all.
        Myoratran = Main_Form.fOraCon.OraCon.BeginTransaction


        Try
            For i = 0 To Q_Line1.Rows.Count - 1
                sTABLE_NAME = ""
                ' Only rows flagged "1" yield a name; every other row is skipped by the Continue
                ' below.
                If Q_Line1.Rows(i)("CHECK_FLAG").ToString().Trim = "1" Then
                    sTABLE_NAME += Q_Line1.Rows(i)("TABLE_NAME").ToString().Trim
                End If

                If sTABLE_NAME.Trim.Equals("") Then
                    Continue For
                End If

                temp_Count += 1
                ' Each known table is filtered on its own date column: time-stamped tables use
                ' NextDate with a strict less-than, and SHIFT_RPT1 to 4 use the yyyyMMdd key with
                ' less-or-equal.
                If sTABLE_NAME = "BILL_TRAY_ACT_LOG" Then strSQL = "DELETE BILL_TRAY_ACT_LOG WHERE LOGIN_TIME < to_date('" & NextDate & "','yyyy/mm/dd hh24:mi:ss')"
                If sTABLE_NAME = "SHIFT_RPT1" Then strSQL = "DELETE SHIFT_RPT1 WHERE SHIFT <= '" & yyyyMMdd & "'"
                If sTABLE_NAME = "SHIFT_RPT2" Then strSQL = "DELETE SHIFT_RPT2 WHERE SHIFT <= '" & yyyyMMdd & "'"
                If sTABLE_NAME = "SHIFT_RPT3" Then strSQL = "DELETE SHIFT_RPT3 WHERE SHIFT <= '" & yyyyMMdd & "'"
                If sTABLE_NAME = "SHIFT_RPT4" Then strSQL = "DELETE SHIFT_RPT4 WHERE SHIFT <= '" & yyyyMMdd & "'"
                If sTABLE_NAME = "TRACE_LOG" Then strSQL = "DELETE TRACE_LOG WHERE LOG_TIME < to_date('" & NextDate & "','yyyy/mm/dd hh24:mi:ss')"
                If sTABLE_NAME = "TRAN_DET" Then strSQL = "DELETE TRAN_DET WHERE LOGIN_TIME < to_date('" & NextDate & "','yyyy/mm/dd hh24:mi:ss')"
                If sTABLE_NAME = "TRAN_MAS" Then strSQL = "DELETE TRAN_MAS WHERE LOGIN_TIME < to_date('" & NextDate & "','yyyy/mm/dd hh24:mi:ss')"
                If sTABLE_NAME = "VIP_TRANS" Then strSQL = "DELETE VIP_TRANS WHERE PUR_TIME < to_date('" & NextDate & "','yyyy/mm/dd hh24:mi:ss')"

                ' Runs the DELETE inside the open transaction; D_Temp is not read afterwards.
                Main_Form.fOraCon.SELECT_SQL_TExecute(D_Temp, strSQL, Myoratran)

            Next

            ' With nothing ticked, the rollback just ends the unused transaction.
            If temp_Count > 0 Then
                Myoratran.Commit() 'COMMIT Saved content
                Dim fm_Message As New fm_Message(0, "資料刪除完成!", 0)
                fm_Message.ShowDialog()
            Else
                Myoratran.Rollback()
                Dim fm_Message As New fm_Message(0, "未選取資料表!", 0)
                fm_Message.ShowDialog()
            End If
        Catch ex As Exception
            ' Undoes any deletes already run for earlier tables in this loop.
            Myoratran.Rollback()
            Dim fm_Message As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm_Message.ShowDialog()
            Exit Sub
        End Try

    End Sub

    ''' <summary>
    ''' Rows are cleared before the columns are ensured; on a first load the table has no columns
    ''' yet, and clearing an empty table does nothing.
    ''' </summary>
    Private Sub fm_37_001_HistoryData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim D_Temp As New DataSet
        Dim strSQL As String
        Dim sTableName As String
        Q_Line1.Rows.Clear()
        CreatTable_Q_Line1()
        temp_TableCount = 10
        ' Sizes rows so that ten fill the grid below its header. For example, a height of 430 and
        ' a header of 30 give 40-pixel rows.
        dgv_TableList.RowTemplate.Height = (dgv_TableList.Height - dgv_TableList.ColumnHeadersHeight) / temp_TableCount

        ' USER_TABLES lists only tables owned by the connected Oracle user, so a known table
        ' missing from this schema is never offered. Names come back in alphabetical order.
        strSQL = "select * from USER_TABLES order by TABLE_NAME"
        Main_Form.fOraCon.SELECT_SQL_Execute(D_Temp, strSQL)

        If D_Temp.Tables(0).Rows.Count > 0 Then
            For I = 0 To D_Temp.Tables(0).Rows.Count - 1
                sTableName = UCase(D_Temp.Tables(0).Rows(I)("TABLE_NAME").ToString.Trim)
                ' Together, the three If blocks admit the same nine names that btn_OK_Click has a
                ' DELETE for.
                If sTableName = "BILL_TRAY_ACT_LOG" Or sTableName = "SHIFT_RPT1" Or sTableName = "SHIFT_RPT2" Or sTableName = "SHIFT_RPT3" Then
                    row = Q_Line1.NewRow()
                    row("CHECK_FLAG") = "0"
                    row("TABLE_NAME") = sTableName
                    Q_Line1.Rows.Add(row)
                End If
                If sTableName = "SHIFT_RPT4" Or sTableName = "TRACE_LOG" Or sTableName = "TRAN_DET" Or sTableName = "TRAN_MAS" Then
                    row = Q_Line1.NewRow()
                    row("CHECK_FLAG") = "0"
                    row("TABLE_NAME") = sTableName
                    Q_Line1.Rows.Add(row)
                End If
                If sTableName = "VIP_TRANS" Then
                    row = Q_Line1.NewRow()
                    row("CHECK_FLAG") = "0"
                    row("TABLE_NAME") = sTableName
                    Q_Line1.Rows.Add(row)
                End If
            Next
        End If

        temp_TableList_quonum = D_Temp.Tables(0).Rows.Count

        Get_Priv("P1-37-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_OK.Visible = pbExec

        ' First sets the picker to today, then moves it back 365 days with the time dropped. The
        ' result becomes StaticNowDate. For 2024-03-01 this gives 2023-03-02, because the span
        ' includes 2024-02-29.
        dtp_Date.Value = Format(Now, "long date")
        dtp_Date.Value = Format(DateAdd(DateInterval.Day, -365, dtp_Date.Value), "yyyy/MM/dd")
        StaticNowDate = Format(dtp_Date.Value, "yyyy/MM/dd")
    End Sub

    Private Sub dgv_TableList_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        If dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "0" Then
            dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "1"
        ElseIf dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "1" Then
            dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "0"
        End If
        dgv_TableList.ClearSelection()
        dgv_TableList.Rows(e.RowIndex).Selected = True
    End Sub

    Private Sub dgv_TableList_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs)
        e.CellStyle.SelectionBackColor = Color.Pink
        e.CellStyle.SelectionForeColor = Color.Blue
    End Sub

    Private Sub dgv_TableList_CellPainting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs)
        If e.RowIndex < 0 Then Exit Sub
        If dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value.ToString().Trim = "1" And dgv_TableList.Columns(e.ColumnIndex).Name.Trim() = "Check" Then
            Dim paintPart As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            e.Paint(e.ClipBounds, paintPart)
            Dim imgX As Integer = e.CellBounds.X
            Dim imgY As Integer = e.CellBounds.Y + (e.CellBounds.Height - img_RadioBtn.Images(2).Height) \ 2
            e.Graphics.DrawImage(img_RadioBtn.Images(3), imgX, imgY)
            Dim paintPartExcludingBg As DataGridViewPaintParts = e.PaintParts And Not paintPart
            e.Paint(e.ClipBounds, paintPartExcludingBg)
            e.Handled = True
        ElseIf dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value.ToString().Trim = "0" And dgv_TableList.Columns(e.ColumnIndex).Name.Trim() = "Check" Then
            Dim paintPart As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            e.Paint(e.ClipBounds, paintPart)
            Dim imgX As Integer = e.CellBounds.X
            Dim imgY As Integer = e.CellBounds.Y + (e.CellBounds.Height - img_RadioBtn.Images(2).Height) \ 2

            e.Graphics.DrawImage(img_RadioBtn.Images(2), imgX, imgY)

            Dim paintPartExcludingBg As DataGridViewPaintParts = e.PaintParts And Not paintPart
            e.Paint(e.ClipBounds, paintPartExcludingBg)
            e.Handled = True
        End If
    End Sub

    Private Sub btn_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btn_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Ignores header clicks (row -1). Otherwise it flips the bound flag cell between "0" and "1"
    ''' and leaves any other value unchanged. It then keeps only the clicked row selected.
    ''' </summary>
    Private Sub dgv_TableList_CellClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_TableList.CellClick
        If e.RowIndex < 0 Then Exit Sub
        If dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "0" Then
            dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "1"
        ElseIf dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "1" Then
            dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "0"
        End If
        dgv_TableList.ClearSelection()
        dgv_TableList.Rows(e.RowIndex).Selected = True
    End Sub

    Private Sub dgv_TableList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_TableList.CellContentClick

    End Sub

    ''' <summary>
    ''' Runs for every cell, so all selected cells show blue text on pink.
    ''' </summary>
    Private Sub dgv_TableList_CellFormatting_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_TableList.CellFormatting
        e.CellStyle.SelectionBackColor = Color.Pink
        e.CellStyle.SelectionForeColor = Color.Blue
    End Sub

    ''' <summary>
    ''' Custom-draws only the Check column and leaves other cells to the default painting.
    ''' Backgrounds are painted first, then Images(3) for a ticked row or Images(2) for an unticked
    ''' one at the cell's left edge. The remaining parts are painted over the image, and Handled
    ''' stops the grid from painting the cell again.
    ''' </summary>
    Private Sub dgv_TableList_CellPainting_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_TableList.CellPainting
        If e.RowIndex < 0 Then Exit Sub
        If dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value.ToString().Trim = "1" And dgv_TableList.Columns(e.ColumnIndex).Name.Trim() = "Check" Then
            Dim paintPart As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            e.Paint(e.ClipBounds, paintPart)
            Dim imgX As Integer = e.CellBounds.X
            ' Centres vertically using the height of Images(2) for both images. For example, a
            ' 40-pixel cell with a 16-pixel image gives an offset of 12.
            Dim imgY As Integer = e.CellBounds.Y + (e.CellBounds.Height - img_RadioBtn.Images(2).Height) \ 2
            e.Graphics.DrawImage(img_RadioBtn.Images(3), imgX, imgY)
            ' Paints the parts not yet drawn, such as borders and focus, so they appear over the
            ' image.
            Dim paintPartExcludingBg As DataGridViewPaintParts = e.PaintParts And Not paintPart
            e.Paint(e.ClipBounds, paintPartExcludingBg)
            e.Handled = True
        ElseIf dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value.ToString().Trim = "0" And dgv_TableList.Columns(e.ColumnIndex).Name.Trim() = "Check" Then
            Dim paintPart As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            e.Paint(e.ClipBounds, paintPart)
            Dim imgX As Integer = e.CellBounds.X
            Dim imgY As Integer = e.CellBounds.Y + (e.CellBounds.Height - img_RadioBtn.Images(2).Height) \ 2
            e.Graphics.DrawImage(img_RadioBtn.Images(2), imgX, imgY)
            Dim paintPartExcludingBg As DataGridViewPaintParts = e.PaintParts And Not paintPart
            e.Paint(e.ClipBounds, paintPartExcludingBg)
            e.Handled = True
        End If
    End Sub
End Class
