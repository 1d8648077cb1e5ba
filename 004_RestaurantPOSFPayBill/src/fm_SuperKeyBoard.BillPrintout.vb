' Prints a customer bill as rows of text placed at fixed positions, all drawn from the print-page
' handler of the keyboard form. It reads the bill's main items from tran_det_tmp by the serial in
' PrtBill_SerNo. Under each item it adds a flavor line and any discount or price-difference lines.
' It then checks for an open master row for pSerNo_AddMeal and prints the totals held in the
' form's fm09001_ fields. The vertical cursor PrtPageTotal only grows, by one font height per row,
' while each column sets its own x position, and the form's test_end control is borrowed to
' measure and to build text. Both serial fields and the fm09001_ amounts must be set before
' printing starts, because the handler reads them directly.
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the whole bill in one pass and never sets e.HasMorePages, so every row goes onto a
    ''' single page however many items the bill has.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim z, x, xx, i, ret_item, pre_ret_item As Integer

        Dim amou, tot_item, item_len, prt_title, prt_remk, tot_mon, ItemNam As Single
        Dim rctFrame, rctMessage, rctHeader As RectangleF
        Dim sFont As Font

        Dim sHeader As String
        Dim sTmp As String
        Dim ssTmp As String
        Dim sssTmp As String
        Dim ds As New DataSet
        Dim ds1 As New DataSet
        Dim ds2 As New DataSet
        Dim sHeaderHeight As Single = 0
        Dim sTt0Height As Single
        Dim sTt1Height As Single
        Dim sHeadHeight As Single
        Dim ssHead As Single
        Dim ssrow1 As Single
        Dim nowX0 As Single
        Dim nowX1 As Single
        Dim nowX As Single
        Dim nowY As Single

        Dim AddSql As String

        ' PrtPageTotal is the running y coordinate; each new row first adds the height of the font
        ' that is current at that moment, so the title sits at zero.
        Dim PrtPageTotal As Single = 0

        ' PrtpageNow only counts DrawString calls; no layout decision reads it.
        Dim PrtpageNow As Integer = 0
        Dim RowHeight As Single
        Dim PageWidth As Single
        Dim PageHeight As Single

        ' Running sums of per-item discounts and price differences built up in the item loop; the
        ' printed totals come from the fm09001_ fields instead.
        Dim TotalDisc_Mon As Double
        Dim TotalDiff_Mon As Double

        Dim PrtName As String

        '初始化變數
        nowX = e.MarginBounds.Left
        nowY = e.MarginBounds.Top
        sHeader = Nothing

        ' The margin-based start above is overwritten here, so drawing begins at the page origin
        ' (0,0) rather than inside the margins. Because nowY stays zero, each row advances by the
        ' font height alone. Centering below uses a fixed 300-unit line rather than PageWidth.
        PageWidth = 800
        nowX = 0

        nowY = 0

        TotalDisc_Mon = 0
        TotalDiff_Mon = 0

        '查Master Table
        sTmp = "Select * From tran_det_tmp Where SER_NO = '" _
           & Replace(Trim(PrtBill_SerNo), "'", "''") _
           & "' and INVALID = 0  and flavor_item=0  "

        ' Fetches the bill's valid main-item rows (flavor_item = 0); the serial is trimmed and its
        ' single quotes doubled so it stays inside the SQL literal.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, sTmp)
        ' A bill with no main items draws nothing and returns at once.
        If ds.Tables(0).Rows.Count = 0 Then
            ds.Clear()
            Exit Sub
        End If
        '設定字型作標題
        sFont = New Font("細明體", 10)
        sFont = New Font("細明體", 10, FontStyle.Bold)


        PrtpageNow = 0
        '列:  結帳單


        e.Graphics.DrawString("　　" + "    結　　  帳　　   單　　", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1


        ' Row pattern used throughout: add nowY (zero) plus the current font's height, then set
        ' the font for the next row. If GetHeight returns 14, successive rows sit at 0, 14, 28 and
        ' so on.
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)


        '空白
        e.Graphics.DrawString("　", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1


        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)


        ' test_end gets the same font and text so that its Width can stand in for the printed
        ' width. The text is centered in 300 units: a width of 180 gives nowX = (300 - 180) / 2 =
        ' 60, and anything wider than 300 is clamped to start at 0.
        test_end.Font = New Font("細明體", 10, FontStyle.Bold)

        test_end.Text = strCompanyName
        nowX = (300 - test_end.Width) / 2
        If nowX < 0 Then nowX = 0

        e.Graphics.DrawString(strCompanyName, sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1
        nowX = 0
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)


        test_end.Font = New Font("細明體", 10, FontStyle.Bold)

        ' The tax ID and phone line is measured and centered the same way as the company name.
        test_end.Text = "統編:" + strCompanyRcptID + "  TEL:" + strTEL
        nowX = (300 - test_end.Width) / 2
        If nowX < 0 Then nowX = 0

        e.Graphics.DrawString("統編:" + strCompanyRcptID + "  TEL:" + strTEL, _
             sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1
        nowX = 0
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)
        test_end.Font = New Font("細明體", 10, FontStyle.Bold)
        test_end.Text = strAddress
        nowX = (300 - test_end.Width) / 2
        If nowX < 0 Then nowX = 0

        e.Graphics.DrawString(strAddress, sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1
        nowX = 0
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)

        test_end.Font = New Font("細明體", 10, FontStyle.Bold)
        ' The bill number line is built in test_end and then drawn from test_end.Text, so the
        ' measured and the printed strings are the same.
        test_end.Text = "NO." + PrtBill_SerNo
        nowX = (300 - test_end.Width) / 2
        If nowX < 0 Then nowX = 0

        e.Graphics.DrawString(test_end.Text, sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1
        nowX = 0
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)


        test_end.Font = New Font("細明體", 10, FontStyle.Bold)

        test_end.Text = "列印時間: " + Format(Now(), "yyyy/MM/dd HH:mm:ss")
        ' Centers the print timestamp, shown as year/month/day and 24-hour time.
        nowX = (300 - test_end.Width) / 2

        e.Graphics.DrawString("列印時間: " + Format(Now(), "yyyy/MM/dd HH:mm:ss"), sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1
        nowX = 0
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)

        sFont = New Font("細明體", 10, FontStyle.Bold)


        e.Graphics.DrawString("--------------------------------------------------", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1

        '品項數量單價金額
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)


        ' The column labels are spaced by hand to sit over the x positions used for each item row:
        ' name at 0, price at 125, quantity at 170, amount at 230.
        e.Graphics.DrawString("品項　　　　    單價   數量  　金額", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1

        nowX = 0

        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)


        e.Graphics.DrawString("--------------------------------------------------", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1


        ' Each main item forms a block: a numbered name row, then an optional flavor row, then
        ' optional discount and price-difference rows.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            ' Item numbers on the bill start at 1 while the row index starts at 0.
            x = i + 1
            nowX = 0


            ' The advance uses whatever font was set last, so after a flavor row the gap is the
            ' 8pt height rather than the 10pt one.
            PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)

            sFont = New Font("細明體", 10, FontStyle.Bold)

            ''帳單
            e.Graphics.DrawString("" _
                                            & x _
                                            & "." _
                                            & ds.Tables(0).Rows(i)("prd_name").ToString() _
                                              & "  " _
                                              , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1

            '單價
            nowX = 125
            ' Each stored value passes through format0 and formatClearDOT and then Val, so it
            ' prints as a plain number; Val turns text that is not numeric into 0.
            sFont = New Font("細明體", 10, FontStyle.Regular)


            e.Graphics.DrawString("" _
                                     & Val(formatClearDOT(format0(ds.Tables(0).Rows(i)("price").ToString()))) _
                                      & "  " _
                                    , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)

            PrtpageNow = PrtpageNow + 1

            '數量
            nowX = 170
            sFont = New Font("細明體", 10, FontStyle.Regular)


            e.Graphics.DrawString("" _
                                      & Val(formatClearDOT(format0(ds.Tables(0).Rows(i)("amount").ToString()))) _
                                       & "  " _
                                     , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)

            PrtpageNow = PrtpageNow + 1

            '總計
            nowX = 230
            sFont = New Font("細明體", 10, FontStyle.Regular)
            ' The line amount is price times quantity, worked out here rather than read from the
            ' row. For example, price 45 with quantity 3 prints 135 at x 230.
            e.Graphics.DrawString("" _
                                       & Val(formatClearDOT(format0(ds.Tables(0).Rows(i)("price").ToString()))) * Val(formatClearDOT(format0(ds.Tables(0).Rows(i)("amount").ToString()))) _
                                       & "  " _
                                     , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)

            PrtpageNow = PrtpageNow + 1


            sTmp = "Select * From tran_det_tmp Where SER_NO = '" _
                      & Replace(Trim(PrtBill_SerNo), "'", "''") _
                      & "' and INVALID = 0 and m_item= '" _
                      & Replace(ds.Tables(0).Rows(i)("m_item").ToString(), "'", "''") _
                      & "'  and flavor_item > 0  "

            ' Fetches the flavor rows attached to this item: same serial and m_item, with
            ' flavor_item above zero.
            Main_Form.fOraCon.SELECT_SQL_Execute(ds1, sTmp)
            If ds1.Tables(0).Rows.Count = 0 Then
                ds1.Clear()
            Else
                ' test_end.Text serves as a scratch buffer for the joined flavor text and is
                ' emptied for every item.
                test_end.Text = ""
                pre_ret_item = 0
                For xx = 0 To ds1.Tables(0).Rows.Count - 1


                    sTmp = "Select * From flavor_id_def Where flavor_id='" _
                              & Replace(ds1.Tables(0).Rows(xx)("flavor_id").ToString(), "'", "''") _
                              & "'  "

                    ' Each flavor_id is looked up in flavor_id_def, and the descpt of the first
                    ' row returned is used.
                    Main_Form.fOraCon.SELECT_SQL_Execute(ds2, sTmp)

                    ' The first description gets a leading space and later ones a slash, so "Hot"
                    ' then "Less ice" becomes " Hot/Less ice".
                    If test_end.Text = "" Then
                        test_end.Text = test_end.Text + " " + ds2.Tables(0).Rows(0)("descpt").ToString()
                    Else
                        test_end.Text = test_end.Text + "/" + ds2.Tables(0).Rows(0)("descpt").ToString()
                    End If
                Next xx
                nowX = 0
                PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)

                ' The flavor row goes on its own line at x 0 in a smaller 8pt regular font.
                sFont = New Font("細明體", 8, FontStyle.Regular)

                e.Graphics.DrawString(test_end.Text _
                                            , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
                PrtpageNow = PrtpageNow + 1
            End If

            sTmp = "Select sum(disc_mon) as disc_mon ,sum(dif_mon) as dif_mon From tran_det_tmp Where SER_NO = '" _
      & Replace(Trim(PrtBill_SerNo), "'", "''") _
      & "' and INVALID = 0 and m_item= '" _
      & Replace(ds.Tables(0).Rows(i)("m_item").ToString(), "'", "''") _
      & "'   "

            ' Sums disc_mon and dif_mon over every valid row of this m_item, flavor rows included,
            ' because no flavor_item filter is applied.
            Main_Form.fOraCon.SELECT_SQL_Execute(ds1, sTmp)

            ' When both sums are zero, the item gets no extra rows.
            If Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("disc_mon").ToString()))) = 0 And Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("dif_mon").ToString()))) = 0 Then

            Else
                ' A discount row puts the label at 125 and the amount at 225 with a minus sign, so
                ' 20 prints as "-20".
                If Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("disc_mon").ToString()))) <> 0 Then '折扣
                    PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
                    sFont = New Font("細明體", 10, FontStyle.Bold)

                    TotalDisc_Mon = TotalDisc_Mon + Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("disc_mon").ToString())))
                    nowX = 125

                    e.Graphics.DrawString("折扣" _
                                       , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)

                    PrtpageNow = PrtpageNow + 1

                    '折扣累加
                    nowX = 225
                    sFont = New Font("細明體", 10, FontStyle.Bold)

                    e.Graphics.DrawString("-" _
                                                & Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("disc_mon").ToString()))) _
                                                 & "  " _
                                             , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
                    PrtpageNow = PrtpageNow + 1
                End If

                ' A price-difference row uses the same label column and prints its amount unsigned
                ' at 230.
                If Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("dif_mon").ToString()))) <> 0 Then '補差價

                    PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
                    sFont = New Font("細明體", 10, FontStyle.Bold)

                    TotalDiff_Mon = TotalDiff_Mon + Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("dif_mon").ToString())))
                    nowX = 125

                    e.Graphics.DrawString("補差價" _
                                         , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)

                    PrtpageNow = PrtpageNow + 1

                    '補差價累加
                    nowX = 230

                    e.Graphics.DrawString("" _
                                              & Val(formatClearDOT(format0(ds1.Tables(0).Rows(0)("dif_mon").ToString()))) _
                                             & "" _
                                           , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
                    PrtpageNow = PrtpageNow + 1
                End If

            End If
        Next i

        ''合計
        nowX = 0
        ' A separator closes the item list before the totals section.
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)

        e.Graphics.DrawString("--------------------------------------------------", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1

        sTmp = "Select * From TRAN_MAS_TMP Where SER_NO = '" _
                         & Replace(Trim(pSerNo_AddMeal), "'", "''") _
                         & "' And FINISHED = 0 And INVALID = 0 "

        ' The totals need an unfinished, valid master row found under pSerNo_AddMeal, not
        ' PrtBill_SerNo. Without one the handler returns after the separator, and no totals are
        ' printed.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds, sTmp)
        If ds.Tables(0).Rows.Count = 0 Then
            ds.Clear()
            Exit Sub
        End If

        nowX = 0
        ' The meal-fee row shows only when both the meal fee and the service fee are positive, so
        ' a bill without a service fee goes straight to the total.
        If fm09001_MON1 > 0 And fm09001_SERVICE_FEE > 0 Then
            PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
            sFont = New Font("細明體", 10, FontStyle.Bold)

            e.Graphics.DrawString("　餐費:", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1
            nowX = 230

            e.Graphics.DrawString("" _
                                          & fm09001_MON1 _
                                         & "" _
                                       , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1
        End If

        nowX = 0
        ' The service fee row appears only for a positive fee and is placed in the same 230 column
        ' as the item amounts.
        If fm09001_SERVICE_FEE > 0 Then
            PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
            sFont = New Font("細明體", 10, FontStyle.Bold)

            e.Graphics.DrawString("　服務費:", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1

            nowX = 230

            e.Graphics.DrawString("" _
                                              & fm09001_SERVICE_FEE _
                                           & "" _
                                           , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1
        End If

        '總計
        nowX = 0
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)

        ' The total row always prints, showing fm09001_TOTAL_MON as it stands, with no
        ' recomputation from the item rows.
        e.Graphics.DrawString("合計:", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1

        nowX = 230
        e.Graphics.DrawString("" _
                                       & fm09001_TOTAL_MON _
                                       & "" _
                                     , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1

        nowX = 0
        ' The bill-level discount row appears only when positive and, unlike the per-item
        ' discount, carries no minus sign.
        If fm09001_DISC_MON > 0 Then
            PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
            sFont = New Font("細明體", 10, FontStyle.Bold)

            e.Graphics.DrawString(" 優惠折扣:", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1

            nowX = 230
            e.Graphics.DrawString("" _
                                           & fm09001_DISC_MON _
                                           & "" _
                                         , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1
        End If

        nowX = 0
        ' The meal ticket amount row appears only when it is positive.
        If fm09001_TICKET_MON > 0 Then
            PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
            sFont = New Font("細明體", 10, FontStyle.Bold)

            e.Graphics.DrawString(" 餐卷:", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1

            nowX = 230
            e.Graphics.DrawString("" _
                                           & fm09001_TICKET_MON _
                                           & "" _
                                         , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1
        End If

        nowX = 0
        ' The amount actually received prints only when positive, so a zero payment leaves no row.
        If fm09001_ACTUAL_MON > 0 Then
            PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
            sFont = New Font("細明體", 10, FontStyle.Bold)

            e.Graphics.DrawString("實收:", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1

            nowX = 230
            e.Graphics.DrawString("" _
                                           & fm09001_ACTUAL_MON _
                                           & "" _
                                         , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)

            PrtpageNow = PrtpageNow + 1
        End If

        nowX = 0
        ' The change row appears only when change is due.
        If fm09001_REFUND_MON > 0 Then
            PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
            sFont = New Font("細明體", 10, FontStyle.Bold)

            e.Graphics.DrawString("　找零:", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1

            nowX = 230

            e.Graphics.DrawString("" _
                                           & fm09001_REFUND_MON _
                                           & "" _
                                         , sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
            PrtpageNow = PrtpageNow + 1
        End If

        ''合計盤頭
        nowX = 0
        PrtPageTotal = PrtPageTotal + nowY + sFont.GetHeight(e.Graphics)
        sFont = New Font("細明體", 10, FontStyle.Bold)

        ' The thank-you footer is the last row, drawn at x 0 and padded with spaces to sit roughly
        ' mid-line.
        e.Graphics.DrawString("              謝謝惠顧     ", sFont, Brushes.Black, nowX, PrtPageTotal, New StringFormat)
        PrtpageNow = PrtpageNow + 1

    End Sub
End Class
