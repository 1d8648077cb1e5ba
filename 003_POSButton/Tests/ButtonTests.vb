Imports System.Reflection
Imports System.Windows.Forms

Public Class ButtonTests
    ''' <summary>
    ''' Reads a non-public instance property of the button by name through reflection so the tests
    ''' can inspect its inner parts; an unknown name makes GetProperty return Nothing and the call
    ''' fail.
    ''' </summary>
    Private Shared Function Part(ByVal b As POS_Button.Button, ByVal name As String) As Control
        Return CType(GetType(POS_Button.Button).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(b), Control)
    End Function

    <Fact>
    Public Sub Change_Type_colours_the_button_by_type_action_and_status()
        Dim b As New POS_Button.Button()
        ' Type 1 with status True makes the base yellow and strip Type2 green, and hides Type3.
        b.Change_Type(1, 2, 4, True, Color.White)
        Assert.Equal(Color.Yellow, Part(b, "Base").BackColor)
        Assert.Equal(Color.Green, Part(b, "Type2").BackColor)
        Assert.False(Part(b, "Type3").Visible)
        ' Type 0 with status False makes the base red, and strip Type1 takes the colour argument.
        b.Change_Type(0, 2, 6, False, Color.Blue)
        Assert.Equal(Color.Red, Part(b, "Base").BackColor)
        Assert.Equal(Color.Blue, Part(b, "Type1").BackColor)
        ' Type 2 with action and status values of 9 still leaves a red base.
        b.Change_Type(2, 9, 9, False, Color.Blue)
        Assert.Equal(Color.Red, Part(b, "Base").BackColor)
    End Sub

    <Fact>
    Public Sub A_click_on_an_inner_part_is_raised_as_SClick_with_that_part_as_sender()
        Dim b As New POS_Button.Button()
        Dim got As Object = Nothing
        AddHandler b.SClick, Sub(s, e) got = s
        Dim strip As Control = Part(b, "Type2")
        ' Calls the protected Control.OnClick on the strip as a real click would, so the button
        ' itself must forward it as SClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(strip, {EventArgs.Empty})
        Assert.Same(strip, got)
    End Sub

    <Fact>
    Public Sub RaiseClickEvent_shows_then_captures_the_caption()
        Dim b As New POS_Button.Button()
        Part(b, "Base").Text = "結帳"
        Dim seen As String = "-"
        AddHandler b.PP_SHOW, Sub(s, e) seen = b.MouseOverString
        b.RaiseClickEvent(EventArgs.Empty)
        ' While PP_SHOW runs, the caption is still Nothing; MouseOverString holds the base text
        ' only after the event.
        Assert.Null(seen)
        Assert.Equal("結帳", b.MouseOverString)
    End Sub
End Class
