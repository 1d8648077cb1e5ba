' Closes out a shift: it moves finished sales from the pending tables into the permanent tables,
' or moves an already closed shift's records to another shift. Load lists the configured shifts
' and finds the one whose end time is within 30 minutes of now. Shown then blocks the automatic
' handover if no shift matched. The OK click reads the shared shiftbuffer and shiftbuffer2 keys,
' of the form "yyyyMMdd_N", and runs one of four database paths. Which path runs depends on the
' ManualIndicate flag and on the title label. Each write path runs inside one transaction on
' Main_Form.fOraCon.
Imports System.Data.OleDb

Public Class fm_08_001_ImmediateShift
    ''' <summary>
    ''' Get_Priv fills these permission flags, but only pbExec is ever read, to show or hide the OK
    ''' button.
    ''' </summary>
    Dim pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

    ''' <summary>
    ''' The order here matters. The radio buttons are filled first, then the current shift is
    ''' detected, then the buttons are laid out and coloured, and the OK button's visibility is
    ''' settled last from the user's permissions.
    ''' </summary>
    Private Sub FM_08_001_CHANGSHIFT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' shiftbuffer is shared with the Shown handler and the OK click. An empty value means no
        ' shift was found, or none has been chosen yet.
        shiftbuffer = ""
        ' Formatting as a long date and assigning it back keeps only the date part. The shift
        ' key's yyyyMMdd comes from this picker.
        Me.dtp_shifttime.Value = Format(Now, "long date")
        Me.lbl_nowtime.Text = Format(Now, "long date")
        ' All ten buttons are hidden first, so only the first shift_count of them become visible
        ' below. Shifts beyond the tenth have no button.
        Me.rdb_Shift1.Visible = False
        Me.rdb_Shift2.Visible = False
        Me.rdb_Shift3.Visible = False
        Me.rdb_Shift4.Visible = False
        Me.rdb_Shift5.Visible = False
        Me.rdb_Shift6.Visible = False
        Me.rdb_Shift7.Visible = False
        Me.rdb_Shift8.Visible = False
        Me.rdb_Shift9.Visible = False
        Me.rdb_Shift10.Visible = False

        Dim i As Integer
        For i = 1 To shift_count

            If i = 1 Then
                Me.rdb_Shift1.Visible = True
                Me.rdb_Shift1.Text = shift_name(1) & "   " & ShiftBeginTime(1) & "~" & ShiftEndTime(1)
            End If

            If i = 2 Then
                Me.rdb_Shift2.Visible = True
                Me.rdb_Shift2.Text = shift_name(2) & "   " & ShiftBeginTime(2) & "~" & ShiftEndTime(2)
            End If

            If i = 3 Then
                Me.rdb_Shift3.Visible = True
                Me.rdb_Shift3.Text = shift_name(3) & "   " & ShiftBeginTime(3) & "~" & ShiftEndTime(3)
            End If

            If i = 4 Then
                Me.rdb_Shift4.Visible = True
                Me.rdb_Shift4.Text = shift_name(4) & "   " & ShiftBeginTime(4) & "~" & ShiftEndTime(4)
            End If

            If i = 5 Then
                Me.rdb_Shift5.Visible = True
                Me.rdb_Shift5.Text = shift_name(5) & "   " & ShiftBeginTime(5) & "~" & ShiftEndTime(5)
            End If

            If i = 6 Then
                Me.rdb_Shift6.Visible = True
                Me.rdb_Shift6.Text = shift_name(6) & "   " & ShiftBeginTime(6) & "~" & ShiftEndTime(6)

            End If

            If i = 7 Then
                Me.rdb_Shift7.Visible = True
                Me.rdb_Shift7.Text = shift_name(7) & "   " & ShiftBeginTime(7) & "~" & ShiftEndTime(7)
            End If

            If i = 8 Then
                Me.rdb_Shift8.Visible = True
                Me.rdb_Shift8.Text = shift_name(8) & "   " & ShiftBeginTime(8) & "~" & ShiftEndTime(8)
            End If

            If i = 9 Then
                Me.rdb_Shift9.Visible = True
                Me.rdb_Shift9.Text = shift_name(9) & "   " & ShiftBeginTime(9) & "~" & ShiftEndTime(9)
            End If

            If i = 10 Then
                Me.rdb_Shift10.Visible = True
                Me.rdb_Shift10.Text = shift_name(10) & "   " & ShiftBeginTime(10) & "~" & ShiftEndTime(10)

            End If
        Next

        ' The current time is reduced to minutes since midnight, for example 13:45 gives 13*60+45
        ' = 825.
        Dim hour, minute As String
        Dim nowminute As Double
        Dim eminute As Double
        Dim sminute As Double
        hour = Format(Now, "HH")
        minute = Format(Now, "mm")
        nowminute = CDbl(hour) * 60 + CDbl(minute)

        ' The first shift whose window contains now wins, because each branch leaves the loop with
        ' Exit For. If shift_count is 0, the loop body never runs and the group boxes keep their
        ' designer visibility.
        For i = 1 To shift_count


            '檢查現在時間是否在班別內 
            If ManualIndicate = True Then
                ' Automatic mode shows only the read-only current-shift panel. The user cannot
                ' pick a date or a shift.
                Me.gpb2.Visible = True
                Me.gpb1.Visible = False
                Me.Label2.Visible = False
                Me.dtp_shifttime.Visible = False

                ' The end time is read as "HH:mm": characters 1–2 are the hours and 4–5 are the
                ' minutes, converted implicitly to numbers. For example "14:00" gives 840.
                eminute = Microsoft.VisualBasic.Mid(ShiftEndTime(i), 1, 2)
                eminute = eminute * 60 + Microsoft.VisualBasic.Mid(ShiftEndTime(i), 4, 2)

                ' The window runs from 30 minutes before the shift's end to 30 minutes after it,
                ' with strict bounds. End 14:00 gives the range 810 to 870, so 13:45 (825)
                ' matches, but exactly 13:30 or 14:30 does not.
                eminute = eminute + 30
                sminute = eminute - 60

                ' A window that crosses midnight is matched a day later or earlier, and the key
                ' then takes the date the shift ends on.
                Dim dayOffset As Integer = 0
                ' For example, with end 23:50 the window is 1400 to 1460. At 00:10 now is 10, and
                ' 10+1440 = 1450 lies inside, so the key uses yesterday's date.
                If eminute > nowminute + 1440 And nowminute + 1440 > sminute Then dayOffset = -1
                ' For example, with end 00:10 the window is -20 to 40. At 23:55 now is 1435, and
                ' 1435-1440 = -5 lies inside, so the key uses tomorrow's date.
                If eminute > nowminute - 1440 And nowminute - 1440 > sminute Then dayOffset = 1
                If (eminute > nowminute And nowminute > sminute) Or dayOffset <> 0 Then
                    Me.lbl_nowshift.Text = shift_name(i) & "  " & ShiftBeginTime(i) & "~" & ShiftEndTime(i)
                    ' This is the only place the automatic path sets the key. If no shift matches,
                    ' shiftbuffer stays empty and the Shown handler reacts to that.
                    shiftbuffer = Format(Me.dtp_shifttime.Value.AddDays(dayOffset), "yyyyMMdd") + "_" & i
                    Exit For
                End If
            Else
                ' Manual selection mode shows the radio buttons and the date picker. Here the
                ' detected shift is only preselected, and shiftbuffer is not set until OK is
                ' clicked.
                Me.gpb2.Visible = False
                Me.gpb1.Visible = True
                Me.Label2.Visible = True
                Me.dtp_shifttime.Visible = True

                eminute = Microsoft.VisualBasic.Mid(ShiftEndTime(i), 1, 2)
                eminute = eminute * 60 + Microsoft.VisualBasic.Mid(ShiftEndTime(i), 4, 2)

                eminute = eminute + 30
                sminute = eminute - 60

                ' The test is the same window as in automatic mode, with both midnight wraps
                ' checked at once. The date picker is not shifted by a day here.
                If (eminute > nowminute And nowminute > sminute) Or (eminute > nowminute + 1440 And nowminute + 1440 > sminute) Or (eminute > nowminute - 1440 And nowminute - 1440 > sminute) Then
                    If i = 1 Then
                        Me.rdb_Shift1.Checked = True
                        Exit For
                    End If
                    If i = 2 Then
                        Me.rdb_Shift2.Checked = True
                        Exit For
                    End If
                    If i = 3 Then
                        Me.rdb_Shift3.Checked = True
                        Exit For
                    End If
                    If i = 4 Then
                        Me.rdb_Shift4.Checked = True
                        Exit For
                    End If
                    If i = 5 Then
                        Me.rdb_Shift5.Checked = True
                        Exit For
                    End If
                    If i = 6 Then
                        Me.rdb_Shift6.Checked = True
                        Exit For
                    End If
                    If i = 7 Then
                        Me.rdb_Shift7.Checked = True
                        Exit For
                    End If
                    If i = 8 Then
                        Me.rdb_Shift8.Checked = True
                        Exit For
                    End If
                    If i = 9 Then
                        Me.rdb_Shift9.Checked = True
                        Exit For
                    End If
                    If i = 10 Then
                        Me.rdb_Shift10.Checked = True
                        Exit For
                    End If
                    ' This is reached only when a shift after the tenth matches. No button exists
                    ' for it, so nothing is preselected.
                    Exit For
                End If

            End If
        Next

        ' With fewer than six shifts, the first five buttons are moved to a third of the group
        ' width.
        If shift_count < 6 Then
            Me.rdb_Shift1.Left = Me.gpb1.Width / 3
            Me.rdb_Shift2.Left = Me.gpb1.Width / 3
            Me.rdb_Shift3.Left = Me.gpb1.Width / 3
            Me.rdb_Shift4.Left = Me.gpb1.Width / 3
            Me.rdb_Shift5.Left = Me.gpb1.Width / 3
        End If

        Me.BackColor = ALL_BALCK_COLOCK
        Me.gpb1.BackColor = ALL_gpb_COLOCK
        Me.gpb2.BackColor = ALL_gpb_COLOCK

        ' The OK button defaults to visible, and the permission checks below can then hide it.
        ' Automatic handover is checked against "P1-01-01". The source-shift screen is checked
        ' against "P1-04-01". Manual selection is checked against "P1-03-01".
        Me.btn_ok.Visible = True
        If ManualIndicate = True Then
            Get_Priv("P1-01-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
            If pbExec = True Then
                Me.btn_ok.Visible = True
            Else
                Me.btn_ok.Visible = False
            End If
        Else
            ' The title label is what tells the shift-move screen apart from the manual handover
            ' screen. The click handler branches on the same texts.
            If Me.lblTitle.Text = "來源資料班別" Then
                Get_Priv("P1-04-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
                If pbExec = True Then
                    Me.btn_ok.Visible = True
                Else
                    Me.btn_ok.Visible = False
                End If
            Else
                Get_Priv("P1-03-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
                If pbExec = True Then
                    Me.btn_ok.Visible = True
                Else
                    Me.btn_ok.Visible = False
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The title label and ManualIndicate pick one of three flows. The source title starts the
    ''' two-step shift move. The destination title finishes that move. Any other title runs a
    ''' handover, either automatic or manual. Each write flow first checks its preconditions with
    ''' count queries, then runs its statements in one transaction. Any exception rolls all of them
    ''' back.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click

        Dim Ds As DataSet = New DataSet
        Dim SQL_Select As String
        Dim Message_Form As fm_Message
        If Me.lblTitle.Text = "來源資料班別" Then


            ' The key is the picker's date plus the index of the checked button, for example
            ' 20240105_2. If no button is checked, shiftbuffer keeps its earlier value.
            If Me.rdb_Shift1.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_1"
            ElseIf Me.rdb_Shift2.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_2"
            ElseIf Me.rdb_Shift3.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_3"
            ElseIf Me.rdb_Shift4.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_4"
            ElseIf Me.rdb_Shift5.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_5"
            ElseIf Me.rdb_Shift6.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_6"
            ElseIf Me.rdb_Shift7.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_7"
            ElseIf Me.rdb_Shift8.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_8"
            ElseIf Me.rdb_Shift9.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_9"
            ElseIf Me.rdb_Shift10.Checked = True Then
                shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_10"
            End If


            ' A shift can only be moved if it has at least one closed record in tran_mas.
            SQL_Select = "select count(*) as sumcount from tran_mas where shift='" & shiftbuffer & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(Ds, SQL_Select)
            If Val(Ds.Tables(0).Rows(0).Item("sumcount")) = 0 Then
                Message_Form = New fm_Message(2, "此班無資料, 無法更換班別!!!", 0)
                Message_Form.ShowDialog()
            Else
                ' Changing the title puts the form into its second step. The next OK click reads
                ' the checked button again, as the destination shift.
                Me.lblTitle.Text = "目的資料班別"
            End If

        ElseIf Me.lblTitle.Text = "目的資料班別" Then

            ' The destination key goes into shiftbuffer2. shiftbuffer still holds the source key
            ' from the first click.
            If Me.rdb_Shift1.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_1"
            ElseIf Me.rdb_Shift2.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_2"
            ElseIf Me.rdb_Shift3.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_3"
            ElseIf Me.rdb_Shift4.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_4"
            ElseIf Me.rdb_Shift5.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_5"
            ElseIf Me.rdb_Shift6.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_6"
            ElseIf Me.rdb_Shift7.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_7"
            ElseIf Me.rdb_Shift8.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_8"
            ElseIf Me.rdb_Shift9.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_9"
            ElseIf Me.rdb_Shift10.Checked = True Then
                shiftbuffer2 = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_10"
            End If

            ' The move is allowed only if the destination shift has no records yet, so two shifts'
            ' data are never merged.
            SQL_Select = "select count(*) as sumcount from tran_mas where shift='" & shiftbuffer2 & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(Ds, SQL_Select)
            If Val(Ds.Tables(0).Rows(0).Item("sumcount")) = 0 Then
                Dim tra As OleDbTransaction
                ' Both the header and the detail updates share this transaction, so the records
                ' are never left split between two shifts.
                tra = Main_Form.fOraCon.OraCon.BeginTransaction
                Try

                    ' Only the shift column changes. The rows stay in tran_mas and tran_det. The
                    ' form stays open afterwards, still on the destination step.
                    SQL_Select = "update  tran_mas set shift='" & shiftbuffer2 & "'  where   shift='" & shiftbuffer & "' "
                    Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL_Select, tra)


                    SQL_Select = "update  tran_det set shift='" & shiftbuffer2 & "'  where   shift='" & shiftbuffer & "' "
                    Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL_Select, tra)


                    tra.Commit()

                    Message_Form = New fm_Message(0, "更換交班完成!!!", 0)
                    Message_Form.ShowDialog()
                    Ds = Nothing
                Catch ex As Exception
                    tra.Rollback()
                    Message_Form = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                    Message_Form.ShowDialog()
                End Try
            Else
                ' This branch uses Exit Sub like the other refusal paths, and the title is left
                ' unchanged.
                Message_Form = New fm_Message(0, "此班已有資料, 無法更換班別!!!", 0)
                Message_Form.ShowDialog()
                Exit Sub
            End If

        Else
            ' In automatic mode the key comes from Load's time-window match, not from the radio
            ' buttons.
            If ManualIndicate = True Then

                ' There must be at least one finished pending header with no shift yet. This count
                ' ignores TMP_SAVE.
                SQL_Select = "select count(*) as sumcount from tran_mas_tmp where ( shift='' or shift is null )  " & _
                            " and  FINISHED=1  "
                Main_Form.fOraCon.SELECT_SQL_Execute(Ds, SQL_Select)
                If Val(Ds.Tables(0).Rows(0).Item("sumcount")) = 0 Then
                    Message_Form = New fm_Message(0, "此班無資料, 無法交班!!!", 0)
                    Message_Form.ShowDialog()
                    Exit Sub
                End If

                ' The target shift must not already be closed in tran_mas, so a shift is only ever
                ' handed over once.
                SQL_Select = "select count(*) as sumcount from tran_mas where shift='" & shiftbuffer & "'"
                Main_Form.fOraCon.SELECT_SQL_Execute(Ds, SQL_Select)
                If Val(Ds.Tables(0).Rows(0).Item("sumcount")) = 0 Then
                    Dim tra As OleDbTransaction
                    tra = Main_Form.fOraCon.OraCon.BeginTransaction
                    Try

                        ' The order is: tag, copy, then delete. The insert and the delete both
                        ' select by the new shift key, so tagging must run first. Only finished
                        ' headers with TMP_SAVE=0 are tagged, and each one gets the database time
                        ' as SHIFT_TIME.
                        SQL_Select = "update  tran_mas_tmp set shift='" & shiftbuffer & "' , SHIFT_TIME=SYSDATE where   ( shift='' or shift is null ) and FINISHED=1 and TMP_SAVE=0  "
                        Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL_Select, tra)

                        SQL_Select = "insert into tran_mas select * from tran_mas_tmp where  shift='" & shiftbuffer & "'  "
                        Main_Form.fOraCon.INSERT_SQL_TExecute(SQL_Select, tra)


                        SQL_Select = "delete from tran_mas_tmp where  shift='" & shiftbuffer & "' "
                        Main_Form.fOraCon.DELETE_SQL_TExecute(SQL_Select, tra)

                        ' Detail rows are chosen on their own, by STATUS=4 and no shift, and not
                        ' through their headers.
                        SQL_Select = "update  tran_det_tmp set shift='" & shiftbuffer & "'  where   ( shift='' or shift is null ) and STATUS=4   "
                        Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL_Select, tra)

                        SQL_Select = "insert into tran_det select * from tran_det_tmp where  shift='" & shiftbuffer & "'  "
                        Main_Form.fOraCon.INSERT_SQL_TExecute(SQL_Select, tra)


                        SQL_Select = "delete from tran_det_tmp where  shift='" & shiftbuffer & "' "
                        Main_Form.fOraCon.DELETE_SQL_TExecute(SQL_Select, tra)
                        tra.Commit()

                        Message_Form = New fm_Message(0, "當班交班完成!!!", 0)
                        Message_Form.ShowDialog()
                        Ds = Nothing
                        ' The form closes only after a successful commit. After a rollback it
                        ' stays open to show the error.
                        Me.Close()
                    Catch ex As Exception
                        tra.Rollback()
                        Message_Form = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                        Message_Form.ShowDialog()
                    End Try
                Else
                    Message_Form = New fm_Message(0, "此班已有資料, 無法當班交班，請確認!!!", 0)
                    Message_Form.ShowDialog()
                    Exit Sub
                End If
            Else

                ' Load leaves shiftbuffer empty on this path, so it stays empty when no button is
                ' checked and the check below catches it.
                If Me.rdb_Shift1.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_1"
                ElseIf Me.rdb_Shift2.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_2"
                ElseIf Me.rdb_Shift3.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_3"
                ElseIf Me.rdb_Shift4.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_4"
                ElseIf Me.rdb_Shift5.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_5"
                ElseIf Me.rdb_Shift6.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_6"
                ElseIf Me.rdb_Shift7.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_7"
                ElseIf Me.rdb_Shift8.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_8"
                ElseIf Me.rdb_Shift9.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_9"
                ElseIf Me.rdb_Shift10.Checked = True Then
                    shiftbuffer = Format(Me.dtp_shifttime.Value, "yyyyMMdd") + "_10"
                End If
                ' On a later click in the same form, shiftbuffer may still hold the key from an
                ' earlier attempt, so this check only catches the first empty selection.
                If shiftbuffer = "" Then
                    Message_Form = New fm_Message(0, "請選擇班別!!!", 0)
                    Message_Form.ShowDialog()
                    Exit Sub
                End If



                ' This is the same pending-data check as the automatic path, and it also ignores
                ' TMP_SAVE.
                SQL_Select = "select count(*) as sumcount from tran_mas_tmp where (shift='' or shift is null) " & _
                             " and  FINISHED=1  "
                Main_Form.fOraCon.SELECT_SQL_Execute(Ds, SQL_Select)
                If Val(Ds.Tables(0).Rows(0).Item("sumcount")) = 0 Then
                    Message_Form = New fm_Message(0, "此班無資料, 無法更換班別!!!", 0)
                    Message_Form.ShowDialog()
                    Exit Sub
                End If


                SQL_Select = "select count(*) as sumcount from tran_mas where shift='" & shiftbuffer & "'"
                Main_Form.fOraCon.SELECT_SQL_Execute(Ds, SQL_Select)
                If Val(Ds.Tables(0).Rows(0).Item("sumcount")) = 0 Then

                    Dim tra As OleDbTransaction
                    tra = Main_Form.fOraCon.OraCon.BeginTransaction
                    Try
                        ' Unlike the automatic path, every finished header without a shift is
                        ' tagged here, whatever its TMP_SAVE, and SHIFT_TIME is not set.
                        SQL_Select = "update  tran_mas_tmp set shift='" & shiftbuffer & "'  where   ( shift='' or shift is null ) and FINISHED=1   "
                        Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL_Select, tra)

                        SQL_Select = "insert into tran_mas select * from tran_mas_tmp where  shift='" & shiftbuffer & "'  "
                        Main_Form.fOraCon.INSERT_SQL_TExecute(SQL_Select, tra)
                        SQL_Select = "delete from tran_mas_tmp where  shift='" & shiftbuffer & "' "
                        Main_Form.fOraCon.DELETE_SQL_TExecute(SQL_Select, tra)

                        ' Detail rows follow their headers by Ser_No. This depends on the insert
                        ' into TRAN_MAS above, which is visible inside the same transaction.
                        SQL_Select = "update  tran_det_tmp set shift='" & shiftbuffer & "' Where Ser_No In (Select Ser_No From TRAN_MAS Where Shift = '" & shiftbuffer & "' )"
                        Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL_Select, tra)


                        SQL_Select = "insert into tran_det select * from tran_det_tmp where  shift='" & shiftbuffer & "'  "
                        Main_Form.fOraCon.INSERT_SQL_TExecute(SQL_Select, tra)


                        SQL_Select = "delete from tran_det_tmp where  shift='" & shiftbuffer & "' "
                        Main_Form.fOraCon.DELETE_SQL_TExecute(SQL_Select, tra)
                        ' The commit covers all six statements. An exception at any step rolls
                        ' back the tagging, the copies and the deletes together.
                        tra.Commit()

                        Message_Form = New fm_Message(0, "指定交班完成!!!", 0)
                        Message_Form.ShowDialog()
                        Ds = Nothing
                        Me.Close()
                    Catch ex As Exception
                        tra.Rollback()
                        Message_Form = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                        Message_Form.ShowDialog()
                    End Try
                Else
                    Message_Form = New fm_Message(0, "此班已有資料, 無法指定交班，請確認!!!", 0)
                    Message_Form.ShowDialog()
                    Exit Sub
                End If

            End If
        End If
    End Sub


    ''' <summary>
    ''' Timerclose closes the form when it fires. It is started or enabled elsewhere, if at all.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerclose.Tick
        Me.Close()

    End Sub

    Private Sub btn_end_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_end.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shown runs after Load has finished, so it sees whether the automatic path found a shift. The
    ''' message is shown with the form already on screen.
    ''' </summary>
    Private Sub FM_08_001_CHANGSHIFT_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If ManualIndicate = True Then
            ' An empty key means the current time lies in no shift's end window. The labels are
            ' cleared and OK is hidden, so no handover can be started from this form.
            If shiftbuffer = "" Then
                Me.lbl_nowtime.Text = ""
                Me.lbl_nowshift.Text = ""
                Me.btn_ok.Visible = False
                Dim Message_Form As fm_Message
                Message_Form = New fm_Message(0, "非交班時間, 無法交班！", 0)
                Message_Form.ShowDialog()
                Exit Sub
            End If
        End If
    End Sub
End Class
