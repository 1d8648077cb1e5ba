Imports System.Linq
Imports System.Reflection

''' <summary>
''' The bill panel (fm_04_006_OrderMeal2) with its keypad (fm_SuperKeyBoard): dishes are added by
''' fm_Order's product click and worked on with the function keys, on the program's default form
''' instances as Main_Form.Show_Main_Form wires them. Every modal fm_Message is answered OK.
''' </summary>
Public Class BillPanelTests
    Implements IDisposable
    ''' <summary>
    ''' Covers public and non-public, instance and static members, so the helpers reach private
    ''' handlers and module fields alike.
    ''' </summary>
    Const Any As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static
    Shared ReadOnly Asm As Assembly = GetType(Main_Form).Assembly
    ''' <summary>
    ''' The timer polls every 200 ms for modal dialogs; as a Forms timer, its ticks run on the UI
    ''' thread inside whichever dialog's message loop is running.
    ''' </summary>
    ReadOnly answer As New Timer With {.Interval = 200}
    Dim held As String    ' the bill picked on fm_40_001_TempSave
    Dim seen As String    ' the dishes fm_40_001_TempSave showed as it opened

    ''' <summary>Field or property of an object, or of a module given by name ("GLOBAL", "GlobalVB").</summary>
    Shared Function Mem(o As Object, name As String) As Object
        ' A string argument is taken as a module name in the Restaurant_POS_F_PayBill namespace
        ' and read statically with a Nothing target; any other object is read through its own
        ' type.
        Dim t As Type = If(TypeOf o Is String, Asm.GetType("Restaurant_POS_F_PayBill." & o), o.GetType())
        ' A property is tried first, then a field; if neither exists, GetField gives Nothing and
        ' the call throws.
        Dim p = t.GetProperty(name, Any)
        If p IsNot Nothing Then Return p.GetValue(If(TypeOf o Is String, Nothing, o))
        Return t.GetField(name, Any).GetValue(If(TypeOf o Is String, Nothing, o))
    End Function

    Shared Sub SetMem(m As String, name As String, v As Object)
        Asm.GetType("Restaurant_POS_F_PayBill." & m).GetField(name, Any).SetValue(Nothing, v)
    End Sub

    Shared Function Run(o As Object, name As String, ParamArray args() As Object) As Object
        ' Invoke passes the arguments as given, so callers supply the handler's sender and event
        ' args themselves.
        Return o.GetType().GetMethod(name, Any).Invoke(o, args)
    End Function

    Shared ReadOnly Property Bill As Object
        Get
            ' Each access goes through the default-instance lookup, so after Open resets the
            ' default forms it returns the fresh panel.
            Return SysUi.Dflt("fm_04_006_OrderMeal2")
        End Get
    End Property

    Shared Function Grid() As DataGridView
        Return Mem(Bill, "grd_view1")
    End Function

    Shared Function Lbl(name As String) As String
        Return Mem(Bill, name).Text
    End Function

    ''' <summary>Clicks the cell showing text in grid g of form f through handler.</summary>
    Shared Sub Click(f As Object, g As DataGridView, text As String, handler As String)
        For Each r As DataGridViewRow In g.Rows
            For Each c As DataGridViewCell In r.Cells
                ' The first cell whose text equals the wanted text is clicked, scanning rows and
                ' then cells; empty cells are skipped.
                If c.Value IsNot Nothing AndAlso c.Value.ToString = text Then
                    ' The current cell is set before the handler runs, so the handler sees the
                    ' same row through CurrentRow as through its event args.
                    g.CurrentCell = c
                    Run(f, handler, g, New DataGridViewCellEventArgs(c.ColumnIndex, c.RowIndex))
                    Return
                End If
            Next
        Next
        ' A misspelt dish or key name fails loudly here instead of clicking nothing.
        Throw New ArgumentException("no cell " & text)
    End Sub

    ''' <summary>A dish of the seed's class 主餐 (牛肉麵 150, 排骨飯 120); POS.conf adds a 10% service fee.</summary>
    Shared Sub Order(dish As String)
        ' The class cell is clicked first so the product grid lists the dishes of 主餐 before the
        ' dish itself is clicked.
        Click(SysUi.Dflt("fm_Order"), Mem(SysUi.Dflt("fm_Order"), "dgv_PrdClass"), "主餐", "dgv_PrdClass_CellClick")
        Click(SysUi.Dflt("fm_Order"), Mem(SysUi.Dflt("fm_Order"), "dgv_PrdName"), dish, "dgv_PrdName_CellClick")
    End Sub

    Shared Sub Press(key As String, Optional typed As String = "")
        Dim kb = SysUi.Dflt("fm_SuperKeyBoard")
        ' The input box is filled before the key is clicked, so the function key gets its number
        ' there, for example "3" for X or "500" for cash.
        Mem(kb, "txt_Info").Text = typed
        Click(kb, Mem(kb, "dgv_MainFunction"), key, "dgv_MainFunction_CellClick")
    End Sub

    ''' <summary>Fresh seed; the main screen's two halves built as Main_Form_Load / Show_Main_Form build them, without the licence check.</summary>
    Sub Open()
        ' Each test starts from a reset database, so prices, members and stock come from the seed.
        TestEnv.ResetDb()
        ' The machine number comes from the 機器編號 key of the [機器設定] section, defaulting to empty.
        SetMem("GLOBAL", "MachineNO", New IniFile("c:\RES_POS\POS.conf").GetString("機器設定", "機器編號", ""))
        ' The add-meal serial and flag are cleared so no bill from an earlier test stays open.
        SetMem("GLOBAL", "pSerNo_AddMeal", "")
        SetMem("GLOBAL", "pFlag_AddMeal", False)
        ' These are the cash drawer's port settings: WinIo.log later has to show port 4B8 written
        ' with 06 and then 00.
        For Each kv In {"In_port=4B8", "Out_port=4B8", "P1_Open=06", "P1_Close=00", "P1_SBit=10"}
            SetMem("GlobalVB", kv.Split("="c)(0), kv.Split("="c)(1))
        Next
        For Each n In {"fm_04_006_OrderMeal2", "fm_SuperKeyBoard", "fm_Order"}
            ' Setting a My.Forms property to Nothing disposes that default instance, so the next
            ' access builds a new form with empty state.
            Dim forms = Asm.GetType("Restaurant_POS_F_PayBill.My.MyProject").GetProperty("Forms", Any).GetValue(Nothing)
            forms.GetType().GetProperty(n, Any).SetValue(forms, Nothing)
        Next
        SysUi.SignInDefaultUser()
        ' The bill panel and the order form are recorded as the left and right halves of the main
        ' screen.
        SetMem("GLOBAL", "temp_old_form_l", Bill)
        SetMem("GLOBAL", "temp_old_form_r", SysUi.Dflt("fm_Order"))
        SysUi.Dflt("fm_Order").Show()
        Bill.Show()
        ' The keypad must load its function keys before Press can find them in its grid.
        Run(SysUi.Dflt("fm_SuperKeyBoard"), "Refresh_Default_Data")
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        ' Setting DialogResult on a modal form closes it, so every
                                        ' message box returns OK.
                                        If f.Modal AndAlso TypeOf f Is fm_Message Then
                                            f.DialogResult = DialogResult.OK
                                        ElseIf f.Modal AndAlso TypeOf f Is fm_40_001_TempSave Then
                                            ' The held-bill screen's dish list is captured as the
                                            ' screen opens, before any bill is picked.
                                            seen = String.Join(",", CType(Mem(f, "dgv_TrkDetList"), DataGridView).Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("PRD_NAME").Value))
                                            ' The bill saved in held is picked and confirmed,
                                            ' which brings it back to the panel.
                                            Click(f, Mem(f, "dgv_TrkMasList"), held, "dgv_TrkMasList_SelectionChanged")
                                            Run(f, "btn_OK_Click", Nothing, EventArgs.Empty)
                                        End If
                                    Next
                                End Sub
        answer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the timer stops the polling so it cannot answer a later test's dialogs.
        answer.Dispose()
    End Sub

    <Fact>
    Public Sub Two_dishes_show_two_lines_and_their_total()
        Open()
        Order("牛肉麵")
        Order("排骨飯")
        Assert.Equal(2, Grid().Rows.Count)
        Assert.Equal("排骨飯", Grid().CurrentRow.Cells("PRD_NAME").Value)
        ' 150 and 120, each with the 10% service fee, come to 165 + 132 = 297; nothing is paid
        ' yet, so the unpaid amount is the same.
        Assert.Equal("297", Lbl("lbl_TOTAL_MON"))
        Assert.Equal("297", Lbl("lbl_NoReceive"))
    End Sub

    ''' <summary>A product whose key shows a short name other than its name goes on an open bill under its name.</summary>
    <Fact>
    Public Sub A_product_keyed_by_its_short_name_adds_to_an_open_bill()
        Open()
        ' Product 19001 is named 紅燒牛肉麵 with short name 牛肉麵2; the next insert puts it in class 主餐
        ' so it appears on fm_Order.
        ReportTests.Sql("insert into PRD_MAS (PRD_ID, PRD_NAME, PRD_CH_NAME, PRICE, SHELF, FREE_FLAG, ORDER_ALONE, PRT_PROMPT, COMBO_FLAG, FORCE_FLAVOR, SELL_OUT, CHK_CUR_QTY, CUR_QTY, SAFE_QTY) values ('19001', ?, ?, 180, 1, 0, 1, 0, 0, 0, 0, 1, 10, 1)", "紅燒牛肉麵", "牛肉麵2")
        ReportTests.Sql("insert into PRD_GROUP_DEF (PRD_CLASS, PRD_ID, FREE_FLAG) select PRD_CLASS, '19001', '0' from PRD_CLASS_DEF where CLASS_DESC = ?", "主餐")
        Order("牛肉麵")
        ' When ordered by its key text 牛肉麵2, it must appear as a new line named 紅燒牛肉麵.
        Order("牛肉麵2")
        Assert.Equal(2, Grid().Rows.Count)
        Assert.Equal("紅燒牛肉麵", Grid().CurrentRow.Cells("PRD_NAME").Value)
    End Sub

    <Fact>
    Public Sub Delete_removes_the_clicked_line()
        Open()
        Order("牛肉麵")
        Order("排骨飯")
        Grid().CurrentCell = Grid().Rows(0).Cells("PRD_NAME")
        ' Raising the panel's own cell-click handler makes the first line the one the delete key
        ' acts on.
        Run(Bill, "grd_view1_CellClick", Grid(), New DataGridViewCellEventArgs(4, 0))
        Press("刪除餐點")
        Assert.Equal(1, Grid().Rows.Count)
        Assert.Equal("排骨飯", Grid().Rows(0).Cells("PRD_NAME").Value)
        ' Only 排骨飯 is left: 120 plus 10% is 132.
        Assert.Equal("132", Lbl("lbl_TOTAL_MON"))
        Assert.Equal("刪除餐點：牛肉麵", Lbl("lbl_msg"))
    End Sub

    <Fact>
    Public Sub X_and_modify_change_the_quantity()
        Open()
        Order("牛肉麵")
        ' X takes the quantity 3 from the input box, and 修改 applies it to the current line.
        Press("X", "3")
        Press("修改")
        Assert.Equal(3, CInt(Grid().CurrentRow.Cells("AMOUNT").Value))
        ' 3 × 150 = 450, and adding the 10% fee gives 495.
        Assert.Equal("495", Lbl("lbl_TOTAL_MON"))
    End Sub

    <Fact>
    Public Sub Discount_amount_lowers_the_selected_line()
        Open()
        Order("牛肉麵")
        Press("折扣金額", "10")
        ' The line drops to 150 − 10 = 140, and adding the 10% fee brings the bill to 154.
        Assert.Equal("154", Lbl("lbl_TOTAL_MON"))
        Assert.Equal(140, CInt(Grid().Rows(0).Cells("TOTAL_MON").Value))
        ' A second amount replaces the first.
        Press("折扣金額", "20")
        ' 150 − 20 = 130, not 120, so the second amount replaces the first rather than adding to
        ' it.
        Assert.Equal(130, CInt(Grid().Rows(0).Cells("TOTAL_MON").Value))
    End Sub

    <Fact>
    Public Sub Cash_settles_the_bill_and_shows_the_change()
        Open()
        Order("牛肉麵")
        ' pSerNo_AddMeal holds the open bill's serial, which is used to find the bill after it is
        ' settled.
        Dim serNo As String = Mem("GLOBAL", "pSerNo_AddMeal")
        ' A member with 7 points: the bill of 165 adds 1 point (one per 100).
        ReportTests.Sql("update VIP_DATA set BALANCE = 7 where VIP_NO = ?", "00000001")
        Press("VIP卡號", "00000001")
        ' The port file's length and the count of finished print jobs are taken before paying, so
        ' the later checks see only what this payment produced.
        Dim port As Long = New IO.FileInfo("COM4").Length, bills As Integer = Printed("COOKIP")
        Press("現金/結帳", "500")
        ' The 165 bill earns a CREDIT of 1, and both the transaction's BALANCE and the member's go
        ' from 7 to 8.
        Assert.Equal("1 8 8", String.Join(" ", SysUi.Sql("select t.CREDIT, t.BALANCE, d.BALANCE from VIP_TRANS t, VIP_DATA d where d.VIP_NO = t.VIP_NO and t.SER_NO = '" & serNo & "'").Rows(0).ItemArray))
        Assert.Equal("1", SysUi.Sql("select FINISHED from TRAN_MAS_TMP where SER_NO = '" & serNo & "'").Rows(0)(0).ToString)
        ' 500 tendered − 165 = 335 change.
        Assert.Contains("找零：335元", Lbl("lbl_msg"))
        Assert.Equal(0, Grid().Rows.Count)
        ' The invoice went to the invoice printer's port, the drawer got its open pulse, the bill to the bill printer.
        Assert.Contains("AB12345000", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes("COM4")).Substring(port))
        Assert.EndsWith("4B8 06" & vbLf & "4B8 00" & vbLf, IO.File.ReadAllText("WinIo.log"))
        ' The printed job is waited for by polling up to 100 times at 200 ms, about 20 seconds in
        ' all.
        For i As Integer = 1 To 100
            If Printed("COOKIP") > bills Then Exit For
            Threading.Thread.Sleep(200)
        Next
        Assert.True(Printed("COOKIP") > bills)
        ' The shown invoice number then advances, carrying into the higher digits after a 999.
        Assert.Equal("AB00001000", Asm.GetType("Restaurant_POS_F_PayBill.GLOBAL").GetMethod("AddRCPTNumber", Any).Invoke(Nothing, {"AB00000999"}))
    End Sub

    ''' <summary>Jobs the cups-pdf queue has finished (their PDFs are in ~/PDF).</summary>
    Shared Function Printed(queue As String) As Integer
        Dim p = Process.Start(New ProcessStartInfo("lpstat", "-W completed -o " & queue) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Empty lines are dropped, so no output counts as 0; the output is read before
        ' WaitForExit, so a full pipe cannot block the child process.
        Dim n As Integer = p.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Length
        p.WaitForExit()
        Return n
    End Function

    <Fact>
    Public Sub Void_invalidates_the_bill_and_empties_the_panel()
        Open()
        Order("牛肉麵")
        Dim serNo As String = Mem("GLOBAL", "pSerNo_AddMeal")
        Press("刪單")
        ' The voided bill stays in TRAN_MAS_TMP with INVALID set to 1.
        Assert.Equal("1", SysUi.Sql("select INVALID from TRAN_MAS_TMP where SER_NO = '" & serNo & "'").Rows(0)(0).ToString)
        Assert.Equal(0, Grid().Rows.Count)
        Assert.Equal("0", Lbl("lbl_TOTAL_MON"))
    End Sub

    <Fact>
    Public Sub Hold_then_resume_brings_the_bill_back()
        Open()
        Order("牛肉麵")
        ' held tells the answer timer which bill to pick on the held-bill screen.
        held = Mem("GLOBAL", "pSerNo_AddMeal")
        Press("暫存")
        Assert.Equal(0, Grid().Rows.Count)
        Assert.Equal("1", SysUi.Sql("select TMP_SAVE from TRAN_MAS_TMP where SER_NO = '" & held & "'").Rows(0)(0).ToString)
        Press("檢視暫存")
        Assert.Equal(held, Mem("GLOBAL", "pSerNo_AddMeal"))
        Assert.Equal(1, Grid().Rows.Count)
        Assert.Equal("165", Lbl("lbl_TOTAL_MON"))
        ' Opened again, with another bill on hold, the screen shows that bill's dishes as it opens.
        Press("刪單")
        Order("排骨飯")
        held = Mem("GLOBAL", "pSerNo_AddMeal")
        Press("暫存")
        Press("檢視暫存")
        ' seen is the dish list the held-bill screen showed on opening: only 排骨飯, from the second
        ' held bill.
        Assert.Equal("排骨飯", seen)
        Assert.Equal(held, Mem("GLOBAL", "pSerNo_AddMeal"))
    End Sub

    ''' <summary>補印資料 (fm_42_001_PrintBillData): with the period shortened, the dishes shown are those of a bill still listed.</summary>
    <Fact>
    Public Sub Reprint_shows_a_listed_bills_dishes_after_the_period_changes()
        TestEnv.ResetDb()
        ' This inserts two finished bills, RP0 an hour ago and RP3 three days and an hour ago,
        ' each with one dish, 菜0 or 菜3.
        For Each d As Integer In {0, 3}
            Dim t As Date = Now.AddDays(-d).AddHours(-1)
            ReportTests.Sql("insert into TRAN_MAS (LOGIN_TIME,END_TIME,SER_NO,TAKEOUT,MON1,SERVICE_FEE,TOTAL_MON,FINISHED,INVALID,MANUAL) values (?,?,?,0,100,0,100,1,0,0)", t, t, "RP" & d)
            ReportTests.Sql("insert into TRAN_DET (LOGIN_TIME,SER_NO,PRD_ID,PRD_NAME,M_ITEM,S_ITEM,FLAVOR_ITEM,INVALID) values (?,?,'10001',?,1,0,0,0)", t, "RP" & d, "菜" & d)
        Next
        Dim f As Form = SysUi.Dflt("fm_42_001_PrintBillData")
        f.Show()
        Dim period As ComboBox = SysUi.Ctl(f, "cmbx_TimeIntv")
        Dim bills As DataGridView = SysUi.Ctl(f, "dgv_TrkMasList"), dishes As DataGridView = SysUi.Ctl(f, "dgv_TrkDetList")
        ' The period at index 4 lists RP3, and selecting RP3's row fills the dish grid with 菜3.
        period.SelectedIndex = 4
        bills.CurrentCell = bills.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells("SER_NO").Value = "RP3").Cells("SER_NO")
        Assert.Equal("菜3", dishes.Rows(0).Cells("PRD_NAME").Value)
        ' The period at index 0 leaves only RP0, and the dish grid must follow it to 菜0 instead of
        ' keeping RP3's dish.
        period.SelectedIndex = 0
        Assert.Equal("RP0", bills.Rows.Cast(Of DataGridViewRow).Single().Cells("SER_NO").Value)
        Assert.Equal("菜0", dishes.Rows.Cast(Of DataGridViewRow).Single().Cells("PRD_NAME").Value)
        f.Close()
    End Sub
End Class
