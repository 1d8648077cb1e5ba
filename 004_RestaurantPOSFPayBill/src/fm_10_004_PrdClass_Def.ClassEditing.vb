' Maintains meal classes in PRD_CLASS_DEF and their product links in PRD_GROUP_DEF through three
' group boxes that take turns filling the form: add, edit, and class products. The button handlers
' switch which box is visible and which actions and the class list are enabled, so only one mode
' is active at a time. Each write (insert, update, delete, unlink) runs in an OleDb transaction on
' Main_Form.fOraCon.OraCon and shows an error dialog, rolling back when the error arrives before
' commit. Product names are laid out row-major into Q_Line2 and Q_Line3, padded to whole pages of
' 3 and 4 rows. The Upload/Download buttons scroll the grids page by page using the temp_* index
' fields, while FPRD_CLASS, FPRD_CLASS_NAME and FPRD_ID hold the selected class and product
' between handlers.
Partial Public Class fm_10_004_PrdClass_Def
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking a product cell unlinks that product from the selected class FPRD_CLASS by deleting
    ''' its PRD_GROUP_DEF row; the PRD_MAS row is untouched and no confirmation is asked. The
    ''' product ID is looked up from the displayed name inside the same transaction. After any click
    ''' that is not on an empty-string cell, FPRD_ID is reset and the grid is rebuilt, even for
    ''' header clicks or when the delete failed.
    ''' </summary>
    Private Sub dgv_PrdName_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdName.CellClick
        Dim StrSql As String
        Dim str_delPrdName As String
        Dim qtr As DataSet = New DataSet

        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If Not IsDBNull(dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value) Then
                ' Empty strings are the padding cells that Show_PrdName writes past the last
                ' product; leaving here also skips the reset and rebuild at the end.
                If dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value = "" Then
                    Exit Sub
                End If

                Dim Otr As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

                Try
                    FPRD_ID = Get_Dsc_Trans("PRD_ID", "PRD_MAS", "PRD_NAME", dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value, Otr)

                    str_delPrdName = dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value

                    StrSql = "Delete From PRD_GROUP_DEF Where PRD_CLASS= '" & Replace(FPRD_CLASS, "'", "''") & "' and PRD_ID='" & Replace(FPRD_ID, "'", "''") & "'"
                    Main_Form.fOraCon.DELETE_SQL_TExecute(StrSql, Otr)

                    Otr.Commit()

                    fm_SuperKeyBoard.Fun_PopupMessage("從 餐別：「" & FPRD_CLASS_NAME & "」刪除 餐點：「" & str_delPrdName & "」成功!")
                    qtr.Clear()

                Catch ex As Exception
                    ' Any failure in the ID lookup or the delete lands here, so the link row stays
                    ' in place and the error text is shown.
                    Otr.Rollback()
                    Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                    fm.ShowDialog()
                End Try
            End If
        End If
        ' Reached on every path except the empty-cell exit, so a stale product ID does not carry
        ' over to the next click; the reread makes the removed product disappear and the remaining
        ' names shift up to fill its cell.
        FPRD_ID = ""
        Show_PrdName(FPRD_CLASS)
    End Sub
    ''' <summary>
    ''' Fills the edit panel from the PRD_CLASS_DEF row for pPrd_CLASS; when no row matches, the
    ''' fields keep whatever they held. SELL_OUT and PRINT_FLAG go through Val, so a null or
    ''' non-numeric value reads as 0 and selects the not-sold-out and print-disabled radio buttons.
    ''' </summary>
    Private Sub Show_PrdClassInfo(ByVal pPrd_CLASS As String)
        '顯示 Prd_Name, Prd_ID 資料
        Dim StrSql As String
        Dim str_tmp As String = ""
        Dim str_PrdNote As String
        Dim qtr As DataSet = New DataSet

        StrSql = "select * from PRD_CLASS_DEF where PRD_CLASS = '" & Replace(pPrd_CLASS, "'", "''") & "' order by PRD_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(qtr, StrSql)
        If qtr.Tables(0).Rows.Count > 0 Then

            txt_Edit_PrdClass.Text = qtr.Tables(0).Rows(0)("PRD_CLASS").ToString
            txt_Edit_ClassDesc.Text = qtr.Tables(0).Rows(0)("CLASS_DESC").ToString
            If Val(qtr.Tables(0).Rows(0)("SELL_OUT").ToString) = 1 Then
                rdi_Edit_SELL_OUT.Checked = True
                rdi_Edit_NonSELL_OUT.Checked = False
            Else
                rdi_Edit_SELL_OUT.Checked = False
                rdi_Edit_NonSELL_OUT.Checked = True
            End If
            txt_Edit_Remarks.Text = qtr.Tables(0).Rows(0)("REMARKS").ToString
            If Val(qtr.Tables(0).Rows(0)("PRINT_FLAG").ToString) = 1 Then
                rdi_Edit_PrtEnable.Checked = True
                rdi_Edit_PrtDisable.Checked = False
            Else
                rdi_Edit_PrtEnable.Checked = False
                rdi_Edit_PrtDisable.Checked = True
            End If
            txt_Edit_PrtID.Text = qtr.Tables(0).Rows(0)("PRINTER_ID").ToString
        End If

    End Sub

    ''' <summary>
    ''' Validates the add panel, rejects a class code or description that already exists, then
    ''' inserts the new class. The panels are hidden, buttons re-enabled and the class list reloaded
    ''' whether or not the insert succeeded, because that cleanup follows the Try block.
    ''' </summary>
    Private Sub btn_Add_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_OK.Click
        Dim StrSql As String
        Dim str_PrdClass As String
        Dim str_ClassDesc As String

        Dim int_PrtFlag As Integer
        Dim str_SellOut As String
        Dim qtr As DataSet = New DataSet

        If Trim(txt_Add_PrdClass.Text) = "" Then
            Dim fm As New fm_Message(0, "請輸入「餐別編號」!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Add_ClassDesc.Text) = "" Then
            Dim fm As New fm_Message(0, "請輸入「餐別名稱」!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        If rdi_Add_SELL_OUT.Checked = False And rdi_Add_NonSELL_OUT.Checked = False Then
            Dim fm As New fm_Message(0, "請選擇「是否售完」!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        If rdi_Add_SELL_OUT.Checked Then
            ' str_SellOut is a String, so 1 and 0 become "1" and "0" and are written quoted, while
            ' int_PrtFlag is written as a bare number.
            str_SellOut = 1
        Else
            str_SellOut = 0
        End If

        ' The code is quote-doubled once here and used as-is in both the lookup and the insert;
        ' the description stays raw for messages and is doubled at each SQL use.
        str_PrdClass = Replace(Trim(txt_Add_PrdClass.Text), "'", "''")
        str_ClassDesc = Trim(txt_Add_ClassDesc.Text)

        'Check_PrdClass 確認自動產生的 PrdClass 為 Only 
        StrSql = "Select * From PRD_CLASS_DEF Where PRD_CLASS='" & str_PrdClass & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(qtr, StrSql)

        ' A matching code stops the insert; otherwise the description is checked the same way so
        ' two classes cannot share a display name.
        If qtr.Tables(0).Rows.Count = 1 Then
            Dim fm1 As New fm_Message(0, "餐別編號：" & qtr.Tables(0).Rows(0)("PRD_CLASS").ToString & "，餐別名稱：" & str_ClassDesc & " 資料已存在!!無法建立！請確認!!!", 0)
            fm1.ShowDialog()
            Exit Sub
        Else
            StrSql = "Select * From PRD_CLASS_DEF Where CLASS_DESC='" & Replace(str_ClassDesc, "'", "''") & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(qtr, StrSql)
            If qtr.Tables(0).Rows.Count = 1 Then
                Dim fm1 As New fm_Message(0, "餐別名稱：" & str_ClassDesc & " 資料已存在!!無法建立！請確認!!!", 0)
                fm1.ShowDialog()
                Exit Sub
            End If
        End If

        'Save Data into Table PRD_CLASS_DEF
        If rdi_Add_PrtEnable.Checked Then
            int_PrtFlag = 1
        Else
            int_PrtFlag = 0
        End If

        Dim Otr As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            StrSql = "Insert Into PRD_CLASS_DEF (PRD_CLASS,CLASS_DESC,PRINT_FLAG,PRINTER_ID,REMARKS,SELL_OUT,CREATE_TIME) Values ('"
            StrSql = StrSql & str_PrdClass & "','"
            StrSql = StrSql & Replace(Trim(txt_Add_ClassDesc.Text), "'", "''") & "',"
            StrSql = StrSql & int_PrtFlag & ",'"
            StrSql = StrSql & Replace(Trim(txt_Add_PrtID.Text), "'", "''") & "','"
            StrSql = StrSql & Replace(Trim(txt_Add_Remarks.Text), "'", "''") & "',"
            StrSql = StrSql & "'" & str_SellOut & "',"
            ' CREATE_TIME takes the database server's clock via SYSDATE rather than the client's.
            StrSql = StrSql & "SYSDATE )"

            Main_Form.fOraCon.INSERT_SQL_TExecute(StrSql, Otr)

            Otr.Commit()

            fm_SuperKeyBoard.Fun_PopupMessage("新增 餐別：「" & Trim(txt_Add_ClassDesc.Text) & "」 成功!")
            qtr.Clear()

        Catch ex As Exception
            Otr.Rollback()
            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try


        gpb_EditPrdClass.Visible = False
        gpb_AddPrdClass.Visible = False
        gpb_PrdClass.Visible = False

        Clean_gpb_EditPrdClass()

        btn_DelPrdClass.Enabled = True
        btn_EditPrdClass.Enabled = True
        btn_AddPrdClass.Enabled = True
        btn_PrdClass.Enabled = True

        pnl_PrdClass.Enabled = True

        ShowPrdClass()

        ' Scrolls to the start of the last 9-row page of the class grid; with temp_prdclass_quonum
        ' at 20 that is row (20 \ 9) * 9 = 18.
        dgv_PrdClass.FirstDisplayedScrollingRowIndex = (temp_prdclass_quonum \ 9) * 9

    End Sub

    ''' <summary>
    ''' Cancels adding: swaps back to the edit panel, re-enables the actions that
    ''' btn_AddPrdClass_Click disabled, unlocks the class list and calls Fun_ClickPrdClassList.
    ''' </summary>
    Private Sub btn_Add_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_End.Click
        gpb_EditPrdClass.Visible = True
        gpb_EditPrdClass.Dock = DockStyle.Fill
        gpb_AddPrdClass.Visible = False
        btn_PrdInfo.Enabled = True
        btn_AddPrdClass.Enabled = True
        btn_DelPrdClass.Enabled = True
        btn_EditPrdClass.Enabled = True
        btn_PrdClass.Enabled = True
        pnl_PrdClass.Enabled = True
        Fun_ClickPrdClassList()
    End Sub

    ''' <summary>
    ''' Rebuilds Q_Line2 with the names of products linked to pPrd_Class, row-major with
    ''' PrdNameColCount per row and padded with empty strings to a multiple of 3 rows, the page
    ''' height btn_Upload2 and btn_Download2 scroll by.
    ''' </summary>
    Private Sub Show_PrdName(ByVal pPrd_Class As String)
        Dim StrSql As String
        Dim col_seq As Integer
        Dim row_seq As Integer
        Dim TmpColl As Integer
        Dim TmpRow As Integer
        Dim qtr As New DataSet

        StrSql = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.* " & _
            "from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c  " & _
            "where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and b.PRD_CLASS='" & Replace(pPrd_Class, "'", "''") & "' " & _
            " order by c.PRD_CLASS,c.PRD_ID"

        Main_Form.fOraCon.SELECT_SQL_Execute(qtr, StrSql)
        Q_Line2.Clear()


        If qtr.Tables(0).Rows.Count <> 0 Then

            ' temp_prdname_quonum is the grid row of the last product and TmpColl its column;
            ' TmpRow rounds the row count up to whole pages. With 12 products and 5 columns:
            ' quonum = 11 \ 5 = 2, TmpColl = 11 Mod 5 = 1, TmpRow = (2 \ 3 + 1) * 3 = 3, so rows 0
            ' to 2 are built and row 2 holds products 10 and 11.
            temp_prdname_quonum = (qtr.Tables(0).Rows.Count - 1) \ PrdNameColCount
            TmpColl = (qtr.Tables(0).Rows.Count - 1) Mod PrdNameColCount
            TmpRow = ((temp_prdname_quonum \ 3) + 1) * 3

            For row_seq = 0 To (TmpRow - 1)
                ' row is not a local here; columns are keyed by two-digit names "00", "01" and so
                ' on.
                row = Q_Line2.NewRow
                For col_seq = 0 To (PrdNameColCount - 1)
                    If (row_seq * PrdNameColCount + col_seq) >= qtr.Tables(0).Rows.Count Then
                        row(Format(col_seq, "00")) = ""
                    Else
                        row(Format(col_seq, "00")) = qtr.Tables(0).Rows(row_seq * PrdNameColCount + col_seq)("PRD_NAME")
                    End If

                    ' In the final padded row the loop stops after column TmpColl, so later cells
                    ' of that row are not assigned; with 4 products and 5 columns, TmpColl is 3
                    ' and row 2 stops after column 3.
                    If row_seq = TmpRow - 1 And col_seq = TmpColl Then
                        Exit For
                    End If
                Next

                Q_Line2.Rows.Add(row)
            Next

            ' Paging buttons appear only when the products fill more than one 3-row page.
            If qtr.Tables(0).Rows.Count > (PrdNameColCount * 3) Then

                pnl_Page2.Visible = True
                btn_Upload2.Visible = True
                btn_Download2.Visible = True
            Else
                btn_Upload2.Visible = False
                btn_Download2.Visible = False
            End If

        Else
            btn_Upload2.Visible = False
            btn_Download2.Visible = False
            ' With no products the grid stays empty; the hint is shown only when a class name is
            ' set, and that branch returns before clearing qtr.
            If FPRD_CLASS_NAME <> "" Then
                Dim fm As New fm_Message(0, "此餐別無任何餐點，可使用「餐點所屬餐別功能」來新增!!!", 0)
                With fm
                    .Size = New System.Drawing.Size(400, 150)
                    .lbl_Msg.Size = New System.Drawing.Size(340, 90)
                    .btn_Ok.Location = New System.Drawing.Point(120, 100)
                    .btn_Cancel.Location = New System.Drawing.Point(210, 100)
                End With
                fm.ShowDialog()
                btn_AddPrdClass.Enabled = True
                btn_AddPrdClass.Focus()
                Exit Sub
            End If
        End If

        qtr.Clear()
    End Sub


    Private Sub dgv_PrdName_CellFormatting(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdName.CellFormatting
        ' SelectionBackColor copies the base background before BackColor is replaced, so a
        ' selected cell keeps the grid's default background with blue text instead of a highlight,
        ' while every cell's normal style becomes yellow with dark green text.
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue
        e.CellStyle.BackColor = Color.FromArgb(255, 255, 128)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub
    ''' <summary>
    ''' Same layout as Show_PrdName but over every PRD_MAS row in PRD_ID order into Q_Line3, with
    ''' NewPrdNameColCount columns and pages of 4 rows to match btn_Upload3 and btn_Download3.
    ''' </summary>
    Private Sub ShowAllPrdNeme()
        Dim StrSql As String
        Dim col_seq As Integer
        Dim row_seq As Integer
        Dim TmpColl As Integer
        Dim TmpRow As Integer
        Dim qtr As New DataSet

        StrSql = "select * from PRD_MAS order by PRD_ID"
        Main_Form.fOraCon.SELECT_SQL_Execute(qtr, StrSql)
        Q_Line3.Clear()

        If qtr.Tables(0).Rows.Count <> 0 Then
            temp_newprdname_quonum = (qtr.Tables(0).Rows.Count - 1) \ NewPrdNameColCount
            TmpColl = (qtr.Tables(0).Rows.Count - 1) Mod NewPrdNameColCount
            TmpRow = ((temp_newprdname_quonum \ 4) + 1) * 4

            For row_seq = 0 To (TmpRow - 1)
                row = Q_Line3.NewRow
                For col_seq = 0 To (NewPrdNameColCount - 1)
                    If (row_seq * NewPrdNameColCount + col_seq) >= qtr.Tables(0).Rows.Count Then
                        row(Format(col_seq, "00")) = ""
                    Else
                        row(Format(col_seq, "00")) = qtr.Tables(0).Rows(row_seq * NewPrdNameColCount + col_seq)("PRD_NAME")
                    End If

                    If row_seq = TmpRow - 1 And col_seq = TmpColl Then
                        Exit For
                    End If
                Next

                Q_Line3.Rows.Add(row)
            Next

            ' Paging buttons are shown only when the products fill more than one 4-row page.
            If qtr.Tables(0).Rows.Count > NewPrdNameColCount * 4 Then
                btn_Upload3.Visible = True
                btn_Download3.Visible = True
            Else
                btn_Upload3.Visible = False
                btn_Download3.Visible = False
            End If
        Else
            btn_Upload3.Visible = False
            btn_Download3.Visible = False
        End If

        qtr.Clear()
    End Sub

    ''' <summary>
    ''' Returns to the edit panel and re-enables every action and the class list, undoing the locks
    ''' set by the add and class-products modes.
    ''' </summary>
    Private Sub btn_PrdInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdInfo.Click
        gpb_EditPrdClass.Visible = True
        gpb_EditPrdClass.Dock = DockStyle.Fill
        gpb_AddPrdClass.Visible = False
        gpb_PrdClass.Visible = False
        btn_PrdInfo.Enabled = True
        btn_AddPrdClass.Enabled = True
        btn_DelPrdClass.Enabled = True
        btn_EditPrdClass.Enabled = True
        btn_PrdClass.Enabled = True
        pnl_PrdClass.Enabled = True

    End Sub
    ''' <summary>
    ''' Saves the edit panel over the PRD_CLASS_DEF row whose code is in txt_Edit_PrdClass, then
    ''' reloads the class grid and restores the selected cell and scroll position.
    ''' </summary>
    Private Sub btn_EditPrdClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_EditPrdClass.Click
        Dim StrSql As String
        Dim qtr As DataSet = New DataSet
        Dim int_PrtFlag As String
        Dim str_SellOut As String
        Dim index_col As Integer
        Dim index_row As Integer

        If Trim(txt_Edit_PrdClass.Text) = "" Then
            Dim fm As New fm_Message(0, "請先點選餐點類別!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Edit_ClassDesc.Text) = "" Then
            Dim fm As New fm_Message(0, "請先點選餐點類別!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If


        ' As in the add path, both flags are built as strings and written quoted.
        If rdi_Edit_SELL_OUT.Checked Then
            str_SellOut = 1
        Else
            str_SellOut = 0
        End If

        If rdi_Edit_PrtEnable.Checked Then
            int_PrtFlag = 1
        Else
            int_PrtFlag = 0
        End If


        StrSql = "Select * From PRD_CLASS_DEF Where CLASS_DESC='" & Replace(Trim(txt_Edit_ClassDesc.Text), "'", "''") & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(qtr, StrSql)

        ' A description already used by another class blocks the save; a match on FPRD_CLASS
        ' itself is allowed, so keeping the same name passes.
        If qtr.Tables(0).Rows.Count > 0 Then
            If qtr.Tables(0).Rows(0)("PRD_CLASS").ToString <> FPRD_CLASS Then
                Dim fm As New fm_Message(0, "此餐別名稱：「" & Trim(txt_Edit_ClassDesc.Text) & "」 資料已存在! 無法修改！請確認!!!", 0)
                With fm
                    .Size = New System.Drawing.Size(400, 150)
                    .lbl_Msg.Size = New System.Drawing.Size(340, 90)
                    .btn_Ok.Location = New System.Drawing.Point(120, 100)
                    .btn_Cancel.Location = New System.Drawing.Point(210, 100)
                End With
                fm.ShowDialog()
                Exit Sub
            End If
        End If

        Dim Otr As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            StrSql = "Update PRD_CLASS_DEF Set CLASS_DESC= '" & Replace(Trim(txt_Edit_ClassDesc.Text), "'", "''") & "' ," & _
                     "PRINT_FLAG= '" & int_PrtFlag & "' ," & _
                     "PRINTER_ID= '" & Replace(Trim(txt_Edit_PrtID.Text), "'", "''") & "'" & _
                     " ,SELL_OUT='" & str_SellOut & "'," & _
                     "REMARKS='" & Replace(Trim(txt_Edit_Remarks.Text), "'", "''") & "'" & _
                     "Where  PRD_CLASS = '" & Replace(Trim(txt_Edit_PrdClass.Text), "'", "''") & "'"
            Main_Form.fOraCon.UPDATE_SQL_TExecute(StrSql, Otr)

            Otr.Commit()

            ShowPrdClass()

            ' lbl_FunMapNo holds two-digit 1-based row then column numbers; "0203" selects row
            ' index 1, column index 2.
            index_col = Val(Mid(lbl_FunMapNo.Text, 3, 2)) - 1
            index_row = Val(Mid(lbl_FunMapNo.Text, 1, 2)) - 1
            dgv_PrdClass(index_col, index_row).Selected = True

            ' Reapplies the saved top row temp_nowindex_Class after the reload so the view stays
            ' on the page being edited.
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_Class

            fm_SuperKeyBoard.Fun_PopupMessage("修改 餐別：「" & Trim(txt_Edit_ClassDesc.Text) & "」 成功!")
            qtr.Clear()

        Catch ex As Exception
            ' After Commit the transaction's Connection is Nothing, so a failure in the reload or
            ' reselection that follows skips Rollback and only shows the error.
            If Otr.Connection IsNot Nothing Then
                Otr.Rollback()
            End If
            Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Switches to add mode: delete, edit, class-products and the class list are disabled so the
    ''' selection cannot change during entry, and the code field is prefilled from Get_TableID3.
    ''' </summary>
    Private Sub btn_AddPrdClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddPrdClass.Click
        gpb_AddPrdClass.Visible = True
        gpb_AddPrdClass.Dock = DockStyle.Fill
        gpb_EditPrdClass.Visible = False
        gpb_PrdClass.Visible = False
        Clean_gpb_AddPrdClass()

        btn_PrdInfo.Enabled = True
        btn_AddPrdClass.Enabled = True
        btn_DelPrdClass.Enabled = False
        btn_EditPrdClass.Enabled = False
        btn_PrdClass.Enabled = False

        pnl_PrdClass.Enabled = False

        txt_Add_PrdClass.Text = Get_TableID3("PRD_CLASS_DEF", "PRD_CLASS", 5)

    End Sub

    ''' <summary>
    ''' After confirmation, takes every product linked to the selected class off the shelf with
    ''' SHELF = 0, then deletes the class and its links in one transaction.
    ''' </summary>
    Private Sub btn_DelPrdClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DelPrdClass.Click
        Dim StrSql As String
        Dim Loop_tr1 As Integer
        Dim str_PrdClass As String
        Dim str_ClassDesc As String
        Dim qtr As DataSet = New DataSet
        Dim DelConfirm As Boolean
        Dim fm_delclass As fm_Message

        If Trim(txt_Edit_PrdClass.Text) = "" Then
            Dim fm As New fm_Message(0, "請先點選餐點類別!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Edit_ClassDesc.Text) = "" Then
            Dim fm As New fm_Message(0, "請先點選餐點類別!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        str_PrdClass = Replace(Trim(txt_Edit_PrdClass.Text), "'", "''")
        str_ClassDesc = Trim(txt_Edit_ClassDesc.Text)

        fm_delclass = New fm_Message(1, "該餐品所屬的餐點均會被下架！確定要刪除餐別：「" & Trim(txt_Edit_ClassDesc.Text) & "」 的設定資料？", 1)

        With fm_delclass
            .Size = New System.Drawing.Size(400, 150)
            .lbl_Msg.Size = New System.Drawing.Size(340, 90)
            .btn_Ok.Location = New System.Drawing.Point(120, 100)
            .btn_Cancel.Location = New System.Drawing.Point(210, 100)
        End With

        If fm_delclass.ShowDialog() = Windows.Forms.DialogResult.OK Then
            DelConfirm = True
        Else
            DelConfirm = False
        End If
        If DelConfirm = True Then
            Dim Otr As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction

            Try
                ' The linked products are read before the PRD_GROUP_DEF rows are deleted because
                ' the join goes through those links; in the other order no products would be
                ' found. A product also linked to another class is still set to SHELF = 0.
                StrSql = "SELECT b.CLASS_DESC,b.PRD_CLASS,a.* " & _
                        "from PRD_MAS a,PRD_CLASS_DEF b,PRD_GROUP_DEF c  " & _
                         "where a.PRD_ID=c.PRD_ID and b.PRD_CLASS=c.PRD_CLASS and b.PRD_CLASS='" & str_PrdClass & "'"

                Main_Form.fOraCon.SELECT_SQL_TExecute(qtr, StrSql, Otr)
                If qtr.Tables(0).Rows.Count > 0 Then
                    For Loop_tr1 = 0 To qtr.Tables(0).Rows.Count - 1
                        StrSql = "Update PRD_MAS Set SHELF = 0 Where  PRD_ID = '" & Replace(qtr.Tables(0).Rows(Loop_tr1)("PRD_ID").ToString, "'", "''") & "'"
                        Main_Form.fOraCon.DELETE_SQL_TExecute(StrSql, Otr)
                    Next
                End If

                StrSql = "Delete From PRD_CLASS_DEF Where PRD_CLASS = '" & str_PrdClass & "'"
                Main_Form.fOraCon.DELETE_SQL_TExecute(StrSql, Otr)

                StrSql = "Delete From PRD_GROUP_DEF Where PRD_CLASS = '" & str_PrdClass & "'"
                Main_Form.fOraCon.DELETE_SQL_TExecute(StrSql, Otr)

                ' Nothing is committed unless the shelf updates and both deletes succeed.
                Otr.Commit()

                ShowPrdClass()

                fm_SuperKeyBoard.Fun_PopupMessage("刪除 餐別：「" & Trim(txt_Edit_ClassDesc.Text) & "」 成功!")
                qtr.Clear()

                Fun_ClickPrdClassList()

            Catch ex As Exception
                ' As in the edit handler, a failure after Commit skips Rollback.
                If Otr.Connection IsNot Nothing Then
                    Otr.Rollback()
                End If
                Dim fm As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                fm.ShowDialog()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Enters class-products mode for the selected class, which FPRD_CLASS must name. Add, delete
    ''' and edit are disabled and the class list locked until btn_PrdInfo_Click re-enables them.
    ''' </summary>
    Private Sub btn_PrdClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdClass.Click
        If FPRD_CLASS = "" Then
            Dim fm As New fm_Message(0, "請先選擇餐別!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        gpb_PrdClass.Visible = True
        gpb_PrdClass.Dock = DockStyle.Fill

        gpb_EditPrdClass.Visible = False
        gpb_AddPrdClass.Visible = False
        btn_PrdInfo.Enabled = True
        btn_AddPrdClass.Enabled = False
        btn_DelPrdClass.Enabled = False
        btn_EditPrdClass.Enabled = False
        btn_PrdClass.Enabled = True


        pnl_PrdClass.Enabled = False
    End Sub

    ''' <summary>
    ''' Closes fm_TrueKeyboard before closing this form.
    ''' </summary>
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        fm_TrueKeyboard.Close()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Scrolls the class grid up one 9-row page, clamping at row 0; from row 9, 9 - 9 = 0 takes the
    ''' second branch and lands on 0.
    ''' </summary>
    Private Sub btn_Upload1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload1.Click
        If (temp_nowindex_Class - 9) > 0 Then
            temp_nowindex_Class = temp_nowindex_Class - 9
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
        ElseIf (temp_nowindex_Class - 9) <= 0 Then
            temp_nowindex_Class = 0
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Scrolls down one 9-row page while the target stays below temp_prdclass_quonum, otherwise
    ''' snaps to the start of the last page. With quonum 20: from 9 it goes to 18; from 18, 27 is
    ''' past 20, so it lands on (20 \ 9) * 9 = 18.
    ''' </summary>
    Private Sub btn_Download1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Download1.Click
        If (temp_nowindex_Class + 9) < temp_prdclass_quonum Then
            temp_nowindex_Class = temp_nowindex_Class + 9
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_Class

        ElseIf (temp_nowindex_Class + 9) >= temp_prdclass_quonum Then
            temp_nowindex_Class = (temp_prdclass_quonum \ 9) * 9
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = (temp_prdclass_quonum \ 9) * 9
        End If
    End Sub

    ''' <summary>
    ''' Same stepping as btn_Upload1_Click for the product grid, with 3-row pages tracked in
    ''' temp_nowindex.
    ''' </summary>
    Private Sub btn_Upload2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload2.Click
        If (temp_nowindex - 3) > 0 Then
            temp_nowindex = temp_nowindex - 3
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf (temp_nowindex - 3) <= 0 Then
            temp_nowindex = 0
            dgv_PrdName.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Pages down 3 rows against temp_prdname_quonum from Show_PrdName; with quonum 7, from 3 it
    ''' goes to 6, and from 6 it stays at (7 \ 3) * 3 = 6.
    ''' </summary>
    Private Sub btn_Download2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Download2.Click
        If (temp_nowindex + 3) < temp_prdname_quonum Then
            temp_nowindex = temp_nowindex + 3
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex

        ElseIf (temp_nowindex + 3) >= temp_prdname_quonum Then
            temp_nowindex = (temp_prdname_quonum \ 3) * 3
            dgv_PrdName.FirstDisplayedScrollingRowIndex = (temp_prdname_quonum \ 3) * 3

        End If
    End Sub

    ''' <summary>
    ''' Pages the all-products grid up by 4 rows, clamping at 0.
    ''' </summary>
    Private Sub btn_Upload3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Upload3.Click
        If (temp_nowindex_newprdname - 4) > 0 Then
            temp_nowindex_newprdname = temp_nowindex_newprdname - 4
            dgv_NewPrdName.FirstDisplayedScrollingRowIndex = temp_nowindex_newprdname

        ElseIf (temp_nowindex_newprdname - 4) <= 0 Then
            temp_nowindex_newprdname = 0
            dgv_NewPrdName.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Pages down by 4 against temp_newprdname_quonum from ShowAllPrdNeme; with quonum 9, from 4 it
    ''' goes to 8, and from 8 it stays at (9 \ 4) * 4 = 8.
    ''' </summary>
    Private Sub btn_Download3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Download3.Click
        If (temp_nowindex_newprdname + 4) < temp_newprdname_quonum Then
            temp_nowindex_newprdname = temp_nowindex_newprdname + 4
            dgv_NewPrdName.FirstDisplayedScrollingRowIndex = temp_nowindex_newprdname

        ElseIf (temp_nowindex_newprdname + 4) >= temp_newprdname_quonum Then
            temp_nowindex_newprdname = (temp_newprdname_quonum \ 4) * 4
            dgv_NewPrdName.FirstDisplayedScrollingRowIndex = (temp_newprdname_quonum \ 4) * 4
        End If
    End Sub
End Class
