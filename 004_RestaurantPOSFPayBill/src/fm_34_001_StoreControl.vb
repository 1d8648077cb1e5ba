''' <summary>
''' A Windows Forms screen for viewing and editing product stock quantities. On load it builds a
''' three-column on-screen keypad grid from the functions that POS_FUNCTION_MAP lists with
''' FIX_TYPE=2. It then fills a product grid from PRD_MAS and copies the current product row into
''' the edit boxes. Keypad clicks type into whichever text box last had focus, tracked in temp_btn.
''' Querying, toggling the low-stock filter and saving an edit all reload through Show_PrdStoreList
''' and reselect the product named in lbl_PrdID. Paging moves the product grid in 14-row steps and
''' rewrites the page label, and the Edit button is shown only when the privilege check for
''' "P1-12-01" sets pbEdit.
''' </summary>
Public Class fm_34_001_StoreControl
    ''' <summary>
    ''' Backing table for the keypad grid: one string column per button in a row, named "00", "01",
    ''' … so the grid columns bind to them by name.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    Dim row As DataRow
    Dim column As DataColumn
    Dim temp_count As Integer = 0  '每排有幾個鈕
    Dim temp_nowindex_MainFunction As Integer = 0
    ''' <summary>
    ''' Despite the comment, it holds the zero-based index of the last keypad row that has data, for
    ''' example 2 for 7 functions at 3 per row.
    ''' </summary>
    Dim temp_MainFunction_quonum As Integer    '主功能總筆數
    Dim temp_count2 As Integer = 4
    Dim Q_Line2 As New DataTable("ParentTable")
    ''' <summary>
    ''' Index of the first product row on the current page; paging buttons keep it a multiple of 14,
    ''' and Query and the filter checkbox reset it to 0.
    ''' </summary>
    Dim temp_nowindex_PrdStoreList As Integer = 0 '目前位置
    ''' <summary>
    ''' Row count of the latest product query, used for the page total and the Next-button limit.
    ''' </summary>
    Dim temp_PrdStoreList_quonum As Integer   '庫存表總筆數
    Dim temp_AutoW As Integer     '自動調整寬度
    ''' <summary>
    ''' Late-bound reference to the text box that keypad presses edit; Load sets it to txt_Info, and
    ''' the Enter handlers repoint it.
    ''' </summary>
    Dim temp_btn = Nothing
    '資料庫相關
    Dim fm_34001_rst As New DataSet
    ''' <summary>
    ''' Privilege flags passed to Get_Priv in Load; only pbEdit is read afterwards.
    ''' </summary>
    Dim pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

#Region "表單相關"

#Region "表單Functions"

    Private Sub fm_34_001_StoreControl_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_34_001_StoreControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '第一排幾顆
        temp_count = 3
        temp_AutoW = 70  '設定主功能大小
        ' Grid columns are created before Q_Line1 is bound, so their DataPropertyName values
        ' "00".."02" pick up the table columns; the divider loop below also needs these columns to
        ' exist.
        Call SetDataGrid01()
        Call CreatTable_Q_Line1()
        dgv_MainBtn.RowHeadersVisible = False '不顯示行標頭
        dgv_MainBtn.ColumnHeadersVisible = False '不顯示列標頭
        dgv_MainBtn.ScrollBars = ScrollBars.None
        dgv_MainBtn.RowTemplate.Height = 54

        For i As Integer = 0 To temp_count - 1
            dgv_MainBtn.Columns.Item(i).DividerWidth = 2 '設定列隔線
        Next
        Call Show_MainBtn()

        '顯示庫存表
        Call Show_PrdStoreList()
        ' Runs after the product grid is filled so the edit boxes show the grid's current row from
        ' the start.
        Call Fun_ClickPrdStoreList()
        temp_btn = txt_Info
        ' Pages hold 14 rows. With 30 rows and index 14, the label reads page 14 \ 14 + 1 = 2 of
        ' (30 - 1) \ 14 + 1 = 3.
        GroupBox1.Text = "<產品列表>    目前在第[ " & temp_nowindex_PrdStoreList \ 14 + 1 & " ]頁/共[ " & (temp_PrdStoreList_quonum - 1) \ 14 + 1 & " ]頁"

        Get_Priv("P1-12-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Edit.Visible = pbEdit

    End Sub

    Private Sub btn_bye_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_bye.Click
        Me.Close()
    End Sub

#End Region

#Region "主功能"

    ''' <summary>
    ''' Adds temp_count fixed-width text columns; they are not sortable, so clicking a header cannot
    ''' reorder the keypad.
    ''' </summary>
    Private Sub SetDataGrid01()
        With Me.dgv_MainBtn
            Dim Txt As DataGridViewTextBoxColumn
            For i As Integer = 0 To temp_count - 1
                Txt = New DataGridViewTextBoxColumn
                With Txt
                    .DataPropertyName = Format(i, "00")
                    .HeaderText = Format(i, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(Txt)
                dgv_MainBtn.Columns.Item(i).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    Private Sub CreatTable_Q_Line1()
        For i As Integer = 0 To temp_count - 1
            '創建欄位列
            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line1.Columns.Add(column)
        Next

        Q_Line1.TableName = "BIN"
        dgv_MainBtn.DataSource = Q_Line1
    End Sub

    ''' <summary>
    ''' Lays the function list out row by row, temp_count per row, and pads the row count up to a
    ''' multiple of 5. With 11 functions: quonum = 10 \ 3 = 3 and rem = 10 Mod 3 = 1, so rows 0..4
    ''' are built. Cells with index 11 to 13 get "", and on row 4 the inner loop exits after column
    ''' 01, leaving column 02 DBNull.
    ''' </summary>
    Private Sub Show_MainBtn()
        Dim FuncMap_rst As New DataSet
        Dim my_Query As String = ""

        my_Query = "select FUNCTION_ID " & _
              "from POS_FUNCTION_MAP " & _
              "where FIX_TYPE=2 " & _
              "order by BB,LL"
        Main_Form.fOraCon.SELECT_SQL_Execute(FuncMap_rst, my_Query)

        ' Clearing first means a reload replaces the keypad instead of appending to it; an empty
        ' query leaves the keypad empty.
        Q_Line1.Clear()

        If FuncMap_rst.Tables(0).Rows.Count <> 0 Then
            temp_MainFunction_quonum = (FuncMap_rst.Tables(0).Rows.Count - 1) \ temp_count
            Dim rem_Count As Integer = (FuncMap_rst.Tables(0).Rows.Count - 1) Mod temp_count
            For i As Integer = 0 To ((temp_MainFunction_quonum \ 5 + 1) * 5 - 1)
                row = Q_Line1.NewRow()
                For j As Integer = 0 To temp_count - 1
                    If i * temp_count + j >= FuncMap_rst.Tables(0).Rows.Count Then
                        row(Format(j, "00")) = ""
                    Else

                        ' Each cell shows the FUNCTION_NAME that Get_Dsc returns for the mapped
                        ' FUNCTION_ID; the click handlers match on this text.
                        row(Format(j, "00")) = Get_Dsc("FUNCTION_NAME", "POS_FUNCTION_LIST", "FUNCTION_ID", FuncMap_rst.Tables(0).Rows(i * temp_count + j).Item("FUNCTION_ID"))

                    End If
                    If i = ((temp_MainFunction_quonum \ 5 + 1) * 5 - 1) And j = rem_Count Then
                        Exit For
                    End If
                Next
                Q_Line1.Rows.Add(row)
            Next
        End If

        FuncMap_rst = Nothing
    End Sub

    Private Sub dgv_MainBtn_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_MainBtn.CellFormatting
        '移除所選項背景顏色
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor

        '選定時文字顏色
        e.CellStyle.SelectionForeColor = Color.Blue

        '設定背景顏色
        e.CellStyle.BackColor = Color.FromArgb(210, 234, 242)

        '設定文字顏色
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Every cell first gets only its background parts painted. A selected cell then gets a custom
    ''' frame: a fill, thick dark green lines on its bottom and right edges and an inner blue
    ''' rectangle. The remaining parts are painted on top and Handled is set; unselected cells leave
    ''' Handled False, so the grid finishes them normally.
    ''' </summary>
    Private Sub dgv_MainBtn_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_MainBtn.CellPainting
        ' 绘制除选中样式外的其它部分
        Dim paintParts As New DataGridViewPaintParts()
        ' Masks the requested parts down to Background and SelectionBackground, so content and
        ' borders are held back until after the custom frame.
        paintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintParts)

        ' 保存行头颜色
        Dim rowHeaderColor As Color = DirectCast(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor


        ' 绘制选中样式
        If DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected = True Then
            Dim x As Integer = CInt(e.CellBounds.X + (e.CellBounds.Width / 2) - 9)
            Dim y As Integer = e.CellBounds.Y + 2

            ' Inner outline inset from the cell: a 70×54 cell at (0,0) gives a rectangle at (1,1)
            ' sized 65×49.
            Dim rect1 As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)
            Dim selectedbacBrush As New SolidBrush(e.CellStyle.BackColor)
            Dim selectedBrush As New SolidBrush(Color.DarkGreen)
            Dim selectedpen As New Pen(selectedBrush, 10)

            ' Finally releases the pen and brushes even if a draw call throws.
            Try
                ' 绘制选中样式背景色
                e.Graphics.FillRectangle(selectedbacBrush, e.CellBounds)
                ' 绘制选中样式的下边框
                e.Graphics.DrawLine(selectedpen, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                ' 绘制选中样式的右边框
                e.Graphics.DrawLine(selectedpen, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)

                e.Graphics.DrawRectangle(Pens.Blue, rect1)
            Finally
                selectedpen.Dispose()
                selectedBrush.Dispose()
                selectedbacBrush.Dispose()
            End Try

            ' 从剩余部分中减去选中样式
            Dim paintPartsWithoutSelectionBackground As DataGridViewPaintParts = e.PaintParts And Not (paintParts)

            ' 绘制除选中样式外的其它部分
            e.Paint(e.ClipBounds, paintPartsWithoutSelectionBackground)
            ' 告知系统本函数已完成所需操作
            e.Handled = True
        End If

    End Sub

    Private Sub dgv_MainBtn_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainBtn.CellClick
        ' Negative indexes mean a header was clicked, which is ignored.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If IsDBNull(dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value) Then
                '空功能表不動作
            Else
                ' Matches the cell's display text: digits and "." are appended to the target box,
                ' "BS" drops its last character, and any other function name, or "" from padding,
                ' does nothing. Setting Text this way does not raise KeyPress, so Number_Only does
                ' not filter keypad input.
                Select Case dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value
                    Case "0"
                        temp_btn.Text = temp_btn.Text + "0"
                    Case "1"
                        temp_btn.Text = temp_btn.Text + "1"
                    Case "2"
                        temp_btn.Text = temp_btn.Text + "2"
                    Case "3"
                        temp_btn.Text = temp_btn.Text + "3"
                    Case "4"
                        temp_btn.Text = temp_btn.Text + "4"
                    Case "5"
                        temp_btn.Text = temp_btn.Text + "5"
                    Case "6"
                        temp_btn.Text = temp_btn.Text + "6"
                    Case "7"
                        temp_btn.Text = temp_btn.Text + "7"
                    Case "8"
                        temp_btn.Text = temp_btn.Text + "8"
                    Case "9"
                        temp_btn.Text = temp_btn.Text + "9"
                    Case "BS"
                        ' The length check keeps Mid from being called with a length of -1 on an
                        ' empty box.
                        If temp_btn.Text.Length <> 0 Then
                            temp_btn.Text = Mid(temp_btn.Text, 1, temp_btn.Text.Length - 1)
                        End If
                    Case "."
                        temp_btn.Text = temp_btn.Text + "."
                    Case Else
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same key mapping as CellClick on a double-click, so changes to one mapping must
    ''' be repeated in the other.
    ''' </summary>
    Private Sub dgv_MainBtn_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainBtn.CellDoubleClick
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            If IsDBNull(dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value) Then
                '空功能表不動作
            Else
                Select Case dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value
                    Case "0"
                        temp_btn.Text = temp_btn.Text + "0"
                    Case "1"
                        temp_btn.Text = temp_btn.Text + "1"
                    Case "2"
                        temp_btn.Text = temp_btn.Text + "2"
                    Case "3"
                        temp_btn.Text = temp_btn.Text + "3"
                    Case "4"
                        temp_btn.Text = temp_btn.Text + "4"
                    Case "5"
                        temp_btn.Text = temp_btn.Text + "5"
                    Case "6"
                        temp_btn.Text = temp_btn.Text + "6"
                    Case "7"
                        temp_btn.Text = temp_btn.Text + "7"
                    Case "8"
                        temp_btn.Text = temp_btn.Text + "8"
                    Case "9"
                        temp_btn.Text = temp_btn.Text + "9"
                    Case "BS"
                        If temp_btn.Text.Length <> 0 Then
                            temp_btn.Text = Mid(temp_btn.Text, 1, temp_btn.Text.Length - 1)
                        End If
                    Case "."
                        temp_btn.Text = temp_btn.Text + "."
                    Case Else
                End Select
            End If
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Typed keys in both quantity boxes pass through Number_Only.
    ''' </summary>
    Private Sub txt_SafeQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_SafeQty.KeyPress, txt_CurQty.KeyPress
        Call Number_Only(e)
    End Sub

    Private Sub txt_SafeQty_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_SafeQty.Enter
        ' Because focus-loss does not reset temp_btn, clicking the keypad grid keeps typing into
        ' the last focused box.
        temp_btn = txt_SafeQty
    End Sub

    Private Sub txt_CurQty_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_CurQty.Enter
        temp_btn = txt_CurQty
    End Sub

    Private Sub txt_Info_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Info.Enter
        temp_btn = txt_Info
    End Sub

    Private Sub btn_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Clear.Click
        ' Only clears the search box; the product list is not requeried until Query is pressed.
        txt_Info.Text = ""
    End Sub

