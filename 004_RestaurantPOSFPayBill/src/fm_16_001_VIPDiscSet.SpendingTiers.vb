' Maintains VIP spending-tier and points-base settings and a pair of pop-up date pickers on this
' partial form. Each save handler checks the text boxes, builds an SQL string by concatenation and
' runs it through Main_Form.fOraCon inside a transaction on the shared connection OraCon. The
' transaction is committed on success and rolled back on any exception, and a fm_Message dialog
' reports either result. The tier and insert handlers then reload their data through
' StepMon_Refresh or BalanceMon_Refresh. The date buttons show a month calendar seeded from a
' label, and a click on the calendar writes the chosen day back to that label.
Imports System.Data.OleDb
Partial Public Class fm_16_001_VIPDiscSet
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds a new MON_RADIX row to VIP_BALANCE_DEF. A blank box stops the handler before any
    ''' transaction starts, so nothing is written and the list is not refreshed.
    ''' </summary>
    Private Sub btn_Insert2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Insert2.Click
        Dim ds As New DataSet
        Dim sSql As String
        Dim Otran As OleDbTransaction

        ' Trim makes input that is only spaces count as blank.
        If Trim(txt_MonRadix.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「換算的積點基數」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        ' BeginTransaction sits outside the Try, so an exception here is not caught by the
        ' rollback handler below.
        Otran = Main_Form.fOraCon.OraCon.BeginTransaction
        Try

            ' Single quotes in the input are doubled so the value stays inside the SQL literal;
            ' for example, 12'3 is sent as '12''3'.
            sSql = "Insert Into VIP_BALANCE_DEF(MON_RADIX) Values ('"
            sSql = sSql & Replace(Trim(txt_MonRadix.Text), "'", "''") & "')"

            Main_Form.fOraCon.UPDATE_SQL_TExecute(sSql, Otran)
            Otran.Commit()

            Dim fm_Msg As New fm_Message(0, "換算的積點基數新增完畢!!!", 0)
            fm_Msg.ShowDialog()

        Catch ex As Exception
            ' Rollback undoes the statement if it failed, and ex.Message is added to the dialog
            ' text.
            Otran.Rollback()
            Dim fm_Msg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm_Msg.ShowDialog()
        End Try
        ' This runs after End Try, so the balance list reloads after both a commit and a rollback.
        BalanceMon_Refresh()
    End Sub


    ''' <summary>
    ''' One handler serves twelve boxes: the five tier amounts, the five tier rates, txt_DiscMon and
    ''' txt_DiscPrecent. All of them pass the key event to the shared Number_Only filter.
    ''' </summary>
    Private Sub txt_Step1_mon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Step1_mon.KeyPress, txt_Step2_mon.KeyPress, txt_Step3_mon.KeyPress, _
    txt_Step4_mon.KeyPress, txt_Step5_mon.KeyPress, txt_DiscPrecent1.KeyPress, txt_DiscPrecent2.KeyPress, txt_DiscPrecent3.KeyPress, txt_DiscPrecent4.KeyPress, txt_DiscPrecent5.KeyPress, txt_DiscMon.KeyPress, txt_DiscPrecent.KeyPress

        Number_Only(e)
    End Sub

    Private Sub txt_MonRadix_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_MonRadix.KeyPress

        ' txt_MonRadix is the only box here that uses Number_Only2 rather than Number_Only.
        Number_Only2(e)
    End Sub

    ''' <summary>
    ''' Saves all five spending tiers and their rates as one update. The checks run in a fixed
    ''' order, and the first one that fails shows its message and exits before any transaction
    ''' opens.
    ''' </summary>
    Private Sub btn_OK2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK2.Click
        Dim ds As New DataSet
        Dim sSql As String
        Dim Otran As OleDbTransaction

        If Trim(txt_Step1_mon.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「消費金額級距1」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Step2_mon.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「消費金額級距2」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Step3_mon.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「消費金額級距3」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Step4_mon.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「消費金額級距4」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Step5_mon.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「消費金額級距5」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_DiscPrecent1.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「級距1折扣率」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        ' Each rate is checked for blank first, so ChkDiscMon only ever gets non-blank text. A
        ' False result rejects the whole save.
        If ChkDiscMon(txt_DiscPrecent1.Text) = False Then
            Dim fm_Msg As New fm_Message(0, "折扣範圍 0~99 ，請確認 並重新輸入!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_DiscPrecent2.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「級距2折扣率」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If ChkDiscMon(txt_DiscPrecent2.Text) = False Then
            Dim fm_Msg As New fm_Message(0, "折扣範圍 0~99 ，請確認 並重新輸入!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_DiscPrecent3.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「級距3折扣率」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If ChkDiscMon(txt_DiscPrecent3.Text) = False Then
            Dim fm_Msg As New fm_Message(0, "折扣範圍 0~99 ，請確認 並重新輸入!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_DiscPrecent4.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「級距4折扣率」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If ChkDiscMon(txt_DiscPrecent4.Text) = False Then
            Dim fm_Msg As New fm_Message(0, "折扣範圍 0~99 ，請確認 並重新輸入!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_DiscPrecent5.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「級距5折扣率」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If ChkDiscMon(txt_DiscPrecent5.Text) = False Then
            Dim fm_Msg As New fm_Message(0, "折扣範圍 0~99 ，請確認 並重新輸入!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        Otran = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            ' The statement has no WHERE clause, so it sets these ten columns on every row of
            ' VIP_STEP_MON_DEF. Each value is written as a quoted string, with quotes doubled as
            ' in the insert handler.
            sSql = "UPDATE VIP_STEP_MON_DEF SET "
            sSql = sSql & "STEP1_MON='" & Replace(Trim(txt_Step1_mon.Text), "'", "''") & "', "
            sSql = sSql & "STEP2_MON='" & Replace(Trim(txt_Step2_mon.Text), "'", "''") & "', "
            sSql = sSql & "STEP3_MON='" & Replace(Trim(txt_Step3_mon.Text), "'", "''") & "', "
            sSql = sSql & "STEP4_MON='" & Replace(Trim(txt_Step4_mon.Text), "'", "''") & "', "
            sSql = sSql & "STEP5_MON='" & Replace(Trim(txt_Step5_mon.Text), "'", "''") & "', "
            sSql = sSql & "DISC_PRECENT_1='" & Replace(Trim(txt_DiscPrecent1.Text), "'", "''") & "', "
            sSql = sSql & "DISC_PRECENT_2='" & Replace(Trim(txt_DiscPrecent2.Text), "'", "''") & "', "
            sSql = sSql & "DISC_PRECENT_3='" & Replace(Trim(txt_DiscPrecent3.Text), "'", "''") & "', "
            sSql = sSql & "DISC_PRECENT_4='" & Replace(Trim(txt_DiscPrecent4.Text), "'", "''") & "', "
            sSql = sSql & "DISC_PRECENT_5='" & Replace(Trim(txt_DiscPrecent5.Text), "'", "''") & "'"

            Main_Form.fOraCon.INSERT_SQL_TExecute(sSql, Otran)
            Otran.Commit()

            Dim fm_Msg As New fm_Message(0, "消費金額級距設修改完畢!!!", 0)
            fm_Msg.ShowDialog()


        Catch ex As Exception
            Otran.Rollback()
            Dim fm_Msg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm_Msg.ShowDialog()
        End Try

        ds.Dispose()

        ' Like BalanceMon_Refresh above, this reloads after both a commit and a rollback, but not
        ' after a validation exit.
        StepMon_Refresh()

    End Sub


    ''' <summary>
    ''' Updates MON_RADIX using the same blank check and transaction pattern as btn_Insert2_Click.
    ''' This handler makes no refresh call afterwards.
    ''' </summary>
    Private Sub btn_OK3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK3.Click


        Dim ds As New DataSet
        Dim sSql As String
        Dim Otran As OleDbTransaction

        If Trim(txt_MonRadix.Text) = "" Then
            Dim fm_Msg As New fm_Message(0, "請輸入「換算的積點基數」且為數值!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        Otran = Main_Form.fOraCon.OraCon.BeginTransaction
        Try
            ' With no WHERE clause, every row of VIP_BALANCE_DEF gets the new MON_RADIX.
            sSql = "UPDATE VIP_BALANCE_DEF SET "
            sSql = sSql & "MON_RADIX='" & Replace(Trim(txt_MonRadix.Text), "'", "''") & "'"

            Main_Form.fOraCon.INSERT_SQL_TExecute(sSql, Otran)
            Otran.Commit()

            Dim fm_Msg As New fm_Message(0, "換算的積點基數修改完畢!!!", 0)
            fm_Msg.ShowDialog()

        Catch ex As Exception
            Otran.Rollback()
            Dim fm_Msg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm_Msg.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the start-date calendar on the label's date if the label parses as a date. An empty or
    ''' unparseable label fails IsDate, so the calendar opens on Now.
    ''' </summary>
    Private Sub btn_DateS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DateS.Click
        If IsDate(lbl_DateS.Text) Then
            moc_DateS.SetDate(CDate(lbl_DateS.Text))
        Else
            moc_DateS.SetDate(Now)
        End If
        ' BringToFront keeps the calendar from being hidden behind other controls.
        moc_DateS.Visible = True
        moc_DateS.BringToFront()
    End Sub

    Private Sub btn_DateE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DateE.Click
        If IsDate(lbl_DateE.Text) Then
            moc_DateE.SetDate(CDate(lbl_DateE.Text))
        Else
            moc_DateE.SetDate(Now)
        End If
        moc_DateE.Visible = True
        moc_DateE.BringToFront()
    End Sub

    Private Sub moc_DateS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moc_DateS.MouseDown
        ' Only a click whose Y is greater than pMonth_y takes a date and closes the calendar. A
        ' click at or above that height leaves the calendar open and the label unchanged.
        If e.Y > CDbl(pMonth_y) Then
            ' The yyyy/MM/dd text is what btn_DateS_Click later reads back with IsDate and CDate
            ' to seed the calendar.
            lbl_DateS.Text = Format(moc_DateS.SelectionEnd, "yyyy/MM/dd")
            moc_DateS.Visible = False
        End If
    End Sub

    Private Sub moc_DateE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moc_DateE.MouseDown
        ' Mirrors moc_DateS_MouseDown for the end date, using the same pMonth_y threshold and
        ' format.
        If e.Y > CDbl(pMonth_y) Then
            lbl_DateE.Text = Format(moc_DateE.SelectionEnd, "yyyy/MM/dd")
            moc_DateE.Visible = False
        End If
    End Sub

End Class
