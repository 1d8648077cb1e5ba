' Handles the cash-checkout keys of the super keyboard form: it sets or replaces the VIP card on
' the current order, clears it, opens the shift-change dialog in three modes, and finishes a bill
' paid in cash. State is shared through globals and other forms rather than parameters.
' pSerNo_AddMeal names the open order, the fm09001_* amounts hold the running bill, and labels on
' fm_Order and fm_04_006_OrderMeal2 carry the VIP id, credit id and invoice counter. Fun_END_BILL
' adds tendered cash to fm09001_ACTUAL_MON across calls until the amount due is covered. It then
' prints the invoice and slips, advances the invoice number, and writes the order through
' ExecuteTranUpdate inside one OleDb transaction. The order globals and screens are reset only
' after a commit.
Imports Restaurant_POS_F_PayBill.GlobalVB
Imports System.Data.OleDb
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

#Region " 掃描VIP卡號 "

    ''' <summary>
    ''' Checks the number typed in txt_Info in turn: empty, then non-numeric, then not found by
    ''' Check_VIP_Card in VIP_DATA.VIP_NO. Each failure shows a message and exits, and only the
    ''' not-found case also clears the entry. A valid number is written to fm_Order.lbl_vip_id and
    ''' Get_VIP_Det recalculates the discount for the open order. When a card is already set, the
    ''' cashier must confirm the replacement first.
    ''' </summary>
    Private Sub Fun_VIP_CARD()
        Dim tmp_vip_no As String = ""
        Dim MyDr, MyDr2 As DataSet
        Dim Change As Boolean

        MyDr = New DataSet
        MyDr2 = New DataSet
        Change = False


        If Me.txt_Info.Text = "" Then
            Dim mfm As New fm_Message(0, "請輸入VIP卡號!!!", 0)
            mfm.ShowDialog()
            Exit Sub
        ElseIf Not IsNumeric(Trim(Me.txt_Info.Text)) Then
            Dim mfm As New fm_Message(0, "請輸入數值!!!", 0)
            mfm.ShowDialog()
            Exit Sub
        ElseIf Check_VIP_Card("VIP_DATA", "VIP_NO", Trim(Me.txt_Info.Text)) = False Then
            Dim mfm As New fm_Message(0, "非合法VIP卡號!!!", 0)
            mfm.ShowDialog()
            Me.txt_Info.Text = ""
            Exit Sub
        ElseIf fm_Order.lbl_vip_id.Text <> "" Then
            ' The dialog is resized and its buttons are moved to make room for a message that
            ' quotes both the old and the new card number.
            Dim mfm As New fm_Message(1, "已有VIP卡號：「" & Trim(fm_Order.lbl_vip_id.Text) & "」 的資料，確定要更換成：「" & Trim(Me.txt_Info.Text) & "」？", 1)
            mfm.Size = New Size(400, 150)
            mfm.lbl_Msg.Size = New Size(340, 90)
            mfm.btn_Ok.Location = New Point(120, 100)
            mfm.btn_Cancel.Location = New Point(210, 100)
            If mfm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Change = True
            Else
                Change = False
            End If
            If Change Then
                fm_Order.lbl_vip_id.Text = Me.txt_Info.Text
                '計算VIP折扣
                Call Get_VIP_Det(pSerNo_AddMeal)
            End If
        Else
            fm_Order.lbl_vip_id.Text = Me.txt_Info.Text
            '計算VIP折扣
            Call Get_VIP_Det(pSerNo_AddMeal)
        End If
        ' Reached both after a success and after a declined replacement. The entry is cleared,
        ' Fun_MON_AMOUNT recomputes the amounts, and the customer display shows the subtotal
        ' fm09001_AR.
        Me.txt_Info.Text = ""
        Call Fun_MON_AMOUNT()
        CustomDisplay(5, Chr(14), Chr(14), Chr(14) & "小計：" & fm09001_AR & " 元", "")
    End Sub
#End Region


#Region " 刷卡清除迄用者 "
    Private Sub Fun_Cls_VIP_CARD()
        If fm_Order.lbl_vip_id.Text <> "" Then
            fm_Order.lbl_vip_id.Text = ""
        End If
    End Sub
#End Region

#Region " 交班 "
    ''' <summary>
    ''' The three shift-change entries differ only in the dialog title and ManualIndicate, which is
    ''' True only for the current-shift handover. ShowDialog blocks until the shared shift form
    ''' closes.
    ''' </summary>
    Private Sub Fun_CHANGE()
        fm_08_001_ImmediateShift.lblTitle.Text = "當班交班"
        ManualIndicate = True
        fm_08_001_ImmediateShift.ShowDialog()
    End Sub
