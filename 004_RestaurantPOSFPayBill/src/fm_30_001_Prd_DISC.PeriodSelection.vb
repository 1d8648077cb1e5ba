' Runs a maximized form where the user picks a discount period type and browses product classes
' and names in two grids. Load sizes the grid columns from the form width and builds both grids
' and their tables. It also fills the class grid, puts every month button on its unselected image
' and shows OK only when privilege P1-08-01 grants execute. Each of the month, date, week and day
' buttons sets the title, enables OK, fills default start and end labels and shows the discount
' panel with exactly one period panel; btn_Select hides them all, disables OK and clears Q_Line3.
' The pickers and step buttons only rewrite the lbl_* labels, and a click on a class cell loads
' the names grid through Show_PRD_Name.
Partial Public Class fm_30_001_Prd_DISC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disposing on close means a closed instance of this form cannot be shown again.
    ''' </summary>
    Private Sub fm_30_001_Prd_DISC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_30_001_Prd_DISC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is maximized before the sizing below reads Me.Width, so the column count
        ' follows the maximized width.
        Me.WindowState = FormWindowState.Maximized

        Dim i As Integer
        Dim x As Integer
        '-----------CODE專用---------Strat
        temp_count = Me.Width \ 200
        ' temp_count is one column per 200 pixels of form width (integer division), so a 1280-wide
        ' form gives 6. temp_AutoW takes 70 off the panel width plus 3 pixels for each of
        ' temp_count - 2 dividers, then splits the rest evenly: with pnl_Meat 1000 wide and 6
        ' columns, (1000 - 70 - 12) \ 6 = 153.
        temp_AutoW = (pnl_Meat.Width - 70 - ((temp_count - 2) * 3))
        temp_AutoW = temp_AutoW \ temp_count
        '----Frm Class Code
        SetDataGrid01()
        CreatTable_Q_Line1()
        dgv_PrdClass.RowHeadersVisible = False
        dgv_PrdClass.ColumnHeadersVisible = False
        dgv_PrdClass.ScrollBars = ScrollBars.None
        dgv_PrdClass.RowTemplate.Height = 80
        '---隱藏框線
        For i = 0 To temp_count - 1
            ' Each divider is 3 pixels, the same 3 pixels per divider that the temp_AutoW
            ' calculation reserves.
            dgv_PrdClass.Columns(i).DividerWidth = 3
        Next i
        '----Frm Name Code
        SetDataGrid02()
        ' The names grid goes through the same setup and needs the same column count as the class
        ' grid.
        CreatTable_Q_Line2()
        dgv_PrdName.RowHeadersVisible = False
        dgv_PrdName.ColumnHeadersVisible = False
        dgv_PrdName.ScrollBars = ScrollBars.None
        dgv_PrdName.RowTemplate.Height = 80
        '---隱藏框線
        For x = 0 To temp_count - 1
            dgv_PrdName.Columns(x).DividerWidth = 3
        Next x

        ' The class grid is filled only after both grids have their layout and row height set.
        Show_PRD_Class()
        CreatTable_Q_Line3()
        CreatTable_Q_Line4()

        ' Every start and end month button begins on image 0; the month click handlers below move
        ' the checked button to image 1.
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

        '---權限設定
        Call Get_Priv("P1-08-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        ' Of the flags passed to Get_Priv, only pbExec is read here, and it decides whether OK
        ' appears at all.
        btn_OK.Visible = pbExec

    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub btn_Month_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Month.Click
        lbl_Title.Text = btn_Month.Text
        btn_OK.Enabled = True
        ' The two-digit month comes from prefixing "00" and keeping the last two characters: month
        ' 3 gives "003", and Mid from position 2 yields "03"; month 11 gives "0011", and Mid from
        ' position 3 yields "11".
        lbl_MonthS.Text = "00" & Now.Date.Month.ToString.Trim
        lbl_MonthE.Text = "00" & Now.Date.Month.ToString.Trim
        lbl_MonthS.Text = Mid(lbl_MonthS.Text, lbl_MonthS.Text.Length - 1, lbl_MonthS.Text.Length)
        lbl_MonthE.Text = Mid(lbl_MonthE.Text, lbl_MonthE.Text.Length - 1, lbl_MonthE.Text.Length)
        ' Both checks receive the same "01" to "12" form that the month buttons write into these
        ' labels.
        Call Check_Start_Month(lbl_MonthS.Text)
        Call Check_End_Month(lbl_MonthE.Text)

        pnl_DiscPrice.Visible = True
        moc_DateS.Visible = False
        moc_DateE.Visible = False

        pnl_Month.Visible = True
        pnl_Day.Visible = False
        pnl_Date.Visible = False
        pnl_Week.Visible = False

        ' Only month mode clears the discount price; the date, week and day buttons leave whatever
        ' was typed.
        txt_DiscPrice.Text = ""
    End Sub

    Private Sub btn_Date_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Date.Click
        lbl_Title.Text = btn_Date.Text
        btn_OK.Enabled = True
        ' Both ends default to today in yyyy/MM/dd, the format the pickers write back and that
        ' btn_DateS and btn_DateE hand to SetDate.
        lbl_DateS.Text = Format(Now.Date, "yyyy/MM/dd")
        lbl_DateE.Text = Format(Now.Date, "yyyy/MM/dd")
        pnl_DiscPrice.Visible = True
        moc_DateS.Visible = False
        moc_DateE.Visible = False
        pnl_Month.Visible = False
        pnl_Day.Visible = False
        pnl_Date.Visible = True
        pnl_Week.Visible = False

    End Sub

    Private Sub btn_Week_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Week.Click

        lbl_Title.Text = btn_Week.Text
        btn_OK.Enabled = True
        ' All seven weekday boxes are unchecked each time week mode is chosen, so an earlier
        ' choice never carries over.
        chb_Week1.Checked = False
        chb_Week2.Checked = False
        chb_Week3.Checked = False
        chb_Week4.Checked = False
        chb_Week5.Checked = False
        chb_Week6.Checked = False
        chb_Week7.Checked = False
        pnl_DiscPrice.Visible = True
        moc_DateS.Visible = False
        moc_DateE.Visible = False
        pnl_Month.Visible = False
        pnl_Day.Visible = False
        pnl_Date.Visible = False
        pnl_Week.Visible = True
    End Sub

    Private Sub btn_Day_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Day.Click
        lbl_Title.Text = btn_Day.Text
        btn_OK.Enabled = True
        ' Start is the current whole hour and end is the next hour, wrapping at midnight: at 23:40
        ' they are "23:00:00" and "0:00:00". Only the start hour is zero-padded, so 8:15 gives
        ' "08:00:00" and "9:00:00"; the step buttons read both forms through CDate.
        lbl_DayS.Text = Format(Int(Now.Hour), "00") & ":00" & ":00"
        lbl_DayE.Text = ((Now.Hour + 1) Mod 24).ToString & ":00" & ":00"
        pnl_DiscPrice.Visible = True
        moc_DateS.Visible = False
        moc_DateE.Visible = False

        pnl_Month.Visible = False
        pnl_Day.Visible = True
        pnl_Date.Visible = False
        pnl_Week.Visible = False

    End Sub

    Private Sub btn_Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Select.Click
        lbl_Title.Text = btn_Select.Text
        ' Select mode hides the discount panel, and the class grid click handler treats that
        ' hidden panel as its cue to clear Q_Line3.
        btn_OK.Enabled = False
        Q_Line3.Clear()
        lbl_DateS.Text = ""
        lbl_DateE.Text = ""
        pnl_DiscPrice.Visible = False
        moc_DateS.Visible = False
        moc_DateE.Visible = False
        pnl_Month.Visible = False
        pnl_Day.Visible = False
        pnl_Date.Visible = False
        pnl_Week.Visible = False
    End Sub

    Private Sub rob_MonthS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rob_MonthS1.Click, rob_MonthS10.Click, rob_MonthS11.Click, rob_MonthS12.Click, rob_MonthS2.Click, rob_MonthS3.Click, rob_MonthS4.Click, rob_MonthS5.Click, rob_MonthS6.Click, rob_MonthS7.Click, rob_MonthS8.Click, rob_MonthS9.Click
        ' All twelve start buttons go back to image 0. The first checked one, tested from 1 to 12
        ' in order, then gets image 1 and writes its two-digit month into lbl_MonthS. If none is
        ' checked, lbl_MonthS keeps its old value.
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

        If rob_MonthS1.Checked = True Then
            lbl_MonthS.Text = "01"
            rob_MonthS1.Image = img_Month.Images(1)
        ElseIf rob_MonthS2.Checked = True Then
            lbl_MonthS.Text = "02"
            rob_MonthS2.Image = img_Month.Images(1)
        ElseIf rob_MonthS3.Checked = True Then
            lbl_MonthS.Text = "03"
            rob_MonthS3.Image = img_Month.Images(1)
        ElseIf rob_MonthS4.Checked = True Then
            lbl_MonthS.Text = "04"
            rob_MonthS4.Image = img_Month.Images(1)
        ElseIf rob_MonthS5.Checked = True Then
            lbl_MonthS.Text = "05"
            rob_MonthS5.Image = img_Month.Images(1)
        ElseIf rob_MonthS6.Checked = True Then
            lbl_MonthS.Text = "06"
            rob_MonthS6.Image = img_Month.Images(1)
        ElseIf rob_MonthS7.Checked = True Then
            lbl_MonthS.Text = "07"
            rob_MonthS7.Image = img_Month.Images(1)
        ElseIf rob_MonthS8.Checked = True Then
            lbl_MonthS.Text = "08"
            rob_MonthS8.Image = img_Month.Images(1)
        ElseIf rob_MonthS9.Checked = True Then
            lbl_MonthS.Text = "09"
            rob_MonthS9.Image = img_Month.Images(1)
        ElseIf rob_MonthS10.Checked = True Then
            lbl_MonthS.Text = "10"
            rob_MonthS10.Image = img_Month.Images(1)
        ElseIf rob_MonthS11.Checked = True Then
            lbl_MonthS.Text = "11"
            rob_MonthS11.Image = img_Month.Images(1)
        ElseIf rob_MonthS12.Checked = True Then
            lbl_MonthS.Text = "12"
            rob_MonthS12.Image = img_Month.Images(1)
        End If
    End Sub

    Private Sub rob_MonthE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rob_MonthE1.Click, rob_MonthE10.Click, rob_MonthE11.Click, rob_MonthE12.Click, rob_MonthE2.Click, rob_MonthE3.Click, rob_MonthE4.Click, rob_MonthE5.Click, rob_MonthE6.Click, rob_MonthE7.Click, rob_MonthE8.Click, rob_MonthE9.Click
        ' Same reset-then-mark pass as the start months, writing the chosen month into lbl_MonthE.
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

        If rob_MonthE1.Checked = True Then
            lbl_MonthE.Text = "01"
            rob_MonthE1.Image = img_Month.Images(1)
        ElseIf rob_MonthE2.Checked = True Then
            lbl_MonthE.Text = "02"
            rob_MonthE2.Image = img_Month.Images(1)
        ElseIf rob_MonthE3.Checked = True Then
            lbl_MonthE.Text = "03"
            rob_MonthE3.Image = img_Month.Images(1)
        ElseIf rob_MonthE4.Checked = True Then
            lbl_MonthE.Text = "04"
            rob_MonthE4.Image = img_Month.Images(1)
        ElseIf rob_MonthE5.Checked = True Then
            lbl_MonthE.Text = "05"
            rob_MonthE5.Image = img_Month.Images(1)
        ElseIf rob_MonthE6.Checked = True Then
            lbl_MonthE.Text = "06"
            rob_MonthE6.Image = img_Month.Images(1)
        ElseIf rob_MonthE7.Checked = True Then
            lbl_MonthE.Text = "07"
            rob_MonthE7.Image = img_Month.Images(1)
        ElseIf rob_MonthE8.Checked = True Then
            lbl_MonthE.Text = "08"
            rob_MonthE8.Image = img_Month.Images(1)
        ElseIf rob_MonthE9.Checked = True Then
            lbl_MonthE.Text = "09"
            rob_MonthE9.Image = img_Month.Images(1)
        ElseIf rob_MonthE10.Checked = True Then
            lbl_MonthE.Text = "10"
            rob_MonthE10.Image = img_Month.Images(1)
        ElseIf rob_MonthE11.Checked = True Then
            lbl_MonthE.Text = "11"
            rob_MonthE11.Image = img_Month.Images(1)
        ElseIf rob_MonthE12.Checked = True Then
            lbl_MonthE.Text = "12"
            rob_MonthE12.Image = img_Month.Images(1)
        End If
    End Sub

    Private Sub btn_DateS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DateS.Click
        ' The picker opens on the date in lbl_DateS, so the label must hold a parsable date. It is
        ' placed at the start title's X and the date panel's Y and brought in front of the panels.
        moc_DateS.SetDate(lbl_DateS.Text)

        moc_DateS.Location = New Point(lbl_TitleDateS.Location.X, pnl_Date.Location.Y)
        moc_DateS.Visible = True
        moc_DateS.BringToFront()
    End Sub

    Private Sub moc_DateS_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moc_DateS.MouseDown
        ' Only presses lower than pMonth_y commit SelectionEnd to the label and close the picker;
        ' any other press leaves it open.
        If e.Y > pMonth_y Then
            lbl_DateS.Text = Format(moc_DateS.SelectionEnd, "yyyy/MM/dd")
            moc_DateS.Visible = False
        End If
    End Sub

    Private Sub Btn_DateE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DateE.Click
        ' Mirrors the start picker, reading from and writing back to lbl_DateE.
        moc_DateE.SetDate(lbl_DateE.Text)

        moc_DateE.Location = New Point(lbl_TitleDateE.Location.X, pnl_Date.Location.Y)
        moc_DateE.Visible = True
        moc_DateE.BringToFront()
    End Sub

    Private Sub moc_DateE_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles moc_DateE.MouseDown
        If e.Y > pMonth_y Then
            lbl_DateE.Text = Format(moc_DateE.SelectionEnd, "yyyy/MM/dd")
            moc_DateE.Visible = False
        End If
    End Sub

    Private Sub btn_HourSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_HourSA.Click
        Dim prodate As Date
        ' CDate reads the "HH:mm:ss" text as a time on a default date, and formatting back keeps
        ' only the time, so 23:00:00 plus one hour shows 00:00:00.
        prodate = CDate(lbl_DayS.Text)
        prodate = prodate.AddHours(1)
        lbl_DayS.Text = Format(prodate, "HH:mm:ss")

    End Sub

    Private Sub btn_HourSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_HourSD.Click
        Dim prodate As Date
        prodate = CDate(lbl_DayS.Text)
        ' Steps the start time back one hour, so 10:15:00 becomes 09:15:00.
        prodate = prodate.AddHours(-1)
        lbl_DayS.Text = Format(prodate, "HH:mm:ss")

    End Sub

    Private Sub btn_HourEA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_HourEA.Click
        Dim prodate As Date
        prodate = CDate(lbl_DayE.Text)
        ' Moves the end time forward one hour, the same way as the start hour button.
        prodate = prodate.AddHours(1)
        lbl_DayE.Text = Format(prodate, "HH:mm:ss")

    End Sub

    Private Sub btn_HourED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_HourED.Click
        Dim prodate As Date
        prodate = CDate(lbl_DayE.Text)
        ' Moves the end time back one hour, the same way as the start hour button.
        prodate = prodate.AddHours(-1)
        lbl_DayE.Text = Format(prodate, "HH:mm:ss")
    End Sub

    Private Sub btn_MinuteSA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MinuteSA.Click
        Dim prodate As Date
        prodate = CDate(lbl_DayS.Text)
        ' Moves the start time by 15 minutes without snapping, so 10:07:00 would become 10:22:00;
        ' from the whole-hour defaults it stays on quarter hours.
        prodate = prodate.AddMinutes(15)
        lbl_DayS.Text = Format(prodate, "HH:mm:ss")

    End Sub

    Private Sub btn_MinuteSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MinuteSD.Click
        Dim prodate As Date
        prodate = CDate(lbl_DayS.Text)
        ' Moves the start time back 15 minutes, so 10:00:00 becomes 09:45:00.
        prodate = prodate.AddMinutes(-15)
        lbl_DayS.Text = Format(prodate, "HH:mm:ss")
    End Sub

    Private Sub btn_MinuteEA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MinuteEA.Click
        Dim prodate As Date
        prodate = CDate(lbl_DayE.Text)
        ' Moves the end time forward 15 minutes, so 11:45:00 becomes 12:00:00.
        prodate = prodate.AddMinutes(15)
        lbl_DayE.Text = Format(prodate, "HH:mm:ss")
    End Sub

    Private Sub btn_MinuteED_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MinuteED.Click
        Dim prodate As Date
        prodate = CDate(lbl_DayE.Text)
        ' Moves the end time back 15 minutes, the mirror of the button above.
        prodate = prodate.AddMinutes(-15)
        lbl_DayE.Text = Format(prodate, "HH:mm:ss")
    End Sub

    Private Sub dgv_PrdClass_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv_PrdClass.CellClick
        ' Negative indexes mean a header click, and such clicks are ignored.
        If e.ColumnIndex >= 0 Then
            If e.RowIndex >= 0 Then
                ' The value is read from CurrentRow rather than from e.RowIndex. A DBNull cell
                ' empties the names grid with an empty class.
                If IsDBNull(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) = False Then
                    If pnl_DiscPrice.Visible = False Then '如果是選Select的狀況才清除
                        Q_Line3.Clear()
                    End If
                    ' The 餐飲招待 class goes to Show_PRD_Name as shown; every other class text is
                    ' first looked up through Get_Dsc with PRD_CLASS, PRD_CLASS_DEF and
                    ' CLASS_DESC.
                    If dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value = "餐飲招待" Then
                        Show_PRD_Name(dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value) '顯示餐點李
                    Else
                        Show_PRD_Name(Get_Dsc("PRD_CLASS", "PRD_CLASS_DEF", "CLASS_DESC", dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value)) '顯示餐點李
                    End If
                    ' The group box title shows the clicked class text in angle brackets.
                    gpb_PrdName.Text = "<" & dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value & ">  餐點  清單"
                    '----22/5/12 如果選到套餐,顯示changebtn
                    If dgv_PrdClass.CurrentRow.Cells(e.ColumnIndex).Value <> "套餐" Then
                        btn_Change.Visible = False
                    Else
                        btn_Change.Visible = True
                    End If
                    ' Each click on a non-null class brings back dgv_PrdName and hides
                    ' dgv_ComboData.
                    dgv_PrdName.Visible = True
                    dgv_ComboData.Visible = False
                Else
                    Show_PRD_Name("") '顯示餐點李
                End If
            End If
        End If
    End Sub

    Private Sub dgv_PrdClass_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgv_PrdClass.CellFormatting
        '---設定Cell被選取時的顏色
        e.CellStyle.SelectionBackColor = e.CellStyle.BackColor
        ' The selection back color copies the cell's normal back color, so a selected cell differs
        ' from the others only by its blue text.
        e.CellStyle.SelectionForeColor = Color.Blue
    End Sub
End Class
