''' <summary>
''' Gates use of the program on an activation code tied to this machine's hardware identity, which
''' MAC_Info returns. Load stores that identity in FMac and shows it, or shows a notice and ends the
''' process when none is found. The operator fills four boxes, typing or using the on-screen
''' keyboard, with focus moving on after four characters. Insert joins the boxes and compares them
''' with the first 16 characters of Encrypt(FMac, key), saving the code through Save_Regedit on a
''' match. Closing the form closes the keyboard, re-adds Main_Form as a message filter and
''' re-enables fm_Order.check_AC.
''' </summary>
Public Class fm_InputActiveCode
    ''' <summary>
    ''' The expected code is derived from this value, so Insert depends on Load having filled it
    ''' first.
    ''' </summary>
    Dim FMac As String = ""
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        ' End stops the process at once, so FormClosed does not run on this path.
        CustomDisplay(2, Chr(14) + "系統關閉!", "<<感謝您的使用>>", "", "")
        End
    End Sub

    Private Sub btn_Clean_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clean.Click
        txt_AC1.Text = ""
        txt_AC2.Text = ""
        txt_AC3.Text = ""
        txt_AC4.Text = ""
    End Sub

    Private Sub btn_Insert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Insert.Click
        Dim Serial As String = ""
        Dim SystemActive As String = ""
        ' Each box is trimmed before joining, so four boxes of "1234" give 16 characters, while a
        ' box holding only three gives 15 and is rejected below.
        Serial = Trim(txt_AC1.Text) + Trim(txt_AC2.Text) + Trim(txt_AC3.Text) + Trim(txt_AC4.Text)
        If Serial.Length <> 16 Then
            fm_SuperKeyBoard.Fun_PopupMessage("啟動碼錯誤!請確認!")
            Exit Sub
        End If
        ' Always true here, because the guard above already left on any other length.
        If Serial.Length = 16 Then
            SystemActive = Encrypt(FMac, "ENCRYPTION_KEY")
            ' Mid is 1-based, so this keeps characters 1 to 16. If Encrypt returns fewer than 16,
            ' the whole shorter string is kept and no 16-character serial can match it.
            SystemActive = Mid(SystemActive, 1, 16)
            If SystemActive = Serial Then
                Call Save_Regedit(SystemActive)
                fm_SuperKeyBoard.Fun_PopupMessage("註冊完成!")
                Me.Close()
            Else
                fm_SuperKeyBoard.Fun_PopupMessage("啟動碼錯誤!請確認!")
                Exit Sub
            End If
        End If
    End Sub

    Private Sub btn_Ignore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ignore.Click
        fm_SuperKeyBoard.Fun_PopupMessage("尚未註冊!本系統將於30分後自動關閉!")
        Me.Close()
    End Sub

    Private Sub fm_InputActiveCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' An empty result counts as no identity. The dialog then blocks until dismissed and End
        ' follows, so lbl_Info is never set.
        FMac = MAC_Info()
        If FMac = "" Then
            Dim Msg As New fm_Message(0, "此為展示版本! 系統即將關閉! " & CRLF & _
                                      "若有任何問題請連絡我們!" & CRLF & _
                                      "Example Co., Ltd." & CRLF & _
                                      "地址：範例市範例路1號" & CRLF & _
                                      "網址：http://www.pos.example/" & CRLF & _
                                      "TEL：(00)000-0000", 0)
            ' The default message form is enlarged so the six-line notice and its OK button fit.
            Msg.Size = New Size(490, 260)
            Msg.lbl_Msg.Size = New Size(390, 170)
            Msg.lbl_Msg.Location = New Point(55, 35)
            Msg.btn_Ok.Location = New Point(20, 210)
            Msg.ShowDialog()
            End
        End If
        lbl_Info.Text = FMac
    End Sub

    Private Sub fm_InputActiveCode_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        fm_TrueKeyboard.Close()
        Application.AddMessageFilter(Main_Form)
        fm_Order.check_AC.Enabled = True
        Me.Dispose()
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        With fm_TrueKeyboard
            .Show()
        End With

    End Sub

    Private Sub txt_AC1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_AC1.GotFocus
        ' The box that gains focus becomes the on-screen keyboard's target, in string mode. The
        ' other three boxes do the same.
        fm_TrueKeyboard.obj = Me.txt_AC1
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_AC2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_AC2.GotFocus
        fm_TrueKeyboard.obj = Me.txt_AC2
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_AC3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_AC3.GotFocus
        fm_TrueKeyboard.obj = Me.txt_AC3
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_AC4_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_AC4.GotFocus
        fm_TrueKeyboard.obj = Me.txt_AC4
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_AC1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_AC1.KeyUp
        ' Auto-advance after four characters. The fourth box has no KeyUp handler, so focus stays
        ' there.
        If txt_AC1.TextLength = 4 Then
            txt_AC2.Focus()
        End If
    End Sub

    Private Sub txt_AC1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AC1.KeyPress
        ' Every box's keypresses pass through Number_Only3, which is given the event args and can
        ' filter the character.
        Call Number_Only3(e)
    End Sub

    Private Sub txt_AC2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AC2.KeyPress
        Call Number_Only3(e)
    End Sub

    Private Sub txt_AC2_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_AC2.KeyUp
        If txt_AC2.TextLength = 4 Then
            txt_AC3.Focus()
        End If
    End Sub

    Private Sub txt_AC3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_AC3.KeyUp
        If txt_AC3.TextLength = 4 Then
            txt_AC4.Focus()
        End If
    End Sub

    Private Sub txt_AC3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AC3.KeyPress
        Call Number_Only3(e)
    End Sub

    Private Sub txt_AC4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_AC4.KeyPress
        Call Number_Only3(e)
    End Sub
End Class
