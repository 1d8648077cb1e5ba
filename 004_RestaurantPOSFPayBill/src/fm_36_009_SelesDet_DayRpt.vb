''' <summary>
''' Lists the finished, valid transactions for one shift date in a master grid, shows the selected
''' transaction's lines in a detail grid, and prints the master list through a Crystal report. A
''' search builds the master query and runs it through Main_Form.fOraCon. It then keeps that SQL and
''' a date label in two fields, and printing runs the kept SQL again instead of reading the grid, so
''' printing does nothing until a search has run. Choosing a master row queries TRAN_DET using that
''' row's login time and serial number. The cell-formatting handlers replace code columns with
''' descriptions looked up for each cell, and the load handler shows the print button only when
''' Get_Priv grants print rights.
''' </summary>
Public Class fm_36_009_SelesDet_DayRpt
    ''' <summary>
    ''' Shift date as yyyyMMdd; each search sets it, and the detail query reads it again whenever
    ''' the selection changes.
    ''' </summary>
    Public Assigned_Date As String
    Private St_Time As String
    Private Ed_Time As String
    ''' <summary>
    ''' Stays empty until the first search, and the print handler exits while it is empty.
    ''' </summary>
    Private pRCPT_SaleDet_DayRpt_strSQL As String = ""
    ''' <summary>
    ''' Label text that the print handler passes to the report parameter QueryStr.
    ''' </summary>
    Private temp_QueryStr As String = ""


    ''' <summary>
    ''' Get_Priv fills these permission flags on load, and only pbPrint is read in this form.
    ''' </summary>
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub fm_36_009_SelesDet_DayRpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub

    Private Sub btn_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Search.Click
        Dim pDs As DataSet
        pDs = New DataSet
        Dim TempStr As String

        ' The pattern below, date plus "_%", matches shift codes that begin with these eight
        ' digits and have at least one more character, because _ needs one character and % allows
        ' any number after it.
        Assigned_Date = Format(dtp_ShiftDate.Value, "yyyyMMdd")

        ' Keeps only rows that are finished and not invalid, sorted by login time and then serial,
        ' so the grid and the printout come out in the same order.
        TempStr = "Select LOGIN_TIME,SER_NO,COUNTER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON,BILL_DISC_MON,SERVICE_FEE,TOTAL_MON,CREDIT_CD_MON,CREDIT_MON,TICKET_MON,EXCEED_TICKET,TAKEOUT,RCPT_NUMBER " & _
                  " From TRAN_MAS " & _
                  "Where SHIFT Like '" & Me.Assigned_Date & "_%'  And INVALID = 0 And FINISHED = 1 " & _
                  "Order By LOGIN_TIME, SER_NO "

        Main_Form.fOraCon.SELECT_SQL_Execute(pDs, TempStr)
        grd_TranMas.DataSource = pDs.Tables(0)


        ' Kept so that printing repeats exactly this query; the label goes to the report's
        ' QueryStr parameter.
        pRCPT_SaleDet_DayRpt_strSQL = TempStr
        temp_QueryStr = "班別日期: " & Assigned_Date

        ' An empty result still binds an empty table, so the grid is cleared before the message
        ' appears.
        If grd_TranMas.Rows.Count = 0 Then
            Dim pfrm_Message As New fm_Message(0, "查無符合條件資料!!!", 0)
            pfrm_Message.ShowDialog()
            Exit Sub
        End If
    End Sub

    Private Sub grd_TranMas_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_TranMas.CellFormatting
        Dim pDs As DataSet
        Dim Custom_Data As String
        pDs = New DataSet
        '外帶別----------------------------------------------------------------------------------------------------------
        If e.ColumnIndex = 13 AndAlso Trim(e.Value.ToString) <> "" Then
            ' A nonblank code in column 13 is swapped for its TAKEOUT_DEF description, and a blank
            ' one is left alone; the lookup runs again each time the cell is formatted. Single
            ' quotes are doubled so the value fits inside the SQL literal.
            Custom_Data = "Select DESCPT From TAKEOUT_DEF Where TAKEOUT = '" & Replace(e.Value.ToString, "'", "''") & "'"
            Main_Form.fOraCon.SELECT_SQL_Execute(pDs, Custom_Data)
            ' Reads only the first returned row, and a null DESCPT is shown as blank.
            If Not IsDBNull(pDs.Tables(0).Rows(0).Item("DESCPT")) Then
                e.Value = pDs.Tables(0).Rows(0).Item("DESCPT")
            Else
                e.Value = ""
            End If
            pDs.Clear()
        End If
    End Sub


    Private Sub grd_TranMas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_TranMas.SelectionChanged
        Dim TempStr As String
        Dim pDs As DataSet
        pDs = New DataSet
        If grd_TranMas.Rows.Count = 0 Then
            Exit Sub
        End If
        If grd_TranMas.Rows.Count = 0 Then
            Exit Sub
        End If
        ' Mono's grid, unlike .NET's, makes no row current when it is filled again; the code reads CurrentRow.
        If grd_TranMas.CurrentCell Is Nothing Then grd_TranMas.CurrentCell = grd_TranMas(0, 0)


        If Not IsDBNull(grd_TranMas.CurrentRow) Then
            ' Matches the shift date as a plain prefix, the exact login time formatted to the
            ' second and turned back with To_Date (the yyyy/MM/dd HH:mm:ss text fits the
            ' yyyy/mm/dd hh24:mi:ss mask), and the trimmed serial with its quotes doubled. S_ITEM
            ' = 0 keeps only the top-level lines.
            TempStr = "Select LOGIN_TIME,SER_NO,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,PRICE,AMOUNT,FLAVOR_ITEM,FLAVOR_ID,DISC_MON,DIF_MON,TOTAL_MON,TRAN_CLASS,COMBO_FLAG " & _
                  " From TRAN_DET " & _
                   "Where SHIFT LIKE '" & Me.Assigned_Date & "%' " & _
                    " And LOGIN_TIME = To_Date('" & Format(grd_TranMas.CurrentRow.Cells("TranMas_LOGIN_TIME").Value, "yyyy/MM/dd HH:mm:ss") & "','yyyy/mm/dd hh24:mi:ss') " & _
                    "And SER_NO = '" & Replace(Trim(grd_TranMas.CurrentRow.Cells("TranMas_SER_NO").Value), "'", "''") & "' " & _
                    " And S_ITEM = 0 And INVALID = 0 " & _
                  "Order By M_TABLE_NO, S_TABLE_NO, M_ITEM "

            Main_Form.fOraCon.SELECT_SQL_Execute(pDs, TempStr)
            grd_TranDet.DataSource = pDs.Tables(0)
        End If

    End Sub

    Private Sub grd_TranDet_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_TranDet.CellFormatting
        Dim pDs As DataSet
        Dim Custom_Data As String
        pDs = New DataSet
        If e.ColumnIndex = 13 Then
            If Trim(e.Value.ToString) <> "" Then
                ' Column 13 matches TRAN_CLASS in the detail SELECT order, and its code is
                ' replaced by the TRAN_CLASS_DEF description.
                Custom_Data = "Select DESCPT From TRAN_CLASS_DEF Where TRAN_CLASS = '" & Replace(e.Value.ToString, "'", "''") & "'"
                Main_Form.fOraCon.SELECT_SQL_Execute(pDs, Custom_Data)
                If Not IsDBNull(pDs.Tables(0).Rows(0).Item("DESCPT")) Then
                    e.Value = pDs.Tables(0).Rows(0).Item("DESCPT")
                Else
                    e.Value = ""
                End If
                pDs.Clear()
            End If
        ElseIf e.ColumnIndex = 14 Then
            ' Column 14 matches COMBO_FLAG; a value of 1 shows the yes text and any other value
            ' shows the no text.
            If e.Value = 1 Then
                e.Value = "是"
            Else
                e.Value = "否"
            End If
        End If
    End Sub


    Private Sub grd_TranDet_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles grd_TranDet.RowPostPaint
        If (e.RowIndex < 0) Then
            Exit Sub
        End If

        ' A nonzero S_ITEM changes the grid's default back colour. A top-level row with
        ' FLAVOR_ITEM 0 has each of its cells painted light green, and any other row is painted
        ' white.
        If grd_TranDet.Rows(e.RowIndex).Cells("TranDet_S_ITEM").Value <> 0 Then
            grd_TranDet.DefaultCellStyle.BackColor = SystemColors.InactiveCaptionText
        ElseIf grd_TranDet.Rows(e.RowIndex).Cells("TranDet_FLAVOR_ITEM").Value = 0 Then
            For Each Temp_Cell As DataGridViewCell In grd_TranDet.Rows(e.RowIndex).Cells
                Temp_Cell.Style.BackColor = Color.LightGreen
            Next
        Else
            For Each Temp_Cell As DataGridViewCell In grd_TranDet.Rows(e.RowIndex).Cells
                Temp_Cell.Style.BackColor = Color.White
            Next
        End If
    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim pDs As DataSet
        Dim rep As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        pDs = New DataSet

        Dim RptFile As String = ""        '報表檔名
        Dim Printer_Name As String = ""  '印表機名稱
        Dim DefaultPrint As String = ""

        Dim myParameterDiscreteValue As CrystalDecisions.Shared.ParameterDiscreteValue
        Dim myParameterValues As CrystalDecisions.Shared.ParameterValues

        If pRCPT_SaleDet_DayRpt_strSQL = "" Then
            Exit Sub
        End If

        ' Fills the printer names by reference; on success it shows the default printer's name,
        ' and otherwise it stops before loading the report.
        If [GLOBAL].Get_InstalledPrinters_Info(Printer_Name, DefaultPrint) Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" + DefaultPrint + "」")
        Else
            Dim pfrm_Message As New fm_Message(0, "查無預設印表機!!!", 0)
            pfrm_Message.ShowDialog()
            Exit Sub
        End If


        '報表所在的位置+報表檔名
        RptFile = [GLOBAL].Rpt_Pwd + "RPT_36_009_SelesDet_DayRPT.rpt"

        rep.Load(RptFile)
        ' Runs the kept SQL again, so the report shows the database's current rows, not the
        ' grid's.
        Main_Form.fOraCon.SELECT_SQL_Execute(pDs, pRCPT_SaleDet_DayRpt_strSQL)
        rep.SetDataSource(pDs.Tables(0))

        myParameterDiscreteValue = New CrystalDecisions.Shared.ParameterDiscreteValue
        myParameterDiscreteValue.Value = temp_QueryStr
        ' Creates new ParameterValues and adds a discrete to it
        myParameterValues = New CrystalDecisions.Shared.ParameterValues
        myParameterValues.Add(myParameterDiscreteValue)
        ' Sets current value on report
        rep.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(myParameterValues)

        ' Prints one uncollated copy, and the start and end pages of 0 ask for every page.
        rep.PrintToPrinter(1, False, 0, 0)
        rep.Close()
        rep.Dispose()

        pDs = Nothing
    End Sub

    Private Sub fm_36_009_SelesDet_DayRpt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '權限--------------------------------------------------------------
        '取得權限
        Get_Priv("P1-20-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        ' The print button stays hidden unless the user's "P1-20-01" rights include printing.
        btn_Print.Visible = pbPrint
        '------------------------------------------------------------------
    End Sub
End Class
