''' <summary>
''' Lets the user export database tables to a dump file with the exp command-line tool, and edit the
''' schedule for daily backups. On Load, the form lists every table from USER_TABLES in a paged
''' grid. Clicks in the grid toggle each row's Check_Flag between "0" and "1", and a custom painter
''' draws a matching icon for that flag. btn_OK_Click builds an exp command, either for the whole
''' owner or for the flagged tables, and judges success by whether the output file exists. The
''' second tab reads one DB_BACKUP row and writes it back inside a transaction after checking the
''' number of days to keep backups.
''' </summary>
Public Class fm_41_001_ExportDataBase
    ''' <summary>
    ''' Holds the grid's data: Check (an icon-only column), Check_Flag ("0"/"1" selection state) and
    ''' TABLE_NAME. Check_Flag drives both the cell painting and which tables get exported.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    Dim row As DataRow
    Dim column As DataColumn
    ''' <summary>
    ''' temp_nowindex_TableList is the first row index shown by the Up/Down paging.
    ''' temp_TableList_quonum is the total table count, set in Load.
    ''' </summary>
    Dim temp_nowindex_TableList As Integer = 0, temp_TableList_quonum As Integer
    ''' <summary>
    ''' Rows per page, set to 10 in Load. It is used both for the row height and for the paging
    ''' step.
    ''' </summary>
    Dim temp_TableCount As Integer
    Dim STime As String
    ''' <summary>
    ''' Filled by Get_Priv in Load. Only pbExec is read, to show or hide the export button.
    ''' </summary>
    Dim pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

    Private Sub CreatTable_Q_Line1()
        ' Adding a column name that already exists would throw, so the columns are built only on
        ' the first call.
        If Q_Line1.Columns.Count > 0 Then Exit Sub
        '第一行欄位建立
        column = New DataColumn()
        ' The Check column is never filled with data. Its cells are drawn entirely by
        ' dgv_TableList_CellPainting.
        column.DataType = Type.GetType("System.Object")
        column.ColumnName = "Check"
        column.AutoIncrement = False
        column.Caption = "圖示"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn()
        column.DataType = Type.GetType("System.String")
        column.ColumnName = "Check_Flag"
        column.AutoIncrement = False
        column.Caption = "註記"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn()
        column.DataType = Type.GetType("System.String")
        column.ColumnName = "TABLE_NAME"
        column.AutoIncrement = False
        column.Caption = "資料表名稱"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        dgv_TableList.DataSource = Q_Line1
    End Sub

    Private Sub btn_End_Click(sender As System.Object, e As System.EventArgs) Handles btn_End.Click, btn_End2.Click
        Me.Close()
    End Sub

    Private Sub fm_41_001_ExportDataBase_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim DsTemp As New DataSet
        Dim Sql As String

        'Backup time
        cmb_Backup_Hour.Items.Clear()
        cmb_Backup_Hour.Items.Clear()
        For I = 0 To 23
            cmb_Backup_Hour.Items.Add(Format(I, "00"))
        Next
        cmb_Backup_Min.Items.Clear()
        cmb_Backup_Min.Items.Clear()
        For I = 0 To 59
            cmb_Backup_Min.Items.Add(Format(I, "00"))
        Next

        ' Rows are cleared before the column check so the list is always rebuilt from an empty
        ' table.
        Q_Line1.Rows.Clear()
        CreatTable_Q_Line1()
        temp_TableCount = 10
        ' Sizes rows so exactly one page fits. For example, a 330 px grid with a 30 px header
        ' gives (330-30)/10 = 30 px per row.
        dgv_TableList.RowTemplate.Height = (dgv_TableList.Height - dgv_TableList.ColumnHeadersHeight) / temp_TableCount
        Sql = "select * from USER_TABLES" & _
        " order by TABLE_NAME"
        ' Each table in the current schema becomes one unflagged row, in name order.
        Main_Form.fOraCon.SELECT_SQL_Execute(DsTemp, Sql)
        If DsTemp.Tables(0).Rows.Count > 0 Then
            For I = 0 To DsTemp.Tables(0).Rows.Count - 1
                row = Q_Line1.NewRow
                ' "CHECK_FLAG" still finds the "Check_Flag" column because DataTable column lookup
                ' falls back to a case-insensitive match.
                row("CHECK_FLAG") = "0"
                row("TABLE_NAME") = DsTemp.Tables(0).Rows(I).Item("TABLE_NAME").ToString.Trim
                Q_Line1.Rows.Add(row)
            Next
        End If
        ' Stored for btn_Down_Click, which uses it to find the last page.
        temp_TableList_quonum = DsTemp.Tables(0).Rows.Count

        rob_AllData.BackgroundImage = img_RadioBtn.Images(0)
        rob_ChoiceTable.BackgroundImage = img_RadioBtn.Images(0)
        ' Both icons are reset first. Setting Checked then raises CheckedChanged, which marks this
        ' option and hides the table group.
        rob_AllData.Checked = True

        Get_Priv("P1-38-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        ' Export is only possible when the user holds the execute privilege for this function
        ' code.
        Me.btn_OK.Visible = pbExec

    End Sub
    Private Sub rob_AllData_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rob_AllData.CheckedChanged
        If rob_AllData.Checked = True Then
            rob_AllData.BackgroundImage = img_RadioBtn.Images(1)
            rob_ChoiceTable.BackgroundImage = img_RadioBtn.Images(0)
            gpb_TableName.Visible = False
        End If
    End Sub

    Private Sub rob_ChoiceTable_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rob_ChoiceTable.CheckedChanged
        If rob_ChoiceTable.Checked = True Then
            rob_AllData.BackgroundImage = img_RadioBtn.Images(0)
            rob_ChoiceTable.BackgroundImage = img_RadioBtn.Images(1)
            gpb_TableName.Visible = True
        End If
    End Sub

    Private Sub btn_Up_Click(sender As System.Object, e As System.EventArgs) Handles btn_Up.Click
        If dgv_TableList.RowCount = 0 Then Exit Sub
        ' Steps back one page, clamping at zero. From index 25 it moves to 15; from index 10,
        ' 10-10 = 0 falls to the else branch and shows row 0.
        If (temp_nowindex_TableList - temp_TableCount) > 0 Then
            temp_nowindex_TableList = temp_nowindex_TableList - temp_TableCount
            dgv_TableList.FirstDisplayedScrollingRowIndex = temp_nowindex_TableList
        ElseIf (temp_nowindex_TableList - temp_TableCount) <= 0 Then
            temp_nowindex_TableList = 0
            dgv_TableList.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    Private Sub btn_Down_Click(sender As System.Object, e As System.EventArgs) Handles btn_Down.Click
        If dgv_TableList.RowCount = 0 Then Exit Sub
        ' Steps forward one page while a full step stays inside the list. With 23 tables, index 10
        ' moves to 20. From 20, 30 >= 23, so the grid shows row ((23-1)\10)*10 = 20, the start of
        ' the last page, and the index is left unchanged.
        If (temp_nowindex_TableList + temp_TableCount) < temp_TableList_quonum Then
            temp_nowindex_TableList = temp_nowindex_TableList + temp_TableCount
            dgv_TableList.FirstDisplayedScrollingRowIndex = temp_nowindex_TableList
        ElseIf (temp_nowindex_TableList + temp_TableCount) >= temp_TableList_quonum Then
            dgv_TableList.FirstDisplayedScrollingRowIndex = ((temp_TableList_quonum - 1) \ temp_TableCount) * temp_TableCount
        End If
    End Sub

    Private Sub dgv_TableList_CellFormatting(sender As Object, e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_TableList.CellFormatting
        ' Selected rows show pink with blue text instead of the default selection colours.
        e.CellStyle.SelectionBackColor = Color.Pink
        e.CellStyle.SelectionForeColor = Color.Blue
    End Sub

    Private Sub dgv_TableList_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_TableList.CellClick
        If e.RowIndex < 0 Then Exit Sub
        ' Toggles the flag with a click anywhere in the row. Header clicks (row -1) are ignored
        ' above.
        If dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "0" Then
            dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "1"
        ElseIf dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "1" Then
            dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value = "0"
        End If
        ' Keeps exactly one highlighted row, the one just clicked.
        dgv_TableList.ClearSelection()
        dgv_TableList.Rows(e.RowIndex).Selected = True
    End Sub

    Private Sub dgv_TableList_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_TableList.CellPainting
        If e.RowIndex < 0 Then
            Exit Sub
        End If
        ' Only Check cells with a flag of "1" or "0" are custom-drawn. The background is painted
        ' first, then the checked (3) or unchecked (2) icon at the left edge, vertically centred
        ' using image 2's height, then the remaining parts. Handled stops the default painting,
        ' and cells with any other value paint normally.
        If dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value.ToString.Trim.Equals("1") And dgv_TableList.Columns(e.ColumnIndex).Name.Trim.Equals("Check") Then
            Dim selectBackgroundPaintParts As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            e.Paint(e.ClipBounds, selectBackgroundPaintParts)
            Dim imageX As Integer = e.CellBounds.X
            Dim imageY As Integer = e.CellBounds.Y + (e.CellBounds.Height - img_RadioBtn.Images(2).Height) \ 2
            e.Graphics.DrawImage(img_RadioBtn.Images(3), imageX, imageY)
            Dim otherPaintParts As DataGridViewPaintParts = e.PaintParts And Not selectBackgroundPaintParts
            e.Paint(e.ClipBounds, otherPaintParts)
            e.Handled = True
        ElseIf dgv_TableList.Rows(e.RowIndex).Cells("CHECK_FLAG").Value.ToString.Trim.Equals("0") And dgv_TableList.Columns(e.ColumnIndex).Name.Trim.Equals("Check") Then
            Dim selectBackgroundPaintParts As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            e.Paint(e.ClipBounds, selectBackgroundPaintParts)
            Dim imageX As Integer = e.CellBounds.X
            Dim imageY As Integer = e.CellBounds.Y + (e.CellBounds.Height - img_RadioBtn.Images(2).Height) \ 2
            e.Graphics.DrawImage(img_RadioBtn.Images(2), imageX, imageY)
            Dim otherPaintParts As DataGridViewPaintParts = e.PaintParts And Not selectBackgroundPaintParts
            e.Paint(e.ClipBounds, otherPaintParts)
            e.Handled = True
        End If
    End Sub
    Private Sub btn_OK_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK.Click
        Dim ini As New IniFile("c:\RES_POS\POS.conf")
        Dim ODatabase As String = "Res_Pos"
        Dim OOwner As String = "sa"
        ' The password comes from the 資料庫/密碼 entry of the config file and is placed straight into
        ' the command line below.
        Dim OPassword As String = ini.GetString("資料庫", "密碼", "")
        Dim SavePath As String
        Dim Strtemp As String
        Dim sfd As New SaveFileDialog
        ' The default file name carries a yyyyMMddHHmm timestamp so successive exports don't
        ' collide.
        Dim filename As String = Format(Now, "yyyyMMddHHmm")
        Dim strTable As String = ""
        Dim I As Integer
        sfd.DefaultExt = "*.DMP"
        sfd.Filter = "資料庫匯出檔(*.dmp)|*.dmp"
        sfd.InitialDirectory = "C:\RES_POS\"
        sfd.FileName = "PosDataExport" & filename & ".DMP"
        If sfd.ShowDialog = DialogResult.Cancel Then ' 離開儲存檔案流程
            Exit Sub
        End If

        SavePath = sfd.FileName
        ' The path is put unquoted into the exp command, where a space would split the file=
        ' argument, so such paths are refused.
        If SavePath.Contains(" ") = True Then
            Dim msg As New fm_Message(3, "檔案目徑不可含空白字元!!!", 0)
            msg.ShowDialog()
            Exit Sub
        End If

        ' The old file is removed so the existence check after export reflects only this run.
        If IO.File.Exists(SavePath) = True Then
            Kill(SavePath)
        End If

        Try
            Export_Progress(0)

            If rob_AllData.Checked = True Then
                ' Exports the whole owner schema. Shell waits for exp to exit with its window
                ' hidden, so the UI blocks during the export.
                Strtemp = "exp " & OOwner & "/" & OPassword & "@" & ODatabase & " file=" & SavePath & " owner=(" & OOwner & ") "
                Shell(Strtemp, AppWinStyle.Hide, True)
                Export_Progress(50)
            ElseIf rob_ChoiceTable.Checked = True Then
                strTable = ""
                ' Joins the flagged table names with commas. For example, flagged rows A and C
                ' give "A,C".
                For I = 0 To Q_Line1.Rows.Count - 1
                    If Q_Line1.Rows(I).Item("CHECK_FLAG").ToString.Trim.Equals("1") Then
                        If strTable.Trim.Equals("") = False Then
                            strTable = strTable & ","
                        End If
                        strTable = strTable & Q_Line1.Rows(I).Item("TABLE_NAME").ToString.Trim
                    End If
                Next
                ' With no table flagged, exp is not run, no file appears and the failure message
                ' is shown.
                If strTable.Trim.Equals("") = False Then
                    Strtemp = "exp " & OOwner & "/" & OPassword & "@" & ODatabase & " file=" & SavePath & " tables=(" & strTable & ")"
                    Shell(Strtemp, AppWinStyle.Hide, True)
                End If
            End If
            '有真正匯出檔案才會有100%
            If IO.File.Exists(SavePath) = True Then
                Export_Progress(100)
                Dim msg As New fm_Message(0, "匯出資料完成，請確認!!!", 0)
                msg.ShowDialog()
            Else
                Dim msg As New fm_Message(3, "匯出資料失敗!!!", 0)
                msg.ShowDialog()
            End If
        Catch ex As Exception
            ' Any exception, such as Shell failing to start exp, is shown in full text.
            MsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub btn_OK2_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK2.Click
        Dim SQL As String
        Dim strTime As String = ""
        Dim sOraTran As OleDb.OleDbTransaction

        ' The days-to-keep value must be non-empty, numeric and at most 30 before anything is
        ' written.
        If Trim(txt_RetainTime.Text) = "" Then
            Dim msg As New fm_Message(0, "每日備份檔保留天數不可為空值!", 0)
            msg.ShowDialog()
            Exit Sub
        End If

        If IsNumeric(Trim(txt_RetainTime.Text)) = False Then
            Dim msg As New fm_Message(0, "每日備份檔保留天數請輸入數字!", 0)
            msg.ShowDialog()
            Exit Sub
        End If

        If Val(txt_RetainTime.Text) > 30 Then
            Dim msg As New fm_Message(0, "每日備份檔保留天數不可大於30天!", 0)
            msg.ShowDialog()
            Exit Sub
        End If

        ' Builds an HHmm string, for example "07" and "30" give "0730". This is the layout
        ' TabControl1_SelectedIndexChanged splits apart.
        strTime = Trim(cmb_Backup_Hour.Text) & Trim(cmb_Backup_Min.Text)

        ' The transaction starts outside Try, so only the update and commit are covered by the
        ' rollback.
        sOraTran = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            ' The UPDATE has no WHERE clause, so every DB_BACKUP row is set. Single quotes are
            ' doubled to keep the literals intact.
            SQL = "UPDATE   DB_BACKUP SET "
            SQL = SQL & "BACKUP_TIME='" & strTime.Replace("'", "''") & "', "
            SQL = SQL & "RETAIN_TIME='" & Trim(txt_RetainTime.Text).Replace("'", "''") & "' "
            Main_Form.fOraCon.INSERT_SQL_TExecute(SQL, sOraTran)
            sOraTran.Commit()

            ' The global settings change only after a successful commit.
            GBackup_Time = strTime
            GRetain_Time = Trim(txt_RetainTime.Text)

            fm_SuperKeyBoard.Fun_PopupMessage("修改完成!!!")
        Catch ex As Exception
            sOraTran.Rollback()
            Dim msg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            msg.ShowDialog()
        End Try

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim SQL As String
        Dim DsTemp As New DataSet

        ' Runs on every tab switch. Only the first row is read, and BACKUP_TIME is split by
        ' position, so "0730" gives hour "07" and minute "30".
        SQL = "Select * From DB_BACKUP"
        Main_Form.fOraCon.SELECT_SQL_Execute(DsTemp, SQL)

        If DsTemp.Tables(0).Rows.Count > 0 Then
            cmb_Backup_Hour.Text = Mid(DsTemp.Tables(0).Rows(0).Item("BACKUP_TIME").ToString, 1, 2)
            cmb_Backup_Min.Text = Mid(DsTemp.Tables(0).Rows(0).Item("BACKUP_TIME").ToString, 3, 2)
            txt_RetainTime.Text = DsTemp.Tables(0).Rows(0).Item("RETAIN_TIME").ToString
        End If

    End Sub

    Private Sub txt_RetainTime_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txt_RetainTime.KeyUp
        ' Warns on each key release but does not undo the input. btn_OK2_Click repeats the check
        ' before saving.
        If Val(txt_RetainTime.Text) > 30 Then
            fm_SuperKeyBoard.Fun_PopupMessage("每日備份檔保留天數不可大於30天")
            Exit Sub
        End If
    End Sub

    Private Sub pbx_Keyboard_Click(sender As System.Object, e As System.EventArgs) Handles pbx_Keyboard.Click
        Dim OFrm As Form

        ' Shows the on-screen keyboard. Its target control and numeric mode are set when
        ' txt_RetainTime gains focus.
        OFrm = fm_TrueKeyboard
        OFrm.Show()

    End Sub

    Private Sub txt_RetainTime_GotFocus(sender As Object, e As System.EventArgs) Handles txt_RetainTime.GotFocus
        fm_TrueKeyboard.obj = txt_RetainTime
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_RetainTime_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txt_RetainTime.KeyPress
        ' Number_Only filters each keystroke before it reaches the text box.
        Number_Only(e)
    End Sub
End Class
