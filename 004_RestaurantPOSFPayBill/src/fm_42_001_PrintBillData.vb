' Lists recently settled bills in one grid and, for the bill picked there, shows its item lines,
' amounts and amount due; it can also print a bill slip or one label per unit ordered.
' Refresh_QryData fills Q_Line1 with finished bills from TRAN_MAS_TMP and with TRAN_MAS bills
' ended within DateTime_Interval days. Selecting a bill runs dgv_TrkMasList_SelectionChanged,
' which fills Q_Line2 and the amount labels and sets Sel_SerNo and Sel_Shift. Every print routine
' reads those two fields and picks the posted tables when the shift is non-empty and the _tmp
' tables when it is empty. Label printing hands its per-label text to PrintDoc_Lable_PrintPage
' through PrdName, PrdMon and objLable.Text, so these must be set before each Print call.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class fm_42_001_PrintBillData

    ''' <summary>
    ''' Backs dgv_TrkMasList with one string column per bill field. CreatTable_Q_Line1 builds it
    ''' once, and Refresh_QryData clears and refills its rows.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    ''' <summary>
    ''' Backs dgv_TrkDetList with the selected bill's item and flavor rows. Every selection change
    ''' clears and refills it.
    ''' </summary>
    Dim Q_Line2 As New DataTable("ParentTable")
    ''' <summary>
    ''' Scratch row and column shared by the table builders and the fill loops. Each use assigns
    ''' them before reading, so they carry nothing from one call to the next.
    ''' </summary>
    Dim row As DataRow
    Dim column As DataColumn
    ''' <summary>
    ''' The paging buttons only move this in whole pages from 0, so it stays a multiple of
    ''' temp_MasCount. Refresh_QryData resets it to 0.
    ''' </summary>
    Dim temp_nowindex_MasList As Integer = 0  '記錄目前最上面一行序號
    ''' <summary>
    ''' Detail-grid counterpart of the index above. It is reset to 0 on every bill selection and
    ''' moves in steps of temp_DetCount.
    ''' </summary>
    Dim temp_nowindex_DetList As Integer = 0  '記錄目前最上面一行序號
    ''' <summary>
    ''' Row counts from the last bill query and the last detail query. The Down buttons compare
    ''' against them to find the last page.
    ''' </summary>
    Dim temp_MasList_quonum As Integer  '交易單交易筆數
    Dim temp_DetList_quonum As Integer
    ''' <summary>
    ''' Rows per page. Refresh_QryData sets 8 for bills and 15 for items and sizes the row heights
    ''' so that exactly that many rows fit.
    ''' </summary>
    Dim temp_MasCount As Integer  ' 一頁顯示幾筆交易單
    Dim temp_DetCount As Integer
    ''' <summary>
    ''' Look-back window in days, read by Val from the combo text. It limits TRAN_MAS and TRAN_DET
    ''' rows by age in the list, detail and amount queries.
    ''' </summary>
    Dim DateTime_Interval As Integer    '時間間距
    ''' <summary>
    ''' An empty value makes both print buttons stop with a message instead of printing.
    ''' </summary>
    Dim Sel_SerNo As String  ' 目前點下的單號..應該抓serNo
    ''' <summary>
    ''' Every print query reads tran_det or TRAN_MAS when this is non-empty, and tran_det_tmp or
    ''' TRAN_MAS_TMP when it is empty.
    ''' </summary>
    Dim Sel_Shift As String  ' 目前點下的單號..應該抓serNo
    ''' <summary>
    ''' Per-label product name and unit price. btn_PrtLable_Click sets them before each Print and
    ''' PrintDoc_Lable_PrintPage reads them; PrdMon is a string but always holds a number.
    ''' </summary>
    Dim PrdName As String
    Dim PrdMon As String
    ''' <summary>
    ''' AllLableMount is the total unit count of the bill's main items. AllLableMountNow counts
    ''' labels as they are sent, so it equals N while the Nth label prints.
    ''' </summary>
    Dim AllLableMount As Double
    Dim AllLableMountNow As Double

    ''' <summary>
    ''' Doubles each single quote so the value can sit inside a quoted SQL literal; for example O'B
    ''' becomes O''B. Numbers placed in queries unquoted do not pass through here.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    Private Sub CreatTable_Q_Line1()
        ' Refresh_QryData calls this on every refresh, including the one raised when Load sets the
        ' combo index. The column check keeps the columns from being added a second time.
        If Q_Line1.Columns.Count > 0 Then Exit Sub

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SER_NO"
        column.AutoIncrement = False
        column.Caption = "單號"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "LOGIN_TIME"
        column.AutoIncrement = False
        column.Caption = "建立時間"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "TAKEOUT"
        column.AutoIncrement = False
        column.Caption = "交易別"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "MANUAL"
        column.AutoIncrement = False
        column.Caption = "補登"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "SHIFT"
        column.AutoIncrement = False
        column.Caption = "班別"
        column.ReadOnly = False
        column.Unique = False
        Q_Line1.Columns.Add(column)

        ' The table is bound only after all its columns exist, so the grid builds its columns from
        ' them. The fill code and the grid both address cells by these column names.
        dgv_TrkMasList.DataSource = Q_Line1
    End Sub
    Private Sub CreatTable_Q_Line2()

        ' Same guard as the bill table, since Refresh_QryData calls this on every refresh as well.
        If Q_Line2.Columns.Count > 0 Then Exit Sub

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_ID"
        column.AutoIncrement = False
        column.Caption = "餐點編號"
        column.ReadOnly = False
        column.Unique = False
        Q_Line2.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "PRD_NAME"
        column.AutoIncrement = False
        column.Caption = "餐點名稱"
        column.ReadOnly = False
        column.Unique = False
        Q_Line2.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "M_ITEM"
        column.AutoIncrement = False
        column.Caption = "主項次"
        column.ReadOnly = False
        column.Unique = False
        Q_Line2.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "S_ITEM"
        column.AutoIncrement = False
        column.Caption = "次項次"
        column.ReadOnly = False
        column.Unique = False
        Q_Line2.Columns.Add(column)

        column = New DataColumn()
        column.DataType = System.Type.GetType("System.String")
        column.ColumnName = "FLAVOR_ITEM"
        column.AutoIncrement = False
        column.Caption = "調味項次"
        column.ReadOnly = False
        column.Unique = False
        Q_Line2.Columns.Add(column)

        ' dgv_TrkDetList_RowPostPaint reads the FLAVOR_ITEM cell by name, so that column name must
        ' stay.
        dgv_TrkDetList.DataSource = Q_Line2
    End Sub

    Private Sub btn_End_Click(sender As Object, e As EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_42_001_PrintBillData_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Setting the index raises SelectedIndexChanged when it changes, and that handler already
        ' sets the interval and refreshes. The two lines below repeat both steps, so the list is
        ' filled again.
        cmbx_TimeIntv.SelectedIndex = 0
        DateTime_Interval = Val(cmbx_TimeIntv.Text)

        Refresh_QryData()
    End Sub

    Private Sub Refresh_QryData()
        Dim strSQL As String

        Dim tempDS As New DataSet
        Dim tempDS2 As New DataSet

        Dim I As Integer

        ' Only rows are cleared, so the columns and the grid binding survive. Bill paging restarts
        ' at the top.
        Q_Line1.Rows.Clear()
        temp_nowindex_MasList = 0
        temp_MasCount = 8
        temp_DetCount = 15

        ' Dividing the space below the header by the page size makes one page fill the grid
        ' exactly. For example, a 420-pixel grid with a 20-pixel header gives 50-pixel rows for 8
        ' bills; the quotient is rounded to the integer row height.
        dgv_TrkMasList.RowTemplate.Height = (dgv_TrkMasList.Height - dgv_TrkMasList.ColumnHeadersHeight) / temp_MasCount
        dgv_TrkDetList.RowTemplate.Height = (dgv_TrkDetList.Height - dgv_TrkDetList.ColumnHeadersHeight) / temp_DetCount

        ' Gives the bill side 60% of the form width, for example 600 of 1000 pixels.
        SplitContainer1.SplitterDistance = Me.Width * 60 / 100


        CreatTable_Q_Line1()
        CreatTable_Q_Line2()

        ' Oracle query combining finished bills still in TRAN_MAS_TMP with valid TRAN_MAS bills
        ' whose END_TIME is within DateTime_Interval days. sysdate - END_TIME is a day count
        ' rounded to whole days, so a bill ended 2.6 days ago counts as 3: it appears for an
        ' interval of 3 but not 2. Union drops exact duplicate rows, and the newest LOGIN_TIME
        ' comes first.
        strSQL = "Select SER_NO,LOGIN_TIME,TAKEOUT,MANUAL,SHIFT From ( " +
                 "(Select SER_NO,LOGIN_TIME,TAKEOUT,MANUAL,SHIFT From TRAN_MAS_TMP Where FINISHED = 1) " +
                 " Union " +
                 " (Select SER_NO,LOGIN_TIME,TAKEOUT,MANUAL,SHIFT From TRAN_MAS Where INVALID = 0 And Round(to_number(sysdate - END_TIME)) <= " & DateTime_Interval & " ) " +
                 ")" +
                 "Order By LOGIN_TIME DESC"

        ' The result is read from Tables(0). It is copied row by row so that takeout codes can be
        ' replaced by their descriptions.
        MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS, strSQL)

        If tempDS.Tables(0).Rows.Count > 0 Then
            For I = 0 To tempDS.Tables(0).Rows.Count - 1
                row = Q_Line1.NewRow()
                row.Item("SER_NO") = tempDS.Tables(0).Rows(I).Item("SER_NO").ToString.Trim
                row.Item("LOGIN_TIME") = tempDS.Tables(0).Rows(I).Item("LOGIN_TIME").ToString.Trim

                ' Val turns the stored code into a number so it can go into the query unquoted; a
                ' non-numeric code becomes 0.
                strSQL = "Select DESCPT From TAKEOUT_DEF Where TAKEOUT = " & Val(tempDS.Tables(0).Rows(I).Item("TAKEOUT").ToString.Trim) & ""
                MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS2, strSQL)
                ' When TAKEOUT_DEF has no row for the code, the raw code is shown instead.
                If tempDS2.Tables(0).Rows.Count > 0 Then
                    row.Item("TAKEOUT") = tempDS2.Tables(0).Rows(0).Item("DESCPT").ToString.Trim

                Else
                    row.Item("TAKEOUT") = tempDS.Tables(0).Rows(I).Item("TAKEOUT").ToString.Trim
                End If
                ' Only the exact text "0" counts as not manual. Any other value, including an
                ' empty one, is stored as True.
                If tempDS.Tables(0).Rows(I).Item("MANUAL").ToString.Trim = "0" Then
                    row.Item("MANUAL") = False
                Else
                    row.Item("MANUAL") = True
                End If
                row.Item("SHIFT") = tempDS.Tables(0).Rows(I).Item("SHIFT").ToString.Trim
                Q_Line1.Rows.Add(row)
            Next
            ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
            If dgv_TrkMasList.CurrentCell Is Nothing Then dgv_TrkMasList.CurrentCell = dgv_TrkMasList(0, 0)
        End If

        ' Stored after the loop for btn_Down_Click. It is 0 when no bill matched.
        temp_MasList_quonum = tempDS.Tables(0).Rows.Count

    End Sub
    Private Sub dgv_TrkMasList_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgv_TrkMasList.CellFormatting
        ' Applied to every cell, so the selected bill row shows pink with blue text.
        e.CellStyle.SelectionBackColor = Color.Pink
        e.CellStyle.SelectionForeColor = Color.Blue
    End Sub
    Private Sub dgv_TrkDetList_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles dgv_TrkDetList.CellFormatting
        e.CellStyle.SelectionForeColor = Color.White
    End Sub

    Private Sub btn_Up_Click(sender As Object, e As EventArgs) Handles btn_Up.Click
        ' An empty grid has nothing to scroll, so the button does nothing.
        If dgv_TrkMasList.RowCount = 0 Then Exit Sub
        ' Steps back one page. When that would reach or pass the top, it snaps to row 0: from 16
        ' to 8, then from 8 to 0.
        If (temp_nowindex_MasList - temp_MasCount) > 0 Then
            temp_nowindex_MasList = temp_nowindex_MasList - temp_MasCount
            dgv_TrkMasList.FirstDisplayedScrollingRowIndex = temp_nowindex_MasList
        ElseIf temp_nowindex_MasList - temp_MasCount <= 0 Then
            temp_nowindex_MasList = 0
            dgv_TrkMasList.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    Private Sub btn_Down_Click(sender As Object, e As EventArgs) Handles btn_Down.Click
        If dgv_TrkMasList.RowCount = 0 Then Exit Sub
        ' Advances a page only while another page starts before the end; otherwise it shows the
        ' last page, whose first row is ((count-1)\page)*page. With 20 bills at 8 per page the
        ' index goes 0, 8, 16, and another press gives (19\8)*8 = 16 again. Because the index only
        ' moves in whole pages from 0, it already equals that row, so it is left as it is.
        If temp_nowindex_MasList + temp_MasCount < temp_MasList_quonum Then
            temp_nowindex_MasList = temp_nowindex_MasList + temp_MasCount
            dgv_TrkMasList.FirstDisplayedScrollingRowIndex = temp_nowindex_MasList
        ElseIf temp_nowindex_MasList + temp_MasCount >= temp_MasList_quonum Then
            dgv_TrkMasList.FirstDisplayedScrollingRowIndex = ((temp_MasList_quonum - 1) \ temp_MasCount) * temp_MasCount
        End If
    End Sub

    Private Sub btn_TrkDetUp_Click(sender As Object, e As EventArgs) Handles btn_TrkDetUp.Click
        If dgv_TrkDetList.RowCount = 0 Then Exit Sub
        ' Same paging as btn_Up_Click with 15 items per page; for example 30 goes to 15, and 15
        ' goes to 0.
        If (temp_nowindex_DetList - temp_DetCount) > 0 Then
            temp_nowindex_DetList = temp_nowindex_DetList - temp_DetCount
            dgv_TrkDetList.FirstDisplayedScrollingRowIndex = temp_nowindex_DetList
        ElseIf temp_nowindex_DetList - temp_DetCount <= 0 Then
            temp_nowindex_DetList = 0
            dgv_TrkDetList.FirstDisplayedScrollingRowIndex = 0
        End If
    End Sub

    Private Sub btn_TrkDetDown_Click(sender As Object, e As EventArgs) Handles btn_TrkDetDown.Click
        If dgv_TrkDetList.RowCount = 0 Then Exit Sub
        ' Same rule as btn_Down_Click with 15 per page. With 40 items the index goes 0, 15, 30,
        ' and another press shows (39\15)*15 = 30.
        If temp_nowindex_DetList + temp_DetCount < temp_DetList_quonum Then
            temp_nowindex_DetList = temp_nowindex_DetList + temp_DetCount
            dgv_TrkDetList.FirstDisplayedScrollingRowIndex = temp_nowindex_DetList
        ElseIf temp_nowindex_DetList + temp_DetCount >= temp_DetList_quonum Then
            dgv_TrkDetList.FirstDisplayedScrollingRowIndex = ((temp_DetList_quonum - 1) \ temp_DetCount) * temp_DetCount
        End If
    End Sub

    Private Sub dgv_TrkMasList_SelectionChanged(sender As Object, e As EventArgs) Handles dgv_TrkMasList.SelectionChanged
        Dim strSQL As String
        Dim tempDS As New DataSet
        Dim I As Integer

        ' Without a current row there is no bill to read, and the detail table and amount labels
        ' keep their previous contents.
        If dgv_TrkMasList.CurrentRow Is Nothing Then
            Exit Sub
        End If

        ' Removes the previous bill's lines and restarts detail paging at the top before loading
        ' the new bill.
        Q_Line2.Rows.Clear()
        temp_nowindex_DetList = 0

        ' The row is found through CurrentCell. The serial and shift read here are what every
        ' print routine uses later.
        Sel_SerNo = Trim(dgv_TrkMasList.Rows(dgv_TrkMasList.CurrentCell.RowIndex).Cells("SER_NO").Value)
        Sel_Shift = Trim(dgv_TrkMasList.Rows(dgv_TrkMasList.CurrentCell.RowIndex).Cells("SHIFT").Value)
        ' Temporary detail rows are taken without an age limit, posted ones only when their
        ' LOGIN_TIME is within the interval. The combined set is then filtered to the selected
        ' serial.
        strSQL = "Select M_ITEM,S_ITEM,FLAVOR_ITEM,PRD_ID,PRD_NAME From ( " +
                 "(Select LOGIN_TIME, SER_NO,M_ITEM,S_ITEM,FLAVOR_ITEM,PRD_ID,PRD_NAME from TRAN_DET_TMP) " +
                 " Union " +
                 " (Select LOGIN_TIME, SER_NO,M_ITEM,S_ITEM,FLAVOR_ITEM,PRD_ID,PRD_NAME From TRAN_DET Where Round(to_number(sysdate - LOGIN_TIME)) <= " & DateTime_Interval & ") " +
                 " ) Where SER_NO='" & SqlText(Sel_SerNo) & "'"

        MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS, strSQL)

        If tempDS.Tables(0).Rows.Count > 0 Then
            For I = 0 To tempDS.Tables(0).Rows.Count - 1
                row = Q_Line2.NewRow()
                row.Item("M_ITEM") = tempDS.Tables(0).Rows(I).Item("M_ITEM").ToString.Trim
                row.Item("S_ITEM") = tempDS.Tables(0).Rows(I).Item("S_ITEM").ToString.Trim
                row.Item("FLAVOR_ITEM") = tempDS.Tables(0).Rows(I).Item("FLAVOR_ITEM").ToString.Trim
                ' Rows with FLAVOR_ITEM 0 are main items and get their product id. Flavor rows
                ' carry only a name and leave PRD_ID empty; the same test colours the rows in
                ' dgv_TrkDetList_RowPostPaint.
                If tempDS.Tables(0).Rows(I).Item("FLAVOR_ITEM") = 0 Then
                    row.Item("PRD_ID") = tempDS.Tables(0).Rows(I).Item("PRD_ID").ToString.Trim
                    row.Item("PRD_NAME") = tempDS.Tables(0).Rows(I).Item("PRD_NAME").ToString.Trim
                Else
                    row.Item("PRD_NAME") = tempDS.Tables(0).Rows(I).Item("PRD_NAME").ToString.Trim
                End If
                Q_Line2.Rows.Add(row)

            Next
        End If
        ' Used by the detail paging buttons to find the last page.
        temp_DetList_quonum = tempDS.Tables(0).Rows.Count

        ' Uses the same union and filters as the bill list, so the amounts come from whichever
        ' table the listed bill was found in.
        strSQL = "Select MON1,SERVICE_FEE,TOTAL_MON,VIP_DISC_MON,BILL_DISC_MON,TICKET_MON From ( " +
                 "(Select SER_NO,MON1,SERVICE_FEE,TOTAL_MON,VIP_DISC_MON,BILL_DISC_MON,TICKET_MON From TRAN_MAS_TMP Where FINISHED = 1) " +
                 " Union " +
                 " (Select SER_NO,MON1,SERVICE_FEE,TOTAL_MON,VIP_DISC_MON,BILL_DISC_MON,TICKET_MON From TRAN_MAS Where INVALID = 0 And Round(to_number(sysdate - END_TIME)) <= " & DateTime_Interval & " ) " +
                 ") Where SER_NO='" & SqlText(Sel_SerNo) & "' "

        MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS, strSQL)
        If tempDS.Tables(0).Rows.Count > 0 Then
            ' Int rounds down to a whole number, so each label shows an integer amount.
            lbl_Mon1.Text = Int(tempDS.Tables(0).Rows(0).Item("MON1").ToString.Trim)
            lbl_ServiceFee.Text = Int(tempDS.Tables(0).Rows(0).Item("SERVICE_FEE").ToString.Trim)
            lbl_TotalMon.Text = Int(tempDS.Tables(0).Rows(0).Item("TOTAL_MON").ToString.Trim)
            lbl_VIPDiscMon.Text = Int(tempDS.Tables(0).Rows(0).Item("VIP_DISC_MON").ToString.Trim)
            lbl_BillDiscMon.Text = Int(tempDS.Tables(0).Rows(0).Item("BILL_DISC_MON").ToString.Trim)
            lbl_TicketMon.Text = Int(tempDS.Tables(0).Rows(0).Item("TICKET_MON").ToString.Trim)
            ' Amount due is the total minus the VIP discount, the bill discount and the ticket
            ' amount, never below 0. For example 500 - 50 - 20 - 100 = 330; with a ticket of 500,
            ' 430 is less than 500, so 0 is shown. MON1 and SERVICE_FEE are displayed but are not
            ' part of this sum.
            If (Int(lbl_TotalMon.Text) - Int(lbl_VIPDiscMon.Text) - Int(lbl_BillDiscMon.Text)) >= Int(lbl_TicketMon.Text) Then
                lbl_AR.Text = Int(lbl_TotalMon.Text) - Int(lbl_VIPDiscMon.Text) - Int(lbl_BillDiscMon.Text) - Int(lbl_TicketMon.Text)
            Else
                lbl_AR.Text = 0
            End If
        End If

    End Sub

    Private Sub cmbx_TimeIntv_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbx_TimeIntv.SelectedIndexChanged
        ' Val reads the leading number of the combo text. Clearing Sel_SerNo makes the print
        ' buttons refuse until a selection sets it again.
        DateTime_Interval = Val(cmbx_TimeIntv.Text)
        Sel_SerNo = ""
        ' The group box title shows the window in use, followed by its caption text.
        gpb_TrkMas.Text = DateTime_Interval & "內已結帳單號"
        Refresh_QryData()
    End Sub

    Private Sub btn_PrtBill_Click(sender As Object, e As EventArgs) Handles btn_PrtBill.Click
        If Sel_SerNo = "" Then
            Dim fm_MK As New fm_Message(0, "請先選擇要列印的單號!!", 0)
            fm_MK.ShowDialog()
            Exit Sub
        End If

        Dim sPrtName As String = ""
        Dim sPrtRecepeName As String = ""
        Dim prtByClose As Boolean
        Dim tempstr As String
        tempstr = ""
        prtByClose = False

        ' Looks for an installed printer whose name exactly equals the trimmed
        ' GlobalVB.print_hot_name; the first match wins.
        For Each sPrtName In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            If sPrtName = Trim(GlobalVB.print_hot_name) Then
                tempstr = sPrtName
                Exit For
            End If
        Next

        sPrtRecepeName = tempstr

        ' No matching printer means a message and no printing.
        If sPrtRecepeName = "" Then
            Dim fm_MK As New fm_Message(0, "印表機設定中，無設定名為：" & GlobalVB.print_hot_name & "的結帳單列印機!!請確認!!", 0)
            fm_MK.ShowDialog()
            Exit Sub
        End If
        ' StandardPrintController prints without the progress dialog. Print raises
        ' PrintDoc_Bill_PrintPage, which runs its own queries on Sel_SerNo and draws the bill.
        PrintDoc_Bill.PrinterSettings.PrinterName = sPrtRecepeName
        PrintDoc_Bill.PrintController = New System.Drawing.Printing.StandardPrintController()
        PrintDoc_Bill.Print()

    End Sub

    Private Sub btn_PrtRCPT_Click(sender As Object, e As EventArgs)
    End Sub
    Private Sub btn_PrtLable_Click(sender As Object, e As EventArgs) Handles btn_PrtLable.Click
        Dim j As Integer
        Dim K As Integer
        Dim strSQL As String
        Dim tempDS As New DataSet
        Dim tempDS2 As New DataSet
        Dim tempDS3 As New DataSet

        Dim sPrt_Lable As String
        Dim sPrtList As String
        Dim sPrtLableName As String = ""

        If Sel_SerNo = "" Then
            Dim fm_MK As New fm_Message(0, "請先選擇要列印的單號!!", 0)
            fm_MK.ShowDialog()
            Exit Sub
        End If

        sPrt_Lable = ""
        sPrtLableName = ""
        sPrtList = ""
        ' Same search as the bill button but for GlobalVB.print_hot_name2. If no label printer is
        ' found, the method returns without any message.
        For Each sPrtList In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            If sPrtList = Trim(GlobalVB.print_hot_name2) Then
                sPrtLableName = sPrtList
                Exit For
            End If
        Next
        If sPrtLableName = "" Then
            Exit Sub
        End If
        ' A non-empty shift reads tran_det and an empty one reads tran_det_tmp. Only valid main
        ' items (flavor_item 0) are summed.
        If Sel_Shift <> "" Then
            strSQL = "Select sum(amount) as amount From tran_det " & _
                    "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0  and flavor_item=0  "

        Else
            strSQL = "Select sum(amount) as amount From tran_det_tmp " & _
                    "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0  and flavor_item=0  "

        End If
        MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS, strSQL)
        ' The summed amount equals the number of labels the loops below send, one per unit.
        AllLableMount = Val([GLOBAL].formatClearDOT(tempDS.Tables(0).Rows(0).Item("amount").ToString))

        If Sel_Shift <> "" Then
            strSQL = "Select * From tran_det " & _
                     "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0  and flavor_item=0  "

        Else
            strSQL = "Select * From tran_det_tmp " & _
                    "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0  and flavor_item=0  "

        End If
        MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS, strSQL)

        ' A bill with no valid main items prints no labels.
        If tempDS.Tables(0).Rows.Count = 0 Then
            tempDS.Clear()
            Exit Sub
        End If

        AllLableMountNow = 0
        For I = 0 To tempDS.Tables(0).Rows.Count - 1
            ' PrdName and PrdMon are form fields because PrintDoc_Lable_PrintPage reads them.
            ' PrdMon starts as the item's own TOTAL_MON.
            PrdName = tempDS.Tables(0).Rows(I).Item("prd_name").ToString
            PrdMon = Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(I).Item("TOTAL_MON").ToString)))
            ' Fetches this item's flavor rows, which share its m_item and have flavor_item above
            ' 0.
            If Sel_Shift <> "" Then
                strSQL = "Select * From tran_det " & _
                         "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0 " & _
                         "and m_item= '" + SqlText(tempDS.Tables(0).Rows(I).Item("m_item").ToString) + "'  and flavor_item > 0  "

            Else
                strSQL = "Select * From tran_det_tmp " & _
                         "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0 " & _
                         "and m_item= '" + SqlText(tempDS.Tables(0).Rows(I).Item("m_item").ToString) + "'  and flavor_item > 0  "

            End If
            MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS2, strSQL)

            ' objLable.Text is cleared in both branches, so flavors of an earlier item never
            ' appear on this item's label.
            If tempDS2.Tables(0).Rows.Count = 0 Then
                objLable.Text = ""
                tempDS2.Clear()
            Else
                objLable.Text = ""
                K = 0
                For j = 0 To tempDS2.Tables(0).Rows.Count - 1
                    ' Each flavor's TOTAL_MON is added to the item's total, and its flavor_id_def
                    ' description is appended: the first after a space, later ones after "/".
                    PrdMon = Val(PrdMon) + Val([GLOBAL].formatClearDOT(tempDS2.Tables(0).Rows(j).Item("TOTAL_MON").ToString))
                    strSQL = "Select * From flavor_id_def Where flavor_id='" & SqlText(tempDS2.Tables(0).Rows(j).Item("flavor_id").ToString) & "'  "
                    MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS3, strSQL)
                    If objLable.Text = "" Then
                        objLable.Text = objLable.Text + " " + tempDS3.Tables(0).Rows(0).Item("descpt").ToString
                    Else
                        objLable.Text = objLable.Text + "/" + tempDS3.Tables(0).Rows(0).Item("descpt").ToString
                    End If
                Next j
            End If
            ' The total is divided by the unit count to give a per-unit price. TOTAL_MON 120 plus
            ' flavors of 10 and 10 with amount 2 gives 140 / 2 = 70 on each label; a zero total
            ' stays 0 and is not divided.
            If PrdMon = 0 Then
            Else
                PrdMon = Val(PrdMon) / Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(I).Item("amount").ToString)))
            End If

            ' Sends one label per unit, so amount 3 prints three identical labels. Each Print
            ' raises PrintDoc_Lable_PrintPage, which draws from the fields as they stand at that
            ' call.
            For j = 1 To Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(I).Item("amount").ToString)))
                ' Counts up across all items, so after the last label it matches AllLableMount
                ' when every amount is a whole number.
                AllLableMountNow = Val(AllLableMountNow) + 1
                PrintDoc_Lable.PrinterSettings.PrinterName = sPrtLableName
                PrintDoc_Lable.PrintController = New System.Drawing.Printing.StandardPrintController()
                PrintDoc_Lable.Print()

            Next j
        Next I

    End Sub
    Private Sub dgv_TrkDetList_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles dgv_TrkDetList.RowPostPaint
        Dim cellvalue As String
        Dim TempCell As DataGridViewCell
        Dim Tempcell2 As DataGridViewCell

        ' Only real row indexes have cells to read.
        If e.RowIndex < 0 Then Exit Sub

        ' Exactly "0" marks a main item and paints the row pink; any other text marks a flavor row
        ' and paints it light green.
        cellvalue = dgv_TrkDetList.Rows(e.RowIndex).Cells("FLAVOR_ITEM").Value.ToString

        If cellvalue = "0" Then
            For Each TempCell In dgv_TrkDetList.Rows(e.RowIndex).Cells
                TempCell.Style.BackColor = Color.Pink
            Next
        Else
            For Each Tempcell2 In dgv_TrkDetList.Rows(e.RowIndex).Cells
                Tempcell2.Style.BackColor = Color.LightGreen
            Next
        End If

    End Sub
#Region "列印"
    ''' <summary>
    ''' Draws the whole bill on one page from fresh queries on Sel_SerNo: the header, item lines
    ''' with flavors, per-item discount and price-difference lines, then the totals. Each line moves
    ''' sngTop down by sngLineHeight, which stays 0, plus the current font's height. The x positions
    ''' 125, 170 and 230 form the price, quantity and amount columns.
    ''' </summary>
    Private Sub PrintDoc_Bill_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDoc_Bill.PrintPage
        Dim tempDS As New DataSet
        Dim tempDS2 As New DataSet
        Dim tempDS3 As New DataSet
        Dim I As Integer
        Dim J As Integer
        Dim K As Integer
        Dim strSQL As String
        Dim strText As String
        Dim objfont As Font
        Dim DO_Lable_mon, DISC_Lable_mon As Double
        Dim sngLineWidth As Single = 0.0F
        Dim intLines As Integer = 0
        Dim sngLeft As Single = e.MarginBounds.Left
        Dim sngTop As Single = e.MarginBounds.Top
        Dim sngLineHeight As Single
        Dim Z_Service_Mon As Single
        Dim D_Service_Mon As Double

        strText = Nothing
        objLable.AutoSize = True
        Z_Service_Mon = 800.0F
        ' The margin values read above are replaced by 0, so drawing starts at the graphics origin
        ' rather than at the margins.
        sngLeft = 0.0F
        sngTop = 0.0F

        DISC_Lable_mon = 0
        DO_Lable_mon = 0

        D_Service_Mon = 0
        ' Picks the posted or temporary detail table by Sel_Shift, the same rule as the label
        ' button, and reads only valid main items.
        If Sel_Shift <> "" Then
            strSQL = "Select * From tran_det " & _
                     "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0  and flavor_item=0  "
        Else
            strSQL = "Select * From tran_det_tmp " & _
                     "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0  and flavor_item=0  "
        End If
        MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS, strSQL)

        ' A bill with no valid main items gets no drawing at all.
        If tempDS.Tables(0).Rows.Count = 0 Then
            tempDS.Clear()
            Exit Sub
        End If

        objfont = New Font("細明體", 10)

        '大標題
        objfont = New Font("細明體", 10, FontStyle.Bold)

        intLines = 0
        e.Graphics.DrawString("　　    結　　  帳　　   單　　", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        e.Graphics.DrawString("　", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        objLable.Font = New Font("細明體", 10, FontStyle.Bold)
        ' objLable gets the same font and text only so its auto-sized width can be read for
        ' centring within 300 units. Text 180 wide starts at (300 - 180) / 2 = 60; wider text is
        ' clamped to 0.
        objLable.Text = strCompanyName
        sngLeft = (300 - objLable.Width) / 2
        If sngLeft < 0 Then sngLeft = 0
        e.Graphics.DrawString(strCompanyName, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1
        sngLeft = 0.0F

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        objLable.Font = New Font("細明體", 10, FontStyle.Bold)
        objLable.Text = "統編:" & strCompanyRcptID & "  TEL:" & strTEL
        sngLeft = (300 - objLable.Width) / 2
        If sngLeft < 0 Then sngLeft = 0
        e.Graphics.DrawString("統編:" & strCompanyRcptID & "  TEL:" & strTEL, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1
        sngLeft = 0.0F

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        objLable.Font = New Font("細明體", 10, FontStyle.Bold)
        objLable.Text = strAddress
        sngLeft = (300 - objLable.Width) / 2
        If sngLeft < 0 Then sngLeft = 0
        e.Graphics.DrawString(strAddress, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1
        sngLeft = 0.0F

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        objLable.Font = New Font("細明體", 10, FontStyle.Bold)
        objLable.Text = "NO." & Sel_SerNo
        sngLeft = (300 - objLable.Width) / 2
        If sngLeft < 0 Then sngLeft = 0
        e.Graphics.DrawString(objLable.Text, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1
        sngLeft = 0.0F

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        objLable.Font = New Font("細明體", 10, FontStyle.Bold)
        objLable.Text = "列印時間: " & Format(Now, "yyyy/MM/dd HH:mm:ss")
        sngLeft = (300 - objLable.Width) / 2
        e.Graphics.DrawString("列印時間: " & Format(Now, "yyyy/MM/dd HH:mm:ss"), objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1
        sngLeft = 0.0F

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        e.Graphics.DrawString("--------------------------------------------------", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        e.Graphics.DrawString("品項　　　　    單價   數量  　金額", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1
        sngLeft = 0.0F

        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        e.Graphics.DrawString("--------------------------------------------------", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        For I = 0 To tempDS.Tables(0).Rows.Count - 1
            ' J is the 1-based item number. It is reassigned at the top of each pass, so its reuse
            ' in the flavor loop below does not disturb the numbering.
            J = I + 1
            sngLeft = 0.0F

            sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
            objfont = New Font("細明體", 10, FontStyle.Bold)
            e.Graphics.DrawString("" & J & "." & tempDS.Tables(0).Rows(I).Item("prd_name").ToString & "  ", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1
            sngLeft = 125.0F
            objfont = New Font("細明體", 10, FontStyle.Regular)
            e.Graphics.DrawString("" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(I).Item("price").ToString))) & "  ", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1

            sngLeft = 170.0F
            objfont = New Font("細明體", 10, FontStyle.Regular)
            e.Graphics.DrawString("" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(I).Item("amount").ToString))) & "  ", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1

            sngLeft = 230.0F
            objfont = New Font("細明體", 10, FontStyle.Regular)
            ' Line amount is price times quantity; for example 60 and 2 print 120.
            e.Graphics.DrawString("" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(I).Item("price").ToString))) * Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(I).Item("amount").ToString))) & "  ", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1

            If Sel_Shift <> "" Then
                strSQL = "Select * From tran_det " & _
                         "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0 " & _
                         "and m_item= '" + SqlText(tempDS.Tables(0).Rows(I).Item("m_item").ToString) + "'  and flavor_item > 0  "

            Else
                strSQL = "Select * From tran_det_tmp " & _
                         "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0 " & _
                         "and m_item= '" + SqlText(tempDS.Tables(0).Rows(I).Item("m_item").ToString) + "'  and flavor_item > 0  "

            End If
            MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS2, strSQL)
            ' Flavor descriptions are joined the same way as in btn_PrtLable_Click and drawn on
            ' their own 8-point line under the item. Items without flavors skip this line.
            If tempDS2.Tables(0).Rows.Count = 0 Then
                tempDS2.Clear()
            Else

                objLable.Text = ""
                K = 0
                For J = 0 To tempDS2.Tables(0).Rows.Count - 1
                    strSQL = "Select * From flavor_id_def Where flavor_id='" & SqlText(tempDS2.Tables(0).Rows(J).Item("flavor_id").ToString) & "'  "
                    MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS3, strSQL)
                    If objLable.Text = "" Then
                        objLable.Text = objLable.Text + " " + tempDS3.Tables(0).Rows(0).Item("descpt").ToString
                    Else
                        objLable.Text = objLable.Text + "/" + tempDS3.Tables(0).Rows(0).Item("descpt").ToString
                    End If
                Next J


                sngLeft = 0.0F
                sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))

                objfont = New Font("細明體", 8, FontStyle.Regular)
                e.Graphics.DrawString(objLable.Text, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
                intLines = intLines + 1
            End If

            ' Sums disc_mon and dif_mon over every valid row of this m_item, flavor rows included.
            If Sel_Shift <> "" Then
                strSQL = "Select sum(disc_mon) as disc_mon ,sum(dif_mon) as dif_mon From tran_det " & _
                         "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0 " & _
                         "and m_item= '" + SqlText(tempDS.Tables(0).Rows(I).Item("m_item").ToString) + "'   "
            Else
                strSQL = "Select sum(disc_mon) as disc_mon ,sum(dif_mon) as dif_mon From tran_det_tmp " & _
                         "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' and INVALID = 0 " & _
                         "and m_item= '" + SqlText(tempDS.Tables(0).Rows(I).Item("m_item").ToString) + "'   "
            End If
            MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS2, strSQL)
            ' If both sums are zero, no extra lines are drawn. If only the discount is zero,
            ' control jumps to the price-difference part. Otherwise a discount line with a minus
            ' sign is drawn at 225, just left of the 230 amount column, followed by the difference
            ' line when that is non-zero.
            If Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("disc_mon").ToString))) = 0 And Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("dif_mon").ToString))) = 0 Then
                Continue For
            Else
                If Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("disc_mon").ToString))) = 0 Then
                    GoTo lsn_dif_mon
                Else
                    sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
                    objfont = New Font("細明體", 10, FontStyle.Bold)
                    ' DISC_Lable_mon and DO_Lable_mon keep running totals of these amounts across
                    ' all items.
                    DISC_Lable_mon = DISC_Lable_mon + Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("disc_mon").ToString)))
                    sngLeft = 125.0F
                    e.Graphics.DrawString("折扣", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
                    intLines = intLines + 1
                    sngLeft = 225.0F
                    objfont = New Font("細明體", 10, FontStyle.Bold)
                    e.Graphics.DrawString("-" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("disc_mon").ToString))) & "  ", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
                    intLines = intLines + 1
                End If


lsn_dif_mon:
                If Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("dif_mon").ToString))) = 0 Then
                    Continue For
                Else
                    sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
                    objfont = New Font("細明體", 10, FontStyle.Bold)

                    DO_Lable_mon = DO_Lable_mon + Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("dif_mon").ToString)))

                    sngLeft = 125.0F

                    e.Graphics.DrawString("補差價", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
                    intLines = intLines + 1

                    sngLeft = 230.0F

                    e.Graphics.DrawString("" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS2.Tables(0).Rows(0).Item("dif_mon").ToString))) & "", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
                    intLines = intLines + 1
                End If

            End If

        Next I


        sngLeft = 0.0F
        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        e.Graphics.DrawString("--------------------------------------------------", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1


        ' Bill totals come from TRAN_MAS or TRAN_MAS_TMP using the same shift rule. Without a
        ' finished, valid row the page ends after the item lines.
        If Sel_Shift <> "" Then
            strSQL = "Select * From TRAN_MAS " & _
                     "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' And FINISHED = 1 And INVALID = 0 "
        Else
            strSQL = "Select * From TRAN_MAS_TMP " & _
                     "Where SER_NO = '" & SqlText(Trim(Sel_SerNo)) & "' And FINISHED = 1 And INVALID = 0 "
        End If


        MAIN_Form.fOraCon.SELECT_SQL_Execute(tempDS, strSQL)
        If tempDS.Tables(0).Rows.Count = 0 Then
            tempDS.Clear()
            Exit Sub
        End If

        sngLeft = 0.0F
        ' CBool treats any non-zero MON1 as true, so the food-charge line appears only for a
        ' non-zero amount. The service fee line likewise needs a positive fee.
        If CBool(tempDS.Tables(0).Rows(0).Item("MON1")) Then

            sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
            objfont = New Font("細明體", 10, FontStyle.Bold)
            e.Graphics.DrawString("　餐費:", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1

            sngLeft = 230.0F
            e.Graphics.DrawString("" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(0).Item("MON1").ToString))) & "", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1
        End If

        sngLeft = 0.0F
        If tempDS.Tables(0).Rows(0).Item("SERVICE_FEE") > 0 Then
            sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
            objfont = New Font("細明體", 10, FontStyle.Bold)
            e.Graphics.DrawString("　服務費:", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1

            sngLeft = 230.0F
            e.Graphics.DrawString("" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(0).Item("SERVICE_FEE").ToString))) & "", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1
        End If

        sngLeft = 0.0F
        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        ' The total line is always printed.
        e.Graphics.DrawString("合計:", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        sngLeft = 230.0F
        e.Graphics.DrawString("" & Val([GLOBAL].formatClearDOT([GLOBAL].format0(tempDS.Tables(0).Rows(0).Item("TOTAL_MON").ToString))) & "", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        sngLeft = 0.0F
        ' The VIP and bill discounts are combined into one discount line, shown only when their
        ' sum is positive.
        D_Service_Mon = tempDS.Tables(0).Rows(0).Item("VIP_DISC_MON") + tempDS.Tables(0).Rows(0).Item("BILL_DISC_MON")
        If D_Service_Mon > 0 Then
            sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
            objfont = New Font("細明體", 10, FontStyle.Bold)
            e.Graphics.DrawString(" 折扣:", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1
            sngLeft = 230.0F
            e.Graphics.DrawString("" & D_Service_Mon & "", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1
        End If

        sngLeft = 0.0F

        ' Amount due is TOTAL_MON minus both discounts, printed as 0 when negative; for example
        ' 500 - 50 - 30 = 420. Unlike lbl_AR on screen, TICKET_MON is not subtracted here, so the
        ' two can differ.
        If tempDS.Tables(0).Rows(0).Item("TOTAL_MON") - (tempDS.Tables(0).Rows(0).Item("VIP_DISC_MON") + tempDS.Tables(0).Rows(0).Item("BILL_DISC_MON")) >= 0 Then
            sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
            objfont = New Font("細明體", 10, FontStyle.Bold)
            e.Graphics.DrawString("應收:", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1

            sngLeft = 230.0F
            e.Graphics.DrawString("" & Val(tempDS.Tables(0).Rows(0).Item("TOTAL_MON") - (tempDS.Tables(0).Rows(0).Item("VIP_DISC_MON") + tempDS.Tables(0).Rows(0).Item("BILL_DISC_MON"))) & "", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1
        Else
            sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
            objfont = New Font("細明體", 10, FontStyle.Bold)
            e.Graphics.DrawString("應收:", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1

            sngLeft = 230.0F
            e.Graphics.DrawString("0", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
            intLines = intLines + 1
        End If
        sngLeft = 0.0F
        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics))
        objfont = New Font("細明體", 10, FontStyle.Bold)
        e.Graphics.DrawString("              謝謝惠顧     ", objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

    End Sub
    ''' <summary>
    ''' Lays out one small label from the fields set by btn_PrtLable_Click: the serial, product
    ''' name, per-unit price, the flavor text from objLable.Text and a phone line. It runs no
    ''' queries, so it prints whatever those fields held at the Print call.
    ''' </summary>
    Private Sub PrintDoc_Lable_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDoc_Lable.PrintPage
        Dim tempDS As New DataSet
        Dim tempDS2 As New DataSet
        Dim tempDS3 As New DataSet

        Dim objfont As Font
        Dim sngLineWidth As Single = 0.0F
        Dim intLines As Integer = 0
        Dim sngLeft As Single = e.MarginBounds.Left
        Dim sngTop As Single = e.MarginBounds.Top
        Dim sngLineHeight As Single


        Dim strTemp As String = Nothing

        sngLeft = 20.0F
        sngTop = 0.0F

        objfont = New Font("細明體", 10)
        '大標題
        objfont = New Font("細明體", 8, FontStyle.Bold)

        intLines = 0
        e.Graphics.DrawString("單號: " & Sel_SerNo, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        ' Font size follows the name length in characters: more than 10 uses 8 point, 7 to 10 uses
        ' 10 point, and 6 or fewer uses 12 point. For example, an 8-character name prints at 10
        ' point.
        If Len(PrdName) > 6 Then
            If Len(PrdName) > 10 Then
                sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics)) + 3
                objfont = New Font("細明體", 8, FontStyle.Bold)
                e.Graphics.DrawString(PrdName, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)

                intLines = intLines + 1
            Else
                sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics)) + 3
                objfont = New Font("細明體", 10, FontStyle.Bold)
                e.Graphics.DrawString(PrdName, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)

                intLines = intLines + 1
            End If
        Else
            sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics)) + 2
            objfont = New Font("細明體", 12, FontStyle.Bold)
            e.Graphics.DrawString(PrdName, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)

            intLines = intLines + 1
        End If

        ' Each line moves down by the font height plus a fixed 2 or 3 units of spacing, since
        ' sngLineHeight stays 0.
        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics)) + 2
        objfont = New Font("細明體", 10, FontStyle.Bold)
        e.Graphics.DrawString("$" & PrdMon, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        ' The flavor text starts at 10 instead of 20 and uses 8 point.
        sngLeft = 10.0F
        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics)) + 2
        objfont = New Font("細明體", 8, FontStyle.Bold)
        e.Graphics.DrawString(objLable.Text, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

        ' The phone line uses strTEL, the same value printed in the bill header.
        sngLeft = 15.0F
        sngTop = (sngTop + sngLineHeight + objfont.GetHeight(e.Graphics)) + 6
        objfont = New Font("細明體", 8, FontStyle.Bold)
        e.Graphics.DrawString("外送專線:" & strTEL, objfont, Brushes.Black, sngLeft, sngTop, New StringFormat)
        intLines = intLines + 1

    End Sub
#End Region
End Class
