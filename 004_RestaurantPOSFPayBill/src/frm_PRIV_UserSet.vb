''' <summary>
''' Maintains POS users and roles on one maximized screen: a left tree lists roles and employee
''' accounts, and selecting a node fills a right tree, a privilege grid and an employee detail
''' panel. Buttons add, edit or delete roles, units and employees, and LeftTreeViewFormat is rerun
''' after changes so the tree reflects the database read through Main_Form.fOraCon. Role creation
''' and editing are handed to frm_PRIV_RoleData, while employees are entered in the gpb_pm_mbr
''' panel, whose caption (新增 or 修改) tells BTN_OK whether to insert or update. Employee saves and all
''' deletions run inside one OleDb transaction, so the rows in EMPLOYEE_DATA, POS_PRIV_ROLE and the
''' account table commit or roll back together. Employee node text of the form UCODE(UNAME) is the
''' key that the edit, delete and detail code parse the employee code back out of.
''' </summary>
Public Class frm_PRIV_UserSet
    ''' <summary>
    ''' Set to True by RoleDel and UserDel before they ask for confirmation and reset to False on
    ''' cancel. B_Del_Click rebuilds the tree and grid only while it is still True, so a failed
    ''' delete that rolled back still triggers the refresh.
    ''' </summary>
    Dim Dchange As Boolean = False ' table change flag
    Dim Q_Line_Prog As New DataTable("ParentTable")
    ''' <summary>
    ''' The seven permission flags are filled together by [GLOBAL].Get_Priv on every activation.
    ''' Insert, edit, delete and exec control which buttons are visible.
    ''' </summary>
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    ''' <summary>
    ''' Doubles every single quote so the value can sit inside a '...' SQL literal. For example,
    ''' O'Neil becomes O''Neil, which the database reads back as the original text.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Runs each time the form regains focus, not only once. The tree is rebuilt, which drops the
    ''' current selection and picks up changes made in other forms, and the privilege flags are
    ''' re-read.
    ''' </summary>
    Private Sub frm_PRIV_UserSet_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.WindowState = FormWindowState.Maximized
        LeftTreeViewFormat()
        ' Privileges are looked up for the fixed program code P1-33-01. A changed grant takes
        ' effect the next time this form is activated.
        Call [GLOBAL].Get_Priv("P1-33-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        B_Add.Visible = pbInsert
        B_Edit.Visible = pbEdit
        B_Del.Visible = pbDelete
        Me.BTN_OK.Visible = pbExec
    End Sub

    ''' <summary>
    ''' Activated fires after Load, so on first display the tree is built here and then built again
    ''' by the Activated handler.
    ''' </summary>
    Private Sub frm_PRIV_UserSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Maximized
        LeftTreeViewFormat()

        Dim TTemp As New DataSet

    End Sub
    ''' <summary>
    ''' Function-key shortcuts route through PerformClick, which does nothing when the button is
    ''' hidden or disabled. Shortcuts therefore obey the same privilege and panel-open rules as the
    ''' buttons.
    ''' </summary>
    Private Sub frm_PRIV_UserSet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F2 Then
            B_Add.PerformClick()
        End If
        If e.KeyCode = Keys.F3 Then
            B_Edit.PerformClick()
        End If
        If e.KeyCode = Keys.F4 Then
            B_Del.PerformClick()
        End If

        If e.KeyCode = Keys.F12 Then
            Me.Close()
        End If

    End Sub


    ''' <summary>
    ''' The shared on-screen keyboard is closed first so it does not stay open after this form goes
    ''' away.
    ''' </summary>
    Private Sub L_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_Exit.Click
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Dispatches on the text of the selected tree node. The user selects the level-1 branch (角色,
    ''' 部門 or 使用者) to say what kind of object to create.
    ''' </summary>
    Private Sub B_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add.Click
        Dim Tdate_SET As New DataSet
        Dim Tdate_SET1 As New DataSet
        Dim Dstr As String
        ' While the employee panel is open, a second add is refused so the half-entered record is
        ' not overwritten.
        If Me.gpb_pm_mbr.Visible = True Then
            Exit Sub
        End If
        Try
            If TreeView_Role.SelectedNode.IsSelected = True Then
                With TreeView_Role
                    If .SelectedNode.Text = "角色" Then
                        RoleAdd()
                    ElseIf .SelectedNode.Text = "部門" Then
                        UnitAdd()
                    ElseIf .SelectedNode.Text = "使用者" Then
                        ' The new employee code is the highest existing EMPLOYEE_ID plus one,
                        ' padded to five digits. For example, a MAX of 00042 gives Int(42)+1 = 43,
                        ' which is shown as 00043.
                        Dstr = "SELECT MAX(EMPLOYEE_ID) as MAXEMPLOYEE_ID FROM EMPLOYEE_DATA "
                        Main_Form.fOraCon.SELECT_SQL_Execute(Tdate_SET, Dstr)
                        ' An empty EMPLOYEE_DATA returns one row with a NULL maximum, so the first
                        ' code becomes 00001.
                        If IsDBNull(Tdate_SET.Tables(0).Rows(0).Item("MAXEMPLOYEE_ID")) Then
                            txt_vname.Text = "00001"
                        Else
                            txt_vname.Text = Format(Int(Trim(Tdate_SET.Tables(0).Rows(0).Item("MAXEMPLOYEE_ID"))) + 1, "00000")
                            txt_vname.Text = Format(Int(Trim(txt_vname.Text)), "00000")
                        End If
                        cmb_ROLE_NAME.Text = ""
                        cmb_ROLE_ID.Items.Clear()
                        cmb_ROLE_NAME.Items.Clear()
                        Dstr = "SELECT * FROM ROLE_DEF  Order By Role_ID "
                        Main_Form.fOraCon.SELECT_SQL_Execute(Tdate_SET1, Dstr)
                        ' Both combos are filled in the same loop from the same rows, so index i
                        ' in one always matches index i in the other.
                        ' cmb_ROLE_NAME_SelectedIndexChanged relies on this to keep the role ID in
                        ' step.
                        For I = 0 To Tdate_SET1.Tables(0).Rows.Count - 1
                            cmb_ROLE_ID.Items.Add(Trim(Tdate_SET1.Tables(0).Rows(I).Item("ROLE_ID")))
                            cmb_ROLE_NAME.Items.Add(Trim(Tdate_SET1.Tables(0).Rows(I).Item("ROLE_NAME")))
                        Next
                        TXT_ADDNAME.Text = ""
                        CBK_VLEAVE.Checked = False
                        txt_email.Text = ""
                        txt_Add_EmpAddr.Text = ""
                        txt_Add_EmpTEL.Text = ""
                        txt_Add_EmpCellPhone.Text = ""
                        Me.txt_pass.Text = ""
                        ' The birthday label defaults to today in yyyy/MM/dd form, and BTN_OK
                        ' stores this label text as BRTHDAY.
                        Me.lbl_Date.Text = Format(Now.Date, "yyyy/MM/dd")
                        gpb_pm_mbr.Text = "新增"
                        gpb_pm_mbr.Visible = True
                        ' The panel is placed relative to the form's current position rather than
                        ' at fixed screen coordinates.
                        gpb_pm_mbr.Top = Me.Location.Y + 175
                        gpb_pm_mbr.Left = Me.Left + 280
                        TXT_ADDNAME.Focus()
                        ' All three buttons stay disabled until BTN_END1 closes the panel or an
                        ' edit is saved in BTN_OK.
                        B_Add.Enabled = False
                        B_Edit.Enabled = False
                        B_Del.Enabled = False
                    Else
                        ' Any other node, including the root and individual leaves, produces this
                        ' prompt and nothing else.
                        Dim Msg As New fm_Message(0, "請先選擇要新增的物件：角色 或 使用者!!!", 0)
                        Msg.ShowDialog()
                        Exit Sub
                    End If
                End With
            End If
        Catch ex As Exception
            Dim msg2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            msg2.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Only level-2 leaves can be edited. A role name opens the role editor, and an employee node
    ''' loads that employee into the shared add/edit panel with the caption 修改.
    ''' </summary>
    Private Sub B_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Edit.Click
        Dim Acc As String  ' 人員編號
        Dim Tdate_SET As New DataSet
        Dim Tdate_SET1 As New DataSet
        Dim Dstr As String
        Try
            With TreeView_Role
                If .SelectedNode IsNot Nothing Then
                    If .SelectedNode.Level = 2 Then
                        If .SelectedNode.Parent.Text = "角色" Then
                            ' Any open copy of the role editor is closed before RoleMod reattaches
                            ' it as an embedded child of Main_Form.
                            frm_PRIV_RoleData.Close()
                            RoleMod()
                        ElseIf .SelectedNode.Parent.Text = "使用者" Then
                            ' 分成兩步驟，第一、更動密碼，存在 POS_ACCOUNT 第二、更動人員名稱、職稱，存在EMPLOYEE_DATA
                            cmb_ROLE_ID.Items.Clear()
                            cmb_ROLE_NAME.Items.Clear()
                            Dstr = "SELECT * FROM ROLE_DEF   "
                            Main_Form.fOraCon.SELECT_SQL_Execute(Tdate_SET1, Dstr)
                            For I = 0 To Tdate_SET1.Tables(0).Rows.Count - 1
                                cmb_ROLE_ID.Items.Add(Trim(Tdate_SET1.Tables(0).Rows(I).Item("ROLE_ID")))
                                cmb_ROLE_NAME.Items.Add(Trim(Tdate_SET1.Tables(0).Rows(I).Item("ROLE_NAME")))
                            Next
                            ' The code is everything before the first parenthesis of the node
                            ' text. For 00007(Amy), InStr gives 6 and Mid(...,1,5) gives 00007.
                            I = InStr(Trim(TreeView_Role.SelectedNode.Text), "(")
                            Acc = Mid(Trim(TreeView_Role.SelectedNode.Text), 1, I - 1)
                            Dstr = "SELECT * FROM POS_ACCOUNT  WHERE  UCODE='" & SqlText(Acc) & "'   "
                            Main_Form.fOraCon.SELECT_SQL_Execute(Tdate_SET, Dstr)
                            ' The stored password is loaded into the box so that saving without
                            ' retyping writes the same value back to POS_ACCOUNT.
                            Me.txt_pass.Text = (Tdate_SET.Tables(0).Rows(0).Item("PASS"))
                            Dstr = "SELECT * FROM EMPLOYEE_DATA  WHERE  EMPLOYEE_ID='" & SqlText(Acc) & "'   "
                            Main_Form.fOraCon.SELECT_SQL_Execute(Tdate_SET, Dstr)
                            txt_vname.Text = Tdate_SET.Tables(0).Rows(0).Item("EMPLOYEE_ID")
                            TXT_ADDNAME.Text = Tdate_SET.Tables(0).Rows(0).Item("EMPLOYEE_NAME")
                            If IsDBNull(Tdate_SET.Tables(0).Rows(0).Item("E_MAIL")) Then
                                txt_email.Text = ""
                            Else
                                txt_email.Text = Tdate_SET.Tables(0).Rows(0).Item("E_MAIL")
                            End If
                            If IsDBNull(Tdate_SET.Tables(0).Rows(0).Item("ADDRESS")) Then
                                txt_Add_EmpAddr.Text = ""
                            Else
                                txt_Add_EmpAddr.Text = Tdate_SET.Tables(0).Rows(0).Item("ADDRESS")
                            End If
                            If IsDBNull(Tdate_SET.Tables(0).Rows(0).Item("TEL")) Then
                                txt_Add_EmpTEL.Text = ""
                            Else
                                txt_Add_EmpTEL.Text = Tdate_SET.Tables(0).Rows(0).Item("TEL")
                            End If
                            If IsDBNull(Tdate_SET.Tables(0).Rows(0).Item("CELL_PHONE")) Then
                                txt_Add_EmpCellPhone.Text = ""
                            Else
                                txt_Add_EmpCellPhone.Text = Tdate_SET.Tables(0).Rows(0).Item("CELL_PHONE")
                            End If
                            ' LEAVE_JOB 0 means still employed; any other value checks the
                            ' left-job box.
                            If Tdate_SET.Tables(0).Rows(0).Item("LEAVE_JOB") = 0 Then
                                CBK_VLEAVE.Checked = False
                            Else
                                CBK_VLEAVE.Checked = True
                            End If
                            ' IsDate is False for NULL as well as for non-date text, and both
                            ' cases blank the birthday label.
                            If Not IsDate(Tdate_SET.Tables(0).Rows(0).Item("BRTHDAY")) Then
                                lbl_Date.Text = ""
                            Else
                                lbl_Date.Text = Tdate_SET.Tables(0).Rows(0).Item("BRTHDAY")
                            End If
                            ' The combos are set by text rather than by index. The ID combo gets
                            ' its value directly instead of through the SelectedIndexChanged sync.
                            cmb_ROLE_NAME.Text = Tdate_SET.Tables(0).Rows(0).Item("EMPLOYEE_TITLE")
                            cmb_ROLE_ID.Text = Tdate_SET.Tables(0).Rows(0).Item("EMPLOYEE_ROLE")
                            gpb_pm_mbr.Text = "修改"
                            gpb_pm_mbr.Visible = True
                            gpb_pm_mbr.Top = Me.Location.Y + 175
                            gpb_pm_mbr.Left = Me.Left + 280
                            B_Add.Enabled = False
                            B_Edit.Enabled = False
                            B_Del.Enabled = False
                        Else
                            Dim Msg As New fm_Message(0, "請選擇要修改的物件：角色 或 人名!!!", 0)
                            Msg.ShowDialog()
                            Exit Sub
                        End If
                    Else
                        Dim Msg As New fm_Message(0, "請選擇要修改的物件：角色 或 人名!!!", 0)
                        Msg.ShowDialog()
                        Exit Sub
                    End If
                End If
            End With
            ' The tree is rebuilt and the grid cleared even after the edit panel opens. As a
            ' result, the selection is gone by the time BTN_OK saves and reloads details from
            ' txt_vname.
            LeftTreeViewFormat()
            Me.GB1.Text = "使用者:"
            Me.GB2.Text = "角色:"
            GridClear()
        Catch ex As Exception
            Dim msg2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            msg2.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the selected role or employee leaf, then refreshes the views only if a delete was
    ''' actually attempted.
    ''' </summary>
    Private Sub B_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Del.Click
        ' Cleared first so a leftover True from an earlier delete cannot trigger a refresh when
        ' nothing was deleted this time.
        Dchange = False
        Try
            With TreeView_Role
                If .SelectedNode IsNot Nothing Then
                    If .SelectedNode.Level = 2 Then
                        If .SelectedNode.Parent.Text = "角色" Then
                            RoleDel()
                        ElseIf .SelectedNode.Parent.Text = "使用者" Then
                            UserDel()
                        End If
                    Else
                        Dim Msg As New fm_Message(0, "請選擇要刪除的物件：角色 或 人名!!!", 0)
                        Msg.ShowDialog()
                    End If
                End If
            End With
            ' The refresh runs after the helper has finished, including after a rolled-back
            ' failure, because Dchange was already set before the transaction began.
            If Dchange = True Then
                LeftTreeViewFormat()
                Me.GB1.Text = "使用者:"
                Me.GB2.Text = "角色:"
                GridClear()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the right-hand side for the newly selected node. The right tree and the grid are
    ''' always cleared first, so an unmatched node leaves them empty.
    ''' </summary>
    Private Sub TreeView_Role_AfterSELECT(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView_Role.AfterSelect
        Dim TTemp As New DataSet
        Me.GB1.Text = "角色：　　　　　"      ' 基於時間問題，直接用VB 字串處理法
        Me.GB2.Text = "使用者：　　　　　"
        TreeView_Role_PRIV.Nodes.Clear()
        GridClear()
        Try
            ' And binds tighter than Or, so the second branch is (parent is 使用者 And level 2) Or
            ' any level-3 node. Selecting the root has no Parent, so the resulting exception ends
            ' in the empty Catch with the panels already cleared.
            If sender.SELECTedNode.Parent.Text = "角色" And e.Node.Level = 2 Then   ' 角色
                RightTreeViewFormat(sender.SELECTedNode.Text)
                GridFormat(sender.SELECTedNode.Text)
                Me.GB2.Visible = True
                Me.gpb_Info.Visible = False

            ElseIf sender.SELECTedNode.Parent.Text = "使用者" And e.Node.Level = 2 Or e.Node.Level = 3 Then    ' 人員
                GridFormat2(sender.SELECTedNode.Text)
                gpb_Info.Visible = True
                GB2.Visible = False
            End If
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Rebuilds the left tree from scratch. Level 0 is the title node, level 1 holds 角色 and 使用者,
    ''' and level 2 holds role names and employee nodes. The right tree is emptied too, since
    ''' whatever it showed no longer matches a selection.
    ''' </summary>
    Private Sub LeftTreeViewFormat()
        Dim i As Integer
        Dim j As Integer
        Dim TTemp1 As New DataSet
        Dim TTemp2 As New DataSet
        Dim TTemp3 As New DataSet
        Dim TTemp4 As New DataSet
        Dim Rootnode(0) As TreeNode
        Dim Rolenode(0) As TreeNode
        Dim Unitnode(0) As TreeNode
        Dim Namesmode(0) As TreeNode
        Dim EmpRoot(0) As TreeNode
        Dim Dstr As String

        Dstr = "SELECT * FROM ROLE_DEF   order by ROLE_ID "
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp1, Dstr)

        ' KIND 'U' rows are the unit entries that UnitAdd inserts; employees are stored with KIND
        ' 'E'.
        Dstr = "SELECT * FROM " & T_ACCOUNT & " WHERE KIND = 'U' order by UCODE"
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp2, Dstr)
        ' The join and filter name POS_ACCOUNT directly, so this query works only while T_ACCOUNT
        ' refers to that same table.
        Dstr = "SELECT * FROM " & T_ACCOUNT & ",EMPLOYEE_DATA WHERE  EMPLOYEE_DATA.EMPLOYEE_ID=POS_ACCOUNT.UCODE and  POS_ACCOUNT.KIND = 'E' order by POS_ACCOUNT.UCODE"


        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp4, Dstr)

        With TreeView_Role
            .Nodes.Clear()

            Dim tssItem As System.Windows.Forms.TreeNode
            tssItem = New System.Windows.Forms.TreeNode

            tssItem.Text = "餐飲POS權限管理"
            tssItem.ImageIndex = 0

            .Nodes.Add(tssItem)

            ' Each single-element array is refilled with a new TreeNode before every AddRange.
            ' Reusing the array never adds the same node twice.
            Rolenode(0) = New TreeNode()

            Rolenode(0).Text = "角色"
            Rolenode(0).ImageIndex = 1
            tssItem.Nodes.AddRange(Rolenode)
            EmpRoot(0) = New TreeNode()
            EmpRoot(0).Text = "使用者"
            EmpRoot(0).ImageIndex = 3
            tssItem.Nodes.AddRange(EmpRoot)

            ' Role nodes become level-2 children of 角色, ordered by ROLE_ID, and show ROLE_NAME.
            ' Later code maps the name back to an ID.
            For i = 0 To TTemp1.Tables(0).Rows.Count - 1
                Rootnode(0) = New TreeNode
                Rootnode(0).Text = TTemp1.Tables(0).Rows(i).Item("ROLE_NAME")
                Rootnode(0).ImageIndex = 1
                Rolenode(0).Nodes.AddRange(Rootnode)
            Next

            ' For each unit, its member accounts are fetched with a separate query on UNIT, so the
            ' number of queries grows with the number of units.
            Unitnode(0) = New TreeNode()
            For i = 0 To TTemp2.Tables(0).Rows.Count - 1
                Namesmode(0) = New TreeNode
                Namesmode(0).Text = TTemp2.Tables(0).Rows(i).Item("UCODE")
                Namesmode(0).ImageIndex = 2
                Unitnode(0).Nodes.AddRange(Namesmode)
                Dstr = "SELECT * FROM " & T_ACCOUNT & " WHERE UNIT = '" & TTemp2.Tables(0).Rows(i).Item("UCODE") & "' order by UCODE"
                Main_Form.fOraCon.SELECT_SQL_Execute(TTemp3, Dstr)
                For j = 0 To TTemp3.Tables(0).Rows.Count - 1
                    Rootnode(0) = New TreeNode
                    Rootnode(0).Text = TTemp3.Tables(0).Rows(j).Item("UCODE") & TTemp3.Tables(0).Rows(j).Item("UNAME")
                    Rootnode(0).ImageIndex = 3
                    Namesmode(0).Nodes.AddRange(Rootnode)
                Next
            Next


            ' 編號應該與工號相同，所以直接取employee_id
            For i = 0 To TTemp4.Tables(0).Rows.Count - 1
                Rootnode(0) = New TreeNode
                ' The node text is UCODE(UNAME), with 離職 appended when LEAVE_JOB is non-zero, for
                ' example 00007(Amy) 離職. The parenthesis is what B_Edit and GridFormat2 split on.
                If TTemp4.Tables(0).Rows(i).Item("LEAVE_JOB") = 0 Then

                    Rootnode(0).Text = TTemp4.Tables(0).Rows(i).Item("UCODE") & "(" & TTemp4.Tables(0).Rows(i).Item("UNAME") & ")"
                Else
                    Rootnode(0).Text = TTemp4.Tables(0).Rows(i).Item("UCODE") & "(" & TTemp4.Tables(0).Rows(i).Item("UNAME") & ") 離職"

                End If

                Rootnode(0).ImageIndex = 3
                EmpRoot(0).Nodes.AddRange(Rootnode)
            Next

        End With

        With TreeView_Role_PRIV
            .Nodes.Clear()
        End With
        ' Only the title node is expanded, which reveals the two level-1 branches.
        TreeView_Role.Nodes(0).Expand()
        TTemp1 = Nothing
        TTemp2 = Nothing
        TTemp4 = Nothing
        TTemp3 = Nothing
    End Sub
    ''' <summary>
    ''' Shows the privileges of the role whose display name is passed in. If the name has no
    ''' ROLE_DEF row, it exits without touching the grid, which AfterSelect has already cleared.
    ''' </summary>
    Private Sub GridFormat(ByVal Role_ucode As String)
        Dim TTemp As New DataSet
        Dim TTemp1 As New DataSet
        Dim Constr As String
        Dim str As String
        Dim Dstr As String
        str = ""
        str = Role_ucode
        Dstr = "SELECT * FROM  ROLE_DEF   WHERE ROLE_NAME = '" & SqlText(Trim(Role_ucode)) & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp1, Dstr)
        If TTemp1.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If
        ' From here the parameter holds the ROLE_ID, not the name. The original name is kept in
        ' str for the caption.
        Role_ucode = Trim(TTemp1.Tables(0).Rows(0).Item("ROLE_ID"))
        Constr = "SELECT V.PCODE,G.PNAME,V.P_QUERY,V.P_INSERT,V.P_EDIT,V.P_DELETE,V.P_EXEC,V.P_PRINT,V.P_TRANS,V.P_EMAIL FROM " & _
                 T_PRIV & " V," & T_PROG & " G WHERE G.PCODE = V.PCODE and " & _
                 "V.ROLE_ID = '" & SqlText(Trim(Role_ucode)) & "' order by V.PCODE"



        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp, Constr)

        ' Each row pairs a program code and its PNAME with the role's P_* permission columns for
        ' that program.
        DGV1.DataSource = (TTemp.Tables(0))

        GB2.Text = "角色：" & str

        TTemp = Nothing

    End Sub
    ''' <summary>
    ''' Shows one employee. The right tree gets the employee's role, the grid gets that role's
    ''' privileges, and the detail panel gets the EMPLOYEE_DATA fields. It accepts either a full
    ''' node text such as 00007(Amy) or a bare code.
    ''' </summary>
    Private Sub GridFormat2(ByVal Role_ucode As String)
        Dim Position As Integer
        Dim str As String
        Dim TTemp As New DataSet
        Dim Constr As String
        Dim TTemp1 As New DataSet
        Dim Rootnode(0) As TreeNode
        Dim TTemp2 As New DataSet

        str = ""
        ' The text is cut only when a parenthesis follows at least one character, so a bare code
        ' like 00007 passes through unchanged.
        Position = InStr(Role_ucode, "(")
        If Position > 1 Then
            Role_ucode = Mid(Role_ucode, 1, Position - 1)
        End If
        Constr = "SELECT * FROM POS_PRIV_ROLE WHERE UCODE = '" & SqlText(Role_ucode) & "' "
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp, Constr)
        ' str is always empty here, so this block always runs. An employee with no POS_PRIV_ROLE
        ' row makes Rows(0) throw, and the exception propagates to the caller's Catch.
        If str = "" Then
            str = TTemp.Tables(0).Rows(0).Item("ROLE_ID")
            Constr = "SELECT * FROM ROLE_DEF WHERE ROLE_ID = '" & str & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(TTemp, Constr)
            If TTemp.Tables(0).Rows.Count <> 0 Then
                With TreeView_Role_PRIV
                    .Nodes.Clear()
                    Dim i As Integer
                    ' GB2 takes the name from the last matching ROLE_DEF row.
                    For i = 0 To TTemp.Tables(0).Rows.Count - 1
                        Rootnode(0) = New TreeNode
                        Rootnode(0).Text = TTemp.Tables(0).Rows(i).Item("ROLE_NAME")
                        GB2.Text = "角色：" & TTemp.Tables(0).Rows(i).Item("ROLE_NAME")
                        Rootnode(0).ImageIndex = 1
                        .Nodes.AddRange(Rootnode)

                    Next
                End With
            End If
        End If


        ' Uses the ROLE_ID found above; if ROLE_DEF had no row, the grid is still filled from the
        ' raw ID.
        Constr = "SELECT V.PCODE,G.PNAME,V.P_QUERY,V.P_INSERT,V.P_EDIT,V.P_DELETE,V.P_EXEC,V.P_PRINT,V.P_TRANS,V.P_EMAIL FROM " & _
                        T_PRIV & " V," & T_PROG & " G WHERE G.PCODE = V.PCODE and " & _
                        "V.ROLE_ID = '" & Trim(str) & "' order by V.PCODE"
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp2, Constr)

        DGV1.DataSource = (TTemp2.Tables(0))


        GB1.Text = "使用者：" & Role_ucode

        ' The employee row must exist, because Rows(0) is read without a count check.
        Constr = "SELECT * FROM EMPLOYEE_DATA WHERE EMPLOYEE_ID = '" & SqlText(Role_ucode) & "' "
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp1, Constr)

        TXT_ID.Text = TTemp1.Tables(0).Rows(0).Item("EMPLOYEE_ID")
        txt_NAME.Text = TTemp1.Tables(0).Rows(0).Item("EMPLOYEE_NAME")
        If TTemp1.Tables(0).Rows(0).Item("LEAVE_JOB") = 0 Then
            CBK_LEAVE.Checked = False
        Else
            CBK_LEAVE.Checked = True
        End If
        '生日
        If IsDBNull(TTemp1.Tables(0).Rows(0).Item("BRTHDAY")) Then
            TXT_BIRTHDAY.Text = ""
        Else
            TXT_BIRTHDAY.Text = TTemp1.Tables(0).Rows(0).Item("BRTHDAY")
        End If
        '電話
        If IsDBNull(TTemp1.Tables(0).Rows(0).Item("TEL")) Then
            TXT_TEL.Text = ""
        Else
            TXT_TEL.Text = TTemp1.Tables(0).Rows(0).Item("TEL")
        End If
        'CELL_PHONE
        If IsDBNull(TTemp1.Tables(0).Rows(0).Item("CELL_PHONE")) Then
            TXT_CELLTEL.Text = ""
        Else
            TXT_CELLTEL.Text = TTemp1.Tables(0).Rows(0).Item("CELL_PHONE")
        End If
        'E_MAIL
        If IsDBNull(TTemp1.Tables(0).Rows(0).Item("E_MAIL")) Then
            TXT_MAIL.Text = ""
        Else
            TXT_MAIL.Text = TTemp1.Tables(0).Rows(0).Item("E_MAIL")
        End If
        'ADDRESS
        If IsDBNull(TTemp1.Tables(0).Rows(0).Item("ADDRESS")) Then
            TXT_ADD.Text = ""
        Else
            TXT_ADD.Text = TTemp1.Tables(0).Rows(0).Item("ADDRESS")
        End If
        ' This replaces the code-based caption set a few lines earlier with the employee's name.
        GB1.Text = "使用者：" & TTemp1.Tables(0).Rows(0).Item("EMPLOYEE_NAME")


        TTemp = Nothing
        TTemp1 = Nothing
        TTemp2 = Nothing
    End Sub

    ''' <summary>
    ''' Empties the grid while keeping its columns. In Oracle, ROWNUM&gt;1 never matches, so the
    ''' query returns the privilege column layout with zero rows.
    ''' </summary>
    Private Sub GridClear()
        Dim TTemp As New DataSet

        Dim Constr As String


        Constr = "SELECT V.PCODE,G.PNAME,V.P_QUERY,V.P_INSERT,V.P_EDIT,V.P_DELETE,V.P_EXEC,V.P_PRINT,V.P_TRANS,V.P_EMAIL FROM " & _
                      T_PRIV & " V," & T_PROG & " G WHERE G.PCODE = V.PCODE and ROWNUM>1 order by V.PCODE"


        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp, Constr)
        DGV1.DataSource = (TTemp.Tables(0))

        TTemp = Nothing

    End Sub
    ''' <summary>
    ''' Lists the accounts assigned to a role in the right tree. The parameter arrives as a role
    ''' name and is replaced by its ROLE_ID before the membership lookup.
    ''' </summary>
    Private Sub RightTreeViewFormat(ByVal User_ucode As String)
        Dim I As Integer
        Dim TTemp As New DataSet
        Dim TTemp1 As New DataSet
        Dim Constr As String
        Dim Rootnode(0) As TreeNode

        Dim TTemp2 As New DataSet

        Constr = "SELECT * FROM  ROLE_DEF   WHERE ROLE_NAME = '" & SqlText(Trim(User_ucode)) & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp2, Constr)
        If TTemp2.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If
        User_ucode = Trim(TTemp2.Tables(0).Rows(0).Item("ROLE_ID"))

        ' An unknown name or a role with no members exits early, leaving the right tree as
        ' AfterSelect cleared it.
        Constr = "SELECT * FROM " & T_PRIV_ROLE & " WHERE ROLE_ID = '" & Trim(User_ucode) & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(TTemp, Constr)
        GB1.Text = "使用者："

        If TTemp.Tables(0).Rows.Count = 0 Then
            Exit Sub
        Else
            With TreeView_Role_PRIV
                .Nodes.Clear()

                For I = 0 To TTemp.Tables(0).Rows.Count - 1
                    Rootnode(0) = New TreeNode
                    ' Each member code is looked up separately, and codes without an account row
                    ' are skipped rather than shown.
                    Constr = "SELECT * FROM " & T_ACCOUNT & " WHERE UCODE = '" & Trim(TTemp.Tables(0).Rows(I).Item("UCODE")) & "'"
                    Main_Form.fOraCon.SELECT_SQL_Execute(TTemp1, Constr)
                    If TTemp1.Tables(0).Rows.Count = 0 Then
                    Else
                        Rootnode(0).Text = TTemp1.Tables(0).Rows(0).Item("UCODE") & "(" & TTemp1.Tables(0).Rows(0).Item("UNAME") & ")"
                        Rootnode(0).ImageIndex = 1
                        .Nodes.AddRange(Rootnode)
                    End If

                Next
            End With
        End If

    End Sub

    ''' <summary>
    ''' Starts creating a role: it asks for a name, rejects duplicates, and hands the name to
    ''' frm_PRIV_RoleData via its STR field to finish editing.
    ''' </summary>
    Private Sub RoleAdd()
        Dim TTemp As New DataSet
        Dim Insertstr As String
        Dim Dstr As String
        Insertstr = ""
        Dim Msg As fm_InputMessage
        ' The shared keyboard is closed before the input dialog so the two do not overlap.
        fm_TrueKeyboard.Close()
        Msg = New fm_InputMessage("請輸入新角色名稱", Insertstr)

        ' Insertstr is checked right after the fm_InputMessage constructor; if it is still empty,
        ' nothing happens.
        If Insertstr <> "" Then
            Dstr = "SELECT * FROM ROLE_DEF WHERE ROLE_NAME = '" & SqlText(Insertstr) & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(TTemp, Dstr)

            If TTemp.Tables(0).Rows.Count <> 0 Then
                Dim Msg1 As New fm_Message(0, "此角色名稱:" & Insertstr & "已存在!!!", 0)
                Msg1.ShowDialog()
                Exit Sub
            End If
            ' The role editor opens non-modally at an offset from this form. The tree is rebuilt
            ' immediately rather than after that editor closes.
            frm_PRIV_RoleData.STR = Insertstr
            frm_PRIV_RoleData.Show()
            frm_PRIV_RoleData.Top = Me.Location.Y + 92
            frm_PRIV_RoleData.Left = Me.Left + 107
            LeftTreeViewFormat()

            TTemp = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Creates a unit as an account row with KIND 'U', after checking that no account already uses
    ''' the typed name as its UCODE.
    ''' </summary>
    Private Sub UnitAdd()
        Dim TTemp As New DataSet
        Dim Insertstr As String
        Dim Dstr As String
        Insertstr = ""
        Insertstr = InputBox("請輸入新部門名稱", "", "")
        If Insertstr <> "" Then
            Dstr = "SELECT * FROM " & T_ACCOUNT & " WHERE UCODE = '" & SqlText(Insertstr) & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(TTemp, Dstr)

            If TTemp.Tables(0).Rows.Count <> 0 Then
                Dim Msg1 As New fm_Message(0, "此部門名稱:" & Insertstr & "已存在!!!", 0)
                Msg1.ShowDialog()
                Exit Sub
            End If
            Try
                ' KIND 'U' is the value LeftTreeViewFormat filters on when it reads units.
                Dstr = "insert into " & T_ACCOUNT & "(UCODE,KIND) values ( '" & SqlText(Insertstr) & "', 'U' )"
                Main_Form.fOraCon.INSERT_SQL_Execute(Dstr)
                LeftTreeViewFormat()
            Catch ex As Exception
                Dim msg2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                msg2.ShowDialog()
            End Try

            TTemp = Nothing
        End If

    End Sub
    ''' <summary>
    ''' Opens the role editor for the selected role name, embedded in Main_Form and filling it.
    ''' </summary>
    Private Sub RoleMod()
        frm_PRIV_RoleData.STR = Trim(TreeView_Role.SelectedNode.Text)
        ' A WinForms form must stop being top-level before it can be given a Parent; the Parent
        ' assignment throws otherwise.
        frm_PRIV_RoleData.TopLevel = False
        frm_PRIV_RoleData.Parent = Main_Form
        frm_PRIV_RoleData.WindowState = FormWindowState.Maximized
        frm_PRIV_RoleData.Dock = DockStyle.Fill
        frm_PRIV_RoleData.Show()
        frm_PRIV_RoleData.BringToFront()

    End Sub
    ''' <summary>
    ''' Deletes a role and moves its employees to role 00001 titled 預設角色. All writes share one
    ''' transaction, so any failure restores the role, its privileges and the employee assignments.
    ''' </summary>
    Private Sub RoleDel()
        Dim msg As fm_Message
        Dim Tdate_SET As New DataSet
        Dim DeleteStr, ROLE_ID As String
        Dim Dstr As String
        ' Despite the variable name, this first holds the role's display name from the node. It is
        ' replaced with the real ROLE_ID after the lookup inside the transaction.
        ROLE_ID = Trim(TreeView_Role.SelectedNode.Text)

        ' Set before the confirmation so that B_Del_Click refreshes unless the user cancels.
        Dchange = True
        msg = New fm_Message(1, "刪除資料後將會影響所屬使用者權限,確定刪除嗎?", 1)
        Dim Ans As Boolean
        If msg.ShowDialog = Windows.Forms.DialogResult.OK Then
            Ans = True
        Else
            Ans = False
        End If

        If Ans Then

            Dim OleTran As OleDb.OleDbTransaction
            ' Every command below passes this transaction, and the transaction ends in exactly one
            ' Commit or Rollback.
            OleTran = Main_Form.fOraCon.OraCon.BeginTransaction

            Try
                ' The ID is read from the first row returned for the role name; an empty result
                ' throws and rolls everything back.
                Dstr = "select a.ROLE_ID,a.ROLE_NAME,b.* from ROLE_DEF a, POS_PRIV b WHERE a.ROLE_NAME= '" + SqlText(ROLE_ID) + "'"
                Main_Form.fOraCon.SELECT_SQL_TExecute(Tdate_SET, Dstr, OleTran)
                ROLE_ID = Tdate_SET.Tables(0).Rows(0).Item("ROLE_ID").ToString
                DeleteStr = "delete FROM POS_PRIV WHERE ROLE_ID = '" + ROLE_ID + "'"
                Main_Form.fOraCon.DELETE_SQL_TExecute(DeleteStr, OleTran)
                DeleteStr = "delete FROM ROLE_DEF WHERE ROLE_ID = '" + ROLE_ID + "'"
                Main_Form.fOraCon.DELETE_SQL_TExecute(DeleteStr, OleTran)

                ' The affected employees are read before the UPDATE below, because afterwards
                ' their EMPLOYEE_ROLE no longer matches the deleted ID.
                Dstr = "select * from EMPLOYEE_DATA where EMPLOYEE_ROLE='" + ROLE_ID + "'"
                Main_Form.fOraCon.SELECT_SQL_TExecute(Tdate_SET, Dstr, OleTran)

                ' Employee records are reassigned in one statement, and their POS_PRIV_ROLE rows
                ' are reassigned one by one in the loop that follows.
                DeleteStr = "Update EMPLOYEE_DATA Set EMPLOYEE_ROLE ='00001' ,EMPLOYEE_TITLE='預設角色' Where  EMPLOYEE_ROLE='" + ROLE_ID + "'"
                Main_Form.fOraCon.UPDATE_SQL_TExecute(DeleteStr, OleTran)

                If Tdate_SET.Tables(0).Rows.Count > 0 Then
                    For I As Integer = 0 To Tdate_SET.Tables(0).Rows.Count - 1
                        DeleteStr = "Update POS_PRIV_ROLE Set ROLE_ID='00001' where UCODE='" + _
                        Tdate_SET.Tables(0).Rows(I).Item("EMPLOYEE_ID").ToString + "'"
                        Main_Form.fOraCon.DELETE_SQL_TExecute(DeleteStr, OleTran)
                    Next
                End If

                ' The completion message appears only after Commit succeeds.
                OleTran.Commit()
                Dim Msg1 As New fm_Message(0, "刪除完成!!!", 0)
                Msg1.ShowDialog()

            Catch ex As Exception
                OleTran.Rollback()
                Dim msg2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                msg2.ShowDialog()
            End Try
        Else
            Dchange = False
        End If

    End Sub
    ''' <summary>
    ''' Deletes an employee's account, role link and employee record together inside one
    ''' transaction.
    ''' </summary>
    Private Sub UserDel()
        Dim msg As fm_Message
        Dim Tdate_SET As New DataSet

        Dim Acc As String  ' 人員編號
        Dim DeleteStr As String
        Dim Dstr As String
        ' The first five characters of the node text are taken as the code, which matches the
        ' five-digit codes B_Add generates. For example, 00007(Amy) gives 00007.
        Acc = Mid(Trim(TreeView_Role.SelectedNode.Text), 1, 5)
        Dchange = True
        msg = New fm_Message(1, "確定刪除此帳號嗎?", 1)
        Dim Ans As Boolean
        If msg.ShowDialog = Windows.Forms.DialogResult.OK Then
            Ans = True
        Else
            Ans = False
        End If
        If Ans Then
            Dim OleTran As OleDb.OleDbTransaction
            OleTran = Main_Form.fOraCon.OraCon.BeginTransaction

            Try
                Dstr = "SELECT * FROM " & T_ACCOUNT & " WHERE UCODE = '" & SqlText(Acc) & "'"
                Main_Form.fOraCon.SELECT_SQL_TExecute(Tdate_SET, Dstr, OleTran)
                ' When no account row exists, nothing is deleted, yet the transaction still
                ' commits and the completion message is shown.
                If Tdate_SET.Tables(0).Rows.Count <> 0 Then
                    DeleteStr = "delete FROM " & T_ACCOUNT & " WHERE UCODE = '" & SqlText(Acc) & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(DeleteStr, OleTran)

                    DeleteStr = "delete FROM " & T_PRIV_ROLE & " WHERE UCODE = '" & SqlText(Acc) & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(DeleteStr, OleTran)
                    DeleteStr = "delete FROM EMPLOYEE_DATA WHERE EMPLOYEE_ID = '" & SqlText(Acc) & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(DeleteStr, OleTran)
                End If
                OleTran.Commit()
                Dim Msg1 As New fm_Message(0, "刪除完成!!!", 0)
                Msg1.ShowDialog()

            Catch ex As Exception
                OleTran.Rollback()
                Dim msg2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                msg2.ShowDialog()
            End Try
        Else
            Dchange = False
        End If
    End Sub

    ''' <summary>
    ''' Closes the employee panel without saving, rebuilds the tree and re-enables the buttons that
    ''' B_Add or B_Edit disabled.
    ''' </summary>
    Private Sub BTN_END1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_END1.Click
        gpb_pm_mbr.Visible = False
        LeftTreeViewFormat()
        B_Add.Enabled = True
        B_Edit.Enabled = True
        B_Del.Enabled = True
    End Sub

    Private Sub cmb_name_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Saves the employee panel, inserting when its caption is 新增 and updating otherwise. The same
    ''' employee code is written to EMPLOYEE_DATA, POS_PRIV_ROLE and POS_ACCOUNT in one transaction.
    ''' </summary>
    Private Sub BTN_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_OK.Click
        Dim Acc As String  ' 生日
        Dim Dstr As String

        Acc = ""
        ' Checks run in order (name, password, role, phone), and the first failure shows its
        ' message and stops the save.
        If TXT_ADDNAME.Text = "" Then
            Dim Msg As New fm_Message(0, "請輸入使用者姓名!!!", 0)
            Msg.ShowDialog()
            Exit Sub
        End If
        If txt_pass.Text = "" Then
            Dim Msg As New fm_Message(0, "請輸入使用者密碼!!!", 0)
            Msg.ShowDialog()
            Exit Sub
        End If
        If Trim(cmb_ROLE_NAME.Text) = "" Then
            Dim Msg As New fm_Message(0, "請選擇角色!!!", 0)
            Msg.ShowDialog()
            Exit Sub
        End If
        ' At least one of the two phone fields must be filled; either one alone is enough.
        If Trim(txt_Add_EmpTEL.Text) = "" And Trim(txt_Add_EmpCellPhone.Text) = "" Then
            Dim Msg As New fm_Message(0, "請輸入員工手機號碼 及 電話號碼 請擇ㄧ輸入!!!", 0)
            Msg.ShowDialog()
            Exit Sub
        End If


        ' Acc holds the birthday label text, which is stored as BRTHDAY in both the insert and the
        ' update.
        Acc = lbl_Date.Text.Trim
        ' The mode comes only from the caption that B_Add or B_Edit wrote to the panel.
        If gpb_pm_mbr.Text = "新增" Then ' 新增
            Dim OleTran As OleDb.OleDbTransaction
            OleTran = Main_Form.fOraCon.OraCon.BeginTransaction
            Try
                Dstr = ""
                ' LST_UPT is stamped with the database time (SYSDATE) rather than the client
                ' clock.
                Dstr = "insert into EMPLOYEE_DATA (EMPLOYEE_ID,EMPLOYEE_NAME,EMPLOYEE_ROLE,EMPLOYEE_TITLE,LEAVE_JOB,BRTHDAY,TEL,CELL_PHONE,E_MAIL,ADDRESS,LST_UPT) "
                Dstr = Dstr & " values (  "
                Dstr = Dstr & " '" & SqlText(Trim(txt_vname.Text)) & "',   "
                Dstr = Dstr & " '" & SqlText(Trim(TXT_ADDNAME.Text)) & "', "
                Dstr = Dstr & " '" & Trim(cmb_ROLE_ID.Text) & "', "
                Dstr = Dstr & " '" & SqlText(Trim(cmb_ROLE_NAME.Text)) & "', "
                If CBK_VLEAVE.Checked = False Then
                    Dstr = Dstr & " 0, "              ' 離職與否
                Else
                    Dstr = Dstr & " 1, "
                End If
                Dstr = Dstr & " '" & SqlText(Trim(Acc)) & "', "
                Dstr = Dstr & " '" & SqlText(Trim(txt_Add_EmpTEL.Text)) & "',  "
                Dstr = Dstr & " '" & SqlText(Trim(txt_Add_EmpCellPhone.Text)) & "',  "
                Dstr = Dstr & " '" & SqlText(Trim(txt_email.Text)) & "',  "
                Dstr = Dstr & " '" & SqlText(Trim(txt_Add_EmpAddr.Text)) & "',  "
                Dstr = Dstr & " SYSDATE"
                Dstr = Dstr & " ) "

                Main_Form.fOraCon.INSERT_SQL_TExecute(Dstr, OleTran)

                Dstr = ""
                Dstr = "insert into　POS_PRIV_ROLE (ucode,ROLE_id) "
                Dstr = Dstr & " values (  "
                Dstr = Dstr & " '" & SqlText(Trim(txt_vname.Text)) & "',   "
                Dstr = Dstr & " '" & Trim(cmb_ROLE_ID.Text) & "' )"

                Main_Form.fOraCon.INSERT_SQL_TExecute(Dstr, OleTran)
                Dstr = ""
                ' The account is created with KIND 'E', which is what LeftTreeViewFormat filters
                ' on to list employees. DISABLE mirrors the left-job box: Y when checked, N
                ' otherwise.
                Dstr = "insert into　POS_ACCOUNT (ucode,uname,pass,kind,DISABLE,LAST_LOGIN_DATE) "
                Dstr = Dstr & " values (  "
                Dstr = Dstr & " '" & SqlText(Trim(txt_vname.Text)) & "',     "   ' UCODE 人員編號
                Dstr = Dstr & " '" & SqlText(Trim(TXT_ADDNAME.Text)) & "',   "   ' UNAME 名字
                Dstr = Dstr & " '" & SqlText(Trim(txt_pass.Text)) & "',      "   '密碼
                Dstr = Dstr & " 'E',       "    ' KIND 'E'
                If CBK_VLEAVE.Checked = False Then
                    Dstr = Dstr & "'N', "            ' DISABLE 'N'
                Else
                    Dstr = Dstr & "'Y', "
                End If
                Dstr = Dstr & " SYSDATE )  "    ' LAST_LOGIN_DATE 最後登入日期
                Main_Form.fOraCon.INSERT_SQL_TExecute(Dstr, OleTran)

                OleTran.Commit()
                Dim Msg1 As New fm_Message(0, "新增完成!!!", 0)
                Msg1.ShowDialog()
                ' After a successful insert, the panel stays open with the next code pre-filled,
                ' so 00043 becomes 00044 for the following entry. The buttons remain disabled
                ' until BTN_END1.
                txt_vname.Text = Val(Trim(txt_vname.Text)) + 1
                txt_vname.Text = Format(Val(Trim(txt_vname.Text)), "00000")
                TXT_ADDNAME.Text = ""
                CBK_VLEAVE.Checked = False
                txt_email.Text = ""
                txt_Add_EmpAddr.Text = ""
                lbl_Date.Text = Format(Now.Date, "yyyy/MM/dd")
                txt_Add_EmpTEL.Text = ""
                txt_Add_EmpCellPhone.Text = ""
                txt_pass.Text = ""
            Catch ex As Exception
                OleTran.Rollback()
                Dim msg As New fm_Message(0, "新增失敗!!!", 0)
                msg.ShowDialog()
                Dim msg2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                msg2.ShowDialog()
            End Try

        Else
            Dim OleTran As OleDb.OleDbTransaction
            OleTran = Main_Form.fOraCon.OraCon.BeginTransaction

            ' The update keys every table on the code in txt_vname, which B_Edit loaded and which
            ' the user may have changed.
            Try
                Dstr = ""
                Dstr = "update 　EMPLOYEE_DATA　set　"
                Dstr = Dstr & " EMPLOYEE_NAME='" & SqlText(Trim(TXT_ADDNAME.Text)) & "', "
                Dstr = Dstr & " EMPLOYEE_ROLE='" & Trim(cmb_ROLE_ID.Text) & "',  "
                Dstr = Dstr & " EMPLOYEE_TITLE='" & SqlText(Trim(cmb_ROLE_NAME.Text)) & "',"
                If CBK_VLEAVE.Checked = False Then
                    Dstr = Dstr & " LEAVE_JOB=0,   "              ' 離職與否
                Else
                    Dstr = Dstr & " LEAVE_JOB=1,   "
                End If
                Dstr = Dstr & " BRTHDAY='" & SqlText(Trim(Acc)) & "',    "
                Dstr = Dstr & " TEL= '" & SqlText(Trim(txt_Add_EmpTEL.Text)) & "',    "
                Dstr = Dstr & " CELL_PHONE='" & SqlText(Trim(txt_Add_EmpCellPhone.Text)) & "',   "
                Dstr = Dstr & " E_MAIL= '" & SqlText(Trim(txt_email.Text)) & "',   "
                Dstr = Dstr & " ADDRESS='" & SqlText(Trim(txt_Add_EmpAddr.Text)) & "',   "
                Dstr = Dstr & " LST_UPT = SYSDATE  "
                Dstr = Dstr & " where  EMPLOYEE_ID='" & SqlText(Trim(txt_vname.Text)) & "'  "

                Main_Form.fOraCon.UPDATE_SQL_TExecute(Dstr, OleTran)

                Dstr = "update  POS_PRIV_ROLE set "
                Dstr = Dstr & "ROLE_id='" & Trim(cmb_ROLE_ID.Text) & "'"
                Dstr = Dstr & " where  ucode='" & SqlText(Trim(txt_vname.Text)) & "'  "

                Main_Form.fOraCon.UPDATE_SQL_TExecute(Dstr, OleTran)

                ' LAST_LOGIN_DATE is reset to SYSDATE whenever an account is edited here.
                Dstr = "update  POS_ACCOUNT set "
                Dstr = Dstr & " UNAME='" & SqlText(Trim(TXT_ADDNAME.Text)) & "',   "
                Dstr = Dstr & " PASS='" & SqlText(Trim(txt_pass.Text)) & "',   "
                If CBK_VLEAVE.Checked = False Then
                    Dstr = Dstr & "DISABLE='N',   "            ' DISABLE 'N'
                Else
                    Dstr = Dstr & " DISABLE='Y',   "
                End If
                Dstr = Dstr & " LAST_LOGIN_DATE=SYSDATE "

                Dstr = Dstr & " where  ucode='" & SqlText(Trim(txt_vname.Text)) & "'  "

                Main_Form.fOraCon.UPDATE_SQL_TExecute(Dstr, OleTran)

                OleTran.Commit()
                Dim Msg1 As New fm_Message(0, "修改完成!!!", 0)
                Msg1.ShowDialog()
                gpb_pm_mbr.Visible = False
                LeftTreeViewFormat()
                ' The bare code has no parenthesis, so GridFormat2 uses it as-is to redisplay the
                ' saved employee.
                Call GridFormat2(Trim(txt_vname.Text))
            Catch ex As Exception
                ' After Commit the transaction no longer has a Connection. A failure in the
                ' refresh steps therefore skips Rollback, which would otherwise throw on a
                ' finished transaction.
                If OleTran.Connection IsNot Nothing Then
                    OleTran.Rollback()
                    Dim msg As New fm_Message(0, "修改失敗!!!", 0)
                    msg.ShowDialog()
                End If
                Dim msg2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                msg2.ShowDialog()

            End Try
            ' In edit mode the buttons are re-enabled whether the save succeeded or failed.
            B_Add.Enabled = True
            B_Edit.Enabled = True
            B_Del.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Keeps the ID combo on the same index as the chosen name, which works because both were
    ''' filled in the same row order.
    ''' </summary>
    Private Sub cmb_ROLE_NAME_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_ROLE_NAME.SelectedIndexChanged
        Me.cmb_ROLE_ID.SelectedIndex = Me.cmb_ROLE_NAME.SelectedIndex

    End Sub
    ''' <summary>
    ''' Shows the shared on-screen keyboard. The GotFocus handlers below tell it which text box to
    ''' type into.
    ''' </summary>
    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        Dim objForm As System.Windows.Forms.Form
        objForm = fm_TrueKeyboard
        objForm.Show()

    End Sub
    ''' <summary>
    ''' Each focused text box registers itself as the keyboard target together with an input-mode
    ''' flag.
    ''' </summary>
    Private Sub txt_vname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_vname.GotFocus

        fm_TrueKeyboard.obj = txt_vname
        fm_TrueKeyboard.NumStrFlag = "STR" ' 數字為 INT 文字為 STR
    End Sub
    Private Sub txt_pass_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_pass.GotFocus

        fm_TrueKeyboard.obj = txt_pass
        fm_TrueKeyboard.NumStrFlag = "STR" ' 數字為 INT 文字為 STR
    End Sub


    Private Sub TXT_ADDNAME_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_ADDNAME.GotFocus

        fm_TrueKeyboard.obj = TXT_ADDNAME
        fm_TrueKeyboard.NumStrFlag = "STR" ' 數字為 INT 文字為 STR

    End Sub
    Private Sub txt_email_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_email.GotFocus

        fm_TrueKeyboard.obj = txt_email
        fm_TrueKeyboard.NumStrFlag = "STR" ' 數字為 INT 文字為 STR

    End Sub
    Private Sub txt_Add_EmpAddr_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_EmpAddr.GotFocus

        fm_TrueKeyboard.obj = txt_Add_EmpAddr
        fm_TrueKeyboard.NumStrFlag = "STR" ' 數字為 INT 文字為 STR

    End Sub
    Private Sub txt_Add_EmpTEL_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_EmpTEL.GotFocus

        fm_TrueKeyboard.obj = txt_Add_EmpTEL
        fm_TrueKeyboard.NumStrFlag = "STR" ' 數字為 INT 文字為 STR

    End Sub

    ''' <summary>
    ''' The cell-phone box passes MUN as the mode, while every other box here passes STR.
    ''' </summary>
    Private Sub txt_Add_EmpCellPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_EmpCellPhone.GotFocus

        fm_TrueKeyboard.obj = txt_Add_EmpCellPhone
        fm_TrueKeyboard.NumStrFlag = "MUN" ' 數字為 INT 文字為 STR

    End Sub

    ''' <summary>
    ''' The keyboard is closed along with the form, and the form is disposed.
    ''' </summary>
    Private Sub frm_PRIV_UserSet_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        fm_TrueKeyboard.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the calendar on the current birthday when the label parses as a date, or on today
    ''' otherwise.
    ''' </summary>
    Private Sub btn_DateS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DateS.Click
        If IsDate(Me.lbl_Date.Text) Then
            Me.moc_Date.SetDate(Me.lbl_Date.Text)
        Else
            Me.moc_Date.SetDate(System.DateTime.Now)

        End If
        Me.moc_Date.Visible = True
        Me.moc_Date.Top = 200
        Me.moc_Date.Left = 300
        Me.moc_Date.BringToFront()
    End Sub

    ''' <summary>
    ''' Only a press below the pMonth_y offset takes the selected date, writes it as yyyy/MM/dd and
    ''' hides the calendar. Presses at or above that offset leave both unchanged.
    ''' </summary>
    Private Sub moc_Date_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moc_Date.MouseDown
        If e.Y > pMonth_y Then
            Me.lbl_Date.Text = Format(moc_Date.SelectionEnd, "yyyy/MM/dd")
            Me.moc_Date.Visible = False
        End If
    End Sub
End Class
