''' <summary>
''' Maintains the shift rows of the SHIFT_DEF table from one form: a grid lists the shifts, and an
''' add panel or an edit panel is shown over it, one at a time. Load fills the time drop-downs,
''' loads the grid and sets button visibility from permission flags. Each add, edit or delete runs
''' one statement in a transaction on the main form's connection, commits or rolls back, and then
''' calls gdv_ShiftDef_Refresh. That refresh and both cancel handlers restore the same list state:
''' panels hidden, and the grid and list buttons enabled. Opening a panel disables the grid and the
''' add, edit and delete buttons, so only one operation is open at once.
''' </summary>
Public Class fm_09_001_ShiftDef

    ''' <summary>
    ''' Filled by Get_Priv during Load; only pbInsert, pbEdit, pbDelete and pbExec are read in this
    ''' form.
    ''' </summary>
    Dim pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

    Private Sub fm_09_001_ShiftDef_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        ' ※【決定輸入面板左上角位置】
        gpb_AddShift.Top = grd_ShiftDef.Location.Y + 230
        gpb_AddShift.Left = grd_ShiftDef.Left + 150
        gpb_EditShift.Top = grd_ShiftDef.Location.Y + 230
        gpb_EditShift.Left = grd_ShiftDef.Left + 150

        cmb_Add_ST_Hour.Items.Clear()
        cmb_Edit_ST_Hour.Items.Clear()
        ' Hours are formatted with two digits, so 7 becomes "07". This lets hour and minute be
        ' joined as "07:30" on save and split again by position when editing.
        For i = 0 To 23
            cmb_Add_ST_Hour.Items.Add(Format(i, "00"))
            cmb_Add_ET_Hour.Items.Add(Format(i, "00"))
            cmb_Edit_ST_Hour.Items.Add(Format(i, "00"))
            cmb_Edit_ET_Hour.Items.Add(Format(i, "00"))
        Next i

        cmb_Add_ST_Min.Items.Clear()
        cmb_Edit_ST_Min.Items.Clear()
        ' Minutes 0 to 59 get the same two-digit format as the hours.
        For i = 0 To 59
            cmb_Add_ST_Min.Items.Add(Format(i, "00"))
            cmb_Add_ET_Min.Items.Add(Format(i, "00"))
            cmb_Edit_ST_Min.Items.Add(Format(i, "00"))
            cmb_Edit_ET_Min.Items.Add(Format(i, "00"))
        Next i

        grd_ShiftDef.Dock = DockStyle.Fill
        ' ※【顯示／更新DataGrid】
        gdv_ShiftDef_Refresh()

        ' Centres the form on the main window size held in GlobalVB; for example, a main width of
        ' 1024 and a form width of 600 give Left = 212.
        Me.Left = (GlobalVB.main_width - Me.Width) / 2
        Me.Top = (GlobalVB.main_hight - Me.Height) / 2
        Me.BackColor = GlobalVB.ALL_BALCK_COLOCK '界面色系
        gpb_EditShift.BackColor = GlobalVB.ALL_gpb_COLOCK '繼承界面色系
        gpb_AddShift.BackColor = GlobalVB.ALL_gpb_COLOCK '繼承界面色系

        ' The "P1-02-01" key selects this function's rights. pbExec alone controls both OK
        ' buttons, so a user with insert or edit rights but without pbExec can open a panel but
        ' has no button to save it.
        [GLOBAL].Get_Priv("P1-02-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Edit_OK.Visible = pbExec
        btn_Add_OK.Visible = pbExec

        btn_AddShift.Visible = pbInsert
        btn_EditShift.Visible = pbEdit
        btn_DelShift.Visible = pbDelete
    End Sub

    ''' <summary>
    ''' Re-queries the whole table and returns the form to list state; every add, edit and delete
    ''' calls this afterwards, whether it succeeded or failed.
    ''' </summary>
    Private Sub gdv_ShiftDef_Refresh()
        ' ★【顯示／更新DataGrid】
        Dim ShiftDef_Ds As New DataSet
        Dim StrSQL As String

        ' Rows come back ordered by SHIFT_NO, so the grid follows shift number order.
        StrSQL = "Select * From SHIFT_DEF Order By SHIFT_NO"
        Main_Form.fOraCon.SELECT_SQL_Execute(ShiftDef_Ds, StrSQL)
        ' The grid binds to the first table of the result; clearing the DataSet variable
        ' afterwards does not unbind that table.
        grd_ShiftDef.DataSource = ShiftDef_Ds.Tables(0)
        ShiftDef_Ds = Nothing

        gpb_AddShift.Visible = False
        gpb_EditShift.Visible = False
        grd_ShiftDef.Visible = True
        grd_ShiftDef.Dock = DockStyle.Fill
        grd_ShiftDef.Enabled = True
        btn_AddShift.Enabled = True
        btn_EditShift.Enabled = True
        btn_DelShift.Enabled = True
        btn_End.Enabled = True
    End Sub

    ''' <summary>
    ''' Cancels editing with the same state reset as the refresh, but without re-querying, so the
    ''' grid keeps its current rows and selection.
    ''' </summary>
    Private Sub btn_Edit_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit_End.Click
        gpb_AddShift.Visible = False
        gpb_EditShift.Visible = False
        grd_ShiftDef.Visible = True
        grd_ShiftDef.Dock = DockStyle.Fill
        grd_ShiftDef.Enabled = True
        btn_AddShift.Enabled = True
        btn_EditShift.Enabled = True
        btn_DelShift.Enabled = True
        btn_End.Enabled = True
    End Sub

    Private Sub btn_Add_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_OK.Click
        Dim rs As New DataSet
        Dim StrSQL As String
        Dim MyTrans As OleDb.OleDbTransaction

        ' The shift number must be non-blank and numeric because it is written into the INSERT
        ' without quotes, as a number.
        If Trim(txt_Add_ShiftNo.Text) = "" Or Not IsNumeric(Trim(txt_Add_ShiftNo.Text)) Then
            Dim frm As New fm_Message(0, "請輸入班別，需為數字!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Add_ShiftName.Text) = "" Then
            Dim frm As New fm_Message(0, "請輸入班別名稱!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        If Trim(cmb_Add_ST_Hour.Text) = "" Or Trim(cmb_Add_ST_Min.Text) = "" Then
            Dim frm As New fm_Message(0, "請輸入班別起始時間!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        If Trim(cmb_Add_ET_Hour.Text) = "" Or Trim(cmb_Add_ET_Min.Text) = "" Then
            Dim frm As New fm_Message(0, "請輸入班別結束時間!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        ' Blocks a duplicate number: if a row with this SHIFT_NO already exists, the query returns
        ' one row and the insert is skipped.
        StrSQL = "Select * From SHIFT_DEF Where Shift_NO = '" & Trim(txt_Add_ShiftNo.Text) & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(rs, StrSQL)
        If rs.Tables(0).Rows.Count = 1 Then
            Dim frm As New fm_Message(0, "該班別:" & Trim(txt_Add_ShiftNo.Text) & " 已存在，請輸入其他班別!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If

        ' The insert runs inside this transaction. It is committed after the single statement, and
        ' any exception rolls it back, so a failed insert leaves the table unchanged.
        MyTrans = Main_Form.fOraCon.OraCon.BeginTransaction()

        Try
            StrSQL = "Insert Into SHIFT_DEF (SHIFT_NO,SHIFT_NAME,START_TIME,END_TIME,LST_UPT) Values ("
            ' Example: number 3, name Night, 22:00 to 06:00 builds Values
            ' (3,'Night','22:00','06:00',SYSDATE ).
            StrSQL = StrSQL & Trim(txt_Add_ShiftNo.Text) & ",'"
            ' Single quotes in the name are doubled so the name stays inside its SQL string
            ' literal.
            StrSQL = StrSQL & Replace(Trim(txt_Add_ShiftName.Text), "'", "''") & "','"
            StrSQL = StrSQL & Trim(cmb_Add_ST_Hour.Text) & ":" & Trim(cmb_Add_ST_Min.Text) & "','"
            StrSQL = StrSQL & Trim(cmb_Add_ET_Hour.Text) & ":" & Trim(cmb_Add_ET_Min.Text) & "',"
            StrSQL = StrSQL & "SYSDATE )"

            Main_Form.fOraCon.SELECT_SQL_TExecute(rs, StrSQL, MyTrans)
            MyTrans.Commit()

            Dim frm1 As New fm_Message(0, "該班別:" & Trim(txt_Add_ShiftNo.Text) & " 已新增完畢!!!", 0)
            frm1.ShowDialog()

        Catch ex As Exception
            MyTrans.Rollback()

            Dim frm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            frm.ShowDialog()
        End Try

        ' Runs after both commit and rollback, so the panel closes and the grid reloads even when
        ' the insert failed.
        rs.Clear()
        ' ※【顯示／更新DataGrid】
        gdv_ShiftDef_Refresh()
    End Sub

    ''' <summary>
    ''' The shift number is not validated here because it comes from the selected grid row, and the
    ''' UPDATE uses it only to find the row, never to change it.
    ''' </summary>
    Private Sub btn_Edit_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit_OK.Click
        Dim rs As New DataSet
        Dim StrSQL As String
        Dim PopMsgForm As fm_Message
        Dim YesNo As Boolean

        If Trim(txt_Edit_ShiftName.Text) = "" Then
            Dim frm As New fm_Message(0, "請輸入班別名稱!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        If Trim(cmb_Edit_ST_Hour.Text) = "" Or Trim(cmb_Edit_ST_Min.Text) = "" Then
            Dim frm As New fm_Message(0, "請輸入班別起始時間!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        If Trim(cmb_Edit_ET_Hour.Text) = "" Or Trim(cmb_Edit_ET_Min.Text) = "" Then
            Dim frm As New fm_Message(0, "請輸入班別結束時間!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If

        '*** 確認修改 ***
        PopMsgForm = New fm_Message(1, "確定要修改班別： " & _
                                    Trim(txt_Edit_ShiftNo.Text) & " 的設定資料？", 1)
        ' Only an OK result from the confirmation dialog continues; any other result writes
        ' nothing and leaves the edit panel open.
        If PopMsgForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            YesNo = True
        Else
            YesNo = False
        End If
        '*** End ***
        If YesNo = True Then
            Dim MyTrans As OleDb.OleDbTransaction
            MyTrans = Main_Form.fOraCon.OraCon.BeginTransaction()

            Try
                StrSQL = "Update SHIFT_DEF Set SHIFT_NAME = '" & Replace(Trim(txt_Edit_ShiftName.Text), "'", "''") & "', "
                StrSQL = StrSQL & "START_TIME = '" & Trim(cmb_Edit_ST_Hour.Text) & ":" & Trim(cmb_Edit_ST_Min.Text) & "', "
                StrSQL = StrSQL & "END_TIME = '" & Trim(cmb_Edit_ET_Hour.Text) & ":" & Trim(cmb_Edit_ET_Min.Text) & "', "
                StrSQL = StrSQL & "LST_UPT = SYSDATE "
                ' Val turns the number text into a number, so " 3" from Str gives "Where SHIFT_NO
                ' = 3".
                StrSQL = StrSQL & " Where SHIFT_NO = " & Val(Trim(txt_Edit_ShiftNo.Text))

                Main_Form.fOraCon.SELECT_SQL_TExecute(rs, StrSQL, MyTrans)
                MyTrans.Commit()

                Dim frm1 As New fm_Message(0, "該班別：" & Trim(txt_Edit_ShiftNo.Text) & " 已修改完畢!!!", 0)
                frm1.ShowDialog()

            Catch ex As Exception
                MyTrans.Rollback()

                Dim frm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                frm.ShowDialog()
            End Try

            rs.Clear()
            ' ※【顯示／更新DataGrid】
            gdv_ShiftDef_Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Cancels adding, with the same reset as the edit cancel, discarding whatever was typed in the
    ''' add panel.
    ''' </summary>
    Private Sub btn_Add_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_End.Click
        gpb_AddShift.Visible = False
        gpb_EditShift.Visible = False
        grd_ShiftDef.Visible = True
        grd_ShiftDef.Dock = DockStyle.Fill
        grd_ShiftDef.Enabled = True
        btn_AddShift.Enabled = True
        btn_EditShift.Enabled = True
        btn_DelShift.Enabled = True
        btn_End.Enabled = True
    End Sub

    Private Sub btn_AddShift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddShift.Click
        ' RowCount above 9 means ten or more rows already exist. At nine rows the panel still
        ' opens, so ten is the most this button allows.
        If grd_ShiftDef.RowCount > 9 Then
            Dim frm As New fm_Message(0, "已超過10個班別無法再新增!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        ' ※【新增資料前置作業】
        gpb_AddShift.Visible = True
        gpb_EditShift.Visible = False
        grd_ShiftDef.Enabled = False
        btn_AddShift.Enabled = False
        btn_EditShift.Enabled = False
        btn_DelShift.Enabled = False
        btn_End.Enabled = True

        ' Clears the add panel so that a new entry starts blank, with both times defaulting to
        ' 00:00.
        txt_Add_ShiftNo.Text = ""
        txt_Add_ShiftName.Text = ""
        cmb_Add_ST_Hour.Text = "00"
        cmb_Add_ST_Min.Text = "00"
        cmb_Add_ET_Hour.Text = "00"
        cmb_Add_ET_Min.Text = "00"
    End Sub

    Private Sub btn_DelShift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DelShift.Click
        Dim P_HStyle As New DataSet
        Dim SText As String
        Dim MySQL As String
        Dim PopMsgForm As fm_Message
        Dim YesNo As Boolean

        If grd_ShiftDef.RowCount = 0 Then
            Dim frm As New fm_Message(0, "無班別設定無法刪除!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If

        ' Deletion targets the grid's current row. The SHIFT_NO cell value is converted to text
        ' when assigned to SText.
        SText = grd_ShiftDef.CurrentRow.Cells("SHIFT_NO").Value

        If SText = "" Then
            Dim frm As New fm_Message(0, "請選擇要刪除的班別!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If

        '*** 確認刪除 ***
        PopMsgForm = New fm_Message(1, "確定要刪除班別 ： " & _
                                    SText & " 的設定資料?", 1)
        ' As with editing, only OK from the confirmation goes on to delete.
        If PopMsgForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            YesNo = True
        Else
            YesNo = False
        End If
        '*** End ***

        If YesNo = True Then
            Dim MyTrans As OleDb.OleDbTransaction
            MyTrans = Main_Form.fOraCon.OraCon.BeginTransaction()

            Try
                ' SText is compared without quotes, as a number, in the same way the INSERT stores
                ' it.
                MySQL = "Delete From SHIFT_DEF Where SHIFT_NO = " & SText

                Main_Form.fOraCon.SELECT_SQL_TExecute(P_HStyle, MySQL, MyTrans)
                MyTrans.Commit()

                Dim frm As New fm_Message(0, "該班別：" & SText & " 已刪除完畢!!!", 0)
                frm.ShowDialog()
            Catch ex As Exception
                MyTrans.Rollback()

                Dim frm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                frm.ShowDialog()
            End Try

            ' Reload happens whether the delete committed or rolled back.
            P_HStyle.Clear()
            ' ※【顯示／更新DataGrid】
            gdv_ShiftDef_Refresh()
        End If
    End Sub

    Private Sub btn_EditShift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EditShift.Click
        Dim hr, mi As String
        If grd_ShiftDef.RowCount = 0 Then
            Dim frm As New fm_Message(0, "無班別設定無法修改!!!", 0)
            frm.ShowDialog()
            Exit Sub
        End If
        If grd_ShiftDef.Rows.Count > 0 Then
            ' Str turns the number into text with a leading space for non-negative values, for
            ' example 3 becomes " 3". That text fills the edit box, and the save step trims it.
            If Str(grd_ShiftDef.CurrentRow.Cells("SHIFT_NO").Value) <> "" Then
                gpb_EditShift.Visible = True
                gpb_AddShift.Visible = False
                grd_ShiftDef.Enabled = False
                btn_AddShift.Enabled = False
                btn_EditShift.Enabled = False
                btn_DelShift.Enabled = False
                btn_End.Enabled = True

                txt_Edit_ShiftNo.Text = Str(grd_ShiftDef.CurrentRow.Cells("SHIFT_NO").Value)
                txt_Edit_ShiftName.Text = grd_ShiftDef.CurrentRow.Cells("SHIFT_NAME").Value
                ' hr holds the whole start time and mi the whole end time, both in the "HH:MM"
                ' form written by add and edit.
                hr = grd_ShiftDef.CurrentRow.Cells("START_TIME").Value
                mi = grd_ShiftDef.CurrentRow.Cells("END_TIME").Value
                ' Characters 1 to 2 are the hour and 4 to 5 the minute, so "22:30" splits into
                ' "22" and "30".
                cmb_Edit_ST_Hour.Text = Mid(hr, 1, 2)
                cmb_Edit_ST_Min.Text = Mid(hr, 4, 2)

                cmb_Edit_ET_Hour.Text = Mid(mi, 1, 2)
                cmb_Edit_ET_Min.Text = Mid(mi, 4, 2)
            End If
        Else
            Dim frm As New fm_Message(0, "請先選擇要修改的班別!!!", 0)
            frm.ShowDialog()
        End If
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        ' Closes the on-screen keyboard together with this form, so it does not stay open without
        ' a target.
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        ' Shows the keyboard form; the text box it types into is set by the GotFocus handlers
        ' below.
        fm_TrueKeyboard.Show()
    End Sub

    '*** 小鍵盤應用init ***
    Private Sub txt_Add_ShiftNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_ShiftNo.GotFocus
        ' On focus, each text box sets itself as the keyboard's target. NUM goes with shift number
        ' boxes and STR with name boxes.
        fm_TrueKeyboard.obj = txt_Add_ShiftNo
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Add_ShiftName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_ShiftName.GotFocus
        fm_TrueKeyboard.obj = txt_Add_ShiftName
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_Edit_ShiftNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_ShiftNo.GotFocus
        fm_TrueKeyboard.obj = txt_Edit_ShiftNo
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Edit_ShiftName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_ShiftName.GotFocus
        fm_TrueKeyboard.obj = txt_Edit_ShiftName
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    '*** 小鍵盤應用end ***

    Private Sub fm_09_001_ShiftDef_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing by any route, not just btn_End, also closes the keyboard and disposes this form.
        fm_TrueKeyboard.Close()
        Me.Dispose()
    End Sub
End Class
