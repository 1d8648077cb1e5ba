''' <summary>
''' Shows a fixed menu of seventeen report names in a four-column grid with no headers, and opens
''' the matching report form when a name is clicked. On Load, the per-line count and width are set
''' first. SetDataGrid01 then builds the grid columns, and CreatTable_Q_Line1 builds a string
''' DataTable whose column names equal those columns' DataPropertyName, so the grid shows the
''' table's cells. Show_RptDef fills the table with the names. The click handler reads the clicked
''' cell's text, runs a permission check, and picks the target form by that same text, so the names
''' written in Show_RptDef and the Case labels must stay identical. Each target form is shown as a
''' docked, maximized child of Main_Form.
''' </summary>
Public Class fm_36_001_RptReport

#Region "FORM LOCAL VAR"
    ''' <summary>
    ''' Backing table for the grid. Its name is replaced with RPT_DEF once CreatTable_Q_Line1 has
    ''' built its columns.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    ''' <summary>
    ''' Shared scratch references. row is replaced by NewRow for every grid line in Show_RptDef, and
    ''' column by a new DataColumn for each table column, so neither keeps meaning between calls.
    ''' </summary>
    Dim row As DataRow
    Dim column As DataColumn
    ''' <summary>
    ''' SetDataGrid01, CreatTable_Q_Line1, the divider loop in Load and Show_RptDef all read this
    ''' value, so it must be set before any of them runs, as Load does.
    ''' </summary>
    Dim temp_count As Integer = 0       '每行個數
    Dim temp_nowindex_RptDef As Integer = 0     '目前所在行號
    ''' <summary>
    ''' Set in Show_RptDef to 12 \ temp_count. With 4 cells per line it is 3, and that value fixes
    ''' the row loop bound there.
    ''' </summary>
    Dim temp_RptDef_quonum As Integer   '商數
    ''' <summary>
    ''' Pixel width given to every grid column by SetDataGrid01. Four columns of 220 make the grid
    ''' 880 wide.
    ''' </summary>
    Dim temp_AutoW As Integer  '寬度
#End Region

    ''' <summary>
    ''' Disposing after close frees the grid and its table. btn_End reaches this handler through
    ''' Me.Close.
    ''' </summary>
    Private Sub fm_36_001_RptReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Order matters here. The size fields come first, then the grid columns, then the table and
    ''' binding, then the dividers. The divider loop indexes Columns 0 to temp_count - 1, which only
    ''' exist after SetDataGrid01.
    ''' </summary>
    Private Sub fm_36_001_RptReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '設定資料表每行個數
        temp_count = 4
        '設定每格寬度
        temp_AutoW = 220

        SetDataGrid01()
        CreatTable_Q_Line1()
        dgv_RptDef.RowHeadersVisible = False    '隱藏列表頭欄位 
        dgv_RptDef.ColumnHeadersVisible = False '隱藏行表頭欄位
        dgv_RptDef.ScrollBars = ScrollBars.None  '隱藏滾軸
        ' The template height applies to the rows the grid creates when Show_RptDef adds table
        ' rows, which happens afterwards.
        dgv_RptDef.RowTemplate.Height = 65
        For temp_j = 0 To temp_count - 1 Step 1
            dgv_RptDef.Columns(temp_j).DividerWidth = 3
        Next

        Show_RptDef()

    End Sub

    ''' <summary>
    ''' Adds temp_count unsortable text columns whose DataPropertyName and header are the index
    ''' padded to two digits; for example, 3 becomes 03. The DataPropertyName is what ties each
    ''' column to the same-named table column from CreatTable_Q_Line1.
    ''' </summary>
    Private Sub SetDataGrid01()
        Dim tempColCal As DataGridViewTextBoxColumn
        With dgv_RptDef
            For temp_j = 0 To temp_count - 1 Step 1

                tempColCal = New DataGridViewTextBoxColumn()
                With tempColCal
                    .DataPropertyName = Format((temp_j), "00")
                    .HeaderText = Format((temp_j), "00")
                    .Width = temp_AutoW
                End With
                .Columns.Add(tempColCal)
                ' Sorting is turned off so the cell positions set by Show_RptDef cannot be
                ' reordered.
                dgv_RptDef.Columns(temp_j).SortMode = DataGridViewColumnSortMode.NotSortable
            Next
        End With
    End Sub

    Private Sub CreatTable_Q_Line1()
        ' The early return means a second call neither duplicates the columns nor rebinds the
        ' grid.
        If Q_Line1.Columns.Count > 0 Then Exit Sub
        For temp_I = 0 To temp_count - 1 Step 1
            column = New DataColumn()
            ' String type suits every cell, since each holds either a report name or an empty
            ' string.
            column.DataType = Type.GetType("System.String")
            column.ColumnName = Format((temp_I), "00")
            column.AutoIncrement = False
            ' The Integer index is turned into the caption text by implicit conversion.
            column.Caption = temp_I
            column.ReadOnly = False
            column.Unique = False

            Q_Line1.Columns.Add(column)
        Next
        Q_Line1.TableName = "RPT_DEF"
        ' Binding happens only after all columns exist, so the grid's bound columns find their
        ' matching table columns.
        dgv_RptDef.DataSource = Q_Line1
    End Sub

    ''' <summary>
    ''' Lays the report names out in reading order. The flat index temp_I * temp_count + temp_J
    ''' picks the name for each cell, so the order of the branches below fixes each name's grid
    ''' position.
    ''' </summary>
    Private Sub Show_RptDef()

        ' Clearing first lets the table be refilled without appending a second copy of the rows.
        Q_Line1.Clear()
        temp_RptDef_quonum = 12 \ temp_count
        Dim temp_remainder As Integer = 12 Mod temp_count
        ' With temp_RptDef_quonum = 3, the bound is (3 \ 6 + 1) * 6 = 6. For includes its upper
        ' bound, so seven lines (0 to 6) are added, while 17 names at 4 per line need only five.
        For temp_I = 0 To (temp_RptDef_quonum \ 6 + 1) * 6 Step 1
            row = Q_Line1.NewRow '每行
            For temp_J = 0 To temp_count - 1 Step 1
                ' Indexes past the last name get an empty string rather than DBNull. The click
                ' handler then skips these cells through its blank test, not its DBNull test. With
                ' 4 per line, that covers row 4 columns 1 to 3 and all of rows 5 and 6.
                If temp_I * temp_count + temp_J > 16 Then    '超出定義報表數時
                    row.Item(Format((temp_J), "00")) = ""

                ElseIf temp_I * temp_count + temp_J = 0 Then
                    ' Worked positions: index 0 is row 0 column 0, index 6 is row 1 column 2, and
                    ' index 16 is row 4 column 0.
                    row.Item(Format((temp_J), "00")) = "收銀機盈虧班報表"
                ElseIf temp_I * temp_count + temp_J = 1 Then
                    row.Item(Format((temp_J), "00")) = "餐點銷售統計班報表"
                ElseIf temp_I * temp_count + temp_J = 2 Then
                    row.Item(Format((temp_J), "00")) = "各銷售別統計班報表"
                ElseIf temp_I * temp_count + temp_J = 3 Then
                    row.Item(Format((temp_J), "00")) = "錢箱開啟明細表"
                ElseIf temp_I * temp_count + temp_J = 4 Then
                    row.Item(Format((temp_J), "00")) = "錢箱開啟統計表"
                ElseIf temp_I * temp_count + temp_J = 5 Then
                    row.Item(Format((temp_J), "00")) = "收銀員銷售統計表"
                ElseIf temp_I * temp_count + temp_J = 6 Then
                    row.Item(Format((temp_J), "00")) = "日銷售總表"
                ElseIf temp_I * temp_count + temp_J = 7 Then
                    row.Item(Format((temp_J), "00")) = "日銷售明細表"
                ElseIf temp_I * temp_count + temp_J = 8 Then
                    row.Item(Format((temp_J), "00")) = "日營業統計表"
                ElseIf temp_I * temp_count + temp_J = 9 Then
                    row.Item(Format((temp_J), "00")) = "時段銷售統計表"
                ElseIf temp_I * temp_count + temp_J = 10 Then
                    row.Item(Format((temp_J), "00")) = "交易狀態表"
                ElseIf temp_I * temp_count + temp_J = 11 Then
                    row.Item(Format((temp_J), "00")) = "營業銷售總表"
                ElseIf temp_I * temp_count + temp_J = 12 Then
                    row.Item(Format((temp_J), "00")) = "庫存報表"
                ElseIf temp_I * temp_count + temp_J = 13 Then
                    row.Item(Format((temp_J), "00")) = "發票明細表"
                ElseIf temp_I * temp_count + temp_J = 14 Then
                    row.Item(Format((temp_J), "00")) = "發票月報表"
                ElseIf temp_I * temp_count + temp_J = 15 Then
                    row.Item(Format((temp_J), "00")) = "發票銷售統計表"
                ElseIf temp_I * temp_count + temp_J = 16 Then
                    row.Item(Format((temp_J), "00")) = "媒體申報"
                End If
                If temp_I = (temp_RptDef_quonum \ 6 + 1) * 6 And temp_J = temp_count Then Exit For
            Next temp_J


            ' Each row is added only after all its cells are set, so the grid never shows a
            ' half-filled line.
            Q_Line1.Rows.Add(row)
        Next temp_I
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Opens the report form chosen by the clicked cell's text, but only if the permission check
    ''' allows it.
    ''' </summary>
    Private Sub dgv_RptDef_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_RptDef.CellClick
        Dim temp_str As String = ""
        ' Negative indexes come from header clicks, which hold no report name.
        If (e.ColumnIndex >= 0) AndAlso (e.RowIndex >= 0) Then
            ' The DBNull test comes before the String assignment below, because converting DBNull
            ' to String raises an error.
            If IsDBNull(dgv_RptDef.CurrentRow.Cells(e.ColumnIndex).Value) Then Exit Sub
            Dim temp_str_06001 As String = dgv_RptDef.CurrentRow.Cells(e.ColumnIndex).Value
            ' Blank padding cells and a text of 0 end the click without doing anything.
            If Trim(temp_str_06001) <> "" And Trim(temp_str_06001) <> "0" Then
                ' The lookup is keyed by the report's display text, so renaming a report in
                ' Show_RptDef changes what this call receives.
                temp_str = Get_Dsc("PCODE", "POS_PROG", "PNAME", dgv_RptDef.CurrentRow.Cells(e.ColumnIndex).Value)
                '檢查使用權限
                If temp_str <> "" Then
                    ' A False result shows the message and stops. An empty result from Get_Dsc
                    ' skips this check entirely, and the Select below still runs.
                    If Get_Form_Priv(temp_str) = False Then
                        fm_SuperKeyBoard.Fun_PopupMessage("無使用權限!")
                        Exit Sub
                    End If
                End If
                ' Text that matches no Case label falls through and nothing opens.
                Select Case temp_str_06001
                    ' All three shift reports share fm_36_001_01_ShiftInput. Qry_shiftRptNo (1, 2
                    ' or 3) is set before Show so that form can tell which report was picked.
                    Case "收銀機盈虧班報表"
                        '收銀機盈虧班交接表
                        fm_36_001_01_ShiftInput.Qry_shiftRptNo = 1
                        fm_36_001_01_ShiftInput.StartPosition = FormStartPosition.CenterScreen
                        ' TopLevel must be False before Parent is set, because a top-level form
                        ' cannot be placed inside another control.
                        fm_36_001_01_ShiftInput.TopLevel = False
                        fm_36_001_01_ShiftInput.Parent = Main_Form
                        fm_36_001_01_ShiftInput.WindowState = FormWindowState.Maximized
                        ' Maximized plus Dock Fill makes the child cover Main_Form's client area.
                        fm_36_001_01_ShiftInput.Dock = DockStyle.Fill
                        fm_36_001_01_ShiftInput.Show()
                        ' BringToFront raises the form above any other child forms already open
                        ' inside Main_Form.
                        fm_36_001_01_ShiftInput.BringToFront()
                    Case "餐點銷售統計班報表"
                        fm_36_001_01_ShiftInput.Qry_shiftRptNo = 2
                        fm_36_001_01_ShiftInput.StartPosition = FormStartPosition.CenterScreen
                        fm_36_001_01_ShiftInput.TopLevel = False
                        fm_36_001_01_ShiftInput.Parent = Main_Form
                        fm_36_001_01_ShiftInput.WindowState = FormWindowState.Maximized
                        fm_36_001_01_ShiftInput.Dock = DockStyle.Fill
                        fm_36_001_01_ShiftInput.Show()
                        fm_36_001_01_ShiftInput.BringToFront()
                    Case "各銷售別統計班報表"
                        fm_36_001_01_ShiftInput.Qry_shiftRptNo = 3
                        fm_36_001_01_ShiftInput.StartPosition = FormStartPosition.CenterScreen
                        fm_36_001_01_ShiftInput.TopLevel = False
                        fm_36_001_01_ShiftInput.Parent = Main_Form
                        fm_36_001_01_ShiftInput.WindowState = FormWindowState.Maximized
                        fm_36_001_01_ShiftInput.Dock = DockStyle.Fill
                        fm_36_001_01_ShiftInput.Show()
                        fm_36_001_01_ShiftInput.BringToFront()
                    ' Each remaining case repeats the same sequence of embedding, showing and
                    ' raising, each with its own report form.
                    Case "錢箱開啟明細表"
                        fm_36_005_BillTrayAct_DetRpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_005_BillTrayAct_DetRpt.TopLevel = False
                        fm_36_005_BillTrayAct_DetRpt.Parent = Main_Form
                        fm_36_005_BillTrayAct_DetRpt.WindowState = FormWindowState.Maximized
                        fm_36_005_BillTrayAct_DetRpt.Dock = DockStyle.Fill
                        fm_36_005_BillTrayAct_DetRpt.Show()
                        fm_36_005_BillTrayAct_DetRpt.BringToFront()
                    Case "錢箱開啟統計表"
                        fm_36_006_BillTrayAct_SunRpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_006_BillTrayAct_SunRpt.TopLevel = False
                        fm_36_006_BillTrayAct_SunRpt.Parent = Main_Form
                        fm_36_006_BillTrayAct_SunRpt.WindowState = FormWindowState.Maximized
                        fm_36_006_BillTrayAct_SunRpt.Dock = DockStyle.Fill
                        fm_36_006_BillTrayAct_SunRpt.Show()
                        fm_36_006_BillTrayAct_SunRpt.BringToFront()
                    Case "收銀員銷售統計表"
                        fm_36_007_SalesmanRpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_007_SalesmanRpt.TopLevel = False
                        fm_36_007_SalesmanRpt.Parent = Main_Form
                        fm_36_007_SalesmanRpt.WindowState = FormWindowState.Maximized
                        fm_36_007_SalesmanRpt.Dock = DockStyle.Fill
                        fm_36_007_SalesmanRpt.Show()
                        fm_36_007_SalesmanRpt.BringToFront()
                    Case "日銷售總表"
                        fm_36_008_SalesSum_DayRpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_008_SalesSum_DayRpt.TopLevel = False
                        fm_36_008_SalesSum_DayRpt.Parent = Main_Form
                        fm_36_008_SalesSum_DayRpt.WindowState = FormWindowState.Maximized
                        fm_36_008_SalesSum_DayRpt.Dock = DockStyle.Fill
                        fm_36_008_SalesSum_DayRpt.Show()
                        fm_36_008_SalesSum_DayRpt.BringToFront()
                    Case "日銷售明細表"
                        fm_36_009_SelesDet_DayRpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_009_SelesDet_DayRpt.TopLevel = False
                        fm_36_009_SelesDet_DayRpt.Parent = Main_Form
                        fm_36_009_SelesDet_DayRpt.WindowState = FormWindowState.Maximized
                        fm_36_009_SelesDet_DayRpt.Dock = DockStyle.Fill
                        fm_36_009_SelesDet_DayRpt.Show()
                        fm_36_009_SelesDet_DayRpt.BringToFront()
                    Case "日營業統計表"
                        fm_36_010_Business_DayRpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_010_Business_DayRpt.TopLevel = False
                        fm_36_010_Business_DayRpt.Parent = Main_Form
                        fm_36_010_Business_DayRpt.WindowState = FormWindowState.Maximized
                        fm_36_010_Business_DayRpt.Dock = DockStyle.Fill
                        fm_36_010_Business_DayRpt.Show()
                        fm_36_010_Business_DayRpt.BringToFront()
                    Case "時段銷售統計表"
                        fm_36_011_HourSale_Rpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_011_HourSale_Rpt.TopLevel = False
                        fm_36_011_HourSale_Rpt.Parent = Main_Form
                        fm_36_011_HourSale_Rpt.WindowState = FormWindowState.Maximized
                        fm_36_011_HourSale_Rpt.Dock = DockStyle.Fill
                        fm_36_011_HourSale_Rpt.Show()
                        fm_36_011_HourSale_Rpt.BringToFront()
                    Case "交易狀態表"
                        fm_36_012_BillStatus_RPT.StartPosition = FormStartPosition.CenterScreen
                        fm_36_012_BillStatus_RPT.TopLevel = False
                        fm_36_012_BillStatus_RPT.Parent = Main_Form
                        fm_36_012_BillStatus_RPT.WindowState = FormWindowState.Maximized
                        fm_36_012_BillStatus_RPT.Dock = DockStyle.Fill
                        fm_36_012_BillStatus_RPT.Show()
                        fm_36_012_BillStatus_RPT.BringToFront()
                    Case "營業銷售總表"
                        fm_36_013_ManageSale_SumRpt.StartPosition = FormStartPosition.CenterScreen
                        fm_36_013_ManageSale_SumRpt.TopLevel = False
                        fm_36_013_ManageSale_SumRpt.Parent = Main_Form
                        fm_36_013_ManageSale_SumRpt.WindowState = FormWindowState.Maximized
                        fm_36_013_ManageSale_SumRpt.Dock = DockStyle.Fill
                        fm_36_013_ManageSale_SumRpt.Show()
                        fm_36_013_ManageSale_SumRpt.BringToFront()
                    Case "發票明細表"
                        ' The three invoice reports share FM_36_015_001_INPUINT_NUM, and the
                        ' global NUMGLOBAL (1, 2 or 3) set before Show tells it which one to run.
                        NUMGLOBAL = 1
                        FM_36_015_001_INPUINT_NUM.StartPosition = FormStartPosition.CenterScreen
                        FM_36_015_001_INPUINT_NUM.TopLevel = False
                        FM_36_015_001_INPUINT_NUM.Parent = Main_Form
                        FM_36_015_001_INPUINT_NUM.WindowState = FormWindowState.Maximized
                        FM_36_015_001_INPUINT_NUM.Dock = DockStyle.Fill
                        FM_36_015_001_INPUINT_NUM.Show()
                        FM_36_015_001_INPUINT_NUM.BringToFront()
                    Case "發票月報表"
                        NUMGLOBAL = 2
                        FM_36_015_001_INPUINT_NUM.StartPosition = FormStartPosition.CenterScreen
                        FM_36_015_001_INPUINT_NUM.TopLevel = False
                        FM_36_015_001_INPUINT_NUM.Parent = Main_Form
                        FM_36_015_001_INPUINT_NUM.WindowState = FormWindowState.Maximized
                        FM_36_015_001_INPUINT_NUM.Dock = DockStyle.Fill
                        FM_36_015_001_INPUINT_NUM.Show()
                        FM_36_015_001_INPUINT_NUM.BringToFront()
                    Case "發票銷售統計表"
                        NUMGLOBAL = 3
                        FM_36_015_001_INPUINT_NUM.StartPosition = FormStartPosition.CenterScreen
                        FM_36_015_001_INPUINT_NUM.TopLevel = False
                        FM_36_015_001_INPUINT_NUM.Parent = Main_Form
                        FM_36_015_001_INPUINT_NUM.WindowState = FormWindowState.Maximized
                        FM_36_015_001_INPUINT_NUM.Dock = DockStyle.Fill
                        FM_36_015_001_INPUINT_NUM.Show()
                        FM_36_015_001_INPUINT_NUM.BringToFront()
                    ' The media report uses its own form and sets no selector value.
                    Case "媒體申報"
                        FM_36_016_001_INPUINT_NUM.StartPosition = FormStartPosition.CenterScreen
                        FM_36_016_001_INPUINT_NUM.TopLevel = False
                        FM_36_016_001_INPUINT_NUM.Parent = Main_Form
                        FM_36_016_001_INPUINT_NUM.WindowState = FormWindowState.Maximized
                        FM_36_016_001_INPUINT_NUM.Dock = DockStyle.Fill
                        FM_36_016_001_INPUINT_NUM.Show()
                        FM_36_016_001_INPUINT_NUM.BringToFront()
                    ' This case sits after the invoice cases even though its name comes earlier in
                    ' the grid. The Case labels are distinct, so their order here does not change
                    ' which form opens.
                    Case "庫存報表"
                        fm_36_014_Store_RPT.StartPosition = FormStartPosition.CenterScreen
                        fm_36_014_Store_RPT.TopLevel = False
                        fm_36_014_Store_RPT.Parent = Main_Form
                        fm_36_014_Store_RPT.WindowState = FormWindowState.Maximized
                        fm_36_014_Store_RPT.Dock = DockStyle.Fill
                        fm_36_014_Store_RPT.Show()
                        fm_36_014_Store_RPT.BringToFront()
                End Select
            End If

        End If
    End Sub


End Class
