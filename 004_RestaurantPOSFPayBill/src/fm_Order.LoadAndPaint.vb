' Builds the order screen's grids and header labels when the form loads, then custom-paints the
' product grids. The load handler runs a fixed sequence for each grid: set up the grid, build its
' backing table, style it, and fill it. It fills the class grids before the name grids, because
' the name grids take their filter from the class grid's current row. The `_Shadow` tables are
' filled alongside the two main grids, and the paint handlers read them cell by cell to decide
' where an image is overlaid. Each paint handler paints the background first, then a selection
' frame and image, then the rest of the cell.
Partial Public Class fm_Order
    Inherits System.Windows.Forms.Form

    Private Sub fm_Order_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        Dim sSQL As String
        Dim ds As New DataSet

        ' Integer division gives one column per 100 pixels of form width, so a 1024-wide form
        ' gives 10 columns.
        temp_count = Me.Width \ 100
        ' Column width is Panel6's width minus 60 and minus 3 pixels for each of temp_count - 2
        ' dividers, split evenly; e.g. 1000 - 60 - 24 = 916, and 916 \ 10 = 91.
        temp_AutoW = Panel6.Width - 60 - ((temp_count - 2) * 3)
        temp_AutoW = temp_AutoW \ temp_count
        '------------------------------------------------------------
        'Add PRD_class_DataGridView
        SetDataGrid01()
        'Add Line1 items
        CreatTable_Q_Line1()     '餐點類別
        ' The shadow table is built right after the visible one, because the paint handler indexes
        ' it with the same row and column numbers as the grid.
        CreatTable_Q_Line1_Shadow()
        'init DataGridView 1
        dgv_PrdClass.RowHeadersVisible = False
        dgv_PrdClass.ColumnHeadersVisible = False
        dgv_PrdClass.ScrollBars = ScrollBars.None
        dgv_PrdClass.RowTemplate.Height = 80
        For i = 0 To (temp_count - 1)
            ' Columns 0 to temp_count - 1 are indexed directly, so SetDataGrid01 must have created
            ' at least temp_count columns or this throws.
            dgv_PrdClass.Columns(i).DividerWidth = 3
        Next
        '------------------------------------------------------------
        'Add PrdName_DataGridView(餐點名稱Grid)
        SetDataGrid02()

        'Add Line2 items
        CreatTable_Q_Line2()
        CreatTable_Q_Line2_Shadow()
        'init DataGridView 2
        dgv_PrdName.RowHeadersVisible = False
        dgv_PrdName.ColumnHeadersVisible = False
        dgv_PrdName.ScrollBars = ScrollBars.None
        dgv_PrdName.RowTemplate.Height = 80
        For i = 0 To (temp_count - 1)
            dgv_PrdName.Columns(i).DividerWidth = 3
        Next
        '===================================================================================
        Show_PRD_Class()            '取得點菜資料  --餐點類別

        Show_PRD_Class_Shadow()

        ' CurrentRow must already exist here, so Show_PRD_Class has to have filled at least one
        ' row. The first cell's text goes through Get_Dsc, and the result drives the product name
        ' list.
        Show_PRD_Name(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(0).Value)) '--餐點名稱

        ' The shadow name table gets the same class value so its cells stay aligned with
        ' dgv_PrdName.
        Show_PRD_Name_Shadow(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(0).Value)) '--餐點名稱

        gpb_PrdName.Text = "<" & dgv_PrdClass.CurrentRow.Cells(0).Value & ">  餐點  清單"

        ' The same Get_Dsc lookup is kept in GPrdClass so the current class is available after
        ' loading.
        GPrdClass = Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(0).Value)
        '餐點類別指令
        '--------------------------------------------------------------

        '------------------------------------------
        'Add combobox_datagridview
        SetDataGrid03()

        CreatTable_Q_Line3()

        dgv_ComboData.RowHeadersVisible = False
        dgv_ComboData.ColumnHeadersVisible = False
        dgv_ComboData.ScrollBars = ScrollBars.None
        dgv_ComboData.RowTemplate.Height = 80
        ' The combo grid gets the same divider width as the other grids, assuming it also has
        ' temp_count columns.
        For i = 0 To (temp_count - 1)
            dgv_ComboData.Columns(i).DividerWidth = 3
        Next
        Show_Message()
        '------------------------------------------
        'Add OC_DataGridView
        SetDataGrid04()

        'Add Line4 items
        CreatTable_Q_Line4()
        'init DataGridView 4
        dgv_PrdClass_OC.RowHeadersVisible = False
        dgv_PrdClass_OC.ColumnHeadersVisible = False
        dgv_PrdClass_OC.ScrollBars = ScrollBars.None
        dgv_PrdClass_OC.RowTemplate.Height = 80
        For i = 0 To (temp_count - 1)
            dgv_PrdClass_OC.Columns(i).DividerWidth = 3
        Next


        'Add PrdName_DataGridView(餐點名稱)
        SetDataGrid05()
        'Add Line5 items
        CreatTable_Q_Line5()
        'init DataGridView 5
        dgv_PrdName_OC.RowHeadersVisible = False
        dgv_PrdName_OC.ColumnHeadersVisible = False
        dgv_PrdName_OC.ScrollBars = ScrollBars.None
        dgv_PrdName_OC.RowTemplate.Height = 80
        For i = 0 To (temp_count - 1)
            dgv_PrdName_OC.Columns(i).DividerWidth = 3
        Next

        Show_PRD_Class_OC()        '點菜資料 --餐點類別

        ' The second grid pair repeats the class-then-name order, reading dgv_PrdClass_OC's
        ' current row after Show_PRD_Class_OC has filled it.
        Show_PRD_Name_OC(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass_OC.CurrentRow.Cells(0).Value))

        gpb_PrdName_OC.Text = "<" & dgv_PrdClass_OC.CurrentRow.Cells(0).Value & ">  餐點  清單"

        '------------------------------------------
        ' Initialize the form objects on time basis.

        sSQL = "select to_char(sysdate,'yyyy/MM/dd') sd from DUAL "
        ' The date comes from the Oracle server's sysdate through DUAL, not from the local clock,
        ' so every register shows the database date.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, sSQL)

        ' Only row 0 of the first result table is read, and the query returns a single row.
        lbl_Login_Time.Text = ds.Tables(0).Rows(0).Item("sd").ToString.Trim
        '抓取發票號碼
        lbl_RCPT_Number.Text = GET_RCPT_NUMBER()
        ' An empty receipt number sets Label2 to 0, which skips the remaining-count block below.
        ' Otherwise Label2 keeps whatever value it held before.
        If lbl_RCPT_Number.Text = "" Then Label2.Text = 0


        If Val(Label2.Text) <> 0 Then
            ' Mid is 1-based, so characters 8 to 10 are taken. For example "AB12345678" yields
            ' "678", which gives 678.
            iRCPT_Number = Int(Mid(lbl_RCPT_Number.Text, 8, 3))

            ' Receipts run in blocks of 250, and Label2 becomes the distance to the next block
            ' boundary. So 678 falls in 500–749 and gives 750 - 678 = 72, while exactly 250 gives
            ' 500 - 250 = 250.
            If iRCPT_Number >= 0 And iRCPT_Number < 250 Then
                Label2.Text = 250 - iRCPT_Number
            End If

            If iRCPT_Number >= 250 And iRCPT_Number < 500 Then
                Label2.Text = 500 - iRCPT_Number
            End If

            If iRCPT_Number >= 500 And iRCPT_Number < 750 Then
                Label2.Text = 750 - iRCPT_Number
            End If

            If iRCPT_Number >= 750 And iRCPT_Number < 1000 Then
                Label2.Text = 1000 - iRCPT_Number
            End If
        End If

        '當發票到最後一本時,由紅色警示
        If Int(Label2.Text) < 10 Then
            Label2.ForeColor = Color.Red
        Else
            Label2.ForeColor = lbl_RCPT_Number.ForeColor
        End If


        ' The counter setting is read from the ini file and falls back to an empty string when the
        ' key is missing. The label itself shows MachineNO.
        sCOUNTER_NO = objIniFile.GetString("機器設定", "收銀機號", "")
        lbl_CounterNo.Text = MachineNO   '抓收銀機號
        lbl_Stn_No.Text = BRANCH_ID      '抓店號
        lbl_Shift.Text = nowshift        '班別

    End Sub

    '-- Definition的寫法開始
    Private Sub dgv_PrdClass_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdClass.CellPainting
        ' Only the background and selection background are painted in this first pass, so the
        ' frame and image drawn next sit above the background but below the text.
        Dim paintPart As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintPart)
        'imglist 的參數
        Dim myX As Integer
        Dim myY As Integer

        Dim headerBackColor As Color = DirectCast(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor
        ' A selected cell is refilled with its style back color. A 12-pixel blue pen then draws
        ' the bottom and right edges, and a thin blue rectangle inset 1 pixel and shrunk 5
        ' outlines the cell.
        If DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
            Dim rect As Rectangle = e.CellBounds
            Dim myRectangle2 As New Rectangle(rect.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5) '畫邊框
            Dim back As New SolidBrush(e.CellStyle.BackColor)
            Dim fore As New SolidBrush(System.Drawing.Color.Blue)
            Dim pen1 As New Pen(fore, 12)
            Try
                e.Graphics.FillRectangle(back, e.CellBounds)
                'Draw the borderline for the selected cell
                e.Graphics.DrawLine(pen1, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(pen1, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(System.Drawing.Pens.Blue, myRectangle2)
            Finally
                pen1.Dispose()
                fore.Dispose()
                back.Dispose()
            End Try
        End If

        'Assign Location of imagelist1 and picturebox1
        myX = CInt(e.CellBounds.X + e.CellBounds.Width / 2 - 42)
        myY = e.CellBounds.Y + 2 - 2
        Dim myString As String = ""

        ' The image is drawn only where the matching shadow cell holds "1". A DBNull, "0" or any
        ' other value leaves the cell without it.
        If Not IsDBNull(Q_Line1_Shadow.Rows(e.RowIndex)(e.ColumnIndex)) Then
            If Q_Line1_Shadow.Rows(e.RowIndex)(e.ColumnIndex) = "0" Then
            Else
                If Q_Line1_Shadow.Rows(e.RowIndex)(e.ColumnIndex) = "1" Then
                    e.Graphics.DrawImage(cellBackImage1, myX, myY)
                End If
            End If
        End If

        ' The remaining parts, such as content and border, are painted last, so the text stays on
        ' top of the frame and image.
        Dim paintPartsToPaint As DataGridViewPaintParts = e.PaintParts And Not (paintPart)
        e.Paint(e.ClipBounds, paintPartsToPaint)
        ' Marking the event handled stops the grid's default painting from drawing over the custom
        ' layers.
        e.Handled = True
    End Sub

    '===============================================================================

    Private Sub dgv_PrdClass_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdClass.CellFormatting
        ' SelectionBackColor copies the incoming back color before BackColor is replaced below. A
        ' selected cell therefore keeps the grid's original background instead of the yellow.
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.FromArgb(255, 255, 128)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    ''' <summary>
    ''' The name grid uses the same formatting order as the class grid, with a pale green
    ''' background.
    ''' </summary>
    Private Sub dgv_PrdName_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdName.CellFormatting
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.PaleGreen
        e.CellStyle.ForeColor = Color.DarkGreen

    End Sub

    ''' <summary>
    ''' Both OC grids share the same tan background, which keeps them visually apart from the first
    ''' pair.
    ''' </summary>
    Private Sub dgv_PrdClass_OC_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdClass_OC.CellFormatting
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.FromArgb(209, 186, 106)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    Private Sub dgv_PrdName_OC_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdName_OC.CellFormatting
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        e.CellStyle.SelectionForeColor = Color.Blue

        e.CellStyle.BackColor = Color.FromArgb(209, 186, 106)
        e.CellStyle.ForeColor = Color.DarkGreen
    End Sub

    Private Sub dgv_PrdName_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdName.CellPainting
        Dim paintPart As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintPart)
        'imglist 的參數
        Dim myX As Integer
        Dim myY As Integer

        Dim headerBackColor As Color = DirectCast(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        If DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
            Dim rect As Rectangle = e.CellBounds
            Dim myRectangle2 As New Rectangle(rect.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5) '畫邊框
            Dim back As New SolidBrush(e.CellStyle.BackColor)
            Dim fore As New SolidBrush(System.Drawing.Color.Blue)
            Dim pen1 As New Pen(fore, 12)
            Try
                e.Graphics.FillRectangle(back, e.CellBounds)
                'Draw the borderline for the selected cell
                e.Graphics.DrawLine(pen1, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(pen1, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(System.Drawing.Pens.Blue, myRectangle2)
            Finally
                pen1.Dispose()
                fore.Dispose()
                back.Dispose()
            End Try
        End If

        'Assign Location of imagelist1 and picturebox1
        myX = CInt(e.CellBounds.X + e.CellBounds.Width / 2 - 42)
        myY = e.CellBounds.Y + 2 - 2
        Dim myString As String = ""

        ' This handler reads Q_Line2_Shadow instead of Q_Line1_Shadow, so the image follows the
        ' name grid's own shadow values.
        If Not IsDBNull(Q_Line2_Shadow.Rows(e.RowIndex)(e.ColumnIndex)) Then
            If Q_Line2_Shadow.Rows(e.RowIndex)(e.ColumnIndex) = "0" Then
            Else
                If Q_Line2_Shadow.Rows(e.RowIndex)(e.ColumnIndex) = "1" Then
                    e.Graphics.DrawImage(cellBackImage1, myX, myY)
                End If
            End If
        End If

        Dim paintPartsToPaint As DataGridViewPaintParts = e.PaintParts And Not (paintPart)
        e.Paint(e.ClipBounds, paintPartsToPaint)
        e.Handled = True
        '---------------------------------------------------------------
    End Sub

    Private Sub dgv_PrdClass_OC_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_PrdClass_OC.CellPainting
        Dim paintPart As DataGridViewPaintParts = e.PaintParts And (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
        e.Paint(e.ClipBounds, paintPart)
        'imglist 的參數
        Dim myX As Integer
        Dim myY As Integer

        Dim headerBackColor As Color = DirectCast(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

        ' Here all custom drawing, the final paint pass and the Handled flag sit inside the
        ' selected branch. An unselected cell gets only the early background pass, and the grid
        ' then paints it normally.
        If DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
            'Assign Location of imagelist1 and picturebox1
            myX = CInt(e.CellBounds.X + e.CellBounds.Width / 2 - 9)
            myY = e.CellBounds.Y + 2

            Dim myRectangle2 As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5) '畫邊框
            Dim back As New SolidBrush(e.CellStyle.BackColor)
            Dim fore As New SolidBrush(System.Drawing.Color.Blue)
            Dim pen1 As New Pen(fore, 12)
            Try
                e.Graphics.FillRectangle(back, e.CellBounds)
                'Draw the borderline for the selected cell
                e.Graphics.DrawLine(pen1, e.CellBounds.Left, e.CellBounds.Bottom - 1, e.CellBounds.Right - 1, e.CellBounds.Bottom - 1)
                e.Graphics.DrawLine(pen1, e.CellBounds.Right - 1, e.CellBounds.Top, e.CellBounds.Right - 1, e.CellBounds.Bottom)
                e.Graphics.DrawRectangle(System.Drawing.Pens.Blue, myRectangle2)
            Finally
                pen1.Dispose()
                fore.Dispose()
                back.Dispose()
            End Try

            ' For a selected cell, everything except background and selection background is
            ' painted over the frame, and default painting is suppressed.
            Dim paintPartsToPaint As DataGridViewPaintParts = e.PaintParts And Not (paintPart)
            e.Paint(e.ClipBounds, paintPartsToPaint)
            e.Handled = True
        End If
    End Sub

End Class
