' Edits VIP discount settings from a touch-screen form: per-class and per-item discounts in
' VIP_DISC_DEF, and a five-tier spending table in VIP_STEP_MON_DEF. The tab-change handler sets
' the shared gDiscType to 1 on the class tab or 2 on the item tab, and both the Edit and OK
' handlers branch on that value, so the tab decides which grid and which key column are used. Edit
' copies the current grid row into the gpb_3 panel. OK validates the panel, then updates or
' inserts the row inside one transaction, refreshes the grid and hides the panel. The paging
' buttons scroll each grid by a fixed step, and the GotFocus handlers point the shared on-screen
' keyboard at whichever box has focus.
Option Explicit On

Imports System.Data.OleDb
Partial Public Class fm_16_001_VIPDiscSet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the selected row of the grid for the current gDiscType into the gpb_3 edit panel.
    ''' Nothing is written to the database here; saving happens only in btn_OK_Click. When gDiscType
    ''' is neither 1 nor 2, for example after the spending-tier tab was selected, no branch runs and
    ''' the panel stays as it was.
    ''' </summary>
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click
        Select Case gDiscType
            Case 1
                ' Stops before CurrentRow is read, because an empty grid has no current row whose
                ' cells could be copied.
                If grd_PrdClassDisc.RowCount = 0 Then
                    Dim obj As New fm_Message(GCN.Cashier, "無餐別資料，請至「餐別設定」功能新增資料!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If
                gpb_3.Visible = True
                ' Class discounts carry no price, so the price label and box are hidden; the item
                ' branch shows them again.
                lbl_Price.Visible = False
                txt_Price.Visible = False

                lbl_Prd_ID.Text = "餐別編號："
                lbl_PrdName.Text = "餐別名稱："

                ' The class grid exposes the suffixed columns DISC_MON1, DISC_PRECENT1,
                ' START_TIME1 and END_TIME1, while the item grid uses the unsuffixed names. Cell
                ' values are converted to text implicitly when assigned.
                txt_Prd_ID.Text = grd_PrdClassDisc.CurrentRow.Cells("PRD_CLASS").Value
                txt_PrdName.Text = grd_PrdClassDisc.CurrentRow.Cells("CLASS_DESC").Value

                ' A null amount is shown as "0" rather than left empty, so that OK's empty-field
                ' checks and the numeric comparison that follows have a number to work with.
                If IsDBNull(grd_PrdClassDisc.CurrentRow.Cells("DISC_MON1").Value) = True Then
                    txt_DiscMon.Text = "0"
                Else
                    txt_DiscMon.Text = grd_PrdClassDisc.CurrentRow.Cells("DISC_MON1").Value
                End If

                If IsDBNull(grd_PrdClassDisc.CurrentRow.Cells("DISC_PRECENT1").Value) = True Then
                    txt_DiscPrecent.Text = "0"
                Else
                    txt_DiscPrecent.Text = grd_PrdClassDisc.CurrentRow.Cells("DISC_PRECENT1").Value
                End If

                ' Any value IsDate rejects, including DBNull, falls back to today's date as
                ' yyyy/MM/dd, which is the text that OK later parses and stores.
                If IsDate(grd_PrdClassDisc.CurrentRow.Cells("START_TIME1").Value) = True Then
                    lbl_DateS.Text = grd_PrdClassDisc.CurrentRow.Cells("START_TIME1").Value
                Else
                    lbl_DateS.Text = Format(Now.Date, "yyyy/MM/dd")

                End If
                If IsDate(grd_PrdClassDisc.CurrentRow.Cells("END_TIME1").Value) = True Then
                    lbl_DateE.Text = grd_PrdClassDisc.CurrentRow.Cells("END_TIME1").Value
                Else
                    lbl_DateE.Text = Format(Now.Date, "yyyy/MM/dd")
                End If


                ' The key and name boxes are locked because OK uses txt_Prd_ID as the key in its
                ' WHERE clause and INSERT; changing it here would save the discount against a
                ' different class.
                txt_Prd_ID.Enabled = False
                txt_PrdName.Enabled = False
            Case 2
                If grd_PrdIdDisc.RowCount = 0 Then
                    Dim obj As New fm_Message(GCN.Cashier, "無餐點資料，請至「餐點設定」功能新增資料!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If
                gpb_3.Visible = True
                lbl_Price.Visible = True
                txt_Price.Visible = True

                lbl_Prd_ID.Text = "餐點編號："
                lbl_PrdName.Text = "餐點名稱："

                txt_Prd_ID.Text = grd_PrdIdDisc.CurrentRow.Cells("PRD_ID").Value
                txt_PrdName.Text = grd_PrdIdDisc.CurrentRow.Cells("PRD_NAME").Value

                ' A null price is shown as an empty box rather than "0". The price is only
                ' displayed and is never part of the saved row.
                If IsDBNull(grd_PrdIdDisc.CurrentRow.Cells("PRICE").Value) = True Then
                    txt_Price.Text = ""
                Else
                    txt_Price.Text = grd_PrdIdDisc.CurrentRow.Cells("PRICE").Value
                End If

                If IsDBNull(grd_PrdIdDisc.CurrentRow.Cells("DISC_MON").Value) = True Then
                    txt_DiscMon.Text = "0"
                Else
                    txt_DiscMon.Text = grd_PrdIdDisc.CurrentRow.Cells("DISC_MON").Value
                End If

                If IsDBNull(grd_PrdIdDisc.CurrentRow.Cells("DISC_PRECENT").Value) = True Then
                    txt_DiscPrecent.Text = "0"
                Else
                    txt_DiscPrecent.Text = grd_PrdIdDisc.CurrentRow.Cells("DISC_PRECENT").Value
                End If


                If IsDate(grd_PrdIdDisc.CurrentRow.Cells("START_TIME").Value) = True Then
                    lbl_DateS.Text = grd_PrdIdDisc.CurrentRow.Cells("START_TIME").Value
                Else
                    lbl_DateS.Text = Format(Now.Date, "yyyy/MM/dd")
                End If

                If IsDate(grd_PrdIdDisc.CurrentRow.Cells("END_TIME").Value) = True Then
                    lbl_DateE.Text = grd_PrdIdDisc.CurrentRow.Cells("END_TIME").Value
                Else
                    lbl_DateE.Text = Format(Now.Date, "yyyy/MM/dd")
                End If

                ' The item key, name and price are locked; only the amount, rate and dates stay
                ' editable.
                txt_Prd_ID.Enabled = False
                txt_PrdName.Enabled = False
                txt_Price.Enabled = False
        End Select


    End Sub

    ''' <summary>
    ''' Closes the shared keyboard form before closing this form, so the keyboard does not stay on
    ''' screen pointed at a control of a closed form.
    ''' </summary>
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        fm_TrueKeyboard.Close()
        gpb_3.Visible = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves the edit panel for the current gDiscType. Each branch runs its checks in a fixed
    ''' order: empty amount, empty rate, rate range, amount and rate used together, then date order.
    ''' The first failing check shows a message and exits before the shared cleanup at the end, so
    ''' the panel stays open with the user's input.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Dim temp_dst As New DataSet
        Dim tSTR As String

        Select Case gDiscType
            Case 1
                '驗證各欄位資料及所需之數值
                If Trim(txt_DiscMon.Text) = "" Then
                    Dim obj As New fm_Message(GCN.Cashier, "請輸入「VIP折扣金額」!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If
                If Trim(txt_DiscPrecent.Text) = "" Then
                    Dim obj As New fm_Message(GCN.Cashier, "請輸入「VIP折扣率」!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If

                ' ChkDiscMon is treated as a rejection test: a return of 0 blocks the save, with a
                ' message that names the range 0 to 99.
                If ChkDiscMon(txt_DiscPrecent.Text) = 0 Then
                    Dim obj As New fm_Message(GCN.Cashier, "折扣範圍 0~99 ，請確認 並重新輸入!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If

                ' Because Option Strict is off, the trimmed texts are converted to numbers for
                ' these comparisons. An amount of 50 with a rate of 10 is rejected and both boxes
                ' are reset to "0". An amount of 0 with a rate of 10, or an amount of 50 with a
                ' rate of 0, passes, so at most one kind of discount is stored.
                If (Trim(txt_DiscMon.Text) <> 0 And Trim(txt_DiscPrecent.Text) > 0) Then
                    Dim obj As New fm_Message(GCN.Cashier, "VIP折扣金額不可與VIP折扣率共用!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    txt_DiscMon.Text = "0"
                    txt_DiscPrecent.Text = "0"
                    Exit Sub
                End If

                ' Both labels are parsed as dates under the current culture. A start date equal to
                ' the end date is allowed; only a start date later than the end date is rejected.
                If Convert.ToDateTime(lbl_DateS.Text.Trim) > Convert.ToDateTime(lbl_DateE.Text.Trim) Then
                    Dim obj As New fm_Message(GCN.Cashier, "開始日期不可大於結束日期!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If

                Dim MyTransaction As OleDbTransaction
                ' The lookup and the write share this transaction, so the choice between update
                ' and insert, and the write itself, run on the same connection work unit.
                MyTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
                Try

                    ' An existing row is identified by VIP_DISC_TYPE 1 together with PRD_CLASS. If
                    ' one is found it is updated; otherwise a new row is inserted.
                    tSTR = "SELECT *  FROM VIP_DISC_DEF  Where VIP_DISC_TYPE=1 and PRD_CLASS= '" & Replace(Trim(txt_Prd_ID.Text), "'", "''") & "'"
                    Main_Form.fOraCon.SELECT_SQL_TExecute(temp_dst, tSTR, MyTransaction)
                    '資料存在，UPDATE
                    If temp_dst.Tables(0).Rows.Count > 0 Then

                        tSTR = "UPDATE   VIP_DISC_DEF SET "
                        ' Every value is embedded as a quoted string with single quotes doubled,
                        ' so the text cannot end the literal early. Any conversion to the column
                        ' types happens in the database.
                        tSTR = tSTR & "DISC_MON='" & Replace(Trim(txt_DiscMon.Text), "'", "''") & "', "
                        tSTR = tSTR & "DISC_PRECENT='" & Replace(Trim(txt_DiscPrecent.Text), "'", "''") & "', "
                        tSTR = tSTR & "START_TIME='" & Replace(lbl_DateS.Text.Trim, "'", "''") & "', "
                        tSTR = tSTR & "END_TIME='" & Replace(lbl_DateE.Text.Trim, "'", "''") & "' "
                        tSTR = tSTR & "WHERE VIP_DISC_TYPE=1 and PRD_CLASS='" & Replace(Trim(txt_Prd_ID.Text), "'", "''") & "' "
                        Main_Form.fOraCon.INSERT_SQL_TExecute(tSTR, MyTransaction)
                        MyTransaction.Commit()
                        Dim obj As New fm_Message(GCN.Cashier, "該VIP餐別折扣：" & Trim(txt_PrdName.Text) & " 已修改完畢!!!", GCN.GLANG.zh_tw)
                        obj.ShowDialog()

                    Else
                        '資料未存在，INSERT
                        tSTR = "Insert Into VIP_DISC_DEF (VIP_DISC_TYPE,PRD_CLASS,DISC_MON,DISC_PRECENT,START_TIME,END_TIME) Values ("
                        ' The type is written as the literal '1', the same value the lookup
                        ' filters on, so the next save for this class takes the update path.
                        tSTR = tSTR & "'1','"
                        tSTR = tSTR & Replace(Trim(txt_Prd_ID.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(txt_DiscMon.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(txt_DiscPrecent.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(lbl_DateS.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(lbl_DateE.Text), "'", "''") & "')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(tSTR, MyTransaction)
                        MyTransaction.Commit()
                        Dim obj As New fm_Message(GCN.Cashier, "該VIP餐別折扣：" & Trim(txt_PrdName.Text) & " 已修改完畢!!!", GCN.GLANG.zh_tw)
                        obj.ShowDialog()
                    End If

                Catch ex As Exception
                    ' Any failure in the lookup, the write or the commit lands here. The
                    ' transaction is rolled back and the exception text is shown. Execution then
                    ' continues to the cleanup after the Select block.
                    MyTransaction.Rollback()
                    Dim obj As New fm_Message(GCN.Warning, "請連絡系統人員" & ex.Message, GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                End Try

            ' Same checks and the same update-or-insert flow as the class branch, but keyed on
            ' VIP_DISC_TYPE 2 together with PRD_ID.
            Case 2
                '驗證各欄位資料及所需之數值
                If Trim(txt_DiscMon.Text) = "" Then
                    Dim obj As New fm_Message(GCN.Cashier, "請輸入「VIP折扣金額」!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If
                If Trim(txt_DiscPrecent.Text) = "" Then
                    Dim obj As New fm_Message(GCN.Cashier, "請輸入「VIP折扣率」!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If
                If ChkDiscMon(txt_DiscPrecent.Text) = 0 Then
                    Dim obj As New fm_Message(GCN.Cashier, "折扣範圍 0~99 ，請確認 並重新輸入!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If

                If (Trim(txt_DiscMon.Text) <> 0 And Trim(txt_DiscPrecent.Text) > 0) Then
                    Dim obj As New fm_Message(GCN.Cashier, "VIP折扣金額不可與VIP折扣率共用!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    txt_DiscMon.Text = "0"
                    txt_DiscPrecent.Text = "0"
                    Exit Sub
                End If

                If Convert.ToDateTime(lbl_DateS.Text.Trim) > Convert.ToDateTime(lbl_DateE.Text.Trim) Then
                    Dim obj As New fm_Message(GCN.Cashier, "開始日期不可大於結束日期!!!", GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                    Exit Sub
                End If

                Dim MyTransaction As OleDbTransaction
                MyTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
                Try

                    ' The lookup filters on PRD_ID instead of PRD_CLASS, so class rows and item
                    ' rows never match each other even when their codes are equal.
                    tSTR = "SELECT *  FROM VIP_DISC_DEF  Where VIP_DISC_TYPE=2 and PRD_ID= '" & Replace(Trim(txt_Prd_ID.Text), "'", "''") & "'"
                    Main_Form.fOraCon.SELECT_SQL_TExecute(temp_dst, tSTR, MyTransaction)
                    '資料存在，UPDATE
                    If temp_dst.Tables(0).Rows.Count > 0 Then


                        tSTR = "UPDATE   VIP_DISC_DEF SET "
                        tSTR = tSTR & "DISC_MON='" & Replace(Trim(txt_DiscMon.Text), "'", "''") & "', "
                        tSTR = tSTR & "DISC_PRECENT='" & Replace(Trim(txt_DiscPrecent.Text), "'", "''") & "', "
                        tSTR = tSTR & "START_TIME='" & Replace(lbl_DateS.Text.Trim, "'", "''") & "', "
                        tSTR = tSTR & "END_TIME='" & Replace(lbl_DateE.Text.Trim, "'", "''") & "' "
                        tSTR = tSTR & "WHERE VIP_DISC_TYPE=2 and PRD_ID='" & Replace(Trim(txt_Prd_ID.Text), "'", "''") & "'  "
                        Main_Form.fOraCon.INSERT_SQL_TExecute(tSTR, MyTransaction)
                        MyTransaction.Commit()
                        Dim obj As New fm_Message(GCN.Cashier, "該餐點：" & Trim(txt_PrdName.Text) & " 已修改完畢!!!", GCN.GLANG.zh_tw)
                        obj.ShowDialog()

                    Else
                        '資料未存在，INSERT
                        tSTR = "Insert Into VIP_DISC_DEF (VIP_DISC_TYPE,PRD_ID,DISC_MON,DISC_PRECENT,START_TIME,END_TIME) Values ("
                        tSTR = tSTR & "'2','"
                        tSTR = tSTR & Replace(Trim(txt_Prd_ID.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(txt_DiscMon.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(txt_DiscPrecent.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(lbl_DateS.Text), "'", "''") & "','"
                        tSTR = tSTR & Replace(Trim(lbl_DateE.Text), "'", "''") & "')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(tSTR, MyTransaction)
                        MyTransaction.Commit()
                        Dim obj As New fm_Message(GCN.Cashier, "該餐點：" & Trim(txt_PrdName.Text) & " 已修改完畢!!!", GCN.GLANG.zh_tw)
                        obj.ShowDialog()
                    End If
                Catch ex As Exception
                    MyTransaction.Rollback()
                    Dim obj As New fm_Message(GCN.Warning, "請連絡系統人員" & ex.Message, GCN.GLANG.zh_tw)
                    obj.ShowDialog()
                End Try

        End Select
        ' This runs after a successful save and after a caught database error alike, but not after
        ' a validation exit. The grid is reloaded and the panel is hidden and cleared in both
        ' cases.
        temp_dst.Clear()
        gdv_VipDisc_Refresh()
        gpb_3.Visible = False
        txt_Prd_ID.Text = ""
        txt_PrdName.Text = ""
        txt_Price.Text = ""
        txt_DiscMon.Text = ""
    End Sub

    ''' <summary>
    ''' Keeps gDiscType in step with the visible tab, which Edit and OK depend on. Tabs 0 and 3
    ''' disable Edit and leave gDiscType unchanged; tab 0 also reloads the spending tiers.
    ''' </summary>
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged

        If TabControl.SelectedIndex = 0 Then '消費金額級距
            gpb_3.Visible = False
            btn_Edit.Enabled = False
            StepMon_Refresh()
        ElseIf TabControl.SelectedIndex = 1 Then  '餐別
            gDiscType = 1
            gpb_3.Visible = False
            btn_Edit.Enabled = True
        ElseIf TabControl.SelectedIndex = 2 Then  '餐點
            gDiscType = 2
            gpb_3.Visible = False
            btn_Edit.Enabled = True
        ElseIf TabControl.SelectedIndex = 3 Then
            gpb_3.Visible = False
            btn_Edit.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Scrolls the item grid up by temp_TableCount rows. With the index at 20 and a step of 10, the
    ''' index becomes 10. From 10, the difference 0 is not above 0, so the else branch clamps the
    ''' index to row 0.
    ''' </summary>
    Private Sub btn_Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Up.Click
        If grd_PrdIdDisc.RowCount = 0 Then Exit Sub
        If (temp_nowindex_TableList - temp_TableCount > 0) Then
            temp_nowindex_TableList = temp_nowindex_TableList - temp_TableCount
            Me.grd_PrdIdDisc.FirstDisplayedScrollingRowIndex = temp_nowindex_TableList
        ElseIf (temp_nowindex_TableList - temp_TableCount <= 0) Then
            temp_nowindex_TableList = 0
            Me.grd_PrdIdDisc.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Scrolls the item grid down by temp_TableCount rows while the new index stays below
    ''' temp_TableList_quonum.
    ''' </summary>
    Private Sub btn_Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Down.Click
        If grd_PrdIdDisc.RowCount = 0 Then Exit Sub
        If (temp_nowindex_TableList + temp_TableCount < temp_TableList_quonum) Then
            temp_nowindex_TableList = temp_nowindex_TableList + temp_TableCount
            Me.grd_PrdIdDisc.FirstDisplayedScrollingRowIndex = temp_nowindex_TableList
        ElseIf (temp_nowindex_TableList + temp_TableCount >= temp_TableList_quonum) Then
            ' At the end, scrolls to the start of the last full step. With 23 rows and a step of
            ' 10, (22 \ 10) * 10 gives row 20. The stored index is not changed in this branch.
            Me.grd_PrdIdDisc.FirstDisplayedScrollingRowIndex = ((temp_TableList_quonum - 1) \ temp_TableCount) * temp_TableCount
        End If

    End Sub

    ''' <summary>
    ''' Same paging as btn_Up_Click, for the class grid, using the counters with the 2 suffix.
    ''' </summary>
    Private Sub btn_Up2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Up2.Click
        If grd_PrdClassDisc.RowCount = 0 Then Exit Sub
        If (temp_nowindex_TableList2 - temp_TableCount2 > 0) Then
            temp_nowindex_TableList2 = temp_nowindex_TableList2 - temp_TableCount2
            Me.grd_PrdClassDisc.FirstDisplayedScrollingRowIndex = temp_nowindex_TableList2
        ElseIf (temp_nowindex_TableList2 - temp_TableCount2 <= 0) Then
            temp_nowindex_TableList2 = 0
            Me.grd_PrdClassDisc.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Same paging as btn_Down_Click, for the class grid. For example, 15 rows with a step of 5
    ''' gives (14 \ 5) * 5, which scrolls to row 10.
    ''' </summary>
    Private Sub btn_Down2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Down2.Click
        If grd_PrdClassDisc.RowCount = 0 Then Exit Sub
        If (temp_nowindex_TableList2 + temp_TableCount2 < temp_TableList_quonum2) Then
            temp_nowindex_TableList2 = temp_nowindex_TableList2 + temp_TableCount2
            Me.grd_PrdClassDisc.FirstDisplayedScrollingRowIndex = temp_nowindex_TableList2
        ElseIf (temp_nowindex_TableList2 + temp_TableCount2 >= temp_TableList_quonum2) Then
            Me.grd_PrdClassDisc.FirstDisplayedScrollingRowIndex = ((temp_TableList_quonum2 - 1) \ temp_TableCount2) * temp_TableCount2
        End If
    End Sub

    ''' <summary>
    ''' Adds a spending-tier definition. The five tier amounts are checked only for being empty, and
    ''' the five rates only through ChkDiscMon. No comparison between tiers is made.
    ''' </summary>
    Private Sub btn_Insert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Insert.Click
        '消費金額級距
        Dim temp_dst As New DataSet
        Dim tSTR As String
        '驗證各欄位資料及所需之數值

        If Trim(txt_Step1_mon.Text) = "" Then
            Dim obj As New fm_Message(GCN.Cashier, "請輸入「消費金額級距1」且為數值!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Step2_mon.Text) = "" Then
            Dim obj As New fm_Message(GCN.Cashier, "請輸入「消費金額級距2」且為數值!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Step3_mon.Text) = "" Then
            Dim obj As New fm_Message(GCN.Cashier, "請輸入「消費金額級距3」且為數值!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Step4_mon.Text) = "" Then
            Dim obj As New fm_Message(GCN.Cashier, "請輸入「消費金額級距4」且為數值!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Step5_mon.Text) = "" Then
            Dim obj As New fm_Message(GCN.Cashier, "請輸入「消費金額級距5」且為數值!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If


        ' A rate box is not checked for being empty before ChkDiscMon, so an empty rate is
        ' accepted or rejected only as ChkDiscMon decides.
        If ChkDiscMon(txt_DiscPrecent1.Text) = 0 Then
            Dim obj As New fm_Message(GCN.Cashier, "折扣範圍 0~99 ，請確認 並重新輸入!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If ChkDiscMon(txt_DiscPrecent2.Text) = 0 Then
            Dim obj As New fm_Message(GCN.Cashier, "折扣範圍 0~99 ，請確認 並重新輸入!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If ChkDiscMon(txt_DiscPrecent3.Text) = 0 Then
            Dim obj As New fm_Message(GCN.Cashier, "折扣範圍 0~99 ，請確認 並重新輸入!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If ChkDiscMon(txt_DiscPrecent4.Text) = 0 Then
            Dim obj As New fm_Message(GCN.Cashier, "折扣範圍 0~99 ，請確認 並重新輸入!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If
        If ChkDiscMon(txt_DiscPrecent5.Text) = 0 Then
            Dim obj As New fm_Message(GCN.Cashier, "折扣範圍 0~99 ，請確認 並重新輸入!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
            Exit Sub
        End If

        Dim MyTransaction As OleDbTransaction
        MyTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
        Try

            ' Each click inserts a new VIP_STEP_MON_DEF row without looking up existing rows. The
            ' values are quoted, with single quotes doubled, the same way as in btn_OK_Click.
            tSTR = "Insert Into VIP_STEP_MON_DEF(STEP1_MON,STEP2_MON,STEP3_MON,STEP4_MON,STEP5_MON,DISC_PRECENT_1,DISC_PRECENT_2,DISC_PRECENT_3,DISC_PRECENT_4,DISC_PRECENT_5) Values ('"
            tSTR = tSTR & Replace(Trim(txt_Step1_mon.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_Step2_mon.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_Step3_mon.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_Step4_mon.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_Step5_mon.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_DiscPrecent1.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_DiscPrecent2.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_DiscPrecent3.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_DiscPrecent4.Text), "'", "''") & "','"
            tSTR = tSTR & Replace(Trim(txt_DiscPrecent5.Text), "'", "''") & "')"
            Main_Form.fOraCon.UPDATE_SQL_TExecute(tSTR, MyTransaction)

            MyTransaction.Commit()
            Dim obj As New fm_Message(GCN.Cashier, "消費金額級距設新增完畢!!!", GCN.GLANG.zh_tw)
            obj.ShowDialog()
        Catch ex As Exception
            ' On failure the insert is rolled back and the exception text is shown. The refresh
            ' after the Try block still runs.
            MyTransaction.Rollback()
            Dim obj As New fm_Message(GCN.Warning, "請連絡系統人員" & ex.Message, GCN.GLANG.zh_tw)
            obj.ShowDialog()
        End Try
        ' Reloads the tier display whether the insert succeeded or was rolled back.
        StepMon_Refresh()
    End Sub

    ''' <summary>
    ''' Only shows the keyboard form; which box it types into is set by the GotFocus handlers below.
    ''' </summary>
    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub


    '===================================================================================================================

    Private Sub txt_DiscMon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DiscMon.GotFocus
        ' Each numeric box, when it gains focus, becomes the keyboard's target and switches the
        ' keyboard to numeric mode "NUM". Focusing another box retargets the keyboard, so key
        ' presses go to the box focused most recently.
        fm_TrueKeyboard.obj = txt_DiscMon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_DiscPrecent_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DiscPrecent.GotFocus
        fm_TrueKeyboard.obj = txt_DiscPrecent
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_Step1_mon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Step1_mon.GotFocus
        fm_TrueKeyboard.obj = txt_Step1_mon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_Step2_mon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Step2_mon.GotFocus
        fm_TrueKeyboard.obj = txt_Step2_mon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_Step3_mon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Step3_mon.GotFocus
        fm_TrueKeyboard.obj = txt_Step3_mon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_Step4_mon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Step4_mon.GotFocus
        fm_TrueKeyboard.obj = txt_Step4_mon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_Step5_mon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Step5_mon.GotFocus
        fm_TrueKeyboard.obj = txt_Step5_mon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub




    Private Sub txt_DiscPrecent1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DiscPrecent1.GotFocus
        fm_TrueKeyboard.obj = txt_DiscPrecent1
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_DiscPrecent2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DiscPrecent2.GotFocus
        fm_TrueKeyboard.obj = txt_DiscPrecent2
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_DiscPrecent3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DiscPrecent3.GotFocus
        fm_TrueKeyboard.obj = txt_DiscPrecent3
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_DiscPrecent4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DiscPrecent4.GotFocus
        fm_TrueKeyboard.obj = txt_DiscPrecent4
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_DiscPrecent5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_DiscPrecent5.GotFocus
        fm_TrueKeyboard.obj = txt_DiscPrecent5
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_MonRadix_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_MonRadix.GotFocus
        ' Keyboard wiring for txt_MonRadix; the box is not read anywhere in these handlers.
        fm_TrueKeyboard.obj = txt_MonRadix
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

End Class
