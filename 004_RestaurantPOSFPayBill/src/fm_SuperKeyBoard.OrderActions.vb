' Carries out order-level keyboard actions on the pending order: setting its takeout code,
' starting a new order, making a selected item free or restoring its charge, changing an item's
' quantity, parking the order and opening the reprint and search dialogs. Most actions key on the
' shared serial pSerNo_AddMeal and return at once when it is empty. Item actions find rows in
' TRAN_DET_TMP either by the current grid row of fm_04_006_OrderMeal2 or by the
' GSerNo/GMItem/GSItem globals. Header writes run in a transaction that is rolled back and
' reported on error, and every change is followed by Refresh_Data and a grid reload so totals and
' labels match the database. Fun_X_Number must run before Fun_Modify, since it fills XNumber, the
' quantity Fun_Modify writes.
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes takeout code '0' to the order header; fm_Order.Fun_TAKEOUT gets the same code only
    ''' after the commit succeeds, so the screen never shows a code the database did not accept.
    ''' </summary>
    Private Sub Fun_TAKEOUT0()
        If pSerNo_AddMeal = "" Then Exit Sub


        Dim sSQL As String
        ' The transaction is opened before Try so that the Catch block can roll it back.
        Dim OTrans As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction 'Transaction 

        Try
            sSQL = "Update TRAN_MAS_TMP Set TAKEOUT = '0' Where SER_NO = '" & Trim(pSerNo_AddMeal) & "'"
            Main_Form.fOraCon.UPDATE_SQL_TExecute(sSQL, OTrans)
            OTrans.Commit()
            fm_Order.Fun_TAKEOUT("0")
        Catch ex As Exception
            OTrans.Rollback()

            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as Fun_TAKEOUT0, writing takeout code '1'.
    ''' </summary>
    Private Sub Fun_TAKEOUT1()
        If pSerNo_AddMeal = "" Then Exit Sub


        Dim sSQL As String
        Dim OTrans As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction 'Transaction 

        Try
            sSQL = "Update TRAN_MAS_TMP Set TAKEOUT = '1' Where SER_NO = '" & Trim(pSerNo_AddMeal) & "'"
            Main_Form.fOraCon.UPDATE_SQL_TExecute(sSQL, OTrans)
            OTrans.Commit()
            fm_Order.Fun_TAKEOUT("1")
        Catch ex As Exception
            OTrans.Rollback()

            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as Fun_TAKEOUT0, writing takeout code '2'.
    ''' </summary>
    Private Sub Fun_TAKEOUT2()
        If pSerNo_AddMeal = "" Then Exit Sub


        Dim sSQL As String
        Dim OTrans As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction 'Transaction 

        Try
            sSQL = "Update TRAN_MAS_TMP Set TAKEOUT = '2' Where SER_NO = '" & Trim(pSerNo_AddMeal) & "'"
            Main_Form.fOraCon.UPDATE_SQL_TExecute(sSQL, OTrans)
            OTrans.Commit()
            fm_Order.Fun_TAKEOUT("2")
        Catch ex As Exception
            OTrans.Rollback()

            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Discards this machine's unfinished orders and resets every screen and global for a fresh
    ''' order, after confirmation when an order is still open. Only orders with FINISHED = '0' and
    ''' TMP_SAVE = 0 are deleted, so orders parked by Fun_TempSave survive. The screen reset after
    ''' End Try also runs when the delete fails.
    ''' </summary>
    Private Sub Fun_NewBill()
        If pSerNo_AddMeal <> "" Then
            Dim fm As New fm_Message(1, "目前仍存在未完成點餐單，確定要開新點餐單?", 1)
            ' The dialog and its buttons are resized to fit the longer confirmation text.
            fm.Size = New Size(400, 150)
            fm.lbl_Msg.Size = New Size(340, 90)
            fm.btn_Ok.Location = New Point(120, 100)
            fm.btn_Cancel.Location = New Point(210, 100)
            ' Only OK goes on; Cancel or closing the dialog keeps the current order untouched.
            Dim Status As Boolean = ((fm.ShowDialog() = DialogResult.OK))

            If Status = False Then Exit Sub
        End If
        'clear TRAN_MAS_TMP & TRAN_DET_TMP

        Dim sSQL As String
        Dim OTrans As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction 'Transaction 

        Try
            ' Detail rows must go first: the subquery finds their SER_NO through TRAN_MAS_TMP, so
            ' deleting the headers first would leave the details with nothing to match.
            sSQL = "DELETE FROM TRAN_DET_TMP WHERE SER_NO IN (SELECT SER_NO FROM TRAN_MAS_TMP WHERE FINISHED = '0' AND TMP_SAVE=0 AND MACHINE_NO = '" & MachineNO & "')"
            Main_Form.fOraCon.DELETE_SQL_TExecute(sSQL, OTrans)

            sSQL = "DELETE FROM TRAN_MAS_TMP WHERE FINISHED = '0' AND TMP_SAVE=0 AND MACHINE_NO = '" & MachineNO & "' "
            Main_Form.fOraCon.DELETE_SQL_TExecute(sSQL, OTrans)
            OTrans.Commit()
            ' An empty code clears the takeout indication on fm_Order.
            fm_Order.Fun_TAKEOUT("")
        Catch ex As Exception
            OTrans.Rollback()

            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try

        '清空fm_Order, fm09001_OrderMeal畫面
        Call Refresh_Default_Data()
        [GLOBAL].pFlag_AddMeal = False
        [GLOBAL].pSerNo_AddMeal = ""
        ' The serial is now empty, so the order grid reloads with no rows.
        fm_04_006_OrderMeal2.Refresh_Data([GLOBAL].pSerNo_AddMeal)
        fm_Order.lbl_vip_id.Text = ""
        fm_Order.lbl_Rcpt_Id.Text = ""

        fm_04_006_OrderMeal2.lbl_msg.Visible = True
        ' The serial was just cleared, so the message shows an empty pair of brackets.
        fm_04_006_OrderMeal2.Show_Message("流水號:<" & [GLOBAL].pSerNo_AddMeal & ">查看點餐資訊")

        CustomDisplay(2, Chr(14) & "歡迎光臨", "<<請點餐>>", "", "")
    End Sub
    Private Sub Fun_Select_PrdName()
        fm_35_001_PrdSearch.ShowDialog()

    End Sub
    ''' <summary>
    ''' Makes the item on the selected grid row free: every TRAN_DET_TMP row of that item gets
    ''' TRAN_CLASS '4' and a discount equal to its charge. The main row (FLAVOR_ITEM '0') gets PRICE
    ''' * AMOUNT, so price 120 with amount 2 gives DISC_MON 240; flavor rows get their DIF_MON
    ''' instead.
    ''' </summary>
    Private Sub Fun_Free_Prd()
        Dim i As Integer
        Dim DataSet1 As New DataSet
        Dim ssql, sSerNo, sMCode, sSCode, sTotalMon As String


        Call Refresh_Data()


        sSerNo = ""
        sMCode = ""
        sSCode = ""
        sTotalMon = ""

        ' Acts only when the previous form was the order screen and its grid has rows; otherwise
        ' nothing is changed.
        If temp_old_form_l.Name <> "fm_04_006_OrderMeal2" Then Exit Sub
        If fm_04_006_OrderMeal2.grd_view1.Rows.Count < 1 Then Exit Sub

        ' The item key (SER_NO, M_ITEM, S_ITEM) is taken from the row of the grid's current cell.
        sSerNo = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
        sMCode = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
        sSCode = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value

        ssql = "select * from TRAN_DET_TMP where SER_NO = '" & sSerNo & "' and M_ITEM = '" & sMCode & "' and S_ITEM = '" & sSCode & "'  ORDER BY FLAVOR_ITEM"
        Main_Form.fOraCon.SELECT_SQL_Execute(DataSet1, ssql)


        ' Each update runs on its own without a transaction, so rows already updated stay changed
        ' if a later one fails.
        For i = 0 To DataSet1.Tables(0).Rows.Count - 1
            If DataSet1.Tables(0).Rows(i).Item("FLAVOR_ITEM").ToString = "0" Then
                ssql = "update TRAN_DET_TMP set DISC_MON = PRICE * AMOUNT ,TRAN_CLASS = '4'  where SER_NO = '" & sSerNo & "'  and M_ITEM = '" & sMCode & "'  and S_ITEM = '" & sSCode & "'  AND FLAVOR_ITEM = '" & DataSet1.Tables(0).Rows(i).Item("FLAVOR_ITEM").ToString & "'"
                Main_Form.fOraCon.UPDATE_SQL_Execute(ssql)
            Else
                ssql = "update TRAN_DET_TMP set DISC_MON = DIF_MON ,TRAN_CLASS = '4'  where SER_NO = '" & sSerNo & "'  and M_ITEM = '" & sMCode & "'  and S_ITEM = '" & sSCode & "'  AND FLAVOR_ITEM = '" & DataSet1.Tables(0).Rows(i).Item("FLAVOR_ITEM").ToString & "'"
                Main_Form.fOraCon.UPDATE_SQL_Execute(ssql)
            End If
        Next i

        ' Reloads totals and the grid so the free item shows its new net amount.
        Call Refresh_Data()
        fm_04_006_OrderMeal2.Refresh_Data(sSerNo)
        txt_Info.Text = ""

    End Sub
    ''' <summary>
    ''' Reprices the selected item through Get_Tran_Class. MCaseCode starts at 0 and is passed to
    ''' Get_Tran_Class with the first row's PRD_ID; the class returned and MCaseCode after the call
    ''' are then written to every row of the item. The main row's discount becomes MCaseCode *
    ''' AMOUNT (30 with amount 2 gives 60), and flavor rows get discount 0.
    ''' </summary>
    Private Sub Fun_Cls_Free_Prd()
        Dim ssql, sSerNo, sMCode, sSCode, sTotalMon As String
        Dim DataSet1 As New DataSet
        Dim i As Integer
        Dim MCaseCode, tran_class As Integer


        Call Refresh_Data()


        sSerNo = ""
        sMCode = ""
        sSCode = ""
        sTotalMon = ""

        If temp_old_form_l.Name <> "fm_04_006_OrderMeal2" Then Exit Sub
        If fm_04_006_OrderMeal2.grd_view1.Rows.Count < 1 Then Exit Sub

        sSerNo = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
        sMCode = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
        sSCode = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value

        ssql = "select * from TRAN_DET_TMP where SER_NO = '" & sSerNo & "' and M_ITEM = '" & sMCode & "' and S_ITEM = '" & sSCode & "'  ORDER BY FLAVOR_ITEM"
        Main_Form.fOraCon.SELECT_SQL_Execute(DataSet1, ssql)

        Dim OTrans As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try


            ' Rows(0) needs at least one detail row; with none, the exception lands in the Catch,
            ' which reports it and exits.
            tran_class = Get_Tran_Class(DataSet1.Tables(0).Rows(0).Item("PRD_ID"), MCaseCode, OTrans)

            OTrans.Commit()
        Catch ex As Exception
            OTrans.Rollback()

            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
            ' Leaving here means no detail row is touched when the class lookup failed.
            Exit Sub
        End Try

        For i = 0 To DataSet1.Tables(0).Rows.Count - 1
            If DataSet1.Tables(0).Rows(i).Item("FLAVOR_ITEM").ToString = "0" Then
                ssql = "update TRAN_DET_TMP set DISC_MON = ('" & MCaseCode & "'" & " * AMOUNT) ,TRAN_CLASS = '" & tran_class & "'  where SER_NO = '" & sSerNo & "'  and M_ITEM = '" & sMCode & "'  and S_ITEM = '" & sSCode & "'  AND FLAVOR_ITEM = '" & DataSet1.Tables(0).Rows(i).Item("FLAVOR_ITEM").ToString & "'"
                Main_Form.fOraCon.UPDATE_SQL_Execute(ssql)
            Else
                ssql = "update TRAN_DET_TMP set DISC_MON = '0' ,TRAN_CLASS = '" & tran_class & "'  where SER_NO = '" & sSerNo & "'  and M_ITEM = '" & sMCode & "'  and S_ITEM = '" & sSCode & "'  AND FLAVOR_ITEM = '" & DataSet1.Tables(0).Rows(i).Item("FLAVOR_ITEM").ToString & "'"
                Main_Form.fOraCon.UPDATE_SQL_Execute(ssql)
            End If
        Next i

        Call Refresh_Data()
        fm_04_006_OrderMeal2.Refresh_Data(sSerNo)
        txt_Info.Text = ""

    End Sub

    ''' <summary>
    ''' Clears both the receipt label on fm_Order and the pRCPTID global.
    ''' </summary>
    Private Sub Fun_Cls_Rcpt_ID()
        If fm_Order.lbl_Rcpt_Id.Text <> "" Then
            fm_Order.lbl_Rcpt_Id.Text = ""
        End If
        pRCPTID = ""
    End Sub
    ''' <summary>
    ''' Only the credit label is cleared; no variable goes with it.
    ''' </summary>
    Private Sub Fun_Cls_Credit_ID()
        If fm_Order.lbl_credit_id.Text <> "" Then
            fm_Order.lbl_credit_id.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Stores the quantity typed in txt_Info in XNumber for Fun_Modify and echoes it on the order
    ''' screen. Nothing happens without an open order or with empty input. Int drops any fraction,
    ''' so "3.7" gives 3.
    ''' </summary>
    Private Sub Fun_X_Number()
        Dim show_msg As String
        show_msg = ""
        fm_04_006_OrderMeal2.lbl_msg.Visible = True


        If pSerNo_AddMeal.Trim.Equals("") Then
            Exit Sub
        End If

        If txt_Info.Text <> "" Then
            XNumber = Int(txt_Info.Text)                 '輸入的數量
            show_msg = show_msg + "數量：" & txt_Info.Text & ""
            fm_04_006_OrderMeal2.Show_Message(show_msg)

            ' Clearing the input lets the next key entry start fresh.
            txt_Info.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Copies the fm09001_* running totals into the order screen's amount labels and shows the
    ''' refund as 0.
    ''' </summary>
    Public Sub Fun_MON_AMOUNT()
        Dim show_msg As String
        show_msg = ""

        fm_04_006_OrderMeal2.lbl_NoReceive.Text = fm09001_OA
        fm_04_006_OrderMeal2.lbl_msg.Visible = False
        fm_04_006_OrderMeal2.lbl_msg.Visible = False

        fm_04_006_OrderMeal2.lbl_TOTAL_MON.Text = fm09001_TOTAL_MON     '總價
        fm_04_006_OrderMeal2.lbl_MON1.Text = fm09001_MON1               '應計金額
        fm_04_006_OrderMeal2.lbl_SERVICE_FEE.Text = fm09001_SERVICE_FEE '服務費用
        fm_04_006_OrderMeal2.lbl_BILL_DISC_MON.Text = fm09001_DISC_MON  '整單折扣金額
        fm_04_006_OrderMeal2.lbl_DISC_MON.Text = fm09001_VIP_DISC_MON       '會員折扣總金額
        fm_04_006_OrderMeal2.lbl_TICKET_MON.Text = fm09001_TICKET_MON   '贈卷金額
        fm_04_006_OrderMeal2.lbl_ACTUAL_MON.Text = fm09001_ACTUAL_MON   '實計金額
        fm_04_006_OrderMeal2.lbl_REFUND_MON.Text = 0

    End Sub

    ''' <summary>
    ''' Sets the quantity of the item named by GSerNo/GMItem/GSItem to XNumber. Needs an open order
    ''' and XNumber of at least 1, otherwise it prompts to enter a quantity and press X. Chk_CUR_Qty
    ''' can veto the change. A discount on a class 0, 2 or 3 item is removed first, and then every
    ''' row of the item is rescaled to the new quantity.
    ''' </summary>
    Private Sub Fun_Modify()
        Dim i As Integer
        Dim DataSet1 As New DataSet
        Dim ssql As String
        Dim msg As fm_Message
        Dim SAmount As String
        Dim sPrdName As String = ""
        Dim iPrdAmount As Integer

        Dim sDiscMon As String = ""
        Dim sPrice As String = ""

        Dim pOld_AMOUNT As String = ""
        Dim pOld_PRICE As String = ""
        Dim psOld_TOTAL_MON As Integer = 0



        If pSerNo_AddMeal.Trim.Equals("") Then
            Exit Sub
        End If
        If XNumber < 1 Then
            msg = New fm_Message(0, "請輸入數量，並點選功能鍵「X」", 0)
            msg.ShowDialog()
            Exit Sub
        End If

        ssql = "select * from TRAN_DET_TMP where SER_NO = '" & GSerNo & "' and M_ITEM = '" & GMItem & "' and S_ITEM = '" & GSItem & "'  ORDER BY FLAVOR_ITEM"
        Main_Form.fOraCon.SELECT_SQL_Execute(DataSet1, ssql)

        ' The quantity check runs only when the item has rows; a False result stops the change
        ' before anything is written.
        If DataSet1.Tables(0).Rows.Count > 0 AndAlso Chk_CUR_Qty(GSerNo, DataSet1.Tables(0).Rows(0).Item("PRD_NAME").ToString, GMItem, Me.XNumber) = False Then
            Exit Sub
        End If

        If DataSet1.Tables(0).Rows.Count <> 0 Then
            If DataSet1.Tables(0).Rows(0).Item("TRAN_CLASS").ToString = "0" Or
                DataSet1.Tables(0).Rows(0).Item("TRAN_CLASS").ToString = "2" Or
                DataSet1.Tables(0).Rows(0).Item("TRAN_CLASS").ToString = "3" Then
                ' Val of a non-zero discount converts to True, so this branch runs only when the
                ' main row carries a discount.
                If Val(DataSet1.Tables(0).Rows(0).Item("DISC_MON").ToString) Then
                    pOld_PRICE = Val(DataSet1.Tables(0).Rows(0).Item("PRICE").ToString)
                    pOld_AMOUNT = Val(DataSet1.Tables(0).Rows(0).Item("AMOUNT").ToString)
                    ' The undiscounted total is price times old amount, e.g. price 150 and amount
                    ' 2 give TOTAL_MON 300.
                    psOld_TOTAL_MON = CInt(Val(pOld_PRICE * pOld_AMOUNT))
                    ' Only the main row (FLAVOR_ITEM '0') has its discount removed here.
                    ssql = "update TRAN_DET_TMP set DISC_MON =  '0' ,TOTAL_MON= '" & psOld_TOTAL_MON & "' where SER_NO = '" & GSerNo & "' and M_ITEM = '" & GMItem & "' and S_ITEM = '" & GSItem & "' AND FLAVOR_ITEM = '0' "

                    Main_Form.fOraCon.UPDATE_SQL_Execute(ssql)
                    Fun_PopupMessage("餐點：" & Trim(DataSet1.Tables(0).Rows(0).Item("PRD_NAME").ToString) & "已取消折扣! 請重新選擇!")
                    Call Refresh_Data()
                    pOld_PRICE = ""
                    pOld_AMOUNT = ""
                    psOld_TOTAL_MON = 0
                End If

            End If
        End If

        ' Each row's amount becomes XNumber, and DISC_MON and DIF_MON are scaled per unit:
        ' DISC_MON 40 at amount 2 with XNumber 3 becomes 20 * 3 = 60.
        For i = 0 To DataSet1.Tables(0).Rows.Count - 1
            ssql = "update TRAN_DET_TMP set AMOUNT=(AMOUNT/AMOUNT)* " & "' " & Me.XNumber & "' ,DISC_MON =  (DISC_MON/AMOUNT)*" & "' " & Me.XNumber & "' ,DIF_MON = (DIF_MON/AMOUNT)* " & "' " & Me.XNumber & "' where SER_NO = '" & GSerNo & "' and M_ITEM = '" & GMItem & "' and S_ITEM = '" & GSItem & "' AND FLAVOR_ITEM = '" & DataSet1.Tables(0).Rows(i).Item("FLAVOR_ITEM").ToString & "'"
            Main_Form.fOraCon.UPDATE_SQL_Execute(ssql)
        Next

        fm_04_006_OrderMeal2.Refresh_Data(GSerNo)
        If DataSet1.Tables(0).Rows.Count > 0 Then
            ' The new amount is read back from the reloaded grid's current row, not from XNumber.
            SAmount = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("AMOUNT").Value.ToString.Trim
            sPrdName = DataSet1.Tables(0).Rows(0).Item("PRD_NAME").ToString.Trim

            ' Shows the item name, new amount and subtotal fm09001_AR on the customer display.
            CustomDisplay(5, Chr(14) & "餐點：" & sPrdName, Chr(14) & "數量：" & SAmount, Chr(14) & "小計：" & fm09001_AR & " 元", "")
        End If


    End Sub

    ''' <summary>
    ''' Parks the open order: TMP_SAVE becomes '1' and TMP_MON stores actual plus ticket amounts.
    ''' Fun_NewBill deletes only orders with TMP_SAVE = 0, so a parked order is kept. The serial and
    ''' item globals are cleared inside the transaction, and the screens and totals are reset only
    ''' after a successful commit.
    ''' </summary>
    Private Sub Fun_TempSave()

        If pSerNo_AddMeal.Trim.Equals("") Then
            Exit Sub
        Else
            Dim sSQL As String
            Dim OTrans As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction 'Transaction 

            Try

                ' A blank actual amount is set to 0 before it is added to the ticket amount in the
                ' SQL.
                If fm09001_ACTUAL_MON.ToString.Trim.Equals("") Then
                    fm09001_ACTUAL_MON = 0
                End If

                sSQL = "update TRAN_MAS_TMP set TMP_SAVE='1',TMP_MON= " & fm09001_ACTUAL_MON + fm09001_TICKET_MON & " where SER_NO = '" & pSerNo_AddMeal & "' "
                Main_Form.fOraCon.UPDATE_SQL_TExecute(sSQL, OTrans)

                pFlag_AddMeal = False
                pSerNo_AddMeal = ""
                GSerNo = ""
                GMItem = ""
                GSItem = ""

                OTrans.Commit()
            Catch ex As Exception
                OTrans.Rollback()
                Dim fm As New fm_Message(2, "暫存失敗!!!", 0)
                fm.ShowDialog()
                Exit Sub
            End Try

            '清空fm_Order, fm09001_OrderMeal畫面
            fm_04_006_OrderMeal2.Refresh()
            fm_04_006_OrderMeal2.Refresh_Data("")
            fm_04_006_OrderMeal2.Refresh_OrderChangeData()

            ' Running totals are reset so the next order starts from zero.
            fm09001_MON1 = 0
            fm09001_SERVICE_FEE = 0
            fm09001_TOTAL_MON = 0
            fm09001_ACTUAL_MON = 0
            fm09001_OA = 0
            fm09001_AR = 0
            fm09001_DT_AR = 0

            Call Refresh_Data()
            fm_04_006_OrderMeal2.Refresh_Data("")

            fm_Order.lbl_vip_id.Text = ""
            fm_Order.lbl_Rcpt_Id.Text = ""
            fm_04_006_OrderMeal2.Show_Message("流水號:<" & [GLOBAL].pSerNo_AddMeal & ">查看點餐資訊")

            CustomDisplay(2, Chr(14) & "歡迎光臨", "<<請點餐>>", "", "")
        End If


    End Sub
    ''' <summary>
    ''' Opens the parked-orders dialog, then shows the current subtotal fm09001_AR on the customer
    ''' display.
    ''' </summary>
    Private Sub Fun_TempSaveView()

        fm_40_001_TempSave.ShowDialog()

        CustomDisplay(5, Chr(14), Chr(14), Chr(14) & "小計：" & fm09001_AR & " 元", "")

    End Sub

    ''' <summary>
    ''' Opens the bill reprint dialog modally.
    ''' </summary>
    Private Sub Reprint_Bill()
        fm_42_001_PrintBillData.ShowDialog()


    End Sub
    ''' <summary>
    ''' Opens the receipt reprint dialog modally.
    ''' </summary>
    Private Sub Reprint_RCPT()
        fm_43_001_PrintRCPT.ShowDialog()


    End Sub

End Class
