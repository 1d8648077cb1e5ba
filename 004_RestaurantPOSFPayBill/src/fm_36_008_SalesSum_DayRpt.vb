' Shows one day's sales totals across all of that day's shifts and prints the per-product part as
' a Crystal report. The search handler runs two grouped queries that filter on shift codes
' starting with the chosen date. It binds the results to two grids and stores the product query
' and a date caption in form fields. The print handler reads those fields, so printing does
' nothing until a search has filled them. The print button is shown or hidden by the permission
' lookup done on load.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Public Class fm_36_008_SalesSum_DayRpt
    ''' <summary>
    ''' Set by the search handler to the picked date as eight-digit yyyyMMdd text, used as the
    ''' prefix of the shift-code filter.
    ''' </summary>
    Public Assigned_Date As String
    Dim St_Time, Ed_Time As String
    ''' <summary>
    ''' Product query from the last search, reused by printing; while it is still empty, printing
    ''' exits without doing anything.
    ''' </summary>
    Dim pRCPT_SalesSum_DayRpt_strSQL As String = ""
    ''' <summary>
    ''' Date caption built at search time and passed to the report's QueryStr parameter.
    ''' </summary>
    Dim temp_QueryStr As String = ""
    '服務權限設定
    Private pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_36_008_DayRpt1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click

        Dim dsRule As New DataSet

        Dim dsRule_Total As New DataSet
        Dim dsRule_TakeOut As New DataSet

        ' The Like pattern that follows adds '_%', so it matches shift codes that begin with these
        ' eight digits and have at least one more character.
        Assigned_Date = Format(dtp_ShiftDate.Value, "yyyyMMdd")

        ' Grouping on name and price as well as ID means a product sold at two prices that day
        ' gives two rows.
        Dim sqlStr_1 As String = "Select PRD_ID," & _
                                 "PRD_NAME," & _
                                 "PRICE," & _
                                 "Sum(COUNT) AS COUNT," & _
                                 "Sum(TOTAL_MON) AS TOTAL_MON,Sum(DISC_MON) AS DISC_MON," & _
                                 "Sum(DIF_MON) As DIF_MON " & _
                                 "From SHIFT_RPT2 " & _
                                 "Where SHIFT Like '" & Assigned_Date & "_%' " & _
                                 "Group By PRD_ID,PRD_NAME,PRICE " & _
                                 "Order By PRD_ID "

        Main_Form.fOraCon.SELECT_SQL_Execute(dsRule_Total, sqlStr_1)
        grd_PrdSumRpt.DataSource = dsRule_Total.Tables(0)

        '設定報表用
        pRCPT_SalesSum_DayRpt_strSQL = sqlStr_1

        temp_QueryStr = "班別日期: " & Assigned_Date


        ' Same date filter as the product query, but totals the payment and discount amounts per
        ' takeout type.
        Dim sqlStr_2 As String = "Select TAKEOUT,TAKEOUT_DESC," & _
                                 "Sum(MON1) As MON1," & _
                                 "Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON," & _
                                 "Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON," & _
                                 "Sum(SERVICE_FEE) As SERVICE_FEE," & _
                                 "Sum(VIP_DISC_MON) As VIP_DISC_MON," & _
                                 "Sum(TOTAL_MON) As TOTAL_MON," & _
                                 "Sum(TICKET_MON) As TICKET_MON," & _
                                 "Sum(CREDIT_CD_MON) As CREDIT_CD_MON," & _
                                 "Sum(EXCEED_TICKET) As EXCEED_TICKET, " & _
                                 "Sum(BILL_DISC_MON) As BILL_DISC_MON " & _
                                 "From SHIFT_RPT3 " & _
                                 "Where SHIFT Like '" & Assigned_Date & "_%'" & _
                                 "Group By TAKEOUT,TAKEOUT_DESC " & _
                                 "Order By TAKEOUT "

        Main_Form.fOraCon.SELECT_SQL_Execute(dsRule_TakeOut, sqlStr_2)
        grd_TakeoutSumRpt.DataSource = dsRule_TakeOut.Tables(0)

        ' Only the product grid decides whether the no-data message appears, so the takeout grid
        ' may still hold rows when it shows.
        If grd_PrdSumRpt.Rows.Count = 0 Then
            Dim Msg_Win As New fm_Message(0, "查無符合條件資料!!!", 0)
            Msg_Win.ShowDialog()
        End If


    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim ds As New DataSet
        Dim cryRpt As New ReportDocument
        Dim strRptPath As String = ""
        Dim strPrinterName As String = ""
        Dim PrinterName As String = ""


        Dim cryParameter As New ParameterDiscreteValue				'******設定顯示單頭時間
        Dim strParam As String
        Dim crParameterValues As New ParameterValues
        Dim crParameterFieldDefinitions As ParameterFieldDefinitions
        Dim crParameterFieldDefinition As ParameterFieldDefinition

        If grd_PrdSumRpt.Rows.Count = 0 Then Exit Sub
        If pRCPT_SalesSum_DayRpt_strSQL = "" Then Exit Sub


        ' When no default printer is found, the message is shown and printing stops before the
        ' report file is loaded.
        If Get_InstalledPrinters_Info(PrinterName, strPrinterName) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & strPrinterName & "」")
        Else
            Dim Msg_Win As New fm_Message(0, "查無預設印表機!!!", 0)
            Msg_Win.ShowDialog()
            Exit Sub
        End If

        strRptPath = Rpt_Pwd & "RPT_36_008_SalesSum_DayRpt.rpt"

        Try
        cryRpt.Load(strRptPath)

        'Oracle
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, pRCPT_SalesSum_DayRpt_strSQL)
        ' The stored query is run again here, so the report shows the database as it is at print
        ' time, not the grid's contents.
        cryRpt.SetDataSource(ds.Tables(0))

        '顯示班別日期
        cryParameter.Value = temp_QueryStr
        crParameterValues.Add(cryParameter)
        crParameterFieldDefinitions = cryRpt.DataDefinition.ParameterFields
        ' The report file must define a parameter named QueryStr, otherwise this lookup fails
        ' inside the Try.
        crParameterFieldDefinition = crParameterFieldDefinitions("QueryStr")
        ' After the caption is applied, one uncollated copy is sent to the printer, and page
        ' bounds 0 and 0 print every page.
        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)

        ''直接列印到印表機
        cryRpt.PrintToPrinter(1, False, 0, 0)

        ds = Nothing
        Finally
            ' Because there is no Catch, a failure in loading, querying or printing still
            ' propagates, but the report is closed and disposed first.
            cryRpt.Close()
            cryRpt.Dispose()
        End Try

    End Sub

    Private Sub fm_36_008_SalesSum_DayRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '需確認登入者是否建立在SERVICE_PRIV檔中,並做相關權限設定
        Get_Priv("P1-19-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)

        ' Only the print flag from the permission lookup is used on this form.
        btn_Print.Visible = pbPrint
    End Sub
End Class
