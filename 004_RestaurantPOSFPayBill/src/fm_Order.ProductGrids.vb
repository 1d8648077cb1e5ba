' Builds and drives the order form's button-style product pickers: product classes, product names,
' combo contents and two more grids. Each grid is bound to a DataTable whose string columns are
' named "00", "01" and onward up to temp_count-1, so one table row is one visual row of buttons.
' The CreatTable_* routines create and bind those tables, and the SetDataGrid0x routines add grid
' columns whose DataPropertyName matches those column names. Show_PRD_Class fills the class table
' left to right and top to bottom, and Show_PRD_Class_Shadow lays the SELL_OUT flags out at the
' same cell positions. Clicking a class loads its products, clicking a product orders it or
' toggles its sold-out flag, and the prev/next handlers page each grid through shared index and
' count fields.
Partial Public Class fm_Order
    Inherits System.Windows.Forms.Form

    '*****************************************************************
    '物件存在變數宣告
    '*****************************************************************
    Private row As DataRow
    ''' <summary>
    ''' Scratch reference reused by every CreatTable routine; each loop pass assigns a fresh
    ''' DataColumn before adding it.
    ''' </summary>
    Private column As DataColumn
    ''' <summary>
    ''' Set by the class fill routines to (number of classes - 1) \ temp_count, the row index of the
    ''' last class; e.g. 13 classes with temp_count 6 gives 2. The class Next button pages against
    ''' it.
    ''' </summary>
    Private temp_prdclass_quonum As Integer             '暫存該產品大類數
    ''' <summary>
    ''' Upper bound that the product-name Next button compares against when paging four rows at a
    ''' time.
    ''' </summary>
    Private temp_prdname_quonum As Integer              '暫存該產品項數


    ''' <summary>
    ''' Receives the description of the class whose sold-out flag was last toggled.
    ''' </summary>
    Private GPrdClass As String
    ''' <summary>
    ''' Width given to every column created by SetDataGrid01 through SetDataGrid05.
    ''' </summary>
    Private temp_AutoW As Integer        '變寬寬度

    '*****************************************************************
    '按鈕功能設定區
    '*****************************************************************

    '**********************
    '畫圖
    '**********************
    Private Sub dgv_PrdName_OC_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdName_OC.CellPainting
        ' Paints only the background layers first, so the custom decoration below can go over them
        ' and the text can still be drawn on top afterwards.
        Dim paintParts As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintParts)
        Dim _defaultColor As Color = CType(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor
        ' Only selected cells get the blue decoration; for other cells Handled stays False and the
        ' grid finishes painting them in the usual way.
        If CType(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
            Dim _cx As Integer = CInt((e.CellBounds.X + (e.CellBounds.Width / 2)) - 9)
            Dim _cy As Integer = e.CellBounds.Y + 2
            ' Inset outline, one pixel in from the top-left and five pixels smaller in each
            ' dimension, so it sits inside the thick edge lines.
            Dim _rect As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)
            Dim _bc1 As New SolidBrush(e.CellStyle.BackColor)
            Dim _bc2 As New SolidBrush(Color.Blue)
            Dim _pen As New Pen(_bc2, 12.0F)
            Try
                ' Refilling with the cell's own back colour covers the selection highlight, so
                ' selection is shown only by the blue lines and outline.
                e.Graphics.FillRectangle(_bc1, e.CellBounds)
                'Draw the Line
                e.Graphics.DrawLine(_pen, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(_pen, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(Pens.Blue, _rect)
            Finally
                ' Disposed in Finally so the GDI brush and pen are released even if drawing
                ' throws.
                _pen.Dispose()
                _bc2.Dispose()
                _bc1.Dispose()
            End Try
            ' Everything the grid asked for except the two background parts already painted:
            ' content, border and so on. These are drawn last so the text stays above the blue
            ' lines.
            Dim removeParts As DataGridViewPaintParts = e.PaintParts And Not paintParts
            'UnRegister the Selected CellRendering Foreground and Background Paintparts
            e.Paint(e.ClipBounds, removeParts)
            ' Stops the grid from painting the cell again, which would erase the custom drawing.
            e.Handled = True
        End If
    End Sub

    '**********************
    '產品大類按鈕功能設定區
    '**********************

    '給左右按鈕--->跳兩行(依照大類欄位數為一個循環)
    Private Sub btn_PrdClass_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Prev.Click
        ' Steps back two rows and clamps at 0; e.g. index 3 goes to 1, and index 2 goes to 0
        ' through the second branch because 2-2 is not above 0.
        If (temp_nowindex_Class - 2) > 0 Then                   '產品結束左按鈕
            temp_nowindex_Class = temp_nowindex_Class - 2
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
        ElseIf (temp_nowindex_Class - 2) <= 0 Then
            temp_nowindex_Class = 0
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    Private Sub btn_PrdClass_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Next.Click
        ' Steps forward two rows while that stays below temp_prdclass_quonum. Otherwise it snaps
        ' to the largest even row not above it; e.g. quonum 5 at index 4 gives (5\2)*2 = 4.
        If (temp_nowindex_Class + 2) < temp_prdclass_quonum Then                   '產品結束右按鈕
            temp_nowindex_Class = temp_nowindex_Class + 2
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex_Class
        ElseIf (temp_nowindex_Class + 2) >= temp_prdclass_quonum Then
            temp_nowindex_Class = (temp_prdclass_quonum \ 2) * 2
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = (temp_prdclass_quonum \ 2) * 2
        End If
    End Sub

    ''' <summary>
    ''' Clicking a class either toggles its sold-out flag (in sell-out mode) or simply selects it.
    ''' In both cases it then loads that class's products into the product grid and resets the view
    ''' from combo contents back to products.
    ''' </summary>
    Private Sub dgv_PrdClass_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdClass.CellClick
        ' Header clicks report index -1 and are ignored.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then '*如果點索引欄為有資料的話
            ' DBNull cells are the unset tail cells that Show_PRD_Class leaves in its last row;
            ' they take the Else branch below.
            If IsDBNull(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) = False Then '*為null返回
                temp_Order = ""
                ' A yellow sell-out button works as a one-shot mode: this click flips the flag,
                ' and the colour is reset to DarkGreen afterwards so the next click behaves
                ' normally.
                If btn_SellOut.ForeColor = Color.Yellow Then
                    Dim iStr As String
                    Dim aa As Integer
                    ' The inner Get_Dsc turns the clicked description into its PRD_CLASS value,
                    ' and the outer one reads that class's SELL_OUT. A value of 0 becomes 1 and
                    ' anything else becomes 0, so each click toggles the flag.
                    If Get_Dsc("SELL_OUT", "PRD_CLASS_DEF", "PRD_CLASS", Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value)) = 0 Then
                        aa = 1
                    Else
                        aa = 0
                    End If
                    GPrdClass = dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value
                    iStr = "update PRD_CLASS_DEF set SELL_OUT = '" & aa & "' " & "where PRD_CLASS = '" & Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) & "' "
                    Main_Form.fOraCon.UPDATE_SQL_Execute(iStr)
                    ' Every product grouped under the class in PRD_GROUP_DEF gets the same flag
                    ' value as the class, keeping the class and its products in step.
                    iStr = "update PRD_MAS set SELL_OUT = '" & aa & "' " & "where PRD_ID in (select PRD_ID from PRD_GROUP_DEF where PRD_CLASS = '" & Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) & "') "
                    Main_Form.fOraCon.UPDATE_SQL_Execute(iStr)
                    btn_SellOut.ForeColor = Color.DarkGreen
                    ' Rebuilds the shadow table so the class grid's sold-out positions reflect the
                    ' new flag.
                    Show_PRD_Class_Shadow()
                End If
                '**************
                '按產品大類按下有顯示產品名稱,產品名稱顯示設定為不能更動
                '**************
                If dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value = "餐飲招待" Then
                    ' This one class is passed to Show_PRD_Name by its description as shown. All
                    ' other classes are first converted to their PRD_CLASS value.
                    Show_PRD_Name(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value)
                    Show_PRD_Name_Shadow(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value)
                Else
                    Show_PRD_Name(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value))
                    Show_PRD_Name_Shadow(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value))
                End If
                '顯示產品大類名稱
                gpb_PrdName.Text = "<" & dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value & ">  餐點  清單"
                btn_Change.Visible = False
                dgv_PrdName.Visible = True
                dgv_ComboData.Visible = False
                Show_Message()

                ' The check box is ticked for exactly these two class names and cleared for every
                ' other class. Or evaluates both comparisons.
                If dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value = "甜點" Or dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value = "無酒精飲料" Then
                    chk_UnderGround.Checked = True
                Else
                    chk_UnderGround.Checked = False
                End If
            Else
                ' A DBNull cell calls Show_PRD_Name with an empty class.
                Show_PRD_Name("")
            End If
        End If
    End Sub


    '**********************
    '產品名稱按鈕功能設定區
    '**********************
    Private Sub btn_PrdName_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdName_Prev.Click
        ' Same paging as the class grid but four rows per step, clamped at row 0.
        If (temp_nowindex - 4) > 0 Then                   '產品結束左按鈕
            temp_nowindex = temp_nowindex - 4
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf (temp_nowindex - 4) <= 0 Then
            temp_nowindex = 0
            dgv_PrdName.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    Private Sub btn_PrdName_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdName_Next.Click
        ' When four more rows would reach temp_prdname_quonum, it snaps to the largest multiple of
        ' 4 not above it; e.g. quonum 10 at index 8 gives (10\4)*4 = 8.
        If (temp_nowindex + 4) < temp_prdname_quonum Then                   '產品結束右按鈕
            temp_nowindex = temp_nowindex + 4
            dgv_PrdName.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf (temp_nowindex + 4) >= temp_prdname_quonum Then
            temp_nowindex = (temp_prdname_quonum \ 4) * 4
            dgv_PrdName.FirstDisplayedScrollingRowIndex = (temp_prdname_quonum \ 4) * 4
        End If
    End Sub

    ''' <summary>
    ''' Toggles between the product list and the combo contents of the current product.
    ''' Show_Combo_Data is called on every click, including the one that switches back. The group
    ''' heading names the product or the current class to match the view.
    ''' </summary>
    Private Sub btn_Change_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Change.Click
        Show_Combo_Data(dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value)
        If dgv_PrdName.Visible = True Then
            dgv_PrdName.Visible = False
            dgv_ComboData.Visible = True
            gpb_PrdName.Text = "<" & dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value & ">  套餐內容 清單"
        Else
            dgv_PrdName.Visible = True
            dgv_ComboData.Visible = False
            gpb_PrdName.Text = "<" & dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value & ">  餐點  清單"
        End If
    End Sub

    ''' <summary>
    ''' A double-click opens the combo contents only while btn_Change is visible; otherwise it does
    ''' nothing.
    ''' </summary>
    Private Sub dgv_PrdName_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdName.CellDoubleClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            If btn_Change.Visible = True Then
                Show_Combo_Data(dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value)
                dgv_PrdName.Visible = False
                dgv_ComboData.Visible = True
                gpb_PrdName.Text = "<" & dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value & ">  套餐內容 清單"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking a combo item only calls Show_Message.
    ''' </summary>
    Private Sub dgv_ComboData_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_ComboData.CellClick
        Show_Message()
    End Sub

    ''' <summary>
    ''' In sell-out mode, a click toggles one product's SELL_OUT flag, refreshes the product shadow
    ''' for the current class and exits without ordering. In normal mode, a click adds the product
    ''' to the order unless it is empty or sold out.
    ''' </summary>
    Private Sub dgv_PrdName_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdName.CellClick
        temp_Order = ""
        If btn_SellOut.ForeColor = Color.Yellow Then
            Dim iStr As String
            Dim aa As Integer
            ' PRD_CH_NAME is resolved to PRD_ID, and then that product's SELL_OUT is read; 0
            ' becomes 1 and any other value becomes 0.
            If Get_Dsc("SELL_OUT", "PRD_MAS", "PRD_ID", Get_Dsc("PRD_ID", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value)) = 0 Then
                aa = 1
            Else
                aa = 0
            End If
            iStr = "update PRD_MAS set SELL_OUT = '" & aa & "' " & "where PRD_ID = '" & Get_Dsc("PRD_ID", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value) & "' "
            Main_Form.fOraCon.UPDATE_SQL_Execute(iStr)
            btn_SellOut.ForeColor = Color.DarkGreen
            ' Uses the same rule as the class click: the special class is passed by description,
            ' and all others are passed by their PRD_CLASS value.
            If dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value = "餐飲招待" Then
                Show_PRD_Name_Shadow(dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value)
            Else
                Show_PRD_Name_Shadow(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value))
            End If
            Exit Sub
        End If
        ' Empty slots hold "" or DBNull, and both leave without ordering.
        If IsDBNull(dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
            If dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value = "" Then
                Exit Sub
            End If
            ' A nonzero SELL_OUT blocks the order and shows a popup naming the product.
            If Get_Dsc("SELL_OUT", "PRD_MAS", "PRD_ID", Get_Dsc("PRD_ID", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value)) <> 0 Then
                fm_SuperKeyBoard.Fun_PopupMessage("產品: [" & dgv_PrdName.CurrentRow.Cells(e.ColumnIndex).Value & "]目前售完 無法點餐")
                Exit Sub
            End If
            Show_Message()
            Add_Meal_Function()
        End If
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        If temp_old_form_r.Name = "fm_04_001_OrderMeal" Then
        ElseIf temp_old_form_l.Name = "fm_04_006_OrderMeal2" Then
        ElseIf temp_old_form_r.Name = "fm_04_003_AddMeal" Then
        ElseIf temp_old_form_r.Name = "fm_04_004_AddMeal" Then
        End If
    End Sub

    ''*****************************************************************
    ''視窗及檔案功能設定區
    ''*****************************************************************
    '第3排 建立DataGrid00(產品大類)
    Private Sub SetDataGrid01()
        ' Adds one text column per table column, named "00" and onward, so the bound Q_Line1 fills
        ' them by DataPropertyName.
        Dim aa As Integer
        Dim WithColumn As DataGridViewTextBoxColumn


        With dgv_PrdClass
            For aa = 0 To temp_count - 1
                WithColumn = New DataGridViewTextBoxColumn
                With WithColumn
                    .DataPropertyName = Format(aa, "00")
                    .HeaderText = Format(aa, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(WithColumn)

                ' Columns(aa) is the column just added only if the grid started with no columns.
                ' Sorting is disabled so a header click cannot reorder the button layout.
                dgv_PrdClass.Columns(aa).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

    End Sub

    ''' <summary>
    ''' Creates temp_count string columns named to match the SetDataGrid01 columns, then binds the
    ''' table to the class grid.
    ''' </summary>
    Private Sub CreatTable_Q_Line1()
        Dim aa As Integer
        For aa = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(aa, "00")
            column.AutoIncrement = False
            column.Caption = CStr(aa)
            column.ReadOnly = False
            column.Unique = False
            ' Add the Column to the DataColumnCollection.
            Q_Line1.Columns.Add(column)
        Next
        Q_Line1.TableName = "BIN"
        dgv_PrdClass.DataSource = Q_Line1
    End Sub

    ''' <summary>
    ''' Same column layout as Q_Line1 but bound to no grid; it holds each class's SELL_OUT flag at
    ''' the matching cell position.
    ''' </summary>
    Private Sub CreatTable_Q_Line1_Shadow()
        Dim aa As Integer
        For aa = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(aa, "00")
            column.AutoIncrement = False
            column.Caption = CStr(aa)
            column.ReadOnly = False
            column.Unique = False
            ' Add the Column to the DataColumnCollection.
            Q_Line1_Shadow.Columns.Add(column)
        Next
        Q_Line1_Shadow.TableName = "BIN"
    End Sub

    '第4排 建立DataGrid01(產品名稱)
    Private Sub SetDataGrid02()
        ' Product-name grid columns; the names must match those made by CreatTable_Q_Line2.
        Dim aa As Integer
        Dim WithColumn As DataGridViewTextBoxColumn

        With dgv_PrdName
            For aa = 0 To temp_count - 1
                WithColumn = New DataGridViewTextBoxColumn
                With WithColumn
                    .DataPropertyName = Format(aa, "00")
                    .HeaderText = Format(aa, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(WithColumn)

                dgv_PrdName.Columns(aa).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With

    End Sub

    ''' <summary>
    ''' Backs the product-name grid; Show_PRD_Name and its shadow use the same positions.
    ''' </summary>
    Private Sub CreatTable_Q_Line2()
        Dim aa As Integer
        For aa = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(aa, "00")
            column.AutoIncrement = False
            column.Caption = CStr(aa)
            column.ReadOnly = False
            column.Unique = False
            ' Add the Column to the DataColumnCollection.
            Q_Line2.Columns.Add(column)
        Next
        Q_Line2.TableName = "BIN"
        dgv_PrdName.DataSource = Q_Line2
    End Sub

    ''' <summary>
    ''' Unbound twin of Q_Line2 for product sold-out flags.
    ''' </summary>
    Private Sub CreatTable_Q_Line2_Shadow()
        Dim aa As Integer
        For aa = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(aa, "00")
            column.AutoIncrement = False
            column.Caption = CStr(aa)
            column.ReadOnly = False
            column.Unique = False
            ' Add the Column to the DataColumnCollection.
            Q_Line2_Shadow.Columns.Add(column)
        Next
        Q_Line2_Shadow.TableName = "BIN"
    End Sub

    '第5排 建立DataGrid01(產品名稱)
    Private Sub SetDataGrid03()
        ' Combo-contents grid columns, matched to Q_Line3.
        Dim aa As Integer
        Dim WithColumn As DataGridViewTextBoxColumn


        With dgv_ComboData
            For aa = 0 To temp_count - 1
                WithColumn = New DataGridViewTextBoxColumn
                With WithColumn
                    .DataPropertyName = Format(aa, "00")
                    .HeaderText = Format(aa, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(WithColumn)

                dgv_ComboData.Columns(aa).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Backs the combo grid that btn_Change and the double-click show in place of the product grid.
    ''' </summary>
    Private Sub CreatTable_Q_Line3()
        Dim aa As Integer
        For aa = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(aa, "00")
            column.AutoIncrement = False
            column.Caption = CStr(aa)
            column.ReadOnly = False
            column.Unique = False
            ' Add the Column to the DataColumnCollection.
            Q_Line3.Columns.Add(column)
        Next
        Q_Line3.TableName = "BIN"
        dgv_ComboData.DataSource = Q_Line3
    End Sub

    '第6排 建立 Discount DataGrid00(產品大類)
    Private Sub SetDataGrid04()
        ' Columns for dgv_PrdClass_OC, matched to Q_Line4.
        Dim aa As Integer
        Dim WithColumn As DataGridViewTextBoxColumn


        With dgv_PrdClass_OC
            For aa = 0 To temp_count - 1
                WithColumn = New DataGridViewTextBoxColumn
                With WithColumn
                    .DataPropertyName = Format(aa, "00")
                    .HeaderText = Format(aa, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(WithColumn)

                dgv_PrdClass_OC.Columns(aa).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Backs dgv_PrdClass_OC with the same column naming as the other tables.
    ''' </summary>
    Private Sub CreatTable_Q_Line4()
        Dim aa As Integer
        For aa = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(aa, "00")
            column.AutoIncrement = False
            column.Caption = CStr(aa)
            column.ReadOnly = False
            column.Unique = False
            ' Add the Column to the DataColumnCollection.
            Q_Line4.Columns.Add(column)
        Next
        Q_Line4.TableName = "BIN"
        dgv_PrdClass_OC.DataSource = Q_Line4
    End Sub

    '第 7排 建立 Discount DataGrid01(產品名稱)
    Private Sub SetDataGrid05()
        ' Columns for dgv_PrdName_OC, the grid whose selected cells are custom painted above.
        Dim aa As Integer
        Dim WithColumn As DataGridViewTextBoxColumn

        With dgv_PrdName_OC
            For aa = 0 To temp_count - 1
                WithColumn = New DataGridViewTextBoxColumn
                With WithColumn
                    .DataPropertyName = Format(aa, "00")
                    .HeaderText = Format(aa, "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(WithColumn)

                dgv_PrdName_OC.Columns(aa).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    ''' <summary>
    ''' Backs dgv_PrdName_OC.
    ''' </summary>
    Private Sub CreatTable_Q_Line5()
        Dim aa As Integer
        For aa = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format(aa, "00")
            column.AutoIncrement = False
            column.Caption = CStr(aa)
            column.ReadOnly = False
            column.Unique = False
            ' Add the Column to the DataColumnCollection.
            Q_Line5.Columns.Add(column)
        Next
        Q_Line5.TableName = "BIN"
        dgv_PrdName_OC.DataSource = Q_Line5
    End Sub

    ''' <summary>
    ''' Fills the class grid from PRD_CLASS_DEF. Cells are indexed row-major: cell (bb, aa) shows
    ''' record bb*temp_count+aa.
    ''' </summary>
    Private Sub Show_PRD_Class()

        Dim bb As Integer
        Dim aa As Integer
        Dim cc As Integer
        Dim aStr As String
        Dim aDS As New DataSet
        ' Ordering by PRD_CLASS is the same ordering the shadow routine uses, so both tables put a
        ' class in the same cell.
        aStr = "select * from PRD_CLASS_DEF order by PRD_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(aDS, aStr)
        ' Clear removes the rows but keeps the columns, so the binding stays intact.
        Q_Line1.Clear()
        ' With no classes, the table stays empty and the paging fields and buttons keep their
        ' earlier state.
        If aDS.Tables(0).Rows.Count <> 0 Then
            temp_prdclass_quonum = (aDS.Tables(0).Rows.Count - 1) \ temp_count
            cc = (aDS.Tables(0).Rows.Count - 1) Mod temp_count

            ' The row count is rounded up to a multiple of 4 and always includes at least one
            ' spare row. E.g. 13 classes with temp_count 6 gives quonum 2 and (2\4+1)*4 = 4 rows,
            ' of which cells 13 to 23 are blank.
            For bb = 0 To (temp_prdclass_quonum \ 4 + 1) * 4 - 1                                        '考慮多一行資料功能鍵
                row = Q_Line1.NewRow
                For aa = 0 To temp_count - 1
                    ' Positions past the last record get "" instead of a description.
                    If (bb * temp_count + aa) >= aDS.Tables(0).Rows.Count Then
                        row(Format(aa, "00")) = ""
                    Else
                        row(Format(aa, "00")) = aDS.Tables(0).Rows(bb * temp_count + aa).Item("CLASS_DESC")
                    End If
                    ' On the final row, the loop stops after column cc, the column of the last
                    ' record's position. In the 13-class example cc is 0, so row 3 gets "" in
                    ' column 0 and DBNull in columns 1 to 5.
                    If bb = (temp_prdclass_quonum \ 4 + 1) * 4 - 1 And aa = cc Then
                        GoTo temp_500
                    End If
                Next
temp_500:
                Q_Line1.Rows.Add(row)
            Next
            ' Mono's grid, unlike .NET's, makes no cell current when rows are added to its bound table; the code reads CurrentRow.
            If dgv_PrdClass.CurrentCell Is Nothing Then dgv_PrdClass.CurrentCell = dgv_PrdClass(0, 0)
            ' Paging buttons appear only when there are more classes than two full rows hold,
            ' which matches the two-row step of the prev/next handlers.
            If aDS.Tables(0).Rows.Count > (temp_count * 2) Then
                btn_PrdClass_Prev.Visible = True
                btn_PrdClass_Next.Visible = True
            Else
                btn_PrdClass_Prev.Visible = False
                btn_PrdClass_Next.Visible = False
            End If
        End If
        aDS = Nothing

    End Sub

    ''' <summary>
    ''' Runs the same query and cell layout as Show_PRD_Class, but stores SELL_OUT instead of
    ''' CLASS_DESC. It also reassigns temp_prdclass_quonum, to the same value for the same data.
    ''' </summary>
    Private Sub Show_PRD_Class_Shadow()

        Dim bb As Integer
        Dim aa As Integer
        Dim cc As Integer
        Dim aStr As String
        Dim aDS As New DataSet
        aStr = "select * from PRD_CLASS_DEF order by PRD_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(aDS, aStr)
        Q_Line1_Shadow.Clear()
        If aDS.Tables(0).Rows.Count <> 0 Then
            temp_prdclass_quonum = (aDS.Tables(0).Rows.Count - 1) \ temp_count
            ' The last-row cut-off at column cc matches Show_PRD_Class, so unset cells line up
            ' between the two tables.
            cc = (aDS.Tables(0).Rows.Count - 1) Mod temp_count

            For bb = 0 To (temp_prdclass_quonum \ 4 + 1) * 4 - 1                                        '考慮多一行資料功能鍵
                row = Q_Line1_Shadow.NewRow
                For aa = 0 To temp_count - 1
                    If (bb * temp_count + aa) >= aDS.Tables(0).Rows.Count Then
                        row(Format(aa, "00")) = ""
                    Else
                        row(Format(aa, "00")) = aDS.Tables(0).Rows(bb * temp_count + aa).Item("SELL_OUT")
                    End If
                    If bb = (temp_prdclass_quonum \ 4 + 1) * 4 - 1 And aa = cc Then
                        GoTo temp_500
                    End If
                Next
temp_500:
                Q_Line1_Shadow.Rows.Add(row)
            Next
        End If
        aDS = Nothing

    End Sub


End Class
