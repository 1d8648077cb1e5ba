' Swaps a dish already on an order for another dish picked from a product grid. As the user
' clicks, it shows the price difference, pages that grid four rows at a time, and on confirmation
' rewrites the order's detail rows inside one OleDb transaction. Show_Message_OC writes the label
' text that btn_OrderChange_Click checks first, so the message must be built before a swap is
' accepted. The swap reads the selected line from grd_view1 on fm_04_006_OrderMeal2, removes or
' invalidates the old TRAN_DET_TMP row, and inserts the replacement under the same SER_NO, M_ITEM
' and S_ITEM. The rest of the code shows the dine-in/takeout label, toggles a button colour and
' runs two timer callbacks.
Imports System.Data.OleDb
Imports System.Management
Imports Restaurant_POS_F_PayBill.[GLOBAL]
Imports System.Drawing

Partial Public Class fm_Order
    Inherits System.Windows.Forms.Form

#Region "點餐時 導標說明"

    ''' <summary>
    ''' Builds lbl_OrderMsg_OC from the current cells of dgv_PrdName_OC and dgv_PrdClass_OC and the
    ''' selected row of grd_view1. Only the fm_04_006_OrderMeal2 branch writes text. When
    ''' temp_old_form_r is fm_04_001_OrderMeal, or neither name matches, the label keeps whatever it
    ''' showed before.
    ''' </summary>
    Public Sub Show_Message_OC()
        ' With no rows in Q_Line5, the label gets the no-selection text, which
        ' btn_OrderChange_Click treats as a reason to refuse the swap.
        If (Q_Line5.Rows.Count > 0) Then
            If (temp_old_form_r.Name = "fm_04_001_OrderMeal") Then

            ElseIf (temp_old_form_l.Name = "fm_04_006_OrderMeal2") Then

                ' An empty order grid has no original dish to compare against, so the label is
                ' left untouched.
                If (fm_04_006_OrderMeal2.grd_view1.RowCount <= 0) Then
                    Exit Sub
                End If

                ' A null product cell sets the no-selection text instead of a price message, which
                ' blocks the swap.
                If (Not IsDBNull(dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value)) Then

                    ' Both branches build the same two-line message and differ only in the word
                    ' 餐點為 or 套餐為, chosen by whether the class cell is 套餐. The difference passes
                    ' the new dish's PRD_MAS price and then the original dish's price (both looked
                    ' up by PRD_CH_NAME) to calculate_sub. The second line shows the new dish's
                    ' price through format0.
                    If (dgv_PrdClass_OC.CurrentRow.Cells(dgv_PrdClass_OC.CurrentCell.ColumnIndex).Value <> "套餐") Then
                        lbl_OrderMsg_OC.Text = "<" & dgv_PrdClass_OC.CurrentRow.Cells(dgv_PrdClass_OC.CurrentCell.ColumnIndex).Value & ">" & "   餐點為   (差額:" & calculate_sub(Get_Dsc("PRICE", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value), Get_Dsc("PRICE", "PRD_MAS", "PRD_CH_NAME", fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("PRD_NAME").Value)) & ")" & CRLF & "<" & dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value & ">" & " 單價: " & format0(Get_Dsc("PRICE", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value))
                    Else
                        lbl_OrderMsg_OC.Text = "<" & dgv_PrdClass_OC.CurrentRow.Cells(dgv_PrdClass_OC.CurrentCell.ColumnIndex).Value & ">" & "   套餐為   (差額:" & calculate_sub(Get_Dsc("PRICE", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value), Get_Dsc("PRICE", "PRD_MAS", "PRD_CH_NAME", fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("PRD_NAME").Value)) & ")" & CRLF & "<" & dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value & ">" & " 單價: " & format0(Get_Dsc("PRICE", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value))
                    End If
                Else
                    lbl_OrderMsg_OC.Text = "您尚未點選任何餐點"
                End If

            ElseIf (temp_old_form_r.Name = "fm_04_003_AddMeal") Then

            ElseIf (temp_old_form_r.Name = "fm_04_004_AddMeal") Then

            End If

        Else
            lbl_OrderMsg_OC.Text = "您尚未點選任何餐點"
        End If

    End Sub

    Public Sub Show_Message_OC1()

    End Sub

    Public Sub Show_Message_OC2()


    End Sub

