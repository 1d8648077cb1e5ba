Option Strict Off
Option Explicit On
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports MyProgBar

Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the keypad function whose label was clicked in dgv_MainFunction. Clicks on headers,
    ''' which have index -1, and on DBNull cells are ignored. The label is first checked against
    ''' POS_PROG privileges and then matched as text against the cases below. A label that matches
    ''' no case, such as the blank padding cells from Show_MainFunction, does nothing.
    ''' </summary>
    Private Sub dgv_MainFunction_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainFunction.CellClick
        Dim tmp_Scode As String = ""
        Dim tmp_func As Object

        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then     '有選取非第0列Row時
            '若有點選到的話
            If IsDBNull(dgv_MainFunction.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                ' The pressed label is looked up as PNAME in POS_PROG. Only labels with a program
                ' code get a privilege check; an empty code skips the check.
                tmp_Scode = Get_Dsc("PCODE", "POS_PROG", "PNAME", CStr(dgv_MainFunction.CurrentRow.Cells(e.ColumnIndex).Value))

                If tmp_Scode <> "" Then
                    ' Get_Form_Priv decides access for the program code; a refusal shows a popup
                    ' and stops before any function runs.
                    If Get_Form_Priv(tmp_Scode) = False Then    '將設定權限相關（密碼與權限等級）加入此函數
                        Call Fun_PopupMessage("無使用權限!") : Exit Sub
                    End If
                End If

                ' tmp_func is an Object holding the cell value; with Option Strict Off, Select
                ' Case compares it with each string label at run time.
                tmp_func = dgv_MainFunction.CurrentRow.Cells(e.ColumnIndex).Value

                '依字串作分門別類的功能
                Select Case tmp_func
                    Case "系統設定" : Call Fun_SystemSet()
                        ' The keypad closes itself once the settings screen is embedded in
                        ' Main_Form.
                        Me.Close()
                    Case "下頁" : Call Fun_Next()
                    Case "主頁" : Call Fun_Main()
                    Case "調味" : Call Fun_FlavorSet()
                    Case "刪單" : Call Fun_DelBill()
                    Case "現金100" : Call Fun_Cash100()
                    Case "現金500" : Call Fun_Cash500()
                    Case "現金1000" : Call Fun_Cash1000()
                    ' 折扣金額 takes a fixed amount per unit on the selected line. 折扣% typed by hand
                    ' runs with DISC_FLAG as it stands, and the bill path resets it to 0 when it
                    ' finishes.
                    Case "折扣金額" : Call Fun_Disc_Mon()
                    Case "折扣%" : Call Fun_Disc_Mon1()
                    ' Preset buttons write the percentage off, not the percentage paid: 95折 (pay
                    ' 95%) writes 5, and 85折 writes 15. They then share the 折扣% path with
                    ' DISC_FLAG = 1.
                    Case "總額95折"
                        ' CDbl throws on non-numeric text in txt_CASH; a zero total skips the
                        ' discount.
                        If CDbl(txt_CASH.Text) <> 0 Then
                            ' With Option Strict Off the integer is stored as the text "5", and
                            ' Fun_Disc_Mon1 then takes 5% of fm09001_TOTAL_MON, for example 40 off
                            ' a total of 800.
                            txt_Info.Text = 5
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額9折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            ' 9折 writes 10, so a total of 800 gets 80 off.
                            txt_Info.Text = 10
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額85折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            txt_Info.Text = 15
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額8折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            txt_Info.Text = 20
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額75折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            txt_Info.Text = 25
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額7折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            txt_Info.Text = 30
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額65折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            txt_Info.Text = 35
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額6折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            txt_Info.Text = 40
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額55折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            txt_Info.Text = 45
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If
                    Case "總額5折"
                        If CDbl(txt_CASH.Text) <> 0 Then
                            ' 5折 writes 50, taking half of the total.
                            txt_Info.Text = 50
                            DISC_FLAG = 1
                            Call Fun_Disc_Mon1()
                        End If

                    Case "輸入統編" : Call Fun_Rcpt_ID()
                    Case "發票對執" : Call Fun_RCPT_Number()
                    Case "信用卡號" : Call Fun_CREDIT_CARD()
                    Case "清信用卡號" : Call Fun_Cls_CREDIT_CARD()
                    Case "VIP卡號" : Call Fun_VIP_CARD()
                    Case "清VIP卡號" : Call Fun_Cls_VIP_CARD()
                    Case "當班交班" : Call Fun_CHANGE()
                    Case "指定交班" : Call Fun_CHANGE1()
                    Case "更改交班" : Call Fun_CHANGE2()
                    ' Cash checkout is also reached from the 現金100, 現金500 and 現金1000 keys after
                    ' they raise txt_Info.
                    Case "現金/結帳" : Call Fun_END_BILL()
                    Case "刷卡/結帳" : Call Fun_CREAD_BILL()
                    Case "餐卷/結帳" : Call Fun_TICKET_BILL()
                    Case "刪除餐點" : Call Fun_DEL_MEAT()
                    Case "開錢箱" : Call Fun_OPEN_CASHBOX(0)
                    Case "登出" : Call Fun_Logout()
                    Case "內用" : Call Fun_TAKEOUT0()
                    Case "外帶" : Call Fun_TAKEOUT1()
                    Case "外送" : Call Fun_TAKEOUT2()
                    Case "新單點餐" : Call Fun_NewBill()
                    Case "餐點查詢" : Call Fun_Select_PrdName()
                    Case "贈品" : Call Fun_Free_Prd()
                    Case "X" : Call Fun_X_Number()
                    Case "修改" : Call Fun_Modify()
                    Case "小計" : Call Fun_MON_AMOUNT()
                    Case "清除統編" : Call Fun_Cls_Rcpt_ID()
                    Case "取消贈品" : Call Fun_Cls_Free_Prd()
                    Case "暫存" : Call Fun_TempSave()
                    Case "檢視暫存" : Call Fun_TempSaveView()
                    Case "結帳重算" : Call Repeat_Settle()
                    Case "補印資料" : Call Reprint_Bill()
                    Case "補開發票" : Call Reprint_RCPT()
                    Case "測試按鈕" : Call Fun_PopupMessage("test")
                    Case "測試按鈕2" : Call Fun_PopupMessage("test2")

                End Select

            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds temp_count unsortable text columns of width temp_AutoW to dgv_MainBtn, each bound by
    ''' DataPropertyName to a Q_Line1 column. For example, temp_count 6 gives columns "00" to "05".
    ''' </summary>
    Private Sub SetDataGrid01()
        Dim intCount As Integer
        Dim tmpColumn As DataGridViewTextBoxColumn

        With dgv_MainBtn
            For intCount = 0 To temp_count - 1
                tmpColumn = New DataGridViewTextBoxColumn       '可排序
                With tmpColumn
                    ' DataPropertyName must equal the two-digit column names built in
                    ' CreatTable_Q_Line1, "00", "01", and so on, or the cells bind to nothing.
                    .DataPropertyName = Format(intCount, "00")
                    .HeaderText = Format(intCount, "00")
                    .Width = temp_AutoW  '顯示的column寬
                End With
                .Columns.Add(tmpColumn)
                ' With sorting off, a header click cannot reorder the rows, which would move
                ' buttons away from the pages that the paging code scrolls to.
                dgv_MainBtn.Columns(intCount).SortMode = DataGridViewColumnSortMode.NotSortable     '設置表頭不可排序
            Next intCount
        End With
    End Sub

    ''' <summary>
    ''' Creates temp_count string columns in Q_Line1 and binds the table to dgv_MainBtn. Q_Line1 and
    ''' column are form fields, so a second call would add names that already exist, which DataTable
    ''' rejects with an exception. It must therefore run once, before Show_MainBtn fills the rows.
    ''' </summary>
    Private Sub CreatTable_Q_Line1()
        Dim i As Int32

        For i = 0 To temp_count - 1
            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            ' Names are zero-padded to two digits and must match the grid's DataPropertyName
            ' values.
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            ' Caption receives the integer, which Option Strict Off converts to text.
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line1.Columns.Add(column)
        Next i
        Q_Line1.TableName = "BIN"
        ' Binding comes last, after every column exists.
        Me.dgv_MainBtn.DataSource = Q_Line1
    End Sub

    ''' <summary>
    ''' Same as SetDataGrid01, but for dgv_MainFunction with temp_count2 columns bound to Q_Line2.
    ''' </summary>
    Private Sub SetDataGrid02()
        Dim intCount As Integer
        Dim tmpColumn As DataGridViewTextBoxColumn

        With dgv_MainFunction
            For intCount = 0 To temp_count2 - 1
                tmpColumn = New DataGridViewTextBoxColumn           '可排序
                With tmpColumn
                    .DataPropertyName = Format(intCount, "00")
                    .HeaderText = Format(intCount, "00")
                    .Width = temp_AutoW   '顯示的column寬
                End With
                .Columns.Add(tmpColumn)
                dgv_MainFunction.Columns(intCount).SortMode = DataGridViewColumnSortMode.NotSortable     '設置表頭不可排序
            Next intCount
        End With
    End Sub

    ''' <summary>
    ''' Same as CreatTable_Q_Line1, but for Q_Line2 and dgv_MainFunction; it must run before
    ''' Show_MainFunction, whose rows index these column names.
    ''' </summary>
    Private Sub CreatTable_Q_Line2()
        Dim i As Int32

        For i = 0 To temp_count2 - 1
            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(i, "00")
            column.AutoIncrement = False
            column.Caption = i
            column.ReadOnly = False
            column.Unique = False
            Q_Line2.Columns.Add(column)
        Next i
        Q_Line2.TableName = "BIN"
        Me.dgv_MainFunction.DataSource = Q_Line2
    End Sub

    ''' <summary>
    ''' Fills Q_Line2 with the labels of the FIX_TYPE 0 functions, laid out row by row across
    ''' temp_count2 columns in BB, LL order. Each FUNCTION_ID is turned into its FUNCTION_NAME
    ''' through Get_Dsc, and those names are the texts that dgv_MainFunction_CellClick dispatches
    ''' on.
    ''' </summary>
    Private Sub Show_MainFunction()
        Dim temp_data As DataSet = New DataSet
        Dim Main_SQL_COM As String

        Dim temp_ouur As Integer
        Dim Index_ouur As Integer

        Dim Index_iner As Integer


        Main_SQL_COM = "select FUNCTION_ID from POS_FUNCTION_MAP where FIX_TYPE=0 order by BB,LL"
        Main_Form.fOraCon.SELECT_SQL_Execute(temp_data, Main_SQL_COM)

        ' Clear removes the old rows but keeps the columns, so the table can be refilled on each
        ' call.
        Q_Line2.Clear()

        ' With no mapped functions the table stays cleared and quonum keeps its old value.
        If temp_data.Tables(0).Rows.Count = 0 Then
            temp_data = Nothing
            Exit Sub
        End If

        ' The last data row index and its column set the grid's shape. For example, 23 functions
        ' in 4 columns give temp_MainFunction_quonum = 22 \ 4 = 5 and temp_ouur = 22 Mod 4 = 2.
        ' Show_MainBtn writes the same field, so Fun_Next reads whichever of the two ran last.
        temp_MainFunction_quonum = (temp_data.Tables(0).Rows.Count - 1) \ temp_count2
        temp_ouur = (temp_data.Tables(0).Rows.Count - 1) Mod temp_count2

        ' Row count is rounded up to whole pages of 5 rows. With quonum 5 that is ((5 \ 5) + 1) *
        ' 5 = 10 rows, so every page can be scrolled to its top.
        For Index_ouur = 0 To ((temp_MainFunction_quonum \ 5) + 1) * 5 - 1
            ' row is a form field reused for every new row, and each one is added to Q_Line2
            ' before the next NewRow.
            row = Q_Line2.NewRow
            For Index_iner = 0 To temp_count2 - 1

                ' Cells past the last function are filled with "" so padding rows show as blank
                ' buttons.
                If Index_ouur * temp_count2 + Index_iner >= temp_data.Tables(0).Rows.Count Then
                    row(Format(Index_iner, "00")) = ""
                Else
                    ' Cells are filled row by row: with 4 columns, row 2 column 1 takes function
                    ' index 2 * 4 + 1 = 9. A null FUNCTION_ID leaves a blank cell in its slot, so
                    ' later functions keep their positions.
                    If IsDBNull(temp_data.Tables(0).Rows(Index_ouur * temp_count2 + Index_iner).Item("FUNCTION_ID")) = False Then
                        row(Format(Index_iner, "00")) = Get_Dsc("FUNCTION_NAME", "POS_FUNCTION_LIST", "FUNCTION_ID", CStr(temp_data.Tables(0).Rows(Index_ouur * temp_count2 + Index_iner).Item("FUNCTION_ID")))
                    Else
                        row(Format(Index_iner, "00")) = ""
                    End If
                End If
                ' This only fires on the final padded row, at column temp_ouur.
                If Index_ouur = (((temp_MainFunction_quonum \ 5) + 1) * 5) - 1 And Index_iner = temp_ouur Then
                    ' Cells after this point in the row are never assigned and keep the DataRow
                    ' default of DBNull, which CellClick skips.
                    Exit For
                End If
            Next Index_iner
            Q_Line2.Rows.Add(row)
        Next Index_ouur

        temp_data = Nothing
    End Sub

    ''' <summary>
    ''' Fills Q_Line1 for dgv_MainBtn from the FIX_TYPE 1 functions, using temp_count columns and
    ''' the same layout and padding as Show_MainFunction.
    ''' </summary>
    Public Sub Show_MainBtn()
        Dim temp_data As DataSet = New DataSet
        Dim Main_SQL_COM As String

        Dim temp_ouur As Integer
        Dim Index_ouur As Integer

        Dim Index_iner As Integer


        Main_SQL_COM = "select FUNCTION_ID from POS_FUNCTION_MAP where FIX_TYPE=1 order by BB,LL"
        Main_Form.fOraCon.SELECT_SQL_Execute(temp_data, Main_SQL_COM)

        Q_Line1.Clear()

        If temp_data.Tables(0).Rows.Count = 0 Then
            temp_data = Nothing
            Exit Sub
        End If

        temp_MainFunction_quonum = (temp_data.Tables(0).Rows.Count - 1) \ temp_count
        temp_ouur = (temp_data.Tables(0).Rows.Count - 1) Mod temp_count

        ' With 7 labels over 4 columns, quonum is 6 \ 4 = 1 and temp_ouur is 2, so 5 rows are
        ' built. Two rows hold labels and three are blank, and the last row stops after column 2.
        For Index_ouur = 0 To ((temp_MainFunction_quonum \ 5) + 1) * 5 - 1
            row = Q_Line1.NewRow
            For Index_iner = 0 To temp_count - 1

                If Index_ouur * temp_count + Index_iner >= temp_data.Tables(0).Rows.Count Then
                    row(Format(Index_iner, "00")) = ""
                Else
                    If IsDBNull(temp_data.Tables(0).Rows(Index_ouur * temp_count + Index_iner).Item("FUNCTION_ID")) = False Then
                        row(Format(Index_iner, "00")) = Get_Dsc("FUNCTION_NAME", "POS_FUNCTION_LIST", "FUNCTION_ID", CStr(temp_data.Tables(0).Rows(Index_ouur * temp_count + Index_iner).Item("FUNCTION_ID")))
                    Else
                        row(Format(Index_iner, "00")) = ""
                    End If
                End If
                If Index_ouur = (((temp_MainFunction_quonum \ 5) + 1) * 5) - 1 And Index_iner = temp_ouur Then
                    Exit For
                End If
            Next Index_iner
            Q_Line1.Rows.Add(row)
        Next Index_ouur

        temp_data = Nothing
    End Sub

    ''' <summary>
    ''' Reads BB of the FIX_TYPE 0 map entry that has the highest MAP_NO and a FUNCTION_ID; the
    ''' inner ordering is applied before rownum keeps one row. It returns (BB - 1) \ 5, so BB 12
    ''' gives 2 and BB 5 gives 0. With no such row or a null BB, the function returns its default of
    ''' 0.
    ''' </summary>
    Private Function Get_FunctionListCount() As Integer
        Dim temp_data As DataSet = New DataSet
        Dim P_SQL_COM As String
        P_SQL_COM = "select BB from (select * from POS_FUNCTION_MAP where FIX_TYPE=0 and FUNCTION_ID is not null order by MAP_NO desc) where rownum=1"
        Main_Form.fOraCon.SELECT_SQL_Execute(temp_data, P_SQL_COM)

        If temp_data.Tables(0).Rows.Count > 0 AndAlso IsDBNull(temp_data.Tables(0).Rows(0).Item("BB")) = False Then
            '(temp_data.Tables(0).Rows(0).Item("BB") - 1) \ 5 = 不滿5筆的也要將未滿5筆的頁數算進去
            Get_FunctionListCount = (temp_data.Tables(0).Rows(0).Item("BB") - 1) \ 5
        End If
    End Function
    ''' <summary>
    ''' Scrolls dgv_MainFunction back one 5-row page and keeps temp_nowindex_MainFunction in step
    ''' with the scroll position.
    ''' </summary>
    Private Sub Fun_Prev()
        ' The test is strict, so from row 5 the code takes the else branch. There it goes to 0, or
        ' wraps to the last page top if already at 0.
        If temp_nowindex_MainFunction - 5 > 0 Then
            temp_nowindex_MainFunction = temp_nowindex_MainFunction - 5
            Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = temp_nowindex_MainFunction
        Else
            If Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = 0 Then  '這頁的第一頁
                ' From the top of the grid it wraps to the last page top, which is (3 - 1) * 5 =
                ' 10 when temp_FunctionListCount is 3.
                temp_nowindex_MainFunction = (temp_FunctionListCount - 1) * 5
                Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = (temp_FunctionListCount - 1) * 5
            ElseIf temp_nowindex_MainFunction - 5 <= 0 Then
                temp_nowindex_MainFunction = 0
                Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Scrolls dgv_MainFunction forward one 5-row page, wrapping from the last page back to the
    ''' top.
    ''' </summary>
    Private Sub Fun_Next()
        ' Pages start every 5 rows. With temp_FunctionListCount = 3 the tops are 0, 5 and 10. From
        ' 10, 15 < 14 fails, so the next branch wraps to 0.
        If temp_nowindex_MainFunction + 5 < temp_FunctionListCount * 5 - 1 Then  '不是第一列，且小於最後一列
            temp_nowindex_MainFunction = temp_nowindex_MainFunction + 5
            Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = temp_nowindex_MainFunction
        ElseIf Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = (temp_FunctionListCount - 1) * 5 Then   '這頁的最後一頁
            temp_nowindex_MainFunction = 0
            Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = 0
        ElseIf temp_nowindex_MainFunction + 5 >= temp_MainFunction_quonum Then
            Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = (temp_MainFunction_quonum \ 5) * 5
        End If
    End Sub

    ''' <summary>
    ''' Returns to the first page by resetting both the stored index and the scroll position, so
    ''' Fun_Next and Fun_Prev start again from 0.
    ''' </summary>
    Private Sub Fun_Main()
        temp_nowindex_MainFunction = 0
        Me.dgv_MainFunction.FirstDisplayedScrollingRowIndex = 0
    End Sub

    ''' <summary>
    ''' Replaces the main screen with fm_SystemSet embedded in Main_Form, reporting progress from 0
    ''' to 100 through Loading_Progress.
    ''' </summary>
    Private Sub Fun_SystemSet()
        Loading_Progress(0)
        ' The split panel is hidden and both old forms closed before the settings form fills
        ' Main_Form.
        Main_Form.SplitContainer1.Visible = False
        temp_old_form_l.Close()
        temp_old_form_r.Close()
        Loading_Progress(15)
        Loading_Progress(35)
        '移除視窗的外匡 形成假的IN
        fm_SystemSet.TopLevel = False
        fm_SystemSet.Parent = Main_Form
        fm_SystemSet.WindowState = FormWindowState.Maximized        '最大化
        fm_SystemSet.Dock = DockStyle.Fill '充滿
        Call fm_SystemSet.Show()
        Call fm_SystemSet.BringToFront() '把視窗放在最前方
        Loading_Progress(70)
        Loading_Progress(100)
    End Sub

    ''' <summary>
    ''' Opens fm_Flavor for the order line selected in the OrderMeal2 grid. The line is looked up by
    ''' its three keys, its PRD_ID decides which flavours from PRD_FLAVOR_DEF apply, and the form is
    ''' embedded full-size in Main_Form.
    ''' </summary>
    Private Sub Fun_FlavorSet()

        Dim temp_data01 As DataSet = New DataSet
        Dim temp_data02 As DataSet = New DataSet

        Dim L_SQL_COM As String
        Dim tmp_Item As String = ""
        Dim tmp_ITEMNO As String = ""     '流水號

        Dim temp_c As String = ""

        ' With no order lines there is nothing to season and no amount is recalculated.
        If fm_04_006_OrderMeal2.grd_view1.Rows.Count < 1 Then
            Exit Sub
        End If

        ' The same three keys, bill number, main item and sub item, both build the lookup below
        ' and are handed to fm_Flavor.
        tmp_Item = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
        tmp_ITEMNO = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
        temp_c = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value

        ' The order line keys are handed to fm_Flavor before the lookup, so they are set even when
        ' the form is not shown.
        fm_Flavor.ptemp_SerNo = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
        fm_Flavor.ptemp_MItem = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
        fm_Flavor.ptemp_SItem = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value

        '傳入PRD_ID 與PRD_CLASS 抓出所有FlavorSet
        L_SQL_COM = "SELECT * FROM TRAN_DET_TMP where SER_NO = '" & Replace(tmp_Item, "'", "''") & "' and M_ITEM = '" & Replace(tmp_ITEMNO, "'", "''") & "' and S_ITEM = '" & Replace(temp_c, "'", "''") & "' "
        Main_Form.fOraCon.SELECT_SQL_Execute(temp_data01, L_SQL_COM)

        If temp_data01.Tables(0).Rows.Count <> 0 Then
            L_SQL_COM = "SELECT * FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & Replace(temp_data01.Tables(0).Rows(0).Item("PRD_ID").ToString, "'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(temp_data02, L_SQL_COM)

            ' This returns before Fun_MON_AMOUNT, so no recalculation happens when the product has
            ' no flavours.
            If temp_data02.Tables(0).Rows.Count <= 0 Then
                Fun_PopupMessage("該餐點尚未設定調味，請至「餐點設定」功能設定!") : Exit Sub
            End If


            ' PRD_ID and PRD_CLASS are set only after the product's flavours are found, just
            ' before the form is shown.
            fm_Flavor.ptemp_PrdID = temp_data01.Tables(0).Rows(0).Item("PRD_ID").ToString
            fm_Flavor.ptemp_PrdClass = temp_data01.Tables(0).Rows(0).Item("PRD_CLASS").ToString

            '移除視窗的外匡 形成假的IN
            fm_Flavor.TopLevel = False
            fm_Flavor.Parent = Main_Form
            fm_Flavor.WindowState = FormWindowState.Maximized                 '最大化
            fm_Flavor.Dock = DockStyle.Fill   '充滿
            Call fm_Flavor.Show()
            Call fm_Flavor.BringToFront()   '把視窗放在最前方
        End If

        ' This also runs when no TRAN_DET_TMP row matched and the flavour form was not opened.
        Call Fun_MON_AMOUNT()      '金額計算

    End Sub


End Class