#End Region

#Region " 交班1 "
    Private Sub Fun_CHANGE1()
        fm_08_001_ImmediateShift.lblTitle.Text = "指定交班"
        ManualIndicate = False
        fm_08_001_ImmediateShift.ShowDialog()
    End Sub
#End Region

#Region " 交班2 "
    Private Sub Fun_CHANGE2()
        fm_08_001_ImmediateShift.lblTitle.Text = "來源資料班別"
        ManualIndicate = False
        fm_08_001_ImmediateShift.ShowDialog()
    End Sub
#End Region

#Region "結帳完成作業"
    ''' <summary>
    ''' Runs once per cash key press. A short payment is recorded and the routine returns, so the
    ''' cashier presses again. Once the amount is covered and confirmed, the routine prints and
    ''' commits the order, then clears it.
    ''' </summary>
    Private Sub Fun_END_BILL()
        Dim Change As Boolean = False
        Dim PrtBill As Boolean = False
        Dim mSQL, Cur_Number, Cur_Serial As String
        Dim MyDr, MyDr2 As New DataSet
        Dim Pay_Int As Integer = 0
        Dim Old_Mon As Integer = fm09001_ACTUAL_MON
        Dim Change_Mon As Integer = 0
        Dim Msg As String

        Change = False
        PrtBill = False
        Dim Print_Bill As Boolean = False
        Msg = ""
        Dim Disc_Class As String = "1"
        '結帳收現金

        If fm_Order.lbl_credit_id.Text <> "" Then
            Dim mfm As New fm_Message(1, "是否將改以現金結帳方式?", 1)
            mfm.btn_Ok.Text = "是"
            mfm.btn_Cancel.Text = "否"
            If mfm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                Change = True
            Else
                Change = False
            End If
            If Not Change Then
                Dim mfm1 As New fm_Message(0, "請選擇「刷卡/結帳」", 0)
                mfm1.ShowDialog()
                Exit Sub
            Else
                Call Fun_Cls_Credit_ID()
            End If
        End If
        '檢查當前是否有單號
        Dim Check_tran As Boolean = False
        ' Only an open, valid order qualifies. If none matches pSerNo_AddMeal, the whole routine
        ' does nothing.
        mSQL = "Select * From TRAN_MAS_TMP Where SER_NO = ? And FINISHED = 0 And INVALID = 0 "
        Using cmd As New OleDbCommand(mSQL, Main_Form.fOraCon.OraCon)
            cmd.Parameters.AddWithValue("?", Trim(pSerNo_AddMeal))
            Using da As New OleDbDataAdapter(cmd)
                da.Fill(MyDr)
            End Using
        End Using
        If MyDr.Tables(0).Rows.Count = 0 Then
            Check_tran = False
        Else
            Check_tran = True
        End If
        If Check_tran Then
            ' txt_CASH holds the amount still due. At 0 no cash is added and the routine goes
            ' straight to confirmation.
            If txt_CASH.Text <> 0 Then
                If txt_Info.Text <> "" Then
                    If Not IsNumeric(Trim(txt_Info.Text)) Then
                        Dim mfm As New fm_Message(0, "請輸入數值!!", 0)
                        mfm.ShowDialog()
                        Exit Sub
                    ElseIf Int(txt_Info.Text) >= Int(txt_CASH.Text) Then
                        Old_Mon = fm09001_ACTUAL_MON
                        fm09001_ACTUAL_MON += txt_Info.Text
                    Else '金額不足
                        ' On a short payment the cash is kept in ACTUAL_MON and Cal_AR_Mon
                        ' recomputes fm09001_OA, which becomes the new amount due. The labels are
                        ' refreshed and the routine exits so the next entry can cover the rest.
                        Old_Mon = fm09001_ACTUAL_MON
                        fm09001_ACTUAL_MON += txt_Info.Text
                        Call Cal_AR_Mon()
                        Pay_Int = Pay_Int + txt_Info.Text
                        txt_CASH.Text = fm09001_OA
                        fm_04_006_OrderMeal2.lbl_NoReceive.Text = fm09001_OA
                        Me.txt_Info.Text = ""
                        fm_04_006_OrderMeal2.lbl_msg.Visible = False
                        fm_04_006_OrderMeal2.lbl_TOTAL_MON.Text = fm09001_TOTAL_MON
                        fm_04_006_OrderMeal2.lbl_MON1.Text = fm09001_MON1
                        fm_04_006_OrderMeal2.lbl_SERVICE_FEE.Text = fm09001_SERVICE_FEE
                        fm_04_006_OrderMeal2.lbl_BILL_DISC_MON.Text = fm09001_DISC_MON
                        fm_04_006_OrderMeal2.lbl_DISC_MON.Text = fm09001_VIP_DISC_MON
                        fm_04_006_OrderMeal2.lbl_TICKET_MON.Text = fm09001_TICKET_MON
                        fm_04_006_OrderMeal2.lbl_ACTUAL_MON.Text = fm09001_ACTUAL_MON
                        Exit Sub
                    End If
                Else
                    ' An empty entry counts as paying exactly the amount due.
                    Old_Mon = fm09001_ACTUAL_MON
                    fm09001_ACTUAL_MON = fm09001_ACTUAL_MON + txt_CASH.Text
                End If
            End If
            Dim F_Msg As fm_Message = New fm_Message(1, "確定要結帳出據完成?", 1)
            If F_Msg.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                PrtBill = True
            Else
                PrtBill = False
            End If
            ' On cancel, only the cash added in this call is undone, because ACTUAL_MON goes back
            ' to Old_Mon. Earlier short payments stay recorded.
            If PrtBill = False Then
                Pay_Int = 0
                txt_CASH.Text = fm09001_OA
                fm09001_ACTUAL_MON = Old_Mon
                Exit Sub
            Else
                Pay_Int = 0
                txt_Info.Text = ""
                Cal_AR_Mon()
                ' A negative fm09001_OA means overpayment, so the amount due is shown as 0 rather
                ' than negative.
                If fm09001_OA < 0 Then
                    txt_CASH.Text = 0
                    fm_04_006_OrderMeal2.lbl_NoReceive.Text = 0
                Else
                    txt_CASH.Text = fm09001_OA
                    fm_04_006_OrderMeal2.lbl_NoReceive.Text = fm09001_OA
                End If
                fm_04_006_OrderMeal2.lbl_msg.Visible = False
                fm_04_006_OrderMeal2.lbl_TOTAL_MON.Text = fm09001_TOTAL_MON
                fm_04_006_OrderMeal2.lbl_MON1.Text = fm09001_MON1
                fm_04_006_OrderMeal2.lbl_SERVICE_FEE.Text = fm09001_SERVICE_FEE
                fm_04_006_OrderMeal2.lbl_BILL_DISC_MON.Text = fm09001_DISC_MON
                fm_04_006_OrderMeal2.lbl_DISC_MON.Text = fm09001_VIP_DISC_MON
                fm_04_006_OrderMeal2.lbl_TICKET_MON.Text = fm09001_TICKET_MON
                fm_04_006_OrderMeal2.lbl_ACTUAL_MON.Text = fm09001_ACTUAL_MON
                ' The change handed back is REFUND_MON clamped at 0. It is used only in the
                ' closing message.
                If fm09001_REFUND_MON >= 0 Then
                    Change_Mon = fm09001_REFUND_MON
                Else
                    Change_Mon = 0
                End If
                '---取得開立發票需要的---
                mSQL = "Select to_char(sysdate,'yyyy/MM/dd hh24:mi:ss') LT From Dual"
                ' The database clock, not the PC clock, supplies NOWDATE. It is later stored as
                ' END_TIME in the 'yyyy/mm/dd hh24:mi:ss' format that to_date expects.
                Main_Form.fOraCon.SELECT_SQL_Execute(MyDr2, mSQL)
                NOWDATE = MyDr2.Tables(0).Rows(0).Item("LT").ToString.Trim
                ' An invoice is considered only when the total less ticket, bill discount and VIP
                ' discount is positive. Otherwise numbercom is False and no invoice number is
                ' used.
                If Val(fm09001_TOTAL_MON - fm09001_TICKET_MON - fm09001_DISC_MON - fm09001_VIP_DISC_MON) > 0 Then
                    mSQL = "Select * FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID = '1'"
                    Main_Form.fOraCon.SELECT_SQL_Execute(MyDr2, mSQL)
                    If MyDr2.Tables(0).Rows.Count = 0 Then
                        numbercom = False
                    ElseIf MyDr2.Tables(0).Rows(0).Item("START_USING").ToString = "0" Then
                        numbercom = False
                    Else
                        ' Label2 holds the remaining invoice count. At 0 the routine exits before
                        ' any database write, so the order stays open.
                        If Int(fm_Order.Label2.Text) = 0 Then
                            Dim mfm As New fm_Message(0, "已無發票,請先對執新發票!!", 0)
                            mfm.ShowDialog()
                            Exit Sub
                        End If
                        ' PRT_NOW "0" asks the cashier before printing. Any other value prints at
                        ' once. Either way, printing happens only when NUMBER_CLASS is 2.
                        If MyDr2.Tables(0).Rows(0).Item("PRT_NOW").ToString = "0" Then
                            Dim mfm As New fm_Message(1, "是否要列印發票?", 1)
                            mfm.btn_Ok.Text = "是"
                            mfm.btn_Cancel.Text = "否"
                            If mfm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                                Print_Bill = True
                            Else
                                Print_Bill = False
                            End If
                            If Print_Bill Then
                                If NUMBER_CLASS = 2 Then
                                    numbercom = True
                                    NUM_PRINT.NUMBER_PRINT2()
                                End If
                            Else
                                numbercom = False
                            End If
                        Else
                            '直接列印
                            If NUMBER_CLASS = 2 Then
                                numbercom = True
                                NUM_PRINT.NUMBER_PRINT2()
                            End If
                        End If

                    End If
                Else
                    numbercom = False
                End If

                ' PrtBill_SerNo is set before the print calls below, for the order they handle.
                PrtBill_SerNo = Trim(pSerNo_AddMeal)
                '印出結帳單
                If PRINT_HOT_USER = False Then
                Else

                    ' The receipt printer is used only when PRINT_HOT_USER is on and a printer
                    ' name is set. print_hot_prt_now decides between printing at once and asking
                    ' first.
                    If print_hot_name <> "" Then
                        If print_hot_prt_now Then
                            Call pay_up_END()
                        Else
                            Dim mfm As New fm_Message(1, "是否要列印結帳單?", 1)

                            mfm.btn_Ok.Text = "是"
                            mfm.btn_Cancel.Text = "否"
                            If mfm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                                Change = True
                            Else
                                Change = False
                            End If
                            If Change Then
                                Call pay_up_END()
                            End If
                        End If


                    End If

                End If

                ' The label printer follows the same rules with its own flags. The answer reuses
                ' Change.
                If PRINT_HOT_USER2 = False Then
                Else

                    If print_hot_name2 <> "" Then
                        If print_hot_prt_now2 Then
                            Call pay_up2_END()
                        Else
                            Dim mfm As New fm_Message(1, "是否要列印標籤單?", 1)

                            mfm.btn_Ok.Text = "是"
                            mfm.btn_Cancel.Text = "否"
                            If mfm.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                                Change = True
                            Else
                                Change = False
                            End If
                            If Change Then
                                Call pay_up2_END()
                            End If
                        End If


                    End If

                End If

                ' The current invoice number and serial are captured for the order record, and
                ' then the stored values are advanced. Example: a number whose characters 8 to 10
                ' are "017" becomes its first seven characters followed by "018".
                If numbercom Then
                    Cur_Number = v2_number
                    Cur_Serial = v2_serial
                    NUMBER_CLASS = 2
                    v2_number = Mid(Cur_Number, 8, 3)
                    ' A suffix of 249, 499, 749 or 999 ends the current batch. The stored number
                    ' and sPrintRCPT are cleared instead of advanced.
                    If v2_number = "249" Or v2_number = "499" Or v2_number = "749" Or v2_number = "999" Then
                        Call UPDATE_RCPT_NUMBER("")        '清除結束
                        v2_number = ""
                        sPrintRCPT = ""
                    Else
                        v2_number = Format(CDbl(v2_number) + 1, "000")
                        v2_number = Mid(Cur_Number, 1, 7) & v2_number
                        Call UPDATE_RCPT_NUMBER(v2_number)
                    End If
                    ' The serial runs from 1 to 9999 and wraps from 10000 back to 1.
                    v2_serial = CDbl(v2_serial) + 1
                    If v2_serial = 10000 Then
                        v2_serial = 1
                    End If
                    Call UPDATE_RCPT_SER_NO(v2_serial)
                Else
                    ' A serial of "-1" marks an order without an invoice. The counter update after
                    ' the transaction checks for it.
                    Cur_Number = ""
                    Cur_Serial = "-1"
                    NUMBER_CLASS = 0
                End If


                ' DISC_CLASS is "2" for an order with a VIP card and "1" otherwise.
                If Trim(fm_Order.lbl_vip_id.Text) <> "" Then
                    Disc_Class = "2"
                    pVIPNO = Trim(fm_Order.lbl_vip_id.Text)
                End If

                Dim tran As OleDbTransaction
                Dim tranDone As Boolean = False

                ' All writes from here to Commit share this transaction, so a failure leaves the
                ' order unfinished in the database.
                tran = Main_Form.fOraCon.OraCon.BeginTransaction
                Try

                    mSQL = "Update TRAN_MAS_TMP Set CREDIT_CD_MON = ?, " & _
                    "TICKET_MON = ?, " & _
                    "VIP_NO = ?, " & _
                    "DISC_CLASS = ?, " & _
                    "VIP_DISC_MON = ?, " & _
                    "BILL_DISC_MON = ?, " & _
                    "EXCEED_TICKET = ?, " & _
                    "COUNTER_NO=?,   " & _
                    "STN_NO=?, " & _
                    "SETTLE_ID=?, " & _
                    "RCPT_ID=?, " & _
                    "PRINT_RCPT=?, " & _
                    "RCPT_SER_NO=?, " & _
                    "RCPT_NUMBER=?, " & _
                    "FINISHED = '1' ,END_TIME=to_date(?,'yyyy/mm/dd hh24:mi:ss'), " & _
                    "P_ITEM=?  " & _
                     " Where SER_NO = ? "
                    ' The values must follow the order of the ? placeholders exactly, because
                    ' OleDb binds them by position and not by name.
                    ExecuteTranUpdate(mSQL, tran, fm09001_CREDIT_CD_MON, fm09001_TICKET_MON, pVIPNO, Disc_Class, _
                        fm09001_VIP_DISC_MON, fm09001_DISC_MON, fm09001_EXCEED_TICKET, Trim(pCounterNo), Trim(STN_NO), _
                        Trim(username), Trim(pRCPTID), NUMBER_CLASS, Cur_Serial, Cur_Number, NOWDATE, _
                        Int(Me.txt_AMOUNT.Text), Trim(pSerNo_AddMeal))

                    ' Every detail line of the order is set to status 4.
                    mSQL = "Update TRAN_DET_TMP Set STATUS = 4  Where SER_NO = ? "
                    ExecuteTranUpdate(mSQL, tran, Trim(pSerNo_AddMeal))

                    ' The table that held this order is freed: status 0 and no serial.
                    mSQL = "Update TABLE_INFO Set Status = 0, SER_NO ='' Where SER_NO =?"
                    ExecuteTranUpdate(mSQL, tran, Trim(pSerNo_AddMeal))

                    If Trim(fm_Order.lbl_vip_id.Text) <> "" Then
                        Fun_VIP_TRANS(Trim(pSerNo_AddMeal), Trim(fm_Order.lbl_vip_id.Text), fm09001_TOTAL_MON, Trim(fm_Order.lbl_Stn_No.Text), tran)
                    End If


                    Call Get_Open_CashBox(0, pSerNo_AddMeal, fm09001_AR, fm09001_ACTUAL_MON, fm09001_CREDIT_CD_MON, fm09001_TICKET_MON, 0, fm09001_REFUND_MON, fm09001_EXCEED_TICKET, tran)

                    Call Update_CUR_Qty(pSerNo_AddMeal, tran)

                    tran.Commit()
                    ' tranDone is set right after Commit. An exception from the screen refresh,
                    ' default-data reload or cash drawer below then skips Rollback, and the order
                    ' is still reset as finished.
                    tranDone = True
                    ' The product-name shadow is rebuilt from the selected class cell. "餐飲招待" is
                    ' passed as is, and other codes are looked up through Get_Dsc on
                    ' PRD_CLASS_DEF.
                    Dim sClass As String = fm_Order.dgv_PrdClass.CurrentRow.Cells(fm_Order.dgv_PrdClass.CurrentCell.ColumnIndex).Value
                    fm_Order.Show_PRD_Name_Shadow(If(sClass = "餐飲招待", sClass, Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", sClass)))
                    Call Refresh_Default_Data()

                    '開錢箱
                    Call Fun_OPEN_CASHBOX(1)
                Catch ex As Exception
                    ' The exception text is shown to the cashier after the dialog prefix.
                    If Not tranDone Then tran.Rollback()
                    Dim mfm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                    mfm.ShowDialog()
                End Try
                ' The invoice above was printed and its number stored either way. Only after an
                ' issued invoice do the shown invoice number advance and the remaining count drop.
                ' Below 10 the count turns red.
                If Cur_Serial <> "-1" Then
                    '加號後更新顏色與撤單功能一樣
                    fm_Order.lbl_RCPT_Number.Text = AddRCPTNumber(fm_Order.lbl_RCPT_Number.Text)
                    ' The remaining invoice count in Label2 is decreased by one.
                    fm_Order.Label2.Text = Int(Mid$(fm_Order.Label2.Text, 1, fm_Order.Label2.Text.Length)) - 1
                    If Int(fm_Order.Label2.Text) < 10 Then
                        fm_Order.Label2.ForeColor = Color.Red
                    Else
                        fm_Order.Label2.ForeColor = fm_Order.lbl_RCPT_Number.ForeColor
                    End If
                End If
                ' After a rollback, the order is kept and the routine exits before the reset below.
                If Not tranDone Then Exit Sub

            End If
            ' The order globals are cleared before Refresh_Data runs, so the order screen is
            ' refreshed with an empty serial.
            Pay_Int = 0
            pFlag_AddMeal = False
            pSerNo_AddMeal = ""
            '結帳完成要刷新
            fm_04_006_OrderMeal2.Refresh_Data(pSerNo_AddMeal)

            fm_Order.lbl_Rcpt_Id.Text = ""
            Call fm_Order.Fun_TAKEOUT("")
            fm_Order.lbl_credit_id.Text = ""
            fm_Order.lbl_vip_id.Text = ""
            fm_04_006_OrderMeal2.lbl_msg.Visible = True
            ' The closing message shows the change when there is any, and a thank-you otherwise.
            ' The customer display then returns to its welcome text.
            If Change_Mon > 0 Then
                Msg = Msg & "　結帳完成！找零：" & Trim(Change_Mon.ToString) & "元"
            Else
                Msg = Msg & "　結帳完成！謝謝光臨!"
            End If
            fm_04_006_OrderMeal2.Show_Message(Msg)
            CustomDisplay(2, Chr(14) & "歡迎光臨", "<<請點餐>>", "", "")
        End If
    End Sub

    ''' <summary>
    ''' Runs one parameterized statement on the shared connection. The transaction is passed because
    ''' OleDb requires each command on a connection with a pending transaction to carry it.
    ''' </summary>
    Private Sub ExecuteTranUpdate(ByVal sql As String, ByVal tran As OleDbTransaction, ByVal ParamArray values() As Object)
        Using cmd As New OleDbCommand(sql, Main_Form.fOraCon.OraCon, tran)
            For Each v As Object In values
                ' Each value is sent as a string, with Nothing becoming "". The database converts
                ' the numbers and the date text.
                cmd.Parameters.AddWithValue("?", If(v Is Nothing, "", CStr(v)))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub
#End Region

End Class
