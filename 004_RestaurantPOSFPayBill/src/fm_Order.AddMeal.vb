Imports System.Data.OleDb
Partial Public Class fm_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds one product to this machine's temporary order inside a single OleDb transaction. When
    ''' no order is open, it clears the machine's unfinished, unsaved temp orders and opens a new
    ''' TRAN_MAS_TMP row. It then inserts TRAN_DET_TMP rows under the next M_ITEM according to
    ''' pType, commits, and stores the serial number and item keys in shared fields. Finally it
    ''' opens fm_Flavor when the product must take a flavor. An exception raised before the commit
    ''' rolls back the cleanup and the inserts together and shows a message.
    ''' </summary>
    Private Sub Add_Meal4(ByVal UserID As String, ByVal MachineNo As String, ByVal pType As Integer, ByVal pPrdID As String)
        '==UserID=登入人員
        '==MachineNo=工作站號
        '==ptype=0新增套餐   1新增單點  2新增招待
        '==pPrdID=料號

        Dim orderDs As New DataSet
        ' Second DataSet for the name lookup inside the combo loop, so the loop's own component
        ' rows in orderDs are not overwritten while they are being iterated.
        Dim orderDs_with As New DataSet
        Dim flavorDs As New DataSet
        ' Used first as the CUSTOMER_MNT value (still 0 at that point) for a new master row, then
        ' as the combo loop index.
        Dim i As Integer
        Dim sql As String
        ' iMItem is the M_ITEM number the new rows get; iSItem holds the current maximum
        ' ORDER_TIMES and is written unchanged into every row this call inserts.
        Dim iMItem, iSItem As Integer
        Dim lItemFlag As Boolean
        Dim lFlavorFlag As Boolean
        Dim lTakeOut As Integer
        Dim pSerNo As String        '交易號碼pSerNo
        ' Starts at 0, so a combo's header row gets S_ITEM 0 and its components get 1..n; single
        ' and complimentary rows keep S_ITEM 0.
        Dim sItem As Integer
        Dim tLoginTime As String
        Dim i_sItem As Integer
        Dim sTranClass As Integer
        Dim iTranClass As Integer
        Dim sFreeFlag As String
        Dim sPrice As String
        Dim posMealPrt As Integer
        Dim posPrtMeal As Integer
        Dim itmDs As New DataSet

        Dim sPrdName As String

        Dim ts_Multi As OleDbTransaction
        ' The transaction is begun before the Try, and every SELECT, INSERT, UPDATE and DELETE
        ' below is passed ts_Multi, so all of them commit or roll back as one unit.
        ts_Multi = Main_Form.fOraCon.OraCon.BeginTransaction

        lItemFlag = False
        lFlavorFlag = False
        Dim lVIP_YN As String

        lVIP_YN = ""

        sFreeFlag = "0"
        Try
            '交易開始
            Dim sConnection As String

            i = 0

            ' The database clock is read once, as a 14-digit string, so the new master LOGIN_TIME
            ' and the combo rows' ORDER_TIME share the same timestamp.
            sql = "select to_char(sysdate,'yyyymmddhh24miss') sd from DUAL "
            Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)

            sConnection = orderDs.Tables(0).Rows(0).Item("sd").ToString.Trim

            ' False means this form has no open order yet; it becomes True only after a successful
            ' commit, and later calls then reuse pSerNo_AddMeal instead of creating a new order.
            If pFlag_AddMeal = False Then
                ' Detail rows go first because their subquery finds serial numbers through
                ' TRAN_MAS_TMP; deleting the masters first would leave those details unmatched and
                ' never removed.
                sql = "DELETE FROM TRAN_DET_TMP WHERE SER_NO IN (SELECT SER_NO FROM TRAN_MAS_TMP WHERE FINISHED = '0' AND TMP_SAVE='0' AND MACHINE_NO = '" & MachineNo & "')"
                Main_Form.fOraCon.DELETE_SQL_TExecute(sql, ts_Multi)

                sql = "DELETE FROM TRAN_MAS_TMP WHERE FINISHED = '0' AND TMP_SAVE='0' AND MACHINE_NO = '" & MachineNo & "' "
                Main_Form.fOraCon.DELETE_SQL_TExecute(sql, ts_Multi)
                pSerNo = Get_SerNo(ts_Multi)
                ' Kept in a form-level field so that later calls, which skip this branch, add to
                ' the same serial number.
                pSerNo_AddMeal = pSerNo

                ' lTakeOut is an Integer, so the setting string is converted implicitly; an empty
                ' or non-numeric value throws here, and the Catch rolls back the deletes already
                ' made.
                lTakeOut = objIniFile.GetString("機器設定", "預設餐點內用外帶狀態", "")

                sql = "insert into TRAN_MAS_TMP (LOGIN_TIME,SER_NO,MON1,USER_ID,MACHINE_NO,COUNTER_NO,CUSTOMER_MNT,TAKEOUT) " & _
                      "values (to_date('" & sConnection & "','yyyy/mm/dd hh24:mi:ss'),'" & pSerNo & "',0,'" & UserID & "','" & MachineNo & "','" & sCOUNTER_NO & "'," & i & ",'" & lTakeOut & "')"
                Main_Form.fOraCon.INSERT_SQL_TExecute(sql, ts_Multi)
                'main the takeout status
                Fun_TAKEOUT(objIniFile.GetString("機器設定", "預設餐點內用外帶狀態", ""))
            Else
                pSerNo = pSerNo_AddMeal
            End If

            '取得明細項目
            sql = "select nvl(max(M_ITEM),0)+1 mitem,nvl(max(order_times),0) ordertimes from TRAN_DET_TMP where SER_NO='" & pSerNo & "' "
            Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)

            iMItem = orderDs.Tables(0).Rows(0).Item("mitem")
            iSItem = orderDs.Tables(0).Rows(0).Item("ordertimes")

            lItemFlag = False
            lFlavorFlag = True

            '取得TRAN_MAS_TMP.LOGIN_TIME
            sql = "select to_char(LOGIN_TIME,'yyyymmddhh24miss') lt from TRAN_MAS_TMP where SER_NO='" & pSerNo & "' "
            Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)
            If orderDs.Tables(0).Rows.Count > 0 Then
                tLoginTime = orderDs.Tables(0).Rows(0).Item("lt").ToString.Trim
            Else
                ' No master row for the serial number means there is nothing to attach to, so the
                ' work is undone and the method returns without a message and without setting
                ' pFlag_AddMeal.
                ts_Multi.Rollback()
                Exit Sub
            End If
            ' The take-out label overrides the earlier value: dine-in gives 0, take-out 1,
            ' delivery 2. Any other text leaves lTakeOut as it was, which is the setting value for
            ' a new order and 0 otherwise.
            If lbl_TakeOut.Text = "內用" Then
                lTakeOut = 0
            ElseIf lbl_TakeOut.Text = "外帶" Then
                lTakeOut = 1
            ElseIf lbl_TakeOut.Text = "外送" Then
                lTakeOut = 2
            End If
            ' pType 0 adds a combo, 1 a single item and 2 a complimentary item; any other value
            ' inserts nothing but still commits and updates the shared fields.
            Select Case pType
                Case 0          '新增套餐
                    '取名稱
                    sql = "select PRD_NAME from PRD_MAS where PRD_ID='" & pPrdID & "' "
                    Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)
                    ' Rows(0) throws when PRD_MAS has no such product, and the Catch then rolls
                    ' back everything.
                    sPrdName = CStr(orderDs.Tables(0).Rows(0).Item("PRD_NAME"))

                    '新增一筆TRAN_DET_TMP
                    sql = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES," & _
                          "M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM," & _
                          "FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON) values ("
                    sql = sql & "to_date('" & tLoginTime & "','yyyymmddhh24miss'),"
                    sql = sql & "'" & pSerNo & "',"
                    sql = sql & "'',"
                    sql = sql & "'',"
                    sql = sql & "'" & MachineNo & "',"
                    sql = sql & "to_date('" & sConnection & "','yyyymmddhh24miss'),"
                    sql = sql & "'" & iSItem.ToString.Trim & "',"
                    sql = sql & "'" & iMItem.ToString.Trim & "',"
                    sql = sql & "'" & sItem.ToString.Trim & "',"
                    sql = sql & "'" & pPrdID & "',"
                    ' Single quotes in the name are doubled so a name such as one containing an
                    ' apostrophe stays one SQL literal.
                    sql = sql & "'" & sPrdName.Replace("'", "''") & "',"
                    sql = sql & "'1',"
                    sql = sql & "'" & Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_ID", pPrdID, ts_Multi) & "',"
                    sql = sql & "'1',"
                    sql = sql & "'" & Get_Tran_Class(pPrdID, sTranClass, ts_Multi) & "',"
                    ' sTranClass is read only after Get_Tran_Class has been called with it in the
                    ' previous concatenation, and goes into DISC_MON.
                    sql = sql & "'" & sTranClass & "',"      '計算此菜單之折讓金額
                    sql = sql & "'0',"
                    sql = sql & "'',"
                    sql = sql & "'0',"
                    sql = sql & "'0',"
                    sql = sql & "'0',"
                    sql = sql & "'',"
                    sql = sql & "'" & lTakeOut & "',"
                    sql = sql & "'0',"
                    sql = sql & "'0',"
                    sql = sql & "'0',"
                    sql = sql & "'0',"
                    sql = sql & "'0'"
                    sql = sql & ")"
                    Main_Form.fOraCon.INSERT_SQL_TExecute(sql, ts_Multi)

                    '新增INSERT_SQL_T每一個combo_data
                    sql = "select PRD_ID,ITM from COMBO_DATA where COMBO_ID='" & pPrdID & "' order by ITM"
                    ' Components come back in ITM order, which fixes their S_ITEM numbers: a
                    ' 3-component combo under M_ITEM 4 yields rows (4,0) for the header and (4,1),
                    ' (4,2), (4,3).
                    Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)

                    If orderDs.Tables(0).Rows.Count > 0 Then
                        For i = 0 To orderDs.Tables(0).Rows.Count - 1
                            sItem += 1

                            ' When chk_UnderGround is checked, both print flags are 0 for every
                            ' component; otherwise MEAL_PRTED is looked up per component product.
                            If chk_UnderGround.Checked = True Then
                                '外帶不出單
                                posPrtMeal = 0
                                posMealPrt = 0
                            Else
                                '不計算外帶時,計算posMealPrt值
                                posPrtMeal = 0
                                '改用每一項去查
                                posMealPrt = Chk_MealPrt(orderDs.Tables(0).Rows(i).Item("PRD_ID").ToString.Trim, ts_Multi)
                            End If


                            '取名稱
                            sql = "select PRD_NAME from PRD_MAS where PRD_ID='" & orderDs.Tables(0).Rows(i).Item("PRD_ID").ToString.Trim & "' "
                            Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs_with, sql, ts_Multi)
                            sPrdName = CStr(orderDs_with.Tables(0).Rows(0).Item("PRD_NAME"))

                            '新增INSERT_SQL_T每一個combo_data
                            sql = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES," & _
                                  "M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM," & _
                                  "FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON) values ("
                            sql = sql & "to_date('" & tLoginTime & "','yyyymmddhh24miss'),"
                            sql = sql & "'" & pSerNo & "',"
                            sql = sql & "'',"
                            sql = sql & "'',"
                            sql = sql & "'" & MachineNo & "',"
                            sql = sql & "to_date('" & sConnection & "','yyyymmddhh24miss'),"
                            sql = sql & "'" & iSItem.ToString.Trim & "',"
                            sql = sql & "'" & iMItem.ToString.Trim & "',"
                            sql = sql & "'" & sItem.ToString.Trim & "',"
                            sql = sql & "'" & orderDs.Tables(0).Rows(i).Item("PRD_ID").ToString.Trim & "',"
                            sql = sql & "'" & sPrdName.Replace("'", "''") & "',"
                            sql = sql & "'1',"
                            ' Components are written with PRICE '0', so the combo is priced once,
                            ' on its header row.
                            sql = sql & "'0',"
                            sql = sql & "'1',"
                            '================================================
                            '計算tran_Class,DISC_MON
                            sql = sql & "'" & Get_Tran_Class(pPrdID, sTranClass, ts_Multi) & "',"
                            sql = sql & "'" & sTranClass & "',"
                            '================================================
                            sql = sql & "'0',"
                            '================================================
                            sql = sql & "'',"
                            sql = sql & "'0',"
                            sql = sql & "'0',"
                            sql = sql & "'0',"
                            sql = sql & "'',"
                            sql = sql & "'" & lTakeOut & "',"
                            sql = sql & "'0',"
                            ' posMealPrt goes to MEAL_PRTED and posPrtMeal to ORDER_PRTED,
                            ' following the column list order.
                            sql = sql & "'" & posMealPrt & "',"
                            sql = sql & "'" & posPrtMeal & "',"
                            sql = sql & "'0',"
                            sql = sql & "'0'"
                            sql = sql & ")"
                            Main_Form.fOraCon.INSERT_SQL_TExecute(sql, ts_Multi)
                        Next i
                    Else              '查無COMBO_DATA明細資料
                        ' The rollback also undoes this call's header insert and, for a new order,
                        ' the cleanup and master insert. pFlag_AddMeal stays False, so the next
                        ' call starts a fresh order.
                        ts_Multi.Rollback()
                        Dim frm_fm_Message As fm_Message
                        frm_fm_Message = New fm_Message(0, "查無套餐明細!!!", 0)
                        frm_fm_Message.ShowDialog()
                        Exit Sub
                    End If

                Case 1          '新增單點
                    ' Same print-flag rule as for combo components, applied to the single product.
                    If chk_UnderGround.Checked = True Then
                        '外帶不出單
                        posPrtMeal = 0
                        posMealPrt = 0
                    Else
                        posPrtMeal = 0
                        posMealPrt = Chk_MealPrt(pPrdID, ts_Multi)
                    End If

                    ' lItemFlag was set to False above, so within this method the insert branch is
                    ' the one taken.
                    If lItemFlag = True Then        '代表要加數量
                        'chk TRAN_DET_TMP 取對應的s_item 分別+1
                        '方便後續的更新
                        sql = "select * from TRAN_DET_TMP where SER_NO = '" & pSerNo & "' and M_ITEM = '" & iMItem.ToString.Trim & "' and S_ITEM = '" & sItem.ToString.Trim & "'  ORDER BY FLAVOR_ITEM"
                        Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)

                        For i_sItem = 0 To orderDs.Tables(0).Rows.Count - 1
                            'AMOUNT=AMOUNT+1  DISC_MON = DISC_MON/AMOUNT * (AMOUNT+1)   DIF_MON = DIF_MON /AMOUNT  *(AMOUNT+1)
                            sql = "update TRAN_DET_TMP set AMOUNT = AMOUNT+1 ,DISC_MON = (DISC_MON/AMOUNT) * (AMOUNT+1) ,DIF_MON = (DIF_MON/AMOUNT) " & _
                                  "* (AMOUNT+1) where SER_NO = '" & pSerNo & "' and M_ITEM = '" & iMItem.ToString.Trim & "' and S_ITEM = '" & sItem.ToString.Trim & _
                                  "' AND FLAVOR_ITEM = '" & orderDs.Tables(0).Rows(i_sItem).Item("FLAVOR_ITEM").ToString & "'"
                            Main_Form.fOraCon.UPDATE_SQL_TExecute(sql, ts_Multi)
                        Next i_sItem
                    Else              '代表第一次點項
                        '取名稱,單價
                        sql = "select PRD_NAME,PRICE,FREE_FLAG from PRD_MAS where PRD_ID='" & pPrdID & "' "
                        Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)
                        ' CStr throws on a missing row or a null column, which sends control to
                        ' the Catch and rolls back.
                        sPrdName = CStr(orderDs.Tables(0).Rows(0).Item("PRD_NAME"))
                        sPrice = CStr(orderDs.Tables(0).Rows(0).Item("PRICE"))
                        sFreeFlag = CStr(orderDs.Tables(0).Rows(0).Item("FREE_FLAG"))
                        ' In product class 99999, a product with FREE_FLAG 1 is shown with a gift
                        ' suffix on its name.
                        If GPrdClass = "99999" And sFreeFlag = "1" Then
                            sPrdName = sPrdName + "(贈品)"
                        End If
                        '新增一筆TRAN_DET_TMP
                        '檢查是否為VIP折扣單品
                        iTranClass = Get_Tran_Class2(pPrdID, sTranClass, GPrdClass, ts_Multi)
                        ' The VIP discount applies only when the label's card number is found in
                        ' VIP_DATA; the calculation mode is read from the settings file.
                        If Check_VIP_Card_Trans("VIP_DATA", "VIP_NO", Trim(lbl_vip_id.Text), ts_Multi) = True Then
                            lVIP_YN = objIniFile.GetString("折扣設定：擇優:0、累進:1", "計算方式", "")
                            ' Compared as strings; Get_VIP_Disc is called only when the price and
                            ' the current discount text differ, and sTranClass is passed to it
                            ' twice.
                            If sPrice <> sTranClass Then
                                Get_VIP_Disc(pPrdID, GPrdClass, sPrice, sTranClass, lVIP_YN, sTranClass, ts_Multi)
                            End If
                        End If

                        ' Unlike the other two inserts, this one also fills PRD_CLASS from
                        ' GPrdClass and stamps ORDER_TIME with sysdate rather than the time read
                        ' at the start.
                        sql = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES," & _
                              "M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM," & _
                              "FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON,PRD_CLASS) values ("
                        sql = sql & "to_date('" & tLoginTime & "','yyyymmddhh24miss'),"
                        sql = sql & "'" & pSerNo & "',"
                        sql = sql & "'',"
                        sql = sql & "'',"
                        sql = sql & "'" & MachineNo & "',"
                        sql = sql & "sysdate,"
                        sql = sql & "'" & iSItem.ToString.Trim & "',"
                        sql = sql & "'" & iMItem.ToString.Trim & "',"
                        sql = sql & "'" & sItem.ToString.Trim & "',"
                        sql = sql & "'" & pPrdID & "',"
                        sql = sql & "'" & sPrdName.Replace("'", "''") & "',"
                        sql = sql & "'0',"
                        sql = sql & "'" & sPrice & "',"
                        sql = sql & "'1',"
                        sql = sql & "'" & iTranClass & "',"
                        sql = sql & "'" & sTranClass & "',"     '==計算此菜單之折讓金額
                        sql = sql & "'0',"
                        sql = sql & "'',"
                        sql = sql & "'0',"
                        sql = sql & "'0',"
                        sql = sql & "'0',"
                        sql = sql & "'',"
                        sql = sql & "'" & lTakeOut & "',"
                        sql = sql & "'0',"
                        sql = sql & "'" & posMealPrt & "',"
                        sql = sql & "'" & posPrtMeal & "',"
                        sql = sql & "'0',"
                        sql = sql & "'0',"
                        sql = sql & "'" & GPrdClass & "' "
                        sql = sql & ")"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sql, ts_Multi)

                        ' Set only after a new single-item row is inserted, not when an amount is
                        ' incremented.
                        fm_04_006_OrderMeal2.fm_04_006_OrderMeal2_dr = True
                    End If

                Case 2          '新增招待
                    '一定是招待
                    posPrtMeal = 0
                    posMealPrt = 1

                    '取名稱,單價
                    sql = "select PRD_NAME from PRD_MAS where PRD_ID='" & pPrdID & "' "
                    Main_Form.fOraCon.SELECT_SQL_TExecute(orderDs, sql, ts_Multi)
                    ' The complimentary marker is appended to the stored name.
                    sPrdName = orderDs.Tables(0).Rows(0).Item("PRD_NAME") & "＜招待＞"
                    sql = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES," & _
                          "M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM," & _
                          "FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON) values ("
                    sql = sql & "to_date('" & tLoginTime & "','yyyymmddhh24miss'),"
                    sql = sql & "'" & pSerNo & "',"
                    sql = sql & "'',"
                    sql = sql & "'',"
                    sql = sql & "'" & MachineNo & "',"
                    sql = sql & "sysdate,"
                    sql = sql & "'" & iSItem.ToString.Trim & "',"
                    sql = sql & "'" & iMItem.ToString.Trim & "',"
                    sql = sql & "'" & sItem.ToString.Trim & "',"
                    sql = sql & "'" & pPrdID & "',"
                    sql = sql & "'" & sPrdName.Replace("'", "''") & "',"
                    sql = sql & "'0',"
                    sql = sql & "'" & Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_ID", pPrdID, ts_Multi) & "',"
                    sql = sql & "'1',"
                    '================================================
                    '計算tran_Class,DISC_MON
                    sql = sql & "'" & Get_Tran_Class(pPrdID, sTranClass, ts_Multi) & "',"
                    ' DISC_MON is set to the full product price, the same value as PRICE, e.g.
                    ' price 80 gives PRICE 80 and DISC_MON 80.
                    sql = sql & "'" & Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_ID", pPrdID, ts_Multi) & "',"  '計算此菜單之折讓金額
                    '================================================
                    sql = sql & "'0',"
                    '================================================
                    sql = sql & "'',"
                    sql = sql & "'0',"
                    sql = sql & "'0',"
                    sql = sql & "'0',"
                    sql = sql & "'',"
                    sql = sql & "'" & lTakeOut & "',"
                    sql = sql & "'0',"
                    sql = sql & "'" & posMealPrt & "',"
                    sql = sql & "'" & posPrtMeal & "',"
                    sql = sql & "'0',"
                    sql = sql & "'0'"
                    sql = sql & ")"
                    Main_Form.fOraCon.INSERT_SQL_TExecute(sql, ts_Multi)

            End Select

            ' Returns rows only when the product has FORCE_FLAVOR '1' and at least one
            ' PRD_FLAVOR_DEF entry; only the row count is used, after the commit.
            sql = "select A.* from PRD_MAS A,PRD_FLAVOR_DEF B  where A.PRD_ID = B.PRD_ID AND A.PRD_ID='" & pPrdID & "' AND A.FORCE_FLAVOR = '1'"
            Main_Form.fOraCon.SELECT_SQL_TExecute(itmDs, sql, ts_Multi)

            '交易完成
            ts_Multi.Commit()
            ' Set after Commit, so a failed first call leaves the flag False and the next call
            ' opens a new order again.
            pFlag_AddMeal = True

            '記錄師傅點到那一個料號,若在不同套餐中,則先處理第一筆
            GlobalVB.GSerNo = pSerNo
            GlobalVB.GMItem = iMItem.ToString.Trim
            GlobalVB.GSItem = sItem.ToString.Trim

            ' The same M_ITEM and S_ITEM are also copied into fm_04_006_OrderMeal2.
            fm_04_006_OrderMeal2.fm_04_006_oM_ITEM = iMItem
            fm_04_006_OrderMeal2.fm_04_006_oS_ITEM = sItem

            If itmDs.Tables(0).Rows.Count <> 0 Then
                '判斷料號是否要配置口味選單,若要配置則show
                If lFlavorFlag = True Then
                    ' The ptemp fields are filled before Show, so the flavor form knows which row
                    ' to attach flavors to.
                    fm_Flavor.ptemp_SerNo = pSerNo
                    fm_Flavor.ptemp_MItem = iMItem.ToString.Trim
                    fm_Flavor.ptemp_SItem = sItem.ToString.Trim
                    fm_Flavor.ptemp_PrdID = pPrdID
                    fm_Flavor.ptemp_PrdClass = GPrdClass
                    ' The flavor form is embedded in Main_Form as a maximized child that fills it,
                    ' not opened as a separate window.
                    fm_Flavor.TopLevel = False
                    fm_Flavor.Parent = Main_Form
                    fm_Flavor.WindowState = FormWindowState.Maximized
                    fm_Flavor.Dock = DockStyle.Fill
                    fm_Flavor.Show()
                    fm_Flavor.BringToFront()
                End If
            End If

        Catch ex As Exception
            ' Undoes every delete, insert and update made through ts_Multi in this call.
            ts_Multi.Rollback()
            Dim frm_fm_Message As fm_Message
            frm_fm_Message = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            frm_fm_Message.ShowDialog()
        End Try

        orderDs = Nothing
        orderDs_with = Nothing
        flavorDs = Nothing

    End Sub
End Class
