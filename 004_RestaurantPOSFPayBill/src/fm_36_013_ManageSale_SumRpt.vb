' Builds a sales summary for a chosen date and hour range from the TRAN_MAS, TRAN_DET,
' PRD_CLASS_DEF and PRD_MAS tables, shows it in five grids and prints it through Crystal Reports.
' On load the form creates five in-memory DataTables, each made only of string columns, and binds
' each one to its grid. A search then runs five refresh routines in turn. Each routine works out
' the time bounds again from the pickers, queries through Main_Form.fOraCon.SELECT_SQL_Execute,
' clears its own table and fills it again. Printing reads those same tables and the query text
' saved by the first routine, so it only has data after a search.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class fm_36_013_ManageSale_SumRpt


#Region "           Form setup "
    ''' <summary>
    ''' 結束功能，結束本作業。
    ''' </summary>
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        ' Closing raises FormClosed, whose handler disposes the form, so this button also ends the
        ' form's life.
        Me.Close()
    End Sub

    Private Sub fm_36_013_ManageSale_SumRpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposing right after close frees the form and its grids, so this instance cannot be
        ' shown again; a new instance is needed to reopen the screen.
        Me.Dispose()
    End Sub
#End Region

    ''' <summary>
    ''' Holds the single row of overall totals from Refresh_ManSaleSum_Data. It is bound to
    ''' grd_ManSaleSum and is the main data source of the printed report. All five tables share the
    ''' name ParentTable, and none of them is put into a shared DataSet here.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")

    ''' <summary>
    ''' Holds one row of transaction count, sums and averages from Refresh_ManTotalSum_Data. It
    ''' feeds grd_ManTotalSum and subreport 0.
    ''' </summary>
    Dim Q_Line2 As New DataTable("ParentTable")

    ''' <summary>
    ''' Holds one row per product class and price pair from Refresh_PrdClassSaleList_Data. It feeds
    ''' grd_PrdClassSaleList and subreport 2.
    ''' </summary>
    Dim Q_Line3 As New DataTable("ParentTable")

    ''' <summary>
    ''' Holds one row per product and price pair from Refresh_PrdSaleList_Data. It feeds
    ''' grd_PrdSaleList and subreport 3.
    ''' </summary>
    Dim Q_Line4 As New DataTable("ParentTable")

    ''' <summary>
    ''' Holds one row per payment-type label from Refresh_PayType_Data. It feeds grd_PayType and
    ''' subreport 1.
    ''' </summary>
    Dim Q_Line5 As New DataTable("ParentTable")

    ''' <summary>
    ''' Every table builder and refresh routine reuses these two fields as scratch space and
    ''' overwrites them, so their value between calls means nothing.
    ''' </summary>
    Dim column As DataColumn
    Dim row As DataRow

    ''' <summary>
    ''' The position of each label decides its amount in Refresh_PayType_Data: index 0 (現金) gets the
    ''' computed cash figure, index 1 (信用卡) gets the CREDIT_CD_MON sum and index 2 (餐卷) gets the
    ''' TICKET_MON sum. A label added at index 3 or later falls into Case Else and always shows 0.
    ''' </summary>
    Private pPAY_TYPE() As String = {"現金", "信用卡", "餐卷"}

    ''' <summary>
    ''' Refresh_ManSaleSum_Data sets this to the readable range text, and printing passes it to the
    ''' report parameter QueryStr. It stays empty until the first search.
    ''' </summary>
    Dim temp_QueryStr As String = ""

    ''' <summary>
    ''' Get_Priv fills these flags by reference. Of all of them, this form reads only pbPrint.
    ''' </summary>
    Dim pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

    Private Sub fm_36_013_ManageSale_SumRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The hour lists hold 00 to 23. Taking the first and last items makes the default range
        ' run from 00:00:00 on the start date to 23:59:59 on the end date.
        cmbx_StartHour.SelectedIndex = 0
        cmbx_EndHour.SelectedIndex = cmbx_EndHour.Items.Count - 1
        ' The columns must exist before any refresh routine writes rows by column name. Each
        ' builder also binds its grid, so the headers appear before the first search.
        Call CreatTable_Q_Line1()
        Call CreatTable_Q_Line2()
        Call CreatTable_Q_Line3()
        Call CreatTable_Q_Line4()
        Call CreatTable_Q_Line5()

        ' Rights are looked up under the key P1-24-01. Hiding the Print button is the only thing
        ' here that keeps a user without print rights from reaching btn_Print_Click.
        Call [GLOBAL].Get_Priv("P1-24-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Print.Visible = pbPrint

    End Sub

    Private Sub CreatTable_Q_Line1()
        ' This guard makes the builder run only once. Without it, a second call would add columns
        ' whose names already exist, and the DataTable would throw a duplicate-name exception.
        If Q_Line1.Columns.Count > 0 Then Exit Sub

        ' Create Column MSS_SUM
        column = New DataColumn()
        ' Every column is typed String, so numeric sums are stored as text, and later arithmetic
        ' converts them back with Val. For example, a sum stored as "1020" comes back as 1020 from
        ' Val.
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MSS_SUM"
        column.AutoIncrement = False
        column.Caption = "MSS_SUM"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line1.Columns.Add(column)

        ' Create Column MSS_TOTAL_TAX_MON
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MSS_TOTAL_TAX_MON"
        column.AutoIncrement = False
        column.Caption = "MSS_TOTAL_TAX_MON"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line1.Columns.Add(column)

        ' Create Column MSS_TOTAL_DISC_MON
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MSS_TOTAL_DISC_MON"
        column.AutoIncrement = False
        column.Caption = "MSS_TOTAL_DISC_MON"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line1.Columns.Add(column)

        ' Create Column MSS_TOTAL_DIF_MON
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MSS_TOTAL_DIF_MON"
        column.AutoIncrement = False
        column.Caption = "MSS_TOTAL_DIF_MON"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line1.Columns.Add(column)

        ' Create Column MSS_TOTAL_MON
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MSS_TOTAL_MON"
        column.AutoIncrement = False
        column.Caption = "MSS_TOTAL_MON"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line1.Columns.Add(column)

        ' Binding here lets the empty grid show its headers. Each refresh binds it again after
        ' refilling.
        grd_ManSaleSum.DataSource = Q_Line1
    End Sub

    Private Sub CreatTable_Q_Line2()
        ' This is the same run-once guard, so Refresh_ManTotalSum_Data always finds these seven
        ' columns.
        If Q_Line2.Columns.Count > 0 Then Exit Sub

        ' Create Column MTS_NO
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        ' Refresh_ManTotalSum_Data fills both MTS_NO and MTS_CUSTOM from the same transaction
        ' count.
        column.ColumnName = "MTS_NO"
        column.AutoIncrement = False
        column.Caption = "MTS_NO"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line2.Columns.Add(column)

        ' Create Column MTS_SUM
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MTS_SUM"
        column.AutoIncrement = False
        column.Caption = "MTS_SUM"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line2.Columns.Add(column)

        ' Create Column MTS_CUSTOM
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MTS_CUSTOM"
        column.AutoIncrement = False
        column.Caption = "MTS_CUSTOM"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line2.Columns.Add(column)

        ' Create Column MTS_ITEM
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MTS_ITEM"
        column.AutoIncrement = False
        column.Caption = "MTS_ITEM"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line2.Columns.Add(column)

        ' Create Column MTS_SUM_AVG
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MTS_SUM_AVG"
        column.AutoIncrement = False
        column.Caption = "MTS_SUM_AVG"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line2.Columns.Add(column)

        ' Create Column MTS_CUSTOM_AVG
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MTS_CUSTOM_AVG"
        column.AutoIncrement = False
        column.Caption = "MTS_CUSTOM_AVG"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line2.Columns.Add(column)

        ' Create Column MTS_ITEM_AVG
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MTS_ITEM_AVG"
        column.AutoIncrement = False
        column.Caption = "MTS_ITEM_AVG"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line2.Columns.Add(column)

        ' Binding Q_Line2 to grd_ManTotalSum shows its column headers before the first search.
        ' Refresh_ManTotalSum_Data binds it again after refilling.
        grd_ManTotalSum.DataSource = Q_Line2
    End Sub

    Private Sub CreatTable_Q_Line3()
        ' This is the same run-once guard, which keeps repeated calls from adding the same column
        ' names again.
        If Q_Line3.Columns.Count > 0 Then Exit Sub

        ' Create Column PCSL_PRD_CLASS
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        ' PCSL_PRD_CLASS receives the class description CLASS_DESC, not the class code, and it is
        ' an empty string when the class has no definition row.
        column.ColumnName = "PCSL_PRD_CLASS"
        column.AutoIncrement = False
        column.Caption = "PCSL_PRD_CLASS"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line3.Columns.Add(column)

        ' Create Column PCSL_AMOUNT
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PCSL_AMOUNT"
        column.AutoIncrement = False
        column.Caption = "PCSL_AMOUNT"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line3.Columns.Add(column)

        ' Create Column PCSL_SUM
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PCSL_SUM"
        column.AutoIncrement = False
        column.Caption = "PCSL_SUM"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line3.Columns.Add(column)

        ' The grid shows its headers at once. Refresh_PrdClassSaleList_Data rebinds it after each
        ' fill.
        grd_PrdClassSaleList.DataSource = Q_Line3
    End Sub

    Private Sub CreatTable_Q_Line4()
        ' This is the same run-once guard for the product table.
        If Q_Line4.Columns.Count > 0 Then Exit Sub

        ' Create Column PSL_PRD_NAME
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        ' PSL_PRD_NAME receives PRD_NAME from PRD_MAS, or an empty string when the product has no
        ' matching PRD_MAS row.
        column.ColumnName = "PSL_PRD_NAME"
        column.AutoIncrement = False
        column.Caption = "PSL_PRD_NAME"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line4.Columns.Add(column)

        ' Create Column PSL_AMOUNT
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PSL_AMOUNT"
        column.AutoIncrement = False
        column.Caption = "PSL_AMOUNT"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line4.Columns.Add(column)

        ' Create Column PSL_SUM
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PSL_SUM"
        column.AutoIncrement = False
        column.Caption = "PSL_SUM"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line4.Columns.Add(column)

        grd_PrdSaleList.DataSource = Q_Line4
    End Sub

    Private Sub CreatTable_Q_Line5()
        ' This is the same run-once guard for the payment-type table.
        If Q_Line5.Columns.Count > 0 Then Exit Sub

        ' Create Column PAY_TYPE
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        ' PAY_TYPE holds the label copied from pPAY_TYPE, and AMOUNT holds the figure picked for
        ' that label's index.
        column.ColumnName = "PAY_TYPE"
        column.AutoIncrement = False
        column.Caption = "PAY_TYPE"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line5.Columns.Add(column)

        ' Create Column AMOUNT
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "AMOUNT"
        column.AutoIncrement = False
        column.Caption = "AMOUNT"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line5.Columns.Add(column)

        grd_PayType.DataSource = Q_Line5
    End Sub

    ''' <summary>
    ''' Sums the money columns of TRAN_MAS across the whole range, with no INVALID or FINISHED
    ''' filter, unlike the product queries. An aggregate without GROUP BY returns a single row, with
    ''' null sums when no transaction matches, which is why every field is checked for DBNull.
    ''' </summary>
    Sub Refresh_ManSaleSum_Data()
        Dim tmp_S, tmp_E As String
        Dim data_set As New DataSet
        Dim sStr As String
        Dim tmp_i As Integer

        ' The pickers give inclusive bounds that cover whole hours. For example, start hour 08 and
        ' end hour 17 produce bounds ending in " 08:00:00" and " 17:59:59". The two-digit hour
        ' text has to fit the hh24 part of the to_date mask.
        tmp_S = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        tmp_E = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"

        ' The bound strings are placed directly into the SQL text, and their yyyy/MM/dd HH:mm:ss
        ' layout matches the to_date mask 'yyyy/mm/dd hh24:mi:ss'. Both comparisons include the
        ' end points.
        sStr = "select sum(TOTAL_DISC_MON) as S_TOTAL_DISC_MON,sum(TOTAL_DIF_MON) as S_TOTAL_DIF_MON,sum(TOTAL_TAX_MON) as S_TOTAL_TAX_MON,sum(TOTAL_MON) AS S_TOTAL_MON,sum(VIP_DISC_MON) as S_VIP_DISC_MON ,sum(BILL_DISC_MON) as S_BILL_DISC_MON ,sum(MON1) as S_MON1 ,sum(SERVICE_FEE) as S_SERVICE_FEE" & _
                " from TRAN_MAS" & _
                " where LOGIN_TIME >= to_date('" & tmp_S & "','yyyy/mm/dd hh24:mi:ss')" & _
                " and LOGIN_TIME <= to_date('" & tmp_E & "','yyyy/mm/dd hh24:mi:ss') "

        ' The result set is read afterwards as data_set.Tables(0).
        Call Main_Form.fOraCon.SELECT_SQL_Execute(data_set, sStr)

        ' Clear removes only the rows and keeps the columns, so the table can be refilled with the
        ' same schema.
        Q_Line1.Clear()

        ' The range text is stored even when nothing matches, so a later print shows the range
        ' that was last searched.
        temp_QueryStr = "從" & tmp_S & " 到 " & tmp_E

        For tmp_i = 0 To data_set.Tables(0).Rows.Count() - 1
            row = Q_Line1.NewRow
            ' MSS_TOTAL_DIF_MON
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_DIF_MON")) Then
                ' A null sum, meaning no matching rows, is stored as 0 rather than left empty.
                row("MSS_TOTAL_DIF_MON") = 0
            Else
                row("MSS_TOTAL_DIF_MON") = data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_DIF_MON")
            End If

            ' MSS_TOTAL_TAX_MON
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_TAX_MON")) Then
                row("MSS_TOTAL_TAX_MON") = 0
            Else
                row("MSS_TOTAL_TAX_MON") = data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_TAX_MON")
            End If

            ' MSS_TOTAL_DISC_MON
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_DISC_MON")) Then
                row("MSS_TOTAL_DISC_MON") = 0
            Else
                ' The discount shown is the VIP discount plus the bill discount, not
                ' S_TOTAL_DISC_MON, which is only used in the null check. For example, VIP 50 and
                ' bill 30 give 80.
                row("MSS_TOTAL_DISC_MON") = Val(data_set.Tables(0).Rows(tmp_i).Item("S_VIP_DISC_MON")) + Val(data_set.Tables(0).Rows(tmp_i).Item("S_BILL_DISC_MON"))
            End If

            ' MSS_TOTAL_MON
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_MON")) Then
                row("MSS_TOTAL_MON") = 0
            Else
                ' The net total is rebuilt as MON1 + SERVICE_FEE − VIP discount − bill discount
                ' instead of using S_TOTAL_MON. For example, 1000 + 100 − 50 − 30 gives 1020.
                row("MSS_TOTAL_MON") = Val(data_set.Tables(0).Rows(tmp_i).Item("S_MON1")) + Val(data_set.Tables(0).Rows(tmp_i).Item("S_SERVICE_FEE")) - Val(data_set.Tables(0).Rows(tmp_i).Item("S_VIP_DISC_MON")) - Val(data_set.Tables(0).Rows(tmp_i).Item("S_BILL_DISC_MON"))
            End If
            ' MSS_SUM
            row("MSS_SUM") = Val(row("MSS_TOTAL_MON")) + Val(row("MSS_TOTAL_DISC_MON"))

            ' The MSS_SUM set just above adds the discount back onto the net total, which gives
            ' the amount before discounts: 1020 + 80 = 1100 in the running example.
            Q_Line1.Rows.Add(row)
        Next

        grd_ManSaleSum.DataSource = Q_Line1

        ' The no-match message appears only when the grid ends up with no rows. The other four
        ' refresh routines show no message of their own.
        If grd_ManSaleSum.Rows.Count = 0 Then
            Dim fm_Message As New fm_Message(0, "查無符合條件資料!!!", 0)
            fm_Message.ShowDialog()
        End If
        ' This only drops the local reference to the DataSet.
        data_set = Nothing
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        ' This routine runs first because it stores temp_QueryStr and shows the no-match message.
        ' Each later routine computes the same bounds itself from the controls and does not depend
        ' on the earlier ones.
        Call Refresh_ManSaleSum_Data()
        Call Refresh_ManTotalSum_Data()
        Call Refresh_PrdClassSaleList_Data()
        Call Refresh_PrdSaleList_Data()
        Call Refresh_PayType_Data()
    End Sub

    Private Sub grd_ManSaleSum_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_ManSaleSum.CellFormatting

        ' The selected colours match the normal colours, so a selected cell stays green. The four
        ' other grid handlers apply the same scheme.
        e.CellStyle.SelectionBackColor = Color.PaleGreen
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Builds one row from two aggregate queries over the whole range: first the transaction count,
    ''' then the sums of TOTAL_MON and P_ITEM. tmp_i is never changed from 0, so every lookup reads
    ''' the single aggregate row.
    ''' </summary>
    Sub Refresh_ManTotalSum_Data()
        Dim tmp_S, tmp_E As String
        Dim data_set As New DataSet
        Dim sStr As String
        Dim tmp_i As Integer

        tmp_S = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        tmp_E = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"

        sStr = "select count(*) as C_NO" & _
               " from TRAN_MAS" & _
               " where LOGIN_TIME >= to_date('" & tmp_S & "','yyyy/mm/dd hh24:mi:ss')" & _
               " and LOGIN_TIME <= to_date('" & tmp_E & "','yyyy/mm/dd hh24:mi:ss') "

        Call Main_Form.fOraCon.SELECT_SQL_Execute(data_set, sStr)

        Q_Line2.Clear()
        ' A fresh row is created after Clear, so the table always ends up holding exactly one row.
        row = Q_Line2.NewRow
        ' MTS_NO , MTS_CUSTOM
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("C_NO")) Then
            row("MTS_NO") = 0
            row("MTS_CUSTOM") = 0
        Else
            row("MTS_NO") = data_set.Tables(0).Rows(tmp_i).Item("C_NO")
            row("MTS_CUSTOM") = data_set.Tables(0).Rows(tmp_i).Item("C_NO")
        End If

        ' This second query uses the same bounds as the count, so the sums and the count describe
        ' the same transactions.
        sStr = "select sum(TOTAL_MON) as S_TOTAL_MON,sum(P_ITEM) as S_P_ITEM" & _
                " from TRAN_MAS" & _
                " where LOGIN_TIME >= to_date('" & tmp_S & "','yyyy/mm/dd hh24:mi:ss')" & _
                " and LOGIN_TIME <= to_date('" & tmp_E & "','yyyy/mm/dd hh24:mi:ss') "

        Call Main_Form.fOraCon.SELECT_SQL_Execute(data_set, sStr)

        ' MTS_SUM
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_MON")) Then
            row("MTS_SUM") = 0
        Else
            row("MTS_SUM") = data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_MON")
        End If

        ' MTS_ITEM
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_P_ITEM")) Then
            row("MTS_ITEM") = 0
        Else
            row("MTS_ITEM") = data_set.Tables(0).Rows(tmp_i).Item("S_P_ITEM")
        End If


        ' MTS_SUM_AVG ,MTS_CUSTOM_AVG ,MTS_ITEM_AVG
        If row("MTS_NO") = 0 Then
            row("MTS_SUM_AVG") = 0
            row("MTS_CUSTOM_AVG") = 0
            row("MTS_ITEM_AVG") = 0
        Else
            ' Each average is the column value divided by the count, passed through calculate_div
            ' and then format0. For example, sum 12000 over 40 transactions gives 300, and 120
            ' items over 40 gives 3.
            row("MTS_SUM_AVG") = format0(calculate_div(row("MTS_SUM"), row("MTS_NO")))
            row("MTS_CUSTOM_AVG") = format0(calculate_div(row("MTS_CUSTOM"), row("MTS_NO")))
            row("MTS_ITEM_AVG") = format0(calculate_div(row("MTS_ITEM"), row("MTS_NO")))
        End If

        Q_Line2.Rows.Add(row)

        grd_ManTotalSum.DataSource = Q_Line2

        data_set = Nothing
    End Sub

    Private Sub grd_ManTotalSum_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_ManTotalSum.CellFormatting

        e.CellStyle.SelectionBackColor = Color.PaleGreen
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Lists sold quantity and value per product class. It joins master to detail on LOGIN_TIME and
    ''' SER_NO and keeps only valid, finished transactions. It drops class 99999 and any line with a
    ''' nonzero S_ITEM or FLAVOR_ITEM. The (+) outer join keeps classes with no PRD_CLASS_DEF row.
    ''' Grouping on class and price turns one class sold at two prices into two rows, ordered by
    ''' price from highest to lowest.
    ''' </summary>
    Sub Refresh_PrdClassSaleList_Data()
        Dim tmp_S, tmp_E As String
        Dim data_set As New DataSet
        Dim sStr As String
        Dim tmp_i As Integer

        tmp_S = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        tmp_E = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"


        sStr = "select B.PRD_CLASS, B.PRICE , sum(B.AMOUNT) as S_AMOUNT, C.CLASS_DESC" & _
               " from TRAN_MAS A, TRAN_DET B, PRD_CLASS_DEF C" & _
               " where A.LOGIN_TIME = B.LOGIN_TIME" & _
               " and A.SER_NO = B.SER_NO" & _
               " and B.PRD_CLASS = C.PRD_CLASS(+)" & _
               " and B.PRD_CLASS <> '99999'" & _
               " and A.INVALID = 0" & _
               " and A.FINISHED = 1" & _
               " and B.S_ITEM = 0" & _
               " and B.FLAVOR_ITEM = 0" & _
               " and A.LOGIN_TIME >= to_date('" & tmp_S & "','yyyy/mm/dd hh24:mi:ss')" & _
               " and A.LOGIN_TIME <= to_date('" & tmp_E & "','yyyy/mm/dd hh24:mi:ss')" & _
               " group by B.PRD_CLASS,B.PRICE, C.CLASS_DESC" & _
               " order by B.PRICE desc"

        Call Main_Form.fOraCon.SELECT_SQL_Execute(data_set, sStr)

        Q_Line3.Clear()

        For tmp_i = 0 To data_set.Tables(0).Rows.Count() - 1
            row = Q_Line3.NewRow
            ' PCSL_PRD_CLASS
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("CLASS_DESC")) Then
                row("PCSL_PRD_CLASS") = ""
            Else
                row("PCSL_PRD_CLASS") = data_set.Tables(0).Rows(tmp_i).Item("CLASS_DESC")
            End If

            ' PCSL_AMOUNT
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_AMOUNT")) Then
                row("PCSL_AMOUNT") = 0
            Else
                row("PCSL_AMOUNT") = data_set.Tables(0).Rows(tmp_i).Item("S_AMOUNT")
            End If

            ' PCSL_SUM
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("PRICE")) Then
                row("PCSL_SUM") = 0
            Else
                ' The value is the unit price times the summed quantity of the group. For example,
                ' price 120 with quantity 5 gives 600.
                row("PCSL_SUM") = Val(data_set.Tables(0).Rows(tmp_i).Item("PRICE")) * Val(data_set.Tables(0).Rows(tmp_i).Item("S_AMOUNT"))
            End If

            Q_Line3.Rows.Add(row)
        Next

        grd_PrdClassSaleList.DataSource = Q_Line3

        data_set = Nothing
    End Sub

    Private Sub grd_PrdClassSaleList_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_PrdClassSaleList.CellFormatting

        e.CellStyle.SelectionBackColor = Color.PaleGreen
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Uses the same joins and filters as the class list, but groups per product and price, with
    ''' names taken from PRD_MAS through an outer join. The same product sold at two prices
    ''' therefore shows as two rows.
    ''' </summary>
    Sub Refresh_PrdSaleList_Data()
        Dim tmp_S, tmp_E As String
        Dim data_set As New DataSet
        Dim sStr As String
        Dim tmp_i As Integer

        tmp_S = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        tmp_E = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"


        sStr = " select B.PRD_ID, B.PRICE, sum(B.AMOUNT) as S_AMOUNT, C.PRD_NAME" & _
               " from TRAN_MAS A, TRAN_DET B, PRD_MAS C" & _
               " where A.LOGIN_TIME = B.LOGIN_TIME" & _
               " and A.SER_NO = B.SER_NO" & _
               " and B.PRD_ID = C.PRD_ID(+)" & _
               " and B.PRD_CLASS <> '99999'" & _
               " and A.INVALID = 0" & _
               " and A.FINISHED = 1" & _
               " and B.S_ITEM = 0" & _
               " and B.FLAVOR_ITEM = 0" & _
               " and A.LOGIN_TIME >= to_date('" & tmp_S & "','yyyy/mm/dd hh24:mi:ss')" & _
               " and A.LOGIN_TIME <= to_date('" & tmp_E & "','yyyy/mm/dd hh24:mi:ss')" & _
               " group by B.PRD_ID,B.PRICE,C.PRD_NAME" & _
               " order by B.PRICE desc"


        Call Main_Form.fOraCon.SELECT_SQL_Execute(data_set, sStr)

        Q_Line4.Clear()

        For tmp_i = 0 To data_set.Tables(0).Rows.Count() - 1
            row = Q_Line4.NewRow
            ' PSL_PRD_NAME
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("PRD_NAME")) Then
                row("PSL_PRD_NAME") = ""
            Else
                row("PSL_PRD_NAME") = data_set.Tables(0).Rows(tmp_i).Item("PRD_NAME")
            End If

            ' PSL_AMOUNT
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_AMOUNT")) Then
                row("PSL_AMOUNT") = 0
            Else
                row("PSL_AMOUNT") = data_set.Tables(0).Rows(tmp_i).Item("S_AMOUNT")
            End If

            ' PSL_SUM
            If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("PRICE")) Then
                row("PSL_SUM") = 0
            Else
                ' The line value is the price times the summed quantity. For example, price 80
                ' with quantity 3 gives 240.
                row("PSL_SUM") = Val(data_set.Tables(0).Rows(tmp_i).Item("PRICE")) * Val(data_set.Tables(0).Rows(tmp_i).Item("S_AMOUNT"))
            End If

            Q_Line4.Rows.Add(row)
        Next

        grd_PrdSaleList.DataSource = Q_Line4

        data_set = Nothing
    End Sub

    Private Sub grd_PrdSaleList_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_PrdSaleList.CellFormatting

        e.CellStyle.SelectionBackColor = Color.PaleGreen
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Reads seven sums over the whole range in one query, then builds a fixed set of rows, one per
    ''' pPAY_TYPE label.
    ''' </summary>
    Sub Refresh_PayType_Data()
        Dim tmp_S, tmp_E As String
        Dim data_set As New DataSet
        Dim sStr As String
        Dim tmp_i As Integer

        ' These locals are Strings, so assigning 0 stores "0", and the amount arithmetic converts
        ' them back with Val.
        Dim tmp_BILL_DISC_MON, tmp_CREDIT_CD_MON, tmp_CREDIT_MON, tmp_TICKET_MON, tmp_EXCEED_TICKET, tmp_VIP_DISC_MON, tmp_TOTAL_MON As String

        tmp_S = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        tmp_E = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"

        sStr = "select sum(TOTAL_MON) as S_TOTAL_MON, sum(VIP_DISC_MON) as S_VIP_DISC_MON ,sum(BILL_DISC_MON) as S_BILL_DISC_MON ,sum(CREDIT_CD_MON) as S_CREDIT_CD_MON,sum(CREDIT_MON) as S_CREDIT_MON,sum(TICKET_MON) as S_TICKET_MON ,sum(EXCEED_TICKET) as S_EXCEED_TICKET" & _
               " from TRAN_MAS" & _
               " where LOGIN_TIME >= to_date('" & tmp_S & "','yyyy/mm/dd hh24:mi:ss')" & _
               " and LOGIN_TIME <= to_date('" & tmp_E & "','yyyy/mm/dd hh24:mi:ss') "

        Call Main_Form.fOraCon.SELECT_SQL_Execute(data_set, sStr)

        ' tmp_i is still 0 here, so each lookup reads the single aggregate row. The loop below
        ' reuses tmp_i as its counter.
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_MON")) Then
            tmp_TOTAL_MON = 0
        Else
            tmp_TOTAL_MON = data_set.Tables(0).Rows(tmp_i).Item("S_TOTAL_MON")
        End If
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_CREDIT_CD_MON")) Then
            tmp_CREDIT_CD_MON = 0
        Else
            tmp_CREDIT_CD_MON = data_set.Tables(0).Rows(tmp_i).Item("S_CREDIT_CD_MON")
        End If
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_CREDIT_MON")) Then
            tmp_CREDIT_MON = 0
        Else
            tmp_CREDIT_MON = data_set.Tables(0).Rows(tmp_i).Item("S_CREDIT_MON")
        End If
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_TICKET_MON")) Then
            tmp_TICKET_MON = 0
        Else
            tmp_TICKET_MON = data_set.Tables(0).Rows(tmp_i).Item("S_TICKET_MON")
        End If
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_EXCEED_TICKET")) Then
            tmp_EXCEED_TICKET = 0
        Else
            tmp_EXCEED_TICKET = data_set.Tables(0).Rows(tmp_i).Item("S_EXCEED_TICKET")
        End If

        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_VIP_DISC_MON")) Then
            tmp_VIP_DISC_MON = 0
        Else
            tmp_VIP_DISC_MON = data_set.Tables(0).Rows(tmp_i).Item("S_VIP_DISC_MON")
        End If
        If IsDBNull(data_set.Tables(0).Rows(tmp_i).Item("S_BILL_DISC_MON")) Then
            tmp_BILL_DISC_MON = 0
        Else
            tmp_BILL_DISC_MON = data_set.Tables(0).Rows(tmp_i).Item("S_BILL_DISC_MON")
        End If


        ' The table is cleared before the loop, so each search ends up with exactly as many rows
        ' as there are labels.
        Q_Line5.Clear()

        For tmp_i = 0 To pPAY_TYPE.Length - 1
            row = Q_Line5.NewRow
            ' PAY_TYPE
            row("PAY_TYPE") = pPAY_TYPE(tmp_i)
            ' AMOUNT
            Select Case tmp_i
                Case 0
                    ' Cash is what remains of the total after both discounts and every non-cash
                    ' tender are taken off, with the excess on meal vouchers added back. For
                    ' example, 10000 − 200 − 100 − 3000 − 500 − 1000 + 50 gives 5250.
                    row("AMOUNT") = Val(tmp_TOTAL_MON) - Val(tmp_VIP_DISC_MON) - Val(tmp_BILL_DISC_MON) - Val(tmp_CREDIT_CD_MON) - Val(tmp_CREDIT_MON) - Val(tmp_TICKET_MON) + Val(tmp_EXCEED_TICKET)   ' 20170822讓系統的報表與分析的報表現金數一致
                Case 1
                    ' The card row shows only the CREDIT_CD_MON sum. The CREDIT_MON sum is taken
                    ' out of cash but has no row of its own.
                    row("AMOUNT") = tmp_CREDIT_CD_MON
                Case 2
                    row("AMOUNT") = tmp_TICKET_MON
                Case Else
                    ' With three labels this branch is never reached. It only gives 0 to labels
                    ' added beyond index 2.
                    row("AMOUNT") = 0
            End Select

            Q_Line5.Rows.Add(row)
        Next

        grd_PayType.DataSource = Q_Line5

        data_set = Nothing
    End Sub

    Private Sub grd_PayType_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_PayType.CellFormatting

        e.CellStyle.SelectionBackColor = Color.PaleGreen
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Prints the report from the tables filled by the last search. It is reachable only when
    ''' pbPrint is true.
    ''' </summary>
    Private Sub btn_Print_Click(sender As Object, e As EventArgs) Handles btn_Print.Click
        Dim data_set As New DataSet
        Dim RPTDOC As New ReportDocument
        Dim rpt4 As New ReportDocument
        Dim CRVALUE4 As ParameterDiscreteValue
        Dim CRPARAMS4 As ParameterValues
        Dim ReportStr As String = "" '外部報表檔案
        Dim PrinterName As String = "" '印表機名稱
        Dim DefaultPrinterName As String = ""

        ' Printing stops quietly when the totals table has no rows, as it does before any search.
        If Q_Line1.Rows.Count <= 0 Then
            Exit Sub
        End If

        ' Get_InstalledPrinters_Info fills the printer names by reference and returns whether a
        ' default printer was found. If none is found the user is told and nothing is printed.
        If Get_InstalledPrinters_Info(PrinterName, DefaultPrinterName) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & DefaultPrinterName & "」")
        Else
            Dim fm_Message As New fm_Message(0, "查無預設印表機!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        ' The report file is looked up under the Rpt_Pwd prefix, and Load fails if the file is not
        ' there.
        ReportStr = Rpt_Pwd & "RPT_36_013_ManageSale_SumRPT.rpt"
        'add the report with passing the datasource

        rpt4.Load(ReportStr)

        ' Subreports are bound by position, so the order inside the .rpt file must be: count and
        ' averages, payment types, classes, then products. Reordering the subreports in the file
        ' would give each one the wrong table.
        rpt4.Subreports(0).SetDataSource(Q_Line2)
        rpt4.Subreports(1).SetDataSource(Q_Line5)
        rpt4.Subreports(2).SetDataSource(Q_Line3)
        rpt4.Subreports(3).SetDataSource(Q_Line4)

        rpt4.SetDataSource(Q_Line1)

        '設定 crystal report 參數
        CRVALUE4 = New ParameterDiscreteValue
        CRVALUE4.Value = temp_QueryStr
        CRPARAMS4 = New ParameterValues

        CRPARAMS4.Add(CRVALUE4)

        ' The report must define a parameter named QueryStr. It receives the range text from the
        ' last totals refresh.
        rpt4.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(CRPARAMS4)

        ' Prints one uncollated copy. Page bounds of 0 and 0 tell ReportDocument to print every
        ' page on the default printer.
        rpt4.PrintToPrinter(1, False, 0, 0) '列印
        ' Closing and disposing the loaded report frees the report engine's resources held by
        ' rpt4.
        rpt4.Close()
        rpt4.Dispose()
        RPTDOC.Dispose()
        data_set = Nothing
    End Sub
End Class
