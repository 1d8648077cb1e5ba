''' <summary>
''' Shows the month's rows from MONTH_RPT1 in a grid and prints them as a Crystal report. On load,
''' the form queries rows matching mon_nType and strTmp_DATA, binds them to the grid and sets the
''' title from the year and month. The same query is kept for printing. Permissions for program
''' "P1-15-01" decide whether the print button is shown.
''' </summary>
Public Class FM_36_015_002_MONTH_NUM1
    ' 預設 SQL指令
    Dim pRCPT_MonthRpt1_strSQL As String = ""
    ' 權限
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    Private Sub FM_36_015_002_MONTH_NUM1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim wkDs As New DataSet
        Dim strSQL As String
        ' Single quotes are doubled so the values stay inside the SQL literals. Rows come sorted
        ' by REC_DATE, then NUMBER_NO.
        strSQL = "SELECT  REC_DATE ,NUMBER_NO,TOTAL,TAX,TAXFREE,SALE_MON " & _
                 " FROM  MONTH_RPT1 " & _
                 " WHERE CRPT_TYPE='" & Replace(mon_nType, "'", "''") & "' " & _
                 " AND MONTH_TAG='" & Replace(strTmp_DATA, "'", "''") & "' " & _
                 " ORDER BY REC_DATE,NUMBER_NO "
        Main_Form.fOraCon.SELECT_SQL_Execute(wkDs, strSQL)
        ' The print handler re-runs this stored query, so the report uses the same filter as the
        ' grid.
        pRCPT_MonthRpt1_strSQL = strSQL                           ' 預設 SQL指令
        lbl_Title.Text = strTmp_YEAR & "年" & strTmp_MONTH & "月 二聯式發票月報表"
        Me.grd_MONTH_PRT1.DataSource = wkDs.Tables(0)
        '----------------------------------------- 權限
        Dim strPGM_ID As String = "P1-15-01"
        ' Get_Priv fills the flags by reference. Only the print flag is used here.
        Call [GLOBAL].Get_Priv(strPGM_ID, pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Print.Visible = pbPrint
        '=====================================
    End Sub

    Private Sub grd_MONTH_PRT1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub Panel10_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel10.Paint

    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim wkDs As New DataSet
        Dim oRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim strQry As String = ""

        Dim strSpool1 As String = ""
        Dim strSpool3 As String = ""

        ' 檢查資料存在
        If Me.grd_MONTH_PRT1.Rows.Count = 0 Then Exit Sub
        ' 檢查資料存在
        If pRCPT_MonthRpt1_strSQL = "" Then Exit Sub

        '取得印表機
        If Get_InstalledPrinters_Info(strSpool1, strSpool3) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & strSpool3 & "」")
        Else
            Dim MyMessage As New fm_Message(0, "查無預設印表機!!!", 0)
            MyMessage.ShowDialog()
            Exit Sub
        End If

        ' 報表
        strQry = Rpt_Pwd & "RPT_RCPT_MonthRpt1.rpt"
        Try
            oRpt.Load(strQry)

            ' Data is read again from the database rather than taken from the grid.
            Main_Form.fOraCon.SELECT_SQL_Execute(wkDs, pRCPT_MonthRpt1_strSQL)

            oRpt.SetDataSource(wkDs.Tables(0))

            ' One copy, not collated; page bounds 0 and 0 print all pages.
            oRpt.PrintToPrinter(1, False, 0, 0)
        Finally
            '釋放資源
            oRpt.Close()
            oRpt.Dispose()
            wkDs = Nothing
        End Try
    End Sub

    Private Sub FM_36_015_002_MONTH_NUM1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
