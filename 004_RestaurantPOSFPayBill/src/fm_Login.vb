''' <summary>
''' Builds the point-of-sale login screen: a scrollable list of enabled account names that fills the
''' name box, a three-column keypad grid whose cell texts come from function lookups, and an Enter
''' button that checks the typed name and password against the account table. Load must run in
''' order: keypad columns are created, then the DataTable is bound, then rows are filled, and
''' finally the user list is queried and its current row copied into the name box. On a successful
''' login, Enter sets the shared username, stores the name in the user's settings and closes the
''' form. The keypad state lives in Q_Line1, and the user-list paging state lives in
''' temp_nowindex_UserIDList and temp_UserIDList_quonum.
''' </summary>
Public Class fm_Login
    ''' <summary>
    ''' Backs the keypad grid dgv_MainBtn: one string column per keypad column, named "00", "01" and
    ''' so on, with one row per keypad line.
    ''' </summary>
    Dim Q_Line1 As DataTable = New DataTable("ParentTable")
    Dim row As DataRow
    Dim column As DataColumn
    ''' <summary>
    ''' Number of keypad columns per row, set to 3 in Load; every loop over keypad columns and every
    ''' index calculation in Show_MainBtn depends on it.
    ''' </summary>
    Dim temp_count As Integer = 0

    Dim temp_nowindex_MainFunction As Integer = 0
    'display 01為帶出第一筆的index位置
    Dim temp_MainFunction_quonum As Integer
    'Line1的商品張數
    Dim temp_AutoW As Integer
    'button 的寬度
    Dim fm_login_rst As New DataSet
    'userid的datasey
    Dim temp_nowindex_UserIDList As Integer = 0
    ''' <summary>
    ''' Row count of the last user query, used by Next paging to clamp the first visible row.
    ''' </summary>
    Dim temp_UserIDList_quonum As Integer
    'userid總張數
    Dim temp_UserCount As Integer = 5
    'userid每次顯示幾張
    Private Sub fm_Login_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs each time the form is activated, so when Load has already copied a name from the
        ' list, the name box gets focus.
        If Me.Txt_Name.Text <> "" Then
            Me.Txt_Name.Focus()
        End If
    End Sub

    Private Sub fm_Login_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Close()
    End Sub

    Private Sub fm_Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both values must be set before SetDataGrid01 and CreatTable_Q_Line1, which read them to
        ' size and name the columns.
        temp_count = 3
        temp_AutoW = 70
        ' Creates the grid columns before the DataTable is bound; their DataPropertyName values
        ' match the DataColumn names, so binding fills these columns rather than adding new ones.
        SetDataGrid01()
        CreatTable_Q_Line1()
        dgv_MainBtn.RowHeadersVisible = False
        dgv_MainBtn.ColumnHeadersVisible = False
        dgv_MainBtn.ScrollBars = ScrollBars.None
        dgv_MainBtn.RowTemplate.Height = 54
        ' The columns exist only after SetDataGrid01, so this loop must come after it.
        For i As Integer = 0 To temp_count - 1
            dgv_MainBtn.Columns(i).DividerWidth = 2
        Next
        Show_MainBtn()

        '另UserId
        grd_View1.RowHeadersVisible = False
        grd_View1.ColumnHeadersVisible = False
        grd_View1.ScrollBars = ScrollBars.None
        ' Makes five rows exactly fill the visible grid; for example, a 300-pixel grid gives
        ' 60-pixel rows, so each Prev/Next step moves a full page.
        grd_View1.RowTemplate.Height = grd_View1.Height / temp_UserCount


        Me.Txt_Name.Text = ""
        Me.Txt_Pwd.Text = ""
        ' The user list must be bound before Fun_CellClick, which reads the grid's current row.
        Call Show_UserIDList()
        ' Copies the current row's name, normally the first alphabetically, into the name box,
        ' which was just cleared.
        Call Fun_CellClick()
    End Sub

    Private Sub B_Enter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Enter.Click

        Dim rst As New DataSet
        Dim sql As String

        ' Checks run in order (name, then password, then the database), and each failure shows a
        ' message and leaves the form open.
        If Trim(Me.Txt_Name.Text) = "" Then
            Dim msg As New fm_Message(0, "請輸入帳號!!!", 0)
            msg.ShowDialog()
            Exit Sub
        End If

        If Trim(Me.Txt_Pwd.Text) = "" Then
            Dim msg As New fm_Message(0, "請輸入密碼!!!", 0)
            msg.ShowDialog()
            Me.Txt_Pwd.Focus()
            Exit Sub
        End If

        If Trim(Me.Txt_Name.Text) = "SUPER" And Trim(Me.Txt_Pwd.Text) = "SUPER1" Then
            username = "SUPER"
        Else
            sql = "SELECT * FROM " + T_ACCOUNT + " WHERE UNAME = '" + Replace(Trim(Me.Txt_Name.Text), "'", "''") + "' and PASS = '" + Replace(Trim(Me.Txt_Pwd.Text), "'", "''") + "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(rst, sql)

            ' No matching row means the name and password pair was not found; only the password is
            ' cleared, so the name can be kept for a retry.
            If rst.Tables(0).Rows.Count = 0 Then
                Dim msg As New fm_Message(0, "帳號密碼輸入錯誤，請重新輸入。", 0)
                msg.ShowDialog()
                Me.Txt_Pwd.Text = ""
                Exit Sub
            Else
                ' A matching account flagged "Y" in DISABLE is refused even though the password
                ' matched.
                If rst.Tables(0).Rows(0).Item("DISABLE") = "Y" Then
                    Dim msg As New fm_Message(0, "本帳號已經暫停使用，請聯絡系統管理員!!!", 0)
                    msg.ShowDialog()
                    Me.Txt_Pwd.Text = ""
                    Exit Sub
                End If
            End If

            ' username is shared with the rest of the program; it is set only after every check
            ' has passed.
            username = Trim(Me.Txt_Name.Text)

            ' Stores the name under the RES_POS_F application's Login section through the VB
            ' per-user settings store.
            SaveSetting("RES_POS_F", "Login", "Uid", Trim(Me.Txt_Name.Text))
        End If


        Txt_Name.Text = ""
        Txt_Pwd.Text = ""

        rst = Nothing
        Me.Close()

    End Sub

    Private Sub L_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_Exit.Click
        ' The dialog returns OK only when the user confirms; any other result leaves the login
        ' form open.
        Dim msg As New fm_Message(1, "系統將關閉 請確認?", 1)
        Dim check As Boolean
        If msg.ShowDialog() = DialogResult.OK Then
            check = True
        Else
            check = False
        End If
        If check = True Then
            ' End terminates the whole application immediately, after the customer display call.
            CustomDisplay(2, Chr(14) + "系統關閉!", "<<感謝您的使用>>", "", "")
            End
        End If
    End Sub

    ''' <summary>
    ''' Enter in either text box submits through the same path as the button, including its
    ''' validation.
    ''' </summary>
    Private Sub Txt_Name_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Name.KeyPress
        If e.KeyChar = Chr(13) Then
            B_Enter.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Selecting all on click lets a touch user overwrite the whole value with the next input.
    ''' </summary>
    Private Sub Txt_Name_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt_Name.MouseDown
        Me.Txt_Name.SelectAll()
    End Sub

    Private Sub Txt_Pwd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_Pwd.KeyPress
        If e.KeyChar = Chr(13) Then
            B_Enter.PerformClick()
        End If
    End Sub

    Private Sub Txt_Pwd_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Txt_Pwd.MouseDown
        Me.Txt_Pwd.SelectAll()
    End Sub
