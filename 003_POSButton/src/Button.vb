''' <summary>
''' Wraps a base control and three overlay controls as one button, and forwards each inner control's
''' click, double-click, mouse-click, mouse-down and mouse-enter to a single set of public events,
''' so callers subscribe once whichever part was hit. Change_Type picks which overlay is visible and
''' colors the base and that overlay from integer codes. For overlays Type2 and Type3 it also stores
''' two colors, which their Paint handlers later use to draw a diagonal-cross hatch. The text of
''' Base is copied into pString and return_string on mouse enter and after PP_SHOW is raised, so
''' MouseOverString holds the last such copy.
''' </summary>
Public Class Button
    Public Delegate Sub ClickEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' The forwarding handlers pass on the inner control's sender, so subscribers receive Base or a
    ''' TypeN control, not this Button.
    ''' </summary>
    Public Event SClick As EventHandler
    Public Event SDouble_Click As EventHandler
    Public Event SMouse_Click As EventHandler
    ''' <summary>
    ''' SMouse_Click and SMouseDoubleClick are typed EventHandler but are raised with
    ''' MouseEventArgs, so a subscriber must cast e to read the mouse button or location.
    ''' </summary>
    Public Event SMouseDoubleClick As EventHandler
    ''' <summary>
    ''' SMouseDown is declared with MouseEventArgs directly, so its handlers get the button and
    ''' position without a cast.
    ''' </summary>
    Public Event SMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    Public Event SMouse_Enter As EventHandler
    ''' <summary>
    ''' Protected so derived classes can read the last text captured from Base; the mouse-enter
    ''' handler and RaiseClickEvent write it together with pString.
    ''' </summary>
    Protected return_string As String

    ''' <summary>
    ''' These are the hatch foreground and background read by the Type2 and Type3 Paint handlers.
    ''' Only Change_Type with pType 1 or 2 sets them, so until then they hold the default Color
    ''' value.
    ''' </summary>
    Dim pPaintFont_Color As Color
    Dim pPaintBack_Color As Color

    Public Event PP_SHOW(ByVal sender As Object, ByVal e As System.EventArgs)
    Dim pString As String
    ''' <summary>
    ''' Any value set here is replaced by Base.Text on the next mouse enter over this control or the
    ''' next RaiseClickEvent call.
    ''' </summary>
    Public Property MouseOverString() As String
        Get
            Return pString
        End Get
        Set(ByVal value As String)
            pString = value
        End Set
    End Property

    Private Sub XB_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        pString = Base.Text
        return_string = pString
    End Sub


    'Here, the custom event handler method is the one that actually raises the event.
    Public Sub RaiseClickEvent(ByVal e As EventArgs)
        ' PP_SHOW is raised before the copy, so its handlers still see the previous pString and
        ' return_string, not the current Base.Text.
        RaiseEvent PP_SHOW(Me, e)
        pString = Base.Text
        return_string = pString
    End Sub

    ''' <summary>
    ''' Every handler from here through the mouse-enter group is the same one-line relay. Any inner
    ''' control that should be reported through these events needs its own matching handler.
    ''' </summary>
    Private Sub Base_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Base.Click
        RaiseEvent SClick(sender, e)
    End Sub
    Private Sub Type1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type1.Click
        RaiseEvent SClick(sender, e)
    End Sub

    Private Sub Type2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type2.Click
        RaiseEvent SClick(sender, e)
    End Sub

    Private Sub Type3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type3.Click
        RaiseEvent SClick(sender, e)
    End Sub
    Private Sub Base_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Base.DoubleClick
        RaiseEvent SDouble_Click(sender, e)
    End Sub

    Private Sub Type1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type1.DoubleClick
        RaiseEvent SDouble_Click(sender, e)
    End Sub

    Private Sub Type2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type2.DoubleClick
        RaiseEvent SDouble_Click(sender, e)
    End Sub

    Private Sub Type3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type3.DoubleClick
        RaiseEvent SDouble_Click(sender, e)
    End Sub
    Private Sub Base_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Base.MouseClick
        RaiseEvent SMouse_Click(sender, e)
    End Sub
    Private Sub Type1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type1.MouseClick
        RaiseEvent SMouse_Click(sender, e)
    End Sub

    Private Sub Type2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type2.MouseClick
        RaiseEvent SMouse_Click(sender, e)
    End Sub

    Private Sub Type3_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type3.MouseClick
        RaiseEvent SMouse_Click(sender, e)
    End Sub
    Private Sub Type1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type1.MouseDoubleClick
        RaiseEvent SMouseDoubleClick(sender, e)
    End Sub
    Private Sub Type2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type2.MouseDoubleClick
        RaiseEvent SMouseDoubleClick(sender, e)
    End Sub

    Private Sub Type3_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type3.MouseDoubleClick
        RaiseEvent SMouseDoubleClick(sender, e)
    End Sub
    Private Sub Base_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Base.MouseDoubleClick
        RaiseEvent SMouseDoubleClick(sender, e)
    End Sub
    Private Sub Base_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Base.MouseDown
        RaiseEvent SMouseDown(sender, e)
    End Sub
    Private Sub Type1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type1.MouseDown
        RaiseEvent SMouseDown(sender, e)
    End Sub

    Private Sub Type2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type2.MouseDown
        RaiseEvent SMouseDown(sender, e)
    End Sub

    Private Sub Type3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Type3.MouseDown
        RaiseEvent SMouseDown(sender, e)
    End Sub
    Private Sub Base_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Base.MouseEnter
        RaiseEvent SMouse_Enter(sender, e)
    End Sub
    Private Sub Type1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type1.MouseEnter
        RaiseEvent SMouse_Enter(sender, e)
    End Sub

    Private Sub Type2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type2.MouseEnter
        RaiseEvent SMouse_Enter(sender, e)
    End Sub

    Private Sub Type3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Type3.MouseEnter
        RaiseEvent SMouse_Enter(sender, e)
    End Sub

    ''' <summary>
    ''' Codes outside the handled ranges leave things as they were. A pType other than 0, 1 or 2
    ''' does nothing, and a pStatus above 6 or pAction_Status above 5 keeps the earlier color of the
    ''' control it would have set. The comment below lists pStatus as only 0 or 1, but the code maps
    ''' seven values, 0 to 6.
    ''' </summary>
    Sub Change_Type(ByVal pType As Integer, ByVal pAction_Status As Integer, ByVal pStatus As Integer, ByVal pPaintflag As Boolean, ByVal pColor As Color)
        'pType 0-leading Button 1-Bicolor 2-3color
        'pAction_Status 0=Pick 1=Shift 2=Setting 3=ESC 4=lock 5=suspend Visible
        'pStatus 0=off 1=on
        Select Case pType

            ' The leading type colors Base from pStatus rather than pAction_Status and gives Type1
            ' the plain pColor. pAction_Status and pPaintflag are ignored here, and the hatch
            ' colors stay as last set.
            Case 0
                Type1.Visible = True
                Type2.Visible = False
                Type3.Visible = False

                Select Case pStatus
                    Case 0
                        Base.BackColor = Color.White
                    Case 1
                        Base.BackColor = Color.DimGray
                    Case 2
                        Base.BackColor = Color.Black
                    Case 3
                        Base.BackColor = Color.Cyan
                    Case 4
                        Base.BackColor = Color.Green
                    Case 5
                        Base.BackColor = Color.DarkRed
                    Case 6
                        Base.BackColor = Color.Red
                End Select
                Type1.BackColor = pColor


            ' In the bicolor type, Base shows the action color and Type2 the status color.
            ' Example: Change_Type(1, 2, 3, True, Color.Orange) makes only Type2 visible, turns
            ' Base Yellow and Type2 Cyan, and Type2's paint then draws orange diagonal-cross lines
            ' over cyan.
            Case 1
                Type1.Visible = False
                Type2.Visible = True
                Type3.Visible = False
                Select Case pAction_Status
                    Case 0
                        Base.BackColor = Color.Lime
                    Case 1
                        Base.BackColor = Color.Blue
                    Case 2
                        Base.BackColor = Color.Yellow
                    Case 3
                        Base.BackColor = Color.Red
                    Case 4
                        Base.BackColor = Color.Purple
                    Case 5
                        Base.BackColor = Color.Silver
                End Select

                Select Case pStatus
                    Case 0
                        Type2.BackColor = Color.White
                    Case 1
                        Type2.BackColor = Color.DimGray
                    Case 2
                        Type2.BackColor = Color.Black
                    Case 3
                        Type2.BackColor = Color.Cyan
                    Case 4
                        Type2.BackColor = Color.Green
                    Case 5
                        Type2.BackColor = Color.DarkRed
                    Case 6
                        Type2.BackColor = Color.Red
                End Select
                ' Type2.BackColor is read after the status switch, so the hatch background matches
                ' the status color. With pPaintflag False both hatch colors are equal, so the
                ' overlay paints as a solid block and pColor does not appear.
                If pPaintflag = True Then
                    pPaintFont_Color = pColor
                    pPaintBack_Color = Type2.BackColor
                Else
                    pPaintFont_Color = Type2.BackColor
                    pPaintBack_Color = Type2.BackColor
                End If

            ' The three-color type repeats the bicolor mapping on Type3, so the two branches must
            ' be edited together to keep the color codes consistent.
            Case 2
                Type1.Visible = False
                Type2.Visible = False
                Type3.Visible = True
                Select Case pAction_Status
                    Case 0
                        Base.BackColor = Color.Lime
                    Case 1
                        Base.BackColor = Color.Blue
                    Case 2
                        Base.BackColor = Color.Yellow
                    Case 3
                        Base.BackColor = Color.Red
                    Case 4
                        Base.BackColor = Color.Purple
                    Case 5
                        Base.BackColor = Color.Silver
                End Select
                Select Case pStatus
                    Case 0
                        Type3.BackColor = Color.White
                    Case 1
                        Type3.BackColor = Color.DimGray
                    Case 2
                        Type3.BackColor = Color.Black
                    Case 3
                        Type3.BackColor = Color.Cyan
                    Case 4
                        Type3.BackColor = Color.Green
                    Case 5
                        Type3.BackColor = Color.DarkRed
                    Case 6
                        Type3.BackColor = Color.Red
                End Select
                ' Same rule as the bicolor branch, applied to Type3's status color.
                If pPaintflag = True Then
                    pPaintFont_Color = pColor
                    pPaintBack_Color = Type3.BackColor
                Else
                    pPaintFont_Color = Type3.BackColor
                    pPaintBack_Color = Type3.BackColor
                End If

        End Select

    End Sub




    ''' <summary>
    ''' Fills the whole overlay with the stored hatch, covering its BackColor entirely. The colors
    ''' are read at paint time, so a Change_Type call shows up only when the control next repaints.
    ''' </summary>
    Private Sub Type2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Type2.Paint
        Dim hbrush1 As Drawing2D.HatchBrush = New Drawing2D.HatchBrush(Drawing2D.HatchStyle.DiagonalCross, pPaintFont_Color, pPaintBack_Color)
        e.Graphics.FillRectangle(hbrush1, 0, 0, Type2.Width, Type2.Height)
    End Sub
    ''' <summary>
    ''' Mirrors Type2_Paint, and both read the same two fields. Change_Type leaves at most one of
    ''' Type2 and Type3 visible, so one pair of fields serves both.
    ''' </summary>
    Private Sub Type3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Type3.Paint

        Dim hbrush As Drawing2D.HatchBrush = New Drawing2D.HatchBrush(Drawing2D.HatchStyle.DiagonalCross, pPaintFont_Color, pPaintBack_Color)
        e.Graphics.FillRectangle(hbrush, 0, 0, Type3.Width, Type3.Height)
    End Sub

End Class
