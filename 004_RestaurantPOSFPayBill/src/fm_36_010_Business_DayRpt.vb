' Shows a business-day summary of shift reports for a chosen date and prints it. Search runs two
' queries over SHIFT_RPT1 for every shift whose code starts with that date: one sums all shifts
' into a single total row, and the other groups the sums per shift. Choosing a shift in the second
' per-shift grid loads its valid transactions from TRAN_MAS. Print needs a search first, because
' it reruns the saved totals query into a Crystal report.
Imports System.Diagnostics.Process
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class fm_36_010_Business_DayRpt

    Public Assigned_Date As String

    Private St_Time As String
    Private Ed_Time As String

    ''' <summary>
    ''' Stays empty until a search runs, and btn_Print uses that to refuse printing.
    ''' </summary>
    Private pRCPT_Business_DayRpt_strSQL As String = ""
    ''' <summary>
    ''' Passed to the report's QueryStr parameter as the printed heading.
    ''' </summary>
    Private temp_QueryStr As String = ""

    '按鈕的讀寫權限宣告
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

    Private Sub fm_36_010_Business_DayRpt_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_36_010_Business_DayRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtp_ShiftDate.Value = Now()
        ' Get_Priv fills every flag for permission code P1-21-01, but only pbPrint is used here,
        ' to show or hide btn_Print.
        Call Get_Priv("P1-21-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Print.Visible = pbPrint
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click

        Dim fOraDs_Day, fOraDs_Day_1 As DataSet
        fOraDs_Day = New DataSet
        fOraDs_Day_1 = New DataSet

        Dim strSQL As String
        Dim strSQL_1 As String

        ' The eight-digit yyyyMMdd date feeds LIKE date & "_%". In SQL LIKE, "_" matches one
        ' character and "%" matches any run, so a shift code must be longer than the date itself.
        Assigned_Date = Format(dtp_ShiftDate.Value, "yyyyMMdd")

        ' ACTUAL_MON = TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET -
        ' BILL_DISC_MON. For example, 1000-50-100-300+20-30 = 540, and with INCOME 560 the BALANCE
        ' is 20. With no GROUP BY, this query returns one row even when nothing matches.
        strSQL = "Select Sum(INCOME) AS INCOME," _
                 & "Sum(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET - BILL_DISC_MON) AS ACTUAL_MON," _
                 & "Sum(INCOME-(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET-BILL_DISC_MON)) As BALANCE," _
                 & "Sum(NUMBER_MON) As NUMBER_MON," _
                 & "Sum(TOTAL_MON) As TOTAL_MON," _
                 & "Sum(SERVICE_FEE) As SERVICE_FEE," _
                 & "Sum(VIP_DISC_MON) As VIP_DISC_MON, " _
                 & "Sum(BILL_DISC_MON) As BILL_DISC_MON," _
                 & "Sum(CREDIT_CD_MON) As CREDIT_CD_MON," _
                 & "Sum(TICKET_MON) As TICKET_MON," _
                 & "Sum(EXCEED_TICKET) As EXCEED_TICKET," _
                 & "Sum(MON1) As Mon1," _
                 & "Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON," _
                 & "Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON " _
                 & " From SHIFT_RPT1 Where SHIFT LIKE '" & Assigned_Date & "_%'"

        Main_Form.fOraCon.SELECT_SQL_Execute(fOraDs_Day, strSQL)

        grd_DayRpt1.DataSource = fOraDs_Day.Tables(0)

        pRCPT_Business_DayRpt_strSQL = strSQL
        temp_QueryStr = "班別日期: " & Assigned_Date


        ' Substr(SHIFT,10,2) takes the two characters just past the eight-digit date and the
        ' character after it. SHIFT_NAME keeps the full code for the detail lookup.
        strSQL_1 = "Select SHIFT As SHIFT_NAME,Substr(SHIFT,10,2) As SHIFT,Sum(MON1) As Mon1,Sum(TOTAL_DISC_MON) As TOTAL_DISC_MON,Sum(TOTAL_DIF_MON) As TOTAL_DIF_MON,Sum(SERVICE_FEE) As SERVICE_FEE," _
                 & "Sum(TOTAL_MON) As TOTAL_MON,Sum(VIP_DISC_MON) As VIP_DISC_MON, Sum(BILL_DISC_MON) As BILL_DISC_MON, Sum(CREDIT_CD_MON) As CREDIT_CD_MON,Sum(TICKET_MON) As TICKET_MON," _
                 & "Sum(EXCEED_TICKET) As EXCEED_TICKET,Sum(NUMBER_MON) AS NUMBER_MON,Sum(INCOME) AS INCOME," _
                 & "Sum(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET-BILL_DISC_MON) AS ACTUAL_MON,Sum(INCOME-(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET-BILL_DISC_MON)) As BALANCE " _
                 & " From SHIFT_RPT1 Where SHIFT LIKE '" & Assigned_Date & "_%' Group By SHIFT Order By Shift"
        Main_Form.fOraCon.SELECT_SQL_Execute(fOraDs_Day_1, strSQL_1)

        grd_DayRpt1_1.DataSource = fOraDs_Day_1.Tables(0)

        ' Both grids share one DataTable, so the second grid shows the same per-shift rows, and
        ' its selection drives the transaction detail.
        grd_DayRpt1_2.DataSource = grd_DayRpt1_1.DataSource

        ' Only the grouped grid is tested, because the totals query always yields a row.
        If grd_DayRpt1_1.Rows.Count = 0 Then
            Dim fms As New fm_Message(0, "查無符合條件資料!!!", 0)
            fms.ShowDialog()
        End If
    End Sub

    Private Sub grd_DayRpt1_2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_DayRpt1_2.SelectionChanged

        Dim fOraDs As DataSet
        fOraDs = New DataSet
        Dim strSQL As String

        ' SelectionChanged also fires while the grids are being filled or are empty, so the
        ' handler stops until rows exist.
        If grd_DayRpt1_1.Rows.Count = 0 Then Exit Sub
        If grd_DayRpt1_2.Rows.Count = 0 Then Exit Sub
        ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
        If grd_DayRpt1_2.CurrentCell Is Nothing Then grd_DayRpt1_2.CurrentCell = grd_DayRpt1_2(0, 0)

        ' Quotes in the shift code are doubled before being placed in the SQL literal, and INVALID
        ' = 0 leaves out voided transactions.
        strSQL = "Select COUNTER_NO,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON,BILL_DISC_MON,SERVICE_FEE" _
                 & ",TOTAL_MON,TICKET_MON,CREDIT_CD_MON,EXCEED_TICKET,RCPT_NUMBER,LOGIN_TIME " _
                 & " From TRAN_MAS Where SHIFT = '" & Convert.ToString(grd_DayRpt1_2.CurrentRow.Cells("Rpt1_2_SHIFT_NAME").Value).Replace("'", "''") & "' And INVALID = 0 " _
                 & "Order By COUNTER_NO, SER_NO "

        Main_Form.fOraCon.SELECT_SQL_Execute(fOraDs, strSQL)

        grd_Rpt1_TranMas.DataSource = fOraDs.Tables(0)

    End Sub

    Private Sub lbl_Title_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Title.Click

    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim fOraDs As New DataSet
        Dim cryRpt As New ReportDocument

        Dim RPT_file As String = ""
        Dim Prt_Name As String = ""
        Dim tempDefPrintName As String = ""

        ' An empty string means no search has run yet, so there is no query to print.
        If pRCPT_Business_DayRpt_strSQL = "" Then
            cryRpt.Dispose()
            Exit Sub
        End If

        If Get_InstalledPrinters_Info(Prt_Name, tempDefPrintName) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" + tempDefPrintName + "」")
        Else
            Dim fms As New fm_Message(0, "查無預設印表機!!!", 0)
            fms.ShowDialog()
            cryRpt.Dispose()
            Exit Sub
        End If

        RPT_file = Rpt_Pwd & "RPT_36_010_Business_DayRPT.rpt"

        cryRpt.Load(RPT_file)

        ' The saved query runs again here, so the printout reflects the database at print time,
        ' which may differ from the grid.
        Main_Form.fOraCon.SELECT_SQL_Execute(fOraDs, pRCPT_Business_DayRpt_strSQL)
        cryRpt.SetDataSource(fOraDs.Tables(0))

        Dim tempQueryStr As New ParameterDiscreteValue
        Dim tempQueryStr_parameters As New ParameterValues
        tempQueryStr.Value = temp_QueryStr
        tempQueryStr_parameters.Add(tempQueryStr)
        ' The .rpt file must define a parameter named QueryStr, or this lookup fails.
        cryRpt.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(tempQueryStr_parameters)

        ' The arguments ask for one copy, uncollated, with start and end pages 0, which prints all
        ' pages.
        cryRpt.PrintToPrinter(1, False, 0, 0)

        cryRpt.Close()
        cryRpt.Dispose()

        fOraDs = Nothing

    End Sub
End Class
