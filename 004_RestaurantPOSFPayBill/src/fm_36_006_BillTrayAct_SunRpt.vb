''' <summary>
''' A counter-level cash summary form: a search sums the money columns of BILL_TRAY_ACT_LOG per
''' COUNTER_NO over a date-and-hour window and fills the first grid. Moving the selection in that
''' grid fills the second grid with the same sums split by SETTLE_ID for the selected counter.
''' Printing reruns the SQL saved by the last search into a Crystal report, passing the saved range
''' text as a parameter, so a search with results must come before printing. Print button visibility
''' is set at load from the permission flags.
''' </summary>
Public Class fm_36_006_BillTrayAct_SunRpt
    Dim StartTime As String
    Dim EndTime As String
    ''' <summary>
    ''' Empty until a search runs; printing exits while it is still empty.
    ''' </summary>
    Dim pRCPT_BillTrayAct_SunRpt_strSQL As String = ""
    ''' <summary>
    ''' Text handed to the report's QueryStr parameter so the printout shows the range it covers.
    ''' </summary>
    Dim temp_QueryStr As String = ""

    ''' <summary>
    ''' Of these flags, only pbPrint is read in this form.
    ''' </summary>
    Dim pbInsert As Boolean  '使用權限  P1-17
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_36_006_BillTrayAct_SunRpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_36_006_BillTrayAct_SunRpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '預設查詢時間
        cmbx_StartHour.SelectedIndex = 0
        cmbx_EndHour.SelectedIndex = cmbx_EndHour.Items.Count - 1
        '取得權限
        Get_Priv("P1-17-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Print.Visible = pbPrint

    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        Dim vRecordSet As New DataSet
        Dim strSQL As String
        Dim msg_form As fm_Message


        ' With start hour "08" and end hour "22", the window runs from 08:00:00 to 22:59:59, so
        ' the end hour counts in full. The date format matches the Oracle mask 'yyyy/mm/dd
        ' hh24:mi:ss' in the query.
        StartTime = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        EndTime = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"

        ' One row per counter, with each money column summed over the window and rows ordered by
        ' counter number.
        strSQL = "Select COUNTER_NO," & _
                  "SUM(AR_MON) AS AR_MON," & _
                  "SUM(CASH_MON) AS CASH_MON," & _
                  "SUM(CREDIT_CD_MON) AS CREDIT_CD_MON," & _
                  "SUM(TICKET_MON) AS TICKET_MON," & _
                  "SUM(CREDIT_MON) AS CREDIT_MON," & _
                  "SUM(REFUND_MON) AS REFUND_MON ," & _
                  "SUM(EXCEED_TICKET) AS EXCEED_TICKET " & _
                  " From BILL_TRAY_ACT_LOG " & _
                  "Where LOGIN_TIME  >= To_Date('" & StartTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                  " And LOGIN_TIME <= To_Date('" & EndTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                  " GROUP BY COUNTER_NO ORDER BY COUNTER_NO "


        main_form.fOraCon.SELECT_SQL_Execute(vRecordSet, strSQL)
        ' Binding new rows can move the selection, and the SelectionChanged handler then refreshes
        ' the second grid.
        grd_BillTrayAct1.DataSource = vRecordSet.Tables(0)

        ' Saving the SQL lets printing reproduce the displayed result even if the date or hour
        ' controls change afterwards.
        pRCPT_BillTrayAct_SunRpt_strSQL = strSQL  '記錄目前列印之SQL
        temp_QueryStr = "從" & StartTime & " 到 " & EndTime

        ' The SQL is saved before this check, but an empty grid still stops printing at its own
        ' row-count guard.
        If grd_BillTrayAct1.Rows.Count = 0 Then
            msg_form = New fm_Message(0, "查無符合條件資料!!!", 0)
            msg_form.ShowDialog()
            Exit Sub
        End If

    End Sub

    Private Sub grd_BillTrayAct1_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_BillTrayAct1.SelectionChanged
        Dim vRecordSet As New DataSet
        Dim strSQL As String
        Dim StartTime As String
        Dim EndTime As String

        ' "Where 1=0" returns no rows but keeps the column set, which clears the detail grid
        ' without losing its columns.
        If grd_BillTrayAct1.Rows.Count = 0 Then
            strSQL = "Select COUNTER_NO,SETTLE_ID," & _
                     "SUM(AR_MON) AS AR_MON," & _
                     "SUM(CASH_MON) AS CASH_MON," & _
                     "SUM(CREDIT_CD_MON) AS CREDIT_CD_MON," & _
                     "SUM(TICKET_MON) AS TICKET_MON," & _
                     "SUM(CREDIT_MON) AS CREDIT_MON," & _
                     "SUM(REFUND_MON) AS REFUND_MON, " & _
                     "SUM(EXCEED_TICKET) AS EXCEED_TICKET " & _
                     "From BILL_TRAY_ACT_LOG " & _
                     " Where 1=0 " & _
                     "GROUP BY COUNTER_NO,SETTLE_ID ORDER BY COUNTER_NO,SETTLE_ID "
            main_form.fOraCon.SELECT_SQL_Execute(vRecordSet, strSQL)
            grd_BillTrayAct2.DataSource = vRecordSet.Tables(0)
            Exit Sub
        End If
        ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
        If grd_BillTrayAct1.CurrentCell Is Nothing Then grd_BillTrayAct1.CurrentCell = grd_BillTrayAct1(0, 0)

        If grd_BillTrayAct1.CurrentRow IsNot Nothing Then
            ' The window is rebuilt from the current controls rather than taken from the search's
            ' saved fields, which these locals shadow.
            StartTime = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
            EndTime = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"

            ' Same sums as the search, narrowed to the counter in the current row and split per
            ' SETTLE_ID.
            strSQL = "Select COUNTER_NO,SETTLE_ID," & _
                     "SUM(AR_MON) AS AR_MON," & _
                     "SUM(CASH_MON) AS CASH_MON," & _
                     "SUM(CREDIT_CD_MON) AS CREDIT_CD_MON," & _
                     "SUM(TICKET_MON) AS TICKET_MON," & _
                     "SUM(CREDIT_MON) AS CREDIT_MON," & _
                     "SUM(REFUND_MON) AS REFUND_MON, " & _
                     "SUM(EXCEED_TICKET) AS EXCEED_TICKET " & _
                     "From BILL_TRAY_ACT_LOG " & _
                     " Where LOGIN_TIME > = To_Date('" & StartTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                     " And LOGIN_TIME <= To_Date('" & EndTime & "','yyyy/mm/dd hh24:mi:ss') " & _
                     " And COUNTER_NO = " & grd_BillTrayAct1.CurrentRow.Cells("BillTrayAct_COUNTER_NO").Value & " " & _
                     " GROUP BY COUNTER_NO,SETTLE_ID ORDER BY COUNTER_NO,SETTLE_ID "
            main_form.fOraCon.SELECT_SQL_Execute(vRecordSet, strSQL)
            grd_BillTrayAct2.DataSource = vRecordSet.Tables(0)
        End If
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim vRecordSet As New DataSet
        Dim CrReportDocument As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim crParameter As CrystalDecisions.Shared.ParameterDiscreteValue
        Dim ReportFile As String = "" '欲載入報表檔
        Dim PrinterName As String = "" '設定印表機名稱
        Dim DefaultPtr As String = ""  '取得目前預設印表機
        Dim crParameters As CrystalDecisions.Shared.ParameterValues

        Try
            crParameter = New CrystalDecisions.Shared.ParameterDiscreteValue

            ' Both guards require a prior search that returned rows.
            If grd_BillTrayAct1.Rows.Count = 0 Then Exit Sub
            If pRCPT_BillTrayAct_SunRpt_strSQL = "" Then Exit Sub

            '載入印表機名稱-------
            If Get_InstalledPrinters_Info(PrinterName, DefaultPtr) = True Then
                fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & DefaultPtr & "」")
            Else
                Dim eMsg As fm_Message
                eMsg = New fm_Message(0, "查無預設印表機!!!", 0)
                eMsg.ShowDialog()
                Exit Sub
            End If

            ' Rpt_Pwd is prepended as the folder holding the report file.
            ReportFile = Rpt_Pwd & "RPT_36_006_BillTrayAct_SunRpt.rpt"
            CrReportDocument.Load(ReportFile)

            ' The data comes from rerunning the saved query, not from the grid contents.
            main_form.fOraCon.SELECT_SQL_Execute(vRecordSet, pRCPT_BillTrayAct_SunRpt_strSQL)

            CrReportDocument.SetDataSource(vRecordSet.Tables(0))

            crParameter.Value = temp_QueryStr
            crParameters = New CrystalDecisions.Shared.ParameterValues
            crParameters.Add(crParameter)

            ' The report file must define a parameter named QueryStr, or this lookup fails.
            CrReportDocument.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(crParameters)

            ' One copy, uncollated, and a page range of 0 to 0, which prints every page.
            CrReportDocument.PrintToPrinter(1, False, 0, 0)

            vRecordSet = Nothing
        Finally
            ' Finally also runs on the early Exit Sub paths inside Try, so the report document is
            ' always closed and disposed.
            CrReportDocument.Close()
            CrReportDocument.Dispose()
        End Try
    End Sub
End Class
