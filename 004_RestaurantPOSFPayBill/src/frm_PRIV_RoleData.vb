' Edits which programs a named role may use, and with which rights, then saves that set to the
' database. On load the form lists every program in ListBox1, moves the ones the role already has
' into ListBox2, and shows the role's stored privilege rows in DGV1. The add and remove buttons
' only move "PCODE PNAME" strings between the two lists. One of the two SetPriv buttons must then
' rebuild Q_Line from ListBox2 before the grid changes. B_OK writes whatever DGV1 currently shows
' in one transaction, replacing the role's whole privilege set and first creating the role if its
' name is new.
Imports System.Data.OleDb

Public Class frm_PRIV_RoleData
    ''' <summary>
    ''' Role name; it must be set before the form loads, because Load copies it into lbl_role and
    ''' every query finds the role by that label's trimmed text.
    ''' </summary>
    Public STR As String
    Dim column As DataColumn
    ''' <summary>
    ''' Working grid table filled by the SetPriv buttons. B_OK reads its columns by position, so
    ''' their order (PCODE, PNAME, then the eight flags) must stay as CreatTable_Q_Line builds it.
    ''' </summary>
    Dim Q_Line As New DataTable("ParentTable")
    Dim row As DataRow
    ''' <summary>
    ''' Rights of the current user as left by Get_Priv in Load; only pbExec is read in this form.
    ''' </summary>
    Private pbInsert As Boolean
    Private pbEdit As Boolean
    Private pbDelete As Boolean
    Private pbExec As Boolean
    Private pbPrint As Boolean
    Private pbTrans As Boolean
    Private pbEmail As Boolean

    Private Sub frm_PRIV_RoleData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim T_Temp As New DataSet
        Dim I As Integer
        '-------------------------------------------------------------

        lbl_role.Text = STR
        Me.ListBox1.Items.Clear()
        ' Each item is built as code, one space, then name. Return_Space relies on that first
        ' space to recover the code, so a program code containing a space would be cut short.
        Main_Form.fOraCon.SELECT_SQL_Execute(T_Temp, "SELECT * FROM " + [GLOBAL].T_PROG + " order by PCODE")
        For I = 0 To T_Temp.Tables(0).Rows.Count - 1
            Me.ListBox1.Items.Add(T_Temp.Tables(0).Rows(I).Item("PCODE") & " " & T_Temp.Tables(0).Rows(I).Item("PNAME"))
        Next
        'SET SELECTED ROLE'S FUNCTION LIST
        T_Temp.Clear()
        Q_Line.Clear()
        ' Q_Line is bound and given its columns, but GridRefresh then rebinds DGV1 to the role's
        ' stored rows, so the first view shows the database state rather than the empty Q_Line.
        Me.DGV1.DataSource = Me.Q_Line
        Me.CreatTable_Q_Line()
        Me.GridRefresh(Trim(Me.lbl_role.Text))

        'SHOW SELECTED ROLE HAS WHICH FUNCTION YET
        Me.ListBox2.Items.Clear()
        Main_Form.fOraCon.SELECT_SQL_Execute(T_Temp, "SELECT A.*,B.PNAME FROM POS_PRIV A,POS_PROG B,ROLE_DEF C WHERE A.PCODE=B.PCODE and A.ROLE_ID=c.ROLE_ID and ROLE_NAME = '" + Replace(Trim(Me.lbl_role.Text), "'", "''") + "' ORDER BY B.PCODE")
        For I = 0 To T_Temp.Tables(0).Rows.Count - 1
            Me.ListBox2.Items.Add(T_Temp.Tables(0).Rows(I).Item("PCODE") & " " & T_Temp.Tables(0).Rows(I).Item("PNAME"))
            ' Removal matches the whole item text, so a program leaves ListBox1 only if its code
            ' and name build exactly the same string as in the first query.
            Me.ListBox1.Items.Remove(T_Temp.Tables(0).Rows(I).Item("PCODE") & " " & T_Temp.Tables(0).Rows(I).Item("PNAME"))
        Next
        T_Temp = Nothing
        [GLOBAL].Get_Priv("P1-33-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        ' The three buttons that change the role are shown only when pbExec is True for program
        ' P1-33-01.
        Me.B_SetPriv.Visible = pbExec
        Me.B_SetPriv_Original.Visible = pbExec
        Me.B_OK.Visible = pbExec
    End Sub

    Private Sub B_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        Me.Close()
    End Sub

    Private Sub B_AddOne_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_AddOne.Click
        ' SelectedIndex is -1 when nothing is selected, so the click then does nothing.
        If ListBox1.SelectedIndex > -1 Then
            ListBox2.Items.Add(ListBox1.SelectedItem)
            ListBox1.Items.Remove(ListBox1.SelectedItem)
        End If
    End Sub

    Private Sub B_AddAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_AddAll.Click
        Dim I As Integer
        ' All items are copied first and the source is cleared afterwards, so the loop's indices
        ' never shift under it.
        For I = 0 To ListBox1.Items.Count - 1
            ListBox2.Items.Add(ListBox1.Items(I))
        Next
        ListBox1.Items.Clear()

    End Sub

    Private Sub B_DelOne_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_DelOne.Click
        If ListBox2.SelectedIndex > -1 Then
            ListBox1.Items.Add(ListBox2.SelectedItem)
            ListBox2.Items.Remove(ListBox2.SelectedItem)
        End If
    End Sub

    Private Sub B_DelAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_DelAll.Click
        Dim I As Integer
        For I = 0 To ListBox2.Items.Count - 1
            ListBox1.Items.Add(ListBox2.Items(I))
        Next
        ListBox2.Items.Clear()
    End Sub

    Private Sub B_SetPriv_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_SetPriv.Click
        Dim I As Integer
        ' An empty ListBox2 is refused with a message and the grid is left unchanged.
        If Me.ListBox2.Items.Count <= 0 Then
            Dim frm As New fm_Message(0, "請指定至少一項系統功能後，再執行指定權限!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        ' The table is rebuilt from ListBox2 alone, and every row gets the same eight flags from
        ' CB1 to CB8. For example, with only CB1 and CB5 checked, each row has P_QUERY and P_EXEC
        ' set to Y and the other six set to N.
        Q_Line.Clear()
        For I = 0 To ListBox2.Items.Count - 1
            Me.row = Q_Line.NewRow()
            Me.row("PCODE") = Me.Return_Space(Me.ListBox2.Items(I))
            ' PNAME is looked up again from the program table by code rather than taken from the
            ' list text.
            Me.row("PNAME") = Get_Dsc("PNAME", T_PROG, "PCODE", Me.Return_Space(Me.ListBox2.Items(I)))
            If Me.CB1.Checked Then
                Me.row("P_QUERY") = "Y"
            Else
                Me.row("P_QUERY") = "N"
            End If
            If Me.CB2.Checked Then
                Me.row("P_INSERT") = "Y"
            Else
                Me.row("P_INSERT") = "N"
            End If
            If Me.CB3.Checked Then
                Me.row("P_EDIT") = "Y"
            Else
                Me.row("P_EDIT") = "N"
            End If
            If Me.CB4.Checked Then
                Me.row("P_DELETE") = "Y"
            Else
                Me.row("P_DELETE") = "N"
            End If
            If Me.CB5.Checked Then
                Me.row("P_EXEC") = "Y"
            Else
                Me.row("P_EXEC") = "N"
            End If
            If Me.CB6.Checked Then
                Me.row("P_PRINT") = "Y"
            Else
                Me.row("P_PRINT") = "N"
            End If
            If Me.CB7.Checked Then
                Me.row("P_TRANS") = "Y"
            Else
                Me.row("P_TRANS") = "N"
            End If
            If Me.CB8.Checked Then
                Me.row("P_EMAIL") = "Y"
            Else
                Me.row("P_EMAIL") = "N"
            End If
            Q_Line.Rows.Add(row)
        Next
        ' DGV1 is rebound because GridRefresh may have left it showing a different table.
        Me.DGV1.DataSource = Me.Q_Line
    End Sub

    Private Sub B_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_OK.Click
        Dim I, j, tmp_num As Integer
        Dim sql, role_id As String
        Dim RoleName_Ds, Role_Ds As New DataSet
        role_id = ""

        Dim sql_T As String
        Dim sOraTran As OleDbTransaction

        ' The transaction starts outside Try, so a failure here is not caught or rolled back by
        ' the handler below. Every query after this point runs on sOraTran.
        sOraTran = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            ' The role is looked up by name inside the transaction, so the existence check and the
            ' inserts that follow share one unit of work.
            sql_T = "Select * From ROLE_DEF Where Role_Name = '" + Replace(Trim(Me.lbl_role.Text), "'", "''") + "'"
            Main_Form.fOraCon.SELECT_SQL_TExecute(RoleName_Ds, sql_T, sOraTran)
            If RoleName_Ds.Tables(0).Rows.Count = 0 Then
                '如果系統不存在該角色
                sql_T = "Select * From ROLE_DEF Order By ROLE_ID "
                Main_Form.fOraCon.SELECT_SQL_TExecute(Role_Ds, sql_T, sOraTran)
                '取最小的ROLE_ID
                tmp_num = 1
                ' Finds the lowest unused ID by walking the IDs in order while they match 1, 2, 3
                ' and so on. For IDs 00001, 00002 and 00004, tmp_num passes 1 and 2, stops at 4
                ' because 4 is not 3, and the new role gets 00003. A non-numeric ID makes Int
                ' throw, which reaches the Catch and rolls back.
                For I = 0 To Role_Ds.Tables(0).Rows.Count - 1
                    role_id = Role_Ds.Tables(0).Rows(I).Item("ROLE_ID").ToString
                    If tmp_num = Int(role_id) Then
                        tmp_num = tmp_num + 1
                    Else
                        Exit For
                    End If
                Next I
                ' The ID is padded to five digits (3 becomes 00003) to match the form that the
                ' existing-role branch also uses.
                role_id = Format(tmp_num, "00000")  '將ROLE_ID更新

                sql_T = "insert into ROLE_DEF (ROLE_ID,ROLE_NAME) " + "values ( '" + role_id + "', '" + Replace(Trim(Me.lbl_role.Text), "'", "''") + "' )"
                Main_Form.fOraCon.INSERT_SQL_TExecute(sql_T, sOraTran)
                ' Grid columns are read by index: 0 is PCODE, 1 is PNAME and is skipped, and 2 to
                ' 9 are the eight flags. This works whether DGV1 shows Q_Line or GridRefresh's
                ' table, because both have that column order.
                For I = 0 To DGV1.Rows.Count - 1
                    sql_T = "insert into " & [GLOBAL].T_PRIV & "(PCODE,ROLE_ID,P_QUERY,P_INSERT,P_EDIT,P_DELETE,P_EXEC,P_PRINT,P_TRANS,P_EMAIL) " & _
                            "values ( " & "'" & Sql_Text(Me.DGV1.Item(0, I).Value) & "', " & "'" & Sql_Text(role_id) & "', " & "'" & Sql_Text(Me.DGV1.Item(2, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(3, I).Value) & "', " & _
                                    "'" & Sql_Text(Me.DGV1.Item(4, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(5, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(6, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(7, I).Value) & "', " & _
                                    "'" & Sql_Text(Me.DGV1.Item(8, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(9, I).Value) & "' )"
                    Main_Form.fOraCon.INSERT_SQL_TExecute(sql_T, sOraTran)
                Next I
            Else
                '如果存在該角色
                role_id = Trim(RoleName_Ds.Tables(0).Rows(0).Item("ROLE_ID").ToString())
                ' The stored ID is normalised to five digits, so 7 and 00007 both become 00007
                ' before the delete and the inserts.
                role_id = Format(Int(role_id), "00000")

                ' All of the role's privilege rows are deleted and then re-inserted from the grid,
                ' so any program missing from DGV1 loses its rights when the transaction commits.
                sql_T = "delete FROM " + [GLOBAL].T_PRIV + " WHERE ROLE_ID = '" + role_id + "'"
                Main_Form.fOraCon.DELETE_SQL_TExecute(sql_T, sOraTran)

                'insert POS Priv
                For I = 0 To DGV1.Rows.Count - 1
                    sql_T = "insert into " & [GLOBAL].T_PRIV & "(PCODE,ROLE_ID,P_QUERY,P_INSERT,P_EDIT,P_DELETE,P_EXEC,P_PRINT,P_TRANS,P_EMAIL) " & _
                            "values ( " & "'" & Sql_Text(Me.DGV1.Item(0, I).Value) & "', " & "'" & Sql_Text(role_id) & "', " & "'" & Sql_Text(Me.DGV1.Item(2, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(3, I).Value) & "', " & _
                                    "'" & Sql_Text(Me.DGV1.Item(4, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(5, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(6, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(7, I).Value) & "', " & _
                                    "'" & Sql_Text(Me.DGV1.Item(8, I).Value) & "', " & "'" & Sql_Text(Me.DGV1.Item(9, I).Value) & "' )"
                    Main_Form.fOraCon.INSERT_SQL_TExecute(sql_T, sOraTran)
                Next I

            End If

            ' The commit comes before the reload and close. On any exception above, the Catch
            ' rolls back both the delete and the inserts, and the form stays open.
            sOraTran.Commit()

            ' The logged-in user's code is found from username in the account table, and their
            ' privileges are re-read so the running session sees the new settings.
            Main_Form.Priv_Reload(CStr(Get_Dsc("UCODE", T_ACCOUNT, "UNAME", username)))
            My.Forms.fm_SuperKeyBoard.Fun_PopupMessage("設定完畢")
            RoleName_Ds = Nothing
            Me.Close()
        Catch ex As Exception

            sOraTran.Rollback()        ' 如錯誤則取消存檔內容
            Dim frm As New fm_Message(2, "請連絡系統人員" + ex.Message, 0)
            frm.ShowDialog()
        End Try

    End Sub


    ''' <summary>
    ''' Builds the grid like B_SetPriv, except that a program already stored for this role keeps its
    ''' saved flags, and only newly added programs take the flags from the check boxes.
    ''' </summary>
    Private Sub B_SetPriv_Original_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_SetPriv_Original.Click
        Dim I As Integer
        Dim sql As String
        sql = ""
        Dim RoleName_Ds As New DataSet
        '<-----------------------------------------------------------
        If Me.ListBox2.Items.Count <= 0 Then
            My.Forms.fm_SuperKeyBoard.Fun_PopupMessage("請指定至少一項系統功能後，再執行指定權限")
            Exit Sub
        End If
        Q_Line.Clear()
        For I = 0 To ListBox2.Items.Count - 1
            Me.row = Q_Line.NewRow()
            Me.row("PCODE") = Me.Return_Space(Me.ListBox2.Items(I))
            Me.row("PNAME") = Get_Dsc("PNAME", T_PROG, "PCODE", Me.Return_Space(Me.ListBox2.Items(I)))
            ' Looks up this role's stored privilege row for the current program code. PCODE and
            ' role name are quote-escaped before being placed in the SQL.
            sql = "select a.ROLE_ID,a.ROLE_NAME,b.* from ROLE_DEF a, " & T_PRIV & " b WHERE a.ROLE_ID=b.ROLE_ID and  b.PCODE = '" + Replace(Trim(Me.Return_Space(Me.ListBox2.Items(I))), "'", "''") + "' and a.ROLE_NAME = '" + Replace(Trim(Me.lbl_role.Text), "'", "''") + "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(RoleName_Ds, sql)
            ' No stored row means the program was just added to the role, so the check boxes
            ' decide its flags.
            If RoleName_Ds.Tables(0).Rows.Count = 0 Then
                If Me.CB1.Checked Then
                    Me.row("P_QUERY") = "Y"
                Else
                    Me.row("P_QUERY") = "N"
                End If
                If Me.CB2.Checked Then
                    Me.row("P_INSERT") = "Y"
                Else
                    Me.row("P_INSERT") = "N"
                End If
                If Me.CB3.Checked Then
                    Me.row("P_EDIT") = "Y"
                Else
                    Me.row("P_EDIT") = "N"
                End If
                If Me.CB4.Checked Then
                    Me.row("P_DELETE") = "Y"
                Else
                    Me.row("P_DELETE") = "N"
                End If
                If Me.CB5.Checked Then
                    Me.row("P_EXEC") = "Y"
                Else
                    Me.row("P_EXEC") = "N"
                End If
                If Me.CB6.Checked Then
                    Me.row("P_PRINT") = "Y"
                Else
                    Me.row("P_PRINT") = "N"
                End If
                If Me.CB7.Checked Then
                    Me.row("P_TRANS") = "Y"
                Else
                    Me.row("P_TRANS") = "N"
                End If
                If Me.CB8.Checked Then
                    Me.row("P_EMAIL") = "Y"
                Else
                    Me.row("P_EMAIL") = "N"
                End If
            Else
                ' Only the first returned row is used. Its flag values are copied as text,
                ' whatever they contain.
                Me.row("P_QUERY") = RoleName_Ds.Tables(0).Rows(0).Item("P_QUERY").ToString
                Me.row("P_INSERT") = RoleName_Ds.Tables(0).Rows(0).Item("P_INSERT").ToString
                Me.row("P_EDIT") = RoleName_Ds.Tables(0).Rows(0).Item("P_EDIT").ToString
                Me.row("P_DELETE") = RoleName_Ds.Tables(0).Rows(0).Item("P_DELETE").ToString
                Me.row("P_EXEC") = RoleName_Ds.Tables(0).Rows(0).Item("P_EXEC").ToString
                Me.row("P_PRINT") = RoleName_Ds.Tables(0).Rows(0).Item("P_PRINT").ToString
                Me.row("P_TRANS") = RoleName_Ds.Tables(0).Rows(0).Item("P_TRANS").ToString
                Me.row("P_EMAIL") = RoleName_Ds.Tables(0).Rows(0).Item("P_EMAIL").ToString
            End If
            Q_Line.Rows.Add(row)
        Next
        Me.DGV1.DataSource = Me.Q_Line
    End Sub

    Private Sub CreatTable_Q_Line()
        ' Returns early when the columns already exist, so repeated calls never add duplicate
        ' columns to the shared Q_Line.
        If Q_Line.Columns.Count > 0 Then Exit Sub


        ' Create Column 1: PCODE.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PCODE"
        column.AutoIncrement = False
        column.Caption = "PCODE"
        ' ReadOnly still lets a new row's values be set before Rows.Add, but afterwards PCODE and
        ' PNAME cannot be edited in the grid.
        column.ReadOnly = True
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 2: PNAME.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PNAME"
        column.AutoIncrement = False
        column.Caption = "PNAME"
        column.ReadOnly = True
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 3: P_QUERY.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_QUERY"
        column.AutoIncrement = False
        column.Caption = "P_QUERY"
        ' The eight flag columns are editable, so Y/N values can be changed in the grid before
        ' B_OK saves them.
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 4: P_INSERT.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_INSERT"
        column.AutoIncrement = False
        column.Caption = "P_INSERT"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 5: P_EDIT.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_EDIT"
        column.AutoIncrement = False
        column.Caption = "P_EDIT"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 6: P_DELETE.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_DELETE"
        column.AutoIncrement = False
        column.Caption = "P_DELETE"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 7: P_EXEC.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_EXEC"
        column.AutoIncrement = False
        column.Caption = "P_EXEC"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 8: P_PRINT.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_PRINT"
        column.AutoIncrement = False
        column.Caption = "P_PRINT"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 9: P_TRANS.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_TRANS"
        column.AutoIncrement = False
        column.Caption = "P_TRANS"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)

        ' Create Column 10: P_EMAIL.
        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "P_EMAIL"
        column.AutoIncrement = False
        column.Caption = "P_EMAIL"
        column.ReadOnly = False
        column.Unique = False
        ' Add the column to the table.
        Q_Line.Columns.Add(column)


        ' The table is rebound after its columns change so the grid shows the new column set.
        Me.DGV1.DataSource = Me.Q_Line
    End Sub

    ''' <summary>
    ''' The parameter receives a role name, not a user code. It is replaced by the role's ROLE_ID
    ''' when the name is found in ROLE_DEF.
    ''' </summary>
    Private Sub GridRefresh(ByVal UCODE As String)
        Dim _tempData As New DataSet
        Dim RoleName_Ds As New DataSet
        Dim index, sql, P_QUERY, P_INSERT, P_EDIT, P_DELETE, P_EXEC, P_PRINT, P_TRANS, P_EMAIL As String
        sql = "SELECT * FROM ROLE_DEF WHERE  ROLE_NAME='" + Replace(Trim(UCODE), "'", "''") + "' "
        Main_Form.fOraCon.SELECT_SQL_Execute(RoleName_Ds, sql)
        ' If the name is not found, the name itself is used as the ROLE_ID in the next query.
        If RoleName_Ds.Tables(0).Rows.Count <> 0 Then
            UCODE = RoleName_Ds.Tables(0).Rows(0).Item("ROLE_ID")
        End If


        ' The column list matches Q_Line's order, so B_OK can read this table by the same indexes.
        sql = "SELECT V.PCODE,G.PNAME,V.P_QUERY,V.P_INSERT,V.P_EDIT,V.P_DELETE,V.P_EXEC,V.P_PRINT,V.P_TRANS,V.P_EMAIL FROM " + [GLOBAL].T_PRIV + " V," + [GLOBAL].T_PROG + " G WHERE G.PCODE = V.PCODE and V.ROLE_ID = '" + Replace(Trim(UCODE), "'", "''") + "' order by V.PCODE"
        Main_Form.fOraCon.SELECT_SQL_Execute(_tempData, sql)
        ' DGV1 is bound to this query result rather than to Q_Line, so B_OK can save the loaded
        ' rows unchanged when no SetPriv button was pressed.
        Me.DGV1.DataSource = _tempData.Tables(0)
        _tempData = Nothing
    End Sub

    '-------------------------------------------------------------------------------------------------------------
    ' 以下為庫函數
    '-------------------------------------------------------------------------------------------------------------

    Function Return_Space(ByVal in_str As String) As String
        ' Returns the text before the first space. For "P1-33-01 Name" the result is "P1-33-01".
        Dim I, Str_L As Integer
        Dim tmp_str As String
        '-------------------------------------------------------------
        tmp_str = ""
        For I = 1 To Len(in_str)
            If Mid(in_str, I, 1) = " " Then
                Return Mid(in_str, 1, I - 1)
            End If
        Next
        ' Text with no space, including an empty string, gives an empty result rather than the
        ' whole input.
        Return tmp_str
    End Function

    Private Function Sql_Text(ByVal value As Object) As String
        ' Convert.ToString turns Nothing or DBNull into an empty string, and doubling each single
        ' quote keeps the value inside a SQL string literal.
        Return Replace(Convert.ToString(value), "'", "''")
    End Function


End Class
