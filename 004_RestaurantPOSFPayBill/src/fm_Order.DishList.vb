' Fills the order form's dish-picker grids from the product tables and turns a picked cell into an
' order line. Show_PRD_Name writes the chosen class's product names into Q_Line2 in rows of
' temp_count cells, padded to a whole number of four-row pages. Show_PRD_Name_Shadow writes each
' product's SELL_OUT value into Q_Line2_Shadow with the same layout, so a cell position in one
' table matches the same product in the other. Show_Message copies the current class and dish
' cells into lbl_OrderMsg. Add_Meal_Function uses that label's text to decide whether anything is
' picked before calling Add_Meal4 and refreshing fm_04_006_OrderMeal2, and Show_Combo_Data lists a
' combo's items in Q_Line3.
Partial Public Class fm_Order
    Inherits System.Windows.Forms.Form
    '=======================================================================================


#Region "Sub Global.."

    ''' <summary>
    ''' Rebuilds Q_Line2 from PRD_MAS. The class 餐飲招待 selects every product with FREE_FLAG = 1, and
    ''' any other class selects the products mapped to it in PRD_GROUP_DEF. Both queries keep only
    ''' ORDER_ALONE = 1 and SHELF = '1' rows and order them by PRD_ID, which is what lets the shadow
    ''' table built from the same query line up cell for cell.
    ''' </summary>
    Private Sub Show_PRD_Name(ByVal pPrd_Class As String)
        Dim i, j As Integer
        Dim Show_Prd_Ds As New DataSet
        Dim sql_str As String

        '第二行，為餐點名稱
        If pPrd_Class = "餐飲招待" Then
            sql_str = "select * from PRD_MAS where ORDER_ALONE = 1 and FREE_FLAG = 1 AND SHELF = '1' order by PRD_ID"
        Else
            ' Single quotes in the class name are doubled so the name stays one SQL string
            ' literal.
            sql_str = "select * from PRD_MAS where PRD_ID IN (SELECT PRD_ID FROM PRD_GROUP_DEF WHERE PRD_CLASS ='" & Replace(pPrd_Class, "'", "''") & "') and ORDER_ALONE = 1 AND SHELF = '1' order by PRD_ID"
        End If

        Main_Form.fOraCon.SELECT_SQL_Execute(Show_Prd_Ds, sql_str)
        '---------------------------------------------------------------
        Q_Line2.Clear()
        If Show_Prd_Ds.Tables(0).Rows.Count <> 0 Then
            ' The form-level temp_prdname_quonum holds the zero-based row of the last product, and
            ' the remainder holds its column; 9 products with temp_count = 4 give 8 \ 4 = 2 and 8
            ' Mod 4 = 0. The row count is then rounded up to whole four-row pages: (2 \ 4 + 1) * 4
            ' = 4, while 17 products give (4 \ 4 + 1) * 4 = 8.
            temp_prdname_quonum = (Show_Prd_Ds.Tables(0).Rows.Count - 1) \ temp_count
            Dim temp_prdname_remainder As Integer = (Show_Prd_Ds.Tables(0).Rows.Count - 1) Mod temp_count
            Dim temp_prdname_rows As Integer = (temp_prdname_quonum \ 4 + 1) * 4
            '要顯示的示窗列數 小於4排 --> 用4排
            For i = 0 To temp_prdname_rows - 1
                row = Q_Line2.NewRow()
                For j = 0 To temp_count - 1
                    ' Cells past the last product are written as empty strings. On the last padded
                    ' row the loop stops at the remainder column, so in the 9-product example the
                    ' fourth row gets only column 00 and its other columns keep the DataTable's
                    ' DBNull default, which Show_Message tests for.
                    If i * temp_count + j >= Show_Prd_Ds.Tables(0).Rows.Count Then
                        row.Item(Format(j, "00")) = ""
                    Else
                        row.Item(Format(j, "00")) = Show_Prd_Ds.Tables(0).Rows(i * temp_count + j)("PRD_CH_NAME")
                    End If
                    If i = temp_prdname_rows - 1 And j = temp_prdname_remainder Then Exit For
                Next
                Q_Line2.Rows.Add(row)
            Next
            ' The paging buttons appear only when the products overflow one four-row page, e.g.
            ' more than 16 products with temp_count = 4.
            If Show_Prd_Ds.Tables(0).Rows.Count > (temp_count * 4) Then
                btn_PrdName_Prev.Visible = True
                btn_PrdName_Next.Visible = True
            Else
                btn_PrdName_Prev.Visible = False
                btn_PrdName_Next.Visible = False
            End If
        Else
            '無資料時...顯示空窗
            Dim temp_prdname_rows As Integer = 4

            ' With no products, four blank rows are still added so the grid keeps its full height.
            For i = 0 To temp_prdname_rows - 1
                row = Q_Line2.NewRow()
                For j = 0 To temp_count - 1
                    row.Item(Format(j, "00")) = ""
                    If i = temp_prdname_rows - 1 And j = temp_count Then Exit For
                Next
                Q_Line2.Rows.Add(row)
            Next
            btn_PrdName_Prev.Visible = False
            btn_PrdName_Next.Visible = False
        End If
        ' Mono's grid, unlike .NET's, makes no cell current when rows are added to its bound table; the code reads CurrentRow.
        If dgv_PrdName.CurrentCell Is Nothing Then dgv_PrdName.CurrentCell = dgv_PrdName(0, 0)

        Show_Prd_Ds = Nothing
    End Sub

    '------------------------------------------------------------------------------------------------------------------ 
    '隱藏顯示品名狀態
    '------------------------------------------------------------------------------------------------------------------ 
    Sub Show_PRD_Name_Shadow(ByVal pPrd_Class As String)
        Dim i, j As Integer
        Dim Show_Prd_Ds As New DataSet
        Dim sql_str As String

        ' GPrdClass is stored before the query runs, so it is set even when the class returns no
        ' products.
        GPrdClass = pPrd_Class  '事前產生翻頁要使用的資料

        '第二行，為餐點名稱
        If pPrd_Class = "餐飲招待" Then
            sql_str = "select * from PRD_MAS where ORDER_ALONE = 1 and FREE_FLAG = 1 AND SHELF = '1' order by PRD_ID"
        Else
            sql_str = "select * from PRD_MAS where PRD_ID IN (SELECT PRD_ID FROM PRD_GROUP_DEF WHERE PRD_CLASS ='" & Replace(pPrd_Class, "'", "''") & "') and ORDER_ALONE = 1 AND SHELF = '1' order by PRD_ID"
        End If

        Main_Form.fOraCon.SELECT_SQL_Execute(Show_Prd_Ds, sql_str)
        '---------------------------------------------------------------
        Q_Line2_Shadow.Clear()
        If Show_Prd_Ds.Tables(0).Rows.Count <> 0 Then
            temp_prdname_quonum = (Show_Prd_Ds.Tables(0).Rows.Count - 1) \ temp_count
            Dim temp_prdname_remainder As Integer = (Show_Prd_Ds.Tables(0).Rows.Count - 1) Mod temp_count

            Dim temp_prdname_rows As Integer = (temp_prdname_quonum \ 4 + 1) * 4
            '要顯示的示窗列數 小於4排 --> 用4排
            For i = 0 To temp_prdname_rows - 1
                row = Q_Line2_Shadow.NewRow()
                For j = 0 To temp_count - 1
                    If i * temp_count + j >= Show_Prd_Ds.Tables(0).Rows.Count Then
                        row.Item(Format(j, "00")) = ""
                    Else
                        ' Same query and layout as Show_PRD_Name, but each cell holds SELL_OUT
                        ' instead of the name. Unlike Show_PRD_Name, this method leaves the paging
                        ' buttons untouched.
                        row.Item(Format(j, "00")) = Show_Prd_Ds.Tables(0).Rows(i * temp_count + j)("SELL_OUT")
                    End If
                    If i = temp_prdname_rows - 1 And j = temp_prdname_remainder Then Exit For
                Next
                Q_Line2_Shadow.Rows.Add(row)
            Next
        Else
            '無資料時...顯示空窗
            Dim temp_prdname_rows As Integer = 4
            For i = 0 To temp_prdname_rows - 1
                row = Q_Line2_Shadow.NewRow()
                For j = 0 To temp_count - 1
                    row.Item(Format(j, "00")) = ""
                    If i = temp_prdname_rows - 1 And j = temp_count Then Exit For
                Next
                Q_Line2_Shadow.Rows.Add(row)
            Next
        End If

        Show_Prd_Ds = Nothing
    End Sub

    '------------------------------------------------------------------------------------------------------------------ 
    '顯示套餐內容
    '------------------------------------------------------------------------------------------------------------------ 
    Private Sub Show_Combo_Data(ByVal pComboName As String)
        Dim i, j As Integer
        Dim Show_Prd_Ds As New DataSet
        Dim sql_str As String

        '第二行，為餐點名稱
        sql_str = "select * from COMBO_DATA where COMBO_ID = '" & Get_Dsc("PRD_ID", "PRD_MAS", "PRD_CH_NAME", pComboName) & "' order by PRD_ID"

        ' The combo's PRD_ID is found from its Chinese name through Get_Dsc. Each COMBO_DATA row's
        ' PRD_ID is then mapped back to PRD_NAME for display.
        Main_Form.fOraCon.SELECT_SQL_Execute(Show_Prd_Ds, sql_str)
        '---------------------------------------------------------------
        Q_Line3.Clear()
        If Show_Prd_Ds.Tables(0).Rows.Count <> 0 Then
            ' Rows are not padded here: 5 items with temp_count = 4 give temp_rows = 1 and
            ' remainder 0, so two rows, the second holding only column 00. With no items, Q_Line3
            ' stays empty.
            Dim temp_rows As Integer = (Show_Prd_Ds.Tables(0).Rows.Count - 1) \ temp_count
            Dim temp_remainder As Integer = (Show_Prd_Ds.Tables(0).Rows.Count - 1) Mod temp_count
            For i = 0 To temp_rows
                row = Q_Line3.NewRow()
                For j = 0 To temp_count - 1
                    row.Item(Format(j, "00")) = Get_Dsc("PRD_NAME", "PRD_MAS", "PRD_ID", Show_Prd_Ds.Tables(0).Rows(i * temp_count + j)("PRD_ID"))
                    If i = temp_rows And j = temp_remainder Then Exit For
                Next
                Q_Line3.Rows.Add(row)
            Next
        End If

        Show_Prd_Ds = Nothing
    End Sub

    '改變餐點說明顯示
    Private Sub Show_Message()
        ' Both values come from each grid's current cell, which is why Show_PRD_Name forces a
        ' current cell. A DBNull cell, left past the loop's exit on the last row, counts as
        ' nothing picked. Empty-string padding cells pass this test, and Add_Meal_Function screens
        ' those itself.
        If Q_Line2.Rows.Count > 0 Then
            If Not IsDBNull(dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value) Then
                If dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value <> "套餐" Then
                    lbl_OrderMsg.Text = "<" & dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value & ">   餐點為" & CRLF & "<" & dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value & ">"
                Else
                    lbl_OrderMsg.Text = "<" & dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value & ">   套餐為" & CRLF & "<" & dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value & ">"
                End If
            Else
                ' This exact text doubles as the no-selection marker that Add_Meal_Function
                ' compares against.
                lbl_OrderMsg.Text = "您尚未點選任何餐點"
            End If
        Else
            lbl_OrderMsg.Text = "您尚未點選任何餐點"
        End If
    End Sub

    '加點功能...
    Private Sub Add_Meal_Function()

        ' The label text set by Show_Message is the first gate. A blank padding cell is caught by
        ' the check that follows.
        If lbl_OrderMsg.Text = "您尚未點選任何餐點" Then
            Dim fm_Msg As New fm_Message(0, "您尚未點選任何餐點!!!", 0)
            fm_Msg.ShowDialog()
            Exit Sub
        End If

        If dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value = "" Then Exit Sub

        Dim PrdName As String = dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value.ToString.Trim
        ' When pSerNo_AddMeal is set, Chk_CUR_Qty is called with the dish's PRD_NAME, and the add
        ' stops if it returns False.
        If pSerNo_AddMeal <> "" Then
            If Not Chk_CUR_Qty(pSerNo_AddMeal, Get_Dsc("PRD_NAME", "PRD_MAS", "PRD_CH_NAME", PrdName), "", 0) Then
                Exit Sub
            End If
        End If

        '-----------------------------------------------------------------------------------------------------------
        '---用來計算折扣特價
        fm09001_DISC_MON = 0
        '-----------------------------------------------------------------------------------------------------------

        If dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value = "套餐" Then
            ' fm09001_DISC_MON is reset to 0 just before this call. The class picks the Add_Meal4
            ' type argument: 0 for 套餐, 2 for 餐飲招待, and 1 for any other class. The dish is passed
            ' as its PRD_ID, looked up by its Chinese name.
            Add_Meal4(username, MachineNO, 0, Get_Dsc("PRD_ID", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value))
        ElseIf dgv_PrdClass.CurrentRow.Cells(dgv_PrdClass.CurrentCell.ColumnIndex).Value = "餐飲招待" Then
            Add_Meal4(username, MachineNO, 2, Get_Dsc("PRD_ID", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value))
        Else
            Add_Meal4(username, MachineNO, 1, Get_Dsc("PRD_ID", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value))
        End If

        ' After the insert, the order list is refreshed. The customer display then shows the dish
        ' with quantity 1 and the current fm09001_AR as the subtotal, and the add-on message
        ' carrying the serial number goes to fm_04_006_OrderMeal2.
        fm_04_006_OrderMeal2.Refresh_Data(pSerNo_AddMeal)

        '-----------------------------------------------------------------------------------------------------------
        '---加入客人顯示器顯示動作
        CustomDisplay(5, ChrW(14) & "餐點：" & PrdName, ChrW(14) & "數量：1", ChrW(14) & "小計：" & fm09001_AR & " 元", "")
        '---顯示訊息..
        fm_04_006_OrderMeal2.lbl_msg.Visible = True
        pMsg = "流水號:<" & pSerNo_AddMeal & ">" & "加點 " & dgv_PrdName.CurrentRow.Cells(dgv_PrdName.CurrentCell.ColumnIndex).Value
        fm_04_006_OrderMeal2.Show_Message(pMsg)
        '-----------------------------------------------------------------------------------------------------------

    End Sub

    Private Sub Add_Meal(ByVal SerNo As String, ByVal UserID As String, ByVal MachineNo As String, ByVal pType As Integer, ByVal pPrdID As String)

    End Sub

#End Region

End Class
