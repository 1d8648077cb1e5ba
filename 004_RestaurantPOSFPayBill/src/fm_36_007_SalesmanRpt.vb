' Lets the user pick a date range, a start and end hour and a cashier, then totals the valid,
' finished bills of TRAN_MAS_TMP and TRAN_MAS per SETTLE_ID into a summary grid. Selecting a
' summary row lists that cashier's single bills in a detail grid, whose takeout codes are shown as
' descriptions from TAKEOUT_DEF. Search stores the time bounds, the summary SQL and a condition
' text in form fields, and both the row handler and Print reuse them, so Search must run first.
' Print runs the stored summary SQL again and sends its rows and the condition text to a Crystal
' Reports file on the default printer.
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class fm_36_007_SalesmanRpt

    ''' <summary>
    ''' Set by Search and reused by the detail query, so the detail grid always uses the bounds of
    ''' the last search, not the current picker values.
    ''' </summary>
    Dim StartTime As String
    Dim EndTime As String
    Dim Settle_ID As String
    ''' <summary>
    ''' Empty until the first search; Print exits while it is still empty.
    ''' </summary>
    Dim pRCPT_SalesmanRpt_strSQL As String = "" 'RcptReprint_Search程式的查詢字串
    Dim temp_QueryStr As String = "" 'RcptReprint_Search程式的查詢條件說明字串
    ''' <summary>
    ''' Permission flags passed to Get_Priv on load; only pbPrint is read, to show or hide the Print
    ''' button.
    ''' </summary>
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_36_007_SalesmanRpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()

    End Sub

    Private Sub fm_36_007_SalesmanRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim DS As New DataSet
        Dim Sqlstr As String
        Sqlstr = "Select Distinct EMPLOYEE_NAME From EMPLOYEE_DATA Where LEAVE_JOB = 0 Order by EMPLOYEE_NAME"
        Main_Form.fOraCon.SELECT_SQL_Execute(DS, Sqlstr)

        cmbx_SettleID.Items.Clear()                             '將收銀員姓名加入下來視窗中
        ' Index 0 is a marker entry, not a name; Search compares the selected text with it to
        ' decide whether to filter by SETTLE_ID.
        cmbx_SettleID.Items.Add("所有使用人員")
        For I = 0 To DS.Tables(0).Rows.Count - 1
            cmbx_SettleID.Items.Add(DS.Tables(0).Rows(I)("EMPLOYEE_NAME").ToString)
        Next
        cmbx_SettleID.SelectedIndex = 0

        dtp_StartDate.Value = Now
        dtp_EndDate.Value = Now

        ' Start at the first hour entry and end at the last, so by default the range spans the
        ' whole hour list on today's date.
        cmbx_StartHour.SelectedIndex = 0
        cmbx_EndHour.SelectedIndex = cmbx_EndHour.Items.Count - 1

        '設定權限
        Get_Priv("P1-18-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Print.Visible = pbPrint

    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        Dim DS As New DataSet
        Dim stStr As String
        Dim stTranMasTMPSql As String
        Dim stTranMasSql As String
        Dim msg As fm_Message

        ' The start gets ":00:00" and the end ":59:59", so the whole end hour is included; for
        ' example, hours 08 and 17 give 08:00:00 to 17:59:59 on the chosen dates.
        StartTime = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        EndTime = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"
        Settle_ID = Trim(cmbx_SettleID.Text)
        temp_QueryStr = "從" & StartTime & " 到 " & EndTime

        '組成SQL字串
        stTranMasTMPSql = "( Select SETTLE_ID, Sum(MON1) As MON1, Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON, Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON," & _
                                  "Sum(SERVICE_FEE) As SERVICE_FEE, " & _
                                  " Sum(VIP_DISC_MON) As VIP_DISC_MON, Sum(BILL_DISC_MON) AS BILL_DISC_MON, Sum(TOTAL_MON) As TOTAL_MON, Sum(CREDIT_CD_MON) As CREDIT_CD_MON ," & _
                                  "Sum(TICKET_MON) As TICKET_MON, " & _
                                  " Sum(CREDIT_MON) As CREDIT_MON, Sum(EXCEED_TICKET) As EXCEED_TICKET, Sum(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET - BILL_DISC_MON) AS AR_MON " & _
                                  " From TRAN_MAS_TMP " & _
                        "Where INVALID = 0 And FINISHED = 1 " & _
                        " And LOGIN_TIME >= To_Date('" & StartTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                        " And LOGIN_TIME <= To_Date('" & EndTime & "','yyyy/mm/dd hh24:mi:ss') "
        ' Any entry other than the marker is used as the SETTLE_ID value and is added to the
        ' condition text that the report prints.
        If Settle_ID <> "所有使用人員" Then
            stTranMasTMPSql = stTranMasTMPSql & " And SETTLE_ID = '" & Replace(Settle_ID, "'", "''") & "' "
            temp_QueryStr = temp_QueryStr & "  收銀員:" & Settle_ID
        End If
        stTranMasTMPSql = stTranMasTMPSql & " Group By SETTLE_ID )"

        ' Same aggregate as the TRAN_MAS_TMP part, so both subqueries return identical columns and
        ' can be combined with Union.
        stTranMasSql = "( Select SETTLE_ID, Sum(MON1) As MON1, Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON, Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON," & _
                                  "Sum(SERVICE_FEE) As SERVICE_FEE, " & _
                                  " Sum(VIP_DISC_MON) As VIP_DISC_MON, Sum(BILL_DISC_MON) As BILL_DISC_MON , Sum(TOTAL_MON) As TOTAL_MON, Sum(CREDIT_CD_MON) As CREDIT_CD_MON ," & _
                                  "Sum(TICKET_MON) As TICKET_MON, " & _
                                  " Sum(CREDIT_MON) As CREDIT_MON, Sum(EXCEED_TICKET) As EXCEED_TICKET, Sum(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET - BILL_DISC_MON) AS AR_MON " & _
                                  " From TRAN_MAS " & _
                        "Where INVALID = 0 And FINISHED = 1 " & _
                        " And LOGIN_TIME >= To_Date('" & StartTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                        " And LOGIN_TIME <= To_Date('" & EndTime & "','yyyy/mm/dd hh24:mi:ss') "
        If Settle_ID <> "所有使用人員" Then stTranMasSql = stTranMasSql & " And SETTLE_ID = '" & Replace(Settle_ID, "'", "''") & "' "
        stTranMasSql = stTranMasSql & " Group By SETTLE_ID )"

        ' The outer query sums the per-table subtotals again, so a cashier with bills in both
        ' tables gets one row. AR_MON is TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON +
        ' EXCEED_TICKET - BILL_DISC_MON; for example, 1000 - 50 - 100 - 300 + 20 - 30 = 540.
        stStr = "Select SETTLE_ID, " & _
                                "Sum(MON1) As MON1, " & _
                                "Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON, " & _
                                "Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON, " & _
                                "Sum(SERVICE_FEE) As SERVICE_FEE, " & _
                                " Sum(VIP_DISC_MON) As VIP_DISC_MON, " & _
                                "Sum(BILL_DISC_MON) AS BILL_DISC_MON , " & _
                                "Sum(TOTAL_MON) As TOTAL_MON, " & _
                                "Sum(CREDIT_CD_MON) As CREDIT_CD_MON ," & _
                                "Sum(TICKET_MON) As TICKET_MON, " & _
                                " Sum(CREDIT_MON) As CREDIT_MON, " & _
                                "Sum(EXCEED_TICKET) As EXCEED_TICKET, " & _
                                "Sum(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET - BILL_DISC_MON) AS AR_MON " & _
                         " From " & _
                         " ( " & _
                         stTranMasTMPSql & _
                         " Union " & _
                         stTranMasSql & _
                         " )  GROUP BY SETTLE_ID ORDER BY SETTLE_ID "
        Main_Form.fOraCon.SELECT_SQL_Execute(DS, stStr)
        ' Binding the summary grid raises SelectionChanged, which fills the detail grid for the
        ' current row.
        grd_SalesmanRpt.DataSource = DS.Tables(0)

        ' Kept so that Print runs the same summary query, with the same bounds and cashier filter,
        ' as the one now shown.
        pRCPT_SalesmanRpt_strSQL = stStr                      'RcptReprint_Search程式的查詢字串

        ' With no summary rows, SelectionChanged exits early, so the detail grid would keep the
        ' bills of an earlier search. The "1=0" queries return an empty table with the detail
        ' columns, which clears it.
        If grd_SalesmanRpt.Rows.Count = 0 Then
            stTranMasTMPSql = "( SELECT LOGIN_TIME,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON,BILL_DISC_MON,SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,CREDIT_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER " & _
                                " From TRAN_MAS_TMP " & _
                            "Where 1=0"
            stTranMasTMPSql = stTranMasTMPSql & " )"

            stTranMasSql = "( SELECT LOGIN_TIME,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON,BILL_DISC_MON,SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,CREDIT_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER " & _
                                " From TRAN_MAS " & _
                            "Where 1=0"
            stTranMasSql = stTranMasSql & " ) "

            stStr = "SELECT LOGIN_TIME,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON,BILL_DISC_MON,SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,CREDIT_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER FROM (" & _
                      stTranMasTMPSql & _
                      " Union " & _
                      stTranMasSql & _
                       ")"
            Main_Form.fOraCon.SELECT_SQL_Execute(DS, stStr)
            grd_TranMas.DataSource = DS.Tables(0)

            msg = New fm_Message(0, "查無符合條件資料!!!", 0)
            msg.ShowDialog()
        End If
    End Sub

    Private Sub grd_SalesmanRpt_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_SalesmanRpt.SelectionChanged
        Dim Ds As New DataSet
        Dim sqlstr As String
        Dim stTranMasTMPSql As String
        Dim stTranMasSql As String

        ' Nothing to show when the summary grid is empty.
        If grd_SalesmanRpt.Rows.Count = 0 Then Exit Sub
        ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
        If grd_SalesmanRpt.CurrentCell Is Nothing Then grd_SalesmanRpt.CurrentCell = grd_SalesmanRpt(0, 0)
        If IsDBNull(grd_SalesmanRpt.CurrentRow) = False Then
            stTranMasTMPSql = "( SELECT LOGIN_TIME,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON, BILL_DISC_MON, SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,CREDIT_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER " & _
                                " From TRAN_MAS_TMP " & _
                            "Where INVALID = 0 And FINISHED = 1 " & _
                            " And LOGIN_TIME >= To_Date('" & StartTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                            " And LOGIN_TIME <= To_Date('" & EndTime & "','yyyy/mm/dd hh24:mi:ss') "
            ' The SETTLE_ID filter always follows the selected row, so the grid lists only that
            ' cashier's bills, even with all cashiers chosen.
            stTranMasTMPSql = stTranMasTMPSql & " And SETTLE_ID = '" & Replace(Convert.ToString(grd_SalesmanRpt.CurrentRow.Cells("Sales_SETTLE_ID").Value), "'", "''") & "' "
            stTranMasTMPSql = stTranMasTMPSql & " )"

            stTranMasSql = "( SELECT LOGIN_TIME,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON, BILL_DISC_MON, SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,CREDIT_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER " & _
                                " From TRAN_MAS " & _
                            "Where INVALID = 0 And FINISHED = 1 " & _
                            " And LOGIN_TIME >= To_Date('" & StartTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                            " And LOGIN_TIME <= To_Date('" & EndTime & "','yyyy/mm/dd hh24:mi:ss') "
            stTranMasSql = stTranMasSql & " And SETTLE_ID = '" & Replace(Convert.ToString(grd_SalesmanRpt.CurrentRow.Cells("Sales_SETTLE_ID").Value), "'", "''") & "' "
            stTranMasSql = stTranMasSql & " ) "

            ' Each part is filtered by the bounds and cashier before the Union, and the outer
            ' query only selects the combined columns.
            sqlstr = "SELECT LOGIN_TIME,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON, BILL_DISC_MON, SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,CREDIT_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER FROM (" & _
                           stTranMasTMPSql & _
                           " Union " & _
                           stTranMasSql & _
                       ")"
            Main_Form.fOraCon.SELECT_SQL_Execute(Ds, sqlstr)
            grd_TranMas.DataSource = Ds.Tables(0)
        End If
    End Sub

    Private Sub grd_TranMas_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_TranMas.CellFormatting
        Dim Ds As New DataSet
        Dim Sqlstr As String
        ' Column 13 is treated as the takeout code; in the detail SELECT list TAKEOUT is the
        ' fourteenth column, zero-based index 13.
        If e.ColumnIndex = 13 Then
            ' Blank codes are left as they are and cause no lookup.
            If Trim(e.Value.ToString) <> "" Then
                ' Runs one lookup query each time such a cell is formatted, which happens on every
                ' repaint of the cell.
                Sqlstr = "Select DESCPT From TAKEOUT_DEF Where TAKEOUT = '" & Replace(e.Value.ToString, "'", "''") & "'"
                Main_Form.fOraCon.SELECT_SQL_Execute(Ds, Sqlstr)

                ' A null description shows an empty cell instead of the raw code.
                If IsDBNull(Ds.Tables(0).Rows(0)("DESCPT")) = False Then
                    e.Value = Ds.Tables(0).Rows(0)("DESCPT")
                Else
                    e.Value = ""
                End If
                Ds.Clear()
            End If
        End If
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim DS As New DataSet
        Dim rptReport As New ReportDocument
        Dim sPrintName As String = ""
        Dim stPrintName As String = ""
        Dim dtvDiscrete As ParameterDiscreteValue
        Dim strQuery As String
        Dim dtvValue As ParameterValues

        ' Both checks are needed: the grid can have rows only after a search, and the stored SQL
        ' stays empty until one.
        If grd_SalesmanRpt.Rows.Count = 0 Then Exit Sub '若無資料則離開函數
        If pRCPT_SalesmanRpt_strSQL = "" Then Exit Sub '若未曾做過查詢則離開函數

        ' Get_InstalledPrinters_Info supplies the default printer name in sPrintName; without a
        ' default printer, a message is shown and nothing is printed.
        If Get_InstalledPrinters_Info(stPrintName, sPrintName) = True Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & sPrintName & "」")
        Else
            Dim msg As fm_Message
            msg = New fm_Message(0, "查無預設印表機!!!", 0)
            msg.ShowDialog()
            Exit Sub
        End If

        ' The report file path is built from Rpt_Pwd and the fixed file name.
        strQuery = Rpt_Pwd & "RPT_36_007_SalesmanRpt.rpt"
        rptReport.Load(strQuery)

        ' Runs the stored SQL again instead of reading the grid, so the printout reflects the
        ' current data for the last search.
        Main_Form.fOraCon.SELECT_SQL_Execute(DS, pRCPT_SalesmanRpt_strSQL)      'RcptReprint_Search程式的查詢字串
        rptReport.SetDataSource(DS.Tables(0))
        ' The condition text built in Search goes to the report's QueryStr parameter as a single
        ' discrete value.
        dtvDiscrete = New ParameterDiscreteValue              'RcptReprint_Search程式的查詢條件說明字串
        dtvDiscrete.Value = temp_QueryStr                     'RcptReprint_Search程式的查詢條件說明字串
        dtvValue = New ParameterValues                        'RcptReprint_Search程式的查詢條件說明字串
        dtvValue.Add(dtvDiscrete)                             'RcptReprint_Search程式的查詢條件說明字串
        rptReport.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(dtvValue) 'RcptReprint_Search程式的查詢條件說明字串
        ' One copy, not collated; page bounds of 0 and 0 print all pages.
        rptReport.PrintToPrinter(1, False, 0, 0)              'RcptReprint_Search程式的此行必須改為此行
        ' The report is closed and disposed after printing, so every click loads the file again.
        rptReport.Close()
        rptReport.Dispose()

        DS = Nothing
    End Sub

End Class
