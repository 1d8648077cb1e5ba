Imports System.Data.OleDb

Partial Public Class fm_30_001_Prd_DISC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the discount for every product in Q_Line3 in three stages. First, input checks that
    ''' stop with a message. Second, a per-product pass that asks about existing settings and
    ''' over-price discounts and drops refused products. Third, one transaction that deletes and
    ''' rewrites each product's PRD_DISC_DEF rows for the chosen time unit.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Dim fm As fm_Message
        Dim sMain_SQL As String = ""
        Dim dsTmp01 As DataSet
        Dim sSQL1 As String = ""
        Dim iChk1 As Boolean
        Dim iCur As Integer
        Dim iCnt As Integer
        Dim pDiscPrice As String
        Dim pDiscPercent As String
        Dim start_Time As String
        Dim end_Time As String
        Dim trans As System.Data.OleDb.OleDbTransaction
        dsTmp01 = New DataSet
        ' Both amounts start at "0", so whichever of money or percent is not chosen is stored as
        ' 0. Both stay 0 when neither radio button is checked.
        pDiscPrice = "0"
        pDiscPercent = "0"
        start_Time = ""
        end_Time = ""
        If Q_Line3.Rows.Count < 1 Then
            fm = New fm_Message(2, "尚未選取折扣餐點!!!", 0)
            fm.ShowDialog()
            Exit Sub
        Else
            ' The first visible panel decides the time unit, checked in the order month, date,
            ' week, day. Its code 1 to 4 is written to TIME_UNIT and read back by the Select Case
            ' in dgv_PrdName_SelectionChanged.
            If pnl_Month.Visible Then
                sMain_SQL = "1"
                start_Time = lbl_MonthS.Text.Trim
                end_Time = lbl_MonthE.Text.Trim
                ' Months compare as whole numbers, so 3 to 11 passes, 11 to 3 is refused, and
                ' equal months pass.
                If Int(start_Time) > Int(end_Time) Then
                    fm = New fm_Message(2, "開始月份大於結束月份!!!", 0)
                    fm.ShowDialog()
                    Exit Sub
                End If
            ElseIf pnl_Date.Visible Then
                sMain_SQL = "2"
                start_Time = lbl_DateS.Text.Trim
                end_Time = lbl_DateE.Text.Trim
                ' Both labels must hold text that Convert.ToDateTime can parse; a value it cannot
                ' read throws here, outside any Try.
                If Convert.ToDateTime(start_Time) > Convert.ToDateTime(end_Time) Then
                    fm = New fm_Message(2, "開始日期大於結束日期!!!", 0)
                    fm.ShowDialog()
                    Exit Sub
                End If
            ElseIf pnl_Week.Visible Then
                sMain_SQL = "3"
                ' The week unit keeps no start or end text; the checked boxes alone decide which
                ' rows are written later.
                If chb_Week1.Checked = False And chb_Week2.Checked = False And chb_Week3.Checked = False And chb_Week4.Checked = False And chb_Week5.Checked = False And chb_Week6.Checked = False And chb_Week7.Checked = False Then
                    fm = New fm_Message(2, "至少選擇一個星期!!!", 0)
                    fm.ShowDialog()
                    Exit Sub
                End If
            ElseIf pnl_Day.Visible Then
                sMain_SQL = "4"
                start_Time = lbl_DayS.Text.Trim
                end_Time = lbl_DayE.Text.Trim
                ' Same rule as the date panel: the start may equal the end but not pass it.
                If Convert.ToDateTime(start_Time) > Convert.ToDateTime(end_Time) Then
                    fm = New fm_Message(2, "開始日期大於結束日期!!!", 0)
                    fm.ShowDialog()
                    Exit Sub
                End If
            End If
        End If
        ' An empty code is left only when none of the four panels is visible.
        If sMain_SQL.Trim.Equals("") Then
            fm = New fm_Message(2, "請選擇折扣類別!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If
        If sMain_SQL.Trim.Equals("") Then
            fm = New fm_Message(2, "請選擇折扣類別!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If
        If txt_DiscPrice.Text.Trim.Equals("") Then
            fm = New fm_Message(2, "請選擇折扣金額或百分比!!!", 0)
            fm.ShowDialog()
            Exit Sub
        Else
            '設定餐點價格
            If rob_DiffMon.Checked Then
                ' Quotes are doubled because the value goes straight into the INSERT literal.
                pDiscPrice = txt_DiscPrice.Text.Trim.Replace("'", "''")
            ElseIf rob_DiffPercent.Checked Then
                pDiscPercent = txt_DiscPrice.Text.Trim.Replace("'", "''")
            End If
        End If
        iChk1 = False
        iCur = 0
        ' Rows.Count is read on every pass because refused products are removed during the loop.
        Do While iCur < Q_Line3.Rows.Count
            ' For the date unit, only settings whose END_TIME is today or later on the database
            ' server count as existing, so an expired date range is replaced without a prompt. The
            ' other units ask whenever any row exists for the product and unit.
            If Not sMain_SQL.Trim.Equals("2") Then
                sSQL1 = "select * from PRD_DISC_DEF where TIME_UNIT='" & sMain_SQL & "' and PRD_ID='" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "' "
            Else
                sSQL1 = "select * from PRD_DISC_DEF where TIME_UNIT='" & sMain_SQL & "' and PRD_ID='" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "' and to_date(to_char(sysdate,'yyyymmdd'),'yyyymmdd')<=to_date(END_TIME,'yyyy/mm/dd') "
            End If
            Main_Form.fOraCon.SELECT_SQL_Execute(dsTmp01, sSQL1)
            '判斷價格是否已設定過
            If dsTmp01.Tables(0).Rows.Count > 0 Then
                Dim fm1 As fm_Message = New fm_Message(1, "餐點:" & Q_Line3.Rows(iCur).Item("PRD_NAME").ToString.Trim & "  已有設定" & CRLF & "是否變更為新的設定?", 1)
                ' OK keeps the product so its setting is overwritten; any other result drops it.
                If fm1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    iChk1 = True
                Else
                    iChk1 = False
                End If
                If iChk1 = False Then
                    ' The refused product leaves dgv_MealList, whose rows follow Q_Line3. iCur is
                    ' not advanced, so the product that moved into this index is checked next.
                    dgv_MealList.Rows.RemoveAt(iCur)
                    iCnt = iCnt - 1
                    Continue Do
                End If
            End If

            '判斷價格是否大於原價
            If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                ' This prompt only appears in money mode, since pDiscPrice stays "0" for percent.
                ' Example: a price of 80 with a discount of 100 asks here, and if kept, the INSERT
                ' stores 80.
                Dim fm1 As fm_Message = New fm_Message(1, "餐點:" & Q_Line3.Rows(iCur).Item("PRD_NAME").ToString.Trim & " 折扣價格大於原價" & CRLF & "折扣價格將變為原價" & CRLF & "是否設定該項餐點?", 1)
                ' The message box is enlarged and its buttons moved so the three-line text fits.
                fm1.Size = New Size(400, 150)
                fm1.lbl_Msg.Size = New Size(340, 90)
                fm1.btn_Ok.Location = New Point(120, 100)
                fm1.btn_Cancel.Location = New Point(210, 100)
                If fm1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    iChk1 = True
                Else
                    iChk1 = False
                End If
                If iChk1 = False Then
                    dgv_MealList.Rows.RemoveAt(iCur)
                    ' iCur steps back one so the increment below lands on the row that moved into
                    ' this index.
                    iCur = iCur - 1
                    iCnt = iCnt - 1
                End If
            End If
            iCur = iCur + 1
        Loop
        ' All deletes and inserts share one transaction, so a failure on any product undoes the
        ' changes for every product in this click.
        trans = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            iCur = 0
            Do While iCur < Q_Line3.Rows.Count
                '刪除舊資料
                sSQL1 = "delete PRD_DISC_DEF where TIME_UNIT='" & sMain_SQL & "' and PRD_ID='" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "' "
                Main_Form.fOraCon.DELETE_SQL_TExecute(sSQL1, trans)
                '新增資料
                If Not sMain_SQL.Trim.Equals("3") Then
                    sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                    sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                    ' DISC_MON is capped at the list price; the same cap repeats in each weekday
                    ' branch below.
                    If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                        sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                    Else
                        sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                    End If
                    sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','" & start_Time.Trim & "','" & end_Time.Trim & "','')"
                    Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)
                Else
                    ' Each checked box n writes both START_TIME and END_TIME as n. With boxes 1
                    ' and 3 checked, a product gets two rows: '1','1' and '3','3'.
                    If chb_Week1.Checked Then
                        sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                        sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                        If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                            sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                        Else
                            sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                        End If
                        sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','1','1','')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)
                    End If
                    If chb_Week2.Checked Then
                        sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                        sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                        If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                            sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                        Else
                            sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                        End If
                        sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','2','2','')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)
                    End If
                    If chb_Week3.Checked Then
                        sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                        sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                        If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                            sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                        Else
                            sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                        End If
                        sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','3','3','')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)

                    End If
                    If chb_Week4.Checked Then
                        sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                        sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                        If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                            sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                        Else
                            sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                        End If
                        sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','4','4','')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)
                    End If
                    If chb_Week5.Checked Then
                        sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                        sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                        If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                            sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                        Else
                            sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                        End If
                        sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','5','5','')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)
                    End If
                    If chb_Week6.Checked Then
                        sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                        sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                        If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                            sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                        Else
                            sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                        End If
                        sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','6','6','')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)
                    End If
                    If chb_Week7.Checked Then
                        sSQL1 = "insert into PRD_DISC_DEF (PRD_ID,DISC_MON,DISC_PERCENT,TIME_UNIT,START_TIME,END_TIME,REMARKS) values "
                        sSQL1 = sSQL1 & "('" & Q_Line3.Rows(iCur).Item("PRD_ID").ToString.Trim & "',"
                        If Int(pDiscPrice) > Int(Q_Line3.Rows(iCur).Item("PRICE")) Then
                            sSQL1 = sSQL1 & "'" & Q_Line3.Rows(iCur).Item("PRICE").ToString.Trim & "',"
                        Else
                            sSQL1 = sSQL1 & "'" & pDiscPrice.Trim & "',"
                        End If
                        sSQL1 = sSQL1 & "'" & pDiscPercent.Trim & "','" & sMain_SQL.Trim & "','7','7','')"
                        Main_Form.fOraCon.INSERT_SQL_TExecute(sSQL1, trans)
                    End If
                End If
                iCur = iCur + 1
            Loop
            ' After commit, the chosen list, price text and every time panel are reset. With
            ' pnl_DiscPrice hidden, product clicks clear the list rather than add to it until the
            ' panel is shown again.
            trans.Commit()
            Q_Line3.Rows.Clear()
            pnl_DiscPrice.Visible = False
            moc_DateS.Visible = False
            moc_DateE.Visible = False
            pnl_Month.Visible = False
            pnl_Day.Visible = False
            pnl_Date.Visible = False
            pnl_Week.Visible = False
            txt_DiscPrice.Text = ""
            fm = New fm_Message(0, "設定成功!!!", 0)
            fm.ShowDialog()
        Catch Ex As Exception
            ' Rollback undoes every delete and insert of this click. The chosen list keeps the
            ' products that passed the prompts, so the save can be repeated.
            trans.Rollback()
            fm = New fm_Message(2, "請連絡系統人員" & Ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Refills Q_Line4 with every discount row of the product named in the current cell. Each
    ''' TIME_UNIT code becomes a label, a period text and an amount text.
    ''' </summary>
    Private Sub dgv_PrdName_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_PrdName.SelectionChanged

        Dim dsTmp01 As DataSet
        Dim sSQL1 As String = ""
        Dim sPrd_ID01 As String
        dsTmp01 = New DataSet
        ' Clearing first leaves the discount list and its caption empty whenever an exit below is
        ' taken.
        Q_Line4.Rows.Clear()
        gpb_DiscPrd.Text = ""
        If Q_Line2.Rows.Count = 0 Then Exit Sub
        If dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value = "" Then Exit Sub
        gpb_DiscPrd.Text = dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value
        ' The name is matched against PRD_CH_NAME with quotes doubled, and only the first match's
        ' PRD_ID is used, as in the click handlers.
        sSQL1 = "select * from PRD_MAS where PRD_CH_NAME = '" & gpb_DiscPrd.Text.Trim.Replace("'", "''") & "' "
        Main_Form.fOraCon.SELECT_SQL_Execute(dsTmp01, sSQL1)
        sPrd_ID01 = ""
        If dsTmp01.Tables(0).Rows.Count > 0 Then
            sPrd_ID01 = dsTmp01.Tables(0).Rows(0)("PRD_ID").ToString.Trim
        End If
        ' Rows come ordered by TIME_UNIT, so months, date ranges, weekdays and daily periods
        ' appear grouped in that order.
        sSQL1 = "select * from PRD_DISC_DEF where PRD_ID='" & sPrd_ID01 & "' order by TIME_UNIT "
        Main_Form.fOraCon.SELECT_SQL_Execute(dsTmp01, sSQL1)
        If dsTmp01.Tables(0).Rows.Count > 0 Then
            For iCur As Integer = 0 To (dsTmp01.Tables(0).Rows.Count - 1)
                row = Q_Line4.NewRow
                row("PRD_ID") = dsTmp01.Tables(0).Rows(iCur)("PRD_ID").ToString.Trim
                row("TIME_UNIT") = dsTmp01.Tables(0).Rows(iCur)("TIME_UNIT").ToString.Trim
                row("START_TIME") = dsTmp01.Tables(0).Rows(iCur)("START_TIME").ToString.Trim
                row("END_TIME") = dsTmp01.Tables(0).Rows(iCur)("END_TIME").ToString.Trim
                ' The codes match those btn_OK_Click writes: 1 month, 2 date range, 3 week, 4
                ' daily period. A row with any other code is added without a description, period
                ' or amount.
                Select Case dsTmp01.Tables(0).Rows(iCur)("TIME_UNIT")
                    Case 1
                        row("TIME_UNIT_DESC") = "折扣月份"
                        row("DISC_TIME") = dsTmp01.Tables(0).Rows(iCur)("START_TIME") & "月~" & dsTmp01.Tables(0).Rows(iCur)("END_TIME") & "月"
                        ' The amount shows as a percent when DISC_MON's whole part is 0, and as
                        ' money otherwise. Example: DISC_MON 0 with DISC_PERCENT 85 gives "85%",
                        ' and DISC_MON 120 gives "120元". Int drops any fraction, and the same rule
                        ' repeats in each case.
                        If Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString.Trim.Equals("0") Then
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_PERCENT")).ToString & "%"
                        Else
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString & "元"
                        End If
                    Case 2
                        row("TIME_UNIT_DESC") = "日期期間"
                        row("DISC_TIME") = dsTmp01.Tables(0).Rows(iCur)("START_TIME") & "~" & dsTmp01.Tables(0).Rows(iCur)("END_TIME")
                        If Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString.Trim.Equals("0") Then
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_PERCENT")).ToString & "%"
                        Else
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString & "元"
                        End If
                    Case 3
                        row("TIME_UNIT_DESC") = "折扣星期"
                        ' Week rows written by btn_OK_Click have equal start and end, so they show
                        ' just the weekday number. Equals compares the two field values as
                        ' objects.
                        If dsTmp01.Tables(0).Rows(iCur)("START_TIME").Equals(dsTmp01.Tables(0).Rows(iCur)("END_TIME")) Then
                            row("DISC_TIME") = dsTmp01.Tables(0).Rows(iCur)("START_TIME").ToString.Trim
                        Else
                            row("DISC_TIME") = "星期" & dsTmp01.Tables(0).Rows(iCur)("START_TIME") & "~星期" & dsTmp01.Tables(0).Rows(iCur)("END_TIME")
                        End If
                        If Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString.Trim.Equals("0") Then
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_PERCENT")).ToString & "%"
                        Else
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString & "元"
                        End If
                    Case 4
                        row("TIME_UNIT_DESC") = "每日時段"
                        row("DISC_TIME") = dsTmp01.Tables(0).Rows(iCur)("START_TIME") & "~" & dsTmp01.Tables(0).Rows(iCur)("END_TIME")
                        If Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString.Trim.Equals("0") Then
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_PERCENT")).ToString & "%"
                        Else
                            row("DISC_PRICE") = Int(dsTmp01.Tables(0).Rows(iCur)("DISC_MON")).ToString & "元"
                        End If
                End Select
                Q_Line4.Rows.Add(row)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Deletes the one discount row selected in dgv_Disc, identified by product, unit, start and
    ''' end, then reloads the list.
    ''' </summary>
    Private Sub btn_DiscDiff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DiscDiff.Click
        Dim sSQL1 As String
        Dim sPrd_ID01 As String
        Dim sTime_Unit01 As String
        Dim sStart_Time01 As String
        Dim sEnd_Time01 As String
        Dim trans As System.Data.OleDb.OleDbTransaction
        Dim Ex As Exception
        If Q_Line4.Rows.Count < 1 Then Exit Sub
        ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
        If dgv_Disc.CurrentCell Is Nothing Then dgv_Disc.CurrentCell = dgv_Disc(0, 0)
        ' CurrentRow.Index is used as an index into Q_Line4. This holds only while the grid shows
        ' Q_Line4's rows in their own order.
        sPrd_ID01 = Q_Line4.Rows(dgv_Disc.CurrentRow.Index)("PRD_ID").ToString.Trim
        sTime_Unit01 = Q_Line4.Rows(dgv_Disc.CurrentRow.Index)("TIME_UNIT").ToString.Trim
        sStart_Time01 = Q_Line4.Rows(dgv_Disc.CurrentRow.Index)("START_TIME").ToString.Trim
        sEnd_Time01 = Q_Line4.Rows(dgv_Disc.CurrentRow.Index)("END_TIME").ToString.Trim
        trans = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            ' All four values must match, so when a product has several weekday rows, only the
            ' selected weekday is removed.
            sSQL1 = "delete PRD_DISC_DEF where PRD_ID='" & sPrd_ID01 & "' and TIME_UNIT='" & sTime_Unit01 & "' and START_TIME='" & sStart_Time01 & "' and END_TIME='" & sEnd_Time01 & "'"
            Main_Form.fOraCon.DELETE_SQL_TExecute(sSQL1, trans)
            trans.Commit()
            ' Calling the selection handler rebuilds Q_Line4 from the database, so the removed row
            ' disappears from the list.
            dgv_PrdName_SelectionChanged(sender, e)
        Catch Ex
            ' After a successful Commit the transaction has no connection. An error raised by the
            ' refresh call therefore skips the rollback and only shows the message.
            If trans.Connection IsNot Nothing Then trans.Rollback()
            Dim fm As fm_Message = New fm_Message(2, "請連絡系統人員" & Ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all seven boxes and redraws all seven images on each click. Checked box n
    ''' uses image n-1 and unchecked box n uses image n+6, so img_Week needs 14 images in that
    ''' order.
    ''' </summary>
    Private Sub chb_Week1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_Week7.Click, chb_Week6.Click, chb_Week5.Click, chb_Week4.Click, chb_Week3.Click, chb_Week2.Click, chb_Week1.Click
        If chb_Week1.Checked Then
            chb_Week1.Image = img_Week.Images(0)
        Else
            chb_Week1.Image = img_Week.Images(7)
        End If
        If chb_Week2.Checked Then
            chb_Week2.Image = img_Week.Images(1)
        Else
            chb_Week2.Image = img_Week.Images(8)
        End If
        If chb_Week3.Checked Then
            chb_Week3.Image = img_Week.Images(2)
        Else
            chb_Week3.Image = img_Week.Images(9)
        End If
        If chb_Week4.Checked Then
            chb_Week4.Image = img_Week.Images(3)
        Else
            chb_Week4.Image = img_Week.Images(10)
        End If
        If chb_Week5.Checked Then
            chb_Week5.Image = img_Week.Images(4)
        Else
            chb_Week5.Image = img_Week.Images(11)
        End If
        If chb_Week6.Checked Then
            chb_Week6.Image = img_Week.Images(5)
        Else
            chb_Week6.Image = img_Week.Images(12)
        End If
        If chb_Week7.Checked Then
            chb_Week7.Image = img_Week.Images(6)
        Else
            chb_Week7.Image = img_Week.Images(13)
        End If
    End Sub

    ''' <summary>
    ''' Adds temp_count text columns whose DataPropertyName values, "00", "01" and so on, match the
    ''' column names CreatTable_Q_Line1 gives Q_Line1.
    ''' </summary>
    Private Sub SetDataGrid01()
        Dim column01 As DataGridViewTextBoxColumn
        With dgv_PrdClass
            For iCur As Integer = 0 To (temp_count - 1)
                column01 = New DataGridViewTextBoxColumn
                With column01
                    .DataPropertyName = Format(iCur, "00")
                    .HeaderText = Format(iCur, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(column01)
                ' Columns.Item(iCur) is the column just added only when dgv_PrdClass had no
                ' columns before this call.
                dgv_PrdClass.Columns.Item(iCur).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Builds Q_Line1 with temp_count string columns named by two-digit index and binds it to
    ''' dgv_PrdClass. Example: a temp_count of 3 gives columns "00", "01" and "02".
    ''' </summary>
    Private Sub CreatTable_Q_Line1()

        ' Repeat calls return here, so the columns are added only once.
        If Q_Line1.Columns.Count > 0 Then Exit Sub
        For iCurX As Integer = 0 To (temp_count - 1)
            column = New DataColumn
            With column
                .DataType = System.Type.GetType("System.String")
                .ColumnName = Format(iCurX, "00")
                .AutoIncrement = False
                ' Caption gets the index as plain text, such as "0", unlike ColumnName's "00".
                .Caption = iCurX
                .ReadOnly = False
                .Unique = False
            End With
            Q_Line1.Columns.Add(column)
        Next
        Q_Line1.TableName = "BIN"
        ' Binding after the columns exist lets the columns from SetDataGrid01 find their data by
        ' name.
        dgv_PrdClass.DataSource = Q_Line1
    End Sub
End Class
