''' <summary>
''' Lists bills for a chosen date and hour range, cashier and transaction status, and can print that
''' list as a Crystal report. On load it fills the cashier and status drop-downs, builds the
''' string-typed table Q_Line1, binds it to grd_BillStatus, and sets the Print button's visibility
''' from the privilege flags. Refresh_BillStatus_Data, run by Search, queries the union of
''' TRAN_MAS_TMP and TRAN_MAS and refills Q_Line1 with a derived status and derived amounts. It also
''' stores a readable summary of the criteria in temp_QueryStr. Printing reuses Q_Line1 and
''' temp_QueryStr, so it shows the last search, not the current drop-down values.
''' </summary>
Public Class fm_36_012_BillStatus_RPT
    ''' <summary>
    ''' The one table for the whole form: the grid, the refresh loop and the printed report all use
    ''' this same instance, and every refresh empties it and refills it.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    ''' <summary>
    ''' Scratch fields shared by CreatTable_Q_Line1 (column) and the refresh loop (row), which
    ''' assign a new object to each before using it.
    ''' </summary>
    Dim column As DataColumn
    Dim row As DataRow
    ''' <summary>
    ''' Readable summary of the last search criteria, set by Refresh_BillStatus_Data and passed to
    ''' the report's QueryStr parameter when printing.
    ''' </summary>
    Dim temp_QueryStr As String = ""

    '---------------權限用變數------
    Dim pbInsert As Boolean
    ''' <summary>
    ''' Privilege flags read after the Get_Priv call in Load; of these, only pbPrint is used, and it
    ''' decides whether Print is visible.
    ''' </summary>
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean
    Private Sub fm_36_012_BillStatus_RPT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_36_012_BillStatus_RPT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As DataSet = New DataSet
        Dim i As Integer
        Dim strQueryStr As String

        ' The first start hour and the last end hour are preselected, so a default search covers
        ' whole days.
        cmbx_StartHour.SelectedIndex = 0
        cmbx_EndHour.SelectedIndex = cmbx_EndHour.Items.Count - 1

        '建立Q_Line1的Table,傳入的值會自動加入Q_Line1後Show至grd_BillStatus上
        CreatTable_Q_Line1()

        '從人員資料檔選擇結帳人員
        strQueryStr = "select distinct UNAME " & _
                      "from POS_ACCOUNT " & _
                      "where DISABLE = 'N' " & _
                      "and KIND = 'E'  " & _
                      "order by UNAME"
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, strQueryStr)
        cmb_SettleID.Items.Clear()
        ' Index 0 is the "all users" entry, and Refresh_BillStatus_Data compares against this
        ' exact text to skip the cashier filter, so the two literals must stay identical.
        cmb_SettleID.Items.Add("所有使用人員")
        For i = 0 To ds.Tables(0).Rows.Count - 1
            cmb_SettleID.Items.Add(ds.Tables(0).Rows(i).Item("UNAME").ToString)
        Next
        cmb_SettleID.SelectedIndex = 0
        cmb_Status.Items.Clear()
        ' These five texts are matched literally in the Select Case in Refresh_BillStatus_Data;
        ' renaming one here without changing it there silently drops that filter.
        cmb_Status.Items.Add("所有交易狀態")
        cmb_Status.Items.Add("完成")
        cmb_Status.Items.Add("作廢")
        cmb_Status.Items.Add("補登")
        cmb_Status.Items.Add("暫存")
        cmb_Status.SelectedIndex = 0

        ds = Nothing

        '-------權限----
        [GLOBAL].Get_Priv("P1-23-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        ' pbPrint holds whatever value it has after Get_Priv returns for "P1-23-01".
        btn_Print.Visible = pbPrint
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub
    
    Private Sub CreatTable_Q_Line1()
        ' The guard returns early when columns already exist, because adding a second column with
        ' the same name would make Columns.Add throw.
        If Q_Line1.Columns.Count > 0 Then Exit Sub
        '例舉TRAN_MAS會使用到的欄位
        '收銀機號,結帳人員,狀態,時間,流水號,發票號碼,總金額,稅捐$,補差$,折扣$,付款$

        column = New DataColumn
        ' Every column is String, including the money columns, so a numeric value written into a
        ' cell is stored as text, and a 0 becomes "0".
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "COUNTER_NO"
        column.AutoIncrement = False
        column.Caption = "COUNTER_NO"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SETTLE_ID"
        column.AutoIncrement = False
        column.Caption = "SETTLE_ID"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "STATUS"
        column.AutoIncrement = False
        column.Caption = "STATUS"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "LOGIN_TIME"
        column.AutoIncrement = False
        column.Caption = "LOGIN_TIME"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SER_NO"
        column.AutoIncrement = False
        column.Caption = "SER_NO"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "RCPT_SER_NO"
        column.AutoIncrement = False
        column.Caption = "RCPT_SER_NO"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        ' SUM has no matching database column: the refresh loop fills it with MON1 plus
        ' SERVICE_FEE.
        column.ColumnName = "SUM"
        column.AutoIncrement = False
        column.Caption = "SUM"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)


        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TOTAL_TAX_MON"
        column.AutoIncrement = False
        column.Caption = "TOTAL_TAX_MON"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TOTAL_DIF_MON"
        column.AutoIncrement = False
        column.Caption = "TOTAL_DIF_MON"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)


        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TOTAL_DISC_MON"
        column.AutoIncrement = False
        column.Caption = "TOTAL_DISC_MON"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)


        column = New DataColumn
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TOTAL_MON"
        column.AutoIncrement = False
        column.Caption = "TOTAL_MON"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        '建立後show至grd_BillStatus
        grd_BillStatus.DataSource = Q_Line1

        'FINISHED 0:未完成 1:完成
        'MANUAL 0:非補登 1:補登
        'INVALID 0:非作廢 1:作廢

    End Sub


    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        Refresh_BillStatus_Data()
    End Sub

    ''' <summary>
    ''' Public, so other code may call it too. It rebuilds the SQL from the current controls each
    ''' time, and it reuses Q_Line1 instead of replacing it, so the grid binding and later printing
    ''' see the same object.
    ''' </summary>
    Public Sub Refresh_BillStatus_Data()

        Dim ds As DataSet = New DataSet
        Dim iLoopIndex As Integer
        Dim strQueryStrI, strQueryStrH, strQueryStr, My_end_date As String
        Dim s_str As String = ""
        Dim Q_Mas_MsgBox As fm_Message

        '依條件載入列表資料
        '-----------組出起始,截止時間-----
        s_str = Format(dtp_StartDate.Value, "yyyy/MM/dd") _
                   & " " & Trim(cmbx_StartHour.Text) & ":00:00"

        ' With hours 08 and 17 the range runs from 08:00:00 on the start date through 17:59:59 on
        ' the end date, so the whole end hour is included; the yyyy/MM/dd text matches the to_date
        ' mask.
        My_end_date = Format(dtp_EndDate.Value, "yyyy/MM/dd") _
                & " " & Trim(cmbx_EndHour.Text) & ":59:59"
        '顯示抓取資料的範圍----

        strQueryStrI = _
            "Select COUNTER_NO,SETTLE_ID,LOGIN_TIME,SER_NO,RCPT_SER_NO,TOTAL_TAX_MON," & _
                "TOTAL_DIF_MON,TOTAL_DISC_MON,TOTAL_MON,MON1,SERVICE_FEE,VIP_DISC_MON,BILL_DISC_MON," & _
                "FINISHED,MANUAL,INVALID,TMP_SAVE " & _
        "From TRAN_MAS_TMP " & _
            "Where LOGIN_TIME >= to_date('" & s_str & "','yyyy/mm/dd hh24:mi:ss') " & _
            "And LOGIN_TIME <= to_date('" & My_end_date & "','yyyy/mm/dd hh24:mi:ss') "
        strQueryStrH = _
           "Select COUNTER_NO,SETTLE_ID,LOGIN_TIME,SER_NO,RCPT_SER_NO,TOTAL_TAX_MON," & _
               "TOTAL_DIF_MON,TOTAL_DISC_MON,TOTAL_MON,MON1,SERVICE_FEE,VIP_DISC_MON,BILL_DISC_MON," & _
               "FINISHED,MANUAL,INVALID,TMP_SAVE " & _
           "From TRAN_MAS " & _
           "Where LOGIN_TIME >= to_date('" & s_str & "','yyyy/mm/dd hh24:mi:ss') and LOGIN_TIME <= to_date('" & My_end_date & "','yyyy/mm/dd hh24:mi:ss') "

        ' UNION merges the temporary and the regular bill tables and drops rows that are identical
        ' in every selected column, and "Where 1=1" lets each optional filter be appended with a
        ' leading "and".
        strQueryStr = "Select * " & _
                        "From ( ( " & strQueryStrI & " ) Union ( " & strQueryStrH & " ) ) " & _
                        "Where 1=1 "

        temp_QueryStr = "從" & s_str & " 到 " & My_end_date
        '所有使用人員傳空值
        If cmb_SettleID.Text <> "所有使用人員" Then
            ' Single quotes in the cashier name are doubled so the name stays inside its SQL
            ' string literal.
            strQueryStr = strQueryStr & " and SETTLE_ID = '" & Replace(cmb_SettleID.Text, "'", "''") & "' "
            temp_QueryStr = temp_QueryStr & "  使用人員:" & cmb_SettleID.Text
        End If

        '所有交易狀態傳空值
        If cmb_Status.Text <> "所有交易狀態" Then
            Select Case cmb_Status.Text
                Case "作廢"
                    ' The void and manual filters test only their own flag, while the finished
                    ' filter also requires INVALID = 0, so a void finished bill appears only under
                    ' the void filter.
                    strQueryStr = strQueryStr & " and INVALID = 1 "
                Case "補登"
                    strQueryStr = strQueryStr & " and MANUAL = 1 "
                Case "完成"
                    strQueryStr = strQueryStr & " and FINISHED = 1 AND INVALID = 0"
                Case "暫存"
                    strQueryStr = strQueryStr & " and TMP_SAVE = 1 "
            End Select
            temp_QueryStr = temp_QueryStr & "  交易狀態:" & cmb_Status.Text
        End If

        ' The ordering applies to the merged result, so bills from both tables are sorted together
        ' by login time and then serial number.
        strQueryStr = strQueryStr & " Order By LOGIN_TIME, SER_NO "
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, strQueryStr)
        ' Clear removes the old rows but keeps the columns and the grid binding, so an empty
        ' result leaves an empty grid.
        Q_Line1.Clear()


        For iLoopIndex = 0 To ds.Tables(0).Rows.Count - 1
            row = Q_Line1.NewRow()

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("COUNTER_NO")) Then
                row.Item("COUNTER_NO") = ""
            Else
                row.Item("COUNTER_NO") = ds.Tables(0).Rows(iLoopIndex).Item("COUNTER_NO")
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("SETTLE_ID")) Then
                row.Item("SETTLE_ID") = ""
            Else
                row.Item("SETTLE_ID") = ds.Tables(0).Rows(iLoopIndex).Item("SETTLE_ID")
            End If

            ' The flags are tested in this order, and the first match wins: a bill with INVALID =
            ' 1 and FINISHED = 1 shows as void, not finished, and a bill with no flag set gets an
            ' empty status.
            If ds.Tables(0).Rows(iLoopIndex).Item("INVALID") = 1 Then
                row.Item("STATUS") = "作廢"
            ElseIf ds.Tables(0).Rows(iLoopIndex).Item("MANUAL") = 1 Then
                row.Item("STATUS") = "補登"
            ElseIf ds.Tables(0).Rows(iLoopIndex).Item("FINISHED") = 1 Then
                row.Item("STATUS") = "完成"
            ElseIf ds.Tables(0).Rows(iLoopIndex).Item("TMP_SAVE") = 1 Then
                row.Item("STATUS") = "暫存"
            Else
                row.Item("STATUS") = ""
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("LOGIN_TIME")) Then
                row.Item("LOGIN_TIME") = ""
            Else
                ' Only the date part is kept, so two bills from different hours of the same day
                ' show the same value here.
                row.Item("LOGIN_TIME") = Format(ds.Tables(0).Rows(iLoopIndex).Item("LOGIN_TIME"), "yyyyMMdd")
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("SER_NO")) Then
                row.Item("SER_NO") = ""
            Else
                row.Item("SER_NO") = ds.Tables(0).Rows(iLoopIndex).Item("SER_NO")
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("RCPT_SER_NO")) Then
                row.Item("RCPT_SER_NO") = ""
            Else
                row.Item("RCPT_SER_NO") = ds.Tables(0).Rows(iLoopIndex).Item("RCPT_SER_NO")
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("TOTAL_TAX_MON")) Then
                row.Item("TOTAL_TAX_MON") = 0
            Else
                row.Item("TOTAL_TAX_MON") = format0(ds.Tables(0).Rows(iLoopIndex).Item("TOTAL_TAX_MON"))
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("TOTAL_DIF_MON")) Then
                row.Item("TOTAL_DIF_MON") = 0
            Else
                row.Item("TOTAL_DIF_MON") = format0(ds.Tables(0).Rows(iLoopIndex).Item("TOTAL_DIF_MON"))
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("TOTAL_DISC_MON")) Then
                row.Item("TOTAL_DISC_MON") = 0
            Else
                ' The null test looks at TOTAL_DISC_MON, but the value shown is VIP_DISC_MON plus
                ' BILL_DISC_MON, each first passed through format0 and then Val.
                row.Item("TOTAL_DISC_MON") = Val(format0(ds.Tables(0).Rows(iLoopIndex).Item("VIP_DISC_MON"))) + Val(format0(ds.Tables(0).Rows(iLoopIndex).Item("BILL_DISC_MON")))
            End If

            If IsDBNull(ds.Tables(0).Rows(iLoopIndex).Item("TOTAL_MON")) Then
                row.Item("TOTAL_MON") = 0
            Else
                ' The net total is recomputed from its parts rather than read from TOTAL_MON. With
                ' MON1 1000, SERVICE_FEE 100, VIP_DISC_MON 50 and BILL_DISC_MON 30, the sum is
                ' 1020 before format0 is applied.
                row.Item("TOTAL_MON") = format0(Val(ds.Tables(0).Rows(iLoopIndex).Item("MON1")) + Val(ds.Tables(0).Rows(iLoopIndex).Item("SERVICE_FEE")) - Val(ds.Tables(0).Rows(iLoopIndex).Item("VIP_DISC_MON")) - Val(ds.Tables(0).Rows(iLoopIndex).Item("BILL_DISC_MON")))
            End If

            ' The same example gives 1100 here, so SUM minus the two discounts (80) equals the
            ' total in TOTAL_MON.
            row.Item("SUM") = format0(Val(ds.Tables(0).Rows(iLoopIndex).Item("MON1")) + Val(ds.Tables(0).Rows(iLoopIndex).Item("SERVICE_FEE")))
            Q_Line1.Rows.Add(row)
        Next

        ' Setting DataSource again to the same table keeps the grid bound to Q_Line1 after it has
        ' been refilled.
        grd_BillStatus.DataSource = Q_Line1

        '顯示查無資料
        If grd_BillStatus.Rows.Count = 0 Then
            Q_Mas_MsgBox = New fm_Message(0, "查無符合條件資料!!!", 0)
            Q_Mas_MsgBox.ShowDialog()
        End If

        ds = Nothing
    End Sub

    Private Sub grd_BillStatus_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_BillStatus.CellFormatting
        ' The selected back color is the same as the normal back color, so a selected cell stands
        ' out only by its blue text.
        e.CellStyle.SelectionBackColor = Color.PaleGreen
        e.CellStyle.SelectionForeColor = Color.Blue
        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim Main_Form_DataSet As DataSet = New DataSet
        Dim crReportdocument As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim crParameterFirst As CrystalDecisions.Shared.ParameterDiscreteValue
        Dim crparameterValues As CrystalDecisions.Shared.ParameterValues
        Dim CrystalFileName As String
        Dim MyPrinterName As String
        Dim temp_String As String

        crReportdocument = New CrystalDecisions.CrystalReports.Engine.ReportDocument()
        CrystalFileName = ""
        temp_String = ""
        MyPrinterName = ""

        ' Printing does nothing until a search has filled Q_Line1; this also ensures temp_QueryStr
        ' has been set by that search.
        If Q_Line1.Rows.Count <= 0 Then Exit Sub

        ' When Get_InstalledPrinters_Info returns True, the name it put in MyPrinterName is shown;
        ' when it returns False, a message is shown and nothing is printed.
        If Get_InstalledPrinters_Info(temp_String, MyPrinterName) = True Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & MyPrinterName & "」")
        Else
            Dim Q_Mas_MsgBox As fm_Message

            Q_Mas_MsgBox = New fm_Message(0, "查無預設印表機!!!", 0)
            Q_Mas_MsgBox.ShowDialog()
            Exit Sub
        End If

        ' The report file path is Rpt_Pwd followed by the fixed file name, and the report is fed
        ' the same Q_Line1 table shown in the grid.
        CrystalFileName = Rpt_Pwd & "RPT_36_012_BillStatus_RPT.rpt"
        crReportdocument.Load(CrystalFileName)
        crReportdocument.SetDataSource(Q_Line1)

        crParameterFirst = New CrystalDecisions.Shared.ParameterDiscreteValue()
        crParameterFirst.Value = temp_QueryStr
        crparameterValues = New CrystalDecisions.Shared.ParameterValues()
        crparameterValues.Add(crParameterFirst)
        ' The report file must define a parameter named QueryStr; it receives the criteria summary
        ' from the last search.
        crReportdocument.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(crparameterValues)

        ' Prints one uncollated copy; page numbers 0 and 0 mean no page range is set, so every
        ' page is printed. The document is then closed and disposed to release the report.
        crReportdocument.PrintToPrinter(1, False, 0, 0)
        crReportdocument.Close()
        crReportdocument.Dispose()

        Main_Form_DataSet = Nothing
    End Sub
End Class
