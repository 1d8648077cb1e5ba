Imports System.Reflection

' fm_TrueKeyboard: its keys, clicked through Control.OnClick, type into the bound text box.
Public Class KeyboardTests

    ''' <summary>
    ''' Binds the keyboard to a text box on a shown host form through obj and mode, clicks the named
    ''' key controls in order and returns what the box holds.
    ''' </summary>
    Private Shared Function Typed(ByVal mode As String, ByVal ParamArray keys() As String) As String
        Using f As New Form, tb As New TextBox, kb As New fm_TrueKeyboard
            f.Controls.Add(tb)
            f.Show()
            kb.obj = tb
            kb.NumStrFlag = mode
            kb.Show()
            tb.Focus()
            For Each k In keys
                ' Find searches child controls recursively, and the first match is clicked;
                ' OnClick is protected, so it is invoked through reflection.
                GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kb.Controls.Find(k, True)(0), {EventArgs.Empty})
            Next
            Return tb.Text
        End Using
    End Function

    <Fact>
    Public Sub Letter_digit_and_symbol_keys_type_their_faces()
        Assert.Equal("a1; !&{~", Typed("STR", "lbl_A", "lbl_1", "lbl_Semicolon", "lbl_SP", "lbl_SS", "lbl_1", "lbl_7", "lbl_LBrackets", "lbl_Dot"))
    End Sub

    <Fact>
    Public Sub Number_mode_types_digits_only()
        ' In NUM mode the letter and symbol keys add nothing, and only the digit key types.
        Assert.Equal("5", Typed("NUM", "lbl_A", "lbl_5", "lbl_Point", "lbl_Dot"))
    End Sub

    <Fact>
    Public Sub Caps_lock_switches_the_case_and_backspace_deletes()
        ' Button39 toggles case: Q and W come out upper case, backspace deletes the W, and the
        ' second toggle gives a lower-case w.
        Assert.Equal("Qw", Typed("STR", "Button39", "lbl_Q", "lbl_W", "lbl_BackSp", "Button39", "lbl_W"))
    End Sub

    <Fact>
    Public Sub Switch_key_changes_to_the_zhuyin_layout_and_back()
        ' lbl_SW switches layouts, so 1 and Q type ㄅ and ㄆ; after the switch back they type 1 and
        ' q.
        Assert.Equal("ㄅㄆ1q", Typed("STR", "lbl_SW", "lbl_1", "lbl_Q", "lbl_SW", "lbl_1", "lbl_Q"))
    End Sub
End Class
