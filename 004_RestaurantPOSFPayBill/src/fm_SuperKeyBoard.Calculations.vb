Imports System.Data.OleDb
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every valid header line (S_ITEM 0, INVALID 0) for pSerNo_AddMeal and then the
    ''' order total in TRAN_MAS_TMP, all inside one transaction, so a failure at any step leaves
    ''' both tables as they were.
    ''' </summary>
    Private Sub Cal_Tran_Det_Tmp_Data()
        '目前商品單價
        Dim intTRAN_DET_TMP_PRICE As Integer
        Dim intTRAN_DET_TMP_AMOUNT As Integer
        Dim intTRAN_DET_TMP_M As Integer
        Dim strTRAN_DET_TMP_FV As String
        Dim strTRAN_DET_TMP_TC As String
        Dim intTRAN_DET_TMP_DIF_MON As Integer
        Dim intTRAN_DET_TMP_COMMISSION_MON As Integer
        Dim intTOTAL_MON As Integer
        Dim stsqlCommission As String
        Dim intG_Item_Rec_Cnt As Integer
        Dim intI_Item_Rec_Cnt As Integer
        Dim adTran As OleDbTransaction
        Dim intD_MON_OUT As Integer
        Dim intTotal_MEM_DISC As Integer
        Dim intTicket_MON As Integer
        Dim intT_MON As Integer
        Dim intSERVICE_FEE As Integer
        Dim intTax_Mon As Integer
        Dim intNot_Tax_Mon As Integer
        Dim intTOTAL_TAX_MON As Integer
        Dim inti_SERVICE_FEE As Integer

        Dim ds As New DataSet
        Dim ds2 As New DataSet
        intTRAN_DET_TMP_PRICE = 0
        intTRAN_DET_TMP_AMOUNT = 0
        intTRAN_DET_TMP_COMMISSION_MON = 0
        intTRAN_DET_TMP_DIF_MON = 0
        intTax_Mon = 0
        intNot_Tax_Mon = 0
        intTicket_MON = 0
        inti_SERVICE_FEE = 0
        intTOTAL_MON = 0
        intTotal_MEM_DISC = 0
        intD_MON_OUT = 0
        intTOTAL_TAX_MON = 0
        intSERVICE_FEE = 0
        ' Every select and update below passes adTran, so all of them belong to this one
        ' transaction.
        adTran = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            ' Component lines (S_ITEM above 0) are left out here. A set's header line pulls their
            ' amounts in through the second query.
            stsqlCommission = "Select M_ITEM, S_ITEM, PRD_ID, PRD_NAME, PRICE, AMOUNT, COMBO_FLAG, DISC_MON, DIF_MON, TAX_MON, TAX_FREE, FLAVOR_ITEM, TRAN_CLASS From TRAN_DET_TMP Where SER_NO = '" & Trim(pSerNo_AddMeal) & "' And S_ITEM = 0 And INVALID = 0 Order By M_ITEM, S_ITEM, FLAVOR_ITEM "
            Call Main_Form.fOraCon.SELECT_SQL_TExecute(ds, stsqlCommission, adTran)

            For intG_Item_Rec_Cnt = 0 To ds.Tables(0).Rows.Count - 1

                intTRAN_DET_TMP_PRICE = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("PRICE"))
                intTRAN_DET_TMP_AMOUNT = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("AMOUNT"))
                intTRAN_DET_TMP_M = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("M_ITEM").ToString)
                strTRAN_DET_TMP_FV = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("FLAVOR_ITEM").ToString)
                strTRAN_DET_TMP_TC = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("TRAN_CLASS").ToString)
                intTRAN_DET_TMP_COMMISSION_MON = 0
                intTRAN_DET_TMP_DIF_MON = 0
                intTax_Mon = 0
                intNot_Tax_Mon = 0
                ' A set header takes its discount, difference and tax from its component lines.
                ' Any other line uses the values already stored on its own row.
                If Trim(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("COMBO_FLAG").ToString) = "1" Then  '為Combo
                    stsqlCommission = "Select DISC_MON, DIF_MON, TAX_MON, TAX_Free  From TRAN_DET_TMP " & _
                                      "Where SER_No = '" & Trim(pSerNo_AddMeal) & "' And M_ITEM = " & intTRAN_DET_TMP_M & " And S_ITEM > 0 And INVALID = 0 Order By S_ITEM "
                    Call Main_Form.fOraCon.SELECT_SQL_TExecute(ds2, stsqlCommission, adTran)

                    For intI_Item_Rec_Cnt = 0 To ds2.Tables(0).Rows.Count - 1
                        '算 價差
                        intTRAN_DET_TMP_COMMISSION_MON = intTRAN_DET_TMP_COMMISSION_MON + Int(Trim(ds2.Tables(0).Rows(intI_Item_Rec_Cnt)("DISC_MON")))
                        ' Only positive differences are added. A component with DIF_MON 0 or below
                        ' adds nothing to the set's difference.
                        If Int(Trim(ds2.Tables(0).Rows(intI_Item_Rec_Cnt)("DIF_MON"))) > 0 Then
                            intTRAN_DET_TMP_DIF_MON = intTRAN_DET_TMP_DIF_MON + Int(Trim(ds2.Tables(0).Rows(intI_Item_Rec_Cnt)("DIF_MON")))
                        End If
                        intTax_Mon = intTax_Mon + Int(Trim(ds2.Tables(0).Rows(intI_Item_Rec_Cnt)("TAX_MON")))
                        intNot_Tax_Mon = intNot_Tax_Mon + Int(Trim(ds2.Tables(0).Rows(intI_Item_Rec_Cnt)("TAX_FREE")))
                    Next
                    ' Clearing ds2 empties it so the next set's component query starts with no
                    ' rows from this one.
                    ds2.Clear()
                    ' In a set, the discount and difference are multiplied by AMOUNT. Example:
                    ' price 200, amount 2, component discounts totalling 10, differences 30 and
                    ' -5, no tax: (200 - 10 + 30 + 0 - 0) * 2 = 440.
                    intT_MON = (intTRAN_DET_TMP_PRICE - intTRAN_DET_TMP_COMMISSION_MON + intTRAN_DET_TMP_DIF_MON + intTax_Mon - intNot_Tax_Mon) * intTRAN_DET_TMP_AMOUNT

                    ' The sums go back onto the header row with FLAVOR_ITEM 0, so the next run
                    ' reads them from there again.
                    stsqlCommission = "Update TRAN_DET_TMP Set DISC_MON = " & intTRAN_DET_TMP_COMMISSION_MON & ", DIF_MON = " & intTRAN_DET_TMP_DIF_MON & ", TAX_MON = " & intTax_Mon & ", TAX_FREE = " & intNot_Tax_Mon & ",  TOTAL_MON = " & intT_MON & "  " & _
                                      "Where SER_NO = '" & Trim(pSerNo_AddMeal) & "' And M_ITEM = " & intTRAN_DET_TMP_M & " And S_ITEM = 0 AND FLAVOR_ITEM = 0 "
                    Call Main_Form.fOraCon.UPDATE_SQL_TExecute(stsqlCommission, adTran)

                    intTicket_MON = intTicket_MON + intT_MON
                    intTotal_MEM_DISC = intTotal_MEM_DISC + intTRAN_DET_TMP_COMMISSION_MON
                    intD_MON_OUT = intD_MON_OUT + intTRAN_DET_TMP_DIF_MON
                    intTOTAL_TAX_MON = intTOTAL_TAX_MON + intTax_Mon * intTRAN_DET_TMP_AMOUNT
                    intSERVICE_FEE = intSERVICE_FEE + intNot_Tax_Mon * intTRAN_DET_TMP_AMOUNT
                Else
                    intTRAN_DET_TMP_COMMISSION_MON = ds.Tables(0).Rows(intG_Item_Rec_Cnt)("DISC_MON")
                    intTRAN_DET_TMP_DIF_MON = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("DIF_MON"))
                    intTax_Mon = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("TAX_MON"))
                    intNot_Tax_Mon = Int(ds.Tables(0).Rows(intG_Item_Rec_Cnt)("TAX_FREE"))
                    ' For a line that is not a set, the discount and difference are applied once,
                    ' not per unit. Example: price 100, amount 3, discount 20, difference 10, no
                    ' tax: 300 - 20 + 10 = 290.
                    intT_MON = (intTRAN_DET_TMP_PRICE + intTax_Mon - intNot_Tax_Mon) * intTRAN_DET_TMP_AMOUNT - intTRAN_DET_TMP_COMMISSION_MON + intTRAN_DET_TMP_DIF_MON
                    ' This matches by M_ITEM and FLAVOR_ITEM without S_ITEM. Every row of that
                    ' item with the same flavor number gets the same DISC_MON and TOTAL_MON.
                    stsqlCommission = "Update TRAN_DET_TMP Set DISC_MON = " & intTRAN_DET_TMP_COMMISSION_MON & ", TOTAL_MON = " & intT_MON & " " & _
                                      "Where SER_NO = '" & Trim(pSerNo_AddMeal) & "' And M_ITEM = " & intTRAN_DET_TMP_M & " AND FLAVOR_ITEM = '" & strTRAN_DET_TMP_FV & "' "
                    Call Main_Form.fOraCon.UPDATE_SQL_TExecute(stsqlCommission, adTran)


                    ' The same five running sums are kept in both branches. Tax and tax-free
                    ' amounts are scaled by AMOUNT, while the discount and difference sums are
                    ' not.
                    intTicket_MON = intTicket_MON + intT_MON
                    intTotal_MEM_DISC = intTotal_MEM_DISC + intTRAN_DET_TMP_COMMISSION_MON
                    intD_MON_OUT = intD_MON_OUT + intTRAN_DET_TMP_DIF_MON
                    intTOTAL_TAX_MON = intTOTAL_TAX_MON + intTax_Mon * intTRAN_DET_TMP_AMOUNT
                    intSERVICE_FEE = intSERVICE_FEE + intNot_Tax_Mon * intTRAN_DET_TMP_AMOUNT
                End If

            Next
            ds.Clear()
            '算服務費
            If objIniFile.GetString("服務費設定", "是否收服務費", "") = "0" Then '是否SERVICE_FEE=0不收 1收
                inti_SERVICE_FEE = intTicket_MON * 0
            Else
                ' The ini rate is a percentage of the item total. Example: item total 1000 with
                ' rate 10 gives 1000 * 10 / 100 = 100, then passed through format0.
                inti_SERVICE_FEE = format0(intTicket_MON * Int(objIniFile.GetString("服務費設定", "服務費額度", "")) / 100)
            End If

            intTOTAL_MON = intTicket_MON + inti_SERVICE_FEE
            ' intSERVICE_FEE holds the summed tax-free amount and is written to TOTAL_TAX_FREE.
            ' The actual service fee is inti_SERVICE_FEE.
            stsqlCommission = "Update TRAN_MAS_TMP Set MON1 = " & intTicket_MON & ", SERVICE_FEE = " & inti_SERVICE_FEE & ", TOTAL_MON = " & intTOTAL_MON & ", " & _
                                        "TOTAL_DISC_MON = " & intTotal_MEM_DISC & ", TOTAL_DIF_MON = " & intD_MON_OUT & ", TOTAL_TAX_MON = " & intTOTAL_TAX_MON & ", TOTAL_TAX_FREE = " & intSERVICE_FEE & "  " & _
                                        "Where SER_NO = '" & Trim(pSerNo_AddMeal) & "' "
            Call Main_Form.fOraCon.UPDATE_SQL_TExecute(stsqlCommission, adTran)


            adTran.Commit()
        Catch ex As Exception
            ' The rollback also undoes the line updates already made, so TRAN_DET_TMP and
            ' TRAN_MAS_TMP stay consistent with each other.
            adTran.Rollback()
            Dim fmMsg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fmMsg.ShowDialog()
        End Try
        ds2 = Nothing
        ds = Nothing
    End Sub
    ''' <summary>
    ''' Works only on the shared fm09001_* fields. It reads the total, the discounts, the ticket and
    ''' the cash and card amounts, and sets the amount due, the outstanding amount, the refund and
    ''' the excess ticket value.
    ''' </summary>
    Public Sub Cal_AR_Mon()
        If fm09001_TOTAL_MON > fm09001_TICKET_MON Then
            '算A.R.
            fm09001_EXCEED_TICKET = 0
            ' Example: total 500, discount 50, VIP discount 0, ticket 100, cash 400, card 0. AR is
            ' 450, DT_AR is 350 and OA is -50. The next branch then gives a refund of 50 and sets
            ' OA to 0.
            fm09001_AR = (fm09001_TOTAL_MON - fm09001_DISC_MON - fm09001_VIP_DISC_MON)
            fm09001_DT_AR = fm09001_AR - fm09001_TICKET_MON
            fm09001_OA = fm09001_DT_AR - fm09001_ACTUAL_MON - fm09001_CREDIT_CD_MON
            ' The ticket covers more than the discounted total. All cash and card money is then
            ' refunded.
            If fm09001_DT_AR < 0 Then
                '退錢
                fm09001_EXCEED_TICKET = fm09001_TICKET_MON - fm09001_AR
                fm09001_REFUND_MON = fm09001_ACTUAL_MON + fm09001_CREDIT_CD_MON
            Else
                ' When cash is 0, the payment is by card only, so no change is given even if the
                ' card overpays.
                If fm09001_ACTUAL_MON + fm09001_CREDIT_CD_MON >= fm09001_DT_AR Then
                    '退錢
                    If fm09001_ACTUAL_MON = 0 Then '現金為0代表只用credit CARD
                        fm09001_REFUND_MON = 0
                    Else
                        fm09001_REFUND_MON = fm09001_ACTUAL_MON + fm09001_CREDIT_CD_MON - fm09001_DT_AR
                    End If

                    fm09001_OA = 0
                End If
            End If
        Else
            ' When the ticket covers the whole total, AR and DT_AR are cleared only if the total
            ' is 0. Otherwise they keep their earlier values.
            fm09001_EXCEED_TICKET = fm09001_TICKET_MON - (fm09001_TOTAL_MON - fm09001_DISC_MON - fm09001_VIP_DISC_MON)
            fm09001_OA = 0
            If fm09001_TOTAL_MON = 0 Then
                fm09001_AR = 0
                fm09001_DT_AR = 0
                fm09001_OA = 0
            End If
            '算退錢
            If fm09001_ACTUAL_MON = 0 Then
                fm09001_REFUND_MON = 0
            Else
                ' OA is always 0 on this path, so the refund equals the cash paid.
                fm09001_REFUND_MON = fm09001_ACTUAL_MON - fm09001_OA
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears every payment entry but leaves the totals and discounts. It then reloads the order
    ''' lines and shows fm09001_AR as it stands after Fun_MON_AMOUNT runs.
    ''' </summary>
    Public Sub Repeat_Settle()
        fm09001_CREDIT_CD_MON = 0
        fm09001_TICKET_MON = 0
        fm09001_DT_AR = 0
        fm09001_ACTUAL_MON = 0
        fm09001_REFUND_MON = 0
        fm09001_EXCEED_TICKET = 0
        fm09001_VIP_DISC_MON = 0
        fm09001_OA = 0
        Call fm_04_006_OrderMeal2.Refresh_Data(pSerNo_AddMeal)
        Call Fun_MON_AMOUNT()
        ' The order of the calls matters. The subtotal sent to the customer display is read only
        ' after the refresh and recalculation above.
        Call CustomDisplay(5, Chr(14), Chr(14), Chr(14) & "小計：" & fm09001_AR & " 元", "")
    End Sub

    ''' <summary>
    ''' Only an OK from the confirmation dialog logs out. Any other result leaves the current user
    ''' signed in.
    ''' </summary>
    Private Sub Fun_Logout()
        Dim Value As Boolean
        Dim MsgForm As New fm_Message(1, "確定要登出?", 1)


        If MsgForm.ShowDialog() = DialogResult.OK Then
            Value = True
        Else
            Value = False
        End If

        If Value Then
            Call Ins_Trace_Log("登出", username, "使用者<" & username & ">登出", "User")
            ' This blocks the UI thread for one second before the login dialog opens.
            Call Threading.Thread.Sleep(1000)
            fm_Login.ShowDialog()
            ' username is read after fm_Login closes, so the privileges and the login log entry
            ' use whatever name it holds then.
            Main_Form.Priv_Reload(Get_Dsc("UCODE", T_ACCOUNT, "UNAME", username))
            Call Ins_Trace_Log("登入", username, "使用者<" & username & ">登入", "User")


        End If

    End Sub
    ''' <summary>
    ''' Stacks small popup forms at the bottom-right of a 1024 by 768 area. The newest popup is at
    ''' the bottom, and each earlier one sits one popup height higher.
    ''' </summary>
    Sub Fun_PopupMessage(ByVal pMsg As String)
        Dim i As Integer
        PopupMessage_Count += 1
        PopupMessage_Now_Count += 1
        ' When no popup is counted as open, numbering restarts at slot 1. temp_pp must have an
        ' element at index PopupMessage_Count.
        If PopupMessage_Now_Count = 1 Then
            PopupMessage_Count = 1
        End If
        temp_pp(PopupMessage_Count) = New fm_PopupMessage
        temp_pp(PopupMessage_Count).lbl_Msg.Text = pMsg
        ' The width grows with the text. Example: a 4-character message gives 4 * 25 + 30 = 130.
        temp_pp(PopupMessage_Count).Width = pMsg.Length * 25 + 30
        temp_pp(PopupMessage_Count).Height = 54
        temp_pp(PopupMessage_Count).Show()
        temp_pp(PopupMessage_Count).TopMost = True

        ' Example with three popups of height 54: slot 1 is at y 606, slot 2 at 660 and slot 3 at
        ' 714. Each is right-aligned to x 1024 minus its width.
        For i = 1 To PopupMessage_Count
            temp_pp(i).Location = New Point(1024 - temp_pp(i).Width, 768 - temp_pp(i).Height * (PopupMessage_Count - i + 1))
        Next
    End Sub
    ''' <summary>
    ''' Slots 1 to 10 are filled. Slot 0 is never used, and Fun_PopupMessage replaces a slot's form
    ''' each time it shows a message.
    ''' </summary>
    Private Sub Preload_PopupMessages()
        Dim i As Integer
        For i = 1 To 10
            temp_pp(i) = New fm_PopupMessage
        Next

    End Sub

    Private Sub dgv_MainBtn_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainBtn.CellContentClick

    End Sub

    ''' <summary>
    ''' Typing is capped at 16 characters, with Backspace still allowed. Enter then passes either a
    ''' card string with a %B prefix or a 16-character entry to Fun_CREDIT_CARD.
    ''' </summary>
    Private Sub txt_Info_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Info.KeyPress
        If e.KeyChar <> Chr(Keys.Enter) Then
            If txt_Info.Text.Length < 16 Then
                Call Number_Only3(e)
            Else
                If e.KeyChar <> Chr(Keys.Back) Then
                    e.Handled = True
                End If
            End If
        Else
            ' The two prefix characters are dropped and the next 16 kept. The text is then
            ' cleared, so the length check below does not run the card handling a second time.
            If Mid(txt_Info.Text, 1, 2) = "%B" Then
                txt_Info.Text = Mid(txt_Info.Text, 3, 16)
                Call Fun_CREDIT_CARD()
                txt_Info.Text = ""
            End If
            ' Text longer than 16 characters is cut to its first 16 before processing. Shorter
            ' text is left in the box untouched.
            If txt_Info.Text.Length >= 16 Then
                txt_Info.Text = Mid(txt_Info.Text, 1, 16)
                Call Fun_CREDIT_CARD()
                txt_Info.Text = ""
            End If
        End If
    End Sub
End Class
