Imports System.Reflection

''' <summary>Reaches the program's default form instances, controls and private handlers from the tests; closes fm_Message dialogs.</summary>
Public Class SysUi
    Implements IDisposable
    Public Shared Msgs As New List(Of String)
    ''' <summary>What the closer types into an fm_InputMessage before pressing OK.</summary>
    Public Shared InputText As String = ""
    <ThreadStatic> Private Shared Closer As Timer

    ''' <summary>The program's My.Forms default instance of the named form (this thread's).</summary>
    Public Shared Function Dflt(ByVal name As String) As Object
        Dim myp As Type = GetType(Main_Form).Assembly.GetType("Restaurant_POS_F_PayBill.My.MyProject")
        Dim forms As Object = myp.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return forms.GetType().GetProperty(name).GetValue(forms)
    End Function

    ''' <summary>Calls a member of module [GLOBAL], or reads its field.</summary>
    Public Shared Function Glob(ByVal name As String, ByVal ParamArray args() As Object) As Object
        Dim t As Type = GetType(Main_Form).Assembly.GetType("Restaurant_POS_F_PayBill.GLOBAL")
        Dim m As MethodInfo = t.GetMethod(name)
        If m Is Nothing Then Return t.GetField(name).GetValue(Nothing)
        Return m.Invoke(Nothing, args)
    End Function

    Public Shared Function Ctl(ByVal f As Control, ByVal name As String) As Object
        Return f.Controls.Find(name, True)(0)
    End Function

    ''' <summary>Calls a private member of the form, (sender, EventArgs.Empty) for an event handler.</summary>
    Public Shared Function Run(ByVal f As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Dim m As MethodInfo = f.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)
        If args.Length = 0 AndAlso m.GetParameters().Length = 2 Then args = {Nothing, EventArgs.Empty}
        Return m.Invoke(f, args)
    End Function

    ''' <summary>Clicks the grid cell holding text, as a user does.</summary>
    Public Shared Sub ClickCell(ByVal f As Object, ByVal grid As String, ByVal text As String)
        Dim g As DataGridView = Ctl(f, grid)
        For Each r As DataGridViewRow In g.Rows
            For Each c As DataGridViewCell In r.Cells
                If CStr(c.FormattedValue) = text Then
                    g.CurrentCell = c
                    Run(f, g.Name & "_CellClick", g, New DataGridViewCellEventArgs(c.ColumnIndex, r.Index))
                    Return
                End If
            Next
        Next
        Throw New ArgumentException(text & " not in " & grid)
    End Sub

    ''' <summary>From now on every fm_Message is answered OK at once (its text goes to Msgs), every fm_InputMessage with InputText, every file dialog with Save.</summary>
    Public Shared Sub AutoOk()
        Msgs.Clear()
        If Closer Is Nothing Then Closer = New Timer With {.Interval = 50, .Enabled = True} : AddHandler Closer.Tick, AddressOf Closer_Tick
    End Sub

    ''' <summary>After each test the closer stops, so other tests' dialogs are left to them, and the licence
    ''' state is first-start again (a second Main_Form load with it set ends the process).</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Closer IsNot Nothing Then Closer.Dispose()
        Closer = Nothing
        GetType(Main_Form).Assembly.GetType("Restaurant_POS_F_PayBill.GlobalVB").GetField("gActiveCode").SetValue(Nothing, 0)
    End Sub

    Private Shared Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.OfType(Of fm_Message)().ToList()
            Msgs.Add(CStr(Ctl(f, "lbl_Msg").Text))
            f.DialogResult = DialogResult.OK
        Next
        For Each f As Form In Application.OpenForms.Cast(Of Form).Where(Function(d) d.Modal AndAlso d.GetType().Name = "DialogForm").ToList()
            ' A file dialog: Save with the name the program proposes.
            Dim all As New List(Of Control) From {f}
            For i As Integer = 0 To Integer.MaxValue
                If i = all.Count Then Exit For
                all.AddRange(all(i).Controls.Cast(Of Control))
            Next
            all.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = "Save").PerformClick()
        Next
        For Each f As Form In Application.OpenForms.OfType(Of fm_InputMessage)().ToList()
            Ctl(f, "txt_input").Text = InputText
            Run(f, "btn_Ok_Click")
        Next
    End Sub

    ''' <summary>Main_Form shown (ordering screen built, default user logged in, licence screen passed unregistered) on this thread.</summary>
    Public Shared Function MainUp() As Object
        TestEnv.Start()
        AutoOk()
        Dim m As Object = Dflt("Main_Form")
        If Not m.Visible Then m.Show()
        ' Unregistered: the activation screen covers Main_Form; continue unregistered as a user does.
        For Each a As Form In CType(m, Form).Controls.OfType(Of fm_InputActiveCode)().ToList()
            Run(a, "btn_Ignore_Click")
        Next
        Application.DoEvents()
        Return m
    End Function

    ''' <summary>The default user DUser signed in with its role's rights, as Main_Form's start signs it in.</summary>
    Public Shared Sub SignInDefaultUser()
        Glob("CreatTable_Q_Line_User")
        Dim m As Object = Dflt("Main_Form")
        m.Login_Default()
        m.Priv_Reload(Sql("select UCODE from POS_ACCOUNT where UNAME = 'DUser'").Rows(0)(0))
    End Sub

    ''' <summary>Lets the message loop dispose of a closed form: Mono disposes it later than Close, and until then the
    ''' program's default instance is still the old form.</summary>
    Public Shared Sub WaitClosed(ByVal f As Form)
        For i As Integer = 1 To 200
            If f.IsDisposed Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Screenshot of the X display into folder $SHOTS, when set.</summary>
    Public Shared Sub Shot(ByVal name As String)
        Application.DoEvents()
        If Environ("SHOTS") <> "" Then Process.Start("import", "-window root " & Environ("SHOTS") & "/" & name & ".png").WaitForExit()
    End Sub

    Public Shared Function Sql(ByVal s As String) As DataTable
        Dim ds As New DataSet
        Dflt("Main_Form").fOraCon.SELECT_SQL_Execute(ds, s)
        Return ds.Tables(0)
    End Function
End Class

Public Class SystemSetTests
    Inherits SysUi

    ''' <summary>Presses 系統設定 on the keypad's function grid.</summary>
    Private Function OpenMenu() As Form
        Dim kb As Object = Dflt("fm_SuperKeyBoard")
        If Not kb.IsHandleCreated Then kb.Show()
        ClickCell(kb, "dgv_MainFunction", "系統設定")
        Application.DoEvents()
        Return Dflt("fm_SystemSet")
    End Function

    <Fact>
    Public Sub SystemSet_key_docks_the_menu_and_its_Back_strip_over_the_ordering_screen()
        Dim m As Form = MainUp()
        Dim menu As Form = OpenMenu()
        Assert.Same(m, menu.Parent)
        Assert.True(menu.Visible)
        Assert.False(Ctl(m, "SplitContainer1").Visible)
        Assert.Same(menu, Dflt("fm_SystemSet_r").Parent)
        Assert.Equal(16, CType(Ctl(menu, "dgv_SysDef"), DataGridView).Rows.Cast(Of DataGridViewRow).Sum(Function(r) r.Cells.Count))
        Run(Dflt("fm_SystemSet_r"), "btn_Back_Click")
    End Sub

    <Fact>
    Public Sub A_screen_is_refused_without_its_right()
        Dim m As Object = MainUp()
        Dim menu As Form = OpenMenu()
        Dim pcode As String = Sql("select PCODE from POS_PROG where PNAME = '班別設定'").Rows(0)(0)
        Dim rights As DataTable = Glob("Q_Line_User")
        For Each r As DataRow In rights.Select("PCODE='" & pcode & "'") : rights.Rows.Remove(r) : Next
        ClickCell(menu, "dgv_SysDef", "班別設定")
        Dim opened As Boolean = Dflt("fm_09_001_ShiftDef").Visible
        Dim popups As List(Of String) = Application.OpenForms.OfType(Of fm_PopupMessage).Select(Function(p) CStr(Ctl(p, "lbl_Msg").Text)).ToList()
        Run(Dflt("fm_SystemSet_r"), "btn_Back_Click")
        Assert.False(opened)
        Assert.Contains("無使用權限!", popups)
    End Sub

    <Fact>
    Public Sub Back_returns_to_the_ordering_screen()
        Dim m As Form = MainUp()
        Dim menu As Form = OpenMenu()
        Run(Dflt("fm_SystemSet_r"), "btn_Back_Click")
        WaitClosed(menu)
        Assert.True(menu.IsDisposed)
        Assert.True(Ctl(m, "SplitContainer1").Visible)
        Assert.Same(Ctl(m, "SplitContainer1").Panel2, Dflt("fm_Order").Parent)
        Assert.True(Dflt("fm_Order").Visible)
        ' The licence's 30-minute check runs on the rebuilt ordering screen as on the first.
        Assert.True(CType(GetType(fm_Order).GetProperty("check_AC", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dflt("fm_Order")), Timer).Enabled)
    End Sub

    ''' <summary>Every listed screen opens from the menu (and is photographed when SHOTS names a folder).</summary>
    <Fact>
    Public Sub Every_listed_screen_opens_from_the_menu()
        Dim m As Form = MainUp()
        Dim menu As Form = OpenMenu()
        Dim g As DataGridView = Ctl(menu, "dgv_SysDef")
        Shot("00_menu")
        For Each name As String In g.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).Select(Function(c) CStr(c.Value)).ToList()
            ClickCell(menu, "dgv_SysDef", name)
            Application.DoEvents()
            Dim f As Form = m.Controls(0)
            Assert.NotSame(menu, f)
            Assert.True(f.Visible)
            Shot(f.Name)
            f.Close()
        Next
        Run(Dflt("fm_SystemSet_r"), "btn_Back_Click")
        Shot("99_back")
    End Sub
End Class
