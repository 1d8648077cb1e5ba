Imports System.Reflection
Imports Restaurant_POS_F_PayBill.RES_POS_Module

''' <summary>The ordering panel (fm_Order): its load and its own grid/button handlers against the stand-in DB.</summary>
Public Class OrderPanelTests
    Private db As DBmodule

    ' Fresh seed, a machine number, no bill open; the panel shown as Main_Form shows it (Load fills the grids).
    Private Function Open() As fm_Order
        TestEnv.ResetDb()
        db = New DBmodule(0)
        Dim g As Type = GetType(fm_Order).Assembly.GetType("Restaurant_POS_F_PayBill.GLOBAL")
        g.GetField("MachineNO").SetValue(Nothing, "T1")
        g.GetField("pFlag_AddMeal").SetValue(Nothing, False)
        Dim f As New fm_Order
        f.Show()
        Return f
    End Function

    Private Function Query(ByVal sql As String) As DataRowCollection
        Dim ds As New DataSet
        db.SELECT_SQL_Execute(ds, sql)
        Return ds.Tables(0).Rows
    End Function

    Private Shared Function Ctl(ByVal f As fm_Order, ByVal name As String) As Object
        Return GetType(fm_Order).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ' A click on tile i: the cell becomes current, then the grid's CellClick handler runs.
    Private Sub Click(ByVal f As fm_Order, ByVal name As String, ByVal i As Integer)
        Dim grid As DataGridView = Ctl(f, name)
        Dim handler As String = name & "_CellClick"
        Dim n As Integer = grid.ColumnCount
        grid.CurrentCell = grid(i Mod n, i \ n)
        GetType(fm_Order).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public) _
            .Invoke(f, New Object() {grid, New DataGridViewCellEventArgs(i Mod n, i \ n)})
    End Sub

    ' The last class that has orderable single products (not a set, not complimentary), its index, its first product.
    Private Function PickClass() As Object()
        Dim classes = Query("select CLASS_DESC from PRD_CLASS_DEF order by PRD_CLASS")
        Dim r = Query("select c.CLASS_DESC, p.PRD_CH_NAME from PRD_CLASS_DEF c, PRD_GROUP_DEF g, PRD_MAS p " &
                      "where g.PRD_CLASS = c.PRD_CLASS and p.PRD_ID = g.PRD_ID and p.ORDER_ALONE = 1 and p.SHELF = '1' " &
                      "and nvl(p.FORCE_FLAVOR, '0') <> '1' and c.CLASS_DESC not in ('套餐', '餐飲招待') order by c.PRD_CLASS desc, p.PRD_ID")
        Dim desc As String = r(0)("CLASS_DESC")
        Dim idx As Integer = 0
        While classes(idx)("CLASS_DESC") <> desc : idx += 1 : End While
        Return New Object() {desc, idx, CStr(r(0)("PRD_CH_NAME"))}
    End Function

    <Fact>
    Public Sub OR1_class_grid_fills_and_a_class_click_lists_its_products()
        Dim f = Open()
        Try
            Assert.Equal(Query("select CLASS_DESC from PRD_CLASS_DEF order by PRD_CLASS")(0)("CLASS_DESC"), Ctl(f, "dgv_PrdClass")(0, 0).Value)
            Dim c = PickClass()
            Click(f, "dgv_PrdClass", c(1))
            Assert.Equal(c(2), Ctl(f, "dgv_PrdName")(0, 0).Value)
            Assert.Equal("<" & c(0) & ">  餐點  清單", Ctl(f, "gpb_PrdName").Text)
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub OR2_first_item_opens_a_bill()
        Dim f = Open()
        Try
            Dim c = PickClass()
            Click(f, "dgv_PrdClass", c(1))
            Click(f, "dgv_PrdName", 0)
            Dim mas = Query("select SER_NO from TRAN_MAS_TMP where MACHINE_NO = 'T1'")
            Assert.Equal(1, mas.Count)
            Assert.Equal(c(2), Query("select p.PRD_CH_NAME from TRAN_DET_TMP d, PRD_MAS p where p.PRD_ID = d.PRD_ID and d.SER_NO = '" & mas(0)("SER_NO") & "'")(0)(0))
        Finally
            f.Close()
        End Try
    End Sub

    <Fact>
    Public Sub OR6_sell_out_marks_the_product_and_refuses_it()
        Dim f = Open()
        Try
            Dim c = PickClass()
            Click(f, "dgv_PrdClass", c(1))
            GetType(fm_Order).GetMethod("btn_SellOut_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Ctl(f, "btn_SellOut"), EventArgs.Empty})
            Assert.Equal(System.Drawing.Color.Yellow, Ctl(f, "btn_SellOut").ForeColor)
            Click(f, "dgv_PrdName", 0)
            Assert.Equal(System.Drawing.Color.DarkGreen, Ctl(f, "btn_SellOut").ForeColor)
            Assert.Equal("1", CStr(Query("select SELL_OUT from PRD_MAS where PRD_CH_NAME = '" & c(2) & "'")(0)(0)))
            Click(f, "dgv_PrdName", 0)
            Assert.Equal(0, Query("select SER_NO from TRAN_MAS_TMP where MACHINE_NO = 'T1'").Count)
        Finally
            f.Close()
        End Try
    End Sub

    ' OR-9: the header names the shift the clock is in, from the shift's first minute, and for a shift that runs past midnight.
    <Fact>
    Public Sub OR9_shift_label_names_the_shift_the_clock_is_in()
        Dim f = Open()
        Dim g As Type = GetType(fm_Order).Assembly.GetType("Restaurant_POS_F_PayBill.GlobalVB")
        Dim names As String() = g.GetField("shift_name").GetValue(Nothing), starts As String() = g.GetField("ShiftBeginTime").GetValue(Nothing), ends As String() = g.GetField("ShiftEndTime").GetValue(Nothing)
        Dim saved() As Object = {g.GetField("shift_count").GetValue(Nothing), names(1), starts(1), ends(1)}
        Try
            g.GetField("shift_count").SetValue(Nothing, 1)
            For Each s In {New String() {"午班", Format(Now, "HH:mm"), "00:00"}, New String() {"夜班", Format(Now.AddHours(-1), "HH:mm"), Format(Now.AddHours(-2), "HH:mm")}}
                names(1) = s(0) : starts(1) = s(1) : ends(1) = s(2)
                GetType(fm_Order).GetMethod("Timer1_Tick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {Nothing, EventArgs.Empty})
                Assert.Equal(s(0), Ctl(f, "lbl_Shift").Text)
            Next
        Finally
            g.GetField("shift_count").SetValue(Nothing, saved(0))
            names(1) = saved(1) : starts(1) = saved(2) : ends(1) = saved(3)
            f.Close()
        End Try
    End Sub
End Class