#End Region

#Region "3.上一頁、下一頁"

    ''' <summary>
    ''' Moves the visible window back by four rows and clamps at the top. For example, index 6
    ''' becomes 2, while index 3 or 4 becomes 0 because 3-4 and 4-4 are not above zero.
    ''' </summary>
    Private Sub btn_PrdName_Prev_OC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_PrdName_Prev_OC.Click

        If (temp_nowindex_OC - 4 > 0) Then
            temp_nowindex_OC = temp_nowindex_OC - 4
            dgv_PrdName_OC.FirstDisplayedScrollingRowIndex = temp_nowindex_OC
        ElseIf (temp_nowindex_OC - 4 <= 0) Then
            temp_nowindex_OC = 0
            dgv_PrdName_OC.FirstDisplayedScrollingRowIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' Moves forward four rows while that stays below temp_prdname_quonum_OC; otherwise it snaps to
    ''' the start of the last group of four. With 10 products, index 4 goes to 8, and from 8 the sum
    ''' 12 is not below 10, so the index becomes (10 \ 4) * 4 = 8 and stays there.
    ''' </summary>
    Private Sub btn_PrdName_Next_OC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_PrdName_Next_OC.Click

        If (temp_nowindex_OC + 4 < temp_prdname_quonum_OC) Then
            temp_nowindex_OC = temp_nowindex_OC + 4
            dgv_PrdName_OC.FirstDisplayedScrollingRowIndex = temp_nowindex_OC
        ElseIf (temp_nowindex_OC + 4 >= temp_prdname_quonum_OC) Then
            temp_nowindex_OC = (temp_prdname_quonum_OC \ 4) * 4
            dgv_PrdName_OC.FirstDisplayedScrollingRowIndex = (temp_prdname_quonum_OC \ 4) * 4
        End If

    End Sub

    ''' <summary>
    ''' Each product click rebuilds the message, so the label always reflects the row the swap will
    ''' use.
    ''' </summary>
    Private Sub dgv_PrdName_OC_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdName_OC.CellClick

        Show_Message_OC()

    End Sub

#End Region

#Region "4.換餐功能"

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a quoted SQL literal; for example, it's
    ''' becomes it''s.
    ''' </summary>
    Private Function Sql_Str(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Runs the whole swap on one transaction: check the label, read the original line, fetch
    ''' LOGIN_TIME, work out price and difference, drop or invalidate the old row, read order_times
    ''' and the server time, set print flags, insert, then commit. Every early exit inside the Try
    ''' rolls back first, and any exception rolls back in the Catch.
    ''' </summary>
    Private Sub btn_OrderChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_OrderChange.Click

        If lbl_OrderMsg_OC.Text = "您尚未點選任何餐點" Then
            Dim fm_msg As New fm_Message(0, "您尚未點選替換餐點!!!", 0)
            fm_msg.ShowDialog()
        Else
            Dim ds As New DataSet
            Dim ds1 As New DataSet
            Dim ds2 As New DataSet
            Dim j As Integer = 0
            Dim tran As OleDbTransaction
            ' The transaction is opened before any lookup so that all reads (Get_Dsc_Trans,
            ' SELECT_SQL_TExecute) and writes share it. It must end in Commit or Rollback on every
            ' path out of this method.
            tran = Main_Form.fOraCon.OraCon.BeginTransaction

            Dim VAR_STATUS = ""
            Dim VAR_SERNO = ""
            Dim VAR_MITEM = ""
            Dim VAR_SITEM = ""
            Dim VAR_PRD_NAME = ""
            Dim VAR_PRD_ID = ""
            Dim VAR_TABLE_NO = ""
            Dim VAR_OLD_TABLE_NO = ""
            Dim VAR_OLD_PRD_NAME = ""
            Dim VAR_OLD_PRD_ID = ""

            Try
                '抓原來的餐點
                If (temp_old_form_l.Name = "fm_04_006_OrderMeal2") Then
                    ' The original line's keys and status come from grd_view1's current row. The
                    ' new dish's PRD_NAME and PRD_ID come from PRD_MAS, matched on the Chinese
                    ' name in dgv_PrdName_OC's current cell.
                    VAR_STATUS = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("STATUS").Value
                    VAR_SERNO = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("SER_NO").Value
                    VAR_MITEM = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_ITEM").Value
                    VAR_SITEM = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value
                    VAR_PRD_NAME = Get_Dsc_Trans("PRD_NAME", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value, tran)
                    VAR_PRD_ID = Get_Dsc_Trans("PRD_ID", "PRD_MAS", "PRD_CH_NAME", dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value, tran)
                    ' M_TABLE_NO is kept in VAR_OLD_TABLE_NO and S_TABLE_NO in VAR_TABLE_NO. They
                    ' are written back to the same two columns, so the new row keeps both table
                    ' numbers.
                    VAR_OLD_TABLE_NO = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("M_TABLE_NO").Value
                    VAR_TABLE_NO = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_TABLE_NO").Value
                    VAR_OLD_PRD_NAME = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("PRD_NAME").Value
                    VAR_OLD_PRD_ID = fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("PRD_ID").Value
                    ' A combo's main line (COMBO_FLAG 是 with S_ITEM "0") is refused. Lines of a
                    ' combo with a nonzero S_ITEM pass on to be swapped.
                    If ((fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("COMBO_FLAG").Value = "是") And (fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("S_ITEM").Value = "0")) Then
                        tran.Rollback()
                        Dim fm_msg1 As New fm_Message(0, "套餐不可換餐!!!", 0)
                        fm_msg1.ShowDialog()
                        ds = Nothing
                        ds1 = Nothing
                        Exit Sub
                    End If
                Else
                    ' Swaps only proceed from fm_04_006_OrderMeal2; from any other form the
                    ' transaction is rolled back with no message.
                    tran.Rollback()
                    ds = Nothing
                    ds1 = Nothing
                    Exit Sub
                End If

                '抓原來的TRANID
                Dim SQL As String = "select to_char(LOGIN_TIME,'yyyymmddhh24miss') lt from TRAN_MAS_TMP where SER_NO='" & Sql_Str(VAR_SERNO) & "' "
                ' LOGIN_TIME is read back as a yyyymmddhh24miss string so it can be passed through
                ' to_date again in the detail query and the insert. If no TRAN_MAS_TMP row exists,
                ' the swap rolls back silently.
                Main_Form.fOraCon.SELECT_SQL_TExecute(ds, SQL, tran)
                Dim VAR_LOGIN_TIME As String
                If ds.Tables(0).Rows.Count > 0 Then
                    VAR_LOGIN_TIME = ds.Tables(0).Rows(0)("lt").ToString.Trim
                Else
                    tran.Rollback()
                    Exit Sub
                End If

                '抓原本的差額
                Dim VAR_DIF_MON As String
                Dim VAR_class As Integer
                Dim VAR_PRICE As String

                ' An S_ITEM of 0 marks a standalone line: no difference, class 0, and the full
                ' price of the new PRD_ID. A nonzero S_ITEM gets price 0 and carries its cost in
                ' DIF_MON instead.
                If (VAR_SITEM = 0) Then
                    VAR_DIF_MON = "0"
                    VAR_class = 0
                    VAR_PRICE = Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_ID", VAR_PRD_ID, tran)
                Else
                    ' Only the live version of the line (INVALID = 0) with all four keys matching
                    ' supplies the stored difference. Without it, the swap stops with a message.
                    SQL = "select DIF_MON from TRAN_DET_TMP where LOGIN_TIME = to_date('" & Sql_Str(VAR_LOGIN_TIME) & "','yyyymmddhh24miss') and SER_NO = '" & Sql_Str(VAR_SERNO) & "' and M_ITEM = '" & Sql_Str(VAR_MITEM) & "' and S_ITEM = '" & Sql_Str(VAR_SITEM) & "' and INVALID = 0"
                    Main_Form.fOraCon.SELECT_SQL_TExecute(ds, SQL, tran)
                    If ds.Tables(0).Rows.Count > 0 Then
                        VAR_DIF_MON = ds.Tables(0).Rows(0)("DIF_MON").ToString.Trim
                    Else
                        tran.Rollback()
                        Dim fm_msg2 As New fm_Message(0, "查無原點餐餐點之差額!!無法換餐!!!", 0)
                        fm_msg2.ShowDialog()
                        Exit Sub
                    End If

                    If temp_old_form_l.Name = "fm_04_006_OrderMeal2" Then
                        ' The side item's stored difference is combined with calculate_sub of the
                        ' new and old dish prices, so repeated swaps add up on one row rather than
                        ' restarting from the base dish.
                        VAR_DIF_MON = calculate_sum(VAR_DIF_MON, calculate_sub(Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_NAME", dgv_PrdName_OC.CurrentRow.Cells(dgv_PrdName_OC.CurrentCell.ColumnIndex).Value, tran), Get_Dsc_Trans("PRICE", "PRD_MAS", "PRD_NAME", fm_04_006_OrderMeal2.grd_view1.Rows(fm_04_006_OrderMeal2.grd_view1.CurrentCell.RowIndex).Cells("PRD_NAME").Value, tran)), 0, 0, 0)
                    End If

                    '假如換成預設變成0
                    If (dgv_PrdClass_OC.CurrentRow.Cells(dgv_PrdClass_OC.CurrentCell.ColumnIndex).Value = "預設可替換餐點") Then
                        ' Choosing a dish in the 預設可替換餐點 class discards any difference built up so
                        ' far, even one accumulated over earlier swaps.
                        VAR_DIF_MON = "0"
                    End If
                    VAR_class = 1
                    VAR_PRICE = "0"
                End If

                'delete or update
                If (VAR_STATUS = 0) Then
                    ' A line with STATUS 0 is deleted outright. Any other status keeps the row and
                    ' increments INVALID on every row with these keys, including versions already
                    ' invalidated, so only the row inserted below has INVALID = 0.
                    SQL = "delete TRAN_DET_TMP where SER_NO = '" & Sql_Str(VAR_SERNO) & "' and M_ITEM = '" & Sql_Str(VAR_MITEM) & "' and S_ITEM = '" & Sql_Str(VAR_SITEM) & "' and INVALID = 0 "
                    Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL, tran)
                Else
                    SQL = "update TRAN_DET_TMP set INVALID = INVALID+1 where SER_NO = '" & Sql_Str(VAR_SERNO) & "' and M_ITEM = '" & Sql_Str(VAR_MITEM) & "' and S_ITEM = '" & Sql_Str(VAR_SITEM) & "' "
                    Main_Form.fOraCon.UPDATE_SQL_TExecute(SQL, tran)
                End If

                '抓order_times
                SQL = "select nvl(max(M_ITEM),0)+1 mitem,nvl(max(order_times),0) ordertimes from TRAN_DET_TMP where SER_NO='" & Sql_Str(VAR_SERNO) & "' "
                ' nvl makes an order with no remaining detail rows yield 0. VAR_ORDER_TIMES takes
                ' the highest existing round, so the replacement joins the latest round rather
                ' than opening a new one.
                Main_Form.fOraCon.SELECT_SQL_TExecute(ds, SQL, tran)
                Dim VAR_ORDER_TIMES As Integer = ds.Tables(0).Rows(0)("ordertimes")

                ' The order time comes from the database clock, not the terminal's.
                SQL = "select to_char(sysdate,'yyyymmddhh24miss') sd from DUAL "
                Main_Form.fOraCon.SELECT_SQL_TExecute(ds, SQL, tran)
                Dim VAR_ORDER_TIME As String = ds.Tables(0).Rows(0)("sd").ToString.Trim

                Dim VAR_TAKEOUT As Integer
                Dim VAR_MEAL_PRTED As Integer
                Dim VAR_ORDER_PRTED As Integer
                ' Print flags and takeout are set only for the three named forms. For any other
                ' name, the three integers keep their default 0. The codes 1 and 2 for the
                ' add-meal forms match the 外帶 and 外送 labels in Fun_TAKEOUT.
                If temp_old_form_r.Name = "fm_04_001_OrderMeal" Then
                    If (chk_OutSide_OC.Checked = True) Then
                        VAR_TAKEOUT = 1
                    Else
                        VAR_TAKEOUT = 0
                    End If
                    ' With chk_UnderGround_OC ticked, every branch sets ORDER_PRTED to 1.
                    ' MEAL_PRTED is 1 only when STATUS is 1 or 2 and Chk_MealPrt of the old
                    ' product is not 2.
                    If (chk_UnderGround_OC.Checked = True) Then
                        If (VAR_STATUS = 2) Or (VAR_STATUS = 1) Then
                            VAR_ORDER_PRTED = 1
                            VAR_MEAL_PRTED = 1
                            If Chk_MealPrt(VAR_OLD_PRD_ID, tran) = 2 Then
                                VAR_ORDER_PRTED = 1
                                VAR_MEAL_PRTED = 0
                            End If
                        Else
                            If Chk_MealPrt(VAR_OLD_PRD_ID, tran) = 2 Then
                                VAR_ORDER_PRTED = 1
                                VAR_MEAL_PRTED = 0
                            Else
                                VAR_ORDER_PRTED = 1
                                VAR_MEAL_PRTED = 0
                            End If
                        End If
                    Else
                        ' For STATUS 1 or 2, the flags start at 1 and 1. When Chk_MealPrt of the
                        ' old product returns 2, MEAL_PRTED drops to 0; for example, STATUS 2 with
                        ' a result of 2 gives ORDER_PRTED 1 and MEAL_PRTED 0.
                        If (VAR_STATUS = 2) Or (VAR_STATUS = 1) Then
                            VAR_ORDER_PRTED = 1
                            VAR_MEAL_PRTED = 1
                            If Chk_MealPrt(VAR_OLD_PRD_ID, tran) = 2 Then
                                VAR_ORDER_PRTED = 1
                                VAR_MEAL_PRTED = 0
                            End If
                        Else
                            ' For other statuses, ORDER_PRTED is 1 only when the old product's
                            ' check returns 2, and MEAL_PRTED takes whatever Chk_MealPrt returns
                            ' for the new product. So STATUS 0 with an old result of 1 gives
                            ' ORDER_PRTED 0.
                            If Chk_MealPrt(VAR_OLD_PRD_ID, tran) = 2 Then
                                VAR_ORDER_PRTED = 1
                                VAR_MEAL_PRTED = Chk_MealPrt(VAR_PRD_ID, tran)
                            Else
                                VAR_ORDER_PRTED = 0
                                VAR_MEAL_PRTED = Chk_MealPrt(VAR_PRD_ID, tran)
                            End If
                        End If
                    End If
                ElseIf temp_old_form_r.Name = "fm_04_003_AddMeal" Then
                    VAR_TAKEOUT = 1
                    VAR_ORDER_PRTED = 0
                    VAR_MEAL_PRTED = 0
                ElseIf temp_old_form_r.Name = "fm_04_004_AddMeal" Then
                    VAR_TAKEOUT = 2
                    VAR_ORDER_PRTED = 0
                    VAR_MEAL_PRTED = 0
                End If

                ' The values below follow this 28-column list in order, so any column added or
                ' moved here must be matched in the value lines. AMOUNT is fixed at 1 and STATUS,
                ' INVALID and TOTAL_MON at 0, and VAR_class lands in COMBO_FLAG.
                SQL = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,TAX_MON,TAX_FREE,FLAVOR_ITEM,FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON) values ("

                SQL = SQL & "to_date('" & Sql_Str(VAR_LOGIN_TIME) & "','yyyymmddhh24miss'),"
                SQL = SQL & "'" & Sql_Str(VAR_SERNO) & "',"
                SQL = SQL & "'" & Sql_Str(VAR_OLD_TABLE_NO) & "',"
                SQL = SQL & "'" & Sql_Str(VAR_TABLE_NO) & "',"
                SQL = SQL & "'" & [GLOBAL].MachineNO & "',"
                SQL = SQL & "to_date('" & VAR_ORDER_TIME & "','yyyymmddhh24miss'),"
                SQL = SQL & "'" & VAR_ORDER_TIMES.ToString.Trim & "',"
                SQL = SQL & "'" & Sql_Str(VAR_MITEM) & "',"
                SQL = SQL & "'" & Sql_Str(VAR_SITEM) & "',"
                SQL = SQL & "'" & Sql_Str(VAR_PRD_ID) & "',"
                SQL = SQL & "'" & Sql_Str(VAR_PRD_NAME) & "',"
                SQL = SQL & "'" & VAR_class & "',"
                SQL = SQL & "'" & Sql_Str(VAR_PRICE) & "',"
                SQL = SQL & "'1',"
                ' j is passed to Get_Tran_Class and written into DISC_MON on the next line.
                ' Because that is a separate statement, whatever j holds after the call is what
                ' gets stored.
                SQL = SQL & "'" & Get_Tran_Class(VAR_PRD_ID, j, tran) & "',"
                SQL = SQL & "'" & j & "',"
                SQL = SQL & "'" & Sql_Str(VAR_DIF_MON) & "',"
                SQL = SQL & "'',"
                SQL = SQL & "'0',"
                SQL = SQL & "'0',"
                SQL = SQL & "'0',"
                SQL = SQL & "'',"
                SQL = SQL & "'" & VAR_TAKEOUT & "',"
                SQL = SQL & "'0',"
                SQL = SQL & "'" & VAR_MEAL_PRTED & "',"
                SQL = SQL & "'" & VAR_ORDER_PRTED & "',"
                SQL = SQL & "'0',"
                SQL = SQL & "'0'"
                SQL = SQL & ")"

                Main_Form.fOraCon.INSERT_SQL_TExecute(SQL, tran)

                ' Commit comes before Refresh_Data so that the grid re-read sees the new row.
                tran.Commit()
                If (temp_old_form_l.Name = "fm_04_006_OrderMeal2") Then
                    fm_04_006_OrderMeal2.Refresh_Data(VAR_SERNO)
                End If

                Dim fm_msg As New fm_Message(0, "換餐成功!!!", 0)
                fm_msg.ShowDialog()

            Catch ex As Exception
                ' Any exception in the Try, whether from a lookup, the SQL or the grid access,
                ' rolls the whole swap back and shows ex.Message after the contact request.
                tran.Rollback()
                Dim fm_msg As New fm_Message(2, "請連絡系統人員" + ex.Message, 0)
                fm_msg.ShowDialog()
            End Try
            ds = Nothing
            ds1 = Nothing

        End If

    End Sub

#End Region


#Region "顯示內用外帶"
    ''' <summary>
    ''' Maps the TAKEOUT codes 0, 1 and 2 to dine-in, takeout and delivery labels; any other value
    ''' clears the label.
    ''' </summary>
    Public Sub Fun_TAKEOUT(ByVal TYPE As String)
        If (TYPE = "0") Then
            lbl_TakeOut.Text = "內用"
        ElseIf (TYPE = "1") Then
            lbl_TakeOut.Text = "外帶"
        ElseIf (TYPE = "2") Then
            lbl_TakeOut.Text = "外送"
        Else
            lbl_TakeOut.Text = ""
        End If
    End Sub
#End Region

#Region "員工售完按鈕"


    ''' <summary>
    ''' Toggles the text colour between DarkGreen and Yellow; any other starting colour goes to
    ''' DarkGreen. The colour is the only state this handler changes.
    ''' </summary>
    Private Sub btn_SellOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_SellOut.Click
        If btn_SellOut.ForeColor = Color.DarkGreen Then
            btn_SellOut.ForeColor = Color.Yellow
        Else
            btn_SellOut.ForeColor = Color.DarkGreen
        End If
    End Sub
#End Region

#Region "TIMER設定POSSHIFT"

    ''' <summary>
    ''' nowshift_ini runs before the label is set, so lbl_Shift shows GlobalVB.nowshift_v2 as
    ''' refreshed on this tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        nowshift_ini()
        lbl_Shift.Text = GlobalVB.nowshift_v2
    End Sub

    Private Sub check_AC_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles check_AC.Tick
        Get_Check_Regedit()
    End Sub
#End Region

End Class
