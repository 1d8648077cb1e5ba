' Builds and fills the grids of a product discount form. The CreatTable routines give each
' in-memory table its columns once and bind it to its grid. The Show routines then run SQL through
' Main_Form.fOraCon.SELECT_SQL_Execute and lay the results out as rows of temp_count cells.
' Product names, classes and combo items are stored in string columns named by two-digit index,
' "00" upward, which are also the DataPropertyName values SetDataGrid02 gives dgv_PrdName, so
' table and grid line up by name. Show_PRD_Name and Show_PRD_Class also keep a row quotient in
' form fields and toggle paging buttons, while the last two routines mark one start or end month
' button with the second image of img_Month.
Partial Public Class fm_30_001_Prd_DISC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives dgv_PrdName one text column per cell slot; with temp_count 6 the columns are "00" to
    ''' "05". Nothing checks for existing columns, so a second call adds a second set.
    ''' </summary>
    Private Sub SetDataGrid02()
        For I As Integer = 0 To temp_count - 1              '-- 依次設定為 一個個欄位物件
            Dim clmPr As New DataGridViewTextBoxColumn   '-- 設定一個 欄位物件
            With clmPr
                .DataPropertyName = Format(I, "00")               '--設定綁定資料欄屬性
                .HeaderText = Format(I, "00")                       '--設定欄位頭文字
                .Width = temp_AutoW                          '-- 自動調整欄寬為整個 DGrid 寬度 除以欄位總數
            End With
            dgv_PrdName.Columns.Add(clmPr)  '-- 新增到 DGrid 內
            dgv_PrdName.Columns(I).SortMode = DataGridViewColumnSortMode.NotSortable

        Next
    End Sub

    Private Sub CreatTable_Q_Line2()
        ' Once the table has columns the routine returns at once, so neither the columns nor the
        ' grid binding below are redone on later calls.
        If Q_Line2.Columns.Count > 0 Then Exit Sub

        For I As Integer = 0 To temp_count - 1              '-- 依次設定為 一個個欄位物件
            column = New DataColumn()

            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(I, "00")
            column.AutoIncrement = False
            column.Caption = I
            column.ReadOnly = False
            column.Unique = False

            Q_Line2.Columns.Add(column)
        Next

        Q_Line2.TableName = "BIN"
        dgv_PrdName.DataSource = Q_Line2
    End Sub
    '=======================================================================================
    Private Sub CreatTable_Q_Line3()
        If Q_Line3.Columns.Count > 0 Then Exit Sub
        ' Three string columns, ID, name and price, hold the meal list; the price is stored as
        ' text like the others.
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_ID"
        column.AutoIncrement = False
        column.Caption = "餐點編號"
        column.ReadOnly = False
        column.Unique = False
        Q_Line3.Columns.Add(column)
        '---
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_NAME"
        '(3-2) 設定是否自動逐一增加遞增資料值
        column.AutoIncrement = False
        '(3-3) 設定此表格欄位標題文字為
        column.Caption = "餐點名稱"

        '(3-4) 設定是否允許更改
        column.ReadOnly = False
        '(3-5) 設定是否是可獨一無二
        column.Unique = False
        Q_Line3.Columns.Add(column)
        '---------------
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRICE"
        column.AutoIncrement = False
        column.Caption = "單價"
        column.ReadOnly = False
        column.Unique = False
        Q_Line3.Columns.Add(column)

        dgv_MealList.DataSource = Q_Line3
    End Sub
    '=======================================================================================
    Private Sub CreatTable_Q_Line4()
        ' Seven string columns hold one discount per row, covering its type code and description,
        ' discount time, start and end times, discount price and a PRD_ID column.
        If Q_Line4.Columns.Count > 0 Then Exit Sub
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TIME_UNIT_DESC"
        column.AutoIncrement = False
        column.Caption = "折扣類別"
        column.ReadOnly = False
        column.Unique = False
        Q_Line4.Columns.Add(column)
        '---
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "DISC_TIME"
        column.AutoIncrement = False
        column.Caption = "折扣時間"
        column.ReadOnly = False
        column.Unique = False
        Q_Line4.Columns.Add(column)
        '---
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_ID"
        '(3-2) 設定是否自動逐一增加遞增資料值
        column.AutoIncrement = False
        '(3-3) 設定此表格欄位標題文字為
        column.Caption = "折扣價格"

        '(3-4) 設定是否允許更改
        column.ReadOnly = False
        '(3-5) 設定是否是可獨一無二
        column.Unique = False
        Q_Line4.Columns.Add(column)
        '-----
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TIME_UNIT"
        column.AutoIncrement = False
        column.Caption = "折扣類別"
        column.ReadOnly = False
        column.Unique = False
        Q_Line4.Columns.Add(column)
        '-----------
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "START_TIME"
        column.AutoIncrement = False
        column.Caption = "開始時間"
        column.ReadOnly = False
        column.Unique = False
        Q_Line4.Columns.Add(column)
        '-----------
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "END_TIME"
        column.AutoIncrement = False
        column.Caption = "結束時間"
        column.ReadOnly = False
        column.Unique = False
        Q_Line4.Columns.Add(column)
        '---------------
        column = New DataColumn()

        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "DISC_PRICE"
        '(3-2) 設定是否自動逐一增加遞增資料值
        column.AutoIncrement = False
        '(3-3) 設定此表格欄位標題文字為
        column.Caption = "折扣價格"

        '(3-4) 設定是否允許更改
        column.ReadOnly = False
        '(3-5) 設定是否是可獨一無二
        column.Unique = False


        Q_Line4.Columns.Add(column)
        ' Binding happens after the last column is added, so the grid is given the full
        ' seven-column table.
        dgv_Disc.DataSource = Q_Line4
    End Sub
    '=======================================================================================
    Private Sub Show_Combo_Data(pComboName As String)
        Dim I As Integer
        Dim J As Integer

        Dim W_Tab As New DataSet
        Dim txt_sql As String

        ' Get_Dsc is given PRD_ID, PRD_MAS, PRD_CH_NAME and the combo's name, and its result is
        ' used as COMBO_ID; concatenating "" makes it a string and single quotes are doubled
        ' before it goes into the SQL literal.
        txt_sql = "select * from COMBO_DATA where COMBO_ID = '" & Replace(Get_Dsc("PRD_ID",
                                                                         "PRD_MAS",
                                                                         "PRD_CH_NAME",
                                                                          pComboName) & "", "'", "''") &
                  "' order by PRD_ID"
        Main_Form.fOraCon.SELECT_SQL_Execute(W_Tab, txt_sql)

        ' The combo grid gets a fresh table of temp_count columns named "00", "01" and so on, so
        ' an empty result leaves the list empty.
        Dim Q_Combo As New DataTable
        For J = 0 To temp_count - 1
            Q_Combo.Columns.Add(Format(J, "00"))
        Next
        If W_Tab.Tables(0).Rows.Count = 0 Then

        Else
            ' Quotient and remainder locate the last item: with temp_count 5 and 7 items both are
            ' 1, so row 0 gets items 0 to 4 and row 1 gets items 5 and 6. temp_count must be above
            ' zero since it is a divisor.
            Dim temp_combo_quonum As Integer = ((W_Tab.Tables(0).Rows.Count - 1) \ temp_count)
            Dim temp_prdname_remainder As Integer = (W_Tab.Tables(0).Rows.Count - 1) Mod temp_count

            For i = 0 To temp_combo_quonum
                row = Q_Combo.NewRow()
                For j = 0 To temp_count - 1
                    ' Each cell shows what Get_Dsc returns for the item's PRD_ID from PRD_MAS, one
                    ' lookup per item.
                    row(Format(j, "00")) = Get_Dsc("PRD_NAME",
                                                    "PRD_MAS",
                                                    "PRD_ID",
                                                     W_Tab.Tables(0).Rows(i * temp_count + j).Item("PRD_ID"))

                    ' Stops on the last row right after its last item, so the index never runs
                    ' past the result and the rest of that row stays DBNull.
                    If (i = temp_combo_quonum) And (j = temp_prdname_remainder) Then
                        Exit For
                    End If

                Next
                Q_Combo.Rows.Add(row)
            Next
        End If
        dgv_ComboData.DataSource = Q_Combo
        W_Tab = Nothing
    End Sub
    '=======================================================================================
    Private Sub Show_PRD_Name(pPrd_Class As String)
        Dim I As Integer
        Dim J As Integer

        Dim W_Tab As New DataSet
        Dim txt_sql As String

        ' For the class 餐飲招待 the query ignores PRD_GROUP_DEF and takes every PRD_MAS item with
        ' ORDER_ALONE 1 and FREE_FLAG 1; any other class joins PRD_GROUP_DEF on PRD_ID and filters
        ' by that class, with its quotes doubled.
        If pPrd_Class = "餐飲招待" Then
            txt_sql = "select * from PRD_MAS where ORDER_ALONE = 1 and FREE_FLAG = 1 order by PRD_ID"
        Else
            txt_sql = "select * from PRD_MAS a,PRD_GROUP_DEF b where a.PRD_ID=b.PRD_ID and b.PRD_CLASS = '" & Replace(pPrd_Class, "'", "''") & "' and ORDER_ALONE = 1 order by a.PRD_ID"
        End If
        Main_Form.fOraCon.SELECT_SQL_Execute(W_Tab, txt_sql)

        ' Clear drops the old rows but keeps the "00" columns, which CreatTable_Q_Line2 must
        ' already have added for the cell writes below.
        Q_Line2.Clear()
        If W_Tab.Tables(0).Rows.Count = 0 Then
            btn_PrdName_Prev.Visible = False
            btn_PrdName_Next.Visible = False
        Else
            ' The form field gets the zero-based index of the last row that holds data.
            temp_prdname_quonum = (W_Tab.Tables(0).Rows.Count - 1) \ temp_count
            Dim temp_prdname_remainder As Integer = (W_Tab.Tables(0).Rows.Count - 1) Mod temp_count
            ' With temp_count 5 and 22 names the quotient is 4, so temp_loop is (4\4+1)*4 = 8; the
            ' loop runs 0 to 8 inclusive, adding 9 rows, where row 4 holds names 20 and 21 and
            ' rows 5 to 8 hold only blanks.
            Dim temp_loop As Integer = (temp_prdname_quonum \ 4 + 1) * 4 '-- 不足4的倍數要補滿,不然會有跑版情況需要讓畫面滿列顯示

            For i = 0 To temp_loop
                row = Q_Line2.NewRow()
                For j = 0 To temp_count - 1
                    ' Slots past the last result get an empty string, padding the grid beyond the
                    ' data.
                    If (i * temp_count + j) >= (W_Tab.Tables(0).Rows.Count) Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = W_Tab.Tables(0).Rows(i * temp_count + j).Item("PRD_CH_NAME")
                    End If
                    ' This only fires on the final padding row, after column remainder; with 22
                    ' names the remainder is 1, so that row writes "00" and "01" and leaves the
                    ' rest DBNull.
                    If (i = temp_loop) And (j = temp_prdname_remainder) Then

                        Exit For
                    End If
                Next
                Q_Line2.Rows.Add(row)

            Next
            ' Paging buttons show only when names exceed four full rows: 22 names with temp_count
            ' 5 is more than 20, so they appear.
            If (W_Tab.Tables(0).Rows.Count > (temp_count * 4)) Then
                btn_PrdName_Prev.Visible = True
                btn_PrdName_Next.Visible = True
            Else
                btn_PrdName_Prev.Visible = False
                btn_PrdName_Next.Visible = False
            End If
        End If
        W_Tab = Nothing
    End Sub
    ''' <summary>
    ''' Fills Q_Line1 with CLASS_DESC values from PRD_CLASS_DEF in PRD_CLASS order, temp_count per
    ''' row, padded like Show_PRD_Name but rounded in steps of two rows.
    ''' </summary>
    Private Sub Show_PRD_Class()
        Dim I As Integer
        Dim J As Integer

        Dim W_Tab As New DataSet
        Dim txt_sql As String

        txt_sql = "select * from PRD_CLASS_DEF order by PRD_CLASS"
        Main_Form.fOraCon.SELECT_SQL_Execute(W_Tab, txt_sql)

        Q_Line1.Clear()
        ' Row count plus one is at least one, so the Else branch always runs, even for an empty
        ' result.
        If W_Tab.Tables(0).Rows.Count + 1 = 0 Then
        Else

            ' The +1-1 leaves quotient n \ temp_count: with 9 classes and temp_count 5 it is 1 and
            ' the remainder 4, temp_loop is (1\2+1)*2 = 2, and rows 0 to 2 are added, row 1
            ' holding classes 5 to 8 plus a blank and row 2 all blanks.
            temp_prdclass_quonum = (W_Tab.Tables(0).Rows.Count + 1 - 1) \ temp_count
            Dim temp_class_remainder As Integer = (W_Tab.Tables(0).Rows.Count + 1 - 1) Mod temp_count
            Dim temp_loop As Integer = (temp_prdclass_quonum \ 2 + 1) * 2
            For i = 0 To temp_loop
                row = Q_Line1.NewRow()
                For j = 0 To temp_count - 1
                    If (i * temp_count + j) >= (W_Tab.Tables(0).Rows.Count) Then
                        row(Format(j, "00")) = ""
                    Else
                        row(Format(j, "00")) = W_Tab.Tables(0).Rows(i * temp_count + j).Item("CLASS_DESC")
                    End If


                    If (i = temp_loop) And (j = temp_class_remainder) Then
                        Exit For
                    End If

                Next
                Q_Line1.Rows.Add(row)

            Next
            ' Buttons appear when classes plus one exceed two full rows; 9 classes with temp_count
            ' 5 gives 10, not above 10, so they stay hidden.
            If (W_Tab.Tables(0).Rows.Count + 1 > (temp_count * 2)) Then
                btn_PrdClass_Prev.Visible = True

                btn_PrdClass_Next.Visible = True

            Else
                btn_PrdClass_Prev.Visible = False
                btn_PrdClass_Next.Visible = False


            End If
        End If
        W_Tab = Nothing
    End Sub
    ''' <summary>
    ''' Int parses the text and drops any fraction, so "03" becomes "3" before matching; text that
    ''' cannot be read as a number raises an error.
    ''' </summary>
    Private Sub Check_Start_Month(Month As String)
        Month = Int(Month).ToString.Trim
        ' Each start-month button is reset to the first image first, so at most one ends up with
        ' the second image.
        rob_MonthS1.Image = img_Month.Images(0)

        rob_MonthS2.Image = img_Month.Images(0)
        rob_MonthS3.Image = img_Month.Images(0)
        rob_MonthS4.Image = img_Month.Images(0)
        rob_MonthS5.Image = img_Month.Images(0)
        rob_MonthS6.Image = img_Month.Images(0)
        rob_MonthS7.Image = img_Month.Images(0)
        rob_MonthS8.Image = img_Month.Images(0)
        rob_MonthS9.Image = img_Month.Images(0)
        rob_MonthS10.Image = img_Month.Images(0)
        rob_MonthS11.Image = img_Month.Images(0)
        rob_MonthS12.Image = img_Month.Images(0)

        ' Only "1" to "12" match; any other number leaves all twelve on the first image with no
        ' Checked change.
        Select Case Month
            Case "1"
                rob_MonthS1.Checked = True
                rob_MonthS1.Image = img_Month.Images(1)
            Case "2"
                rob_MonthS2.Checked = True
                rob_MonthS2.Image = img_Month.Images(1)
            Case "3"
                rob_MonthS3.Checked = True
                rob_MonthS3.Image = img_Month.Images(1)
            Case "4"
                rob_MonthS4.Checked = True
                rob_MonthS4.Image = img_Month.Images(1)
            Case "5"
                rob_MonthS5.Checked = True
                rob_MonthS5.Image = img_Month.Images(1)
            Case "6"
                rob_MonthS6.Checked = True
                rob_MonthS6.Image = img_Month.Images(1)
            Case "7"
                rob_MonthS7.Checked = True
                rob_MonthS7.Image = img_Month.Images(1)
            Case "8"
                rob_MonthS8.Checked = True
                rob_MonthS8.Image = img_Month.Images(1)
            Case "9"
                rob_MonthS9.Checked = True
                rob_MonthS9.Image = img_Month.Images(1)
            Case "10"
                rob_MonthS10.Checked = True
                rob_MonthS10.Image = img_Month.Images(1)
            Case "11"
                rob_MonthS11.Checked = True
                rob_MonthS11.Image = img_Month.Images(1)
            Case "12"
                rob_MonthS12.Checked = True
                rob_MonthS12.Image = img_Month.Images(1)
        End Select


    End Sub
    ''' <summary>
    ''' Same steps as Check_Start_Month, applied to the twelve end-month buttons.
    ''' </summary>
    Private Sub Check_End_Month(Month As String)
        Month = Int(Month).ToString.Trim
        rob_MonthE1.Image = img_Month.Images(0)
        rob_MonthE2.Image = img_Month.Images(0)
        rob_MonthE3.Image = img_Month.Images(0)
        rob_MonthE4.Image = img_Month.Images(0)
        rob_MonthE5.Image = img_Month.Images(0)
        rob_MonthE6.Image = img_Month.Images(0)
        rob_MonthE7.Image = img_Month.Images(0)
        rob_MonthE8.Image = img_Month.Images(0)
        rob_MonthE9.Image = img_Month.Images(0)
        rob_MonthE10.Image = img_Month.Images(0)
        rob_MonthE11.Image = img_Month.Images(0)
        rob_MonthE12.Image = img_Month.Images(0)

        Select Case Month
            Case "1"
                rob_MonthE1.Checked = True
                rob_MonthE1.Image = img_Month.Images(1)
            Case "2"
                rob_MonthE2.Checked = True
                rob_MonthE2.Image = img_Month.Images(1)
            Case "3"
                rob_MonthE3.Checked = True
                rob_MonthE3.Image = img_Month.Images(1)
            Case "4"
                rob_MonthE4.Checked = True
                rob_MonthE4.Image = img_Month.Images(1)
            Case "5"
                rob_MonthE5.Checked = True
                rob_MonthE5.Image = img_Month.Images(1)
            Case "6"
                rob_MonthE6.Checked = True
                rob_MonthE6.Image = img_Month.Images(1)
            Case "7"
                rob_MonthE7.Checked = True
                rob_MonthE7.Image = img_Month.Images(1)
            Case "8"
                rob_MonthE8.Checked = True
                rob_MonthE8.Image = img_Month.Images(1)
            Case "9"
                rob_MonthE9.Checked = True
                rob_MonthE9.Image = img_Month.Images(1)
            Case "10"
                rob_MonthE10.Checked = True
                rob_MonthE10.Image = img_Month.Images(1)
            Case "11"
                rob_MonthE11.Checked = True
                rob_MonthE11.Image = img_Month.Images(1)
            Case "12"
                rob_MonthE12.Checked = True
                rob_MonthE12.Image = img_Month.Images(1)
        End Select
    End Sub

End Class
