' Drives the on-screen keypad form of the point-of-sale screen and draws its two button grids. On
' load it builds and styles the dgv_MainBtn and dgv_MainFunction grids, fills them, and then loads
' shared settings: the receipt number and serial, the printer port, the counter number, the store
' header text and a function-list count. Clicks on dgv_MainBtn cells are turned into edits of
' txt_Info, page moves, or modal forms, depending on the string stored in the clicked cell. Each
' grid has a CellFormatting handler that sets its colours and a CellPainting handler that draws a
' custom frame around selected cells. The grid setup steps must run before the rows are filled,
' and the settings they load sit in members that other code reads.
Imports System.Data.OleDb
Imports System.Drawing.Color
Imports System.Drawing.Font
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    '******************************************************************************************************************************
    Private Sub fm_SuperKeyBoard_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Releases the form and its controls as soon as it closes, so a later showing needs a new
        ' instance.
        Me.Dispose()
        '***************************************************************************************************************************

    End Sub
    Private Sub fm_SuperKeyBoard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim data_ds As New System.Data.DataSet
        Dim data_ds__SELECT As String
        Dim temp01 As Integer

        ' dgv_MainBtn has three columns, and the divider loop below indexes columns 0 to 2, so the
        ' grid built by SetDataGrid01 and CreatTable_Q_Line1 must have at least that many.
        temp_count = 3
        temp_AutoW = 70

        SetDataGrid01()
        '----------------------------------------------------------------------------------------------------------
        CreatTable_Q_Line1()

        'Set DataGridView
        dgv_MainBtn.RowHeadersVisible = False
        dgv_MainBtn.ColumnHeadersVisible = False
        dgv_MainBtn.ScrollBars = ScrollBars.None
        ' RowTemplate only shapes rows created after it is set, so the 54-pixel height must be set
        ' before Show_MainBtn fills the grid.
        dgv_MainBtn.RowTemplate.Height = 54

        ' Gives each column a 2-pixel divider so adjacent button cells look separate.
        For temp01 = 0 To temp_count - 1
            dgv_MainBtn.Columns(temp01).DividerWidth = 2
        Next

        SetDataGrid02()
        '----------------------------------------------------------------------------------------------------------
        CreatTable_Q_Line2()
        'Set DataGridView
        dgv_MainFunction.RowHeadersVisible = False
        dgv_MainFunction.ColumnHeadersVisible = False
        dgv_MainFunction.ScrollBars = ScrollBars.None
        dgv_MainFunction.RowTemplate.Height = 54

        ' Same divider step for the function grid, over the temp_count2 columns that its own setup
        ' produced.
        For temp01 = 0 To temp_count2 - 1
            dgv_MainFunction.Columns(temp01).DividerWidth = 2
        Next

        ' Fills both grids only after their columns and row template are ready.
        Call Show_MainBtn()
        Call Show_MainFunction()


        ' An empty receipt number is written back as empty, so the store is brought into a known
        ' state and sPrintRCPT starts blank.
        v2_number = GET_RCPT_NUMBER()
        If v2_number = "" Then
            Call UPDATE_RCPT_NUMBER("")
            v2_number = ""
        End If
        sPrintRCPT = v2_number
        ' A missing serial is stored as "0" and the in-memory serial starts at 0, so later
        ' numbering has a base value.
        v2_serial = GET_RCPT_SER_NO()
        If v2_serial = "" Then
            Call UPDATE_RCPT_SER_NO("0")
            v2_serial = 0
        End If

        ' Peripheral 1's CONN_PORT_ID supplies the serial port used for printing.
        data_ds__SELECT = "Select * " & _
                          "FROM PERIPHERAL_CONF " & _
                          "WHERE PERIPHERAL_ID = '1'"

        Main_Form.fOraCon.SELECT_SQL_Execute(data_ds, data_ds__SELECT)
        If data_ds.Tables(0).Rows.Count <> 0 Then
            printnumbet_comm = data_ds.Tables(0).Rows(0).Item("CONN_PORT_ID").ToString
        Else
            ' Falls back to COM4 when peripheral 1 has no row.
            printnumbet_comm = "COM4"
        End If

        ' Also falls back when the row exists but its port column is blank.
        If printnumbet_comm = "" Then
            printnumbet_comm = "COM4"
        End If

        ' Takes the counter number from the INI file under the section and key shown, with "" as
        ' the default when the key is absent.
        pCounterNo = objIniFile.GetString("機器設定", "收銀機號", "")

        ' The number class and station number are fixed here and are not read from any table.
        NUMBER_CLASS = 2
        STN_NO = "001"
        data_ds__SELECT = "Select * " & _
                          "FROM STN_DEF"
        ' Only the first STN_DEF row is used. With STORE_NAME "A" and BRANCH "B" the header name
        ' becomes "A-B".
        Main_Form.fOraCon.SELECT_SQL_Execute(data_ds, data_ds__SELECT)
        ' An empty station table leaves all four header strings blank rather than holding stale
        ' values.
        If data_ds.Tables(0).Rows.Count = 0 Then
            strCompanyName = ""
            strCompanyRcptID = ""
            strTEL = ""
            strAddress = ""
        Else
            strCompanyName = "" & data_ds.Tables(0).Rows(0).Item("STORE_NAME").ToString & "-" & data_ds.Tables(0).Rows(0).Item("BRANCH").ToString & ""
            strCompanyRcptID = data_ds.Tables(0).Rows(0).Item("RCPTID").ToString
            strTEL = data_ds.Tables(0).Rows(0).Item("TEL1").ToString
            strAddress = data_ds.Tables(0).Rows(0).Item("ADDRESS").ToString
        End If

        print_hot_name = "COOKIP"
        print_hot_name2 = "COOK"

        ' Message texts are preloaded once here, after the database settings above have been read.
        Call Preload_PopupMessages()

        ' Keeps one more than the reported function count; for example, 12 functions give 13.
        temp_FunctionListCount = Get_FunctionListCount() + 1


        '*******************************************************************************************************************************
    End Sub


    '******************************************************************************************************************************
    'DataGrid Main Cell Event Handle
    '******************************************************************************************************************************
    Private Sub dgv_MainBtn_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainBtn.CellClick

        Dim temp_Val As Object

        '*******************************************************************************************************************************
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' A DBNull cell is a blank button and does nothing.
            If IsDBNull(dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value) = False Then

                ' The cell's stored value decides the action. With it held as Object, each
                ' comparison below is done against a string.
                temp_Val = dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value


                ' Each digit button appends its digit to the end of txt_Info.
                If temp_Val = "0" Then
                    txt_Info.Text = txt_Info.Text & "0"
                ElseIf temp_Val = "1" Then
                    txt_Info.Text = txt_Info.Text & "1"
                ElseIf temp_Val = "2" Then
                    txt_Info.Text = txt_Info.Text & "2"
                ElseIf temp_Val = "3" Then
                    txt_Info.Text = txt_Info.Text & "3"
                ElseIf temp_Val = "4" Then
                    txt_Info.Text = txt_Info.Text & "4"
                ElseIf temp_Val = "5" Then
                    txt_Info.Text = txt_Info.Text & "5"
                ElseIf temp_Val = "6" Then
                    txt_Info.Text = txt_Info.Text & "6"
                ElseIf temp_Val = "7" Then
                    txt_Info.Text = txt_Info.Text & "7"
                ElseIf temp_Val = "8" Then
                    txt_Info.Text = txt_Info.Text & "8"
                ElseIf temp_Val = "9" Then
                    txt_Info.Text = txt_Info.Text & "9"
                ElseIf temp_Val = "BS" Then
                    ' Backspace drops the last character: "123" becomes "12", and empty text stays
                    ' empty.
                    If Not txt_Info.Text.Length = 0 Then
                        txt_Info.Text = Mid(txt_Info.Text, 1, txt_Info.Text.Length - 1)
                    End If
                ElseIf temp_Val = "." Then
                    ' The decimal point is appended without checking whether txt_Info already
                    ' holds one.
                    txt_Info.Text = txt_Info.Text & "."
                    Exit Sub

                ElseIf temp_Val = "上頁" Then
                    ' The three page labels move the keypad's pages through Fun_Prev, Fun_Next and
                    ' Fun_Main.
                    Call Fun_Prev()

                ElseIf temp_Val = "下頁" Then
                    Call Fun_Next()

                ElseIf temp_Val = "主頁" Then
                    Call Fun_Main()

                ElseIf temp_Val = "fm_10_004_PrdClass_Def" Then
                    ' A cell whose value is a form name opens that form modally, and this handler
                    ' waits until it closes.
                    fm_10_004_PrdClass_Def.ShowDialog()


                ElseIf temp_Val = "fm_31_001_StoreContact" Then
                    fm_31_001_StoreContact.ShowDialog()

                ElseIf temp_Val = "" Then
                End If

            End If
        End If
        '*******************************************************************************************************************************
    End Sub

    ''' <summary>
    ''' Repeats the CellClick mapping for double clicks, so any change to the button actions has to
    ''' be made in both handlers.
    ''' </summary>
    Private Sub dgv_MainBtn_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_MainBtn.CellDoubleClick

        Dim temp_Val As Object

        '*******************************************************************************************************************************
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            ' Uses the same header and DBNull guards as the single-click handler.
            If IsDBNull(dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value) = False Then

                temp_Val = dgv_MainBtn.CurrentRow.Cells(e.ColumnIndex).Value


                If temp_Val = "0" Then
                    txt_Info.Text = txt_Info.Text & "0"
                ElseIf temp_Val = "1" Then
                    txt_Info.Text = txt_Info.Text & "1"
                ElseIf temp_Val = "2" Then
                    txt_Info.Text = txt_Info.Text & "2"
                ElseIf temp_Val = "3" Then
                    txt_Info.Text = txt_Info.Text & "3"
                ElseIf temp_Val = "4" Then
                    txt_Info.Text = txt_Info.Text & "4"
                ElseIf temp_Val = "5" Then
                    txt_Info.Text = txt_Info.Text & "5"
                ElseIf temp_Val = "6" Then
                    txt_Info.Text = txt_Info.Text & "6"
                ElseIf temp_Val = "7" Then
                    txt_Info.Text = txt_Info.Text & "7"
                ElseIf temp_Val = "8" Then
                    txt_Info.Text = txt_Info.Text & "8"
                ElseIf temp_Val = "9" Then
                    txt_Info.Text = txt_Info.Text & "9"
                ElseIf temp_Val = "BS" Then
                    ' Backspace again removes one character only when the text is not empty.
                    If Not txt_Info.Text.Length = 0 Then
                        txt_Info.Text = Mid(txt_Info.Text, 1, txt_Info.Text.Length - 1)
                    End If
                ElseIf temp_Val = "." Then
                    txt_Info.Text = txt_Info.Text & "."
                    Exit Sub

                ElseIf temp_Val = "上頁" Then
                    Call Fun_Prev()

                ElseIf temp_Val = "下頁" Then
                    Call Fun_Next()

                ElseIf temp_Val = "主頁" Then
                    Call Fun_Main()

                ElseIf temp_Val = "fm_10_004_PrdClass_Def" Then
                    ' Both named forms open modally, as in the single-click handler.
                    fm_10_004_PrdClass_Def.ShowDialog()

                ElseIf temp_Val = "fm_31_001_StoreContact" Then
                    fm_31_001_StoreContact.ShowDialog()
                ElseIf temp_Val = "" Then
                End If

            End If
        End If
        '*******************************************************************************************************************************
    End Sub

    '******************************************************************************************************************************
    'DataGrid Main ( 1 column 1 cell 1 value )
    Private Sub dgv_MainBtn_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_MainBtn.CellFormatting

        '*******************************************************************************************************************************
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        ' The selection colours take the style's incoming back colour before it is replaced below.
        ' As a result, a selected cell keeps its background, and only the text turns blue.
        e.CellStyle.SelectionForeColor = Color.Blue
        '*******************************************************************************************************************************
        e.CellStyle.BackColor = Color.FromArgb(210, 234, 242)
        ' Every button cell gets the same light blue-green background with dark green text.
        e.CellStyle.ForeColor = Color.DarkGreen
        '*******************************************************************************************************************************

    End Sub

    Private Sub dgv_MainBtn_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_MainBtn.CellPainting

        '*******************************************************************************************************************************
        'Cell Pattern - DataGridView
        'Cell Border - DataGrid
        '*******************************************************************************************************************************
        With e
            'PaintParts
            'Specifies which parts of the cell need to be painted.
            Dim backgroundParts As DataGridViewPaintParts = .PaintParts And _
                (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            ' Paints only the background parts first, so a custom frame can be drawn over them
            ' before the content.
            .Paint(.ClipBounds, backgroundParts)

            Dim headerFont As Drawing.Color = DirectCast(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

            ' Only the selected cell is custom drawn. Other cells leave Handled unset, so the grid
            ' paints the rest of them itself.
            If DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
                Dim hX As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 9
                Dim hY As Integer = e.CellBounds.Y + 2
                ' The blue frame sits 1 pixel inside the cell and is 5 pixels smaller. A 100×54
                ' cell at (0,0) gives a frame at (1,1) sized 95×49.
                Dim HeaderRect As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)


                ' The brushes and the 10-pixel pen are disposed at End Using, so no GDI handles
                ' stay open after each paint.
                Using backColorBrush_BtnCell As New SolidBrush(e.CellStyle.BackColor), _
                borderColorBrush_BtnCell As New SolidBrush(Drawing.Color.DarkGreen), _
                borderColorPen_BtnCell As New Drawing.Pen(borderColorBrush_BtnCell, 10)

                    ' Refills the whole cell with its back colour, which covers the default
                    ' selection look.
                    .Graphics.FillRectangle(backColorBrush_BtnCell, .CellBounds)

                    ' The thick dark green lines on the bottom and right edges give the selected
                    ' cell a raised, pressed-button look.
                    .Graphics.DrawLine(borderColorPen_BtnCell, .CellBounds.Left, .CellBounds.Bottom - 1, .CellBounds.Right - 1, .CellBounds.Bottom - 1)
                    .Graphics.DrawLine(borderColorPen_BtnCell, .CellBounds.Right - 1, .CellBounds.Top, .CellBounds.Right - 1, .CellBounds.Bottom)

                    .Graphics.DrawRectangle(Drawing.Pens.Blue, HeaderRect)


                End Using

                ' The remaining parts, such as the content and borders, are painted over the
                ' custom frame, which leaves the text on top.
                Dim paintParts As DataGridViewPaintParts = e.PaintParts And Not backgroundParts
                .Paint(.ClipBounds, paintParts)
                ' Handled stops the grid from repainting this cell over the custom drawing.
                .Handled = True

            End If
        End With
        '*******************************************************************************************************************************
    End Sub

    Private Sub dgv_MainFunction_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_MainFunction.CellFormatting

        '*******************************************************************************************************************************
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        ' As in the main grid, selection keeps the incoming background and only turns the text
        ' blue.
        e.CellStyle.SelectionForeColor = Color.Blue
        '*******************************************************************************************************************************

        Select Case e.RowIndex
            Case 0, 1, 2, 3, 4
                e.CellStyle.BackColor = Color.FromArgb(255, 255, 128)

            Case 5, 6, 7, 8, 9
                e.CellStyle.BackColor = Color.FromArgb(110, 234, 242)

            Case 10, 11, 12, 13, 14
                e.CellStyle.BackColor = Color.FromArgb(110, 134, 242)

            Case 15, 16, 17, 18, 19
                e.CellStyle.BackColor = Color.FromArgb(110, 234, 142)

            Case 20, 21, 22, 23, 24
                e.CellStyle.BackColor = Color.FromArgb(155, 255, 128)

        End Select
        ' All function cells use black text, whatever their band.
        e.CellStyle.ForeColor = Color.Black
        '*******************************************************************************************************************************

    End Sub

    Private Sub dgv_MainFunction_CellPainting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellPaintingEventArgs) Handles dgv_MainFunction.CellPainting

        '*******************************************************************************************************************************
        'Cell Pattern
        'Cell Border
        '*******************************************************************************************************************************
        With e
            'PaintParts
            'Specifies which parts of the cell need to be painted.
            Dim backgroundParts As DataGridViewPaintParts = .PaintParts And _
                (DataGridViewPaintParts.Background Or DataGridViewPaintParts.SelectionBackground)
            ' Paints the background parts first, as the main grid's handler does.
            .Paint(.ClipBounds, backgroundParts)


            Dim headerFont As Drawing.Color = DirectCast(sender, DataGridView).RowHeadersDefaultCellStyle.ForeColor

            ' Only the selected function cell gets the custom frame; the other cells are painted
            ' by the grid.
            If DirectCast(sender, DataGridView).Rows(e.RowIndex).Cells(e.ColumnIndex).Selected Then
                Dim hX As Integer = e.CellBounds.X + e.CellBounds.Width / 2 - 9
                Dim hY As Integer = e.CellBounds.Y + 2
                ' The frame uses the same geometry as the main grid, 1 pixel inside the cell and 5
                ' pixels smaller.
                Dim HeaderRect As New Rectangle(e.CellBounds.X + 1, e.CellBounds.Y + 1, e.CellBounds.Width - 5, e.CellBounds.Height - 5)


                Using backColorBrush_BtnCell As New SolidBrush(e.CellStyle.BackColor), _
                borderColorBrush_BtnCell As New SolidBrush(Drawing.Color.DarkGreen), _
                borderColorPen_BtnCell As New Drawing.Pen(borderColorBrush_BtnCell, 10)

                    ' The fill uses the band colour set in CellFormatting, so the selected cell
                    ' keeps its band colour.
                    .Graphics.FillRectangle(backColorBrush_BtnCell, .CellBounds)

                    ' Thick dark green lines on the bottom and right edges mark the selected
                    ' function cell.
                    .Graphics.DrawLine(borderColorPen_BtnCell, .CellBounds.Left, .CellBounds.Bottom - 1, .CellBounds.Right - 1, .CellBounds.Bottom - 1)
                    .Graphics.DrawLine(borderColorPen_BtnCell, .CellBounds.Right - 1, .CellBounds.Top, .CellBounds.Right - 1, .CellBounds.Bottom)

                    .Graphics.DrawRectangle(Drawing.Pens.Blue, HeaderRect)

                End Using

                ' Content and borders are painted after the frame, and Handled then blocks the
                ' default repaint.
                Dim paintParts As DataGridViewPaintParts = e.PaintParts And Not backgroundParts
                .Paint(.ClipBounds, paintParts)
                .Handled = True
            End If
        End With
        '*******************************************************************************************************************************
    End Sub

End Class
