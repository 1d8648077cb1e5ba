''' <summary>The setup screens of the system-settings menu: one test per job, through each screen's own handlers.</summary>
Public Class SetupScreenTests
    Inherits SysUi

    ''' <summary>Shows the screen's default instance as the menu does, with the default user's rights loaded.</summary>
    Private Function Open(ByVal name As String) As Form
        TestEnv.Start()
        AutoOk()
        SignInDefaultUser()
        Dim f As Form = Dflt(name)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Private Sub SetText(ByVal f As Form, ByVal ParamArray pairs() As String)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            Ctl(f, pairs(i)).Text = pairs(i + 1)
        Next
    End Sub

    Private Sub SelectRow(ByVal f As Form, ByVal grid As String, ByVal col As String, ByVal value As String)
        Dim g As DataGridView = Ctl(f, grid)
        g.CurrentCell = g.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(col).Value) = value).Cells(col)
    End Sub

    Private Function Cnt(ByVal where As String) As Integer
        Return CInt(Sql("select count(*) from " & where).Rows(0)(0))
    End Function

    <Fact>
    Public Sub Shift_definitions_add_edit_delete()
        Dim f As Form = Open("fm_09_001_ShiftDef")
        Run(f, "btn_AddShift_Click")
        SetText(f, "txt_Add_ShiftNo", "9", "txt_Add_ShiftName", "夜班", "cmb_Add_ST_Hour", "22", "cmb_Add_ET_Hour", "23")
        Run(f, "btn_Add_OK_Click")
        Assert.Equal("22:00", Sql("select START_TIME from SHIFT_DEF where SHIFT_NO = 9").Rows(0)(0))
        SelectRow(f, "grd_ShiftDef", "SHIFT_NO", "9")
        Run(f, "btn_EditShift_Click")
        SetText(f, "txt_Edit_ShiftName", "宵夜班")
        Run(f, "btn_Edit_OK_Click")
        Assert.Equal("宵夜班", Sql("select SHIFT_NAME from SHIFT_DEF where SHIFT_NO = 9").Rows(0)(0))
        SelectRow(f, "grd_ShiftDef", "SHIFT_NO", "9")
        Run(f, "btn_DelShift_Click")
        Assert.Equal(0, Cnt("SHIFT_DEF where SHIFT_NO = 9"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Store_data_is_saved()
        Dim f As Form = Open("fm_31_001_StoreContact")
        SetText(f, "txt_StoreName", "測試餐廳", "txt_Branch", "總店", "txt_BranchID", "001")
        Run(f, "btn_OK_Click")
        Assert.Equal("測試餐廳", Sql("select STORE_NAME from STN_DEF").Rows(0)(0))
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub Stock_quantities_are_saved()
        Dim f As Form = Open("fm_34_001_StoreControl")
        Dim id As String = Ctl(f, "lbl_PrdID").Text
        SetText(f, "txt_CurQty", "20", "txt_SafeQty", "5")
        Run(f, "btn_Edit_Click")
        Assert.Equal(20, CInt(Sql("select CUR_QTY from PRD_MAS where PRD_ID = '" & id & "'").Rows(0)(0)))
        f.Close()
    End Sub

    <Fact>
    Public Sub History_purge_keeps_the_last_year()
        Dim f As Form = Open("fm_37_001_HistoryData")
        Dim m As Object = Dflt("Main_Form")
        m.fOraCon.INSERT_SQL_Execute("insert into TRACE_LOG (LOG_TIME) values (to_date('2020/01/01', 'yyyy/mm/dd'))")
        m.fOraCon.INSERT_SQL_Execute("insert into TRACE_LOG (LOG_TIME) values (SYSDATE)")
        ClickCell(f, "dgv_TableList", "TRACE_LOG")
        Dim d As DateTimePicker = Ctl(f, "dtp_Date")
        Dim limit As Date = d.Value
        d.Value = Now
        Run(f, "btn_OK_Click")
        Assert.Contains("請選擇一年以前的日期！", Msgs)
        Assert.Equal(limit, d.Value)
        Run(f, "btn_OK_Click")
        Assert.Contains("資料刪除完成!", Msgs)
        Assert.Equal(0, Cnt("TRACE_LOG where LOG_TIME < to_date('2021/01/01', 'yyyy/mm/dd')"))
        Assert.NotEqual(0, Cnt("TRACE_LOG"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Invoice_ranges_add_query_delete()
        Dim f As Form = Open("fm_38_001_RCPT_Intvl_Set")
        CType(Ctl(f, "cmbMonth"), ComboBox).SelectedIndex = (Now.Month - 1) \ 2
        SetText(f, "txtNoStart", "ZZ12345000", "txtNoEnd", "ZZ12345249")
        Run(f, "btnInsert_Click")
        Assert.Equal(1, Cnt("RCPT_SERIAL_NO where SERIAL_START = 'ZZ12345000'"))
        CType(Ctl(f, "grdData"), DataGridView).DataSource = Nothing
        Run(f, "btnQry_Click")
        SelectRow(f, "grdData", "SERIAL_START", "ZZ12345000")
        Run(f, "btn_Delete_Click")
        Assert.Equal(0, Cnt("RCPT_SERIAL_NO where SERIAL_START = 'ZZ12345000'"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Backup_schedule_is_saved_and_retention_capped_at_30_days()
        Dim f As Form = Open("fm_41_001_ExportDataBase")
        Run(f, "TabControl1_SelectedIndexChanged")
        SetText(f, "cmb_Backup_Hour", "02", "cmb_Backup_Min", "30", "txt_RetainTime", "31")
        Run(f, "btn_OK2_Click")
        Assert.Contains("每日備份檔保留天數不可大於30天!", Msgs)
        SetText(f, "txt_RetainTime", "7")
        Run(f, "btn_OK2_Click")
        Dim r As DataRow = Sql("select BACKUP_TIME, RETAIN_TIME from DB_BACKUP").Rows(0)
        Assert.Equal("0230", r(0))
        Assert.Equal("7", CStr(r(1)))
        f.Close()
    End Sub

    <Fact>
    Public Sub VIP_members_add_search_edit_delete()
        Dim f As Form = Open("fm_14_001_VIPDef")
        Run(f, "btn_Insert_Click")
        Dim no As String = Ctl(f, "txt_VipNo").Text
        SetText(f, "txt_Name", "王小明", "txt_Cellphone", "0912345678")
        Run(f, "btn_ok_Click")
        SetText(f, "txt_Name1", "王小明")
        Run(f, "btn_Search_Click")
        Dim g As DataGridView = Ctl(f, "grd_vipmbr")
        Assert.Equal(no, g.Rows(0).Cells("VIP_NO").Value)
        Run(f, "btn_Edit_Click")
        SetText(f, "txt_Name", "王大明")
        Run(f, "btn_ok_Click")
        Assert.Equal("王大明", Sql("select VIP_NAME from VIP_DATA where VIP_NO = '" & no & "'").Rows(0)(0))
        SelectRow(f, "grd_vipmbr", "VIP_NO", no)
        Run(f, "btn_Delete_Click")
        Assert.Equal(0, Cnt("VIP_DATA where VIP_NO = '" & no & "'"))
        f.Close()
    End Sub
    <Fact>
    Public Sub VIP_manual_entry_adds_points()
        Dim f As Form = Open("fm_15_001_VIPTransMainten")
        Dim m As Object = Dflt("Main_Form")
        m.fOraCon.DELETE_SQL_Execute("delete from VIP_TRANS where VIP_NO = '99999999'")
        m.fOraCon.DELETE_SQL_Execute("delete from VIP_DATA where VIP_NO = '99999999'")
        m.fOraCon.INSERT_SQL_Execute("insert into VIP_DATA (VIP_NO, VIP_NAME, LST_UPT) values ('99999999', '補登', SYSDATE)")
        SetText(f, "txt_VipNo", "99999999")
        Run(f, "btn_Qry_Click")
        Run(f, "btn_Add_Click")
        SetText(f, "txt_Add_Credit", "5", "txt_Add_Mon", "100")
        Run(f, "Button1_Click")
        Assert.Equal(5, CInt(Sql("select BALANCE from VIP_DATA where VIP_NO = '99999999'").Rows(0)(0)))
        Assert.Equal(1, Cnt("VIP_TRANS where VIP_NO = '99999999' and MANUAL = 1 and MON = 100"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Flavour_groups_and_items_add_edit_delete()
        Dim f As Form = Open("fm_12_001_PrescriptionDef")
        Run(f, "btn_GroupInsert_Click")
        SetText(f, "txt_NewGroupName", "測試辣度")
        Run(f, "btn_OK_Click")
        Dim cls As String = Sql("select FLAVOR_CLASS from FLAVOR_CLASS_DEF where DESCPT = '測試辣度'").Rows(0)(0)
        ClickCell(f, "dgv_FlavorGroup", "測試辣度")
        Run(f, "btn_ItemInsert_Click")
        SetText(f, "txt_NewGroupName", "測試小辣")
        Run(f, "btn_OK_Click")
        Assert.Equal(1, Cnt("FLAVOR_ID_DEF where FLAVOR_CLASS = '" & cls & "' and DESCPT = '測試小辣'"))
        ClickCell(f, "dgv_FlavorItem", "測試小辣")
        SetText(f, "txt_ItemName", "測試微辣")
        Ctl(f, "chk_DefaultedFlavor").Checked = True
        Run(f, "btn_ItemEdit_Click")
        Assert.Equal(1, Cnt("FLAVOR_ID_DEF where FLAVOR_CLASS = '" & cls & "' and DESCPT = '測試微辣' and DEFAULTED = '1'"))
        ClickCell(f, "dgv_FlavorItem", "測試微辣")
        Run(f, "btn_ItemDelete_Click")
        Assert.Equal(0, Cnt("FLAVOR_ID_DEF where FLAVOR_CLASS = '" & cls & "'"))
        ' An item named as another group's item is this group's own, and an edit keeps the stored price.
        Run(f, "btn_ItemInsert_Click")
        SetText(f, "txt_NewGroupName", "珍珠")
        Run(f, "btn_OK_Click")
        ClickCell(f, "dgv_FlavorItem", "珍珠")
        Run(f, "btn_ItemDelete_Click")
        Assert.Equal(1, Cnt("FLAVOR_ID_DEF where FLAVOR_ID = '002001'"))
        ClickCell(f, "dgv_FlavorGroup", "加料")
        ClickCell(f, "dgv_FlavorItem", "椰果")
        Run(f, "btn_ItemEdit_Click")
        Assert.Equal(1, Cnt("FLAVOR_ID_DEF where FLAVOR_ID = '002002' and DIF_MON = 10"))
        ClickCell(f, "dgv_FlavorGroup", "測試辣度")
        Run(f, "btn_ItemInsert_Click")
        SetText(f, "txt_NewGroupName", "測試小辣")
        Run(f, "btn_OK_Click")
        Run(f, "btn_GroupDelete_Click")
        Assert.Equal(0, Cnt("FLAVOR_ID_DEF where FLAVOR_CLASS = '" & cls & "'") + Cnt("FLAVOR_CLASS_DEF where FLAVOR_CLASS = '" & cls & "'"))
        f.Close()
    End Sub

    <Fact>
    Public Sub Product_classes_add_edit_link_delete()
        Dim f As Form = Open("fm_10_004_PrdClass_Def")
        Run(f, "btn_AddPrdClass_Click")
        Dim id As String = Ctl(f, "txt_Add_PrdClass").Text
        SetText(f, "txt_Add_ClassDesc", "測試餐別")
        Ctl(f, "rdi_Add_NonSELL_OUT").Checked = True
        Run(f, "btn_Add_OK_Click")
        Assert.Equal("測試餐別", Sql("select CLASS_DESC from PRD_CLASS_DEF where PRD_CLASS = '" & id & "'").Rows(0)(0))
        ' Empty flags select the "not sold out" and "no printing" options.
        Dflt("Main_Form").fOraCon.UPDATE_SQL_Execute("update PRD_CLASS_DEF set SELL_OUT = NULL, PRINT_FLAG = NULL where PRD_CLASS = '" & id & "'")
        ClickCell(f, "dgv_PrdClass", "測試餐別")
        Assert.True(Ctl(f, "rdi_Edit_NonSELL_OUT").Checked AndAlso Ctl(f, "rdi_Edit_PrtDisable").Checked)
        SetText(f, "txt_Edit_ClassDesc", "測試甜點")
        Run(f, "btn_EditPrdClass_Click")
        Assert.Equal("測試甜點", Sql("select CLASS_DESC from PRD_CLASS_DEF where PRD_CLASS = '" & id & "'").Rows(0)(0))
        Run(f, "btn_PrdClass_Click")
        Dim p As DataRow = Sql("select PRD_ID, PRD_NAME from PRD_MAS order by PRD_ID").Rows(0)
        ClickCell(f, "dgv_NewPrdName", p(1))
        Assert.Equal(1, Cnt("PRD_GROUP_DEF where PRD_CLASS = '" & id & "' and PRD_ID = '" & p(0) & "'"))
        Run(f, "btn_DelPrdClass_Click")
        Assert.Equal(0, Cnt("PRD_CLASS_DEF where PRD_CLASS = '" & id & "'"))
        Dflt("Main_Form").fOraCon.UPDATE_SQL_Execute("update PRD_MAS set SHELF = 1 where PRD_ID = '" & p(0) & "'")
        f.Close()
    End Sub
    <Fact>
    Public Sub Products_add_edit_and_flavour_groups()
        Dim f As Form = Open("fm_10_001_PrdDef")
        ClickCell(f, "dgv_PrdClass", Sql("select CLASS_DESC from PRD_CLASS_DEF where PRD_CLASS <> '00000' order by PRD_CLASS").Rows(0)(0))
        Run(f, "btn_AddPrd_Click")
        Dim id As String = Ctl(f, "txt_Add_PrdID").Text
        SetText(f, "txt_Add_PrdName", "測試牛排" & id, "txt_Add_PrdChName", "牛排", "txt_Add_Price", "250")
        For Each r As String In {"Shelf", "OrderAloneEnable", "NonSELL_OUT", "FreeFlagEnable", "NonCHK_CUR_QTY", "NonFORCE_FLAVOR", "NonPrtPrompt"}
            Ctl(f, "rdi_Add_" & r).Checked = True
        Next
        Run(f, "btn_Add_OK_Click")
        Assert.Equal(250, CInt(Sql("select PRICE from PRD_MAS where PRD_ID = '" & id & "'").Rows(0)(0)))
        Assert.Equal(1, CInt(Sql("select FREE_FLAG from PRD_MAS where PRD_ID = '" & id & "'").Rows(0)(0)))
        ClickCell(f, "dgv_PrdName", "測試牛排" & id)
        SetText(f, "txt_Edit_Price", "260")
        Run(f, "btn_EditPrd_Click")
        Assert.Equal(260, CInt(Sql("select PRICE from PRD_MAS where PRD_ID = '" & id & "'").Rows(0)(0)))
        ClickCell(f, "dgv_PrdName", "測試牛排" & id)
        Run(f, "btn_FlavorClass_Click")
        Run(f, "btn_SetFlavorClass_Click")
        ClickCell(f, "dgv_FlavorGroup", "甜度")
        ' The group's items, listed anew, with the first current: 設為預設 marks it.
        Run(f, "btn_SetDefault_Click")
        Run(f, "btn_OK_Click")
        Assert.Equal(Cnt("FLAVOR_ID_DEF where FLAVOR_CLASS = '001'"), Cnt("PRD_FLAVOR_DEF where FLAVOR_CLASS = '001' and PRD_ID = '" & id & "'"))
        Assert.Equal(1, Cnt("PRD_FLAVOR_DEF where FLAVOR_CLASS = '001' and PRD_ID = '" & id & "' and FLAVOR_ID = '001001' and DEFAULTED = '1'"))
        f.Close()
    End Sub
    <Fact>
    Public Sub A_flavour_group_on_the_second_grid_row_is_saved_for_a_product()
        ' Four groups a grid row: the fifth group sits alone on row 2.
        Dim db As Object = Dflt("Main_Form").fOraCon
        For Each c As String In {"003", "004", "005"}
            db.UPDATE_SQL_Execute("insert into FLAVOR_CLASS_DEF (FLAVOR_CLASS, DESCPT, COMPLEX, COLOR) values ('" & c & "', '測試" & c & "', 0, '-128')")
            db.UPDATE_SQL_Execute("insert into FLAVOR_ID_DEF (FLAVOR_CLASS, FLAVOR_SID, FLAVOR_ID, DESCPT, DIF_MON, DEFAULTED) values ('" & c & "', 1, '" & c & "001', '測試項" & c & "', 0, 1)")
        Next
        Try
            Dim f As Form = Open("fm_10_001_PrdDef")
            Dim p As DataRow = Sql("select G.PRD_ID, M.PRD_NAME, C.CLASS_DESC from PRD_GROUP_DEF G join PRD_MAS M on M.PRD_ID = G.PRD_ID join PRD_CLASS_DEF C on C.PRD_CLASS = G.PRD_CLASS where G.PRD_CLASS <> '00000' order by G.PRD_CLASS, G.PRD_ID").Rows(0)
            ClickCell(f, "dgv_PrdClass", p(2))
            ClickCell(f, "dgv_PrdName", p(1))
            Run(f, "btn_FlavorClass_Click")
            Run(f, "btn_SetFlavorClass_Click")
            ClickCell(f, "dgv_FlavorGroup", "測試005")
            Run(f, "btn_OK_Click")
            Assert.Equal(1, Cnt("PRD_FLAVOR_DEF where FLAVOR_CLASS = '005' and PRD_ID = '" & p(0) & "'"))
            f.Close()
        Finally
            db.UPDATE_SQL_Execute("delete from PRD_FLAVOR_DEF where FLAVOR_CLASS > '002'")
            db.UPDATE_SQL_Execute("delete from FLAVOR_ID_DEF where FLAVOR_CLASS > '002'")
            db.UPDATE_SQL_Execute("delete from FLAVOR_CLASS_DEF where FLAVOR_CLASS > '002'")
        End Try
    End Sub
    <Fact>
    Public Sub VIP_discount_rule_for_a_product()
        Dim f As Form = Open("fm_16_001_VIPDiscSet")
        CType(Ctl(f, "TabControl"), TabControl).SelectedIndex = 2
        Run(f, "btn_Edit_Click")
        Dim id As String = Ctl(f, "txt_Prd_ID").Text
        SetText(f, "txt_DiscMon", "0", "txt_DiscPrecent", "10")
        Run(f, "btn_OK_Click")
        Assert.Equal(10, CInt(Sql("select DISC_PRECENT from VIP_DISC_DEF where VIP_DISC_TYPE = 2 and PRD_ID = '" & id & "'").Rows(0)(0)))
        Dflt("Main_Form").fOraCon.DELETE_SQL_Execute("delete from VIP_DISC_DEF where PRD_ID = '" & id & "'")
        f.Close()
    End Sub

    <Fact>
    Public Sub Time_discount_by_weekday()
        Dim f As Form = Open("fm_30_001_Prd_DISC")
        Dim p As DataRow = Sql("select c.CLASS_DESC, m.PRD_CH_NAME, m.PRD_ID from PRD_MAS m, PRD_GROUP_DEF g, PRD_CLASS_DEF c where m.PRD_ID = g.PRD_ID and g.PRD_CLASS = c.PRD_CLASS and c.PRD_CLASS <> '00000' and m.ORDER_ALONE = 1 order by m.PRD_ID").Rows(0)
        Run(f, "btn_Week_Click")
        Ctl(f, "chb_Week1").Checked = True
        Ctl(f, "rob_DiffMon").Checked = True
        SetText(f, "txt_DiscPrice", "10")
        ClickCell(f, "dgv_PrdClass", p(0))
        ClickCell(f, "dgv_PrdName", p(1))
        Run(f, "btn_OK_Click")
        Assert.Equal(1, Cnt("PRD_DISC_DEF where TIME_UNIT = '3' and START_TIME = '1' and DISC_MON = 10 and PRD_ID = '" & p(2) & "'"))
        ' The product's rules listed again, and the first deleted.
        ClickCell(f, "dgv_PrdClass", p(0))
        ClickCell(f, "dgv_PrdName", p(1))
        Run(f, "btn_DiscDiff_Click")
        Assert.Equal(0, Cnt("PRD_DISC_DEF where PRD_ID = '" & p(2) & "'"))
        Dflt("Main_Form").fOraCon.DELETE_SQL_Execute("delete from PRD_DISC_DEF where PRD_ID = '" & p(2) & "'")
        f.Close()
    End Sub

    <Fact>
    Public Sub Users_are_added_with_a_role()
        Dim f As Form = Open("frm_PRIV_UserSet")
        Dim t As TreeView = Ctl(f, "TreeView_Role")
        t.SelectedNode = t.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "使用者")
        Run(f, "B_Add_Click")
        Dim name As String = "amy" & Now.Ticks Mod 100000
        SetText(f, "TXT_ADDNAME", name, "txt_pass", "1", "txt_Add_EmpTEL", "0212345678")
        CType(Ctl(f, "cmb_ROLE_NAME"), ComboBox).SelectedIndex = 0
        Run(f, "BTN_OK_Click")
        Assert.Equal(1, Cnt("POS_ACCOUNT a, POS_PRIV_ROLE r, EMPLOYEE_DATA e where a.UNAME = '" & name & "' and a.KIND = 'E' and r.UCODE = a.UCODE and e.EMPLOYEE_ID = a.UCODE"))
        f.Close()
    End Sub
    <Fact>
    Public Sub Roles_are_added_with_rights()
        Dim f As Form = Open("frm_PRIV_UserSet")
        Dim t As TreeView = Ctl(f, "TreeView_Role")
        t.SelectedNode = t.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "角色")
        InputText = "收銀" & Now.Ticks Mod 1000
        Run(f, "B_Add_Click")
        Dim r As Form = Dflt("frm_PRIV_RoleData")
        CType(Ctl(r, "ListBox1"), ListBox).SelectedIndex = 0
        Run(r, "B_AddOne_Click")
        Ctl(r, "CB1").Checked = True
        Ctl(r, "CB5").Checked = False
        Run(r, "B_SetPriv_Click")
        Run(r, "B_OK_Click")
        Assert.Equal(1, Cnt("POS_PRIV p, ROLE_DEF d where p.ROLE_ID = d.ROLE_ID and d.ROLE_NAME = '" & InputText & "' and p.P_QUERY = 'Y' and p.P_EXEC = 'N'"))
        f.Close()
    End Sub
    <Fact>
    Public Sub Database_export_writes_the_dump_file()
        Dim f As Form = Open("fm_41_001_ExportDataBase")
        Environment.SetEnvironmentVariable("PATH", TestEnv.RepoRoot & "/stubs/oracle:" & Environ("PATH"))
        ' The proposed name has minute precision: a run in the same minute would meet the file dialog's overwrite question.
        For Each old As String In IO.Directory.GetFiles(".", "PosDataExport*.DMP")
            IO.File.Delete(old)
        Next
        Run(f, "btn_OK_Click")
        Assert.Contains("匯出資料完成，請確認!!!", Msgs)
        f.Close()
    End Sub
End Class
