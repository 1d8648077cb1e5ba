' Loads the open bill for the current add-meal serial number into shared money fields, shows those
' amounts on this form and on other forms, and prints kitchen labels for the serial in
' PrtBill_SerNo. Refresh_Data reads the temporary master and detail tables and fills the fm09001_
' amounts. Refresh_Data1 then splits the total into a pre-fee price and a service fee for display,
' and Refresh_Default_Data zeroes the same fields. pay_up2_END prepares one item at a time in
' form-level values (V3NAME, V3SPRICE, test_end.Text) and calls PrintDocument2.Print once per
' unit, so PrintDocument2_PrintPage draws whatever those values hold at that moment. pay_up_END
' only routes PrintDocument1 to a named printer and prints it.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic
Imports System.management

Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    '設定暫存

    Public Sub Refresh_Data()
        Dim cds As New DataSet
        Dim j As Integer
        Dim price As Integer
        Dim amount As Integer
        Dim disc_mon As Integer
        Dim dif_mon As Integer
        Dim tax_mon As Integer
        Dim selectstr As String

        Dim tax_free As Integer
        Dim total_mon As Integer

        price = 0
        amount = 0
        disc_mon = 0
        dif_mon = 0

        tax_mon = 0
        tax_free = 0
        total_mon = 0


        If Trim(pSerNo_AddMeal = "") Then
            Exit Sub
        End If

        ' Doubling single quotes keeps the serial number literal inside the SQL text. The refresh
        ' continues only when an unfinished, non-voided master row exists.
        selectstr = "Select MON1 From TRAN_MAS_TMP Where SER_NO = '" & Replace(Trim(pSerNo_AddMeal), "'", "''") & "' And FINISHED = 0 And INVALID = 0 "
        Main_Form.fOraCon.SELECT_SQL_Execute(cds, selectstr)
        If cds.Tables(0).Rows.Count = 0 Then
            cds.Clear()
            Exit Sub
        End If

        selectstr = "Select Count(*) As CNT From TRAN_DET_TMP Where SER_NO = '" & Replace(Trim(pSerNo_AddMeal), "'", "''") & "' And S_ITEM = 0 And INVALID = 0"
        Main_Form.fOraCon.SELECT_SQL_Execute(cds, selectstr)
        Cal_Tran_Det_Tmp_Data()
        cds.Clear()

        ' Only main items (S_ITEM = 0) that are not voided are read, joined to PRD_MAS for the
        ' product name and ordered by item number.
        selectstr = "Select A.M_ITEM, A.S_ITEM, A.PRD_ID, B.PRD_CH_NAME, A.PRICE, A.AMOUNT, A.DISC_MON, A.DIF_MON, A.TAX_MON, A.TAX_FREE, A.TOTAL_MON From TRAN_DET_TMP A, PRD_MAS B Where SER_NO = '" & Replace(Trim(pSerNo_AddMeal), "'", "''") & "' And A.S_ITEM = 0 And A.INVALID = 0 AND A.PRD_ID = B.PRD_ID Order By A.M_ITEM, A.S_ITEM "

        Main_Form.fOraCon.SELECT_SQL_Execute(cds, selectstr)
        For j = 0 To cds.Tables(0).Rows.Count - 1
            price = Int(cds.Tables(0).Rows(j).Item("PRICE")) '單價
            amount = Int(cds.Tables(0).Rows(j).Item("AMOUNT")) '數量 
            disc_mon = Int(cds.Tables(0).Rows(j).Item("DISC_MON")) '優惠折數
            dif_mon = Int(cds.Tables(0).Rows(j).Item("DIF_MON")) '差額
            tax_mon = Int(cds.Tables(0).Rows(j).Item("TAX_MON")) '營業稅
            tax_free = Int(cds.Tables(0).Rows(j).Item("TAX_FREE")) '免稅
            total_mon = Int(cds.Tables(0).Rows(j).Item("TOTAL_MON")) '總計

        Next

        cds.Clear()

        ' This second master read has no FINISHED or INVALID filter. It supplies the totals that
        ' Refresh_Data1 displays and that are set before Cal_AR_Mon runs.
        selectstr = "Select MON1,SERVICE_FEE,TOTAL_MON From TRAN_MAS_TMP Where SER_NO = '" & Replace(Trim(pSerNo_AddMeal), "'", "''") & "' "

        Main_Form.fOraCon.SELECT_SQL_Execute(cds, selectstr)
        ' A null MON1 is treated as a missing master record: the user gets a message dialog and
        ' none of the fm09001_ amounts are changed.
        If IsDBNull(cds.Tables(0).Rows(0).Item("MON1")) = False Then
            fm09001_MON1 = Int(cds.Tables(0).Rows(0).Item("MON1"))
            fm09001_SERVICE_FEE = Int(cds.Tables(0).Rows(0).Item("SERVICE_FEE"))
            fm09001_TOTAL_MON = Int(cds.Tables(0).Rows(0).Item("TOTAL_MON"))
            Cal_AR_Mon()



        Else
            Dim fmmsg = New fm_Message(0, "找不到該交易單號的主檔資料，請確認 並聯絡工程師!!!", 0)
            fmmsg.ShowDialog()
            Exit Sub
        End If




        cds = Nothing
    End Sub
    Public Sub Refresh_Data1()
        txt_AMOUNT.Text = pAMOUNT


        ' An ini flag of "0" means no service fee is charged, so the whole total is shown as the
        ' price and the fee is zero.
        If objIniFile.GetString("服務費設定", "是否收服務費", "") = "0" Then
            txt_PRICE.Text = fm09001_TOTAL_MON
            lbl_ServiceFee.Text = "0"

        Else
            ' With a service fee, TOTAL_MON is taken to include it. The pre-fee price is total ×
            ' 100 / (rate + 100), and the fee is that price × rate / 100. For example, a total of
            ' 1100 at rate 10 gives 110000 / 110 = 1000 and a fee of 100.
            txt_PRICE.Text = format0((Int(fm09001_TOTAL_MON) * 100) / (Int(objIniFile.GetString("服務費設定", "服務費額度", "")) + 100))
            lbl_ServiceFee.Text = format0((Int(txt_PRICE.Text) * Int(objIniFile.GetString("服務費設定", "服務費額度", ""))) / 100)
        End If
        ' Besides this form, the total and the outstanding amount fm09001_OA are pushed into
        ' labels on fm_Order and fm_04_006_OrderMeal2.
        fm_Order.lbl_Total_Mon.Text = fm09001_TOTAL_MON
        txt_CASH.Text = fm09001_OA
        fm_04_006_OrderMeal2.lbl_NoReceive.Text = fm09001_OA '訂位剩下X元未入帳
    End Sub

    ''' <summary>
    ''' Clears the receipt and VIP values, every fm09001_ amount, and Pre_SerNo so that a new bill
    ''' starts from empty and zero.
    ''' </summary>
    Private Sub Refresh_Default_Data()

        pRCPTID = ""
        pVIPNO = ""
        sVIPName = ""
        sVIPTel = ""

        fm09001_MON1 = 0 '需先給預設值0（不先給預設值0 會出現沒有初值的情況）
        fm09001_SERVICE_FEE = 0
        fm09001_TOTAL_MON = 0

        fm09001_CREDIT_CD_MON = 0
        fm09001_TICKET_MON = 0
        fm09001_DISC_MON = 0
        fm09001_AR = 0
        fm09001_OA = 0 '訂金改變 金額都要一併更改
        fm09001_DT_AR = 0
        fm09001_ACTUAL_MON = 0
        fm09001_REFUND_MON = 0
        fm09001_EXCEED_TICKET = 0 '超出超額折扣的金額
        fm09001_VIP_DISC_MON = 0 'VIP會員減免的金額
        Pre_SerNo = ""

    End Sub



    ''' <summary>
    ''' 這是廚房口
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub pay_up2_END()
        Dim cds3 As New DataSet
        Dim cds33 As New DataSet
        Dim cds4 As New DataSet
        Dim T_Kind As String
        Dim a As Integer
        Dim jj As Integer
        Dim T_prt As String
        Dim end_prt As String
        Dim T_Sql As String
        Dim FindPrintNameH As String = ""

        End_prt = ""
        T_Kind = ""

        '尋找 廚房口
        For Each T_Prt In PrinterSettings.InstalledPrinters
            ' Only an installed printer whose name exactly matches the trimmed print_hot_name2 is
            ' used. With no match, no labels are printed.
            If T_prt = Trim(print_hot_name2) Then
                end_prt = T_prt
                Exit For
            End If
        Next
        If end_prt = "" Then
            Exit Sub
        End If


        ' allmount holds the total quantity of non-flavor rows, which equals the number of labels
        ' this bill produces. allmountnow below counts which label is being printed.
        T_Sql = "Select sum(amount) as amount From tran_det_tmp Where SER_NO = '" & Replace(Trim(PrtBill_SerNo), "'", "''") & "' and INVALID = 0  and flavor_item=0  "
        Main_Form.fOraCon.SELECT_SQL_Execute(cds3, T_Sql)

        allmount = Val(formatClearDOT(cds3.Tables(0).Rows(0).Item("amount").ToString))

        ' Rows with flavor_item = 0 are the items themselves. Their flavors are separate rows that
        ' share the same m_item and have flavor_item > 0.
        T_Sql = "Select * From tran_det_tmp Where SER_NO = '" & Replace(Trim(PrtBill_SerNo), "'", "''") & "' and INVALID = 0  and flavor_item=0  "
        Main_Form.fOraCon.SELECT_SQL_Execute(cds3, T_Sql)

        If cds3.Tables(0).Rows.Count = 0 Then
            cds3.Clear()
            Exit Sub
        End If
        allmountnow = 0
        For I = 0 To cds3.Tables(0).Rows.Count - 1

            V3NAME = cds3.Tables(0).Rows(I).Item("prd_name").ToString
            ' V3NAME and V3SPRICE are form-level values that PrintDocument2_PrintPage reads, so
            ' they must be set before Print is called.
            V3SPRICE = Val(formatClearDOT(format0(cds3.Tables(0).Rows(I).Item("TOTAL_MON").ToString)))
            '和flavor_id_def比對 start
            T_Sql = "Select * From tran_det_tmp Where SER_NO = '" & Replace(Trim(PrtBill_SerNo), "'", "''") & "' and INVALID = 0 and m_item= '" & Replace(cds3.Tables(0).Rows(I).Item("m_item").ToString, "'", "''") & "'  and flavor_item > 0  "
            Main_Form.fOraCon.SELECT_SQL_Execute(cds33, T_Sql)
            If cds33.Tables(0).Rows.Count = 0 Then
                test_end.Text = ""
                cds33.Clear()
            Else
                test_end.Text = ""
                a = 0
                For a = 0 To cds33.Tables(0).Rows.Count - 1


                    ' Each flavor row's TOTAL_MON is added to the item total, so the label price
                    ' includes any flavor charges.
                    V3SPRICE = Val(V3SPRICE) + Val(formatClearDOT(cds33.Tables(0).Rows(a).Item("TOTAL_MON").ToString))
                    T_Sql = "Select * From flavor_id_def Where flavor_id='" & Replace(cds33.Tables(0).Rows(a).Item("flavor_id").ToString, "'", "''") & "'  "
                    Main_Form.fOraCon.SELECT_SQL_Execute(cds4, T_Sql)


                    ' test_end.Text serves as the buffer for the flavor line. The first
                    ' description gets a leading space and later ones are joined with "/", giving
                    ' text like " A/B".
                    If test_end.Text = "" Then
                        test_end.Text = test_end.Text & " " & cds4.Tables(0).Rows(0).Item("descpt").ToString
                    Else
                        test_end.Text = test_end.Text & "/" & cds4.Tables(0).Rows(0).Item("descpt").ToString
                    End If
                Next
            End If
            '和flavor_id_def比對 end

            '有無拆單該項目拆單 start
            If V3SPRICE = 0 Then
            Else
                ' The combined total is divided by the item quantity to get a per-unit price. For
                ' example, TOTAL_MON 120 for 2 units plus a flavor row of 20 gives 140 / 2 = 70 on
                ' each label. A zero total skips the division.
                V3SPRICE = Val(V3SPRICE) / Val(formatClearDOT(format0(cds3.Tables(0).Rows(I).Item("amount").ToString)))
            End If


            '有無拆單該項目拆單 end

            For jj = 1 To Val(formatClearDOT(format0(cds3.Tables(0).Rows(I).Item("amount").ToString)))

                ' One label is printed per unit ordered, so an item with amount 3 triggers three
                ' Print calls with the same name, price and flavors.
                allmountnow = Val(allmountnow) + 1 '印到第幾張

                With PrintDocument2.PrinterSettings
                    .PrinterName = end_prt
                End With
                ' StandardPrintController prints without the progress dialog that the default
                ' print controller shows.
                PrintDocument2.PrintController = _
                New StandardPrintController
                PrintDocument2.Print()
            Next
        Next
    End Sub
    ''' <summary>
    ''' Draws one label per call from the form-level values set by pay_up2_END. HasMorePages is
    ''' never set, so each Print call yields a single page. Lines are stacked downward from the top
    ''' edge, and each sits below the previous one by the height of the font that drew it plus a
    ''' small gap.
    ''' </summary>
    Private Sub PrintDocument2_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument2.PrintPage
        Dim i As Integer
        Dim cds3 As New DataSet
        Dim CDS33 As New DataSet
        Dim cds4 As New DataSet

        Dim y_Point As Single
        Dim X_Point As Single
        Dim Left_Margin As Single
        Dim Top_Margin As Single

        Dim strText As String
        Dim Yposition As Single = 0
        Dim font As System.Drawing.Font
        Dim Line_Height As Single = 0

        Dim X6_Title As Double
        Dim X7_Title As Double

        i = 0
        Left_Margin = e.MarginBounds.Left   '列印區域左上方位置
        Top_Margin = e.MarginBounds.Top   '
        strText = Nothing

        '主單位  
        X_Point = 20
        ' Page margins are not applied: Top_Margin is forced to 0, so drawing starts at the very
        ' top of the page.
        Top_Margin = 0
        X6_Title = 0
        X7_Title = 0
        font = New System.Drawing.Font("細明體", 10) '設定字型
        font.Dispose()
        font = New System.Drawing.Font("細明體", 8, Drawing.FontStyle.Bold)

        i = 0


        e.Graphics.DrawString("單號: " + PrtBill_SerNo, font, Brushes.Black, X_Point, Yposition, New StringFormat)
        i = i + 1

        'itme name
        If Len(V3NAME) > 6 Then
            ' Longer names get a smaller font to fit the label. Names over 10 characters use 8 pt,
            ' 7 to 10 characters use 10 pt, and 6 or fewer use 12 pt, so a three-character name
            ' prints at 12 pt.
            If Len(V3NAME) > 10 Then
                ' The offset uses the height of the font that drew the previous line, which is why
                ' GetHeight is read before that font is disposed and replaced.
                Yposition = Yposition + Top_Margin + font.GetHeight(e.Graphics) + 3
                font.Dispose()
                font = New System.Drawing.Font("細明體", 8, Drawing.FontStyle.Bold)
                e.Graphics.DrawString(V3NAME, font, Brushes.Black, X_Point, Yposition, New StringFormat)
                i = i + 1
            Else
                Yposition = Yposition + Top_Margin + font.GetHeight(e.Graphics) + 3
                font.Dispose()
                font = New System.Drawing.Font("細明體", 10, Drawing.FontStyle.Bold)
                e.Graphics.DrawString(V3NAME, font, Brushes.Black, X_Point, Yposition, New StringFormat)
                i = i + 1
            End If
        Else
            Yposition = Yposition + Top_Margin + font.GetHeight(e.Graphics) + 2
            font.Dispose()
            font = New System.Drawing.Font("細明體", 12, Drawing.FontStyle.Bold)
            e.Graphics.DrawString(V3NAME, font, Brushes.Black, X_Point, Yposition, New StringFormat)
            i = i + 1
        End If
        Yposition = Yposition + Top_Margin + font.GetHeight(e.Graphics) + 2
        font.Dispose()
        font = New System.Drawing.Font("細明體", 10, Drawing.FontStyle.Bold)
        e.Graphics.DrawString("$" + V3SPRICE, font, Brushes.Black, X_Point, Yposition, New StringFormat)
        i = i + 1

        X_Point = 10
        Yposition = Yposition + Top_Margin + font.GetHeight(e.Graphics) + 2
        font.Dispose()
        font = New System.Drawing.Font("細明體", 8, Drawing.FontStyle.Bold)
        e.Graphics.DrawString(test_end.Text, font, Brushes.Black, X_Point, Yposition, New StringFormat)
        i = i + 1

        X_Point = 15
        ' A wider gap of 6 separates the flavor line from the delivery phone footer.
        Yposition = Yposition + Top_Margin + font.GetHeight(e.Graphics) + 6
        font.Dispose()
        font = New System.Drawing.Font("細明體", 8, Drawing.FontStyle.Bold)
        e.Graphics.DrawString("外送專線:" + strTEL, font, Brushes.Black, X_Point, Yposition, New StringFormat)
        i = i + 1
        font.Dispose()
    End Sub

    '水庫部再列印
    Private Sub pay_up_END()
        Dim T_Kind As String
        Dim T_prt As String
        Dim end_prt As String

        End_prt = ""
        T_Kind = ""

        For Each T_Prt In PrinterSettings.InstalledPrinters
            ' PrintDocument1 is sent only to the printer named by the trimmed print_hot_name. If
            ' that printer is not installed, nothing prints.
            If T_prt = Trim(print_hot_name) Then
                end_prt = T_prt
                Exit For
            End If
        Next
        If end_prt = "" Then
            Exit Sub
        End If


        With PrintDocument1.PrinterSettings
            .PrinterName = end_prt
        End With
        PrintDocument1.PrintController = _
        New StandardPrintController


        PrintDocument1.Print()
    End Sub


End Class
