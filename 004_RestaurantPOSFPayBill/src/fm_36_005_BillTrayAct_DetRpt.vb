''' <summary>
''' Lists bill tray open and settle activity from the BILL_TRAY_ACT_LOG table for a chosen date and
''' hour range, shows it in a colour-coded grid, and prints it through a Crystal Reports file.
''' Search builds the query, binds the result, and saves both the SQL and a range caption in fields.
''' Print reuses those saved fields, so a Search must come first. The print privilege for "P1-16-01"
''' decides whether the Print button is shown.
''' </summary>
Public Class fm_36_005_BillTrayAct_DetRpt

    ''' <summary>
    ''' Range bounds as "yyyy/MM/dd HH:mm:ss" text, set by each Search.
    ''' </summary>
    Dim StartTime As String
    Dim EndTime As String
    ''' <summary>
    ''' SQL of the last Search; while it is empty, Print does nothing.
    ''' </summary>
    Private pRCPT_BillTrayAct_DetRpt_strSQL As String = ""
    ''' <summary>
    ''' Range caption passed to the report's QueryStr parameter.
    ''' </summary>
    Private temp_QueryStr As String = ""

    ''' <summary>
    ''' Get_Priv fills these flags by reference; only pbPrint is read in this form.
    ''' </summary>
    Private pbInsert As Boolean
    Private pbEdit As Boolean
    Private pbDelete As Boolean
    Private pbExec As Boolean
    Private pbPrint As Boolean '每個table的權限
    Private pbTrans As Boolean '暫無作用
    Private pbEmail As Boolean '暫無作用

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_36_005_BillTrayAct_DetRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        dtp_StartDate.Value = Now
        dtp_EndDate.Value = Now
        ' The first start hour and the last end hour give the widest hour range the lists offer.
        cmbx_StartHour.SelectedIndex = 0
        cmbx_EndHour.SelectedIndex = cmbx_EndHour.Items.Count - 1
        [GLOBAL].Get_Priv("P1-16-01", Me.pbInsert, Me.pbEdit, Me.pbDelete, Me.pbExec, Me.pbPrint, Me.pbTrans, Me.pbEmail)
        btn_Print.Visible = Me.pbPrint
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        Dim bill_tray_act_log_ds As New DataSet

        ' The start hour gets ":00:00" and the end hour gets ":59:59", so end hour "17" includes
        ' 17:59:59.
        StartTime = Format(dtp_StartDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_StartHour.Text) & ":00:00"
        EndTime = Format(dtp_EndDate.Value, "yyyy/MM/dd") & " " & Trim(cmbx_EndHour.Text) & ":59:59"

        Dim BillTrayAct_str_sql As String =
            "Select ACT_TYPE,TO_CHAR(LOGIN_TIME,'YYYY/MM/DD HH24:MI:SS') AS LOGIN_TIME,SER_NO,COUNTER_NO,SETTLE_ID,AR_MON,CASH_MON,CREDIT_CD_MON,TICKET_MON,CREDIT_MON,REFUND_MON, EXCEED_TICKET " & _
            "From BILL_TRAY_ACT_LOG " & _
            "Where LOGIN_TIME >= To_Date('" & StartTime & "','yyyy/mm/dd hh24:mi:ss') " & _
            " And LOGIN_TIME <= To_Date('" & EndTime & "','yyyy/mm/dd hh24:mi:ss') " & _
            " Order By LOGIN_TIME "

        Main_Form.fOraCon.SELECT_SQL_Execute(bill_tray_act_log_ds, BillTrayAct_str_sql)

        ' The grid shows the first table of the result.
        grd_BillTrayAct.DataSource = bill_tray_act_log_ds.Tables(0)

        '設置report的資料來源
        pRCPT_BillTrayAct_DetRpt_strSQL = BillTrayAct_str_sql

        'QueryStr 查詢條件的參數設置
        temp_QueryStr = "從" & StartTime & " 到 " & EndTime

        ' The grid is bound before this check, so an empty result clears it. The saved SQL stays,
        ' but Print stops on zero rows.
        If Me.grd_BillTrayAct.Rows.Count = 0 Then '查無資料
            Dim fMessage As New fm_Message(0, "查無符合條件資料!!!", 0)
            fMessage.ShowDialog()
            Exit Sub
        End If
    End Sub

    Private Sub grd_BillTrayAct_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_BillTrayAct.CellFormatting
        ' An ACT_TYPE of 1 shows as 開啟; any other value shows as 結帳.
        If e.ColumnIndex = BillTrayAct_ACT_TYPE.Index Then
            If e.Value = 1 Then
                e.Value = "開啟"
            Else
                e.Value = "結帳"
            End If
        End If
    End Sub

    Private Sub grd_BillTrayAct_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles grd_BillTrayAct.RowPostPaint
        '改變row背景色
        If e.RowIndex < 0 Then Exit Sub

        Dim cell As DataGridViewCell

        ' The raw cell value is read here, not the text from CellFormatting. A value of 0 gets
        ' white; any other value gets light green.
        If grd_BillTrayAct.Rows(e.RowIndex).Cells("BillTrayAct_ACT_TYPE").Value = 0 Then '代表結帳
            For Each cell In Me.grd_BillTrayAct.Rows(e.RowIndex).Cells
                cell.Style.BackColor = Color.White
            Next
        Else
            For Each cell In Me.grd_BillTrayAct.Rows(e.RowIndex).Cells
                cell.Style.BackColor = Color.LightGreen
            Next
        End If
    End Sub

    Private Sub fm_36_005_BillTrayAct_DetRpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The form is disposed when it closes, so each use needs a new instance.
        Me.Dispose()
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim bill_tray_act_log_ds As New DataSet
        Dim myreport As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        Dim ReportFile As String = ""
        Dim PrinterName As String = ""
        Dim PrinterSelectedName As String = ""

        ' Both guards need a successful Search with rows.
        If Me.grd_BillTrayAct.Rows.Count = 0 Then
            Exit Sub
        End If

        If pRCPT_BillTrayAct_DetRpt_strSQL = "" Then
            Exit Sub
        End If

        ' Without a default printer, a message is shown and nothing prints.
        If [GLOBAL].Get_InstalledPrinters_Info(PrinterName, PrinterSelectedName) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & PrinterSelectedName & "」")
        Else
            Dim fMessage As New fm_Message(0, "查無預設印表機!!!", 0)
            fMessage.ShowDialog()
            Exit Sub
        End If

        ReportFile = [GLOBAL].Rpt_Pwd & "RPT_36_005_BillTrayAct_DetRpt.rpt"
        myreport.Load(ReportFile)

        ' The saved query runs again, so the printout reflects the table's current rows and not a
        ' copy of the grid.
        Main_Form.fOraCon.SELECT_SQL_Execute(bill_tray_act_log_ds, pRCPT_BillTrayAct_DetRpt_strSQL)
        myreport.SetDataSource(bill_tray_act_log_ds.Tables(0))

        Dim Str_value As New CrystalDecisions.Shared.ParameterDiscreteValue
        Str_value.Value = temp_QueryStr

        Dim Str_para As New CrystalDecisions.Shared.ParameterValues
        Str_para.Add(Str_value)

        ' The report must define a parameter field named QueryStr.
        myreport.DataDefinition.ParameterFields.Item("QueryStr").ApplyCurrentValues(Str_para)

        ' This prints one uncollated copy, and page range 0 to 0 prints all pages.
        myreport.PrintToPrinter(1, False, 0, 0)
        myreport.Close()
        myreport.Dispose()

        bill_tray_act_log_ds = Nothing
    End Sub


End Class
