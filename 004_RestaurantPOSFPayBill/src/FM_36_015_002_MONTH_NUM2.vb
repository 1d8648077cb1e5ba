''' <summary>
''' Shows one month's rows from MONTH_RPT2 in a grid, filtered by report type and month tag, and can
''' send the same data to a Crystal Reports printout. Loading the form builds and runs the query,
''' keeps its SQL text in a field, sets the title and shows the print button only when the print
''' privilege allows it. Printing reruns the stored SQL rather than reading the grid, so Load must
''' run before printing.
''' </summary>
Public Class FM_36_015_002_MONTH_NUM2

    ''' <summary>
    ''' Holds the query built at load so the print handler can rerun it; it stays empty until Load
    ''' has run.
    ''' </summary>
    Dim pRCPT_MonthRpt2_strSQL As String = ""
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    Private Sub FM_36_015_002_MONTH_NUM2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dtTmp1 As New DataSet
        Dim SQL As String

        '發票月報表報表
        SQL = "SELECT  REC_DATE,TOTAL,TAX,TAXFREE,SALE_MON  " & _
                    " FROM  MONTH_RPT2  " & _
                     " WHERE CRPT_TYPE='" & Replace(mon_nType, "'", "''") & "'  AND MONTH_TAG='" & Replace(strTmp_DATA, "'", "''") & "'  " & _
                   " ORDER BY REC_DATE "

        ' Single quotes in the filter values are doubled above so they stay inside the SQL string
        ' literals; rows come back sorted by date.
        Main_Form.fOraCon.SELECT_SQL_Execute(dtTmp1, SQL)
        pRCPT_MonthRpt2_strSQL = SQL

        lbl_Title.Text = strTmp_YEAR & "年" & strTmp_MONTH & "月 二聯式發票銷貨統計表"

        grd_MONTH_PRT1.DataSource = dtTmp1.Tables(0)

        ' The print button's visibility follows only the print flag returned for this privilege
        ' code.
        Get_Priv("P1-15-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Print.Visible = pbPrint
    End Sub

    Private Sub grd_MONTH_PRT1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
    End Sub
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub Panel10_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel10.Paint

    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim ReportName As String
        Dim rpt As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim sPrinterName As String
        Dim tmpSub As String
        Dim dtTmp As New DataSet

        rpt = New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
        ReportName = ""
        sPrinterName = ""
        tmpSub = ""

        ' Nothing is printed when the grid is empty or no query was stored.
        If grd_MONTH_PRT1.Rows.Count = 0 Then
            Exit Sub
        End If

        If pRCPT_MonthRpt2_strSQL = "" Then
            Exit Sub
        End If

        '帳單報表正複印表機
        If [GLOBAL].Get_InstalledPrinters_Info(sPrinterName, tmpSub) = False Then
            ' Without a default printer the user is told and nothing prints; otherwise the printer
            ' name is shown first.
            Dim msgForm As New fm_Message(0, "查無預設印表機!!!", 0)
            msgForm.ShowDialog()
            Exit Sub
        Else
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & tmpSub & "」")
        End If

        ' The report file path is the report folder path plus a fixed file name.
        ReportName = [GLOBAL].Rpt_Pwd & "RPT_RCPT_MonthRpt2.rpt"
        rpt.Load(ReportName)

        Main_Form.fOraCon.SELECT_SQL_Execute(dtTmp, pRCPT_MonthRpt2_strSQL)
        rpt.SetDataSource(dtTmp.Tables(0))
        ' Prints one copy, uncollated, with start and end page 0 meaning all pages.
        rpt.PrintToPrinter(1, False, 0, 0)

        dtTmp = Nothing

        Finally
            ' This also runs on the early Exit Sub paths, so the report document is closed and
            ' disposed on every exit.
            rpt.Close()
            rpt.Dispose()
        End Try
    End Sub

    Private Sub FM_36_015_002_MONTH_NUM2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Disposes the form once it is closed so its controls and grid data are released.
        Me.Dispose()
    End Sub
End Class
