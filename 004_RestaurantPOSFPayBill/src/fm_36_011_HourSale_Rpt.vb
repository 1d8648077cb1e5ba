''' <summary>
''' Shows restaurant sales grouped by login time between a chosen start and end date-hour, with a
''' second grid for the range totals, and prints the grouped result as a Crystal report. Searching
''' builds the range strings, runs both queries through Main_Form.fOraCon and keeps the grouped
''' query text and a range caption in fields. Printing depends on that state: it needs a prior
''' search with rows, re-runs the saved query for the report data and passes the caption as a report
''' parameter. The print button is shown only when the privilege check on load grants printing.
''' </summary>
Public Class fm_36_011_HourSale_Rpt
    ''' <summary>
    ''' Built as the date in yyyy/MM/dd form, a space, and the trimmed hour text, then compared with
    ''' LOGIN_TIME as a quoted string literal.
    ''' </summary>
    Dim StartHour As String
    Dim EndHour As String
    ''' <summary>
    ''' Holds the last hourly query, so printing can re-run it. It stays empty until a search has
    ''' been made.
    ''' </summary>
    Dim pRCPT_HourSale_strSQL As String = ""
    ''' <summary>
    ''' Range caption sent to the report's QueryStr parameter.
    ''' </summary>
    Dim temp_QueryStr As String = ""
    ''' <summary>
    ''' Filled by Get_Priv on load. Of these flags, only pbPrint is read afterwards.
    ''' </summary>
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean


    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()  '呼叫FORM_CLOSED事件
    End Sub

    Private Sub fm_36_011_HourSale_Rpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Me.Close in btn_End leads here, so the form is disposed on every close path.
        Me.Dispose()
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        Dim ds_SaleHour As New DataSet
        Dim ds_SaleSum As New DataSet
        StartHour = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text)
        EndHour = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text)

        ' One row per distinct LOGIN_TIME. AR_MON nets out discounts and non-cash payments:
        ' TOTAL_MON 1000, VIP_DISC_MON 100, TICKET_MON 200, CREDIT_CD_MON 300, EXCEED_TICKET 50
        ' and BILL_DISC_MON 0 give 1000-100-200-300+50-0 = 450.
        Dim str As String = "Select LOGIN_TIME, Sum(MON1) As MON1, Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON, Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON, Sum(SERVICE_FEE) As SERVICE_FEE, " _
                 & " Sum(VIP_DISC_MON) As VIP_DISC_MON, Sum(BILL_DISC_MON) As BILL_DISC_MON, Sum(TOTAL_MON) As TOTAL_MON, Sum(CREDIT_CD_MON) As CREDIT_CD_MON ," _
                 & "Sum(TICKET_MON) As TICKET_MON, " _
                 & " Sum(CREDIT_MON) As CREDIT_MON, Sum(EXCEED_TICKET) As EXCEED_TICKET, Sum(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET - BILL_DISC_MON) AS AR_MON " _
                 & " From HOUR_SALES_VIEW Where  LOGIN_TIME >= '" & StartHour & "' " _
                 & " And LOGIN_TIME <= '" & EndHour & "' " _
                 & " Group By LOGIN_TIME Order By LOGIN_TIME"

        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SaleHour, str)
        ' Only the grouped query is kept. The totals query is not printed.
        pRCPT_HourSale_strSQL = str
        temp_QueryStr = "從" & StartHour & " 到 " & EndHour
        grd_SalesHourRpt.DataSource = ds_SaleHour.Tables(0)
        ' Same sums and range with no GROUP BY, so this returns a single totals row for the whole
        ' range.
        str = "Select Sum(MON1) As MON1, Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON, Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON, Sum(SERVICE_FEE) As SERVICE_FEE, " _
                 & " Sum(VIP_DISC_MON) As VIP_DISC_MON, Sum(BILL_DISC_MON) As BILL_DISC_MON, Sum(TOTAL_MON) As TOTAL_MON, Sum(CREDIT_CD_MON) As CREDIT_CD_MON, Sum(CREDIT_MON) As CREDIT_MON, " _
                 & " Sum(TICKET_MON) As TICKET_MON, Sum(EXCEED_TICKET) As EXCEED_TICKET, Sum(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET - BILL_DISC_MON) AS AR_MON " _
                 & " From HOUR_SALES_VIEW Where  LOGIN_TIME >= '" & StartHour & "' " _
                 & " And LOGIN_TIME <= '" & EndHour & "' "

        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SaleSum, str)
        grd_SalesSumRpt.DataSource = ds_SaleSum.Tables(0)

        ' The empty check looks only at the hourly grid.
        If grd_SalesHourRpt.Rows.Count = 0 Then
            Dim MyMessage As New fm_Message(0, "查無符合條件資料!!!", 0)
            MyMessage.ShowDialog()
        End If

    End Sub

    Private Sub fm_36_011_HourSale_Rpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults to the widest range: the first start hour and the last end hour.
        cmbx_StartHour.SelectedIndex = 0
        cmbx_EndHour.SelectedIndex = cmbx_EndHour.Items.Count - 1
        Call Get_Priv("P1-22-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Print.Visible = pbPrint
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim rptFileName As String = ""
        Dim vFileName As String = ""
        Dim vPrinterName As String = ""
        Dim ds_rpt As New DataSet
        Dim myReportDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument       '水晶報表物件
        Try

        ' Guards against printing before a search has returned rows.
        If grd_SalesHourRpt.Rows.Count = 0 Then
            fm_SuperKeyBoard.Fun_PopupMessage("無資料，請重新查詢!")
            Exit Sub
        End If

        If pRCPT_HourSale_strSQL = "" Then
            Exit Sub
        End If

        ' Printing stops when no default printer is found. Otherwise the printer name is shown
        ' first.
        If [GLOBAL].Get_InstalledPrinters_Info(vFileName, vPrinterName) = True Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & vPrinterName & "」")
        Else
            Dim MyMessage As New fm_Message(0, "查無預設印表機!!!", 0)
            MyMessage.ShowDialog()
            Exit Sub
        End If

        rptFileName = Rpt_Pwd & "RPT_36_011_HourSale_RPT.rpt"
        myReportDocument.Load(rptFileName)

        ' Re-runs the saved SQL instead of reusing the grid's table, so the report reflects the
        ' data at print time.
        Call Main_Form.fOraCon.SELECT_SQL_Execute(ds_rpt, pRCPT_HourSale_strSQL)

        myReportDocument.SetDataSource(ds_rpt.Tables(0))

        Dim tmpParameterDiscreteValue As New CrystalDecisions.Shared.ParameterDiscreteValue
        Dim tmpParameterValues As New CrystalDecisions.Shared.ParameterValues

        tmpParameterDiscreteValue.Value = temp_QueryStr
        tmpParameterValues.Add(tmpParameterDiscreteValue)
        myReportDocument.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(tmpParameterValues)

        ' One copy, not collated. Start and end page 0 print all pages.
        myReportDocument.PrintToPrinter(1, False, 0, 0)
        ds_rpt = Nothing
        Finally
            ' Runs on the early Exit Sub paths too, so the report document is always released.
            myReportDocument.Close()
            myReportDocument.Dispose()
        End Try
    End Sub
End Class
