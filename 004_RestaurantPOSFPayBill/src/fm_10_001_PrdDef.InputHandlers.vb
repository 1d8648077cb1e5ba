' Handles input on the product maintenance form. The Edit button checks the edit panel, rejects a
' name already used by another product, and updates the PRD_MAS row inside a transaction. After
' the update it reloads the product grid, puts the cursor back on the cell recorded in
' lbl_FunMapNo2 and reloads the panel through Fun_ClickPrdNameList. Each text box's GotFocus
' handler points the shared fm_TrueKeyboard at itself in string or numeric mode. Each pair of
' radio buttons colours its checked option dark red. The flavor grid handlers read the grid's
' source table Q_Line5 and the flavor table Q_Line7 to fill in flavor details and to mark the
' default flavor with an image.
Partial Public Class fm_10_001_PrdDef
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the edit panel, checks that the name is unique, writes every editable column of
    ''' the product back to PRD_MAS, and then restores the grid selection so the user stays on the
    ''' same product.
    ''' </summary>
    Private Sub btn_EditPrd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_EditPrd.Click
        '將畫面餐點資料在DataBase中進行更新

        Dim ds As New DataSet
        Dim strSql_Select, strSql_Update As String
        Dim tra As OleDb.OleDbTransaction
        Dim fm As fm_Message

        ' Both class and ID are empty until a product is picked from the list, so either one being
        ' blank shows the same "pick a product first" message and stops before any database work.
        If Trim(txt_Edit_PrdClass.Text) = "" Then
            fm = New fm_Message(0, "請先點選餐點名稱!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        If Trim(txt_Edit_PrdID.Text) = "" Then
            fm = New fm_Message(0, "請先點選餐點名稱!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        ' The trimmed price must pass IsNumeric, so "12.5" is accepted and "abc" or "" is
        ' rejected; the same trimmed text is later written into the PRICE column.
        If Not IsNumeric(Trim(txt_Edit_Price.Text)) Then '如果不是數值的話
            fm = New fm_Message(0, "單價請輸入數字!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If
        ' Each flag holds "1" only when the first radio button of its pair is checked. If the
        ' "Non"/"Disable" option is checked, or neither option is, as happens after
        ' Clean_gpb_PrdInfo, the flag becomes "0".
        Dim FOrderAlone, FSellOut, FForcedFlavor, FShelf, FPrtPrompt, FFreeFlag, FChkCurQty As String

        If rdi_Edit_OrderAloneEnable.Checked = True Then
            FOrderAlone = 1
        Else : FOrderAlone = 0
        End If
        If rdi_Edit_SELL_OUT.Checked = True Then
            FSellOut = 1
        Else : FSellOut = 0
        End If
        If rdi_Edit_FORCE_FLAVOR.Checked = True Then
            FForcedFlavor = 1
        Else : FForcedFlavor = 0
        End If
        If rdi_Edit_Shelf.Checked = True Then
            FShelf = 1
        Else : FShelf = 0
        End If
        If rdi_Edit_PrtPrompt.Checked = True Then
            FPrtPrompt = 1
        Else : FPrtPrompt = 0
        End If
        If rdi_Edit_FreeFlagEnable.Checked = True Then
            FFreeFlag = 1
        Else : FFreeFlag = 0
        End If
        If rdi_Edit_CHK_CUR_QTY.Checked = True Then
            FChkCurQty = 1
        Else : FChkCurQty = 0
        End If
        'check 此餐點資料是否已存在
        strSql_Select = "Select * From PRD_MAS Where PRD_NAME = '" & Replace(Trim(txt_Edit_PrdName.Text), "'", "''") & "'"
        ' Looks up the trimmed new name, with single quotes doubled. A match whose PRD_ID differs
        ' from FPRD_ID means another product already uses the name, so the edit is refused. A
        ' match on the same product lets it keep its own name. Only the first returned row is
        ' compared.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, strSql_Select)
        If ds.Tables(0).Rows.Count > 0 Then
            If ds.Tables(0).Rows(0).Item("PRD_ID").ToString <> FPRD_ID Then
                fm = New fm_Message(0, "此餐點名稱：「" & ds.Tables(0).Rows(0).Item("PRD_NAME").ToString & "」 資料已存在!無法修改！請確認!!!", 0)
                ' Enlarges the message box and moves its buttons so the longer message, which
                ' includes the clashing name, fits.
                With fm
                    .Size = New System.Drawing.Size(400, 150)
                    .lbl_Msg.Size = New System.Drawing.Size(340, 90)
                    .btn_Ok.Location = New Point(120, 100)
                    .btn_Cancel.Location = New Point(210, 100)
                End With
                fm.ShowDialog()
                Exit Sub
            End If
        End If
        ' Empties the DataSet so it can be reused after the update.
        ds.Clear()

        'Update PRD_MAS Table 
        tra = Main_Form.fOraCon.OraCon.BeginTransaction

        ' The UPDATE runs under transaction tra, which was started on the shared connection. The
        ' commit happens only after the statement succeeds, and any exception inside this block
        ' goes to the rollback path below.
        Try
            ' Builds one UPDATE that sets the names, price, all seven flags, combo class, print
            ' title and remarks. Text values have single quotes doubled. The WHERE clause matches
            ' the PRD_ID shown in the edit panel.
            strSql_Update = "Update PRD_MAS Set PRD_NAME = '" & _
                               Replace(txt_Edit_PrdName.Text, "'", "''") & "' ,PRD_CH_NAME= '" & _
                               Replace(txt_Edit_PrdChName.Text, "'", "''") & "' ,PRICE= '" & _
                                Trim(txt_Edit_Price.Text) & "' ,ORDER_ALONE= '" & _
                                FOrderAlone & "' ,FREE_FLAG='" & _
                                FFreeFlag & "',SHELF='" & _
                                FShelf & "',COMBO_CLASS='" & _
                                Replace(Trim(cmb_Edit_ComboClass.Text), "'", "''") & "' ,PRT_PROMPT= '" & _
                                FPrtPrompt & "',CHK_CUR_QTY= '" & _
                                FChkCurQty & "' ,PRT_CLASS_LST= '" & _
                                Replace(Trim(txt_Edit_PrtTitle.Text), "'", "''") & "' ,FORCE_FLAVOR= '" & _
                                FForcedFlavor & "' ,SELL_OUT= '" & _
                                FSellOut & "' ,REMARKS= '" & _
                                Replace(txt_Edit_Remarks.Text, "'", "''") & "'" & _
                               "Where  PRD_ID = '" & Replace(txt_Edit_PrdID.Text, "'", "''") & "'"
            ' The transaction is passed in so the statement runs inside tra instead of committing
            ' on its own.
            Main_Form.fOraCon.UPDATE_SQL_TExecute(strSql_Update, tra)
            tra.Commit()

            ' Reloads the product grid for the current class FPRD_CLASS so the changed name and
            ' flags show up.
            Show_PrdName(FPRD_CLASS)

            If dgv_PrdName.RowCount > 0 Then
                ' lbl_FunMapNo2 holds the selected position as four 1-based digits: two for the
                ' row, then two for the column. For "0305", Mid(...,3,2) gives "05", so the column
                ' index is 4, and Mid(...,1,2) gives "03", so the row index is 2.
                Dim temp_columnindex As Integer = Val(Mid(lbl_FunMapNo2.Text, 3, 2)) - 1
                Dim temp_rowindex As Integer = Val(Mid(lbl_FunMapNo2.Text, 1, 2)) - 1
                ' Makes that cell current again and scrolls so its row is the first one visible;
                ' this is skipped when the reloaded grid has no rows.
                dgv_PrdName.CurrentCell = dgv_PrdName(temp_columnindex, temp_rowindex)
                dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_rowindex
            End If
            ' Shows a brief success popup with the trimmed product name.
            fm_SuperKeyBoard.Fun_PopupMessage("修改 餐點：「" & Trim(txt_Edit_PrdName.Text) & "」 成功!")
            ds.Clear()
            ' Called after the grid selection is restored, so it works on the same product that
            ' was just saved.
            Fun_ClickPrdNameList()
        Catch ex As Exception
            ' After Commit, an ADO.NET transaction's Connection becomes Nothing. An exception
            ' raised during the refresh steps after the commit therefore skips Rollback, which
            ' would otherwise throw on a finished transaction.
            If tra.Connection IsNot Nothing Then tra.Rollback()
            ' Message type 2 shows the exception text after the prompt to contact system staff.
            Dim fm2 As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fm2.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Opens the on-screen keyboard. Which control it types into is set by the GotFocus handlers
    ''' below.
    ''' </summary>
    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click

        fm_TrueKeyboard.Show()

    End Sub

    ''' <summary>
    ''' When a text box gains focus, it becomes the keyboard's target through obj, and NumStrFlag
    ''' sets the mode. "STR" is used for names and remarks.
    ''' </summary>
    Private Sub txt_Add_PrdName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_PrdName.GotFocus

        fm_TrueKeyboard.obj = txt_Add_PrdName
        fm_TrueKeyboard.NumStrFlag = "STR"

    End Sub

    Private Sub txt_Add_PrdChName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_PrdChName.GotFocus

        fm_TrueKeyboard.obj = txt_Add_PrdChName
        fm_TrueKeyboard.NumStrFlag = "STR"

    End Sub

    ''' <summary>
    ''' Price fields use "NUM" mode because btn_EditPrd_Click requires a numeric price.
    ''' </summary>
    Private Sub txt_Add_Price_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_Price.GotFocus

        fm_TrueKeyboard.obj = txt_Add_Price
        fm_TrueKeyboard.NumStrFlag = "NUM"

    End Sub

    Private Sub txt_Add_Remarks_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_Remarks.GotFocus

        fm_TrueKeyboard.obj = txt_Add_Remarks
        fm_TrueKeyboard.NumStrFlag = "STR"

    End Sub

    ''' <summary>
    ''' Edit panel text boxes register with the keyboard in the same way as the Add panel ones.
    ''' </summary>
    Private Sub txt_Edit_PrdName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_PrdName.GotFocus

        fm_TrueKeyboard.obj = txt_Edit_PrdName
        fm_TrueKeyboard.NumStrFlag = "STR"

    End Sub

    Private Sub txt_Edit_PrdChName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_PrdChName.GotFocus

        fm_TrueKeyboard.obj = txt_Edit_PrdChName
        fm_TrueKeyboard.NumStrFlag = "STR"

    End Sub

    ''' <summary>
    ''' The edit price uses "NUM" for the same reason as the add price.
    ''' </summary>
    Private Sub txt_Edit_Price_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_Price.GotFocus

        fm_TrueKeyboard.obj = txt_Edit_Price
        fm_TrueKeyboard.NumStrFlag = "NUM"

    End Sub

    Private Sub txt_Edit_Remarks_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Edit_Remarks.GotFocus

        fm_TrueKeyboard.obj = txt_Edit_Remarks
        fm_TrueKeyboard.NumStrFlag = "STR"

    End Sub

    ''' <summary>
    ''' The flavor difference amount is also numeric, so it uses "NUM" mode.
    ''' </summary>
    Private Sub txt_FlavorItemDifMon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_FlavorItemDifMon.GotFocus

        fm_TrueKeyboard.obj = txt_FlavorItemDifMon
        fm_TrueKeyboard.NumStrFlag = "NUM"

    End Sub

    ''' <summary>
    ''' In each pair, the checked option turns DarkRed and its partner is reset to the default
    ''' colour (64, 0, 64). The Else branch resets this button's own colour when it is unchecked,
    ''' including when a Clean_ routine clears it.
    ''' </summary>
    Private Sub rdi_Add_Shelf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_Shelf.CheckedChanged

        If rdi_Add_Shelf.Checked = True Then
            rdi_Add_Shelf.ForeColor = Color.DarkRed
            rdi_Add_Unshelf.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Add_Shelf.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Mirror of the Shelf handler: checking Unshelf highlights it and resets Shelf to the default
    ''' colour.
    ''' </summary>
    Private Sub rdi_Add_Unshelf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_Unshelf.CheckedChanged

        If rdi_Add_Unshelf.Checked = True Then
            rdi_Add_Shelf.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Add_Unshelf.ForeColor = Color.DarkRed
        Else
            rdi_Add_Unshelf.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the order-alone pair on the Add panel.
    ''' </summary>
    Private Sub rdi_Add_OrderAloneEnable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_OrderAloneEnable.CheckedChanged

        If rdi_Add_OrderAloneEnable.Checked = True Then
            rdi_Add_OrderAloneEnable.ForeColor = Color.DarkRed
            rdi_Add_OrderAloneDisable.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Add_OrderAloneEnable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Add_OrderAloneDisable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_OrderAloneDisable.CheckedChanged

        If rdi_Add_OrderAloneDisable.Checked = True Then
            rdi_Add_OrderAloneEnable.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Add_OrderAloneDisable.ForeColor = Color.DarkRed
        Else
            rdi_Add_OrderAloneDisable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the sell-out pair on the Add panel.
    ''' </summary>
    Private Sub rdi_Add_SELL_OUT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_SELL_OUT.CheckedChanged

        If rdi_Add_SELL_OUT.Checked = True Then
            rdi_Add_SELL_OUT.ForeColor = Color.DarkRed
            rdi_Add_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Add_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Add_NonSELL_OUT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_NonSELL_OUT.CheckedChanged

        If rdi_Add_NonSELL_OUT.Checked = True Then
            rdi_Add_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Add_NonSELL_OUT.ForeColor = Color.DarkRed
        Else
            rdi_Add_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the free-flag pair on the Add panel.
    ''' </summary>
    Private Sub rdi_Add_FreeFlagEnable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_FreeFlagEnable.CheckedChanged

        If rdi_Add_FreeFlagEnable.Checked = True Then
            rdi_Add_FreeFlagEnable.ForeColor = Color.DarkRed
            rdi_Add_FreeFlagDisable.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Add_FreeFlagEnable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Add_FreeFlagDisable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_FreeFlagDisable.CheckedChanged

        If rdi_Add_FreeFlagDisable.Checked = True Then
            rdi_Add_FreeFlagEnable.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Add_FreeFlagDisable.ForeColor = Color.DarkRed
        Else
            rdi_Add_FreeFlagDisable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the forced-flavor pair on the Add panel.
    ''' </summary>
    Private Sub rdi_Add_FORCE_FLAVOR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_FORCE_FLAVOR.CheckedChanged

        If rdi_Add_FORCE_FLAVOR.Checked = True Then
            rdi_Add_FORCE_FLAVOR.ForeColor = Color.DarkRed
            rdi_Add_NonFORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Add_FORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Add_NonFORCE_FLAVOR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_NonFORCE_FLAVOR.CheckedChanged

        If rdi_Add_NonFORCE_FLAVOR.Checked = True Then
            rdi_Add_FORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Add_NonFORCE_FLAVOR.ForeColor = Color.DarkRed
        Else
            rdi_Add_NonFORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' The Edit panel pairs follow the same rule. The checked state of their first buttons is what
    ''' btn_EditPrd_Click turns into "1"/"0" flags.
    ''' </summary>
    Private Sub rdi_Edit_Shelf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_Shelf.CheckedChanged

        If rdi_Edit_Shelf.Checked = True Then
            rdi_Edit_Shelf.ForeColor = Color.DarkRed
            rdi_Edit_Unshelf.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Edit_Shelf.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Edit_Unshelf_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_Unshelf.CheckedChanged

        If rdi_Edit_Unshelf.Checked = True Then
            rdi_Edit_Shelf.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Edit_Unshelf.ForeColor = Color.DarkRed
        Else
            rdi_Edit_Unshelf.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the order-alone pair on the Edit panel.
    ''' </summary>
    Private Sub rdi_Edit_OrderAloneEnable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_OrderAloneEnable.CheckedChanged

        If rdi_Edit_OrderAloneEnable.Checked = True Then
            rdi_Edit_OrderAloneEnable.ForeColor = Color.DarkRed
            rdi_Edit_OrderAloneDisable.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Edit_OrderAloneEnable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Edit_OrderAloneDisable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_OrderAloneDisable.CheckedChanged

        If rdi_Edit_OrderAloneDisable.Checked = True Then
            rdi_Edit_OrderAloneEnable.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Edit_OrderAloneDisable.ForeColor = Color.DarkRed
        Else
            rdi_Edit_OrderAloneDisable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the sell-out pair on the Edit panel.
    ''' </summary>
    Private Sub rdi_Edit_SELL_OUT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_SELL_OUT.CheckedChanged

        If rdi_Edit_SELL_OUT.Checked = True Then
            rdi_Edit_SELL_OUT.ForeColor = Color.DarkRed
            rdi_Edit_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Edit_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Edit_NonSELL_OUT_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_NonSELL_OUT.CheckedChanged

        If rdi_Edit_NonSELL_OUT.Checked = True Then
            rdi_Edit_SELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Edit_NonSELL_OUT.ForeColor = Color.DarkRed
        Else
            rdi_Edit_NonSELL_OUT.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the free-flag pair on the Edit panel.
    ''' </summary>
    Private Sub rdi_Edit_FreeFlagEnable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_FreeFlagEnable.CheckedChanged

        If rdi_Edit_FreeFlagEnable.Checked = True Then
            rdi_Edit_FreeFlagEnable.ForeColor = Color.DarkRed
            rdi_Edit_FreeFlagDisable.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Edit_FreeFlagEnable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Edit_FreeFlagDisable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_FreeFlagDisable.CheckedChanged

        If rdi_Edit_FreeFlagDisable.Checked = True Then
            rdi_Edit_FreeFlagEnable.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Edit_FreeFlagDisable.ForeColor = Color.DarkRed
        Else
            rdi_Edit_FreeFlagDisable.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the forced-flavor pair on the Edit panel.
    ''' </summary>
    Private Sub rdi_Edit_FORCE_FLAVOR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_FORCE_FLAVOR.CheckedChanged

        If rdi_Edit_FORCE_FLAVOR.Checked = True Then
            rdi_Edit_FORCE_FLAVOR.ForeColor = Color.DarkRed
            rdi_Edit_NonFORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Edit_FORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Edit_NonFORCE_FLAVOR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_NonFORCE_FLAVOR.CheckedChanged

        If rdi_Edit_NonFORCE_FLAVOR.Checked = True Then
            rdi_Edit_FORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Edit_NonFORCE_FLAVOR.ForeColor = Color.DarkRed
        Else
            rdi_Edit_NonFORCE_FLAVOR.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Empties every edit field and unchecks both buttons of every pair. With class and ID blank,
    ''' btn_EditPrd_Click refuses to save until a product is picked again. The unchecking also fires
    ''' the CheckedChanged handlers, which reset the colours.
    ''' </summary>
    Private Sub Clean_gpb_PrdInfo()
        '清空修改Panel裡面資料
        txt_Edit_PrdClass.Text = ""
        txt_Edit_PrdID.Text = ""
        txt_Edit_PrdName.Text = ""
        txt_Edit_PrdChName.Text = ""
        txt_Edit_Price.Text = ""
        txt_Edit_Remarks.Text = ""
        cmb_Edit_ComboClass.Text = ""
        txt_Edit_PrtTitle.Text = ""
        rdi_Edit_Shelf.Checked = False
        rdi_Edit_Unshelf.Checked = False
        rdi_Edit_OrderAloneEnable.Checked = False
        rdi_Edit_OrderAloneDisable.Checked = False
        rdi_Edit_SELL_OUT.Checked = False
        rdi_Edit_NonSELL_OUT.Checked = False
        rdi_Edit_FreeFlagEnable.Checked = False
        rdi_Edit_FreeFlagDisable.Checked = False
        rdi_Edit_FORCE_FLAVOR.Checked = False
        rdi_Edit_NonFORCE_FLAVOR.Checked = False
        rdi_Edit_CHK_CUR_QTY.Checked = False
        rdi_Edit_NonCHK_CUR_QTY.Checked = False
        rdi_Edit_PrtPrompt.Checked = False
        rdi_Edit_NonPrtPrompt.Checked = False

    End Sub

    ''' <summary>
    ''' Does the same for the Add panel, leaving every pair with no option selected and the default
    ''' colours.
    ''' </summary>
    Private Sub Clean_gpb_AddPrd()
        '清空新增Panel裡面資料 
        txt_Add_PrdClass.Text = ""
        txt_Add_PrdID.Text = ""
        txt_Add_PrdName.Text = ""
        txt_Add_PrdChName.Text = ""
        txt_Add_Price.Text = ""
        txt_Add_Remarks.Text = ""
        cmb_Add_ComboClass.Text = ""
        txt_Add_PrtTitle.Text = ""
        rdi_Add_Shelf.Checked = False
        rdi_Add_Unshelf.Checked = False
        rdi_Add_OrderAloneEnable.Checked = False
        rdi_Add_OrderAloneDisable.Checked = False
        rdi_Add_SELL_OUT.Checked = False
        rdi_Add_NonSELL_OUT.Checked = False
        rdi_Add_FreeFlagEnable.Checked = False
        rdi_Add_FreeFlagDisable.Checked = False
        rdi_Add_FORCE_FLAVOR.Checked = False
        rdi_Add_NonFORCE_FLAVOR.Checked = False
        rdi_Add_CHK_CUR_QTY.Checked = False
        rdi_Add_NonCHK_CUR_QTY.Checked = False
        rdi_Add_PrtPrompt.Checked = False
        rdi_Add_NonPrtPrompt.Checked = False

    End Sub

    ''' <summary>
    ''' Same colouring rule for the stock-check pair on the Add panel.
    ''' </summary>
    Private Sub rdi_Add_CHK_CUR_QTY_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_CHK_CUR_QTY.CheckedChanged

        If rdi_Add_CHK_CUR_QTY.Checked = True Then
            rdi_Add_CHK_CUR_QTY.ForeColor = Color.DarkRed
            rdi_Add_NonCHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Add_CHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Add_NonCHK_CUR_QTY_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Add_NonCHK_CUR_QTY.CheckedChanged

        If rdi_Add_NonCHK_CUR_QTY.Checked = True Then
            rdi_Add_CHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Add_NonCHK_CUR_QTY.ForeColor = Color.DarkRed
        Else
            rdi_Add_NonCHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Same colouring rule for the stock-check pair on the Edit panel. The first button drives
    ''' FChkCurQty in btn_EditPrd_Click.
    ''' </summary>
    Private Sub rdi_Edit_CHK_CUR_QTY_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_CHK_CUR_QTY.CheckedChanged

        If rdi_Edit_CHK_CUR_QTY.Checked = True Then
            rdi_Edit_CHK_CUR_QTY.ForeColor = Color.DarkRed
            rdi_Edit_NonCHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
        Else
            rdi_Edit_CHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    Private Sub rdi_Edit_NonCHK_CUR_QTY_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdi_Edit_NonCHK_CUR_QTY.CheckedChanged

        If rdi_Edit_NonCHK_CUR_QTY.Checked = True Then
            rdi_Edit_CHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
            rdi_Edit_NonCHK_CUR_QTY.ForeColor = Color.DarkRed
        Else
            rdi_Edit_NonCHK_CUR_QTY.ForeColor = Color.FromArgb(64, 0, 64)
        End If

    End Sub

    ''' <summary>
    ''' Clicking a flavor cell looks up its name in Q_Line7 within the current class FFLAVOR_CLASS.
    ''' It stores the flavor's ID and amount through Get_Dsc, sets DIF_MON_FLAG and shows the
    ''' difference amount. Clicking a header reloads the full flavor list.
    ''' </summary>
    Private Sub dgv_FlavorItem_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_FlavorItem.CellClick
        '取得該口味資料，並顯示此口味的差異金額
        Dim temp As DataRow()


        ' Q_Line5 is the grid's source table, so the current row and column index give the clicked
        ' flavor name. That name is matched against DESCPT in Q_Line7, limited to the current
        ' flavor class.
        temp = Q_Line7.Select("FLAVOR_CLASS='" & FFLAVOR_CLASS & "' and DESCPT='" & _
                              Q_Line5.Rows(dgv_FlavorItem.CurrentRow.Index).Item(dgv_FlavorItem.CurrentCell.ColumnIndex) & "' ")

        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            ' Only non-null, non-empty cells are treated as a flavor, so blank cells in a partly
            ' filled row change nothing.
            If Not IsDBNull(dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value) AndAlso dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value <> "" Then
                FFLAVOR_ID = Get_Dsc("FLAVOR_ID", "FLAVOR_ID_DEF", "DESCPT",
                                     dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value)
                FFLAVOR_MON = Get_Dsc("DIF_MON", "FLAVOR_ID_DEF", "DESCPT",
                                     dgv_FlavorItem.CurrentRow.Cells(e.ColumnIndex).Value)
                DIF_MON_FLAG = True
                ' IndexOf(temp(0)) finds the first matching Q_Line7 row, and its DIF_MON is put in
                ' the text box for editing.
                txt_FlavorItemDifMon.Text = Q_Line7.Rows(Q_Line7.Rows.IndexOf(temp(0)))("DIF_MON")
            End If
        Else
            ' Header clicks have a row or column index of -1; they clear the filter and list every
            ' flavor.
            Show_FlavorItem("") '按在空白區時選擇全部查詢

        End If

    End Sub

    ''' <summary>
    ''' Draws an image on the cell holding the default flavor of the current class. Other cells are
    ''' left to the grid's normal painting.
    ''' </summary>
    Private Sub dgv_FlavorItem_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_FlavorItem.CellPainting
        Dim temp As DataRow()
        Try
            If Not IsDBNull(Q_Line5.Rows(e.RowIndex)(e.ColumnIndex)) Then
                ' The default is the Q_Line7 row in FFLAVOR_CLASS with DEFAULTED='1'. If there is
                ' none, tempDefaulted is "" and, because of the non-empty check below, no cell is
                ' marked.
                temp = Q_Line7.Select("FLAVOR_CLASS='" & FFLAVOR_CLASS & "' and DEFAULTED='1' ")
                If temp.Length < 1 Then
                    tempDefaulted = ""
                Else
                    tempDefaulted = Q_Line7.Rows(Q_Line7.Rows.IndexOf(temp(0)))("DESCPT").ToString
                End If

                ' Only a non-empty cell whose text equals the default flavor's DESCPT gets the
                ' custom painting.
                If Q_Line5.Rows(e.RowIndex)(e.ColumnIndex).ToString = tempDefaulted And Q_Line5.Rows(e.RowIndex)(e.ColumnIndex).ToString <> "" Then
                    ' Paints only the background parts the grid asked for, so the image sits on
                    ' top of the background.
                    Dim flag As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
                    e.Paint(e.ClipBounds, flag)
                    ' Centres the image with a fixed 25-pixel offset from the middle of the cell,
                    ' 2 pixels below its top. For a cell at X 100 and width 80, x = 100 + 40 - 25
                    ' = 115.
                    Dim x As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 25
                    Dim y As Integer = e.CellBounds.Y + 2
                    e.Graphics.DrawImage(cellBackImage1, x, y)
                    ' Paints the remaining requested parts, such as text and borders, over the
                    ' image. Handled = True then stops the grid from painting the cell again and
                    ' covering the image.
                    Dim paintParts As DataGridViewPaintParts = e.PaintParts And Not flag
                    e.Paint(e.ClipBounds, paintParts)
                    e.Handled = True
                End If
            End If
            ' Cleared after every cell so the next cell's comparison starts from the value looked
            ' up for that cell.
            tempDefaulted = ""
        Catch ex As Exception
            ' Any exception raised while painting is shown in a message box instead of being
            ' passed to the grid.
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

End Class
