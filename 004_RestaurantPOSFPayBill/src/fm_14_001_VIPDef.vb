''' <summary>
''' Maintains VIP member records in the VIP_DATA table through a results grid, a search panel and an
''' entry panel. Loading fills the grid newest-first and shows the insert, edit and confirm buttons
''' according to privilege flags, while the search button rebuilds a filtered query from the search
''' boxes. Insert and edit both open the entry panel gpb_3 and disable gpb_1, and the caption each
''' sets on gpb_3 later tells btn_ok_Click whether to run an INSERT or an UPDATE. Saves and deletes
''' each run inside a transaction on Main_Form.fOraCon.OraCon, and every text box with a GotFocus
''' handler registers itself with fm_TrueKeyboard when focused.
''' </summary>
Public Class fm_14_001_VIPDef

    ''' <summary>
    ''' Privilege flags filled by [GLOBAL].Get_Priv in the Load handler; of these only pbInsert,
    ''' pbEdit and pbExec are read afterwards.
    ''' </summary>
    Private pbInsert As Boolean
    Private pbEdit As Boolean
    Private pbDelete As Boolean
    Private pbExec As Boolean
    Private pbPrint As Boolean
    Private pbTrans As Boolean
    Private pbEmail As Boolean

    Private Sub fm_14_001_VIPDef_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Me.Left = 10
        Me.Top = 10


        ' The grid is bound before the colours are applied, so its columns already exist when the
        ' form is styled.
        gdv_VipData_Refresh()
        Me.BackColor = ALL_BALCK_COLOCK
        Me.grd_vipmbr.BackColor = ALL_gpb_COLOCK
        Me.gpb_1.BackColor = ALL_gpb_COLOCK

        ' A button whose flag comes back False is hidden; without the Exec flag the entry panel
        ' can still be opened, but btn_ok is not there to save it.
        [GLOBAL].Get_Priv("P1-35-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Insert.Visible = pbInsert
        btn_Edit.Visible = pbEdit
        btn_ok.Visible = pbExec


    End Sub
    ''' <summary>
    ''' Binds the first table of the result to the grid, newest LST_UPT first; the column names
    ''' selected here are the ones btn_Edit_Click and btn_Delete_Click read back from the current
    ''' row.
    ''' </summary>
    Private Sub gdv_VipData_Refresh()
        Dim myds As New DataSet
        Dim my2ds As New DataSet
        Dim strSql As String


        strSql = "Select VIP_NO,VIP_NAME,ACCUMULATION,RCPTID,BRTHDAY,TEL,CELL_PHONE,E_MAIL,ZIP,ADDRESS,LST_UPT From VIP_DATA Order By LST_UPT desc   　"
        Main_Form.fOraCon.SELECT_SQL_Execute(myds, strSql)
        grd_vipmbr.DataSource = myds.Tables(0)
        myds = Nothing
        my2ds = Nothing

    End Sub

    Private Sub btn_end_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancels the entry panel: it hides gpb_3 and re-enables gpb_1 without clearing the fields or
    ''' touching the database.
    ''' </summary>
    Private Sub btn_end2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_end2.Click

        gpb_3.Visible = False
        gpb_1.Enabled = True

    End Sub

    ''' <summary>
    ''' Validates the entry panel and then inserts or updates one VIP_DATA row. Each check stops at
    ''' the first failing field and shows its message, and the boxes keep their contents so the user
    ''' can correct them.
    ''' </summary>
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click

        Dim m_Message As fm_Message
        Dim my2ds As New DataSet
        Dim strSql As String
        Dim BRTHDAY As String
        Dim BRT_COMP As String
        Dim NOW_DAY As String

        ' The VIP number and name are the only required fields; the checks after them accept an
        ' empty box and validate only what was typed.
        If Trim(txt_VipNo.Text) = "" Or Not (IsNumeric(Trim(txt_VipNo.Text))) Then
            m_Message = New fm_Message(0, "請輸入VIP卡號，需為數字!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Name.Text) = "" Then
            m_Message = New fm_Message(0, "請輸入VIP姓名!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If
        ' An empty box takes the do-nothing branch; a non-empty receipt ID, telephone or cellphone
        ' must pass IsNumeric.
        If Trim(txt_RcptID.Text) = "" Then

        ElseIf Not (IsNumeric(Trim(txt_RcptID.Text))) Then
            m_Message = New fm_Message(0, "請輸入統編，需為數字!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Telephone.Text) = "" Then

        ElseIf Not (IsNumeric(Trim(txt_Telephone.Text))) Then
            m_Message = New fm_Message(0, "請輸入電話，需為數字!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Cellphone.Text) = "" Then

        ElseIf Not (IsNumeric(Trim(txt_Cellphone.Text))) Then
            m_Message = New fm_Message(0, "請輸入行動，需為數字!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If
        ' Only all three boxes empty means no birthday; if any one is filled, an empty sibling
        ' fails IsNumeric and the save is refused.
        If Trim(txt_Year.Text) = "" And Trim(txt_Month.Text) = "" And Trim(txt_Day.Text) = "" Then
            BRTHDAY = ""
            BRT_COMP = ""

        ElseIf Not (IsNumeric(Trim(txt_Year.Text))) Then
            m_Message = New fm_Message(0, "請輸入生日，需為數字!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        ElseIf Not (IsNumeric(Trim(txt_Month.Text))) Then
            m_Message = New fm_Message(0, "請輸入生日，需為數字!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        ElseIf Not (IsNumeric(Trim(txt_Day.Text))) Then
            m_Message = New fm_Message(0, "請輸入生日，需為數字!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        Else
            ' Example: year "1985", month "3", day "7" gives BRTHDAY "1985/03/07", the stored form
            ' that btn_Edit_Click later splits with Mid, and BRT_COMP "19850307", which is used
            ' only for the date check.
            BRTHDAY = Format(Val(Trim(txt_Year.Text)), "0000") & "/" & Format(Val(Trim(txt_Month.Text)), "00") & "/" & Format(Val(Trim(txt_Day.Text)), "00")
            BRT_COMP = Format(Val(Trim(txt_Year.Text)), "0000") & "" & Format(Val(Trim(txt_Month.Text)), "00") & "" & Format(Val(Trim(txt_Day.Text)), "00")
        End If

        NOW_DAY = Format(Now.Date, "yyyyMMdd")
        ' Both sides are eight-digit yyyyMMdd strings, so text comparison orders them like dates.
        ' When no birthday is given, BRT_COMP is empty, sorts below any date and passes.
        If BRT_COMP > NOW_DAY Then
            m_Message = New fm_Message(0, "請生日不可大於今天!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If


        ' The caption set by btn_Insert_Click or btn_Edit_Click selects the branch; any caption
        ' other than the insert one runs the UPDATE.
        If gpb_3.Text = "新增" Then

            ' Looks up the generated number before inserting; when the lookup returns a row, the
            ' insert is refused and the panel stays open.
            strSql = "Select * From VIP_DATA Where VIP_NO = '" & Trim(txt_VipNo.Text) & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(my2ds, strSql)
            If my2ds.Tables(0).Rows.Count = 1 Then
                m_Message = New fm_Message(0, "該卡號:" & Trim(txt_VipNo.Text) & " 已存在，請輸入別張卡號!!!", 0)
                m_Message.ShowDialog()
                Exit Sub
            Else

                ' The INSERT runs on the shared connection inside its own transaction, committed
                ' only after the execute call returns without an exception.
                Dim STTransaction As System.Data.OleDb.OleDbTransaction
                STTransaction = Main_Form.fOraCon.OraCon.BeginTransaction()
                Try
                    ' VIP_CLASS is always written as 1, STN_NO comes from a value outside this
                    ' class, and LST_UPT takes the database SYSDATE, so the new row sorts first in
                    ' gdv_VipData_Refresh.
                    strSql = "Insert Into VIP_DATA (VIP_NO,VIP_NAME,STN_NO,VIP_CLASS,BRTHDAY,TEL,CELL_PHONE,E_MAIL,ZIP,ADDRESS,RCPTID,LST_UPT) Values ("
                    strSql = strSql & "'" & Trim(txt_VipNo.Text) & "','"
                    strSql = strSql & Replace(Trim(txt_Name.Text), "'", "''") & "','"
                    strSql = strSql & Trim(STN_NO) & "',1,'"
                    strSql = strSql & Trim(BRTHDAY) & "','"
                    strSql = strSql & Trim(txt_Telephone.Text) & "','"
                    strSql = strSql & Trim(txt_Cellphone.Text) & "','"
                    strSql = strSql & Replace(Trim(txt_Email.Text), "'", "''") & "','"
                    strSql = strSql & Replace(Trim(txt_zip.Text), "'", "''") & "','"
                    strSql = strSql & Replace(Trim(txt_add.Text), "'", "''") & "','"
                    strSql = strSql & Trim(txt_RcptID.Text) & "',"
                    strSql = strSql & "SYSDATE )"

                    Main_Form.fOraCon.INSERT_SQL_TExecute(strSql, STTransaction)
                    STTransaction.Commit()
                    m_Message = New fm_Message(0, "該卡號:" & Trim(txt_VipNo.Text) & " 已新增完畢!!!", 0)
                    m_Message.ShowDialog()
                Catch ex As Exception
                    ' After a rollback the error is shown, but the code after the Try block still
                    ' refreshes the grid and closes the panel.
                    STTransaction.Rollback()
                    m_Message = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                    m_Message.ShowDialog()
                End Try


                ' Reached after both success and failure, so the user always returns to the list
                ' view.
                my2ds.Clear()
                gdv_VipData_Refresh()
                gpb_3.Visible = False
                gpb_1.Enabled = True

            End If
        Else
            Dim STTransaction As System.Data.OleDb.OleDbTransaction
            STTransaction = Main_Form.fOraCon.OraCon.BeginTransaction()
            Try


                ' VIP_NO appears only in the WHERE clause and its box is disabled in edit mode, so
                ' the key never changes. STN_NO, VIP_CLASS, ACCUMULATION and LST_UPT are left as
                ' stored, so an edited row keeps its place in the newest-first order.
                strSql = "UPDATE  VIP_DATA SET "
                strSql = strSql & " VIP_NAME='" & Replace(Trim(txt_Name.Text), "'", "''") & "',     "
                strSql = strSql & " BRTHDAY='" & Trim(BRTHDAY) & "',     "
                strSql = strSql & " TEL='" & Trim(txt_Telephone.Text) & "',     "
                strSql = strSql & " CELL_PHONE='" & Trim(txt_Cellphone.Text) & "',     "
                strSql = strSql & " E_MAIL='" & Replace(Trim(txt_Email.Text), "'", "''") & "',     "
                strSql = strSql & " ZIP='" & Replace(Trim(txt_zip.Text), "'", "''") & "',     "
                strSql = strSql & " ADDRESS='" & Replace(Trim(txt_add.Text), "'", "''") & "',     "
                strSql = strSql & " RCPTID='" & Trim(txt_RcptID.Text) & "'     "
                strSql = strSql & " WHERE  VIP_NO='" & Trim(txt_VipNo.Text) & "'  "

                Main_Form.fOraCon.INSERT_SQL_TExecute(strSql, STTransaction)
                STTransaction.Commit()
                m_Message = New fm_Message(0, "該卡號:" & Trim(txt_VipNo.Text) & " 已修改完畢!!!", 0)
                m_Message.ShowDialog()
            Catch ex As Exception
                ' Same recovery as the insert branch: rollback, message, then the refresh and
                ' panel close below run anyway.
                STTransaction.Rollback()
                m_Message = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                m_Message.ShowDialog()
            End Try


            my2ds.Clear()
            gdv_VipData_Refresh()
            gpb_3.Visible = False
            gpb_1.Enabled = True

        End If
        ' The boxes are cleared only after a save attempt; every validation exit above returns
        ' before this point.
        txt_VipNo.Text = ""
        txt_Name.Text = ""
        txt_RcptID.Text = ""
        txt_Telephone.Text = ""
        txt_Cellphone.Text = ""
        txt_zip.Text = ""
        txt_add.Text = ""
        txt_Email.Text = ""
        txt_Year.Text = ""
        txt_Month.Text = ""
        txt_Day.Text = ""

    End Sub


    ''' <summary>
    ''' Builds a filtered query from the search boxes, where each non-empty box adds one AND
    ''' condition.
    ''' </summary>
    Private Sub gdv_VipData_Refresh2()
        Dim myds As New DataSet
        Dim my2ds As New DataSet
        Dim strCriteria, strSql As String

        ' The fixed LST_UPT lower bound gives the WHERE clause a first condition, so every later
        ' filter can simply be appended starting with "and".
        strCriteria = "to_date('2009/01/01 00:00:00','yyyy/MM/dd hh24:mi:ss')"
        strCriteria = " where LST_UPT > " & strCriteria
        ' A blank first VIP box ignores the second one. With only the first box filled, for
        ' example "100", it matches VIP_NO='100'. With both filled, for example "100" and "200",
        ' it uses BETWEEN on the quoted values, so the range is compared as text.
        If txt_VipNo1.Text = "" Then

        ElseIf txt_VipNo1.Text <> "" And txt_VipNo2.Text = "" Then
            strCriteria = strCriteria & " and  VIP_NO='" & Replace(Trim(txt_VipNo1.Text), "'", "''") & "'  "
        ElseIf txt_VipNo1.Text <> "" And txt_VipNo2.Text <> "" Then
            strCriteria = strCriteria & " and  VIP_NO between '" & Replace(Trim(txt_VipNo1.Text), "'", "''") & "' and  '" & Replace(Trim(txt_VipNo2.Text), "'", "''") & "'  "
        End If

        ' Name, receipt ID, telephone and cellphone filters are exact equality matches on the
        ' trimmed text.
        If txt_Name1.Text = "" Then
        Else : strCriteria = strCriteria & " and  VIP_NAME='" & Replace(Trim(txt_Name1.Text), "'", "''") & "'  "
        End If

        If txt_RcptID1.Text = "" Then
        Else : strCriteria = strCriteria & " and  RCPTID='" & Replace(Trim(txt_RcptID1.Text), "'", "''") & "'  "
        End If
        If txt_Telephone1.Text = "" Then
        Else : strCriteria = strCriteria & " and  TEL='" & Replace(Trim(txt_Telephone1.Text), "'", "''") & "'  "
        End If
        If txt_Cellphone1.Text = "" Then
        Else : strCriteria = strCriteria & " and  CELL_PHONE='" & Replace(Trim(txt_Cellphone1.Text), "'", "''") & "'  "
        End If

        strSql = "Select VIP_NO,VIP_NAME,ACCUMULATION,RCPTID,BRTHDAY,TEL,CELL_PHONE,E_MAIL,ZIP,ADDRESS,LST_UPT From VIP_DATA   　"

        strSql = strSql & strCriteria

        ' Unlike the unfiltered refresh, results are ordered by VIP number first and by update
        ' time second.
        strSql = strSql & "  Order By VIP_NO, LST_UPT desc  "
        Main_Form.fOraCon.SELECT_SQL_Execute(myds, strSql)
        grd_vipmbr.DataSource = myds.Tables(0)
        myds = Nothing
        my2ds = Nothing

    End Sub

    ''' <summary>
    ''' Closes the on-screen keyboard form together with this form.
    ''' </summary>
    Private Sub btn_End_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows the on-screen keyboard; the GotFocus handlers below tell it which box to type into.
    ''' </summary>
    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click

        gdv_VipData_Refresh2()

    End Sub

    ''' <summary>
    ''' Opens the entry panel in insert mode with empty fields. The VIP number comes from
    ''' [GLOBAL].Get_TableID3 and is locked, so btn_ok_Click's numeric and duplicate checks apply to
    ''' the generated value.
    ''' </summary>
    Private Sub btn_Insert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Insert.Click
        gpb_3.Visible = True
        gpb_1.Enabled = False
        txt_VipNo.Text = [GLOBAL].Get_TableID3("VIP_DATA", "VIP_NO", 8)
        txt_Name.Text = ""
        txt_RcptID.Text = ""
        txt_Telephone.Text = ""
        txt_Cellphone.Text = ""
        txt_zip.Text = ""
        txt_add.Text = ""
        txt_Email.Text = ""
        txt_Year.Text = ""
        txt_Month.Text = ""
        txt_Day.Text = ""
        gpb_3.Text = "新增"
        txt_VipNo.Enabled = False

    End Sub

    ''' <summary>
    ''' Opens the entry panel in edit mode, filled from the grid's current row; an empty grid is
    ''' refused first.
    ''' </summary>
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click

        If grd_vipmbr.RowCount = 0 Then
            Dim m_Message As New fm_Message(0, "無VIP會員無法修改!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If
        gpb_3.Visible = True
        gpb_1.Enabled = False


        ' VIP_NO and VIP_NAME are copied directly, while each optional column below maps DBNull to
        ' an empty box.
        txt_VipNo.Text = grd_vipmbr.CurrentRow.Cells.Item("VIP_NO").Value
        txt_Name.Text = grd_vipmbr.CurrentRow.Cells.Item("VIP_NAME").Value

        If IsDBNull(grd_vipmbr.CurrentRow.Cells.Item("RCPTID").Value) Then
            txt_RcptID.Text = ""
        Else : txt_RcptID.Text = grd_vipmbr.CurrentRow.Cells.Item("RCPTID").Value
        End If
        If IsDBNull(grd_vipmbr.CurrentRow.Cells.Item("TEL").Value) Then
            txt_Telephone.Text = ""
        Else : txt_Telephone.Text = grd_vipmbr.CurrentRow.Cells.Item("TEL").Value
        End If
        If IsDBNull(grd_vipmbr.CurrentRow.Cells.Item("CELL_PHONE").Value) Then
            txt_Cellphone.Text = ""
        Else : txt_Cellphone.Text = grd_vipmbr.CurrentRow.Cells.Item("CELL_PHONE").Value
        End If
        If IsDBNull(grd_vipmbr.CurrentRow.Cells.Item("ZIP").Value) Then
            txt_zip.Text = ""
        Else : txt_zip.Text = grd_vipmbr.CurrentRow.Cells.Item("ZIP").Value
        End If
        If IsDBNull(grd_vipmbr.CurrentRow.Cells.Item("ADDRESS").Value) Then
            txt_add.Text = ""
        Else : txt_add.Text = grd_vipmbr.CurrentRow.Cells.Item("ADDRESS").Value
        End If
        If IsDBNull(grd_vipmbr.CurrentRow.Cells.Item("E_MAIL").Value) Then
            txt_Email.Text = ""
        Else : txt_Email.Text = grd_vipmbr.CurrentRow.Cells.Item("E_MAIL").Value
        End If
        ' The Mid offsets match the yyyy/MM/dd form written by btn_ok_Click: "1985/03/07" splits
        ' into "1985", "03" and "07".
        If IsDBNull(grd_vipmbr.CurrentRow.Cells.Item("BRTHDAY").Value) Then
            txt_Year.Text = ""
            txt_Month.Text = ""
            txt_Day.Text = ""
        Else : txt_Year.Text = Mid(grd_vipmbr.CurrentRow.Cells.Item("BRTHDAY").Value, 1, 4)
            txt_Month.Text = Mid(grd_vipmbr.CurrentRow.Cells.Item("BRTHDAY").Value, 6, 2)
            txt_Day.Text = Mid(grd_vipmbr.CurrentRow.Cells.Item("BRTHDAY").Value, 9, 2)

        End If
        ' This caption makes btn_ok_Click take the UPDATE branch, keyed on the locked VIP number.
        gpb_3.Text = "修改"
        txt_VipNo.Enabled = False


    End Sub

    ''' <summary>
    ''' Each handler below sets the keyboard mode: "NUM" for the fields that btn_ok_Click checks
    ''' with IsNumeric, and "STR" for the name, zip, address and email boxes.
    ''' </summary>
    Private Sub txt_VipNo1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_VipNo1.GotFocus
        fm_TrueKeyboard.obj = txt_VipNo1 '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_VipNo2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_VipNo2.GotFocus
        fm_TrueKeyboard.obj = txt_VipNo2 '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Name1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Name1.GotFocus
        fm_TrueKeyboard.obj = txt_Name1 '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_RcptID1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_RcptID1.GotFocus
        fm_TrueKeyboard.obj = txt_RcptID1 '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Telephone1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Telephone1.GotFocus
        fm_TrueKeyboard.obj = txt_Telephone1 '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Cellphone1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Cellphone1.GotFocus
        fm_TrueKeyboard.obj = txt_Cellphone1 '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_VipNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_VipNo.GotFocus
        fm_TrueKeyboard.obj = txt_VipNo '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Name.GotFocus
        fm_TrueKeyboard.obj = txt_Name '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_RcptID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_RcptID.GotFocus
        fm_TrueKeyboard.obj = txt_RcptID '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Telephone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Telephone.GotFocus
        fm_TrueKeyboard.obj = txt_Telephone '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Cellphone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Cellphone.GotFocus
        fm_TrueKeyboard.obj = txt_Cellphone '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Year_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Year.GotFocus
        fm_TrueKeyboard.obj = txt_Year '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Month_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Month.GotFocus
        fm_TrueKeyboard.obj = txt_Month '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    Private Sub txt_Day_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Day.GotFocus
        fm_TrueKeyboard.obj = txt_Day '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub
    ''' <summary>
    ''' Zip is free text here and in btn_ok_Click, where it is quote-escaped rather than checked
    ''' with IsNumeric.
    ''' </summary>
    Private Sub txt_zip_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_zip.GotFocus
        fm_TrueKeyboard.obj = txt_zip '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_add_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_add.GotFocus
        fm_TrueKeyboard.obj = txt_add '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
    Private Sub txt_Email_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Email.GotFocus
        fm_TrueKeyboard.obj = txt_Email '將目前物件,傳入obj
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    ''' <summary>
    ''' Deletes the VIP row under the grid's current cell after confirmation, inside a transaction.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click

        Dim m_Message As fm_Message
        Dim true_false As Boolean
        Dim strSql As String
        Dim STTransaction As System.Data.OleDb.OleDbTransaction

        ' Guards against an empty grid before the current cell is read.
        If grd_vipmbr.Rows.Count < 1 Then
            m_Message = New fm_Message(2, "目前無資料可刪除!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If

        If grd_vipmbr.CurrentCell.RowIndex < 0 Then
            m_Message = New fm_Message(2, "請先點選要刪除的紀錄!!!", 0)
            m_Message.ShowDialog()
            Exit Sub
        End If

        ' The dialog is created in confirmation mode, and only an OK result continues to the
        ' delete.
        m_Message = New fm_Message(1, "確定刪除該VIP會員?", 1)

        If m_Message.ShowDialog() = Windows.Forms.DialogResult.OK Then
            true_false = True
        Else : true_false = False
        End If
        If true_false = False Then
            Exit Sub
        End If

        STTransaction = Main_Form.fOraCon.OraCon.BeginTransaction()
        Try
            ' The key is taken from the VIP_NO cell of the current cell's row and trimmed before
            ' being placed in the statement.
            strSql = "DELETE VIP_DATA WHERE  VIP_NO = '" & grd_vipmbr.Rows(grd_vipmbr.CurrentCell.RowIndex).Cells("VIP_NO").Value.ToString.Trim() & "'"
            Main_Form.fOraCon.DELETE_SQL_TExecute(strSql, STTransaction)
            STTransaction.Commit()
            m_Message = New fm_Message(0, "刪除VIP成功!", 0)
            m_Message.ShowDialog()
        Catch ex As Exception
            ' A failed delete is rolled back and reported, and the grid is still reloaded below.
            STTransaction.Rollback()
            m_Message = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            m_Message.ShowDialog()
        End Try
        ' Re-runs the search with the current search boxes rather than the full refresh, so the
        ' grid keeps its filter and no longer shows the deleted row.
        btn_Search.PerformClick()

    End Sub
End Class
