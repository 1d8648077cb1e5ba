' Handles the receipt back-fill screen's actions on finished TRAN_MAS transactions: listing them,
' voiding and un-voiding a record, checking receipt numbers for gaps and repeats, and writing a
' run of receipt numbers back into rows. The listing handlers load a query into the shared grst
' data set and bind both grids to its first table, so the two grids show the same rows. Each write
' opens a transaction on Main_Form's shared connection and runs ExecuteTranMasUpdate with
' positional values. It then commits, or rolls back on an exception, and calls Refresh_Grid.
' Several buttons only clear or set shared values and show another form embedded in Main_Form.
' FillBack_RcptNumber does nothing until both gFillBack_RcptNumber and gFillBack_Num are
' non-empty.
Imports System.Data.OleDb
Partial Public Class fm_39_002_RCPT_BackFill
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks the selected grd_TranMas1 record void (INVALID = 1) after a chain of guards, each of
    ''' which shows a message and stops. The guards are: no rows, no selection, already void, a
    ''' confirm when the record is not from the current month, and a final confirm.
    ''' </summary>
    Private Sub btnVoid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoid.Click
        Dim SS As String

        If grd_TranMas1.Rows.Count < 1 Then
            Dim fm_Message As New fm_Message(0, "目前尚無資料可供作廢!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        If grd_TranMas1.CurrentCell.RowIndex < 0 Then
            '沒刷到任何資料
            Dim fm_Message As New fm_Message(0, "請先點選要作廢的發票紀錄!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        If grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("INVALID").Value = 1 Then
            '這筆資料已經作廢過了
            Dim fm_Message As New fm_Message(0, "此筆發票紀錄已經是作廢狀態!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        ' Only the month number is compared, so when it is now March, an END_TIME in March of any
        ' year counts as the current month.
        If DatePart("m", grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("END_TIME").Value) <> DatePart("m", Now) Then
            '要作廢的資料，表示登入時間不是本月
            Dim fm_Message As New fm_Message(1, "您要作廢的發票開立時間不屬於本月份，確定要作廢?", 1)
            Dim msg_open As Boolean = False
            If fm_Message.ShowDialog() = DialogResult.OK Then : msg_open = True : Else : msg_open = False : End If
            If msg_open = False Then Exit Sub
        End If

        Dim fm_Message1 As New fm_Message(1, "確定作廢該筆發票紀錄?", 1)
        Dim fmessage_open As Boolean = False
        If fm_Message1.ShowDialog() = DialogResult.OK Then : fmessage_open = True : Else : fmessage_open = False : End If
        If fmessage_open = False Then Exit Sub

        '20070420 add
        Sel_SerNo = grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("SER_NO").Value
        ' The transaction is handed to ExecuteTranMasUpdate so its command runs inside it. A
        ' command on a connection with a pending local transaction has to carry that transaction.
        Dim OleDbT As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            ' The record is keyed by LOGIN_TIME plus SER_NO. LOGIN_TIME is formatted as text
            ' matching the to_date mask, e.g. '2007/04/20 13:05:09', and the values bind in the
            ' order of the ? marks.
            SS = "UPDATE TRAN_MAS SET INVALID = 1 WHERE  LOGIN_TIME = to_date(?,'yyyy/MM/dd hh24:mi:ss') " & _
                               " AND SER_NO = ?"
            ExecuteTranMasUpdate(SS, OleDbT, _
                          Format(grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("LOGIN_TIME").Value, "yyyy/MM/dd HH:mm:ss"), _
                          grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("SER_NO").Value)

            OleDbT.Commit()

            Dim fm_Message As New fm_Message(0, "作廢發票紀錄成功!!!", 0)
            fm_Message.ShowDialog()

        Catch myException As Exception
            ' Rollback discards the update. Refresh_Grid below runs on both the success and the
            ' failure path.
            OleDbT.Rollback()
            Dim fm_Message As New fm_Message(2, "請連絡系統人員" + myException.Message, 0)
            fm_Message.ShowDialog()
        End Try

        Refresh_Grid()
        ' After the refresh, the first cell of grd_TranMas2 is unselected; this line needs
        ' grd_TranMas2 to have at least one row.
        grd_TranMas2.Rows(0).Cells(0).Selected = False
    End Sub

    ''' <summary>
    ''' Reverses a void (INVALID = 0). The empty and selection guards look at grd_TranMas2, while
    ''' the INVALID check, the month check and the update key are all read from grd_TranMas1's
    ''' current row.
    ''' </summary>
    Private Sub btnNOVoid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNOVoid.Click
        Dim SS As String
        If grd_TranMas2.Rows.Count < 1 Then
            Dim fm_Message As New fm_Message(0, "目前尚無資料可供取消作廢!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        If grd_TranMas2.CurrentCell.RowIndex < 0 Then
            '沒刷到任何資料
            Dim fm_Message As New fm_Message(0, "請先點選要取消作廢的發票紀錄!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        If grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("INVALID").Value = 0 Then
            '這筆資料尚未作廢
            Dim fm_Message As New fm_Message(0, "此筆發票紀錄已經是沒作廢狀態!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        If DatePart("m", grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("END_TIME").Value) <> DatePart("m", Now) Then
            '要作廢的資料，表示登入時間不是本月
            Dim fm_Message As New fm_Message(1, "您要作廢的發票開立時間不屬於本月份，確定要作廢?", 1)
            Dim msg_open As Boolean = False
            If fm_Message.ShowDialog() = DialogResult.OK Then : msg_open = True : Else : msg_open = False : End If
            If msg_open = False Then Exit Sub
        End If

        Dim fm_Message1 As New fm_Message(1, "確定取消作廢該筆發票紀錄?", 1)
        Dim fmessage_open As Boolean = False
        If fm_Message1.ShowDialog() = DialogResult.OK Then : fmessage_open = True : Else : fmessage_open = False : End If
        If fmessage_open = False Then Exit Sub

        '20070420 add
        Sel_SerNo = grd_TranMas2.CurrentCell.RowIndex

        Dim OleDbT As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            '2018/2/23

            SS = "UPDATE TRAN_MAS SET INVALID = 0 WHERE  LOGIN_TIME = to_date(?,'yyyy/MM/dd hh24:mi:ss') " & _
                 " AND SER_NO = ?"

            ExecuteTranMasUpdate(SS, OleDbT, _
                 Format(grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("LOGIN_TIME").Value, "yyyy/MM/dd HH:mm:ss"), _
                 grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("SER_NO").Value)

            OleDbT.Commit()


            Dim fm_Message As New fm_Message(0, "取消作廢發票紀錄成功!!!", 0)
            fm_Message.ShowDialog()

        Catch myException As Exception
            OleDbT.Rollback()
            Dim fm_Message As New fm_Message(2, "請連絡系統人員" + myException.Message, 0)
            fm_Message.ShowDialog()
        End Try

        Refresh_Grid()
        grd_TranMas2.Rows(0).Cells(0).Selected = False
    End Sub


    ''' <summary>
    ''' Clears the fill-back and range values, then opens the number search form filling Main_Form.
    ''' Show does not wait for that form to close, so the check below sees whatever the range values
    ''' hold when Show returns. Refresh_Grid runs only if both are non-empty at that point.
    ''' </summary>
    Private Sub btnCheck_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCheck.Click
        gFillBack_RcptNumber = ""
        gFillBack_Num = ""
        gRcptNumber_Rng1 = ""
        gRcptNumber_Rng2 = ""
        fm_39_002_02_RCPT_NumSearch.TopLevel = False
        fm_39_002_02_RCPT_NumSearch.Parent = Main_Form
        fm_39_002_02_RCPT_NumSearch.WindowState = FormWindowState.Maximized
        fm_39_002_02_RCPT_NumSearch.Dock = DockStyle.Fill
        fm_39_002_02_RCPT_NumSearch.Show()
        fm_39_002_02_RCPT_NumSearch.BringToFront()
        If gRcptNumber_Rng1 = "" Or gRcptNumber_Rng2 = "" Then
            Exit Sub
        End If
        Refresh_Grid()

    End Sub

    ''' <summary>
    ''' Lists finished transactions for the assigned counter and print flag that have no receipt
    ''' number yet, oldest END_TIME first, into both grids.
    ''' </summary>
    Private Sub btnCmdEty_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCmdEty.Click
        Dim strDelTableSQL As String = vbNullString
        strDelTableSQL = "Select MACHINE_NO,END_TIME,RCPT_NUMBER,LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,COUNTER_NO,SHIFT_TIME,SHIFT,STN_NO,CUR_ORDER_TIMES,VIP_NO,DISC_CLASS,VIP_DISC_MON,PAYMENT_TYPE,CREDIT_CD_MON,CREDIT_CARD,CREDIT_MON,COMPANY_ID,TICKET_MON,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,TOTAL_TAX_MON,TOTAL_TAX_FREE,SERVICE_FEE,TOTAL_MON,EXCEED_TICKET,RCPT_ID,CUSTOMER_MNT,PRINT_RCPT,RCPT_SER_NO,FINISHED,DELIVER_ADDR,DELIVER_PHONE,CUSTOMER,REQ_TIME,REMARKS,INVALID From TRAN_MAS Where 1=1 "
        ' Assign_PRT_RCPT and Assign_Counter_No are concatenated into the SQL unquoted, so the
        ' database reads them as numeric literals.
        strDelTableSQL = strDelTableSQL & " AND PRINT_RCPT = " & Assign_PRT_RCPT & " AND COUNTER_NO = " & Assign_Counter_No
        strDelTableSQL += " AND FINISHED = 1 AND RCPT_NUMBER IS NULL "
        strDelTableSQL += " Order By END_TIME"

        Main_Form.fOraCon.SELECT_SQL_Execute(grst, strDelTableSQL)

        'Grid1刷新
        Me.grd_TranMas1.DataSource = grst.Tables(0)
        'Grid2刷新
        Me.grd_TranMas2.DataSource = grd_TranMas1.DataSource

        Me.lblRecCnt.Text = "共 " & grst.Tables(0).Rows.Count & " 筆"
        Me.gpb_MtrDef.Text = gQueryStrToShow

        ' Doubling single quotes stops a quote inside gFillBack_RcptNumber from ending the
        ' DataTable.Select string literal. The matched row's index in the table is used as the
        ' grid row index, and its first column becomes the current cell.
        If gFillBack_RcptNumber <> "" Then
            '20071116    代表要查找連續號碼回填的最後一筆(回填以前)
            Dim tmp_ary() As DataRow = grst.Tables(0).Select("RCPT_NUMBER = '" & gFillBack_RcptNumber.Replace("'", "''") & "'")
            If tmp_ary.Length > 0 Then
                grd_TranMas2.ClearSelection()
                grd_TranMas2.Rows(grst.Tables(0).Rows.IndexOf(tmp_ary(0))).Selected = True
                grd_TranMas2.CurrentCell = grd_TranMas2(0, grst.Tables(0).Rows.IndexOf(tmp_ary(0)))
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets FM_30002_InvChkType to 1 and shows the comparison form embedded in Main_Form.
    ''' BTN_JUMP_NUMBER_Click and btn_nonumber_Click do the same with 3 and 2.
    ''' </summary>
    Private Sub btnChkRepeat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChkRepeat.Click
        FM_30002_InvChkType = 1
        fm_39_002_03_PCPT_Comp.TopLevel = False
        fm_39_002_03_PCPT_Comp.Parent = Main_Form
        fm_39_002_03_PCPT_Comp.WindowState = FormWindowState.Maximized
        fm_39_002_03_PCPT_Comp.Dock = DockStyle.Fill
        fm_39_002_03_PCPT_Comp.Show()
        fm_39_002_03_PCPT_Comp.BringToFront()
    End Sub

    ''' <summary>
    ''' Lists all finished transactions for the counter and print flag, with or without a receipt
    ''' number, joined to TAKEOUT_DEF for its DESCPT column.
    ''' </summary>
    Private Sub BTN_ALL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_ALL.Click
        Dim strDelTableSQL As String = vbNullString
        strDelTableSQL = "select MACHINE_NO,END_TIME,RCPT_NUMBER,LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,COUNTER_NO,SHIFT_TIME,SHIFT," & _
                     "STN_NO,CUR_ORDER_TIMES,MON1,VIP_NO,DISC_CLASS,VIP_DISC_MON,PAYMENT_TYPE,CREDIT_CD_MON,CREDIT_CARD,CREDIT_MON,COMPANY_ID,TICKET_MON," & _
                     "TOTAL_DISC_MON,TOTAL_DIF_MON,TOTAL_TAX_MON,TOTAL_TAX_FREE,SERVICE_FEE,TOTAL_MON,EXCEED_TICKET,RCPT_ID,CUSTOMER_MNT,PRINT_RCPT,RCPT_SER_NO,FINISHED," & _
                     "TAKEOUT_DEF.DESCPT,DELIVER_ADDR,DELIVER_PHONE,CUSTOMER,REQ_TIME,REMARKS,INVALID from TRAN_MAS, TAKEOUT_DEF where 1=1 " & _
                     "And TRAN_MAS.TAKEOUT = TAKEOUT_DEF.TAKEOUT "
        ' gQueryStr is appended straight after the join condition, so it is either empty or begins
        ' with its own AND.
        strDelTableSQL += gQueryStr
        '20071114

        strDelTableSQL = strDelTableSQL & " AND PRINT_RCPT = " & Assign_PRT_RCPT & " AND COUNTER_NO = " & Assign_Counter_No
        strDelTableSQL += " AND FINISHED = 1 "
        strDelTableSQL += " order by END_TIME"

        Main_Form.fOraCon.SELECT_SQL_Execute(grst, strDelTableSQL)

        'Grid1刷新
        Me.grd_TranMas1.DataSource = grst.Tables(0)
        'Grid2刷新
        Me.grd_TranMas2.DataSource = grst.Tables(0)

        Me.lblRecCnt.Text = "共 " & grst.Tables(0).Rows.Count & " 筆"
        Me.gpb_MtrDef.Text = gQueryStrToShow

        If gFillBack_RcptNumber <> "" Then
            '20071116    代表要查找連續號碼回填的最後一筆(回填以前)
            Dim tmp_ary() As DataRow = grst.Tables(0).Select("RCPT_NUMBER = '" & gFillBack_RcptNumber.Replace("'", "''") & "'")
            If tmp_ary.Length > 0 Then
                grd_TranMas2.ClearSelection()
                grd_TranMas2.Rows(grst.Tables(0).Rows.IndexOf(tmp_ary(0))).Selected = True
                ' Column 4 is made current here, where btnCmdEty_Click uses column 0.
                grd_TranMas2.CurrentCell = grd_TranMas2(4, grst.Tables(0).Rows.IndexOf(tmp_ary(0)))
            End If
        End If
    End Sub

    Private Sub BTN_JUMP_NUMBER_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BTN_JUMP_NUMBER.Click
        FM_30002_InvChkType = 3
        fm_39_002_03_PCPT_Comp.TopLevel = False
        fm_39_002_03_PCPT_Comp.Parent = Main_Form
        fm_39_002_03_PCPT_Comp.WindowState = FormWindowState.Maximized
        fm_39_002_03_PCPT_Comp.Dock = DockStyle.Fill
        fm_39_002_03_PCPT_Comp.Show()
        fm_39_002_03_PCPT_Comp.BringToFront()
    End Sub

    Private Sub btn_nonumber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_nonumber.Click
        FM_30002_InvChkType = 2
        fm_39_002_03_PCPT_Comp.TopLevel = False
        fm_39_002_03_PCPT_Comp.Parent = Main_Form
        fm_39_002_03_PCPT_Comp.WindowState = FormWindowState.Maximized
        fm_39_002_03_PCPT_Comp.Dock = DockStyle.Fill
        fm_39_002_03_PCPT_Comp.Show()
        fm_39_002_03_PCPT_Comp.BringToFront()
    End Sub

    ''' <summary>
    ''' Checks receipt-number order across grd_TranMas1 and stops with a message at the first
    ''' problem: a blank first number, a repeat, a smaller number or a gap.
    ''' </summary>
    Private Sub btnChkNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnChkNext.Click
        Dim inseq As String = ""
        Dim qry_seq As String = ""

        '5/18 依RCPT_NUMBER排序  以後做的排序危險  2007/4/24 因為原來是以登入時間排序 因順序亂亂 無法check
        grd_TranMas1.Sort(grd_TranMas1.Columns("RCPT_NUMBER"), System.ComponentModel.ListSortDirection.Ascending)

        If grd_TranMas1.Rows.Count = 0 Then
            Exit Sub
        End If

        For I = 0 To grd_TranMas1.Rows.Count - 1
            ' Only characters 3 to 10, the eight digits after a two-character prefix, are
            ' compared; the prefix is never checked, and Val of a blank gives 0.
            qry_seq = Trim(grd_TranMas1.Rows(I).DataBoundItem("RCPT_NUMBER").ToString)
            If I = 0 Then
                inseq = Trim(grd_TranMas1.Rows(I).DataBoundItem("RCPT_NUMBER").ToString)
                If inseq = "" Then
                    Dim fm_Message As New fm_Message(0, "發票號碼空白!!!", 0)
                    fm_Message.ShowDialog()
                    Exit Sub
                End If
            Else

                ' Example: AB00000120 followed by AB00000121 gives 121 - 1 = 120, so the pair
                ' counts as consecutive.
                If Val(Mid(qry_seq, 3, 8)) - 1 = Val(Mid(inseq, 3, 8)) Then '順的
                    '跳號1  00000999 to 00001000
                    '跳號2  00000249 to 00000250
                Else
                    If Val(Mid(qry_seq, 3, 8)) = Val(Mid(inseq, 3, 8)) Then
                        Dim fm_Message As New fm_Message(0, "重覆號碼!!!", 0)
                        fm_Message.ShowDialog()
                        inseq = "" '2007/6/1 add
                        Exit Sub
                    Else
                        ' A jump is accepted only when the previous number's last three digits are
                        ' 249, 499, 749 or 999, or the current one's are 000, 250, 500 or 750.
                        ' Example: AB00000249 then AB00000260 passes, while AB00000123 then
                        ' AB00000130 is reported as a gap at AB00000130.
                        If Val(Mid(qry_seq, 3, 8)) > Val(Mid(inseq, 3, 8)) Then
                            '先看有無跳號  跳號後判斷  本號不是00000000或000000250  前號不是完結號如00000249 or 00000999 為跳號'code 2009/5/22
                            If Not (Val(Mid(inseq, 8, 3)) = "249" Or Val(Mid(inseq, 8, 3)) = "499" Or Val(Mid(inseq, 8, 3)) = "749" Or Val(Mid(inseq, 8, 3)) = "999") And Not (Val(Mid(qry_seq, 8, 3)) = "000" Or Val(Mid(qry_seq, 8, 3)) = "250" Or Val(Mid(qry_seq, 8, 3)) = "500" Or Val(Mid(qry_seq, 8, 3)) = "750") Then
                                Dim fm_Message As New fm_Message(0, qry_seq + " 跳號！", 0)
                                fm_Message.ShowDialog()
                                inseq = "" '2007/6/1 add
                                Exit Sub
                            End If

                        ElseIf Val(Mid(qry_seq, 3, 8)) < Val(Mid(inseq, 3, 8)) Then
                            '次號小於前號(未排序)   還是要重新以發票號碼排序
                            Dim fm_Message As New fm_Message(0, qry_seq + "重覆號碼!!!", 0)
                            fm_Message.ShowDialog()
                            inseq = "" '2007/6/1 add
                            Exit Sub

                        End If

                    End If


                End If
                ' The current number becomes the previous one for the next row's comparison.
                inseq = qry_seq

            End If

        Next

    End Sub

    ''' <summary>
    ''' Requires at least one row, clears the fill-back and range values, and shows the set-number
    ''' form embedded in Main_Form.
    ''' </summary>
    Private Sub btn_Recover_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Recover.Click
        If grd_TranMas1.Rows.Count < 1 Then
            Dim fm_Message As New fm_Message(0, "目前尚無資料可供回填!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        gFillBack_RcptNumber = ""
        gFillBack_Num = ""
        gRcptNumber_Rng1 = ""
        gRcptNumber_Rng2 = ""
        fm_39_002_04_BackFill_SetNum.TopLevel = False
        fm_39_002_04_BackFill_SetNum.Parent = Main_Form
        fm_39_002_04_BackFill_SetNum.WindowState = FormWindowState.Maximized
        fm_39_002_04_BackFill_SetNum.Dock = DockStyle.Fill
        fm_39_002_04_BackFill_SetNum.Show()
        fm_39_002_04_BackFill_SetNum.BringToFront()
    End Sub

    '回填 -- fm_39_002_04_BackFill_SetNum 設好 gFillBack_RcptNumber / gFillBack_Num 後呼叫
    Public Sub FillBack_RcptNumber()
        ' Writes gFillBack_Num consecutive numbers ending at gFillBack_RcptNumber, walking up from
        ' grd_TranMas1's current row: row current+1-I gets number start+1-I. Example: AB00000120,
        ' count 3, current row 10 gives row 10 AB00000120, row 9 AB00000119 and row 8 AB00000118.
        Dim grst2 As New DataSet
        Dim SS As String
        Dim IS_Fillbk As Boolean
        Dim FillbkMsg As Boolean = False
        Dim Do_Data As Integer = 0

        If gFillBack_RcptNumber = "" Or gFillBack_Num = "" Then
            Exit Sub
        End If

        IS_Fillbk = False
        '2018/2/23
        Dim OleDbT As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            For I As Integer = 1 To Val(gFillBack_Num)

                ' The walk stops with a message before going past row 0. Updates already made are
                ' still committed below.
                If grd_TranMas1.CurrentCell.RowIndex + 1 - I > -1 Then


                    '發票號碼F5後 應為最後一筆無值得(上下交換導致)
                    If Not (IsDBNull(grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex + 1 - I).Cells("RCPT_NUMBER").Value)) AndAlso (grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex + 1 - I).Cells("RCPT_NUMBER").Value <> "" And IS_Fillbk = False) Then
                        Dim fm_Message1 As New fm_Message(1, "該筆資料已有發票號碼, 要覆蓋過去嗎?", 1)
                        Dim msg_open As Boolean = False
                        If fm_Message1.ShowDialog() = DialogResult.OK Then : msg_open = True : Else : msg_open = False : End If
                        If msg_open = False Then
                            Exit For
                        Else
                            '第二次後直接覆蓋
                            IS_Fillbk = True
                        End If
                    End If

                    'check前 一定要先以發票號碼排序 2007/5/28 因為排序後 最前面的00000090都會被移到第一筆 ,故最後一筆才是開始號

                    Dim MIDRcptNumber As String = Mid(gFillBack_RcptNumber, 1, 2) & Format(CDbl(Val(Mid(gFillBack_RcptNumber, 3, 8)) + 1 - I), "00000000")
                    SS = "update TRAN_MAS set RCPT_NUMBER = ? " & _
          "where MACHINE_NO = ? " & _
          "and LOGIN_TIME = to_date(?,'yyyy/MM/dd hh24:mi:ss') " & _
    "and SER_NO = ? " '20070410   新增編號

                    ExecuteTranMasUpdate(SS, OleDbT, MIDRcptNumber, _
                        Convert.ToString(grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex + 1 - I).Cells("MACHINE_NO").Value), _
                        Format(grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex + 1 - I).Cells("LOGIN_TIME").Value, "yyyy/MM/dd HH:mm:ss"), _
                        Convert.ToString(grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex + 1 - I).Cells("SER_NO").Value))

                    Do_Data = Do_Data + 1

                Else
                    Dim fm_Message As New fm_Message(0, "超過第一筆資料!!!", 0)
                    fm_Message.ShowDialog()
                    Exit For
                End If
            Next

            ' Commit runs however the loop ended, so rows written before a Cancel or the first-row
            ' stop are kept. Only an exception rolls back the whole run.
            OleDbT.Commit()


            Dim fm_Message2 As New fm_Message(0, "發票回填完成!!!", 0)
            fm_Message2.ShowDialog()

        Catch myException As Exception
            OleDbT.Rollback()
            Dim fm_Message As New fm_Message(2, "請連絡系統人員" + myException.Message, 0)
            fm_Message.ShowDialog()
        End Try

        Refresh_Grid()

    End Sub

    ''' <summary>
    ''' Stores the selected row's SER_NO in Sel_SerNo, then shows the number-change form embedded in
    ''' Main_Form.
    ''' </summary>
    Private Sub UPDATE_NUM_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UPDATE_NUM.Click
        If grd_TranMas1.Rows.Count < 1 Then
            Dim fm_Message As New fm_Message(0, "目前尚無資料可供更改發票號碼!!!", 0)
            fm_Message.ShowDialog()
            Exit Sub
        End If

        Sel_SerNo = grd_TranMas1.Rows(grd_TranMas1.CurrentCell.RowIndex).Cells("SER_NO").Value
        fm_39_002_05_chang_number.TopLevel = False
        fm_39_002_05_chang_number.Parent = Main_Form
        fm_39_002_05_chang_number.WindowState = FormWindowState.Maximized
        fm_39_002_05_chang_number.Dock = DockStyle.Fill
        fm_39_002_05_chang_number.Show()
        fm_39_002_05_chang_number.BringToFront()
    End Sub

    ''' <summary>
    ''' Runs one non-query inside the given transaction. OleDb binds by position, so values must
    ''' follow the order of the ? marks, and the names p0, p1 are not matched. A Nothing value is
    ''' sent as DBNull.
    ''' </summary>
    Friend Sub ExecuteTranMasUpdate(ByVal sql As String, ByVal trans As OleDbTransaction, ByVal ParamArray values() As Object)
        Using cmd As New OleDbCommand(sql, Main_Form.fOraCon.OraCon, trans)
            For idx As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("p" & idx.ToString(), If(values(idx), DBNull.Value))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub


End Class
