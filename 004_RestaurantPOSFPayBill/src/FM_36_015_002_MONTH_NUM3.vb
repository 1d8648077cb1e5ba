''' <summary>
''' Form that loads one month's two-part invoice detail rows from MONTH_RPT3 into a grid and can
''' print them through a Crystal Reports file. Load builds the query from mon_nType and strTmp_DATA,
''' runs it, and keeps the SQL text in pRCPT_MonthRpt3_strSQL. The print handler reruns that stored
''' SQL instead of reading the grid, so it relies on Load having run first. The print button's
''' visibility follows the print privilege read during Load.
''' </summary>
Public Class FM_36_015_002_MONTH_NUM3

    Dim pbInsert As Boolean             ' 新增權限
    Dim pbEdit As Boolean               ' 修改權限
    Dim pbDelete As Boolean             ' 刪除權限
    Dim pbExec As Boolean               ' 執行權限
    Dim pbPrint As Boolean              ' 列印權限
    Dim pbTrans As Boolean              ' 轉換權限
    Dim pbEmail As Boolean              ' 傳送Email權限
    ''' <summary>
    ''' Stays empty until Load stores its query; printing exits while it is empty.
    ''' </summary>
    Dim pRCPT_MonthRpt3_strSQL As String = ""

    Private Sub FM_36_015_002_MONTH_NUM3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New DataSet
        Dim strSQL As String
        ' Single quotes are doubled so filter values stay inside their SQL literals; REC_DATE is
        ' reduced to the day of the month.
        strSQL = "SELECT TO_CHAR(REC_DATE,'dd')  REC_DATE ,NUMBER_NO,TOTAL,TAX,TAXFREE,VOID_LST,SALE_MON  FROM  MONTH_RPT3 " & _
                 " WHERE CRPT_TYPE='" & Replace(mon_nType, "'", "''") & "' " & _
                 " AND MONTH_TAG='" & Replace(strTmp_DATA, "'", "''") & "' " & _
                 " ORDER BY REC_DATE,NUMBER_NO "
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, strSQL)
        pRCPT_MonthRpt3_strSQL = strSQL

        lbl_Title.Text = strTmp_YEAR & "年" & strTmp_MONTH & "月 " & "二聯式發票明細表"
        grd_MONTH_PRT3.DataSource = ds.Tables(0)

        ' 取得這支程式的使用權限
        Call [GLOBAL].Get_Priv("P1-15-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)

        ' 依權限設定功能按鈕是否可以使用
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
        Dim ds As New DataSet
        Dim CrRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim strRptFileName As String = ""
        Dim strPrinterName As String = ""
        Dim strComputerName As String = ""

        Try
        ' An empty grid or missing query ends the handler without printing, though the Finally
        ' block still closes the report.
        If grd_MONTH_PRT3.Rows.Count = 0 Then
            Exit Sub
        End If
        If pRCPT_MonthRpt3_strSQL = "" Then
            Exit Sub
        End If

        ' 指定印表機來源名稱
        If Get_InstalledPrinters_Info(strComputerName, strPrinterName) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & strPrinterName & "」")
        Else
            Dim aa As New fm_Message(0, "查無預設印表機!!!", 0)
            aa.ShowDialog()
            Exit Sub
        End If

        strRptFileName = Rpt_Pwd & "RPT_RCPT_MonthRpt3.rpt"
        CrRpt.Load(strRptFileName)
        ' The query runs again here, so the printout reflects the database at print time and can
        ' differ from the grid.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, pRCPT_MonthRpt3_strSQL)
        CrRpt.SetDataSource(ds.Tables(0))
        ' Prints one uncollated copy; start and end pages of 0 mean all pages.
        CrRpt.PrintToPrinter(1, False, 0, 0)
        ds = Nothing
        Finally
            CrRpt.Close()
            CrRpt.Dispose()
        End Try

    End Sub

    Private Sub FM_36_015_002_MONTH_NUM3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
