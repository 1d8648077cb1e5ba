' Shows the per-sale-type shift report for the shift in Assigned_Shift, with drill-down from
' summary rows to that shift's transactions and then to their item lines. Loading runs the
' SHIFT_RPT3 summary query and keeps it so printing re-runs the same SQL into a Crystal Reports
' document. Selecting a summary row fills the transaction grid by its TAKEOUT value, and selecting
' a transaction fills the detail grid, whose code columns are turned into descriptions while cells
' format. Rebuilding deletes and recreates the shift's SHIFT_RPT3 rows in one transaction and then
' reloads the form.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class fm_36_004_ShiftRpt3

    ''' <summary>
    ''' Summary SQL from the last Refresh_ShiftRpt_Data run; btn_Print_Click executes it again, so
    ''' the printout follows the latest reload.
    ''' </summary>
    Dim rpt_sqlstr As String
    ''' <summary>
    ''' Value given to the report's QueryStr parameter when printing.
    ''' </summary>
    Dim temp_QueryStr As String = ""


    ''' <summary>
    ''' Must be set before the form is shown, because Load and every query here filter on it; single
    ''' quotes are doubled wherever it enters SQL.
    ''' </summary>
    Public Assigned_Shift As String
    ''' <summary>
    ''' Filled during refresh from the shift's earliest and latest TRAN_MAS LOGIN_TIME, formatted to
    ''' the second.
    ''' </summary>
    Dim St_Time As String
    Dim Ed_Time As String
    ''權限設定變數
    Dim pbInsert As Boolean         ''新增
    Dim pbEdit As Boolean           ''修改
    Dim pbDelete As Boolean         ''刪除
    Dim pbExec As Boolean           ''執行
    Dim pbPrint As Boolean          ''列印
    Dim pbTrans As Boolean          ''交易
    Dim pbEmail As Boolean          ''寄送EMAIL


    Private Sub fm_36_004_ShiftRpt3_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_36_004_ShiftRpt3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data is loaded first; then the flags read under privilege code P1-15-01 decide whether
        ' the rebuild and print buttons show.
        Call Refresh_ShiftRpt_Data()
        Get_Priv("P1-15-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Remake.Visible = pbEdit
        btn_Print.Visible = pbPrint
    End Sub


    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub


    Private Sub grd_Rpt3_TranDet_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles grd_Rpt3_TranDet.RowPostPaint
        If e.RowIndex < 0 Then Exit Sub
        ' A nonzero S_ITEM changes the grid-wide default back color, while the other two branches
        ' color every cell of the row itself: light green when FLAVOR_ITEM is 0, white otherwise.
        If grd_Rpt3_TranDet.Rows(e.RowIndex).Cells("Rpt3_TranDet_S_ITEM").Value <> 0 Then
            grd_Rpt3_TranDet.DefaultCellStyle.BackColor = SystemColors.InactiveCaptionText
        ElseIf grd_Rpt3_TranDet.Rows(e.RowIndex).Cells("Rpt3_TranDet_FLAVOR_ITEM").Value = 0 Then
            For Each cell As DataGridViewCell In grd_Rpt3_TranDet.Rows(e.RowIndex).Cells
                cell.Style.BackColor = Color.LightGreen
            Next
        Else
            For Each cell As DataGridViewCell In grd_Rpt3_TranDet.Rows(e.RowIndex).Cells
                cell.Style.BackColor = Color.White
            Next
        End If
    End Sub

    Private Sub grd_Rpt3_TranDet_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_Rpt3_TranDet.CellFormatting
        Dim sqlstr As String
        Dim temp_ds As New DataSet
        ' Indices 8, 12 and 13 are grid column positions, so moving grid columns changes which
        ' cells get translated; each formatting pass runs one lookup query per translated cell.
        If e.ColumnIndex = 8 Then                   ''FLAVOR_ID釋義
            ' A blank flavor code is left as it is and runs no query.
            If Trim(e.Value.ToString()) <> "" Then
                sqlstr = "Select DESCPT From FLAVOR_ID_DEF Where FLAVOR_ID = '" & Replace(Convert.ToString(e.Value), "'", "''") & "'"
                Main_Form.fOraCon.SELECT_SQL_Execute(temp_ds, sqlstr)
                ' A code with no row in FLAVOR_ID_DEF shows blank.
                If temp_ds.Tables(0).Rows.Count > 0 AndAlso IsDBNull(temp_ds.Tables(0).Rows(0)("DESCPT")) = False Then
                    e.Value = temp_ds.Tables(0).Rows(0)("DESCPT")
                Else
                    e.Value = ""
                End If
                ' Rows are cleared so the next lookup in the same event does not find this result
                ' first in Tables(0).
                temp_ds.Clear()
            End If
        End If
        If e.ColumnIndex = 12 Then        ''TRAN_CLASS釋義
            ' Unlike the flavor column, an empty class code is still looked up, and with no
            ' matching row it shows blank.
            sqlstr = "Select DESCPT From TRAN_CLASS_DEF Where TRAN_CLASS = '" & Replace(Convert.ToString(e.Value), "'", "''") & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(temp_ds, sqlstr)
            If temp_ds.Tables(0).Rows.Count > 0 AndAlso IsDBNull(temp_ds.Tables(0).Rows(0)("DESCPT")) = False Then
                e.Value = temp_ds.Tables(0).Rows(0)("DESCPT")
            Else
                e.Value = ""
            End If
            temp_ds.Clear()
        End If

        If e.ColumnIndex = 13 Then        ''COMBO_FLAG釋義
            ' Only a value of 1 shows 是; 0 and every other value show 否.
            If e.Value = 1 Then
                e.Value = "是"
            Else
                e.Value = "否"
            End If
        End If
    End Sub

    Private Sub grd_ShiftRpt3_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_ShiftRpt3.SelectionChanged
        Dim sqlstr As String
        Dim temp_ds As New DataSet
        If grd_ShiftRpt3.Rows.Count = 0 Then
            Exit Sub
        End If
        If IsDBNull(grd_ShiftRpt3.CurrentRow) = False Then
            ' TAKEOUT is passed through Int and added to the SQL as a number. For example, a
            ' summary row with TAKEOUT 2 lists that shift's valid, finished TRAN_MAS rows with
            ' TAKEOUT = 2, ordered by SER_NO.
            sqlstr = "Select LOGIN_TIME,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON,SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER, BILL_DISC_MON  From TRAN_MAS Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' " & " And TAKEOUT = " & Int(grd_ShiftRpt3.CurrentRow.Cells("Rpt3_TAKEOUT").Value) & " " & " And INVALID = 0 And FINISHED = 1 Order By SER_NO "
            Main_Form.fOraCon.SELECT_SQL_Execute(temp_ds, sqlstr)
            grd_Rpt3_TranMas.DataSource = temp_ds.Tables(0)
        End If
    End Sub
    Private Sub Refresh_ShiftRpt_Data()
        Dim sqlstr As String
        Dim temp_ds As New DataSet

        Dim Sale_Class_ds As DataSet
        Dim TakeOut_ds As DataSet
        Dim ShiftRpt0_ds As New DataSet
        Dim ShiftRpt1_ds As New DataSet
        Dim ShiftRpt2_ds As New DataSet
        Dim ShiftRpt3_ds As New DataSet
        Sale_Class_ds = New DataSet
        TakeOut_ds = New DataSet
        '==================================
        ''取開班時間與關班時間
        sqlstr = "Select Max(LOGIN_TIME) As End_Time, Min(LOGIN_TIME) As Start_Time From TRAN_MAS " & _
                 " Where Shift = '" & Replace(Assigned_Shift, "'", "''") & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(temp_ds, sqlstr)
        ' Min and Max over the shift's transactions give its opening and closing times.
        St_Time = Format(temp_ds.Tables(0).Rows(0)("Start_Time"), "yyyy/MM/dd HH:mm:ss")
        Ed_Time = Format(temp_ds.Tables(0).Rows(0)("End_Time"), "yyyy/MM/dd HH:mm:ss")
        temp_ds.Clear()
        lbl_Title.Text = "班別：" & Assigned_Shift & " - 各銷售別統計班報表"
        '-------------------------------
        sqlstr = "Select TAKEOUT,TAKEOUT_DESC,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,SERVICE_FEE,TOTAL_MON,VIP_DISC_MON,TICKET_MON,CREDIT_CD_MON,EXCEED_TICKET, BILL_DISC_MON From SHIFT_RPT3 Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' Order By TAKEOUT "
        ' Rows are ordered by TAKEOUT, and the grid binds straight to the result table.
        Main_Form.fOraCon.SELECT_SQL_Execute(ShiftRpt3_ds, sqlstr)
        grd_ShiftRpt3.DataSource = ShiftRpt3_ds.Tables(0)
        rpt_sqlstr = sqlstr
        temp_QueryStr = "班別:" & Assigned_Shift
    End Sub

    Private Sub btn_Remake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Remake.Click
        ''重建班報表及系統變數
        Dim DbTrans As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Dim sqlstr As String
        Try
            ' The delete and Create_ShiftRpt3_Data share DbTrans, so a failure in either rolls
            ' both back and leaves the old report rows in place.
            sqlstr = "Delete From SHIFT_RPT3 Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "'"
            Main_Form.fOraCon.DELETE_SQL_TExecute(sqlstr, DbTrans)
            Create_ShiftRpt3_Data(Assigned_Shift, DbTrans)
            DbTrans.Commit()
            ' The reload runs only after commit, so the grid shows the rebuilt rows.
            Call Refresh_ShiftRpt_Data()
            Dim fm As New fm_Message(0, "班別：" & Assigned_Shift & "，各銷售別統計班報表，重建完成!!!", 0)
            fm.ShowDialog()

        Catch ex As Exception
            ' After Commit or Rollback the transaction's Connection is Nothing, so an error thrown
            ' by the reload or the message after commit skips the rollback.
            If DbTrans.Connection IsNot Nothing Then DbTrans.Rollback()
            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try

    End Sub

    Private Sub grd_Rpt3_TranMas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_Rpt3_TranMas.SelectionChanged
        Dim sqlstr As String
        Dim temp_ds As New DataSet
        If grd_Rpt3_TranMas.Rows.Count = 0 Then
            Exit Sub
        End If
        If IsDBNull(grd_Rpt3_TranMas.CurrentRow) = False Then
            ' The header row is matched by LOGIN_TIME, formatted to the second on both the .NET
            ' and Oracle sides, and by trimmed SER_NO; S_ITEM = 0 keeps only main item lines.
            sqlstr = "Select LOGIN_TIME,SER_NO,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,PRICE,AMOUNT,FLAVOR_ITEM,FLAVOR_ID,DISC_MON,DIF_MON,TOTAL_MON,TRAN_CLASS,COMBO_FLAG " & _
                     " From TRAN_DET Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' " & _
                     " And LOGIN_TIME = To_Date('" & Format(grd_Rpt3_TranMas.CurrentRow.Cells("Rtp3_TranMas_LOGIN_TIME").Value, "yyyy/MM/dd HH:mm:ss") & "','yyyy/mm/dd hh24:mi:ss')" & _
                     " And SER_NO = '" & Replace(Trim(grd_Rpt3_TranMas.CurrentRow.Cells("Rpt3_TranMas_SER_NO").Value), "'", "''") & "' " & _
                     " And S_ITEM = 0 And INVALID = 0 Order By M_TABLE_NO, S_TABLE_NO, M_ITEM "
            Main_Form.fOraCon.SELECT_SQL_Execute(temp_ds, sqlstr)
            grd_Rpt3_TranDet.DataSource = temp_ds.Tables(0)
        End If
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim rpt_path As String = ""
        Dim Crtemp_ds As New DataSet
        Dim crReportDocument As New ReportDocument
        Dim pvalues As ParameterValues
        Dim dpvalue As ParameterDiscreteValue
        Dim Read_PrinterPT As String = ""
        Dim ps_Nm As String = ""
        ' With an empty summary grid nothing is printed and no printer check is made.
        If grd_ShiftRpt3.Rows.Count <= 0 Then
            Exit Sub
        End If
        ' A missing default printer stops printing before the report file is loaded.
        If Get_InstalledPrinters_Info(Read_PrinterPT, ps_Nm) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & ps_Nm & "」")
        Else
            Dim tmpMEG As New fm_Message(0, "查無預設印表機!!!", 0)
            tmpMEG.ShowDialog()
            Exit Sub
        End If
        rpt_path = Rpt_Pwd & "RPT_36_004_ShiftRpt3_RPT.rpt"
        crReportDocument.Load(rpt_path)
        ' The stored summary query runs again here, so the printout reflects current database
        ' rows, not the grid's cached copy.
        Main_Form.fOraCon.SELECT_SQL_Execute(Crtemp_ds, rpt_sqlstr)
        ''---傳入統計表使用---
        crReportDocument.SetDataSource(Crtemp_ds.Tables(0))
        dpvalue = New ParameterDiscreteValue
        dpvalue.Value = temp_QueryStr
        pvalues = New ParameterValues
        pvalues.Add(dpvalue)
        crReportDocument.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(pvalues)
        ' Prints one uncollated copy; 0 for both page bounds means all pages.
        crReportDocument.PrintToPrinter(1, False, 0, 0)
        crReportDocument.Close()
        crReportDocument.Dispose()
        Crtemp_ds = Nothing
    End Sub
End Class
