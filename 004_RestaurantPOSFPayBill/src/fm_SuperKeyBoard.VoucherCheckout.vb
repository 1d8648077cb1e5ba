' Settles a dine-in or take-out order from the on-screen keypad: it applies a voucher amount,
' confirms, optionally prints an invoice and bills, then closes the order in one database
' transaction and resets the order screens. Fun_TICKET_BILL drives the flow through shared
' fm09001_* totals, which Cal_AR_Mon recomputes after each change. It reads the current order from
' pSerNo_AddMeal and the invoice counters v2_number and v2_serial. Fun_OPEN_CASHBOX pulses the
' cash drawer through WinIo port I/O after a successful commit. Every SQL literal built from text
' goes through Sql_Text.
Imports System.Data.OleDb
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Settles the order in pSerNo_AddMeal only if it is still unfinished and valid. Any cancel or
    ''' early exit before the transaction returns with the order still open, so the same order can
    ''' be settled again.
    ''' </summary>
    Private Sub Fun_TICKET_BILL()
        Dim pFlag_PrtHOT As Boolean = False '是否有勾選要印出廚房Bill
        Dim pFlag_PrtBill As Boolean = False '是否有勾選要印出結帳Bill
        Dim pFlag_PrtRCPT As Boolean = False '是否有轉續號發票列印完成
        Dim sMsg As String = ""
        Dim sRcpt_Num As String
        Dim vRcpt_Ser_No As String
        Dim sSql As String
        Dim pTran_Type As String = "1"
        Dim rsSQL As New DataSet
        Dim rsSysDate As New DataSet
        Dim vCASH_MON As Integer = 0
        ' Snapshot of the voucher total, restored when the confirmation is declined, so a
        ' cancelled checkout leaves TICKET_MON as it was.
        Dim vOldTICKET_MON As Integer = fm09001_TICKET_MON
        Dim vCash As Integer = 0
        Dim vCreCard As Integer = 0

        Dim pFlag As Boolean
        ' FINISHED is set to 1 by the update below, so an order that has already been settled
        ' returns no row and the whole routine does nothing.
        sSql = "Select * From TRAN_MAS_TMP Where SER_NO = '" & Sql_Text(Trim([GLOBAL].pSerNo_AddMeal)) & "' And FINISHED = 0 And INVALID = 0 "
        Call Main_Form.fOraCon.SELECT_SQL_Execute(rsSQL, sSql)
        If rsSQL.Tables(0).Rows.Count = 0 Then
            pFlag = False
        Else
            pFlag = True
        End If

        If pFlag = True Then

            ''判斷是儲值還是點餐單
            If txt_CASH.Text <> 0 Then
                '儲值
                If txt_Info.Text <> "" Then
                    '判斷使用者輸入的資料是否為數字
                    If IsNumeric(Trim(txt_Info.Text)) = False Then
                        Dim fm_M1 As New fm_Message(0, "請輸入數值!!!", 0)
                        fm_M1.ShowDialog()
                        Exit Sub
                    Else
                        '判斷使用者輸入的資料是否大於欠現金額
                        If Int(txt_Info.Text) >= Int(txt_CASH.Text) Then
                            vOldTICKET_MON = fm09001_TICKET_MON
                            fm09001_TICKET_MON = CType(txt_Info.Text, Double) + fm09001_TICKET_MON
                        Else
                            vOldTICKET_MON = fm09001_TICKET_MON
                            fm09001_TICKET_MON = CType(txt_Info.Text, Double) + fm09001_TICKET_MON
                            Cal_AR_Mon()
                            vCash = CType(txt_Info.Text + txt_Info.Text, Integer)
                            txt_CASH.Text = fm09001_OA
                            fm_04_006_OrderMeal2.lbl_NoReceive.Text = fm09001_OA
                            txt_Info.Text = ""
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
                    End If
                Else
                    ' With nothing typed, the voucher is taken to cover the whole outstanding
                    ' amount shown in txt_CASH.
                    vOldTICKET_MON = fm09001_TICKET_MON
                    fm09001_TICKET_MON = CType(txt_CASH.Text, Double) + fm09001_TICKET_MON
                End If
            End If

            ' The answer is kept in pFlag_PrtRCPT; OK continues to settlement, and anything else
            ' rolls back the voucher change.
            Dim fm_M As fm_Message = New fm_Message(1, "確定要結帳出據完成?", 1)
            If fm_M.ShowDialog() = Windows.Forms.DialogResult.OK Then
                pFlag_PrtRCPT = True
            Else
                pFlag_PrtRCPT = False
            End If


            If pFlag_PrtRCPT = False Then
                vCash = 0
                txt_CASH.Text = fm09001_OA
                fm09001_TICKET_MON = vOldTICKET_MON
                Exit Sub
            Else
                vCash = 0
                txt_Info.Text = ""
                ' Totals are recomputed with the final voucher amount. A negative outstanding
                ' amount means overpayment, so the display is clamped to 0.
                Cal_AR_Mon()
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
                ' The refund amount becomes the change reported in the closing message; a negative
                ' value means no change.
                If fm09001_REFUND_MON >= 0 Then
                    vCASH_MON = CType(fm09001_REFUND_MON, Integer)
                Else
                    vCASH_MON = 0
                End If
                '取得系統時間
                sSql = "Select to_char(sysdate,'yyyy/MM/dd hh24:mi:ss') LT From Dual"
                Call Main_Form.fOraCon.SELECT_SQL_Execute(rsSysDate, sSql)
                NOWDATE = rsSysDate.Tables(0).Rows(0)("LT").ToString.Trim

                ' An invoice is considered only when something remains after vouchers and
                ' discounts. For example, total 500 minus voucher 500 leaves 0, so numbercom stays
                ' False and no invoice number is used.
                If Val(fm09001_TOTAL_MON - fm09001_TICKET_MON - fm09001_DISC_MON - fm09001_VIP_DISC_MON) > 0 Then
                    '列印發票
                    sSql = "Select * FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID = '1'"
                    Call Main_Form.fOraCon.SELECT_SQL_Execute(rsSysDate, sSql)
                    If rsSysDate.Tables(0).Rows.Count = 0 Then
                        numbercom = False
                    Else
                        If rsSysDate.Tables(0).Rows(0)("START_USING").ToString = "0" Then
                            numbercom = False
                        Else
                            ' Label2 holds the count of invoices left; at zero, checkout stops
                            ' before anything is written.
                            If Int(fm_Order.Label2.Text) = 0 Then
                                Dim fm_M1 As New fm_Message(0, "已無發票,請先對執新發票!!", 0)
                                fm_M1.ShowDialog()
                                Exit Sub
                            End If
                            ' PRT_NOW "0" asks first, and any other value prints at once. In both
                            ' cases numbercom becomes True only when NUMBER_CLASS is 2.
                            If rsSysDate.Tables(0).Rows(0)("PRT_NOW").ToString = "0" Then
                                Dim fm_M5 As New fm_Message(1, "是否要列印發票?", 1)
                                fm_M5.btn_Ok.Text = "是"
                                fm_M5.btn_Cancel.Text = "否"
                                fm_M5.btn_Cancel.TabIndex = 1
                                If fm_M5.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                    pFlag = True
                                Else
                                    pFlag = False
                                End If
                                If pFlag Then
                                    '列印發票--HAS SAVE TO DB
                                    If NUMBER_CLASS = 2 Then
                                        numbercom = True
                                        NUM_PRINT.NUMBER_PRINT2()
                                    End If
                                Else
                                    numbercom = False
                                End If
                            Else
                                '列印發票--HAS SAVE TO DB
                                If NUMBER_CLASS = 2 Then
                                    numbercom = True
                                    NUM_PRINT.NUMBER_PRINT2()
                                End If
                            End If
                        End If
                    End If
                Else
                    numbercom = False
                End If

                ' Both bill routines below read PrtBill_SerNo, so it must be set before they run.
                PrtBill_SerNo = Trim(pSerNo_AddMeal)

                ' Each of the two printers is skipped when its name is blank. When its print-now
                ' flag is set, it prints without asking.
                If PRINT_HOT_USER = True Then
                    If print_hot_name = "" Then
                    Else
                        If print_hot_prt_now Then
                            Call pay_up_END()
                        Else
                            Dim fm_M2 As fm_Message = New fm_Message(1, "是否要列印結帳單?", 1)
                            fm_M2.btn_Ok.Text = "是"
                            fm_M2.btn_Cancel.Text = "否"
                            If fm_M2.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                pFlag_PrtBill = True
                            Else
                                pFlag_PrtBill = False
                            End If
                            If pFlag_PrtBill = False Then
                            Else
                                '列印結帳單--HAS SAVE TO DB
                                Call pay_up_END()
                            End If
                        End If
                    End If
                End If
                If PRINT_HOT_USER2 = True Then
                    If print_hot_name2 = "" Then
                    Else
                        If print_hot_prt_now2 Then
                            Call pay_up2_END()
                        Else
                            Dim fm_M3 As fm_Message = New fm_Message(1, "是否要列印標籤單?", 1)
                            fm_M3.btn_Ok.Text = "是"
                            fm_M3.btn_Cancel.Text = "否"
                            If fm_M3.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                pFlag_PrtBill = True
                            Else
                                pFlag_PrtBill = False
                            End If
                            If pFlag_PrtBill = False Then
                            Else
                                '列印結帳單--HAS SAVE TO DB
                                Call pay_up2_END()
                            End If
                        End If
                    End If
                End If

                '01.流水清單
                If numbercom = True Then
                    ' The current number and serial are captured before the counters advance.
                    ' These captured values are the ones stored on the order.
                    sRcpt_Num = v2_number
                    vRcpt_Ser_No = v2_serial
                    NUMBER_CLASS = 2
                    '-------發票邏輯-------
                    v2_number = Mid(sRcpt_Num, 8, 3)
                    If v2_number = "249" Or v2_number = "499" Or v2_number = "749" Or v2_number = "999" Then
                        UPDATE_RCPT_NUMBER("")
                        v2_number = ""
                        sPrintRCPT = ""
                    Else
                        v2_number = Format(v2_number + 1, "000")
                        v2_number = Mid(sRcpt_Num, 1, 7) + v2_number
                        UPDATE_RCPT_NUMBER(v2_number)
                    End If
                    ' The serial wraps from 9999 to 1 and is saved after every issued invoice.
                    v2_serial = v2_serial + 1
                    If v2_serial = 10000 Then
                        v2_serial = 1
                    End If
                    '----------發票----------

                    UPDATE_RCPT_SER_NO(v2_serial)
                Else
                    ' Without an invoice, the order stores an empty number, serial "-1" and
                    ' PRINT_RCPT 0. The "-1" also tells the label update further down to leave the
                    ' invoice count alone.
                    sRcpt_Num = ""
                    vRcpt_Ser_No = "-1"
                    NUMBER_CLASS = 0
                End If

                ' A member ID on the order screen marks the sale as discount class 2 and supplies
                ' VIP_NO.
                If Trim(fm_Order.lbl_vip_id.Text) <> "" Then
                    pTran_Type = "2"
                    pVIPNO = Trim(fm_Order.lbl_vip_id.Text)
                    '取得VIP_NO
                End If

                '132734
                Dim transaction As OleDbTransaction
                ' The master update, the detail status, the table release, the member transaction,
                ' the cash record and the quantity update all commit or roll back together.
                ' bCommitted keeps a failure in the later screen refresh from calling Rollback
                ' after Commit.
                transaction = Main_Form.fOraCon.OraCon.BeginTransaction
                Dim bCommitted As Boolean = False
                Try
                    ' Setting FINISHED to 1 closes the order, and P_ITEM takes the integer part of
                    ' txt_AMOUNT.
                    sSql = "Update TRAN_MAS_TMP Set " & _
                                  "CREDIT_CD_MON = '" & CType(fm09001_CREDIT_CD_MON, String) & "', " & _
                                  "TICKET_MON = '" & CType(fm09001_TICKET_MON, String) & "', " & _
                                  "VIP_NO = '" & Sql_Text(Trim(pVIPNO)) & "', " & _
                                  "DISC_CLASS = '" & pTran_Type & "', " & _
                                  "VIP_DISC_MON = '" & CType(fm09001_VIP_DISC_MON, String) & "', " & _
                                  "EXCEED_TICKET = '" & CType(fm09001_EXCEED_TICKET, String) & "', " & _
                                  "COUNTER_NO='" & Sql_Text(Trim(pCounterNo)) & "',   " & _
                                  "STN_NO='" & Sql_Text(Trim(STN_NO)) & "', " & _
                                  "SETTLE_ID='" & Sql_Text(Trim([GLOBAL].username)) & "', " & _
                                  "RCPT_ID='" & Sql_Text(Trim(pRCPTID)) & "', " & _
                                  "PRINT_RCPT='" & CType(NUMBER_CLASS, String) & "', " & _
                                  "RCPT_SER_NO='" & Sql_Text(vRcpt_Ser_No) & "', " & _
                                  "RCPT_NUMBER='" & Sql_Text(sRcpt_Num) & "', " & _
                                  "FINISHED = 1 ," & _
                                  "END_TIME=to_date('" & NOWDATE & "','yyyy/mm/dd hh24:mi:ss'), " & _
                                  "P_ITEM='" & Int(txt_AMOUNT.Text) & "'  " & _
                                  " Where SER_NO = '" & Sql_Text(Trim(pSerNo_AddMeal)) & "' "
                    Call Main_Form.fOraCon.UPDATE_SQL_TExecute(sSql, transaction)

                    '更新餐點狀態為已未服務
                    sSql = "Update TRAN_DET_TMP Set STATUS = 4  Where SER_NO = '" & Sql_Text(Trim(pSerNo_AddMeal)) & "' "
                    Call Main_Form.fOraCon.UPDATE_SQL_TExecute(sSql, transaction)

                    ' Frees the table so it shows as empty with no order attached.
                    sSql = "Update TABLE_INFO Set Status = 0, SER_NO ='' Where SER_NO ='" & Sql_Text(Trim(pSerNo_AddMeal)) & "'"
                    Call Main_Form.fOraCon.UPDATE_SQL_TExecute(sSql, transaction)
                    '132734

                    If Trim(fm_Order.lbl_vip_id.Text) <> "" Then
                        Call [GLOBAL].Fun_VIP_TRANS(Trim(pSerNo_AddMeal), Trim(fm_Order.lbl_vip_id.Text), fm09001_TOTAL_MON, Trim(fm_Order.lbl_Stn_No.Text), transaction)
                    End If

                    Call [GLOBAL].Get_Open_CashBox(0, [GLOBAL].pSerNo_AddMeal, fm09001_AR, fm09001_ACTUAL_MON, fm09001_CREDIT_CD_MON, fm09001_TICKET_MON, 0, fm09001_REFUND_MON, fm09001_EXCEED_TICKET, transaction)

                    '更新餐點為已結帳台數
                    Call [GLOBAL].Update_CUR_Qty([GLOBAL].pSerNo_AddMeal, transaction)
                    transaction.Commit()
                    bCommitted = True
                    '2009/09/06 start '133703
                    Dim sClass As String = fm_Order.dgv_PrdClass.CurrentRow.Cells(fm_Order.dgv_PrdClass.CurrentCell.ColumnIndex).Value
                    fm_Order.Show_PRD_Name_Shadow(If(sClass = "餐飲招待", sClass, Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", sClass)))
                    '2009/09/06 end
                    Call Refresh_Default_Data()
                    ' Type 1 opens the drawer without Fun_OPEN_CASHBOX writing its own log entry;
                    ' the transaction above already recorded the cash amounts.
                    Fun_OPEN_CASHBOX(1)
                Catch ex As Exception
                    If Not bCommitted Then transaction.Rollback()
                    Dim fm_M1 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                    fm_M1.ShowDialog()
                End Try
                ' The invoice was printed and its number stored either way. Only an issued
                ' invoice advances the shown number and lowers the remaining count. Below 10 the
                ' count turns red.
                If vRcpt_Ser_No <> "-1" Then
                    '2009/9/17 start ---
                    fm_Order.lbl_RCPT_Number.Text = AddRCPTNumber(fm_Order.lbl_RCPT_Number.Text)
                    fm_Order.Label2.Text = Int(Mid(fm_Order.Label2.Text, 1, fm_Order.Label2.Text.Length)) - 1
                    If Int(fm_Order.Label2.Text) < 10 Then
                        fm_Order.Label2.ForeColor = Color.Red
                    Else
                        fm_Order.Label2.ForeColor = fm_Order.lbl_RCPT_Number.ForeColor
                    End If
                    '2009/9/17 end
                End If
                ' After a rollback the order stays on screen to be settled again.
                If Not bCommitted Then Exit Sub
                ' pSerNo_AddMeal is cleared before Refresh_Data, so the order screen reloads with
                ' no current order.
                vCash = 0
                pFlag_AddMeal = False
                pSerNo_AddMeal = ""


                fm_04_006_OrderMeal2.Refresh_Data(pSerNo_AddMeal)
                fm_Order.lbl_Rcpt_Id.Text = ""
                fm_Order.Fun_TAKEOUT("")
                fm_Order.lbl_credit_id.Text = ""
                fm_Order.lbl_vip_id.Text = ""

                fm_04_006_OrderMeal2.lbl_msg.Visible = True
                ' Change is shown only when the refund is positive; otherwise a plain thank-you
                ' message is used.
                If vCASH_MON > 0 Then
                    sMsg = sMsg & "　結帳完成！找零：" & Trim(vCASH_MON.ToString) & "元"
                Else
                    sMsg = sMsg & "　結帳完成！謝謝光臨!"
                End If

                fm_04_006_OrderMeal2.Show_Message(sMsg)
                ' Resets the customer display to its welcome prompt for the next order.
                CustomDisplay(2, Chr(14) & "歡迎光臨", "<<請點餐>>", "", "")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Removes the highlighted line from the order grid, but only when the previous form is the
    ''' order-meal form and its grid has rows.
    ''' </summary>
    Private Sub Fun_DEL_MEAT()
        Dim sSql As String
        Dim rsdata As New DataSet
        Dim pSer_No As String = ""
        Dim pM_Item As String = ""
        Dim pS_Item As String = ""
        Dim pPrdName As String
        If temp_old_form_l.Name = "fm_04_006_OrderMeal2" Then
            If fm_04_006_OrderMeal2.grd_view1.Rows.Count < 1 Then
                Exit Sub
            End If
            ' The row is identified by SER_NO, M_ITEM and S_ITEM together, and the same three keys
            ' limit the DELETE to that one line.
            pSer_No = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
            pM_Item = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
            pS_Item = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value
            pPrdName = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("PRD_NAME").Value.ToString.Trim

            sSql = "DELETE FROM TRAN_DET_TMP where SER_NO = '" & Sql_Text(pSer_No) & "' and M_ITEM = '" & Sql_Text(pM_Item) & "' and S_ITEM = '" & Sql_Text(pS_Item) & "' "
            ' This delete runs on its own outside any transaction, and the grid is reloaded
            ' straight after so it matches the table.
            Call Main_Form.fOraCon.UPDATE_SQL_Execute(sSql)
            fm_04_006_OrderMeal2.Refresh_Data(pSer_No)
            ' Any bill discount is dropped once an item is removed, and the cashier is told to
            ' choose it again at checkout.
            If fm09001_DISC_MON > 0 Then
                fm09001_DISC_MON = 0
                Call Fun_PopupMessage("取消折扣!結帳時請重新選擇!")
            End If

            ' With a member on the order, the member pricing step runs again over the changed
            ' items.
            If Trim(fm_Order.lbl_vip_id.Text) <> "" Then
                Call [GLOBAL].Fun_VIP_STEP()
            End If

            fm_04_006_OrderMeal2.lbl_msg.Visible = True
            fm_04_006_OrderMeal2.Show_Message("刪除餐點：" & pPrdName)
            ' The customer display shows the removed item and the new subtotal taken from
            ' fm09001_AR.
            CustomDisplay(5, Chr(14) & "餐點：" & pPrdName, Chr(14) & "<<已取消>>", Chr(14) & "小計：" & fm09001_AR & " 元", "")
        End If
    End Sub
    ''' <summary>
    ''' Pulses the cash drawer through direct port I/O. iOpenType 0 also writes an open record,
    ''' while checkout passes 1.
    ''' </summary>
    Private Sub Fun_OPEN_CASHBOX(ByVal iOpenType As Integer)

        Dim val As Long   ' 輸入口的數據 
        Dim flag As Boolean

        ' 檢查動態鏈結程式庫是否已安裝	
        If InitializeWinIo() = False Then
            Dim fm_M As New fm_Message(0, "WinIO Initial 失敗!!!", 0)
            fm_M.ShowDialog()
            Exit Sub
        End If

        ' In_port, Out_port and the P1_* values are hex text, parsed with an &H prefix. One byte
        ' is read here, and two-byte values are written below.
        flag = GetPortVal(CUShort("&H" & In_port), val, 1)  ' 讀入输入口的數據 (位組0-7).
        If flag = False Then
            Dim fm_M As New fm_Message(2, "與錢箱連線失敗!!!", 0)
            fm_M.ShowDialog()
            Exit Sub
        End If
        '判斷是否有錢箱打開過,若有則順序為先關再打開
        If (val And CLng("&H" & P1_SBit)) Then
        Else
            SetPortVal(CUShort("&H" & Out_port), CUInt("&H" & Trim(P1_Close)), 2)  ' 輸出數據到端口
        End If
        SetPortVal(CUShort("&H" & Out_port), CUInt("&H" & Trim(P1_Open)), 2)  ' 輸出數據到端口
        ' The open value is held for one second, then close is sent and held for another second.
        ' This blocks the calling thread for about two seconds.
        System.Threading.Thread.Sleep(1000)
        SetPortVal(CUShort("&H" & Out_port), CUInt("&H" & Trim(P1_Close)), 2)  ' 輸出數據到端口
        System.Threading.Thread.Sleep(1000)
        If iOpenType = 0 Then Call Write_Open_CashBox_Log(1, "", 0, 0, 0, 0, 0, 0)
        'Some times windows thread updates the WinIo driver causing the driver to hang. 
        ' 釋放動態鏈結程式庫, 此時不能再調用函數.
        If ShutdownWinIo() = False Then
            Dim fm_M As New fm_Message(0, "WinIO ShutDown 失敗!!!", 0)
            fm_M.ShowDialog()
        End If
    End Sub
    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a quoted SQL literal; a'b becomes a''b.
    ''' </summary>
    Private Shared Function Sql_Text(ByVal sValue As String) As String
        Return Replace(sValue, "'", "''")
    End Function
End Class
