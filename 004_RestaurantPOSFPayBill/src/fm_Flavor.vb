' Lets the user pick flavor options for one order line and writes them back to the order detail
' table. Show_PRD_Name reads the product's allowed flavors and any flavors already saved for that
' line, then lays them out row by row into four DataTables of the same shape: Q_Line1 holds the
' display names and is the grid's data source, Q_Line2 holds the selection state, Q_Line3 the
' flavor IDs and Q_Line4 the fill colors. CellPainting, CellClick and btn_Add_Click all read these
' tables by the same row and column index, so the four must stay in step. The public ptemp fields
' must be set before the form loads. btn_Add_Click replaces the line's flavor rows inside one
' transaction and returns to fm_Order, while btn_End_Click returns without saving.
Imports System.Data.OleDb
Public Class fm_Flavor
    Dim temp_width As String
    Dim row As DataRow
    Dim column As DataColumn
    ''' <summary>
    ''' Number of grid columns per row, set once in Load from the form width. Every table, index and
    ''' paging calculation below divides the flavor list by it.
    ''' </summary>
    Dim temp_count As Integer = 0
    Dim temp_nowindex_Class As Integer = 0
    Dim temp_prdclass_quonum As Integer    '因COUNT為7(固定顯示7個群組).計算產品類組數被7除的商數
    ''' <summary>
    ''' Index of the first grid row shown. The Prev and Next buttons move it in steps of 7 rows.
    ''' </summary>
    Dim temp_nowindex As Integer = 0
    ''' <summary>
    ''' Show_PRD_Name sets this to (flavor count - 1) \ temp_count, which is the index of the last
    ''' row holding a flavor. Example: 20 flavors and 6 columns give 19 \ 6 = 3. Next paging uses it
    ''' as its bound.
    ''' </summary>
    Dim temp_prdname_quonum As Integer     '因COUNT為7(固定顯示7個群組什).計算產品數被7除的商數
    Dim Q_Line1 As New DataTable("ParentTable")  'Q_Line为电脑与萤幕显示资料的连接线
    Dim Q_Line2 As New DataTable("ParentTable")  'ParentTable(父母表.|.ChildTable(下属表)为一个DataSet(数据集)内易于存取资料的二表集合，固先定义为DataTable形态资料。
    Dim Q_Line3 As New DataTable("ParentTable")  '將類別廠商代號置入 Line3 分頁
    Dim Q_Line4 As New DataTable("ParentTable")  '將商品廠商代號置入 Line4 分頁
    Public CRLF As String = vbCrLf
    Dim temp_nowindex_Class_OC As Integer = 0
    Dim temp_prdclass_quonum_OC As Integer    '因COUNT為7(固定顯示7個群組).計算產品類組數被7除的商數
    Dim temp_nowindex_OC As Integer = 0
    Dim temp_prdname_quonum_OC As Integer     '因COUNT為7(固定顯示7個群組什).計算產品數被7除的商數

    Dim sTakeout As String
    ''' <summary>
    ''' Check-mark bitmap, loaded from a fixed local path when the form is built. CellPainting draws
    ''' it on selected cells.
    ''' </summary>
    Dim cellBackImage1 As New Bitmap("C:\RES_POS\Check_32_Bluelight.gif")

    ''' <summary>
    ''' Keys of the order line being flavored. The opening code sets them before Load; Show_PRD_Name
    ''' uses the first four and btn_Add_Click uses all five.
    ''' </summary>
    Public ptemp_SerNo, ptemp_MItem, ptemp_SItem, ptemp_PrdID, ptemp_PrdClass As String

    Dim pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail As Boolean

    ''' <summary>
    ''' Disposing on close releases the grid and the tables. A later display needs a new instance,
    ''' whose Load rebuilds the columns from scratch.
    ''' </summary>
    Private Sub fm_Flavor_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_Flavor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before the grid and table builders, since they all size themselves from
        ' temp_count. Example: a form 1024 wide with Panel1 184 wide gives (1024 - 184) \ 140 = 6
        ' columns.
        temp_count = (Me.Width - Panel1.Width) \ 140 '計算出資料格顯示的個數.Panel1 Width = $ gpb_PrdClass.Width
        SetDataGrid01() '商品類組及商品名稱顯示格式
        CreatTable_Q_Line1() '移動文字顯示專用

        dgv_PrdClass.RowHeadersVisible = False '顯示巨複是否 無
        dgv_PrdClass.ColumnHeadersVisible = False '顯示header否 無
        dgv_PrdClass.ScrollBars = False '將滾軸關閉 /* dgv_ScrollBar.ScrollBars.None = 0 */
        dgv_PrdClass.RowTemplate.Height = 80
        '-----新增格線-----
        For iColAdCol As Integer = 0 To temp_count - 1
            '-----新增格線分隔線-----
            Me.dgv_PrdClass.Columns.Item(iColAdCol).DividerWidth = 3
            '-----新增格線分隔線-----
        Next

        CreatTable_Q_Line2() '資料行字串顯示用=>>編碼轉換=>顯示.商品類組及商品名稱顯示用
        CreatTable_Q_Line3() '商品類組及商品名稱資料編碼.商品類組及商品名稱顯示用=>>顯示DB抓出的「類別廠商代號」
        CreatTable_Q_Line4() '商品類組及商品名稱資料編碼=>填色用         商品類組及商品名稱顯示用=>>顯示DB抓出的「商品廠商代號」

        ' Rows are loaded last, once all four tables have their columns.
        Show_PRD_Name(ptemp_SerNo, ptemp_MItem, ptemp_SItem, ptemp_PrdID)
    End Sub

    ''' <summary>
    ''' Custom-draws each cell from its Q_Line2 state, using the color stored at the same position
    ''' in Q_Line4.
    ''' </summary>
    Private Sub dgv_PrdClass_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdClass.CellPainting
        ' Only body cells whose background is being painted get custom drawing, so header cells
        ' and partial repaints keep the default handling.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 AndAlso (e.PaintParts And DataGridViewPaintParts.Background) = DataGridViewPaintParts.Background Then
            Try
                ' A padding cell holds "", and the numeric comparison below throws on it. The
                ' empty Catch then leaves that cell to default painting.
                If Not IsDBNull(Q_Line2.Rows(e.RowIndex).Item(e.ColumnIndex)) Then
                    ' State 0 is an unselected flavor. It is drawn in its class color, with the
                    ' text on top.
                    If Q_Line2.Rows(e.RowIndex).Item(e.ColumnIndex) = 0 Then

                        ' The grid paints the background first, the color is drawn over it, and
                        ' then the remaining parts such as text and border are painted on top so
                        ' the name stays visible. Setting Handled stops the grid from painting the
                        ' cell again.
                        Dim nPaintPartsBack As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
                        e.Paint(e.ClipBounds, nPaintPartsBack)
                        Dim nImageX As Integer = e.CellBounds.X + (e.CellBounds.Width / 2) - 40
                        Dim nImageY As Integer = e.CellBounds.Y + 2

                        ' Q_Line4 stores the class COLOR as a string. It is converted to the
                        ' integer Color.FromArgb takes, so the database value is read as a packed
                        ' ARGB number.
                        Dim sPaint2 As New SolidBrush(Color.FromArgb(Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex)))

                        e.Graphics.FillRectangle(sPaint2, e.CellBounds)
                        sPaint2.Dispose()

                        Dim nPaintParts As DataGridViewPaintParts = e.PaintParts And Not nPaintPartsBack
                        e.Paint(e.ClipBounds, nPaintParts)
                        e.Handled = True

                    ElseIf Q_Line2.Rows(e.RowIndex).Item(e.ColumnIndex) = 1 Then '預設1，需有check的記號

                        Dim nPaintPartsBack As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
                        e.Paint(e.ClipBounds, nPaintPartsBack)

                        Dim sPaint2 As New SolidBrush(Color.FromArgb(Q_Line4.Rows(e.RowIndex).Item(e.ColumnIndex)))

                        e.Graphics.FillRectangle(sPaint2, e.CellBounds)
                        sPaint2.Dispose()

                        ' The check image sits 25 pixels left of the cell's center and 2 pixels
                        ' below its top. Example: a cell at X = 0 and 146 wide puts it at 73 - 25
                        ' = 48.
                        Dim nImageX As Integer = e.CellBounds.X + (e.CellBounds.Width / 2) - 25
                        Dim nImageY As Integer = e.CellBounds.Y + 2

                        e.Graphics.DrawImage(cellBackImage1, nImageX, nImageY)

                        Dim nPaintParts As DataGridViewPaintParts = e.PaintParts And Not nPaintPartsBack
                        e.Paint(e.ClipBounds, nPaintParts)

                        e.Handled = True

                    End If
                End If

            Catch ex As Exception

            End Try
        End If

    End Sub
    ''' <summary>
    ''' Updates the selection state of the clicked flavor, following its class's single-choice or
    ''' multi-choice rule, then redraws the grid.
    ''' </summary>
    Private Sub dgv_PrdClass_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdClass.CellClick
        Dim strAddFoodSQL As String
        Dim rowCounter As Integer
        Dim colCounter As Integer
        Dim da_01 As New DataSet
        Dim da_03 As DataSet = New DataSet 'DB資料設定

        '由於畫面安排為先顯群組及項目,再顯示關於項目的調味,當點選了項目後,調味部份該顯示些什麼

        Dim iRow_Null As Integer
        Dim iCol_Null As Integer

        ' Clicks on padding cells, whose display text is empty, do nothing.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then

            If Not IsDBNull(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) And _
                    dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value <> "" Then

                ' This query finds the clicked flavor's class and that class's COMPLEX flag. The
                ' next query lists every flavor ID in the same class.
                strAddFoodSQL = "select A.COMPLEX,A.FLAVOR_CLASS from FLAVOR_CLASS_DEF A,FLAVOR_ID_DEF B "
                strAddFoodSQL = strAddFoodSQL & " WHERE A.FLAVOR_CLASS = B.FLAVOR_CLASS AND FLAVOR_ID = '" & _
                        SqlText(Q_Line3.Rows(e.RowIndex).Item(e.ColumnIndex)) & "' ORDER BY FLAVOR_ID"

                Main_Form.fOraCon.SELECT_SQL_Execute(da_03, strAddFoodSQL)

                strAddFoodSQL = "select FLAVOR_ID from FLAVOR_ID_DEF "
                ' Row 0 is read without a count check, so the clicked ID is expected to exist in
                ' FLAVOR_ID_DEF with a class.
                strAddFoodSQL = strAddFoodSQL & " WHERE FLAVOR_CLASS = '" & SqlText(da_03.Tables(0).Rows(0).Item("FLAVOR_CLASS")) & "' ORDER BY FLAVOR_ID"

                Main_Form.fOraCon.SELECT_SQL_Execute(da_01, strAddFoodSQL)


                ' COMPLEX = 0 makes the class single choice. Every grid cell whose ID belongs to
                ' the class is set to 0, and only the clicked one is set to 1. Example: with class
                ' IDs A, B and C and B selected, clicking C sets all three to 0 and then C to 1.
                ' Clicking the already selected flavor leaves it selected.
                If da_03.Tables(0).Rows(0).Item("COMPLEX") = 0 Then
                    For iRow_Null = 0 To Q_Line3.Rows.Count - 1
                        For iCol_Null = 0 To Q_Line3.Columns.Count - 1
                            For rowCounter = 0 To da_01.Tables(0).Rows.Count - 1
                                If Q_Line3.Rows(iRow_Null).Item(iCol_Null) = da_01.Tables(0).Rows(rowCounter).Item("FLAVOR_ID") Then
                                    Q_Line2.Rows(iRow_Null).Item(iCol_Null) = 0
                                    ' 改變選項的值
                                    If Q_Line3.Rows(iRow_Null).Item(iCol_Null) = Q_Line3.Rows(e.RowIndex).Item(e.ColumnIndex) Then
                                        Q_Line2.Rows(e.RowIndex).Item(e.ColumnIndex) = 1
                                    End If
                                End If
                            Next
                        Next
                    Next
                Else

                    ' Any other COMPLEX value lets the class take several flavors, so the click
                    ' only toggles this cell between 1 and 0.
                    If Not dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value = "" Then
                        If Q_Line2.Rows(e.RowIndex).Item(e.ColumnIndex) = 1 Then
                            Q_Line2.Rows(e.RowIndex).Item(e.ColumnIndex) = 0
                        Else
                            Q_Line2.Rows(e.RowIndex).Item(e.ColumnIndex) = 1
                        End If
                    End If

                End If


                ' Binding Q_Line2 and then Q_Line1 again makes the grid redraw, so CellPainting
                ' picks up the new states. Q_Line1 must be bound last because it supplies the
                ' names shown.
                dgv_PrdClass.DataSource = Q_Line2
                dgv_PrdClass.DataSource = Q_Line1

            End If

            da_03 = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Saves the selected flavors for the order line in place of any saved earlier, then returns to
    ''' the order screen.
    ''' </summary>
    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        Dim rowCounter As Integer
        Dim colCounter As Integer
        Dim da_03 As DataSet = New DataSet 'DB資料設定
        Dim da_02 As DataSet = New DataSet 'DB資料設定
        Dim da_04 As DataSet = New DataSet 'DB資料設定
        Dim da_09 As DataSet = New DataSet 'DB資料設定
        Dim strAddFoodSQL As String
        Dim strAmount As String
        Dim strDifMon As String
        Dim strPrdClass As String
        Dim iCount As Integer = 0
        Dim iItem As Integer = 0
        Dim iCIDX As Integer = 0
        Dim LoginTime, SystemTime As String
        Dim OraTran As OleDb.OleDbTransaction

        Dim FlavorName As String = ""

        '---取語法時間---
        strAddFoodSQL = "select to_char(sysdate,'yyyymmddhh24miss') sd from DUAL "

        Main_Form.fOraCon.SELECT_SQL_Execute(da_04, strAddFoodSQL)
        SystemTime = da_04.Tables(0).Rows(0).Item("sd").ToString.Trim

        '---在TRAN_MAS_TMP資料庫取單號建檔時間---
        '---取單號時間---
        strAddFoodSQL = "select to_char(LOGIN_TIME,'yyyymmddhh24miss') lt from TRAN_MAS_TMP where SER_NO='" & SqlText(ptemp_SerNo) & "' "

        ' The order header's LOGIN_TIME is copied onto every new detail row. The query expects the
        ' serial number to exist in TRAN_MAS_TMP.
        Main_Form.fOraCon.SELECT_SQL_Execute(da_04, strAddFoodSQL)
        LoginTime = da_04.Tables(0).Rows(0).Item("lt").ToString.Trim


        ' The delete and all the inserts share this transaction, so a failure partway through
        ' rolls everything back and the earlier flavor rows remain.
        OraTran = Main_Form.fOraCon.OraCon.BeginTransaction()

        Try
            ' Rows with FLAVOR_ITEM = 0 are the main dish line and are kept. All of that line's
            ' flavor rows are removed and rebuilt from the grid below.
            strAddFoodSQL = "DELETE FROM TRAN_DET_TMP "
            strAddFoodSQL = strAddFoodSQL & " WHERE SER_NO = '" & SqlText(ptemp_SerNo) & "'" & " AND M_ITEM = '" & SqlText(ptemp_MItem) & "'"
            strAddFoodSQL = strAddFoodSQL & " AND S_ITEM = '" & SqlText(ptemp_SItem) & "' AND FLAVOR_ITEM <> 0"
            Main_Form.fOraCon.DELETE_SQL_TExecute(strAddFoodSQL, OraTran)


            ' Walks the grid row by row, left to right, so flavor rows are numbered in display
            ' order.
            For rowCounter = 0 To Q_Line3.Rows.Count - 1
                For colCounter = 0 To Q_Line3.Columns.Count - 1

                    ' Padding cells hold "" and are skipped.
                    If Not IsDBNull(Q_Line2.Rows(rowCounter).Item(colCounter).ToString) And _
                            Q_Line2.Rows(rowCounter).Item(colCounter).ToString <> "" Then
                        If Q_Line2.Rows(rowCounter).Item(colCounter) = 1 Then '只抓出被選擇過的
                            ' iCount becomes the row's FLAVOR_ITEM. This numbers the selected
                            ' flavors 1, 2, 3 and so on within the line, never 0, so they stay
                            ' apart from the main dish row.
                            iCount += 1 '由於主機上, <廚房單及列印帳單>少了被選取的調味部份

                            strAddFoodSQL = "SELECT * FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & SqlText(ptemp_PrdID) & "'"

                            Main_Form.fOraCon.SELECT_SQL_TExecute(da_09, strAddFoodSQL, OraTran)

                            ' If the product has its own PRD_FLAVOR_DEF rows, the name and price
                            ' difference come from there; otherwise they come from the general
                            ' FLAVOR_ID_DEF. In both cases the name is the class description
                            ' followed by the flavor description in parentheses. A flavor that is
                            ' not found gives an empty name and a zero difference.
                            If da_09.Tables(0).Rows.Count = 0 Then
                                strAddFoodSQL = "select A.*,B.DESCPT AS SDESCPT FROM FLAVOR_ID_DEF A,FLAVOR_CLASS_DEF B"
                                strAddFoodSQL = strAddFoodSQL & " WHERE A.FLAVOR_CLASS = B.FLAVOR_CLASS" & _
                                        " AND A.FLAVOR_ID = '" & SqlText(Q_Line3.Rows(rowCounter).Item(colCounter)) & "' "
                                Main_Form.fOraCon.SELECT_SQL_TExecute(da_03, strAddFoodSQL, OraTran)
                                If da_03.Tables(0).Rows.Count <> 0 Then
                                    FlavorName = "" & da_03.Tables(0).Rows(0).Item("SDESCPT").ToString & _
                                                 "(" & da_03.Tables(0).Rows(0).Item("DESCPT").ToString & ")"
                                    strDifMon = da_03.Tables(0).Rows(0).Item("DIF_MON").ToString
                                Else
                                    FlavorName = ""
                                    strDifMon = 0
                                End If

                            Else
                                strAddFoodSQL = "select A.*,B.DESCPT AS SDESCPT FROM PRD_FLAVOR_DEF A,FLAVOR_CLASS_DEF B"
                                strAddFoodSQL = strAddFoodSQL & " WHERE A.FLAVOR_CLASS = B.FLAVOR_CLASS" & _
                                        " AND A.FLAVOR_ID = '" & SqlText(Q_Line3.Rows(rowCounter).Item(colCounter)) & "' AND A.PRD_ID = '" & _
                                        SqlText(ptemp_PrdID) & "' "
                                Main_Form.fOraCon.SELECT_SQL_TExecute(da_03, strAddFoodSQL, OraTran)
                                If da_03.Tables(0).Rows.Count <> 0 Then
                                    FlavorName = "" & da_03.Tables(0).Rows(0).Item("SDESCPT").ToString & _
                                                 "(" & da_03.Tables(0).Rows(0).Item("DESCPT").ToString & ")"
                                    strDifMon = da_03.Tables(0).Rows(0).Item("DIF_MON").ToString
                                Else
                                    FlavorName = ""
                                    strDifMon = 0
                                End If
                            End If

                            ' For product class "99999" the price difference is forced to 0.
                            If ptemp_PrdClass = "99999" Then
                                strDifMon = 0
                            End If

                            '*****抓出DB裏主菜數量*****
                            strAddFoodSQL = "select * FROM TRAN_DET_TMP "
                            strAddFoodSQL = strAddFoodSQL & " WHERE SER_NO = '" & SqlText(ptemp_SerNo) & "'" & " AND M_ITEM = '" & SqlText(ptemp_MItem) & "'"
                            strAddFoodSQL = strAddFoodSQL & " AND S_ITEM = '" & SqlText(ptemp_SItem) & "' AND FLAVOR_ITEM = 0"
                            ' The main dish row supplies the quantity and the product class.
                            ' Without one, the amount defaults to 1 and the class to empty.
                            Main_Form.fOraCon.SELECT_SQL_TExecute(da_02, strAddFoodSQL, OraTran)

                            If da_02.Tables(0).Rows.Count <> 0 Then
                                strAmount = da_02.Tables(0).Rows(0).Item("AMOUNT").ToString
                                strPrdClass = da_02.Tables(0).Rows(0).Item("PRD_CLASS").ToString
                            Else
                                strAmount = 1
                                strPrdClass = ""
                            End If
                            '*****抓出DB裏主菜數量*****

                            strAddFoodSQL = "insert into TRAN_DET_TMP (LOGIN_TIME,SER_NO,M_TABLE_NO,S_TABLE_NO,MACHINE_NO,ORDER_TIME,ORDER_TIMES,M_ITEM,S_ITEM,"
                            strAddFoodSQL = strAddFoodSQL & "PRD_ID,PRD_NAME,COMBO_FLAG,PRICE,AMOUNT,TRAN_CLASS,DISC_MON,DIF_MON,TAX_TYPE,"
                            strAddFoodSQL = strAddFoodSQL & "TAX_MON,TAX_FREE,FLAVOR_ITEM,FLAVOR_ID,TAKEOUT,STATUS,MEAL_PRTED,ORDER_PRTED,INVALID,TOTAL_MON,PRD_CLASS) "
                            strAddFoodSQL = strAddFoodSQL & "values ("
                            strAddFoodSQL = strAddFoodSQL & "to_date('" & LoginTime & "','yyyymmddhh24miss'),"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(ptemp_SerNo) & "',"
                            strAddFoodSQL = strAddFoodSQL & "'',"
                            strAddFoodSQL = strAddFoodSQL & "'',"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText([GLOBAL].MachineNO) & "',"
                            strAddFoodSQL = strAddFoodSQL & "to_date('" & SystemTime & "','yyyymmddhh24miss'),"

                            ' iItem is never changed in this method, so ORDER_TIMES is always
                            ' written as 0.
                            strAddFoodSQL = strAddFoodSQL & "'" & iItem.ToString.Trim & "',"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(ptemp_MItem.ToString.Trim) & "',"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(ptemp_SItem.ToString.Trim) & "',"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(ptemp_PrdID) & "',"
                            ' PRD_NAME receives the combined flavor name, not the product's name.
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(FlavorName) & "',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(strAmount) & "',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            ' The extra charge scales with the dish quantity: DIF_MON 10 and
                            ' AMOUNT 3 store 30. Both values are strings, multiplied through VB's
                            ' numeric conversion.
                            strAddFoodSQL = strAddFoodSQL & "'" & strDifMon * strAmount & "',"
                            strAddFoodSQL = strAddFoodSQL & "'',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'" & iCount & "',"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(Q_Line3.Rows(rowCounter).Item(colCounter)) & "',"
                            ' iCIDX stays 0, so TAKEOUT is written as 0.
                            strAddFoodSQL = strAddFoodSQL & "'" & iCIDX & "',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'0',"
                            strAddFoodSQL = strAddFoodSQL & "'" & SqlText(strPrdClass) & "'"
                            strAddFoodSQL = strAddFoodSQL & ")"

                            Main_Form.fOraCon.INSERT_SQL_TExecute(strAddFoodSQL, OraTran)
                        End If
                    End If

                Next

            Next

            ' Commit happens before any screen change, so the order grid refreshed next reads the
            ' new rows.
            OraTran.Commit()

            ' The order screen is refreshed and its totals recomputed before this form closes.
            fm_04_006_OrderMeal2.Refresh_Data(ptemp_SerNo)     'reflash grid
            fm_SuperKeyBoard.Fun_MON_AMOUNT()
            pMsg = "流水號:<" & pSerNo_AddMeal & ">加點中"
            fm_04_006_OrderMeal2.Show_Message(pMsg)
            ' fm_Order is hosted inside the main window's right panel as a child control rather
            ' than as a top-level window, and it fills that panel.
            fm_Order.TopLevel = False
            fm_Order.Parent = Main_Form.SplitContainer1.Panel2
            fm_Order.WindowState = FormWindowState.Maximized
            fm_Order.Dock = DockStyle.Fill
            fm_Order.Show()
            fm_Order.BringToFront()

            ' temp_old_form_r tracks the form currently hosted in that panel. If it is another
            ' form, Check_Close_Form receives its name and fm_Order takes its place.
            If temp_old_form_r.Name <> "fm_Order" Then
                Call Check_Close_Form(temp_old_form_r.Name)
                temp_old_form_r = fm_Order
            End If

            ' The order panel is shown and the change panel hidden, so fm_Order opens in ordering
            ' mode.
            fm_Order.gpb_Order.Visible = True
            fm_Order.gpb_OrderChange.Visible = False
            fm_Order.gpb_Order.Dock = DockStyle.Fill
            fm_Order.gpb_OrderChange.Dock = DockStyle.None
            Me.Close()
        Catch ex As Exception
            ' Rollback also undoes the delete, so the line keeps its earlier flavors. The message
            ' form shows the error text.
            OraTran.Rollback()
            Dim fMsg As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            fMsg.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Returns to the order screen by the same steps used after a save, but writes nothing, so any
    ''' selections made here are dropped.
    ''' </summary>
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click

        fm_04_006_OrderMeal2.Show_Message(pMsg)
        fm_Order.TopLevel = False
        fm_Order.Parent = Main_Form.SplitContainer1.Panel2
        fm_Order.WindowState = FormWindowState.Maximized
        fm_Order.Dock = DockStyle.Fill
        fm_Order.Show()
        fm_Order.BringToFront()

        If temp_old_form_r.Name <> "fm_Order" Then
            Call Check_Close_Form(temp_old_form_r.Name)
            temp_old_form_r = fm_Order
        End If

        fm_Order.gpb_Order.Visible = True
        fm_Order.gpb_OrderChange.Visible = False
        fm_Order.gpb_Order.Dock = DockStyle.Fill
        fm_Order.gpb_OrderChange.Dock = DockStyle.None
        Me.Close()


    End Sub


    ''' <summary>
    ''' Adds temp_count text columns to the grid, each 146 pixels wide.
    ''' </summary>
    Private Sub SetDataGrid01()
        Dim colCounter As Integer

        '-----新增格線-----
        Dim column0 As DataGridViewTextBoxColumn
        For colCounter = 0 To temp_count - 1
            '-----新增格線-----
            column0 = New DataGridViewTextBoxColumn()
            With column0
                ' The names "00", "01" and so on match the Q_Line table column names. This is how
                ' Q_Line1's values reach the grid columns.
                .DataPropertyName = Format(colCounter, "00")
                .HeaderText = Format(colCounter, "00")
                .Width = 146
            End With
            '-----新增格線-----
            Me.dgv_PrdClass.Columns.Add(column0)
            '設定DataGridView標題可否Sort(0~11)
            Me.dgv_PrdClass.Columns.Item(colCounter).SortMode = DataGridViewColumnSortMode.NotSortable
            '-----新增格線-----
        Next

    End Sub

    ''' <summary>
    ''' Builds Q_Line1 with one string column per grid column and makes it the grid's data source.
    ''' </summary>
    Private Sub CreatTable_Q_Line1()
        Dim colCounter As Integer
        '----====移動文字顯示用=====
        For colCounter = 0 To temp_count - 1

            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            ' Two-digit names are the same keys used when filling rows. Example: column 3 is "03".
            column.ColumnName = Format(colCounter, "00")
            column.AutoIncrement = False
            column.Caption = colCounter
            column.ReadOnly = False
            column.Unique = False
            Q_Line1.Columns.Add(column)

        Next
        Q_Line1.TableName = "BIN"
        ' Only Q_Line1 is bound. The grid shows its strings, and the other three tables are read
        ' by index.
        dgv_PrdClass.DataSource = Q_Line1
        '----====移動文字顯示用=====
    End Sub

    ''' <summary>
    ''' Gives Q_Line2 the same column layout as Q_Line1, so a cell's state sits at the same row and
    ''' column as its name.
    ''' </summary>
    Private Sub CreatTable_Q_Line2()
        Dim colCounter As Integer
        '----====移動文字顯示用=====
        For colCounter = 0 To temp_count - 1

            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(colCounter, "00")
            column.AutoIncrement = False
            column.Caption = colCounter
            column.ReadOnly = False
            column.Unique = False
            Q_Line2.Columns.Add(column)

        Next
        Q_Line2.TableName = "BIN"
        '----====移動文字顯示用=====
    End Sub

    ''' <summary>
    ''' Same layout for Q_Line3, which holds the FLAVOR_ID behind each cell.
    ''' </summary>
    Private Sub CreatTable_Q_Line3()
        Dim colCounter As Integer
        '----====移動文字顯示用=====
        For colCounter = 0 To temp_count - 1

            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(colCounter, "00")
            column.AutoIncrement = False
            column.Caption = colCounter
            column.ReadOnly = False
            column.Unique = False
            Q_Line3.Columns.Add(column)

        Next
        Q_Line3.TableName = "BIN"
        '----====移動文字顯示用=====
    End Sub

    ''' <summary>
    ''' Same layout for Q_Line4, which holds the class COLOR behind each cell.
    ''' </summary>
    Private Sub CreatTable_Q_Line4()
        Dim colCounter As Integer
        '----====移動文字顯示用=====
        For colCounter = 0 To temp_count - 1

            column = New DataColumn()
            column.DataType = System.Type.GetType("System.String")
            column.ColumnName = Format(colCounter, "00")
            column.AutoIncrement = False
            column.Caption = colCounter
            column.ReadOnly = False
            column.Unique = False
            Q_Line4.Columns.Add(column)

        Next
        Q_Line4.TableName = "BIN"
        '----====移動文字顯示用=====
    End Sub

    ''' <summary>
    ''' Fills the four tables for one product and order line, then rebinds the grid and sets whether
    ''' the paging buttons are visible.
    ''' </summary>
    Public Sub Show_PRD_Name(ByVal pSer_No As String, ByVal pM_ITEM As String, ByVal pS_ITEM As String, ByVal pPrd_ID As String)
        Dim strAddFoodSQL As String
        Dim rowCounter As Integer
        Dim colCounter As Integer
        Dim column As DataColumn

        Dim iItem_Row As Integer '產品筆數
        Dim iItem_Col As Integer '產品欄數
        Dim iCounter As Integer

        '-----新增格線-----
        Dim da_01 As New DataSet
        Dim da_02 As New DataSet
        Dim da_03 As DataSet = New DataSet 'DB資料設定
        '-----新增格線-----

        '---找出此產品是否有調味
        strAddFoodSQL = "SELECT * FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & SqlText(pPrd_ID) & "'"

        Main_Form.fOraCon.SELECT_SQL_Execute(da_03, strAddFoodSQL)

        ' A product with no PRD_FLAVOR_DEF row leaves here without touching the tables or the
        ' buttons.
        If da_03.Tables(0).Rows.Count = 0 Then
            Exit Sub
        End If

        '找出有存入商品
        strAddFoodSQL = "select * from FLAVOR_ID_DEF WHERE FLAVOR_CLASS " & _
                "IN (SELECT FLAVOR_CLASS FROM PRD_FLAVOR_DEF WHERE PRD_ID = '" & SqlText(pPrd_ID) & "')" & _
                " AND FLAVOR_ID IN (select FLAVOR_ID from TRAN_DET_TMP " & _
                "WHERE SER_NO = '" & SqlText(pSer_No) & "'" & _
                " AND M_ITEM = '" & SqlText(pM_ITEM) & "' AND S_ITEM = '" & SqlText(pS_ITEM) & "' AND FLAVOR_ITEM <> 0)"
        strAddFoodSQL = strAddFoodSQL & " order by FLAVOR_ID"

        Main_Form.fOraCon.SELECT_SQL_Execute(da_01, strAddFoodSQL)

        '找出此產品可用的調味
        strAddFoodSQL = "select A.*, B.COLOR from PRD_FLAVOR_DEF A,FLAVOR_CLASS_DEF B WHERE A.FLAVOR_CLASS = B.FLAVOR_CLASS "
        strAddFoodSQL = strAddFoodSQL & " AND A.PRD_ID = '" & SqlText(pPrd_ID) & "' order by A.FLAVOR_ID"

        Main_Form.fOraCon.SELECT_SQL_Execute(da_02, strAddFoodSQL)

        ' All four tables are cleared together so they stay the same length. Each pass of the loop
        ' below adds exactly one row to each table.
        Q_Line1.Clear()
        Q_Line2.Clear()
        Q_Line3.Clear()
        Q_Line4.Clear()

        If da_02.Tables(0).Rows.Count <> 0 Then
            '取得 #商品類組名稱 的商空數職
            temp_prdname_quonum = (da_02.Tables(0).Rows.Count - 1) \ temp_count  '用 \\ 為整數除法取得商數. \ 只會取整數,並择捨去小數部份
            '取得 #商品類組名稱       為了排列空字串用
            iItem_Col = (da_02.Tables(0).Rows.Count - 1) Mod temp_count '用 Mod 取得餘數

            ' Rows are padded to a multiple of 7 so paging always lands on a full page. Example:
            ' 15 flavors and 6 columns give 14 \ 6 = 2, 14 Mod 6 = 2 and ((2 \ 7) + 1) * 7 = 7
            ' rows, so positions 15 to 41 become empty cells.
            iItem_Row = ((temp_prdname_quonum \ 7) + 1) * 7

            For rowCounter = 0 To iItem_Row - 1 '類別廠商代號排列
                ''--- Create the parent's row and add the row to the DataTable.
                row = Q_Line1.NewRow   ' 類別廠商代號縱排
                For colCounter = 0 To temp_count - 1
                    '再parent table上新增一行
                    If rowCounter * temp_count + colCounter >= da_02.Tables(0).Rows.Count Then
                        row(Format(colCounter, "00")) = ""
                    Else
                        row(Format(colCounter, "00")) = da_02.Tables(0).Rows(rowCounter * temp_count + colCounter).Item("DESCPT")   '讀取 DESCPT並放入dataset的欄位
                    End If

                    If (rowCounter = iItem_Row And colCounter = iItem_Col) Then
                        Exit For
                    End If

                Next
                Q_Line1.Rows.Add(row)  '填入row
                '-=-=-=-=-==-=-==-=-=-=-=-=-=-=-=-=-=-=-==-==-=-=-=

                ''--- Create the parent's row and add the row to the Data 商品類組
                row = Q_Line2.NewRow  ' 商品類組
                For colCounter = 0 To temp_count - 1
                    '再parent table上新增一行
                    '將商品類組名稱放入dataset中
                    If rowCounter * temp_count + colCounter >= da_02.Tables(0).Rows.Count Then
                        row(Format(colCounter, "00")) = ""   '商品類組名稱
                    Else
                        ' When saved flavors exist, they decide the state: a cell is 1 only if
                        ' some saved row has the same class and ID, and 0 otherwise. With none
                        ' saved, the product's DEFAULTED value is used, as text.
                        If da_01.Tables(0).Rows.Count <> 0 Then

                            For iCounter = 0 To da_01.Tables(0).Rows.Count - 1

                                If da_02.Tables(0).Rows(rowCounter * temp_count + colCounter).Item("FLAVOR_CLASS") = da_01.Tables(0).Rows(iCounter).Item("FLAVOR_CLASS") Then

                                    If da_02.Tables(0).Rows(rowCounter * temp_count + colCounter).Item("FLAVOR_ID") = da_01.Tables(0).Rows(iCounter).Item("FLAVOR_ID") Then
                                        row(Format(colCounter, "00")) = "1"
                                        Exit For
                                    Else
                                        row(Format(colCounter, "00")) = "0"
                                    End If
                                Else
                                    row(Format(colCounter, "00")) = "0"
                                End If

                            Next

                        ElseIf rowCounter * temp_count + colCounter >= da_02.Tables(0).Rows.Count Then
                            row(Format(colCounter, "00")) = ""
                        Else
                            row(Format(colCounter, "00")) = da_02.Tables(0).Rows(rowCounter * temp_count + colCounter).Item("DEFAULTED").ToString   '讀取 項目 則 預設0
                        End If
                    End If

                    If (rowCounter = iItem_Row And colCounter = iItem_Col) Then
                        Exit For
                    End If

                Next
                Q_Line2.Rows.Add(row)  '填入row
                '-=-=-=-=-==-=-==-=-=-=-=-=-=-=-=-=-=-=-==-==-=-=-=

                ''--- Create the parent's row and add the row to the Data
                row = Q_Line3.NewRow   '類別廠商代號
                For colCounter = 0 To temp_count - 1
                    '再parent table上新增一行
                    '將類別廠商代號放入dataset中
                    If rowCounter * temp_count + colCounter >= da_02.Tables(0).Rows.Count Then
                        row(Format(colCounter, "00")) = ""
                    Else
                        row(Format(colCounter, "00")) = da_02.Tables(0).Rows(rowCounter * temp_count + colCounter).Item("FLAVOR_ID") '讀取 FLAVOR_ID 並放入dataset的欄位
                    End If

                    If (rowCounter = iItem_Row And colCounter = iItem_Col) Then
                        Exit For
                    End If

                Next
                Q_Line3.Rows.Add(row)  '填入row
                '-=-=-=-=-==-=-==-=-=-=-=-=-=-=-=-=-=-=-==-==-=-=-=

                ''--- Create the parent's row and add the row to the Data
                row = Q_Line4.NewRow   '商品廠商代號
                For colCounter = 0 To temp_count - 1
                    '再parent table上新增一行
                    '將商品廠商代號放入dataset中
                    If rowCounter * temp_count + colCounter >= da_02.Tables(0).Rows.Count Then
                        row(Format(colCounter, "00")) = ""
                    Else
                        row(Format(colCounter, "00")) = da_02.Tables(0).Rows(rowCounter * temp_count + colCounter).Item("COLOR") '讀取 COLOR 並放入dataset的欄位
                    End If

                    If (rowCounter = iItem_Row And colCounter = iItem_Col) Then
                        Exit For
                    End If

                Next

                Q_Line4.Rows.Add(row)  '填入row
                '-=-=-=-=-==-=-==-=-=-=-=-=-=-=-=-=-=-=-==-==-=-=-=
            Next
            '--- If there is >7 parent's the down button be visible.
            If da_02.Tables(0).Rows.Count > (temp_count * 7) Then
                btn_PrdClass_Prev.Visible = True
                btn_PrdClass_Next.Visible = True
            Else
                btn_PrdClass_Prev.Visible = False
                btn_PrdClass_Next.Visible = False
            End If
        Else
            btn_PrdClass_Prev.Visible = False
            btn_PrdClass_Next.Visible = False
        End If

        '----- 此方法解決資料無法顯示在 dgv 之問題 -----
        dgv_PrdClass.DataSource = Q_Line2 '項目
        dgv_PrdClass.DataSource = Q_Line1 '項目名稱


        da_02 = Nothing

    End Sub

    ''' <summary>
    ''' Moves the view up 7 rows, stopping at row 0. Example: from row 14 it goes to 7, then to 0.
    ''' </summary>
    Private Sub btn_PrdClass_Prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Prev.Click
        If temp_nowindex - 7 > 0 Then
            temp_nowindex = temp_nowindex - 7
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf temp_nowindex - 7 <= 0 Then
            temp_nowindex = 0
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Moves the view down 7 rows while the target is still before the last filled row; otherwise
    ''' it jumps to the start of the page holding that row. Example: with last row 16 the view goes
    ''' 0, 7, 14, and further clicks stay at 14 since (16 \ 7) * 7 = 14.
    ''' </summary>
    Private Sub btn_PrdClass_Next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrdClass_Next.Click
        If temp_nowindex + 7 < temp_prdname_quonum Then
            temp_nowindex = temp_nowindex + 7
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = temp_nowindex
        ElseIf temp_nowindex + 7 >= temp_prdname_quonum Then
            temp_nowindex = (temp_prdname_quonum \ 7) * 7
            dgv_PrdClass.FirstDisplayedScrollingRowIndex = (temp_prdname_quonum \ 7) * 7
        End If
    End Sub

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a quoted SQL literal; a'b becomes a''b.
    ''' Convert.ToString turns Nothing and DBNull into an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As Object) As String
        Return Convert.ToString(value).Replace("'", "''")
    End Function

End Class
