' Runs an on-screen keyboard form that redraws its key labels from three string flags and turns
' clicks on those labels into edits of the text box held in obj. UpLowFlag ("U"/"L") sets letter
' case, UpperSymbleFlag ("S"/"N") picks shifted or plain symbols, and LanguageFlag ("EN"/"TN")
' picks the layout. Each toggle sets its flag and then calls the relabel routines in a fixed
' order, because UpperSymble and EN_Language reset letters to lowercase and UpperLower must run
' after them. Language changes always go through ComboBox1's SelectedIndexChanged handler.
' Character keys type whatever their label currently shows, and unless NumStrFlag is "STR" only
' numeric keys are accepted.
Imports System.ComponentModel

Partial Public Class fm_TrueKeyboard
    Inherits System.Windows.Forms.Form

    '***************************************************************************
    '描述:   系统函数->大小写切换函数
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "大小写切换函数"
    ''' <summary>
    ''' Changes only the case of the 26 letter labels, keeping whatever text they already hold. In
    ''' TN mode those labels hold Zhuyin symbols, which ToUpper and ToLower leave unchanged. Any
    ''' flag value other than exactly "U" or "L" leaves every label untouched.
    ''' </summary>
    Private Sub UpperLower()
        Select Case UpLowFlag
            Case "U"
                lbl_Q.Text = lbl_Q.Text.ToUpper()
                lbl_W.Text = lbl_W.Text.ToUpper()
                lbl_E.Text = lbl_E.Text.ToUpper()
                lbl_R.Text = lbl_R.Text.ToUpper()
                lbl_T.Text = lbl_T.Text.ToUpper()
                lbl_Y.Text = lbl_Y.Text.ToUpper()
                lbl_U.Text = lbl_U.Text.ToUpper()
                lbl_I.Text = lbl_I.Text.ToUpper()
                lbl_O.Text = lbl_O.Text.ToUpper()
                lbl_P.Text = lbl_P.Text.ToUpper()
                lbl_A.Text = lbl_A.Text.ToUpper()
                lbl_S.Text = lbl_S.Text.ToUpper()
                lbl_D.Text = lbl_D.Text.ToUpper()
                lbl_F.Text = lbl_F.Text.ToUpper()
                lbl_G.Text = lbl_G.Text.ToUpper()
                lbl_H.Text = lbl_H.Text.ToUpper()
                lbl_J.Text = lbl_J.Text.ToUpper()
                lbl_K.Text = lbl_K.Text.ToUpper()
                lbl_L.Text = lbl_L.Text.ToUpper()
                lbl_Z.Text = lbl_Z.Text.ToUpper()
                lbl_X.Text = lbl_X.Text.ToUpper()
                lbl_C.Text = lbl_C.Text.ToUpper()
                lbl_V.Text = lbl_V.Text.ToUpper()
                lbl_B.Text = lbl_B.Text.ToUpper()
                lbl_N.Text = lbl_N.Text.ToUpper()
                lbl_M.Text = lbl_M.Text.ToUpper()
            Case "L"
                lbl_Q.Text = lbl_Q.Text.ToLower()
                lbl_W.Text = lbl_W.Text.ToLower()
                lbl_E.Text = lbl_E.Text.ToLower()
                lbl_R.Text = lbl_R.Text.ToLower()
                lbl_T.Text = lbl_T.Text.ToLower()
                lbl_Y.Text = lbl_Y.Text.ToLower()
                lbl_U.Text = lbl_U.Text.ToLower()
                lbl_I.Text = lbl_I.Text.ToLower()
                lbl_O.Text = lbl_O.Text.ToLower()
                lbl_P.Text = lbl_P.Text.ToLower()
                lbl_A.Text = lbl_A.Text.ToLower()
                lbl_S.Text = lbl_S.Text.ToLower()
                lbl_D.Text = lbl_D.Text.ToLower()
                lbl_F.Text = lbl_F.Text.ToLower()
                lbl_G.Text = lbl_G.Text.ToLower()
                lbl_H.Text = lbl_H.Text.ToLower()
                lbl_J.Text = lbl_J.Text.ToLower()
                lbl_K.Text = lbl_K.Text.ToLower()
                lbl_L.Text = lbl_L.Text.ToLower()
                lbl_Z.Text = lbl_Z.Text.ToLower()
                lbl_X.Text = lbl_X.Text.ToLower()
                lbl_C.Text = lbl_C.Text.ToLower()
                lbl_V.Text = lbl_V.Text.ToLower()
                lbl_B.Text = lbl_B.Text.ToLower()
                lbl_N.Text = lbl_N.Text.ToLower()
                lbl_M.Text = lbl_M.Text.ToLower()
        End Select
    End Sub
#End Region

    '***************************************************************************
    '描述:   系统函数->中英文状态下的符号
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "中英文状态下的符号"
    ''' <summary>
    ''' Rewrites the symbol and digit labels to the shifted ("S") or plain ("N") US layout, and
    ''' resets every letter to lowercase in both cases, so callers must run UpperLower afterwards to
    ''' restore the case state. LanguageFlag is not consulted here.
    ''' </summary>
    Private Sub UpperSymble()
        Select Case UpperSymbleFlag
            Case "S"
                lbl_Dot.Text = "~"
                lbl_1.Text = "!"
                lbl_2.Text = "@"
                lbl_3.Text = "#"
                lbl_4.Text = "$"
                lbl_5.Text = "%"
                lbl_6.Text = "^"
                ' A Label shows a single & as a mnemonic marker, so the label holds "&&" to
                ' display one ampersand; lbl_Key_Click turns "&&" back into "&" before typing.
                lbl_7.Text = "&&"
                lbl_8.Text = "*"
                lbl_9.Text = "("
                lbl_0.Text = ")"
                lbl_Diff.Text = "_"
                lbl_Amount.Text = "+"
                lbl_Q.Text = "q"
                lbl_W.Text = "w"
                lbl_E.Text = "e"
                lbl_R.Text = "r"
                lbl_T.Text = "t"
                lbl_Y.Text = "y"
                lbl_U.Text = "u"
                lbl_I.Text = "i"
                lbl_O.Text = "o"
                lbl_P.Text = "p"
                lbl_LBrackets.Text = "{"
                lbl_RBrackets.Text = "}"
                lbl_LSlope.Text = "|"
                lbl_A.Text = "a"
                lbl_S.Text = "s"
                lbl_D.Text = "d"
                lbl_F.Text = "f"
                lbl_G.Text = "g"
                lbl_H.Text = "h"
                lbl_J.Text = "j"
                lbl_K.Text = "k"
                lbl_L.Text = "l"
                lbl_Semicolon.Text = ":"
                ' The doubled quote inside the VB literal is one double-quote character.
                lbl_Quotes.Text = """"
                lbl_Z.Text = "z"
                lbl_X.Text = "x"
                lbl_C.Text = "c"
                lbl_V.Text = "v"
                lbl_B.Text = "b"
                lbl_N.Text = "n"
                lbl_M.Text = "m"
                lbl_Comma.Text = "<"
                lbl_Point.Text = ">"
                lbl_RSlope.Text = "?"
            Case "N"
                lbl_Dot.Text = "`"
                lbl_1.Text = "1"
                lbl_2.Text = "2"
                lbl_3.Text = "3"
                lbl_4.Text = "4"
                lbl_5.Text = "5"
                lbl_6.Text = "6"
                lbl_7.Text = "7"
                lbl_8.Text = "8"
                lbl_9.Text = "9"
                lbl_0.Text = "0"
                lbl_Diff.Text = "-"
                lbl_Amount.Text = "="
                lbl_Q.Text = "q"
                lbl_W.Text = "w"
                lbl_E.Text = "e"
                lbl_R.Text = "r"
                lbl_T.Text = "t"
                lbl_Y.Text = "y"
                lbl_U.Text = "u"
                lbl_I.Text = "i"
                lbl_O.Text = "o"
                lbl_P.Text = "p"
                lbl_LBrackets.Text = "["
                lbl_RBrackets.Text = "]"
                ' VB strings have no backslash escapes, so this is a single backslash.
                lbl_LSlope.Text = "\"
                lbl_A.Text = "a"
                lbl_S.Text = "s"
                lbl_D.Text = "d"
                lbl_F.Text = "f"
                lbl_G.Text = "g"
                lbl_H.Text = "h"
                lbl_J.Text = "j"
                lbl_K.Text = "k"
                lbl_L.Text = "l"
                lbl_Semicolon.Text = ";"
                lbl_Quotes.Text = "'"
                lbl_Z.Text = "z"
                lbl_X.Text = "x"
                lbl_C.Text = "c"
                lbl_V.Text = "v"
                lbl_B.Text = "b"
                lbl_N.Text = "n"
                lbl_M.Text = "m"
                lbl_Comma.Text = ","
                lbl_Point.Text = "."
                lbl_RSlope.Text = "/"
        End Select
    End Sub
#End Region

    '***************************************************************************
    '描述:   系统函数->中英文标签切换函数
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "中英文标签切换函数"
    ''' <summary>
    ''' EN mode also runs UpperLower because EN_Language resets letters to lowercase; TN mode skips
    ''' it since case has no effect on the symbols it writes.
    ''' </summary>
    Private Sub UpperLanguage()
        Select Case LanguageFlag
            Case "TN"
                TN_Language()
            Case "EN"
                EN_Language()
                UpperLower()
        End Select
    End Sub
    ''' <summary>
    ''' Digit keys get two lines, the symbol and then the digit in brackets, separated by vbCr.
    ''' lbl_Key_Click types only the part before vbCr, so pressing lbl_1 here types "ㄅ". Labels not
    ''' assigned here, such as lbl_Amount, the bracket keys, lbl_LSlope, lbl_Quotes and lbl_Dot,
    ''' keep their previous text.
    ''' </summary>
    Private Sub TN_Language()
        lbl_1.Text = "ㄅ" & vbCr & "(1)"
        lbl_2.Text = "ㄉ" & vbCr & "(2)"
        lbl_3.Text = "ˇ" & vbCr & "(3)"
        lbl_4.Text = "ˋ" & vbCr & "(4)"
        lbl_5.Text = "ㄓ" & vbCr & "(5)"
        lbl_6.Text = "ˊ" & vbCr & "(6)"
        lbl_7.Text = "˙" & vbCr & "(7)"
        lbl_8.Text = "ㄚ" & vbCr & "(8)"
        lbl_9.Text = "ㄞ" & vbCr & "(9)"
        lbl_0.Text = "ㄢ" & vbCr & "(0)"
        lbl_Diff.Text = "ㄦ"
        lbl_Q.Text = "ㄆ"
        lbl_W.Text = "ㄊ"
        lbl_E.Text = "ㄍ"
        lbl_R.Text = "ㄐ"
        lbl_T.Text = "ㄔ"
        lbl_Y.Text = "ㄗ"
        lbl_U.Text = "ㄧ"
        lbl_I.Text = "ㄛ"
        lbl_O.Text = "ㄟ"
        lbl_P.Text = "ㄣ"
        lbl_A.Text = "ㄇ"
        lbl_S.Text = "ㄋ"
        lbl_D.Text = "ㄎ"
        lbl_F.Text = "ㄑ"
        lbl_G.Text = "ㄕ"
        lbl_H.Text = "ㄘ"
        lbl_J.Text = "ㄨ"
        lbl_K.Text = "ㄜ"
        lbl_L.Text = "ㄠ"
        lbl_Semicolon.Text = "ㄤ"
        lbl_Z.Text = "ㄈ"
        lbl_X.Text = "ㄌ"
        lbl_C.Text = "ㄏ"
        lbl_V.Text = "ㄒ"
        lbl_B.Text = "ㄖ"
        lbl_N.Text = "ㄙ"
        lbl_M.Text = "ㄩ"
        lbl_Comma.Text = "ㄝ"
        lbl_Point.Text = "ㄡ"
        lbl_RSlope.Text = "ㄥ"
    End Sub
    ''' <summary>
    ''' Restores the plain English layout with lowercase letters, replacing the two-line TN digit
    ''' labels. lbl_Dot is not assigned here.
    ''' </summary>
    Private Sub EN_Language()
        lbl_1.Text = "1"
        lbl_2.Text = "2"
        lbl_3.Text = "3"
        lbl_4.Text = "4"
        lbl_5.Text = "5"
        lbl_6.Text = "6"
        lbl_7.Text = "7"
        lbl_8.Text = "8"
        lbl_9.Text = "9"
        lbl_0.Text = "0"
        lbl_Diff.Text = "-"
        lbl_Amount.Text = "="
        lbl_Q.Text = "q"
        lbl_W.Text = "w"
        lbl_E.Text = "e"
        lbl_R.Text = "r"
        lbl_T.Text = "t"
        lbl_Y.Text = "y"
        lbl_U.Text = "u"
        lbl_I.Text = "i"
        lbl_O.Text = "o"
        lbl_P.Text = "p"
        lbl_LBrackets.Text = "["
        lbl_RBrackets.Text = "]"
        lbl_LSlope.Text = "\"
        lbl_A.Text = "a"
        lbl_S.Text = "s"
        lbl_D.Text = "d"
        lbl_F.Text = "f"
        lbl_G.Text = "g"
        lbl_H.Text = "h"
        lbl_J.Text = "j"
        lbl_K.Text = "k"
        lbl_L.Text = "l"
        lbl_Semicolon.Text = ";"
        lbl_Quotes.Text = "'"
        lbl_Z.Text = "z"
        lbl_X.Text = "x"
        lbl_C.Text = "c"
        lbl_V.Text = "v"
        lbl_B.Text = "b"
        lbl_N.Text = "n"
        lbl_M.Text = "m"
        lbl_Comma.Text = ","
        lbl_Point.Text = "."
        lbl_RSlope.Text = "/"
    End Sub
#End Region

    '***************************************************************************
    '描述:   系统函数->大小写切换按钮
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "大小写切换按钮"

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' The resource manager reads images from the form's own resources by key, so the keys
        ' "Button39.Image" and "lbl_CLpurple.Image" must exist there.
        Dim myResourceManager As New ComponentResourceManager(GetType(fm_TrueKeyboard))
        ' The flag is trimmed before comparing. If it is neither "U" nor "L", it stays unchanged,
        ' but UpperLower still runs.
        If UpLowFlag.Trim.Equals("U") Then
            UpLowFlag = "L"
            Button39.ForeColor = Color.Black
            Button39.Image = myResourceManager.GetObject("Button39.Image")
        ElseIf UpLowFlag.Trim.Equals("L") Then

            UpLowFlag = "U"
            Button39.ForeColor = Color.DarkRed
            Button39.Image = myResourceManager.GetObject("lbl_CLpurple.Image")
        End If
        UpperLower()
    End Sub
#End Region

    '***************************************************************************
    '描述:   系统函数->小数点标签函数
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "小数点标签函数"
    ''' <summary>
    ''' 描述：小数点标签函数
    ''' </summary>
    ''' <param name="sender">表示引发该事件的对象</param>
    ''' <param name="e">包含事件数据</param>
    Private Sub btn_Dot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Dot.Click
        ' The backtick key types a fixed character instead of reading its label, and only in STR
        ' mode; in numeric mode it does nothing.
        If NumStrFlag.ToUpper.Trim.Equals("STR") Then
            If obj IsNot Nothing Then
                ' Input stops once the text is at MaxLength, even if a selection would be
                ' replaced.
                If Len(obj.Text) < obj.MaxLength Then
                    Dim inital As Integer = obj.SelectionStart
                    Dim limen As String = Mid(obj.Text, 1, obj.SelectionStart)
                    Dim PartThree As String = Mid(obj.Text, obj.SelectionStart + 1, Len(obj.Text) - obj.SelectionStart)
                    ' LanguageFlag is compared case-sensitively and untrimmed, unlike NumStrFlag.
                    ' If it matches neither value, nothing is typed, but focus still returns to
                    ' obj.
                    If LanguageFlag.Equals("TN") Then
                        ' In TN mode the backtick is typed whether or not shift symbols are on.
                        obj.SelectedText = "`"
                    ElseIf LanguageFlag.Equals("EN") Then
                        ' Only the exact value "S" gives the tilde; any other UpperSymbleFlag
                        ' value types the backtick.
                        If UpperSymbleFlag.Equals("S") Then
                            obj.SelectedText = "~"
                        Else
                            obj.SelectedText = "`"
                        End If
                    End If
                    ' Focus is handed back to the target field.
                    obj.Focus()

                End If
            End If
        End If
    End Sub
#End Region

    '***************************************************************************
    '描述:   系统函数->按鍵標籤函数
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "按鍵標籤函数"
    ''' <summary>
    ''' 描述：字元鍵，把鍵面目前的字(注音鍵取上行)打進 obj 的游標處；非 STR 模式只收數字
    ''' </summary>
    Private Sub lbl_Key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lbl_0.Click, lbl_1.Click, lbl_2.Click, lbl_3.Click, lbl_4.Click, lbl_5.Click, lbl_6.Click, lbl_7.Click, lbl_8.Click, lbl_9.Click, _
        lbl_A.Click, lbl_B.Click, lbl_C.Click, lbl_D.Click, lbl_E.Click, lbl_F.Click, lbl_G.Click, lbl_H.Click, lbl_I.Click, _
        lbl_J.Click, lbl_K.Click, lbl_L.Click, lbl_M.Click, lbl_N.Click, lbl_O.Click, lbl_P.Click, lbl_Q.Click, lbl_R.Click, _
        lbl_S.Click, lbl_T.Click, lbl_U.Click, lbl_V.Click, lbl_W.Click, lbl_X.Click, lbl_Y.Click, lbl_Z.Click, _
        lbl_Diff.Click, lbl_Amount.Click, lbl_LBrackets.Click, lbl_RBrackets.Click, lbl_LSlope.Click, lbl_Semicolon.Click, _
        lbl_Quotes.Click, lbl_Comma.Click, lbl_Point.Click, lbl_RSlope.Click, lbl_SP.Click
        ' The key text is the first vbCr-separated line of the label, with "&&" unescaped. For
        ' example, a TN digit label "ㄉ" & vbCr & "(2)" gives "ㄉ", and lbl_7 in shifted mode gives
        ' "&". sender is late-bound here, so every handled control must expose Text.
        Dim sKey As String = Split(sender.Text, vbCr)(0).Replace("&&", "&")
        ' The space bar's label text is not used; it always types a single space.
        If sender Is lbl_SP Then sKey = " "
        ' Outside STR mode only keys whose text is numeric are typed. A TN digit key yields a
        ' symbol, so it is refused there, while lbl_2 in EN mode ("2") passes.
        If NumStrFlag.ToUpper.Trim.Equals("STR") Or IsNumeric(sKey) Then
            If obj IsNot Nothing Then
                If Len(obj.Text) < obj.MaxLength Then
                    ' Focus returns to obj before SelectedText is assigned, so the character
                    ' replaces the current selection or is inserted at the caret.
                    obj.Focus()
                    obj.SelectedText = sKey
                End If
            End If
        End If
    End Sub

    Private Sub lbl_BackSp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_BackSp.Click
        If obj IsNot Nothing Then
            obj.Focus()
            ' With no selection, the character left of the caret is selected and then cleared. For
            ' example, "abc" with the caret at 3 becomes "ab". With the caret at 0 and no
            ' selection, clearing an empty selection changes nothing. An existing selection is
            ' deleted whole.
            If obj.SelectionLength = 0 And obj.SelectionStart > 0 Then
                obj.SelectionStart = obj.SelectionStart - 1
                obj.SelectionLength = 1
            End If
            obj.SelectedText = ""
        End If
    End Sub

    ''' <summary>
    ''' 描述：Enter 及方向鍵送給 obj (lbl_UP 送 {UP}，lbl_Enter 送 {ENTER})
    ''' </summary>
    Private Sub lbl_Arrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        lbl_Enter.Click, lbl_UP.Click, lbl_DOWN.Click, lbl_LEFT.Click, lbl_RIGHT.Click
        If obj IsNot Nothing Then
            obj.Focus()
            ' The key name comes from the label name after its first four characters ("lbl_"), so
            ' lbl_LEFT sends "{LEFT}" and lbl_Enter sends "{ENTER}". Renaming any of these labels
            ' changes or breaks the key that is sent. obj is focused first so SendKeys reaches it.
            SendKeys.Send("{" & Mid(sender.Name, 5).ToUpper & "}")
        End If
    End Sub

    ''' <summary>
    ''' 描述：只隱藏，obj 保留；再按鍵盤圖示即回來
    ''' </summary>
    Private Sub lbl_Hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Hide.Click
        ' Hide keeps the form instance and obj, so the same keyboard and its flags are still there
        ' when it is shown again.
        Me.Hide()
    End Sub
#End Region

    '***************************************************************************
    '描述:   系统函数->上方符號、中英文切換按钮
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "上方符號、中英文切換按钮"
    Private Sub lbl_SS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_SS.Click
        Dim myResourceManager As New ComponentResourceManager(GetType(fm_TrueKeyboard))
        ' Any value other than "S" switches to "S". Afterwards UpperSymble resets the letters to
        ' lowercase and UpperLower reapplies the case state, in that order.
        If UpperSymbleFlag.Equals("S") Then
            UpperSymbleFlag = "N"
            lbl_SS.Image = myResourceManager.GetObject("lbl_SS.Image")
        Else
            UpperSymbleFlag = "S"
            lbl_SS.Image = myResourceManager.GetObject("lbl_SSpurple.Image")
        End If
        UpperSymble()
        UpperLower()
    End Sub

    Private Sub lbl_SW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_SW.Click
        Dim myResourceManager As New ComponentResourceManager(GetType(fm_TrueKeyboard))
        ' LanguageFlag is not set here. Changing ComboBox1.SelectedItem raises
        ' SelectedIndexChanged, and that handler updates the flag and relabels the keys. Any value
        ' other than "EN" switches to TN.
        If LanguageFlag.Equals("EN") Then
            ComboBox1.SelectedItem = "TN"
            lbl_SW.Image = myResourceManager.GetObject("lbl_purple.Image")
        Else
            ComboBox1.SelectedItem = "EN"
            lbl_SW.Image = myResourceManager.GetObject("lbl_SW.Image")
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' SelectedItem is an Object and is converted to the String flag, so the flag only ever
        ' holds the "EN" or "TN" items added in Load.
        LanguageFlag = ComboBox1.SelectedItem
        UpperLanguage()
    End Sub
#End Region

    '***************************************************************************
    '描述:   系统函数->視窗載入、關閉、移動
    '入参：  NONE
    '返回：  NONE
    '***************************************************************************
#Region "視窗載入、關閉、移動"
    Private Sub fm_TrueKeyboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Setting SelectedItem right after filling the list raises SelectedIndexChanged, which
        ' draws the initial layout from the incoming LanguageFlag.
        ComboBox1.Items.AddRange(New String() {"EN", "TN"})
        ComboBox1.SelectedItem = LanguageFlag
    End Sub

    Private Sub fm_TrueKeyboard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The instance is disposed after closing, so it cannot be shown again; a new one must be
        ' created.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' 描述：按住 Move 拖動鍵盤，放開即停
    ''' </summary>
    Private Sub btn_Move_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btn_Move1.MouseDown, btn_Move2.MouseDown
        ' Stores the cursor's offset from the form's top-left corner. For example, form at
        ' (100,200) and cursor at (130,210) give an offset of (30,10); moving the cursor to
        ' (150,260) then places the form at (120,250).
        FormX = MousePosition.X - Me.Left
        FormY = MousePosition.Y - Me.Top
        MoveFlag = True
        ' The loop runs inside the MouseDown handler and polls the mouse. DoEvents keeps painting
        ' and messages flowing while it runs. The form moves at least once, and the loop ends when
        ' the left button is no longer held.
        Do While MoveFlag
            Me.Location = New Point(MousePosition.X - FormX, MousePosition.Y - FormY)
            Application.DoEvents()
            MoveFlag = (Control.MouseButtons = Windows.Forms.MouseButtons.Left)
        Loop
    End Sub
#End Region

End Class