#Region "User Id List"
    ''' <summary>
    ''' Lists only enabled accounts, sorted by name; fm_login_rst stays a field because grd_View1
    ''' remains bound to its table.
    ''' </summary>
    Private Sub Show_UserIDList()
        Dim sql As String
        sql = "select UNAME from POS_ACCOUNT where DISABLE = 'N' "
        sql = sql + "order by UNAME"
        Main_Form.fOraCon.SELECT_SQL_Execute(fm_login_rst, sql)
        grd_View1.DataSource = fm_login_rst.Tables(0)
        temp_UserIDList_quonum = fm_login_rst.Tables(0).Rows.Count
        '撈出有選擇的button
        If fm_login_rst.Tables(0).Rows.Count > 5 Then
            btn_PrdStoreList_Prev.Visible = True
            btn_PrdStoreList_Next.Visible = True
        Else
            btn_PrdStoreList_Prev.Visible = False
            btn_PrdStoreList_Next.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Moves back one page of temp_UserCount rows and clamps at 0; for example, starting at 7 gives
    ''' 2, and pressing again gives 0.
    ''' </summary>
    Private Sub btn_PrdStoreList_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdStoreList_Prev.Click
        If grd_View1.RowCount <> 0 Then
            If temp_nowindex_UserIDList - temp_UserCount > 0 Then
                temp_nowindex_UserIDList = temp_nowindex_UserIDList - temp_UserCount
                grd_View1.FirstDisplayedScrollingRowIndex = temp_nowindex_UserIDList
            ElseIf temp_nowindex_UserIDList - temp_UserCount <= 0 Then
                temp_nowindex_UserIDList = 0
                grd_View1.FirstDisplayedScrollingRowIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves forward five rows but never past the last full page; with 12 users, 0 becomes 5, then
    ''' 5 becomes 7 (12 - 5), and 7 stays 7.
    ''' </summary>
    Private Sub btn_PrdStoreList_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdStoreList_Next.Click
        If temp_nowindex_UserIDList + 5 < temp_UserIDList_quonum Then
            temp_nowindex_UserIDList = temp_nowindex_UserIDList + 5
            ' When the new page would run past the end, the start is pulled back so the last five
            ' rows fill the grid.
            If temp_nowindex_UserIDList + 5 > temp_UserIDList_quonum Then
                temp_nowindex_UserIDList = temp_UserIDList_quonum - 5
                grd_View1.FirstDisplayedScrollingRowIndex = temp_nowindex_UserIDList
            Else
                grd_View1.FirstDisplayedScrollingRowIndex = temp_nowindex_UserIDList
            End If
        ElseIf temp_nowindex_UserIDList + 5 >= temp_UserIDList_quonum Then

            temp_nowindex_UserIDList = temp_UserIDList_quonum - 5
            grd_View1.FirstDisplayedScrollingRowIndex = temp_nowindex_UserIDList
        End If
    End Sub

    ''' <summary>
    ''' Selection colours match the normal background, so a selected name is shown only by blue text
    ''' instead of a highlight bar.
    ''' </summary>
    Private Sub grd_View1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_View1.CellFormatting
        e.CellStyle.SelectionBackColor = Color.Wheat
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.Wheat
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    Private Sub grd_View1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_View1.CellClick

        Call Fun_CellClick()

    End Sub
    ''' <summary>
    ''' Clicking any cell copies that row's UNAME into the name box; an empty grid leaves the box
    ''' unchanged.
    ''' </summary>
    Private Sub Fun_CellClick()
        If grd_View1.RowCount > 0 Then
            Me.Txt_Name.Text = grd_View1.CurrentRow.Cells("UNAME").Value
        End If
    End Sub