#Region "庫存表"

    '顯示庫存表
    Private Sub Show_PrdStoreList()
        Dim mySQL As String

        ' "where 1=1" lets each optional filter below start with "and".
        mySQL = "select PRD_ID,PRD_NAME,CUR_QTY,SAFE_QTY " & _
                "from PRD_MAS " & _
                "where 1=1 "
        If chk_Lower.Checked Then
            '只列出低於安全庫存量的產品
            mySQL = mySQL & "and CUR_QTY < SAFE_QTY "
        End If

        If txt_Info.Text <> "" Then
            ' Exact match on the trimmed search text, with single quotes doubled so the value
            ' stays inside the SQL string literal.
            mySQL = mySQL & "and PRD_ID = '" & Replace(Trim(txt_Info.Text), "'", "''") & "' "
        End If

        mySQL = mySQL & "order by PRD_ID"

        '執行SQL敘述 select
        Main_Form.fOraCon.SELECT_SQL_Execute(fm_34001_rst, mySQL)

        '將搜尋結果傳給庫存表DATAGRIDVIEW
        grd_View1.DataSource = fm_34001_rst.Tables(0)

        '統計庫存表有幾筆
        temp_PrdStoreList_quonum = fm_34001_rst.Tables(0).Rows.Count

    End Sub

    '上一頁
    Private Sub btn_PrdStoreList_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdStoreList_Prev.Click
        ' Both branches end on a valid page start: from 28 it moves to 14; from 14, 14 - 14 = 0 is
        ' not > 0, so it falls to 0.
        If (temp_nowindex_PrdStoreList - 14) > 0 Then
            temp_nowindex_PrdStoreList = temp_nowindex_PrdStoreList - 14
            grd_View1.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdStoreList
        ElseIf (temp_nowindex_PrdStoreList - 14) <= 0 Then
            temp_nowindex_PrdStoreList = 0
            ' Guarded because an empty grid has no row 0 to scroll to.
            If grd_View1.RowCount > 0 Then
                grd_View1.FirstDisplayedScrollingRowIndex = 0
            End If
        End If
        GroupBox1.Text = "<產品列表>    目前在第[ " & temp_nowindex_PrdStoreList \ 14 + 1 & " ]頁/共[ " & (temp_PrdStoreList_quonum - 1) \ 14 + 1 & " ]頁"
    End Sub

    '下一頁
    Private Sub btn_PrdStoreList_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdStoreList_Next.Click
        ' With 30 rows, 14 + 14 = 28 < 30 moves to 28 (page 3). From 28, 42 >= 30, so the grid
        ' scrolls to (29 \ 14) * 14 = 28 and the index stays unchanged.
        If (temp_nowindex_PrdStoreList + 14) < temp_PrdStoreList_quonum Then
            temp_nowindex_PrdStoreList = temp_nowindex_PrdStoreList + 14
            grd_View1.FirstDisplayedScrollingRowIndex = temp_nowindex_PrdStoreList
        ElseIf (temp_nowindex_PrdStoreList + 14) >= temp_PrdStoreList_quonum Then
            If grd_View1.RowCount > 0 Then
                grd_View1.FirstDisplayedScrollingRowIndex = ((temp_PrdStoreList_quonum - 1) \ 14) * 14
            End If
        End If
        GroupBox1.Text = "<產品列表>    目前在第[ " & temp_nowindex_PrdStoreList \ 14 + 1 & " ]頁/共[ " & (temp_PrdStoreList_quonum - 1) \ 14 + 1 & " ]頁"
    End Sub

    ''' <summary>
    ''' The selection colours equal the normal colours, so a selected product row differs only by
    ''' blue text.
    ''' </summary>
    Private Sub grd_View1_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_View1.CellFormatting
        '移除所選項背景顏色
        e.CellStyle.SelectionBackColor = Color.PaleGreen
        '選定時文字顏色
        e.CellStyle.SelectionForeColor = Color.Blue

        '設定背景顏色
        e.CellStyle.BackColor = Color.PaleGreen
        '設定文字顏色
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    '庫存表點下任一列時帶資料到錄入區
    Private Sub grd_View1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_View1.CellClick
        Call Fun_ClickPrdStoreList()
    End Sub

    '庫存表點下任一列時帶資料到編輯區
    Private Sub Fun_ClickPrdStoreList()

        ' Copies the grid's current row into the edit area by column name; lbl_PrdID then names
        ' the product that btn_Edit updates and Refresh_Data reselects.
        If grd_View1.RowCount > 0 Then
            lbl_PrdID.Text = grd_View1.CurrentRow.Cells("PRD_ID").Value '產品編號
            lbl_PrdName.Text = grd_View1.CurrentRow.Cells("PRD_NAME").Value  '產品名稱
            txt_SafeQty.Text = grd_View1.CurrentRow.Cells("SAFE_QTY").Value  '安全庫存量
            txt_CurQty.Text = grd_View1.CurrentRow.Cells("CUR_QTY").Value  '目前庫存量
        End If
    End Sub

    '庫存表編輯
    Private Sub btn_Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Edit.Click

        Dim mySQL As String = ""

        ' Val takes the leading number of each box ("12abc" gives 12), and InvariantCulture keeps
        ' "." as the decimal separator in the SQL whatever the machine's culture.
        mySQL = "update PRD_MAS set " & _
                "SAFE_QTY=" & Val(Trim(txt_SafeQty.Text)).ToString(System.Globalization.CultureInfo.InvariantCulture) & ", " & _
                "CUR_QTY=" & Val(Trim(txt_CurQty.Text)).ToString(System.Globalization.CultureInfo.InvariantCulture) & " " & _
                "where PRD_ID='" & Replace(lbl_PrdID.Text, "'", "''") & "' "

        Main_Form.fOraCon.UPDATE_SQL_Execute(mySQL)

        Call Show_PrdStoreList()
        Call Refresh_Data()

    End Sub

