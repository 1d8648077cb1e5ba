' Settles the open bill by credit card. It requires a card number and the user's confirmation,
' including when cash was already taken. It moves the whole outstanding amount to the card,
' recomputes totals with Cal_AR_Mon and shows them on the order screen. It may print an invoice
' and a label and advances the stored invoice number and serial. Then one transaction closes the
' bill, frees its table and records VIP, cash-box and quantity data. State is shared through
' module globals such as pSerNo_AddMeal, the fm09001_ amounts, numbercom and the GlobalVB invoice
' counters.
Partial Public Class fm_SuperKeyBoard
	Inherits System.Windows.Forms.Form

#Region "宣告區"
#End Region
#Region "讀取 單頭檔資料(TRAN_MAS)"
	Private Sub Fun_CREAD_BILL()
		Dim ds_AR_TranDet As New DataSet
		Dim sqlstr As String = ""
		Dim msg As String = ""
		Dim pFlag_1 As Boolean = False
		Dim pFlag_2 As Boolean = False
		Dim pFlag_3 As Boolean = False
		Dim allmeal As String = "1"
		Dim OUT_NUMBER As String
		Dim sRcptSerNo As String
		Dim ds_Peri As New DataSet

		' With no card number on the order form the method stops after a message, before any read
		' or write.
		If fm_Order.lbl_credit_id.Text = "" Then
			Dim msg_Dlg As New fm_Message(0, "請先輸入信用卡號!!!", 0)
			msg_Dlg.ShowDialog()
			Exit Sub
		End If

		Dim pActive_flag As Boolean = False
		' A bill counts as active only if it is neither finished nor invalid; doubled quotes keep
		' a quote in the serial from ending the SQL literal.
		sqlstr = "Select * From TRAN_MAS_TMP " & _
				 "Where SER_NO = '" & _
				 Replace(Trim(pSerNo_AddMeal), "'", "''") & _
			   "' And FINISHED = 0 And INVALID = 0 "

		Main_Form.fOraCon.SELECT_SQL_Execute(ds_AR_TranDet, sqlstr)
		If ds_AR_TranDet.Tables(0).Rows.Count = 0 Then
			pActive_flag = False
		Else
			pActive_flag = True
		End If

		' If cash was already recorded, the user must accept settling by card instead; declining
		' clears the card number and stops, so this path never mixes card and cash.
		If fm09001_ACTUAL_MON <> 0 Then
			Dim msg_Dlg As New fm_Message(1, "已收現金：" & fm09001_ACTUAL_MON & "元，應收金額將改以刷卡方式結帳?", 1)
			msg_Dlg.btn_Ok.Text = "是"
			msg_Dlg.btn_Cancel.Text = "否"
			If msg_Dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
				pFlag_1 = True
			Else
				pFlag_1 = False
			End If
			If pFlag_1 = False Then
				Dim msg_Dlg3 As New fm_Message(0, "刷卡/結帳不可與現金合用!!!", 0)
				msg_Dlg3.ShowDialog()
				fm_Order.lbl_credit_id.Text = ""
				Exit Sub
			End If
		End If

		' All settling happens inside this check; with no active bill the method ends having
		' changed nothing.
		If pActive_flag = True Then
			Dim msg_Dlg2 As New fm_Message(1, "確定要結帳出據完成?", 1)
			If msg_Dlg2.ShowDialog() = Windows.Forms.DialogResult.OK Then
				pFlag_2 = True
			Else
				pFlag_2 = False
			End If

			' On cancel the outstanding amount goes back into the cash text and the bill stays
			' open.
			If pFlag_2 = False Then
				txt_CASH.Text = fm09001_OA
				Exit Sub
			End If
			' The whole outstanding amount becomes the card amount before Cal_AR_Mon recomputes,
			' so fm09001_OA then holds what is still owed; a negative result is shown as 0.
			fm09001_CREDIT_CD_MON = fm09001_OA
			txt_Info.Text = ""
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
			fm_04_006_OrderMeal2.lbl_ACTUAL_MON.Text = fm09001_CREDIT_CD_MON

			' The time comes from the database server rather than the local clock and is later
			' stored as END_TIME.
			sqlstr = "Select to_char(sysdate,'yyyy/MM/dd hh24:mi:ss') LT From Dual"
			Main_Form.fOraCon.SELECT_SQL_Execute(ds_Peri, sqlstr)
			NOWDATE = ds_Peri.Tables(0).Rows(0).Item("LT").ToString.Trim
			' An invoice is considered only when the net is above zero; e.g. total 500, ticket
			' 100, discounts 50 and 0 give 350, so the printer settings are read.
			If Val(fm09001_TOTAL_MON - fm09001_TICKET_MON - fm09001_DISC_MON - fm09001_VIP_DISC_MON) > 0 Then
				sqlstr = "Select * FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID = '1'"
				Main_Form.fOraCon.SELECT_SQL_Execute(ds_Peri, sqlstr)
				' numbercom ends true only when the row exists, is in use and printing runs with
				' NUMBER_CLASS 2; every other branch leaves it false.
				If ds_Peri.Tables(0).Rows.Count = 0 Then
					numbercom = False
				Else
					If ds_Peri.Tables(0).Rows(0).Item("START_USING").ToString = "0" Then
						numbercom = False
					Else
						' Label2 holds the count of invoices left; at zero the method stops before
						' any database change.
						If Int(fm_Order.Label2.Text) = 0 Then
							Dim msg_Dlg3 As New fm_Message(0, "已無發票,請先對執新發票!!", 0)
							msg_Dlg3.ShowDialog()
							Exit Sub
						End If
						' PRT_NOW "0" asks the user first; any other value prints without asking.
						If ds_Peri.Tables(0).Rows(0).Item("PRT_NOW").ToString = "0" Then
							Dim msg_Dlg As New fm_Message(1, "是否要列印發票?", 1)
							msg_Dlg.btn_Ok.Text = "是"
							msg_Dlg.btn_Cancel.Text = "否"
							msg_Dlg.btn_Cancel.TabIndex = 1
							If msg_Dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
								pFlag_3 = True
							Else
								pFlag_3 = False
							End If
							If pFlag_3 = True Then
								If NUMBER_CLASS = 2 Then
									numbercom = True
									NUMBER_PRINT2()
								End If
							Else
								numbercom = False
							End If
						Else
							If NUMBER_CLASS = 2 Then
								numbercom = True
								NUMBER_PRINT2()
							End If
						End If
					End If
				End If
			Else
				numbercom = False
			End If
			PrtBill_SerNo = Trim(pSerNo_AddMeal)
			pay_up_END()
			' A label prints only when a printer name is set; print_hot_prt_now2 true prints
			' without asking, otherwise pFlag_1 is reused for the answer.
			If PRINT_HOT_USER2 = True Then
				If print_hot_name2 = "" Then
				Else
					If print_hot_prt_now2 = True Then
						'* 0:列印 , 1:不列印
						pay_up2_END()
					Else
						Dim msg_Dlg3 As New fm_Message(1, "是否要列印標籤單?", 1)
						msg_Dlg3.btn_Ok.Text = "是"
						msg_Dlg3.btn_Cancel.Text = "否"
						If msg_Dlg3.ShowDialog() = Windows.Forms.DialogResult.OK Then
							pFlag_1 = True
						Else
							pFlag_1 = False
						End If
						If pFlag_1 = False Then
						Else
							pay_up2_END()
						End If
					End If
				End If
			End If
			' The last three of ten characters are the running part; e.g. ending "123" becomes
			' "124" with the first seven kept. At 249, 499, 749 or 999 the stored next number is
			' cleared instead.
			If numbercom = True Then
				OUT_NUMBER = GlobalVB.v2_number      '發票號碼
				sRcptSerNo = GlobalVB.v2_serial      '發票流水號
				GlobalVB.NUMBER_CLASS = 2
				GlobalVB.v2_number = Mid(OUT_NUMBER, 8, 3)

				'新發票需預留兩張
				'實際使用時':249,499,749,999張,上述皆是'一組'的最後一張
				If v2_number = "249" Or v2_number = "499" Or v2_number = "749" Or v2_number = "999" Then
					UPDATE_RCPT_NUMBER("") '09/03
					GlobalVB.v2_number = ""
					sPrintRCPT = ""
				Else
					GlobalVB.v2_number = Format(CDbl(GlobalVB.v2_number) + 1, "000")
					GlobalVB.v2_number = Mid(OUT_NUMBER, 1, 7) & GlobalVB.v2_number
					UPDATE_RCPT_NUMBER(GlobalVB.v2_number) '09/03
				End If

				' The serial wraps to 1 on reaching 10000, e.g. 9999 goes to 1.
				GlobalVB.v2_serial = CDbl(GlobalVB.v2_serial) + 1	'修改 01/01
				If CDbl(GlobalVB.v2_serial) = 10000 Then	'依規定流水號不可能會超過5位數
					GlobalVB.v2_serial = 1
				End If
				UPDATE_RCPT_SER_NO(GlobalVB.v2_serial)	'09/03
			Else
				' Without an invoice the serial is stored as "-1", which later decides whether the
				' invoice labels change.
				OUT_NUMBER = ""
				sRcptSerNo = "-1"
				GlobalVB.NUMBER_CLASS = 0
			End If
			' A VIP id switches DISC_CLASS from "1" to "2" and sets pVIPNO.
			If Trim(fm_Order.lbl_vip_id.Text) <> "" Then
				allmeal = "2"
				pVIPNO = Trim(fm_Order.lbl_vip_id.Text)
			End If
			Dim transaction As OleDb.OleDbTransaction
			Dim pCommitted As Boolean = False
			' pCommitted separates a failure before commit, which is rolled back, from one in the
			' screen steps after it, when the data is already saved.
			transaction = Main_Form.fOraCon.OraCon.BeginTransaction()
			Try
				'****************************************************************
				'MAS_TMP檔中 AR_MON 增加 pAR_MON(註銷餐點金額)
				sqlstr = "Update TRAN_MAS_TMP Set " & _
						 "CREDIT_CD_MON = '" & _
						 fm09001_CREDIT_CD_MON & _
					   "', " & _
					   "TICKET_MON = '" & _
					   fm09001_TICKET_MON & _
					   "', " & _
					   "VIP_NO = '" & _
					   Replace(pVIPNO, "'", "''") & _
					   "', " & _
					   "DISC_CLASS = '" & _
					   allmeal & _
					   "', " & _
					   "VIP_DISC_MON = '" & _
					   fm09001_VIP_DISC_MON & _
					   "', " & _
					   "EXCEED_TICKET = '" & _
					   fm09001_EXCEED_TICKET & _
					   "', " & _
					   "CREDIT_CARD = '" & _
					   Replace(fCREDIT_CARD, "'", "''") & _
					   "', " & _
					   "COUNTER_NO='" & _
					   Replace(Trim(pCounterNo), "'", "''") & _
					   "',   " & _
					   "STN_NO='" & _
					   Replace(Trim(STN_NO), "'", "''") & _
					   "', " & _
					   "SETTLE_ID='" & _
					   Replace(Trim(username), "'", "''") & _
					   "', " & _
					   "RCPT_ID='" & _
					   Replace(Trim(pRCPTID), "'", "''") & _
					   "', " & _
					   "PRINT_RCPT='" & _
					   GlobalVB.NUMBER_CLASS & _
					   "', " & _
					   "RCPT_SER_NO='" & _
					   sRcptSerNo & _
					   "', " & _
					   "RCPT_NUMBER='" & _
					   OUT_NUMBER & _
					   "', " & _
					   "FINISHED = 1 ," & _
					   "END_TIME=to_date('" & _
						NOWDATE & "','yyyy/mm/dd hh24:mi:ss'), " & _
					   "P_ITEM='" & _
						Int(txt_AMOUNT.Text) & "'  " & _
					   " Where SER_NO = '" & _
					   Replace(Trim(pSerNo_AddMeal), "'", "''") & _
					   "' "
				' The header is marked finished with card amount, invoice fields, end time and the
				' item count from txt_AMOUNT.
				Main_Form.fOraCon.UPDATE_SQL_TExecute(sqlstr, transaction)

				' Detail lines get status 4 and the table is freed by clearing its status and
				' serial.
				sqlstr = "Update TRAN_DET_TMP Set STATUS = 4 " & _
						 " Where SER_NO = '" & _
						 Replace(Trim(pSerNo_AddMeal), "'", "''") & _
						 "' "
				Main_Form.fOraCon.UPDATE_SQL_TExecute(sqlstr, transaction)
				sqlstr = "Update TABLE_INFO Set Status = 0, SER_NO ='' Where SER_NO ='" & Replace(Trim(pSerNo_AddMeal), "'", "''") & "'"
				Main_Form.fOraCon.UPDATE_SQL_TExecute(sqlstr, transaction)

				If Trim(fm_Order.lbl_vip_id.Text) <> "" Then
					'優待卡紀錄
					Fun_VIP_TRANS(Trim(pSerNo_AddMeal), Trim(fm_Order.lbl_vip_id.Text), fm09001_TOTAL_MON, Trim(fm_Order.lbl_Stn_No.Text), transaction)
				End If
				'2006.7.5 add
				Get_Open_CashBox(0, pSerNo_AddMeal, fm09001_AR, fm09001_ACTUAL_MON, fm09001_CREDIT_CD_MON, fm09001_TICKET_MON, 0, fm09001_REFUND_MON, fm09001_EXCEED_TICKET, transaction) '09/2002	'0303
				Update_CUR_Qty(pSerNo_AddMeal, transaction)
				' Commit comes only after every statement, including cash-box and quantity
				' updates, has succeeded.
				transaction.Commit()
				pCommitted = True

				Dim sClass As String = fm_Order.dgv_PrdClass.CurrentRow.Cells(fm_Order.dgv_PrdClass.CurrentCell.ColumnIndex).Value
				' The class "餐飲招待" is passed as is; any other class is shown by its description
				' from PRD_CLASS_DEF.
				fm_Order.Show_PRD_Name_Shadow(If(sClass = "餐飲招待", sClass, Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", sClass)))

				Refresh_Default_Data() '20051221

				Fun_OPEN_CASHBOX(1)
			Catch excp As Exception
				' A failure after commit skips the rollback and leaves the saved amounts
				' untouched.
				If Not pCommitted Then
					transaction.Rollback()
					' The bill stays open; a retry takes the card amount from the outstanding amount again.
					fm09001_CREDIT_CD_MON = 0
					Cal_AR_Mon()
					txt_CASH.Text = fm09001_OA
				End If
				Dim msg_Dlg4 As New fm_Message(2, "請連絡系統人員" & excp.Message, 0)
				msg_Dlg4.ShowDialog()
			End Try
			' The invoice was printed and its number stored either way.
			If sRcptSerNo <> "-1" Then
				' Whenever an invoice was issued, the shown number advances and the remaining
				' count drops by one, turning red below 10.
				fm_Order.lbl_RCPT_Number.Text = AddRCPTNumber(fm_Order.lbl_RCPT_Number.Text)
				fm_Order.Label2.Text = Int(Mid(fm_Order.Label2.Text, 1, fm_Order.Label2.Text.Length)) - 1
				If Int(fm_Order.Label2.Text) < 10 Then
					fm_Order.Label2.ForeColor = Color.Red
				Else
					fm_Order.Label2.ForeColor = fm_Order.lbl_RCPT_Number.ForeColor
				End If
			End If
			If Not pCommitted Then Exit Sub
			' This clean-up runs only once the transaction has committed.
			pFlag_AddMeal = False
			pSerNo_AddMeal = ""
			fm_04_006_OrderMeal2.Refresh_Data(pSerNo_AddMeal)
			fm_Order.lbl_Rcpt_Id.Text = ""
			fm_Order.Fun_TAKEOUT("")
			fm_Order.lbl_credit_id.Text = ""
			fm_Order.lbl_vip_id.Text = ""
			fm_04_006_OrderMeal2.lbl_msg.Visible = True
			msg += "　結帳完成！"
			fm_04_006_OrderMeal2.Show_Message(msg)
			' The customer display is reset to its greeting.
			CustomDisplay(2, Chr(14) & "歡迎光臨", "<<請點餐>>", "", "")
		End If
	End Sub
#End Region
End Class
