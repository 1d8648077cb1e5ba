Imports System.Data.OleDb
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

#Region "廢除流水單號"
    ''' <summary>
    ''' Voids the open bill named by pSerNo_AddMeal after a confirmation dialog. Three updates share
    ''' one transaction: the bill header is marked finished and invalid with the end time and
    ''' counter number, every detail line gets STATUS 4 with its INVALID count raised by one, and
    ''' the table holding that bill is released. Either all three commit, or on any exception all
    ''' roll back and the error text is shown.
    ''' </summary>
    Private Sub Fun_DelBill()
        ' With no open bill number there is nothing to void, so the dialog is not shown.
        If pSerNo_AddMeal = "" Then Exit Sub
        Dim Frm As New fm_Message(1, "確定作廢流水單號 " & Trim(pSerNo_AddMeal) & " 的交易資料？", 1)
        Dim pChk As Boolean

        ' Only an OK result voids the bill; any other dialog result leaves it untouched.
        If Frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pChk = True
        Else
            pChk = False
        End If

        If pChk = True Then
            Dim pSQL As String
            ' The transaction is started on Main_Form's shared connection, and each UPDATE below
            ' passes it so the three tables change together.
            Dim pTransaction As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

            Try
                pSQL = "Update TRAN_MAS_TMP Set FINISHED = 1, INVALID = 1,END_TIME=SYSDATE,COUNTER_NO='" & Trim(pCounterNo) & "' " & _
                       " Where SER_NO = '" & Trim(pSerNo_AddMeal) & "' "
                Main_Form.fOraCon.UPDATE_SQL_TExecute(pSQL, pTransaction)

                pSQL = "Update TRAN_DET_TMP Set STATUS = 4, INVALID = INVALID + 1 " & _
                       " Where SER_NO = '" & Trim(pSerNo_AddMeal) & "' "
                Main_Form.fOraCon.UPDATE_SQL_TExecute(pSQL, pTransaction)


                ' Freeing the table sets Status to 0 and blanks SER_NO, so no table row points at
                ' the voided bill afterwards.
                pSQL = "Update TABLE_INFO Set Status = 0, SER_NO ='' " & _
                       "Where SER_NO ='" & Trim(pSerNo_AddMeal) & "'"
                Main_Form.fOraCon.UPDATE_SQL_TExecute(pSQL, pTransaction)
                pTransaction.Commit()

                ' Refresh_Default_Data runs only after the commit has returned.
                Refresh_Default_Data()
            Catch ex As Exception
                pTransaction.Rollback()

                Dim Frm1 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                Frm1.ShowDialog()
                ' On failure the method stops here, so the add-meal flag and bill number stay as
                ' they were and the screens below are not reset.
                Exit Sub
            End Try

            ' The order screen is refreshed with the voided bill number before the add-meal state
            ' is cleared, while that number is still set.
            fm_04_006_OrderMeal2.Refresh_Data(pSerNo_AddMeal)    '作廢時更新

            ' Clearing the flag and the number ends add-meal mode, so Fun_DelBill and
            ' Fun_CREDIT_CARD, which both exit on an empty number, do nothing until another bill
            ' is opened.
            pFlag_AddMeal = False
            pSerNo_AddMeal = ""

            fm_Order.lbl_vip_id.Text = ""
            fm_04_006_OrderMeal2.lbl_msg.Visible = True
            fm_04_006_OrderMeal2.Dock = DockStyle.Fill
            fm_04_006_OrderMeal2.Show_Message("流水號:<" & pSerNo_AddMeal & ">查看點餐資訊")
            CustomDisplay(2, Chr(14) & "歡迎光臨", "<<請點餐>>", "", "")
        End If
    End Sub
#End Region

#Region "Cash 100元"
    ''' <summary>
    ''' Adds 100 to the amount tendered in txt_Info and goes straight to cash checkout. For example
    ''' "250" becomes "350", and an empty box becomes "100". Text that Int cannot convert raises an
    ''' exception that is caught and ignored, so the box keeps its text and Fun_END_BILL still runs.
    ''' </summary>
    Private Sub Fun_Cash100()
        Try
            If Not txt_Info.Text = "" Then
                txt_Info.Text = Int(txt_Info.Text) + 100
            Else
                txt_Info.Text = Int(100)
            End If
        Catch ex As Exception
        End Try
        Call Fun_END_BILL()
    End Sub
    ''' <summary>
    ''' Same pattern with 500: "250" becomes "750".
    ''' </summary>
    Private Sub Fun_Cash500()
        Try
            If Not txt_Info.Text = "" Then
                txt_Info.Text = Int(txt_Info.Text) + 500
            Else
                txt_Info.Text = Int(500)
            End If
        Catch ex As Exception
        End Try
        Call Fun_END_BILL()
    End Sub
    ''' <summary>
    ''' Same pattern with 1000; Int drops any fraction first, so "12.7" becomes "1012".
    ''' </summary>
    Private Sub Fun_Cash1000()
        Try
            If Not txt_Info.Text = "" Then
                txt_Info.Text = Int(txt_Info.Text) + 1000
            Else
                txt_Info.Text = Int(1000)
            End If
        Catch ex As Exception
        End Try
        Call Fun_END_BILL()
    End Sub
