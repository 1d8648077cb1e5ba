''' <summary>
''' Invoice back-fill, jobs BF-1..BF-9: fm_39_001 → fm_39_002_RCPT_BackFill → its six sub-forms, on six bills of
''' counter 1 (二聯) this month inserted here: BF1 AB00000001, BF2 AB00000002, BF3 AB00000002 (repeat),
''' BF4 AB00000005 (jump), BF5 and BF6 without number; two a day from the 1st, at 10:00 and 11:00.
''' </summary>
Public Class BackFillTests
    Inherits SysUi
    Implements IDisposable
    ''' <summary>
    ''' Midnight on the first of the current month; every inserted bill time and every expected date
    ''' is an offset from it.
    ''' </summary>
    Private Shared ReadOnly Day1 As Date = DateSerial(Year(Now), Month(Now), 1)

    ''' <summary>Runs the form's private handler (a button press), lets the docked forms load, photographs the screen.</summary>
    Private Shared Sub Press(ByVal f As Object, ByVal handler As String)
        ' The shot is named from the form and the handler, for example
        ' "fm_39_002_RCPT_BackFill.BTN_ALL_Click".
        Run(f, handler)
        Shot(f.Name & "." & handler)
    End Sub

    ''' <summary>SER_NO=value of the column for the six bills, as the database holds them.</summary>
    Private Shared Function Db(ByVal col As String) As String
        ' Only the six test bills match 'BF%', and ordering by SER_NO lists them as BF1 to BF6.
        Dim rows = Sql("select SER_NO, " & col & " from TRAN_MAS where SER_NO like 'BF%' order by SER_NO").Rows.Cast(Of DataRow)
        ' Dates are cut to day and time, so BF2's END_TIME reads "01 11:00"; a null value prints
        ' as nothing, giving "BF5=".
        Return String.Join(",", rows.Select(Function(r) r(0) & "=" & If(TypeOf r(1) Is Date, Format(r(1), "dd HH:mm"), r(1).ToString)))
    End Function

    ''' <summary>The bills in the back-fill grid, as SER_NO=RCPT_NUMBER in grid order.</summary>
    Private Shared Function Grid(ByVal bf As Form) As String
        Dim g As DataGridView = Ctl(bf, "grd_TranMas1")
        ' A DBNull number cell becomes an empty string, so unnumbered bills read "BF5=".
        Return String.Join(",", g.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("SER_NO").Value & "=" & r.Cells("RCPT_NUMBER").Value.ToString))
    End Function

    Private Shared Sub Pick(ByVal bf As Form, ByVal serNo As String)
        Dim g As DataGridView = Ctl(bf, "grd_TranMas1")
        ' First throws when no row carries the serial, so a bill missing from the grid fails the
        ' test here.
        Dim r As DataGridViewRow = g.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells("SER_NO").Value = serNo)
        ' The first visible cell is used because DataGridView refuses an invisible cell as
        ' current; this makes the row the selected bill.
        g.CurrentCell = r.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
    End Sub

    ''' <summary>Main_Form up, counter 1's bills replaced by the six, fm_39_001 confirmed with its defaults (BF-1: 收銀機01, 二聯式,
    ''' this month) and 全部 pressed (BF-3): the back-fill screen.</summary>
    Private Shared Function Open() As Form
        Dim m As Form = MainUp()
        ' Mono closes no form while another test's modal form is the active one.
        m.Activate()
        ' Counter 1's existing bills are removed so that the grid holds only the six inserted
        ' here.
        ReportTests.Sql("delete from TRAN_MAS where COUNTER_NO = 1")
        Dim nums() As String = {"AB00000001", "AB00000002", "AB00000002", "AB00000005", Nothing, Nothing}
        For k As Integer = 0 To 5
            ' k \ 2 gives the day offset and k Mod 2 the extra hour: k=3 gives the 2nd at 11:00,
            ' and k=4 gives the 3rd at 10:00.
            Dim t As Date = Day1.AddDays(k \ 2).AddHours(10 + k Mod 2)
            ' LOGIN_TIME is 30 minutes before END_TIME, and a Nothing entry in nums becomes
            ' DBNull, which leaves BF5 and BF6 unnumbered.
            ReportTests.Sql("insert into TRAN_MAS (SER_NO, LOGIN_TIME, END_TIME, RCPT_NUMBER, MACHINE_NO, COUNTER_NO, PRINT_RCPT, TAKEOUT, FINISHED, INVALID)" &
                            " values (?, ?, ?, ?, '01', 1, 2, 0, 1, 0)", "BF" & (k + 1), t.AddMinutes(-30), t, If(nums(k), DBNull.Value))
        Next
        Dim sel As Form = Dflt("fm_39_001_RCPT_BackFill_SelCnt")
        sel.Show()
        Press(sel, "btn_ok_Click")
        Dim bf As Form = Dflt("fm_39_002_RCPT_BackFill")
        ' The selection form's OK docks the back-fill screen inside Main_Form rather than opening
        ' a separate window.
        Assert.Same(m, bf.Parent)
        Press(bf, "BTN_ALL_Click")
        Assert.Equal("BF1=AB00000001,BF2=AB00000002,BF3=AB00000002,BF4=AB00000005,BF5=,BF6=", Grid(bf))
        Return bf
    End Function

    ''' <summary>The back-fill screens go with the test.</summary>
    Public Sub CloseForms() Implements IDisposable.Dispose
        ' ToList copies the matching forms first, because disposing a form removes it from
        ' Main_Form's Controls during the loop.
        For Each f As Form In CType(Dflt("Main_Form"), Form).Controls.OfType(Of Form)().Where(Function(x) x.Name.StartsWith("fm_39")).ToList() : f.Dispose() : Next
        MyBase.Dispose()
    End Sub

    ''' <summary>Presses the back-fill screen's button and returns the sub-form it docks over Main_Form.</summary>
    Private Shared Function Opens(ByVal bf As Form, ByVal button As String, ByVal subForm As String) As Form
        Press(bf, button)
        Dim f As Form = Dflt(subForm)
        Assert.True(f.Visible)
        ' Every sub-form must dock into the same parent as the back-fill screen.
        Assert.Same(bf.Parent, f.Parent)
        Return f
    End Function

    <Fact>
    Public Sub BF2_time_query_lists_the_bills_of_the_chosen_times()
        Dim bf As Form = Open()
        Dim f As Form = Opens(bf, "btn_Qry_Click", "fm_39_002_01_RCPT_TimeSearch")
        ' The range runs from the 2nd at 00:00 to the 2nd at 23:00 and covers k=2 and k=3, which
        ' are BF3 and BF4.
        CType(Ctl(f, "dtp_Start"), DateTimePicker).Value = Day1.AddDays(1)
        CType(Ctl(f, "dtp_End"), DateTimePicker).Value = Day1.AddDays(1).AddHours(23)
        Press(f, "btn_ok_Click")
        Assert.Equal("BF3=AB00000002,BF4=AB00000005", Grid(bf))
        Assert.StartsWith("開立時間: ", CType(Ctl(bf, "gpb_MtrDef"), Control).Text)
    End Sub

    <Fact>
    Public Sub BF6_number_range_query_lists_the_bills_in_the_range()
        Dim bf As Form = Open()
        Dim f As Form = Opens(bf, "btnCheck_Click", "fm_39_002_02_RCPT_NumSearch")
        ' The lower-case start still matches, so the range ignores case and returns BF2 to BF4.
        CType(Ctl(f, "txt_Number1"), TextBox).Text = "ab00000002"
        CType(Ctl(f, "txt_Number2"), TextBox).Text = "AB00000005"
        Press(f, "btn_ok_Click")
        Assert.Equal("BF2=AB00000002,BF3=AB00000002,BF4=AB00000005", Grid(bf))
    End Sub

    <Fact>
    Public Sub BF5_repeat_jump_and_no_number_reports()
        Dim bf As Form = Open()
        Dim report = Function(button As String) As String
                         Dim f As Form = Opens(bf, button, "fm_39_002_03_PCPT_Comp")
                         Dim rows = CType(CType(Ctl(f, "grd_Comp"), DataGridView).DataSource, DataTable).Rows.Cast(Of DataRow)
                         ' Each report row becomes its fields joined by spaces, with dates cut to
                         ' day and hour, and the rows are joined by semicolons.
                         Dim s As String = String.Join(";", rows.Select(Function(r) String.Join(" ", r.ItemArray.Select(Function(x) If(TypeOf x Is Date, Format(x, "dd HH"), x.ToString)))))
                         Press(f, "btn_End_Click")
                         ' The report form must be gone before the next report reopens the same
                         ' default instance.
                         WaitClosed(f)
                         Return s
                     End Function
        Assert.Equal("AB00000002 2", report("btnChkRepeat_Click"))
        ' The gap between AB00000002 and AB00000005 is reported as its first and last missing
        ' numbers.
        Assert.Equal("AB00000003 AB00000004 2", report("BTN_JUMP_NUMBER_Click"))
        ' BF5 and BF6 end on the 3rd at 10:00 and 11:00, which matches the insert loop for k=4 and
        ' k=5.
        Assert.Equal("03 10 BF5 0;03 11 BF6 0", report("btn_nonumber_Click"))
        ' btnCmdEty_Click narrows the grid to the bills that have no number.
        Press(bf, "btnCmdEty_Click")
        Assert.Equal("BF5=,BF6=", Grid(bf))
    End Sub

    <Fact>
    Public Sub BF8_back_fill_numbers_upward_from_the_selected_bill()
        Dim bf As Form = Open()
        Pick(bf, "BF6")
        Dim f As Form = Opens(bf, "btn_Recover_Click", "fm_39_002_04_BackFill_SetNum")
        CType(Ctl(f, "txt_RcptNumber"), TextBox).Text = "AB00000007"
        CType(Ctl(f, "txt_Num"), TextBox).Text = "2"
        Press(f, "btn_ok_Click")
        ' Starting from the selected BF6 with AB00000007 and a count of 2, BF6 gets 7 and the bill
        ' before it, BF5, gets 6; the earlier bills keep their numbers.
        Assert.Equal("BF1=AB00000001,BF2=AB00000002,BF3=AB00000002,BF4=AB00000005,BF5=AB00000006,BF6=AB00000007", Db("RCPT_NUMBER"))
        ' The grid is listed again after the change and must match what the database holds.
        Assert.Equal(Db("RCPT_NUMBER"), Grid(bf))
    End Sub

    <Fact>
    Public Sub BF9_change_the_selected_bills_number()
        Dim bf As Form = Open()
        Pick(bf, "BF3")
        Dim f As Form = Opens(bf, "UPDATE_NUM_Click", "fm_39_002_05_chang_number")
        Assert.Equal("AB00000002", CType(Ctl(f, "lbl_OldNumber"), Control).Text)
        CType(Ctl(f, "txt_NewNumber"), TextBox).Text = "AB00000003"
        Press(f, "btn_ok_Click")
        Assert.Equal("BF1=AB00000001,BF2=AB00000002,BF3=AB00000003,BF4=AB00000005,BF5=,BF6=", Db("RCPT_NUMBER"))
        Assert.Equal(Db("RCPT_NUMBER"), Grid(bf))
    End Sub

    <Fact>
    Public Sub BF9_change_the_selected_bills_end_time()
        Dim bf As Form = Open()
        Pick(bf, "BF1")
        Dim f As Form = Opens(bf, "btn_EditEndTime_Click", "fm_39_002_06_chang_time")
        ' Day1 plus four days and nine hours is the 5th at 09:00, which is later than every other
        ' bill.
        CType(Ctl(f, "dtp_EndTime"), DateTimePicker).Value = Day1.AddDays(4).AddHours(9)
        Press(f, "btn_ok_Click")
        Assert.Equal("BF1=05 09:00,BF2=01 11:00,BF3=02 10:00,BF4=02 11:00,BF5=03 10:00,BF6=03 11:00", Db("END_TIME"))
        ' The grid is expected to end with BF1, whose end time is now the latest.
        Assert.EndsWith("BF1=AB00000001", Grid(bf))
    End Sub

    <Fact>
    Public Sub BF7_void_and_unvoid_the_selected_bill()
        Dim bf As Form = Open()
        Pick(bf, "BF2")
        Press(bf, "btnVoid_Click")
        ' Voiding sets INVALID to 1 on the picked bill only, and unvoiding sets it back to 0.
        Assert.Equal("BF1=0,BF2=1,BF3=0,BF4=0,BF5=0,BF6=0", Db("INVALID"))
        Pick(bf, "BF2")
        Press(bf, "btnNOVoid_Click")
        Assert.Equal("BF1=0,BF2=0,BF3=0,BF4=0,BF5=0,BF6=0", Db("INVALID"))
    End Sub
End Class