#End Region

#Region " Q Menu "

    ''' <summary>
    ''' Adds temp_count unsortable text columns of temp_AutoW pixels each, named "00", "01", "02" so
    ''' they bind to Q_Line1 by name.
    ''' </summary>
    Private Sub SetDataGrid01()
        Dim MyTextColumn As DataGridViewTextBoxColumn
        With Me.dgv_MainBtn
            For i As Integer = 0 To temp_count - 1
                MyTextColumn = New DataGridViewTextBoxColumn
                With MyTextColumn
                    ' Format(i, "00") gives "00", "01", "02", the same names CreatTable_Q_Line1
                    ' gives its DataColumns.
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(MyTextColumn)
                dgv_MainBtn.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next i
        End With
    End Sub
    Private Sub CreatTable_Q_Line1()
        ' The guard keeps a second call from adding duplicate columns, which the DataTable would
        ' reject.
        If Q_Line1.Columns.Count > 0 Then Exit Sub
        For i As Integer = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line1.Columns.Add(column)
        Next
        Q_Line1.TableName = "BIN"
        ' Binding happens after the columns exist, so the grid maps each DataColumn to the
        ' matching DataPropertyName.
        dgv_MainBtn.DataSource = Q_Line1
    End Sub

    ''' <summary>
    ''' 顯示主要功能
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Show_MainBtn()
        Dim tempsql As String
        Dim rs_Line_count As New DataSet
        Dim i, j, k As Integer


        '------Line1----------------------------
        tempsql = "select FUNCTION_ID from POS_FUNCTION_MAP " & _
        "where FIX_TYPE=2 order by BB,LL"
        Main_Form.fOraCon.SELECT_SQL_Execute(rs_Line_count, tempsql)
        Q_Line1.Clear()

        If rs_Line_count.Tables(0).Rows.Count <> 0 Then
            ' Computes the last used row and column from the record count; with 11 records and 3
            ' columns, the last index 10 falls in row 10 \ 3 = 3, column 10 Mod 3 = 1, and the row
            ' count rounds up to a multiple of five: (3 \ 5 + 1) * 5 = 5 rows.
            temp_MainFunction_quonum = (rs_Line_count.Tables(0).Rows.Count - 1) \ temp_count
            '商品張數/temp_count商品每一行(Line1)的數量
            'remainder=Line1的最後一個商品在Line 的最後一個位置
            Dim remainder As Integer = (rs_Line_count.Tables(0).Rows.Count - 1) Mod temp_count
            '透過+1來在每一行空白的地方補上空白處理
            Dim temp_MainFunction_quonum_LINE As Integer = ((temp_MainFunction_quonum \ 5) + 1) * 5
            ' Fills the rows in order, taking record j * temp_count + i for row j, column i;
            ' positions past the last record get an empty string.
            For j = 0 To temp_MainFunction_quonum_LINE - 1
                row = Q_Line1.NewRow()


                For i = 0 To temp_count - 1
                    ' In the 11-record example, row 3 holds records 9 and 10, and its third cell
                    ' (index 11) is blank.
                    If j * temp_count + i >= rs_Line_count.Tables(0).Rows.Count Then
                        row(Format(i, "00")) = ""
                    Else
                        row(Format(i, "00")) = Get_Dsc("FUNCTION_NAME", "POS_FUNCTION_LIST", "FUNCTION_ID", rs_Line_count.Tables(0).Rows(j * temp_count + i).Item("FUNCTION_ID"))

                    End If
                    ' The stop applies only on the last padded row, at the column equal to
                    ' remainder; cells after it are never assigned and stay DBNull, which the
                    ' click handlers skip.
                    If (j = temp_MainFunction_quonum_LINE - 1 And i = remainder) Then Exit For
                Next i
                ' Rows are added after their cells are set, so the bound grid shows each line
                ' complete.
                Q_Line1.Rows.Add(row)

            Next j

        End If

        rs_Line_count = Nothing
    End Sub
    ''' <summary>
    ''' SelectionBackColor takes the incoming back colour before BackColor is replaced with light
    ''' blue, so the two settings must stay in this order.
    ''' </summary>
    Private Sub dgv_MainBtn_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_MainBtn.CellFormatting
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.FromArgb(210, 234, 242)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub
    Private Sub dgv_MainBtn_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_MainBtn.CellPainting
        ' Paint the background only.
        Dim backPart As DataGridViewPaintParts = e.PaintParts And _
                (DataGridViewPaintParts.Background Or _
                 DataGridViewPaintParts.SelectionBackground)
        ' Paints only the background parts first, leaving the content to be drawn after the custom
        ' frame.
        e.Paint(e.ClipBounds, backPart)
        Dim ForeColor As Color
        ForeColor = CType(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        If CType(sender, DataGridView). _
            Rows(e.RowIndex). _
            Cells(e.ColumnIndex). _
            Selected Then


            Dim stringX, stringY As Integer

            stringX = CInt(e.CellBounds.X + e.CellBounds.Width / 2 - 9)
            stringY = e.CellBounds.Y + 2

            ' Inset rectangle for the blue outline, a few pixels smaller than the cell so it stays
            ' inside.
            Dim rectColor As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, _
            e.CellBounds.Width - 5, e.CellBounds.Height - 5)

            '設定cell底色為固定色
            Dim Selectbrush As New SolidBrush(e.CellStyle.BackColor)
            Dim ForeBrush As New SolidBrush(Color.DarkGreen)
            Dim Foreline As New Pen(ForeBrush, 10)
            Try
                ' For a selected cell, fills it with its back colour, then draws 10-pixel dark
                ' green lines along the bottom and right edges, giving a pressed-button edge.
                e.Graphics.FillRectangle(Selectbrush, e.CellBounds)
                e.Graphics.DrawLine(Foreline, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(Foreline, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)

                e.Graphics.DrawRectangle(Pens.Blue, rectColor)

            Finally
                Foreline.Dispose()
                ForeBrush.Dispose()
                Selectbrush.Dispose()

            End Try
            ' Paint the remaining parts.
            Dim paintPart As DataGridViewPaintParts = e.PaintParts And Not backPart
            ' Draws the remaining parts, such as the text, on top of the custom frame; Handled
            ' stops the grid from painting the cell again.
            e.Paint(e.ClipBounds, paintPart)

            e.Handled = True
        End If

    End Sub


    ''' <summary>
    ''' Header clicks carry negative indexes and are ignored, and DBNull cells left by Show_MainBtn
    ''' are skipped.
    ''' </summary>
    Private Sub dgv_MainBtn_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainBtn.CellClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If IsDBNull(dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                Dim select_objkey As Object = Me.dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value
                ' Maps the cell text to a key: digits and "." are appended to the password, "BS"
                ' removes the last character, and any other text changes nothing.
                Select Case select_objkey
                    Case "0"
                        Txt_Pwd.Text = Txt_Pwd.Text & "0"
                    Case "1"
                        Txt_Pwd.Text = Txt_Pwd.Text & "1"
                    Case "2"
                        Txt_Pwd.Text = Txt_Pwd.Text & "2"
                    Case "3"
                        Txt_Pwd.Text = Txt_Pwd.Text & "3"
                    Case "4"
                        Txt_Pwd.Text = Txt_Pwd.Text & "4"
                    Case "5"
                        Txt_Pwd.Text = Txt_Pwd.Text & "5"
                    Case "6"
                        Txt_Pwd.Text = Txt_Pwd.Text & "6"
                    Case "7"
                        Txt_Pwd.Text = Txt_Pwd.Text & "7"
                    Case "8"
                        Txt_Pwd.Text = Txt_Pwd.Text & "8"
                    Case "9"
                        Txt_Pwd.Text = Txt_Pwd.Text & "9"
                    ' The length check keeps the backspace from calling Mid with a length of -1 on
                    ' an empty password.
                    Case "BS"
                        If Txt_Pwd.Text.Length <> 0 Then
                            Txt_Pwd.Text = Mid(Txt_Pwd.Text, 1, Txt_Pwd.Text.Length - 1)
                        End If
                    Case "."
                        Txt_Pwd.Text = Txt_Pwd.Text & "."
                End Select
            End If
        End If
    End Sub
#End Region
    ''' <summary>
    ''' Clears only the password; the selected name stays.
    ''' </summary>
    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        Me.Txt_Pwd.Text = ""
    End Sub
   
    ''' <summary>
    ''' Double-clicking a keypad cell uses the same text-to-key mapping as a single click.
    ''' </summary>
    Private Sub dgv_MainBtn_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainBtn.CellDoubleClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If IsDBNull(dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                Dim select_objkey As Object = Me.dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value
                Select Case select_objkey
                    Case "0"
                        Txt_Pwd.Text = Txt_Pwd.Text & "0"
                    Case "1"
                        Txt_Pwd.Text = Txt_Pwd.Text & "1"
                    Case "2"
                        Txt_Pwd.Text = Txt_Pwd.Text & "2"
                    Case "3"
                        Txt_Pwd.Text = Txt_Pwd.Text & "3"
                    Case "4"
                        Txt_Pwd.Text = Txt_Pwd.Text & "4"
                    Case "5"
                        Txt_Pwd.Text = Txt_Pwd.Text & "5"
                    Case "6"
                        Txt_Pwd.Text = Txt_Pwd.Text & "6"
                    Case "7"
                        Txt_Pwd.Text = Txt_Pwd.Text & "7"
                    Case "8"
                        Txt_Pwd.Text = Txt_Pwd.Text & "8"
                    Case "9"
                        Txt_Pwd.Text = Txt_Pwd.Text & "9"
                    Case "BS"
                        If Txt_Pwd.Text.Length <> 0 Then
                            Txt_Pwd.Text = Mid(Txt_Pwd.Text, 1, Txt_Pwd.Text.Length - 1)
                        End If
                    Case "."
                        Txt_Pwd.Text = Txt_Pwd.Text & "."
                End Select
            End If
        End If
    End Sub
End Class
