Imports System.Drawing
Imports System.Linq

Public Class LoadingAndMessageTests
    Inherits SysUi

    ' GLOBAL is a Friend module: its Loading_Progress(dPercent) is called by reflection.
    Private Shared Sub Loading_Progress(ByVal dPercent As Double)
        Glob("Loading_Progress", dPercent)
    End Sub

    <Fact>
    Public Sub Loading_Progress_drives_the_loading_bar_and_closes_it_at_100()
        Loading_Progress(0)
        Loading_Progress(40)
        ' The call must have opened exactly one loading form, since Single throws otherwise.
        Dim bar As WindowsControlLibrary1.MyProgBar = Ctl(Application.OpenForms.OfType(Of fm_Loading)().Single(), "MPB_Progress")
        Assert.Equal(40, bar.Value)
        Using bmp As New Bitmap(bar.Width, bar.Height)
            bar.DrawToBitmap(bmp, New Rectangle(0, 0, bar.Width, bar.Height))
            ' At 40% the bar is partly filled: a pixel a tenth of the way across is lime, while
            ' one nine tenths across is still white.
            Assert.Equal(Color.Lime.ToArgb(), bmp.GetPixel(bar.Width \ 10, 2).ToArgb())
            Assert.Equal(Color.White.ToArgb(), bmp.GetPixel(bar.Width * 9 \ 10, 2).ToArgb())
        End Using
        ' Reaching 100 must close the loading form.
        Loading_Progress(100)
        Assert.Empty(Application.OpenForms.OfType(Of fm_Loading)())
    End Sub

    <Fact>
    Public Sub Message_shows_the_icon_and_buttons_its_arguments_choose_in_both_call_forms()
        ' In the positional call form, arguments 1 and 1 show icon pb_n2 with both buttons.
        Assert.Equal("pb_n2 btn_Ok btn_Cancel", Showing(New fm_Message(1, "確定刪除?", 1)))
        ' In the named call form, type 2 with mode 0 shows icon pb_n3 and only the OK button.
        Assert.Equal("pb_n3 btn_Ok", Showing(New fm_Message(MessageText:="資料錯誤", MessageType:=2, ButtonMode:=0)))
    End Sub

    ' The icons and buttons a message form shows, shown modeless so nothing blocks.
    Private Shared Function Showing(ByVal f As Form) As String
        f.Show()
        ' Names keep the listed order, icons before buttons, so the expected strings compare
        ' exactly.
        Dim names = From n In {"pb_n1", "pb_n2", "pb_n3", "pb_n4", "btn_Ok", "btn_Cancel"} Where Ctl(f, n).Visible
        Dim s As String = String.Join(" ", names)
        f.Close()
        Return s
    End Function

    ' Load handlers that need a logged-in user or data rows fail here; only resource errors count.
    ' A timer closes the dialogs that constructors and Load handlers open with ShowDialog.
    <Fact>
    Public Sub Every_form_builds_and_shows_with_its_resources()
        TestEnv.Start()
        Dim errors As New List(Of String)
        Dim current As String = ""
        ' Exceptions that reach the UI thread's handler are kept only when their text mentions
        ' Resource, tagged with the form type being built.
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) If e.Exception.ToString().Contains("Resource") Then errors.Add(current & ": " & e.Exception.Message)
        AddHandler Application.ThreadException, onError
        Using closer As New Timer With {.Interval = 300}
            ' Each tick closes every modal form, so ShowDialog calls made by constructors or Load
            ' handlers return.
            AddHandler closer.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(m) m.Modal).ToList().ForEach(Sub(m) m.Close())
            closer.Start()
            For Each t In GetType(Main_Form).Assembly.GetTypes().Where(Function(x) GetType(Form).IsAssignableFrom(x))
                current = t.Name
                Try
                    ' Only the first constructor of each form type is used.
                    Dim c = t.GetConstructors()(0)
                    ' Optional parameters get Type.Missing so their defaults apply, and every
                    ' required parameter gets an empty string.
                    Dim f As Form = c.Invoke(c.GetParameters().Select(Function(p) If(p.IsOptional, Type.Missing, "")).ToArray())
                    If f.IsDisposed Then Continue For ' its constructor ran ShowDialog, already closed
                    f.Show()
                    Application.DoEvents()
                    f.Close()
                Catch ex As Exception
                    ' Any exception thrown directly while building or showing a form counts as a
                    ' failure, whether or not it concerns resources.
                    errors.Add(t.Name & ": " & ex.ToString())
                End Try
            Next
        End Using
        RemoveHandler Application.ThreadException, onError
        Assert.Empty(errors)
    End Sub
End Class
