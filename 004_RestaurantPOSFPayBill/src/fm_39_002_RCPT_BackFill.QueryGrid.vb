Imports System.Data
Imports System.Data.OleDb
Imports CrystalDecisions.Shared

Partial Public Class fm_39_002_RCPT_BackFill
    Inherits System.Windows.Forms.Form

#Region "POS Form Standard"

    '離開
    Private Sub fm_39_002_RCPT_BackFill_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    '載入
    Private Sub fm_39_002_RCPT_BackFill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clears any time filter left from an earlier open, because gQueryStr is shared and
        ' appended to every Refresh_Grid query.
        gQueryStr = ""

        Dim vNum As Integer = CInt(Val(Assign_Counter_No))
        ' Val then Format pads the counter to two digits, so "3" shows as 03.
        lblCounterNo.Text = strTmp_YEAR & "年" & strTmp_MONTH & "月  收銀機 - " & Format(vNum, "00")

        Call Get_Priv("P1-08-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        ' The four buttons that write to TRAN_MAS show only when pbEdit comes back True from the
        ' P1-08-01 privilege lookup.
        btn_Recover.Visible = pbEdit
        btnVoid.Visible = pbEdit
        btnNOVoid.Visible = pbEdit
        UPDATE_NUM.Visible = pbEdit

    End Sub

    '檢視
    Private Sub btn_Qry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Qry.Click
        gQueryStr = ""
        gQueryStrToShow = ""
        My.Forms.fm_39_002_01_RCPT_TimeSearch.TopLevel = False
        My.Forms.fm_39_002_01_RCPT_TimeSearch.Parent = My.Forms.Main_Form
        My.Forms.fm_39_002_01_RCPT_TimeSearch.WindowState = FormWindowState.Maximized
        My.Forms.fm_39_002_01_RCPT_TimeSearch.Dock = DockStyle.Fill
        My.Forms.fm_39_002_01_RCPT_TimeSearch.Show()
        My.Forms.fm_39_002_01_RCPT_TimeSearch.BringToFront()

        ' Show does not wait, so gQueryStr is still empty here and this exits. The grid is
        ' refreshed later by the time picker's OK button.
        If gQueryStr = "" Then
            Exit Sub
        End If

        Call Refresh_Grid()

    End Sub

    '更新檢視Grid
    Public Sub Refresh_Grid()

        Dim qstr As String

        qstr = "select MACHINE_NO,END_TIME,RCPT_NUMBER,LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,COUNTER_NO,SHIFT_TIME,SHIFT,STN_NO,CUR_ORDER_TIMES,VIP_NO,DISC_CLASS,VIP_DISC_MON" _
             & ",PAYMENT_TYPE,CREDIT_CD_MON,CREDIT_CARD,CREDIT_MON" _
             & ",COMPANY_ID,TICKET_MON,MON1,TOTAL_DISC_MON" _
             & ",TOTAL_DIF_MON,TOTAL_TAX_MON,TOTAL_TAX_FREE,SERVICE_FEE,TOTAL_MON,EXCEED_TICKET" _
             & ",RCPT_ID,CUSTOMER_MNT,PRINT_RCPT,RCPT_SER_NO,FINISHED,TAKEOUT_DEF.DESCPT,DELIVER_ADDR,DELIVER_PHONE,CUSTOMER,REQ_TIME,REMARKS,INVALID" _
             & " from TRAN_MAS, TAKEOUT_DEF" _
             & " where 1=1 and TRAN_MAS.TAKEOUT = TAKEOUT_DEF.TAKEOUT "
        ' gQueryStr is either empty or starts with AND, which the 1=1 before it allows.
        qstr = qstr & gQueryStr

        ' Receipt type and counter are joined without quotes, so both must hold numeric text.
        qstr = qstr & " AND PRINT_RCPT = " & Assign_PRT_RCPT & " AND COUNTER_NO = " & Assign_Counter_No
        qstr = qstr & " AND FINISHED = 1 "

        ' The number range applies only when both ends are set. Quotes are doubled, and the
        ' comparison is by text.
        If gRcptNumber_Rng1 <> "" And gRcptNumber_Rng2 <> "" Then
            qstr = qstr & " AND RCPT_NUMBER >= '" & Replace(gRcptNumber_Rng1, "'", "''") & "' AND RCPT_NUMBER <= '" & Replace(gRcptNumber_Rng2, "'", "''") & "'"
        End If

        qstr = qstr & " order by END_TIME"

        ' grst is shared with btnCmdEty and BTN_ALL, which replace it with their own results.
        My.Forms.Main_Form.fOraCon.SELECT_SQL_Execute(grst, qstr)

        grd_TranMas1.DataSource = grst.Tables(0)
        ' Both grids share one table, so a row index means the same record in each. The scroll
        ' handlers and the reselection below depend on this.
        grd_TranMas2.DataSource = grd_TranMas1.DataSource
        lblRecCnt.Text = "共 " & CStr(grst.Tables(0).Rows.Count) & " 筆"

        gpb_MtrDef.Text = gQueryStrToShow

        ' Sel_SerNo is set by the void and change-number actions. When it is empty, no row is
        ' selected again.
        If Sel_SerNo <> "" Then
            Dim dr() As DataRow

            dr = grst.Tables(0).Select("SER_NO = '" & Replace(Sel_SerNo, "'", "''") & "'")

            If dr.Length > 0 Then
                grd_TranMas2.ClearSelection()
                ' After a refresh the row with Sel_SerNo is selected again. Column 4 is SER_NO in
                ' the SELECT order above.
                grd_TranMas2.Rows(grst.Tables(0).Rows.IndexOf(dr(0))).Selected = True
                grd_TranMas2.CurrentCell = grd_TranMas2.Item(4, grst.Tables(0).Rows.IndexOf(dr(0)))
            End If
        End If

    End Sub

    '結束
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub grd_TranMas2_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_TranMas2.CellFormatting
    End Sub

    Private Sub grd_TranMas1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles grd_TranMas1.Scroll
        ' An empty grid has no row to scroll to, so syncing is skipped.
        If grd_TranMas1.Rows.Count <> 0 Then
            grd_TranMas2.FirstDisplayedScrollingRowIndex = grd_TranMas1.FirstDisplayedScrollingRowIndex
        End If
    End Sub

    Private Sub grd_TranMas2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles grd_TranMas2.Scroll
        If grd_TranMas1.Rows.Count <> 0 Then
            grd_TranMas1.FirstDisplayedScrollingRowIndex = grd_TranMas2.FirstDisplayedScrollingRowIndex
        End If
    End Sub

    Private Sub grd_TranMas1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles grd_TranMas1.RowPostPaint
        Dim row_num As Integer = 0
        ' Mono's Columns.GetColumnsWidth always gives 0 (the grid would shrink away), so the shown columns are added up here.
        Dim cols_width As Integer = 0
        ' Only the columns currently displayed count, so the grid is sized to what is shown.
        For Each col As DataGridViewColumn In grd_TranMas1.Columns
            If col.Displayed Then cols_width += col.Width
        Next

        ' When the rows need more height than the grid has, 10 pixels are added to the width.
        If grd_TranMas1.Rows.Count * grd_TranMas1.Rows.GetRowsHeight(DataGridViewElementStates.Displayed) > grd_TranMas1.Height Then
            grd_TranMas1.Width = cols_width + 10
        Else
            grd_TranMas1.Width = cols_width
        End If
    End Sub

#End Region

End Class