#End Region

#Region "Disc_Mon"
    ''' <summary>
    ''' Applies a fixed per-unit discount from txt_Info to the order line selected in the OrderMeal2
    ''' grid. The line's base row (FLAVOR_ITEM '0') is read, and gift lines (TRAN_CLASS 4) or lines
    ''' already marked as discount items (TRAN_CLASS 1) are refused. A class 0, 2 or 3 line that
    ''' already carries a discount is first reset to full price. The new amount is then checked
    ''' against the unit price and written as quantity times that amount.
    ''' </summary>
    Private Sub Fun_Disc_Mon()

        If txt_Info.Text = "" Then Exit Sub
        Dim dsSELECT As New DataSet
        Dim pSQL As String
        Dim pTotleDisc As Integer = 0
        Dim pPrdName As String = ""
        Dim pAmount As String = ""
        Dim pDisc As Integer = 0
        Dim pSerNo As String = ""
        Dim pMitem As String = ""
        Dim pSitem As String = ""
        Dim pPriceNo As String = ""

        ' The grid is read only when the left-hand form is OrderMeal2 and has at least one row;
        ' otherwise the key is ignored and txt_Info keeps its text.
        If temp_old_form_l.Name <> "fm_04_006_OrderMeal2" Then Exit Sub
        If fm_04_006_OrderMeal2.grd_view1.Rows.Count < 1 Then Exit Sub

        ' The three keys of the selected grid row identify one TRAN_DET_TMP line: bill number,
        ' main item and sub item.
        pSerNo = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
        pMitem = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
        pSitem = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value

        pSQL = "select * from TRAN_DET_TMP where SER_NO = '" & pSerNo & "' and M_ITEM = '" & pMitem & "' and S_ITEM = '" & pSitem & "' AND FLAVOR_ITEM = '0' "
        Main_Form.fOraCon.SELECT_SQL_Execute(dsSELECT, pSQL)
        If dsSELECT.Tables(0).Rows.Count <> 0 Then
            ' PRICE is kept as the unit price that the entered discount is compared against later.
            ' If no row matches, pPriceNo stays empty and Val gives 0, so any positive discount is
            ' rejected below.
            pPriceNo = dsSELECT.Tables(0).Rows(0).Item("PRICE").ToString()

            If dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "4" Then
                Dim Frm As New fm_Message(0, "此商品已設定為贈品不可變更折扣!!!", 0)
                Frm.ShowDialog()
                Exit Sub
            ElseIf dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "1" Then
                Dim Frm As New fm_Message(0, "此商品已設定為折扣品不可變更折扣!!!", 0)
                Frm.ShowDialog()
                Exit Sub
            End If
        End If

        If dsSELECT.Tables(0).Rows.Count <> 0 Then
            If dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "0" Or _
                    dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "2" Or _
                    dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "3" Then
                ' An earlier discount is removed before a new one is applied: DISC_MON becomes 0
                ' and TOTAL_MON is rebuilt as PRICE * AMOUNT, for example 120 * 3 = 360. The
                ' method then goes on to apply the new amount instead of stopping.
                If Val(dsSELECT.Tables(0).Rows(0).Item("DISC_MON").ToString()) <> 0 Then

                    pPriceNo = Val(dsSELECT.Tables(0).Rows(0).Item("PRICE").ToString())
                    pAmount = Val(dsSELECT.Tables(0).Rows(0).Item("AMOUNT").ToString())
                    pTotleDisc = Val((CDbl(pPriceNo) * CDbl(pAmount)))

                    pSQL = "update TRAN_DET_TMP set DISC_MON =  '0' ,TOTAL_MON= '" & pTotleDisc & _
                           "' where SER_NO = '" & pSerNo & "' and M_ITEM = '" & pMitem & "' and S_ITEM = '" & pSitem & "' AND FLAVOR_ITEM = '0' "

                    Main_Form.fOraCon.UPDATE_SQL_Execute(pSQL)
                    pPrdName = dsSELECT.Tables(0).Rows(0).Item("PRD_NAME").ToString()
                    Fun_PopupMessage("餐點：" & Trim(pPrdName) & "已取消折扣! 請重新選擇!")
                    Refresh_Data()
                    pAmount = ""
                    pTotleDisc = 0
                End If
            End If
        End If

        ' ChkDifMon decides whether the text is an acceptable amount, and only then is it compared
        ' with the single-unit price. With a price of 120, an entry of 150 is refused and the box
        ' is cleared, while 120 is accepted.
        If ChkDifMon(txt_Info.Text) = True Then
            If Int(txt_Info.Text) > Val(pPriceNo) Then
                Dim Frm As New fm_Message(0, "折扣金額大於產品價格，請確認 並重新輸入!!!", 0)
                Frm.ShowDialog()
                txt_Info.Text = ""
                Exit Sub
            End If
        Else
            Dim Frm As New fm_Message(0, "輸入格式錯誤，請確認 並重新輸入!!!", 0)
            Frm.ShowDialog()
            Exit Sub
        End If

        ' The entry is a per-unit amount that the database multiplies by AMOUNT, so 20 off on a
        ' line of 3 stores DISC_MON 60. TOTAL_MON is not changed by this statement.
        pSQL = "update TRAN_DET_TMP set DISC_MON = (AMOUNT * '" & txt_Info.Text & "') where SER_NO = '" & pSerNo & "' and M_ITEM = '" & pMitem & "' and S_ITEM = '" & pSitem & "' AND FLAVOR_ITEM = '0' "
        Main_Form.fOraCon.UPDATE_SQL_Execute(pSQL)

        ' After the write, the order grid and the bill subtotal are recalculated, and the customer
        ' display shows the subtotal held in fm09001_AR.
        fm_04_006_OrderMeal2.Refresh_Data(pSerNo)
        Fun_MON_AMOUNT()
        txt_Info.Text = ""
        CustomDisplay(5, Chr(14), Chr(14), Chr(14) & "小計：" & fm09001_AR & " 元", "")
    End Sub
#End Region


#Region "Disc_Mon1"
    ''' <summary>
    ''' Applies a percentage discount, where txt_Info holds the percentage taken off. DISC_FLAG
    ''' selects the target: 0 discounts the selected order line, and 1 discounts the whole open bill
    ''' and stores the result in TRAN_MAS_TMP. After either path succeeds, the screen totals are
    ''' refreshed and copied from the fm09001_ fields into the OrderMeal2 labels.
    ''' </summary>
    Private Sub Fun_Disc_Mon1()
        Dim dsSELECT As New DataSet
        Dim pSQL As String
        Dim pTotleDisc As String = ""
        Dim pPrdName As String = ""
        Dim pAmount As String = ""
        Dim pDisc As Integer = 0
        Dim pPrice As Integer = 0
        Dim TempTotal As Integer = 0
        Dim pSerNo1 As String = ""
        Dim I As Integer

        If txt_Info.Text = "" Then Exit Sub
        ' Non-numeric input is refused before DISC_FLAG is looked at.
        If Not IsNumeric(Trim(txt_Info.Text)) Then
            Dim Frm As New fm_Message(0, "請輸入數值!!!", 0)
            Frm.ShowDialog()
            Exit Sub
        End If

        If DISC_FLAG = 0 Then
            ' ChkDiscMon validates the percentage before any row is read.
            If ChkDiscMon(txt_Info.Text) = False Then
                Dim Frm As New fm_Message(0, "折扣範圍 0~99 ，請確認 並重新輸入!!!", 0)
                Frm.ShowDialog()
                Exit Sub
            End If

            Dim pMitem1 As String
            Dim pSitem1 As String
            Dim pLvl As String

            pSerNo1 = ""
            pMitem1 = ""
            pSitem1 = ""
            pLvl = "0"
            If temp_old_form_l.Name <> "fm_04_006_OrderMeal2" Then Exit Sub
            If fm_04_006_OrderMeal2.grd_view1.Rows.Count < 1 Then Exit Sub

            pSerNo1 = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
            pMitem1 = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
            pSitem1 = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value

            ' Unlike Fun_Disc_Mon, this query has no FLAVOR_ITEM filter, so flavour rows under the
            ' same keys are read too and all of them feed the base total below.
            pSQL = "select * from TRAN_DET_TMP where SER_NO = '" & pSerNo1 & "' and M_ITEM = '" & pMitem1 & "' and S_ITEM = '" & pSitem1 & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(dsSELECT, pSQL)
            If dsSELECT.Tables(0).Rows.Count <> 0 Then

                pLvl = dsSELECT.Tables(0).Rows(0).Item("PRICE").ToString()

                ' A gift line is refused here only when PRD_CLASS is also 99999; a class 4 line
                ' with any other PRD_CLASS passes this check.
                If dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "4" And dsSELECT.Tables(0).Rows(0).Item("PRD_CLASS").ToString() = "99999" Then
                    Dim Frm As New fm_Message(0, "此餐點已設定為贈品不可變更折扣!!!", 0)
                    Frm.ShowDialog()
                    Exit Sub
                ElseIf dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "1" Then
                    Dim Frm As New fm_Message(0, "此商品已設定為折扣品不可變更折扣!!!", 0)
                    Frm.ShowDialog()
                    Exit Sub
                End If
            End If

            If dsSELECT.Tables(0).Rows.Count <> 0 Then
                If dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "0" Or _
                        dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "2" Or _
                        dsSELECT.Tables(0).Rows(0).Item("TRAN_CLASS").ToString() = "3" Then
                    If Val(dsSELECT.Tables(0).Rows(0).Item("DISC_MON").ToString()) <> 0 Then

                        ' As in Fun_Disc_Mon, an existing discount is cleared first. TempTotal is
                        ' zeroed afterwards, so the reset total does not add to the base computed
                        ' next.
                        pLvl = Val(dsSELECT.Tables(0).Rows(0).Item("PRICE").ToString())
                        pAmount = Val(dsSELECT.Tables(0).Rows(0).Item("AMOUNT").ToString())
                        TempTotal = Val((CDbl(pLvl) * CDbl(pAmount)))

                        pSQL = "update TRAN_DET_TMP set DISC_MON =  '0' ,TOTAL_MON= '" & TempTotal & _
                               "' where SER_NO = '" & pSerNo1 & "' and M_ITEM = '" & pMitem1 & "' and S_ITEM = '" & pSitem1 & "' AND FLAVOR_ITEM = '0' "

                        Main_Form.fOraCon.UPDATE_SQL_Execute(pSQL)
                        pPrdName = dsSELECT.Tables(0).Rows(0).Item("PRD_NAME").ToString()
                        Fun_PopupMessage("餐點：" & Trim(pPrdName) & "已取消折扣! 請重新選擇!")
                        Refresh_Data()
                        pLvl = ""
                        pAmount = ""
                        TempTotal = 0
                    End If
                End If
            End If

            ' The pre-discount base is rebuilt as TOTAL_MON + DISC_MON of each row read by the
            ' first query, so a row with TOTAL_MON 180 and DISC_MON 20 gives 200. These are the
            ' values from before any reset above.
            For I = 0 To dsSELECT.Tables(0).Rows.Count - 1
                TempTotal = TempTotal + Int(dsSELECT.Tables(0).Rows(I).Item("TOTAL_MON").ToString()) + Int(dsSELECT.Tables(0).Rows(I).Item("DISC_MON").ToString())
            Next I

            ' Int truncates the discount: 10 percent of a base of 155 is 15.5, stored as 15, and
            ' TOTAL_MON becomes 140.
            pDisc = Int(TempTotal * (Val(Trim(txt_Info.Text)) / 100))
            ' Det_DISC receives the same value that is written to DISC_MON.
            Det_DISC = pDisc

            pSQL = "update TRAN_DET_TMP set DISC_MON =  '" & pDisc & "' ,TOTAL_MON= '" & TempTotal - pDisc & _
                   "' where SER_NO = '" & pSerNo1 & "' and M_ITEM = '" & pMitem1 & "' and S_ITEM = '" & pSitem1 & "' AND FLAVOR_ITEM = '0' "
            Main_Form.fOraCon.UPDATE_SQL_Execute(pSQL)

            fm_04_006_OrderMeal2.Refresh_Data(pSerNo1)
            Fun_MON_AMOUNT()

            txt_Info.Text = ""

            ' The line is read again so the customer display shows the stored name, quantity and
            ' discount rather than the values computed here.
            pSQL = "select * from TRAN_DET_TMP where SER_NO = '" & pSerNo1 & "' and M_ITEM = '" & pMitem1 & "' and S_ITEM = '" & pSitem1 & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(dsSELECT, pSQL)

            If dsSELECT.Tables(0).Rows.Count <> 0 Then
                TempTotal = Val(dsSELECT.Tables(0).Rows(0).Item("TOTAL_MON").ToString())
                pPrdName = dsSELECT.Tables(0).Rows(0).Item("PRD_NAME").ToString()
                pAmount = dsSELECT.Tables(0).Rows(0).Item("AMOUNT").ToString()
                pDisc = dsSELECT.Tables(0).Rows(0).Item("DISC_MON").ToString()
            End If
            CustomDisplay(5, Chr(14) & "餐點：" & pPrdName, Chr(14) & "數量：" & pAmount & "　　折扣金額：" & pDisc, Chr(14) & "小計：" & fm09001_AR & " 元", "")

        ElseIf DISC_FLAG = 1 Then
            If ChkDiscMon(txt_Info.Text) = True Then
                ' The bill discount is computed from fm09001_TOTAL_MON: 10 off a total of 1000
                ' gives 100, and Int truncates any fraction.
                fm09001_DISC_MON = Int(fm09001_TOTAL_MON * (Val(Trim(txt_Info.Text)) / 100))
            Else
                Dim Frm As New fm_Message(0, "折扣範圍 10~99 ，請確認 並重新輸入!!!", 0)
                Frm.ShowDialog()
                Exit Sub
            End If

            If temp_old_form_l.Name <> "fm_04_006_OrderMeal2" Then Exit Sub
            If fm_04_006_OrderMeal2.grd_view1.Rows.Count < 1 Then Exit Sub

            ' The header update runs in its own transaction on the shared connection.
            Dim pTransaction As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

            Try
                ' Only this machine's open bill, one that is neither finished nor invalid, is
                ' changed. VIP_DISC_MON is written from fm09001_VIP_DISC_MON as it stands.
                pSQL = "update TRAN_MAS_TMP set DISC_CLASS=1, BILL_DISC_MON= ' " & fm09001_DISC_MON & _
                       "', VIP_DISC_MON=' " & fm09001_VIP_DISC_MON & _
                       "' where SER_NO = '" & pSerNo_AddMeal & "' And FINISHED = 0 And INVALID = 0 AND MACHINE_NO = '" & [GLOBAL].MachineNO & "' "
                Main_Form.fOraCon.UPDATE_SQL_TExecute(pSQL, pTransaction)
                pTransaction.Commit()
                DISC_FLAG = 0

                txt_Info.Text = ""

                CustomDisplay(6, Chr(14) & "小計：" & fm09001_AR & " 元", Chr(14) & "一般折扣：" & fm09001_DISC_MON & " 元", Chr(14) & "VIP折扣：" & fm09001_VIP_DISC_MON & " 元", "")
            Catch ex As Exception
                pTransaction.Rollback()
                Dim Frm1 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                Frm1.ShowDialog()
                Exit Sub
            Finally
                ' Finally also runs on the Exit Sub in the Catch, so the flag and the input box
                ' are reset after a failed update as well.
                DISC_FLAG = 0
                txt_Info.Text = ""
            End Try
        End If

        ' These refreshes and label copies run after either branch completes; every earlier Exit
        ' Sub skips them.
        Refresh_Data()
        Refresh_Data1()

        fm_04_006_OrderMeal2.lbl_msg.Visible = False
        ' The labels show the fm09001_ totals as they stand after Refresh_Data and Refresh_Data1.
        fm_04_006_OrderMeal2.lbl_TOTAL_MON.Text = fm09001_TOTAL_MON
        fm_04_006_OrderMeal2.lbl_MON1.Text = fm09001_MON1
        fm_04_006_OrderMeal2.lbl_SERVICE_FEE.Text = fm09001_SERVICE_FEE
        fm_04_006_OrderMeal2.lbl_BILL_DISC_MON.Text = fm09001_DISC_MON
        fm_04_006_OrderMeal2.lbl_DISC_MON.Text = fm09001_VIP_DISC_MON
        fm_04_006_OrderMeal2.lbl_TICKET_MON.Text = fm09001_TICKET_MON
        fm_04_006_OrderMeal2.lbl_ACTUAL_MON.Text = fm09001_ACTUAL_MON
    End Sub
#End Region

#Region "Rcpt_ID"

    ''' <summary>
    ''' Validates a buyer tax ID with ChkRCPTID. If it is accepted, the ID is shown on fm_Order and
    ''' stored in pRCPTID; a rejected entry stays in txt_Info for correction.
    ''' </summary>
    Private Sub Fun_Rcpt_ID()

        If txt_Info.Text = "" Then Exit Sub
        If ChkRCPTID(txt_Info.Text) = True Then
            fm_Order.lbl_Rcpt_Id.Text = txt_Info.Text
            pRCPTID = fm_Order.lbl_Rcpt_Id.Text
            txt_Info.Text = ""

        Else
            Dim Frm As New fm_Message(0, "此統一編號輸入錯誤，請確認 並重新輸入!!!", 0)
            Frm.ShowDialog()
            Exit Sub
        End If
    End Sub


#End Region
#Region "RCPT_Number"

    ''' <summary>
    ''' Opens fm_Rcpt modally, so the keypad waits until it closes.
    ''' </summary>
    Private Sub Fun_RCPT_Number()
        fm_Rcpt.ShowDialog()
    End Sub