#End Region

    Private Sub chk_Lower_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chk_Lower.CheckedChanged
        ' The row set changes, so the page position restarts at the first page.
        temp_nowindex_PrdStoreList = 0
        Refresh_Data()
    End Sub

    Private Sub btn_Query_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Query.Click
        '根據搜尋條件及頁數顯示庫存表
        temp_nowindex_PrdStoreList = 0
        Refresh_Data()
    End Sub

    ''' <summary>
    ''' Reloads the product list and tries to put the selection back on the product in lbl_PrdID.
    ''' The table row index is used as the grid row index, which holds only while the grid shows
    ''' rows in table order. If the product is no longer listed, the edit area is refilled from
    ''' whatever row the grid makes current.
    ''' </summary>
    Private Sub Refresh_Data()
        Dim reloc As DataRow()

        Call Show_PrdStoreList()

        ' DataTable.Select filter expression; quotes are doubled so the ID stays a single string
        ' literal.
        reloc = fm_34001_rst.Tables(0).Select("PRD_ID = '" & Replace(lbl_PrdID.Text, "'", "''") & "'")

        If reloc.Length > 0 Then
            grd_View1.ClearSelection() '清除舊選擇
            grd_View1.Rows(fm_34001_rst.Tables(0).Rows.IndexOf(reloc(0))).Selected = True
            ' Setting CurrentCell also moves CurrentRow, which Fun_ClickPrdStoreList reads next.
            grd_View1.CurrentCell = grd_View1(0, fm_34001_rst.Tables(0).Rows.IndexOf(reloc(0)))

        End If

        Call Fun_ClickPrdStoreList()

        GroupBox1.Text = "<產品列表>    目前在第[ " & temp_nowindex_PrdStoreList \ 14 + 1 & " ]頁/共[ " & (temp_PrdStoreList_quonum - 1) \ 14 + 1 & " ]頁"

    End Sub

#End Region

End Class
