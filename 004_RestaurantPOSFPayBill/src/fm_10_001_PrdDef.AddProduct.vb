' Adds new products and saves which flavor classes a product offers, and switches the right-hand
' side of the product form between the add panel (gpb_AddPrd), the edit panel (gpb_PrdInfo) and
' the flavor panel (gpb_FavorGroup). The flavor buttons set SPRD_ID and FPanelKind before opening
' the flavor panel, and the flavor OK and Cancel handlers read FPanelKind to decide which panel to
' return to. Flavor saving walks the grid tables Q_Line3 and Q_Line4 and copies rows staged in
' Q_Line7, so those must be filled before OK is pressed. Each save runs in one OleDb transaction
' on Main_Form.fOraCon.OraCon, which is committed after the last statement or rolled back on any
' exception, with the error text shown in fm_Message.
Partial Public Class fm_10_001_PrdDef
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces all PRD_FLAVOR_DEF rows for SPRD_ID with the rows staged in Q_Line7 for every
    ''' selected grid cell. Q_Line4 marks a selected cell with 1, and Q_Line3 holds that cell's
    ''' class description at the same row and column.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Dim I As Integer
        Dim J As Integer
        Dim k As Integer

        ' Q_Line lists every flavor class and is used only for its row count, which bounds the
        ' grid walk; Q_Line1 receives the class lookup for each selected cell.
        Dim Q_Line As DataSet = New DataSet
        Dim Q_Line1 As DataSet = New DataSet
        Dim tmp_str As String
        DIF_MON_FLAG = False  '先清為未選
        txt_FlavorItemDifMon.Text = ""
        tmp_str = "Select * From FLAVOR_CLASS_DEF order by FLAVOR_CLASS"         '查詢目前所有的「調味類別」
        ' The class list is read outside the transaction, before it begins.
        Main_Form.fOraCon.SELECT_SQL_Execute(Q_Line, tmp_str)

        '從選擇調味項目的布林值表產生所選定的產品調味類別
        Dim MyOleDbT As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction()
        ' The DELETE and every INSERT share MyOleDbT, so either the product's flavor set is fully
        ' replaced or it is left as it was.
        Try

            ' Grid arithmetic, for example 10 flavor classes and 4 columns: quotient (10-1)\4 = 2,
            ' I = 9 Mod 4 = 1, J = ((2\4)+1)*4 = 4. Grid rows 0 to the quotient hold classes; with
            ' no classes Q_Line4 has no rows, so the loops below never run and only the DELETE
            ' takes effect. A FlavorGroupColCount of 0 throws DivideByZeroException, which the
            ' Catch turns into a rollback.
            temp_flaovrgroup_quonum = (Q_Line.Tables(0).Rows.Count - 1) \ FlavorGroupColCount
            I = ((Q_Line.Tables(0).Rows.Count - 1) Mod FlavorGroupColCount)
            J = ((temp_flaovrgroup_quonum \ 4) + 1) * 4

            ' Deleting first lets the same product be saved again without duplicate rows; single
            ' quotes in SPRD_ID are doubled for the SQL literal.
            tmp_str = "DELETE FROM PRD_FLAVOR_DEF where PRD_ID = '" & Replace(SPRD_ID, "'", "''") & "' "
            Main_Form.fOraCon.UPDATE_SQL_TExecute(tmp_str, MyOleDbT)
            Dim TEMP_FLAOVRGROUP_LINENO As Integer
            Dim TEMPLINENO As Integer
            ' Math.Min keeps the row index inside Q_Line4: with a quotient of 2 but only 2 grid
            ' rows, rows 0 to 1 are visited.
            For TEMP_FLAOVRGROUP_LINENO = 0 To Math.Min(temp_flaovrgroup_quonum, Q_Line4.Rows.Count - 1)
                ' Each column of a row is visited, including cells past the last class in the
                ' final row.
                For TEMPLINENO = 0 To FlavorGroupColCount - 1
                    If Q_Line4.Rows(TEMP_FLAOVRGROUP_LINENO)(TEMPLINENO) = 1 Then ' 這是點一下所有類別
                        ' Maps the displayed description back to its FLAVOR_CLASS code; only the
                        ' first returned row is used, and if none is found Rows(0) throws and the
                        ' whole save rolls back.
                        tmp_str = "Select * From FLAVOR_CLASS_DEF WHERE DESCPT = '" & Q_Line3.Rows(TEMP_FLAOVRGROUP_LINENO)(TEMPLINENO) & "'"
                        Main_Form.fOraCon.SELECT_SQL_TExecute(Q_Line1, tmp_str, MyOleDbT)
                        Dim TmpRows() As DataRow
                        ' Filters the staged rows in Q_Line7 to the chosen class; each match
                        ' becomes one INSERT, so a selected class with no staged rows inserts
                        ' nothing.
                        TmpRows = Q_Line7.Select("FLAVOR_CLASS='" & Q_Line1.Tables(0).Rows(0)("FLAVOR_CLASS").ToString & "'")
                        For k = 0 To TmpRows.Length - 1
                            ' IndexOf returns the position of TmpRows(k) itself, so every value
                            ' comes from that staged row; all six columns are written as quoted
                            ' strings.
                            tmp_str = "insert into PRD_FLAVOR_DEF (FLAVOR_CLASS,FLAVOR_ID,DESCPT,PRD_ID,DEFAULTED,DIF_MON) " & _
                                        " values ( '" & Q_Line7.Rows(Q_Line7.Rows.IndexOf(TmpRows(k)))("FLAVOR_CLASS").ToString & _
                                        "','" & Q_Line7.Rows(Q_Line7.Rows.IndexOf(TmpRows(k)))("FLAVOR_ID").ToString & _
                                        "','" & Q_Line7.Rows(Q_Line7.Rows.IndexOf(TmpRows(k)))("DESCPT").ToString & _
                                        "','" & Q_Line7.Rows(Q_Line7.Rows.IndexOf(TmpRows(k)))("PRD_ID").ToString & _
                                        "','" & Q_Line7.Rows(Q_Line7.Rows.IndexOf(TmpRows(k)))("DEFAULTED").ToString & _
                                         "','" & Q_Line7.Rows(Q_Line7.Rows.IndexOf(TmpRows(k)))("DIF_MON").ToString & _
                                        "') "
                            Main_Form.fOraCon.INSERT_SQL_TExecute(tmp_str, MyOleDbT)
                        Next
                    End If
                    If ((TEMP_FLAOVRGROUP_LINENO = J) And (TEMPLINENO = I)) Then
                        Exit For
                    End If
                Next
            Next

            ' The commit is reached only after every INSERT has succeeded.
            MyOleDbT.Commit()
            '顯示新增成功
            Dim fm_msg As New fm_Message(0, "設定成功!!!", 0)
            fm_msg.ShowDialog()
        Catch EX As Exception
            ' The rollback also undoes the DELETE, so the product keeps its previous flavor rows.
            MyOleDbT.Rollback()
            Dim fm_msg As New fm_Message(2, "請連絡系統人員" & EX.Message, 0)
            fm_msg.ShowDialog()

        End Try

        ' The panel is reset after both success and failure.
        btn_SetFlavorClass.ForeColor = Color.DarkGreen
        FSetFlavorClass = 0
        ' "2" is set by btn_Add_FORCE_FLAVOR_Click, so the view returns to the add panel and
        ' FPanelKind goes back to "1"; any other value returns to the edit panel.
        If FPanelKind = "2" Then '==> Addnew 的右邊共用區
            gpb_AddPrd.Visible = True
            gpb_AddPrd.Dock = DockStyle.Fill
            gpb_FavorGroup.Visible = False
            gpb_PrdInfo.Visible = False
            FPanelKind = "1"
            btn_PrdInfo.Enabled = True
            btn_FlavorClass.Enabled = True
            btn_AddPrd.Enabled = True
            btn_EditPrd.Enabled = True
            pnl_PrdClass.Enabled = True
            pnl_PrdName.Enabled = True
        Else
            gpb_PrdInfo.Visible = True
            gpb_PrdInfo.Dock = DockStyle.Fill
            gpb_FavorGroup.Visible = False
            gpb_AddPrd.Visible = False
            btn_PrdInfo.Enabled = True
            btn_FlavorClass.Enabled = True
            btn_AddPrd.Enabled = True
            btn_EditPrd.Enabled = True
            pnl_PrdClass.Enabled = True
            pnl_PrdName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Nothing is written here: clearing Q_Line7 discards the staged flavor rows, so a later OK
    ''' starts with nothing staged.
    ''' </summary>
    Private Sub btn_Flavor_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Flavor_Cancel.Click
        btn_SetFlavorClass.ForeColor = Color.DarkGreen
        FSetFlavorClass = 0
        DIF_MON_FLAG = False  '先清為未選
        Q_Line7.Clear()
        If FPanelKind = "2" Then '==> Addnew 的右邊共用區 更改為不儲存，再度進入調味的行為為編輯，所以也退到編輯畫面
            gpb_AddPrd.Visible = True
            gpb_AddPrd.Dock = DockStyle.Fill
            gpb_FavorGroup.Visible = False
            gpb_PrdInfo.Visible = False
            ' Unlike btn_OK_Click, this branch leaves navigation and both lists disabled, which
            ' keeps the user on the add panel.
            btn_PrdInfo.Enabled = False
            btn_FlavorClass.Enabled = False
            btn_AddPrd.Enabled = False
            btn_EditPrd.Enabled = False
            pnl_PrdClass.Enabled = False
            pnl_PrdName.Enabled = False
            FPanelKind = "1"
        Else
            gpb_PrdInfo.Visible = True
            gpb_PrdInfo.Dock = DockStyle.Fill
            gpb_FavorGroup.Visible = False
            gpb_AddPrd.Visible = False
            btn_PrdInfo.Enabled = True
            btn_FlavorClass.Enabled = True
            btn_AddPrd.Enabled = True
            btn_EditPrd.Enabled = True
            pnl_PrdClass.Enabled = True
            pnl_PrdName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the inputs in a fixed order and stops at the first failure with a message. It then
    ''' rejects an existing ID or name, and finally inserts PRD_MAS and PRD_GROUP_DEF in one
    ''' transaction.
    ''' </summary>
    Private Sub btn_Add_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_OK.Click


        Dim sFoodCoated As String
        Dim iYesNo_TmpPrdAlone As Integer
        Dim iSellOut_TmpPrdAlone As Integer
        Dim iOnShelf_TmpPrdAlone As Integer
        Dim iForceFlavor_TmpPrdAlone As Integer
        Dim iComboOrDrink As Integer '此為 0:餐點，1:套餐，2:飲料
        Dim sItemClass As String
        Dim QRS As DataSet = New DataSet
        Dim Q_Line As DataSet = New DataSet
        Dim tmp_str As String
        Dim iInUse As Integer
        Dim iOnPrtPrompt As Integer
        Dim Rw_Cnt As Integer
        Dim iFreeFlag As Integer
        Dim iChkCurQty As Integer

        ' A product class must be selected first, because FPRD_CLASS becomes the PRD_CLASS of the
        ' group row.
        If Trim(FPRD_CLASS) = "" Then
            Dim fm_msg As New fm_Message(0, "請先點選餐點類別!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        End If

        sItemClass = FPRD_CLASS

        If Trim(txt_Add_PrdClass.Text) = "" Then
            Dim fm_msg As New fm_Message(0, "請輸入「餐別名稱」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Add_PrdID.Text) = "" Then
            Dim fm_msg As New fm_Message(0, "「餐點編號」錯誤，請聯絡管理人!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Add_PrdName.Text) = "" Then
            Dim fm_msg As New fm_Message(0, "請輸入「餐點名稱」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        End If
        If Trim(txt_Add_PrdChName.Text) = "" Then
            Dim fm_msg As New fm_Message(0, "請輸入「餐點簡稱」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Add_Price.Text) = "" Then
            Dim fm_msg As New fm_Message(0, "請輸入「單價」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        End If
        ' This check matters because the price is written into the SQL unquoted at the PRICE
        ' position.
        If Not IsNumeric(Trim(txt_Add_Price.Text)) Then
            Dim fm_msg As New fm_Message(0, "單價請輸入數字!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        End If

        ' Every radio pair from here on follows the same rule: one button must be checked, the
        ' first button maps to 1 and the other maps to 0.
        If rdi_Add_Shelf.Checked = False And rdi_Add_Unshelf.Checked = False Then
            Dim fm_msg As New fm_Message(0, "請選擇「上 / 下架」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            If rdi_Add_Shelf.Checked = True Then
                iOnShelf_TmpPrdAlone = 1
            Else
                iOnShelf_TmpPrdAlone = 0
            End If
        End If

        ' iInUse is stored in ORDER_ALONE.
        If rdi_Add_OrderAloneEnable.Checked = False And rdi_Add_OrderAloneDisable.Checked = False Then
            Dim fm_msg As New fm_Message(0, "請選擇「可否單點」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            If rdi_Add_OrderAloneEnable.Checked = True Then
                iInUse = 1
            Else
                iInUse = 0
            End If
        End If

        If rdi_Add_SELL_OUT.Checked = False And rdi_Add_NonSELL_OUT.Checked = False Then
            Dim fm_msg As New fm_Message(0, "請選擇「是否售完」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            If rdi_Add_SELL_OUT.Checked = True Then
                iSellOut_TmpPrdAlone = 1
            Else
                iSellOut_TmpPrdAlone = 0
            End If
        End If

        If rdi_Add_FreeFlagEnable.Checked = False And rdi_Add_FreeFlagDisable.Checked = False Then
            Dim fm_msg As New fm_Message(0, "請選擇「可否招待」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            If rdi_Add_FreeFlagEnable.Checked = True Then
                iFreeFlag = 1
            Else
                iFreeFlag = 0
            End If
        End If

        If rdi_Add_CHK_CUR_QTY.Checked = False And rdi_Add_NonCHK_CUR_QTY.Checked = False Then
            Dim fm_msg As New fm_Message(0, "請選擇「是否庫存控管」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            If rdi_Add_CHK_CUR_QTY.Checked = True Then
                iChkCurQty = 1
            Else
                iChkCurQty = 0
            End If
        End If

        If rdi_Add_FORCE_FLAVOR.Checked = False And rdi_Add_NonFORCE_FLAVOR.Checked = False Then
            Dim fm_msg As New fm_Message(0, "請選擇「強制調味」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            If rdi_Add_FORCE_FLAVOR.Checked = True Then
                iForceFlavor_TmpPrdAlone = 1
            Else
                iForceFlavor_TmpPrdAlone = 0
            End If
        End If


        If rdi_Add_PrtPrompt.Checked = False And rdi_Add_NonPrtPrompt.Checked = False Then
            Dim fm_msg As New fm_Message(0, "請選擇是否「立即印單」!!!", 0)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            If rdi_Add_PrtPrompt.Checked = True Then
                iOnPrtPrompt = 1
            Else
                iOnPrtPrompt = 0
            End If
        End If


        sFoodCoated = ""

        ' The class "00000" gives COMBO_FLAG 1 and requires a combo class. Any other class gives
        ' COMBO_FLAG 0 and an empty COMBO_CLASS.
        If sItemClass = "00000" Then   '為「套餐」別
            iComboOrDrink = 1
            If Trim(cmb_Add_ComboClass.Text) = "" Then
                Dim fm_msg As New fm_Message(0, "請選擇該套餐的「套餐別」!!!", 0)
                fm_msg.ShowDialog()
                Exit Sub
            Else
                ' Resolves the chosen combo description to its COMBO_CLASS code, which is stored
                ' in sFoodCoated.
                tmp_str = "Select COMBO_CLASS From COMBO_CLASS_DEF Where COMBO_CLASS_DESC = '" & Replace(Trim(cmb_Add_ComboClass.Text), "'", "''") & "' "
                Main_Form.fOraCon.SELECT_SQL_Execute(QRS, tmp_str)

                If QRS.Tables(0).Rows.Count = 0 Then
                    Dim fm_msg As New fm_Message(0, "套餐別：" & Trim(cmb_Add_ComboClass.Text) & "," & "不存在系統設定值中，無法建立！請確認!!!", 0)
                    ' The message box is enlarged and its buttons are moved to fit the longer
                    ' text.
                    fm_msg.Size = New System.Drawing.Size(400, 150)
                    fm_msg.lbl_Msg.Size = New System.Drawing.Size(340, 90)
                    fm_msg.btn_Ok.Location = New System.Drawing.Point(120, 100)
                    fm_msg.btn_Cancel.Location = New System.Drawing.Point(210, 100)
                    fm_msg.ShowDialog()
                    Exit Sub
                Else
                    sFoodCoated = Trim(QRS.Tables(0).Rows(0)("COMBO_CLASS").ToString)
                    ' The rows are cleared because QRS is filled again by the ID check below.
                    QRS.Clear()
                End If
            End If
        Else
            sFoodCoated = ""
            iComboOrDrink = 0
        End If

        tmp_str = "Select * From PRD_MAS Where PRD_ID = '" & Replace(Trim(txt_Add_PrdID.Text), "'", "''") & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(QRS, tmp_str)
        ' The check compares the count with 1, so only a single matching row blocks the insert.
        If QRS.Tables(0).Rows.Count = 1 Then
            Dim fm_msg As New fm_Message(0, "餐點編號：「" & QRS.Tables(0).Rows(0)("PRD_ID").ToString & "」，餐別名稱：「" & QRS.Tables(0).Rows(0)("PRD_NAME").ToString & "」的資料，無法建立！請確認!!!", 0)
            fm_msg.Size = New System.Drawing.Size(400, 150)
            fm_msg.lbl_Msg.Size = New System.Drawing.Size(340, 90)
            fm_msg.btn_Ok.Location = New System.Drawing.Point(120, 100)
            fm_msg.btn_Cancel.Location = New System.Drawing.Point(210, 100)
            fm_msg.ShowDialog()
            Exit Sub
        Else
            QRS.Clear()
            ' Names must be unique as well; an existing name is meant to be linked to a class, not
            ' added again.
            tmp_str = "Select * From PRD_MAS Where PRD_NAME = '" & Replace(Trim(txt_Add_PrdName.Text), "'", "''") & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(QRS, tmp_str)
            If QRS.Tables(0).Rows.Count = 1 Then '餐點名稱：控管
                Dim fm_msg As New fm_Message(0, "餐點名稱：「" & QRS.Tables(0).Rows(0)("PRD_NAME").ToString & "」的資料，已存在！請使用「餐點所屬餐別」功能進行關聯!!!", 0)
                fm_msg.Size = New System.Drawing.Size(400, 150)
                fm_msg.lbl_Msg.Size = New System.Drawing.Size(340, 90)
                fm_msg.btn_Ok.Location = New System.Drawing.Point(120, 100)
                fm_msg.btn_Cancel.Location = New System.Drawing.Point(210, 100)
                fm_msg.ShowDialog()
                Exit Sub
            End If
        End If
        QRS.Clear()
        ' The transaction starts only after every check has passed, and the checks themselves run
        ' outside it.
        Dim MyOleDbT As OleDb.OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction()
        Try
            tmp_str = "Insert Into PRD_MAS " & _
                      "(PRD_ID,PRD_NAME,PRD_CH_NAME,PRICE,SHELF,FREE_FLAG,ORDER_ALONE,PRT_PROMPT,COMBO_FLAG,COMBO_CLASS,FORCE_FLAVOR,SELL_OUT,CHK_CUR_QTY,REMARKS,CREATE_TIME) " & _
                      "Values ('"
            tmp_str = tmp_str & Replace(Trim(txt_Add_PrdID.Text), "'", "''") & "','"
            tmp_str = tmp_str & Replace(Trim(txt_Add_PrdName.Text), "'", "''") & "','"
            tmp_str = tmp_str & Replace(Trim(txt_Add_PrdChName.Text), "'", "''") & "',"
            ' Price and the numeric flags are written unquoted.
            tmp_str = tmp_str & Trim(txt_Add_Price.Text) & ","
            tmp_str = tmp_str & iOnShelf_TmpPrdAlone & ","
            tmp_str = tmp_str & iFreeFlag & ","
            tmp_str = tmp_str & iInUse & ","
            tmp_str = tmp_str & iOnPrtPrompt & ","
            ' From COMBO_CLASS on, the values are quoted strings, including the force-flavor,
            ' sell-out and stock-control flags.
            tmp_str = tmp_str & iComboOrDrink & ",'"
            tmp_str = tmp_str & sFoodCoated & "','"
            tmp_str = tmp_str & iForceFlavor_TmpPrdAlone & "','"
            tmp_str = tmp_str & iSellOut_TmpPrdAlone & "','"
            tmp_str = tmp_str & iChkCurQty & "','"
            tmp_str = tmp_str & Replace(Trim(txt_Add_Remarks.Text), "'", "''") & "',"
            ' SYSDATE stamps CREATE_TIME with the database server's clock.
            tmp_str = tmp_str & "SYSDATE )"
            Main_Form.fOraCon.INSERT_SQL_TExecute(tmp_str, MyOleDbT)

            ' Links the new product to the selected class; FPRD_CLASS is written as it is.
            tmp_str = "Insert Into PRD_GROUP_DEF (PRD_ID,PRD_CLASS) Values ('" & Replace(Trim(txt_Add_PrdID.Text), "'", "''") & "','" & FPRD_CLASS & "' )"
            Main_Form.fOraCon.INSERT_SQL_TExecute(tmp_str, MyOleDbT)
            MyOleDbT.Commit()
            ' The class list is refreshed only after the commit, so the new product appears in it.
            Fun_ClickPrdClassList()

            fm_SuperKeyBoard.Fun_PopupMessage("新增 餐點：「" & Trim(txt_Add_PrdName.Text) & "」 成功!")
            '顯示新增成功

            QRS.Clear()
        Catch EX As Exception
            ' If the group insert fails, the rollback also removes the PRD_MAS row.
            MyOleDbT.Rollback()
            Dim fm_msg As New fm_Message(2, "請連絡系統人員" & EX.Message, 0)
            fm_msg.ShowDialog()
        End Try
        'new 後，不能進行調味設計
        btn_PrdInfo.Enabled = True
        ' This reset runs after both success and failure, so the entered values are cleared and
        ' all three panels are hidden either way.
        btn_FlavorClass.Enabled = False
        btn_AddPrd.Enabled = True
        btn_EditPrd.Enabled = False
        pnl_PrdClass.Enabled = True
        pnl_PrdName.Enabled = True
        Clean_gpb_PrdInfo()
        Clean_gpb_AddPrd()
        gpb_PrdInfo.Visible = False
        gpb_FavorGroup.Visible = False
        gpb_AddPrd.Visible = False

    End Sub

    ''' <summary>
    ''' Copies the trimmed name into the short-name box when the ID box is not empty; an empty name
    ''' produces an empty short name.
    ''' </summary>
    Private Sub btn_Add_NameSyn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_NameSyn.Click
        If Trim(txt_Add_PrdID.Text) <> "" Then
            txt_Add_PrdChName.Text = Trim(txt_Add_PrdName.Text)
        Else
            Dim fm_msg As New fm_Message(0, "請先輸入產品名稱!!!", 0)
            fm_msg.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Opens the flavor panel from the add screen with navigation locked. FPanelKind "2" makes OK
    ''' and Cancel return to the add panel.
    ''' </summary>
    Private Sub btn_Add_FORCE_FLAVOR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add_FORCE_FLAVOR.Click

        '**加鎖住其他項目的動作
        btn_PrdInfo.Enabled = False
        btn_FlavorClass.Enabled = False
        btn_AddPrd.Enabled = False
        btn_EditPrd.Enabled = False
        btn_Flavor_Cancel.Visible = True
        pnl_PrdClass.Enabled = False
        pnl_PrdName.Enabled = False
        '*************
        '
        '**開啟右邊可以編輯的部份
        gpb_FavorGroup.Visible = True
        gpb_FavorGroup.Dock = DockStyle.Fill
        gpb_PrdInfo.Visible = False
        gpb_AddPrd.Visible = False
        FPanelKind = "2"
        ' SPRD_ID must be set before ShowFlavorGroup, and it is the key that btn_OK_Click deletes
        ' and rewrites.
        SPRD_ID = Trim(txt_Add_PrdID.Text)
        ShowFlavorGroup()
    End Sub


    ''' <summary>
    ''' Both branches differ only in btn_EditPrd: it stays disabled when FPanelKind is "3" and is
    ''' enabled otherwise.
    ''' </summary>
    Private Sub btn_AddPrd_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_AddPrd_Cancel.Click
        If FPanelKind = "3" Then '==> Addnew 的右邊共用區
            gpb_PrdInfo.Visible = True
            gpb_PrdInfo.Dock = DockStyle.Fill
            gpb_FavorGroup.Visible = False
            gpb_AddPrd.Visible = False
            btn_PrdInfo.Enabled = True
            btn_FlavorClass.Enabled = False
            btn_AddPrd.Enabled = True
            btn_EditPrd.Enabled = False
            pnl_PrdClass.Enabled = True
            pnl_PrdName.Enabled = True
        Else
            gpb_PrdInfo.Visible = True
            gpb_PrdInfo.Dock = DockStyle.Fill
            gpb_FavorGroup.Visible = False
            gpb_AddPrd.Visible = False
            btn_PrdInfo.Enabled = True
            btn_FlavorClass.Enabled = False
            btn_AddPrd.Enabled = True
            btn_EditPrd.Enabled = True
            pnl_PrdClass.Enabled = True
            pnl_PrdName.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Works like btn_Add_NameSyn_Click but uses the edit fields.
    ''' </summary>
    Private Sub btn_Edit_NameSyn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit_NameSyn.Click
        If Trim(txt_Edit_PrdID.Text) <> "" Then
            txt_Edit_PrdChName.Text = Trim(txt_Edit_PrdName.Text)
        Else
            Dim fm_msg As New fm_Message(0, "請先輸入產品名稱!!!", 0)
            fm_msg.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Edit path to the flavor panel: with FPanelKind "1", OK and Cancel return to gpb_PrdInfo.
    ''' </summary>
    Private Sub btn_Edit_FORCE_FLAVOR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit_FORCE_FLAVOR.Click
        btn_PrdInfo.Enabled = False
        btn_FlavorClass.Enabled = False
        btn_AddPrd.Enabled = False
        btn_EditPrd.Enabled = False
        btn_Flavor_Cancel.Visible = True
        pnl_PrdClass.Enabled = False
        pnl_PrdName.Enabled = False
        gpb_FavorGroup.Visible = True
        gpb_FavorGroup.Dock = DockStyle.Fill
        gpb_PrdInfo.Visible = False
        gpb_AddPrd.Visible = False
        btn_Flavor_Cancel.Visible = True
        '*************
        FPanelKind = "1"  '這是為了右邊可編輯而設計的轉換変數，設定為1
        '****先把口味項目清單按顏色帶出
        SPRD_ID = Trim(txt_Edit_PrdID.Text)
        ShowFlavorGroup()
        Show_FlavorItem(FFLAVOR_CLASS) '先要顯示一般按鈕的顏色，付費的調味品則要底線提醒
        ' Existing definitions are loaded for FPRD_ID after the group and item buttons have been
        ' drawn.
        Read_PRD_FLAVOR_DEF(FPRD_ID)
        ' DIF_MON_FLAG is cleared last, after the existing definitions have been loaded.
        DIF_MON_FLAG = False  '先清為未選
    End Sub

End Class