#End Region
#Region "CREDIT_CARD"

    ''' <summary>
    ''' Records a credit card number for the open bill. It needs an open bill number and a nonzero
    ''' txt_CASH, then a numeric entry that Chk_CREAD_NUMBER accepts. The number is then put on
    ''' fm_Order's label and in fCREDIT_CARD.
    ''' </summary>
    Private Sub Fun_CREDIT_CARD()
        Dim pSQL As String = ""
        Dim dsSTOCK_MAS As New DataSet
        Dim dsSTOCK_DET As New DataSet
        Dim cInvalid As Boolean = False
        Dim Chk_Meal As Boolean = False
        ' With no open bill or no amount due, the key does nothing and the typed text stays in the
        ' box.
        If pSerNo_AddMeal = "" Or txt_CASH.Text = "" Or txt_CASH.Text = "0" Then Exit Sub
        If txt_Info.Text = "" Then
            Dim Frm As New fm_Message(0, "請輸入信用卡號!!!", 0)
            Frm.ShowDialog()
            Exit Sub
        ElseIf Not IsNumeric(Trim(txt_Info.Text)) Then
            Dim Frm As New fm_Message(0, "請輸入數值!!!", 0)
            Frm.ShowDialog()
            Exit Sub
        End If
        If Chk_CREAD_NUMBER(txt_Info.Text) = True Then
            fm_Order.lbl_credit_id.Text = txt_Info.Text
            fCREDIT_CARD = txt_Info.Text
            ' While Refresh_Data runs, txt_Info holds the amount from txt_CASH instead of the card
            ' number, and it is cleared right after.
            txt_Info.Text = txt_CASH.Text
        Else
            Dim Frm As New fm_Message(0, "此信用卡號輸入錯誤，請確認 並重新輸入!!!", 0)
            Frm.ShowDialog()
            ' A rejected card number is cleared from the box, unlike a rejected tax ID in
            ' Fun_Rcpt_ID.
            txt_Info.Text = ""
            Exit Sub
        End If

        Refresh_Data()
        txt_Info.Text = ""

    End Sub

    ''' <summary>
    ''' Clears the stored card number only when fm_Order shows one; if the label is already empty,
    ''' fCREDIT_CARD is left as it is.
    ''' </summary>
    Private Sub Fun_Cls_CREDIT_CARD()
        If fm_Order.lbl_credit_id.Text <> "" Then
            fm_Order.lbl_credit_id.Text = ""
            fCREDIT_CARD = ""
        End If
    End Sub
#End Region

End Class
