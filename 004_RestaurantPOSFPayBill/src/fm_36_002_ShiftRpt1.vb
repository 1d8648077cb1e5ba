''' <summary>
''' Shows the cash-register profit and loss report for one shift and lets the user correct, rebuild
''' and print it. Assigned_Shift must be set before the form loads, because every query filters on
''' it. Refresh_ShiftRpt_Data fills both summary grids from one SHIFT_RPT1 table and fills the
''' transaction grid from TRAN_MAS. Choosing a transaction then loads its TRAN_DET lines. Edits to
''' the summary recompute the derived amounts and write the stored ones back. Rebuilding and
''' printing both go through the same refresh query, which rpt_sqlstr keeps.
''' </summary>
Public Class fm_36_002_ShiftRpt1

    ''' <summary>
    ''' Set by the caller before Load. Each query doubles its single quotes so that it can be
    ''' embedded as a SQL string literal.
    ''' </summary>
    Public Assigned_Shift As String
    ''' <summary>
    ''' Filled by Refresh_ShiftRpt_Data with the earliest and latest TRAN_MAS login time of the
    ''' shift, as yyyy/MM/dd HH:mm:ss text.
    ''' </summary>
    Dim St_Time As String
    Dim Ed_Time As String
    ''' <summary>
    ''' Holds the summary query from the last refresh, so printing reruns exactly the query behind
    ''' the grids.
    ''' </summary>
    Dim rpt_sqlstr As String
    ''' <summary>
    ''' Shift label passed to the report's QueryStr parameter.
    ''' </summary>
    Dim temp_QueryStr As String = ""
    '目前權限控管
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

    ''' <summary>
    ''' Releases the form's resources once it has closed.
    ''' </summary>
    Private Sub fm_36_002_ShiftRpt1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_36_002_ShiftRpt1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data is loaded before the privilege check, so users without edit rights still see the
        ' report. They just cannot change it.
        Call Refresh_ShiftRpt_Data()

        '檢查權限-開放"重新計算"權限
        Get_Priv("P1-13-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Remake.Visible = pbEdit
        btn_Print.Visible = pbPrint

        ' Without edit rights the summary grid is made read-only, so its CellEndEdit handler
        ' cannot fire from user edits. The rebuild button is also hidden.
        If pbEdit = False Then
            Dim fm_AlertMessage As New fm_Message(0, "無修改權限，請先開放權限!!!", 0)
            fm_AlertMessage.ShowDialog()
            grd_ShiftRpt1_2.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Reloads the detail grid for the selected transaction. It matches the shift, the login time
    ''' to the second and the serial number, and keeps only valid lines whose S_ITEM is 0.
    ''' </summary>
    Private Sub grd_TranMas_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_Rpt1_TranMas.SelectionChanged
        Dim i As Integer
        Dim ds_Rpt1_TranDet As New DataSet
        Dim ds_Rpt1_FLAVOR_ID_DEF As New DataSet
        Dim ds_Rpt1_TRAN_CLASS_DEF As New DataSet
        Dim Query As String

        grd_Rpt1_TranDet.Rows.Clear()
        ' With no transactions the detail grid simply stays cleared.
        If grd_Rpt1_TranMas.Rows.Count = 0 Then Exit Sub

        If IsDBNull(grd_Rpt1_TranMas.CurrentRow) = False Then
            Query = "Select LOGIN_TIME,SER_NO,PRD_ID,PRD_NAME,PRICE,AMOUNT,M_ITEM,S_ITEM,FLAVOR_ITEM,FLAVOR_ID,DISC_MON,DIF_MON,TOTAL_MON,TRAN_CLASS " & _
                    " From TRAN_DET Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' " & _
                    " And LOGIN_TIME = To_Date('" & Format(grd_Rpt1_TranMas.CurrentRow.Cells("Rpt1_TranMas_LOGIN_TIME").Value, "yyyy/MM/dd HH:mm:ss") & "','yyyy/mm/dd hh24:mi:ss')" & _
                    " And SER_NO = " & grd_Rpt1_TranMas.CurrentRow.Cells("Rpt1_TranMas_SER_NO").Value & " " & _
                    " And S_ITEM = 0 And INVALID = 0 Order By M_TABLE_NO, S_TABLE_NO, M_ITEM, FLAVOR_ITEM "

            Main_Form.fOraCon.SELECT_SQL_Execute(ds_Rpt1_TranDet, Query)

            ' Grid row i is filled from result row i. This relies on the grid having been cleared
            ' at the start of the handler.
            For i = 0 To ds_Rpt1_TranDet.Tables(0).Rows.Count - 1
                grd_Rpt1_TranDet.Rows.Add()
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_LOGIN_TIME").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("LOGIN_TIME")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_SER_NO").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("SER_NO")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_PRD_ID").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("PRD_ID")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_PRD_NAME").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("PRD_NAME")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_PRICE").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("PRICE")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_AMOUNT").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("AMOUNT")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_FLAVOR_ITEM").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("FLAVOR_ITEM")

                If IsDBNull(ds_Rpt1_TranDet.Tables(0).Rows(i).Item("FLAVOR_ID")) = False Then
                    ' Replaces the flavor id with its FLAVOR_ID_DEF description, taken from the
                    ' first returned row. A null description shows as empty text.
                    Query = "Select DESCPT From FLAVOR_ID_DEF Where FLAVOR_ID = '" & Replace(CStr(ds_Rpt1_TranDet.Tables(0).Rows(i).Item("FLAVOR_ID")), "'", "''") & "'"
                    Main_Form.fOraCon.SELECT_SQL_Execute(ds_Rpt1_FLAVOR_ID_DEF, Query)
                    If IsDBNull(ds_Rpt1_FLAVOR_ID_DEF.Tables(0).Rows(0).Item("DESCPT")) = False Then
                        grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_FLAVOR_ID").Value = ds_Rpt1_FLAVOR_ID_DEF.Tables(0).Rows(0).Item("DESCPT")
                    Else
                        grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_FLAVOR_ID").Value = ""
                    End If
                    ' The same DataSet is reused for every detail line, so it is emptied after
                    ' each lookup.
                    ds_Rpt1_FLAVOR_ID_DEF.Clear()
                Else
                    grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_FLAVOR_ID").Value = ""
                End If

                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_DISC_MON").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("DISC_MON")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_DIF_MON").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("DIF_MON")
                grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_TOTAL_MON").Value = ds_Rpt1_TranDet.Tables(0).Rows(i).Item("TOTAL_MON")

                If IsDBNull(ds_Rpt1_TranDet.Tables(0).Rows(i).Item("TRAN_CLASS")) = False Then
                    ' TRAN_CLASS is numeric, so it is concatenated without quotes. Its description
                    ' is then looked up the same way as the flavor description.
                    Query = "Select DESCPT From TRAN_CLASS_DEF Where TRAN_CLASS = " & ds_Rpt1_TranDet.Tables(0).Rows(i).Item("TRAN_CLASS") & ""
                    Main_Form.fOraCon.SELECT_SQL_Execute(ds_Rpt1_TRAN_CLASS_DEF, Query)
                    If IsDBNull(ds_Rpt1_TRAN_CLASS_DEF.Tables(0).Rows(0).Item("DESCPT")) = False Then
                        grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_TRAN_CLASS").Value = ds_Rpt1_TRAN_CLASS_DEF.Tables(0).Rows(0).Item("DESCPT")
                    Else
                        grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_TRAN_CLASS").Value = ""
                    End If
                    ds_Rpt1_TRAN_CLASS_DEF.Clear()
                Else
                    grd_Rpt1_TranDet.Rows(i).Cells("Rpt1_TranDet_TRAN_CLASS").Value = ""
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Recomputes and saves a summary row after the user edits one of its three stored columns.
    ''' </summary>
    Private Sub grd_ShiftRpt1_2_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grd_ShiftRpt1_2.CellEndEdit
        Dim creditcard_mon As Integer = 0
        Dim vip_disc_mon As Integer = 0
        Dim ticket_mon As Integer = 0
        Dim credit_cd_mon As Integer = 0
        Dim exceed_ticket As Integer = 0
        Dim bill_disc_mon As Integer = 0
        Dim actual_mon As Integer = 0
        Dim income As Integer = 0
        Dim balance As Integer = 0
        Dim Query As String
        Dim tran As System.Data.OleDb.OleDbTransaction
        '當實補現金、票券時，自動計算餘額及各欄位總和
        ' The stored columns CREDIT_CD_MON, TICKET_MON and INCOME are grid columns 6, 7 and 13.
        If e.ColumnIndex = 6 Or e.ColumnIndex = 7 Or e.ColumnIndex = 13 Then
            ' Despite its name, creditcard_mon holds the row's TOTAL_MON, which is the starting
            ' amount of the formula below.
            creditcard_mon = Int(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_TOTAL_MON").Value))
            vip_disc_mon = Int(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_VIP_DISC_MON").Value))
            ticket_mon = Int(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_TICKET_MON").Value))
            credit_cd_mon = Int(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_CREDIT_CD_MON").Value))
            exceed_ticket = Int(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_EXCEED_TICKET").Value))
            income = Int(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_INCOME").Value))
            ' BILL_DISC_MON is read from the bound DataRowView rather than from a grid cell.
            bill_disc_mon = Int(Trim(CType(grd_ShiftRpt1_2.CurrentRow.DataBoundItem, DataRowView).Item("BILL_DISC_MON")))

            ' Example: TOTAL_MON 1000, VIP 100, ticket 200, card 300, exceeded ticket 50 and bill
            ' discount 20 give 430. With income 500 the balance is 70. Int floors each cell value,
            ' so 12.7 becomes 12.
            actual_mon = creditcard_mon - vip_disc_mon - ticket_mon - credit_cd_mon + exceed_ticket - bill_disc_mon
            balance = income - actual_mon

            ' The formula matches the ACTUAL_MON and BALANCE expressions in the refresh query, so
            ' the grid agrees with what a reload would show.
            grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_ACTUAL_MON").Value = actual_mon
            grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_BALANCE").Value = balance
            ' The row is stamped with the fixed user name "SUPER", which the update below also
            ' stores.
            grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_USER_NAME").Value = "SUPER"

            ' Only CREDIT_CD_MON, TICKET_MON, INCOME and USER_NAME are stored. ACTUAL_MON and
            ' BALANCE are always derived again by the refresh query.
            tran = Main_Form.fOraCon.OraCon.BeginTransaction
            Try
                Query = "Update SHIFT_RPT1 " & _
                        "Set CREDIT_CD_MON = " & credit_cd_mon & "," & _
                            " TICKET_MON = " & ticket_mon & "," & _
                            " INCOME = " & income & "," & _
                            " USER_NAME = '" & Replace(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_USER_NAME").Value), "'", "''") & "' " & _
                            " Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "'" & _
                            " And COUNTER_No = " & Int(Trim(grd_ShiftRpt1_2.CurrentRow.Cells("Rpt1_2_COUNTER_NO").Value))

                Main_Form.fOraCon.UPDATE_SQL_TExecute(Query, tran)
                tran.Commit()
            Catch ex As Exception
                ' On failure the database change is undone. The grid keeps the edited and
                ' recomputed values.
                tran.Rollback()
                Dim fm_AlertMessage As New fm_Message(2, "請連絡系統人員" + ex.Message, 0)
                fm_AlertMessage.ShowDialog()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Colors detail rows. Rows with FLAVOR_ITEM 0 get light-green cells and the others white. A
    ''' row with a nonzero S_ITEM changes the whole grid's default back color instead.
    ''' </summary>
    Private Sub grd_Rpt1_TranDet_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles grd_Rpt1_TranDet.RowPostPaint
        If e.RowIndex < 0 Then Exit Sub

        If grd_Rpt1_TranDet.Rows.Item(e.RowIndex).Cells("Rpt1_TranDet_S_ITEM").Value <> 0 Then
            grd_Rpt1_TranDet.DefaultCellStyle.BackColor = SystemColors.InactiveCaptionText
            Exit Sub
        Else
            If grd_Rpt1_TranDet.Rows.Item(e.RowIndex).Cells("Rpt1_TranDet_FLAVOR_ITEM").Value = 0 Then
                Dim Current_Row As DataGridViewRow = grd_Rpt1_TranDet.Rows(e.RowIndex)

                For Each Current_Cell As DataGridViewCell In Current_Row.Cells
                    Current_Cell.Style.BackColor = Color.LightGreen
                Next

            Else
                Dim Current_Row As DataGridViewRow = grd_Rpt1_TranDet.Rows(e.RowIndex)

                For Each Current_Cell As DataGridViewCell In Current_Row.Cells
                    Current_Cell.Style.BackColor = Color.White
                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes the shift's SHIFT_RPT1 rows and regenerates them with Create_ShiftRpt1_Data in one
    ''' transaction. A failed rebuild therefore leaves the old rows in place.
    ''' </summary>
    Private Sub btn_Remake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Remake.Click
        Dim tran As System.Data.OleDb.OleDbTransaction
        Dim Query As String

        tran = Main_Form.fOraCon.OraCon.BeginTransaction

        Try
            Query = "Delete From SHIFT_RPT1 Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "'"
            Main_Form.fOraCon.DELETE_SQL_TExecute(Query, tran)

            Create_ShiftRpt1_Data(Assigned_Shift, tran)

            tran.Commit()
            ' The refresh runs only after the commit, so the grids show the committed rows.
            Refresh_ShiftRpt_Data()
            Dim fm_AlertMessage As New fm_Message(0, "班別：" & Assigned_Shift & "，收銀機盈虧班報表，重建完成!!!", 0)
            fm_AlertMessage.ShowDialog()
        Catch ex As Exception
            ' An error raised after a successful commit, such as from the refresh, also lands
            ' here. In that case the transaction no longer has a connection and no rollback is
            ' tried.
            If tran.Connection IsNot Nothing Then tran.Rollback()
            Dim fm_AlertMessage As New fm_Message(2, "請連絡系統人員" + ex.Message, 0)
            fm_AlertMessage.ShowDialog()
        End Try
    End Sub
    ''' <summary>
    ''' Loads the shift's time range, the per-counter summary and the transaction list. It also
    ''' records the summary query for printing.
    ''' </summary>
    Private Sub Refresh_ShiftRpt_Data()
        Dim ds_SFL As New DataSet
        Dim ds_Tran_Mas As New DataSet
        Dim ds_ShiftRpt1_1 As New DataSet
        Dim ds_ShiftRpt1_2 As New DataSet
        Dim ds_Rpt1_TranMas As DataSet
        Dim ds_Rpt1_TranDet As DataSet
        Dim Query As String

        ds_Rpt1_TranMas = New DataSet
        ds_Rpt1_TranDet = New DataSet

        ' MIN and MAX of LOGIN_TIME give the first and last transaction of the shift.
        Query = "Select Max(LOGIN_TIME) As End_Time, Min(LOGIN_TIME) As Start_Time From TRAN_MAS  Where Shift = '" & Replace(Assigned_Shift, "'", "''") & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_SFL, Query)
        St_Time = Format(ds_SFL.Tables(0).Rows(0).Item("Start_Time"), "yyyy/MM/dd HH:mm:ss")
        Ed_Time = Format(ds_SFL.Tables(0).Rows(0).Item("End_Time"), "yyyy/MM/dd HH:mm:ss")
        ds_SFL.Clear()

        lbl_Title.Text = "班別：" & Assigned_Shift & " - 收銀機盈虧班報表"

        ' ACTUAL_MON and BALANCE are computed in SQL with the same formula as CellEndEdit.
        ' Example: TOTAL_MON 500, VIP 0, ticket 100, card 150, exceeded ticket 0 and bill discount
        ' 0 give 250. With income 260 the balance is 10.
        Query = "Select COUNTER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,SERVICE_FEE,TOTAL_MON,VIP_DISC_MON,CREDIT_CD_MON,TICKET_MON,EXCEED_TICKET,NUMBER_MON,INCOME,USER_NAME, " & _
                "BILL_DISC_MON, (TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET-BILL_DISC_MON) AS ACTUAL_MON,(INCOME-(TOTAL_MON - VIP_DISC_MON - TICKET_MON - CREDIT_CD_MON + EXCEED_TICKET-BILL_DISC_MON)) As BALANCE " & _
                " From SHIFT_RPT1 Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' Order By COUNTER_NO "
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_ShiftRpt1_1, Query)
        grd_ShiftRpt1_1.DataSource = ds_ShiftRpt1_1.Tables(0)
        ' Both summary grids are bound to the same DataTable, so they present the same rows.
        grd_ShiftRpt1_2.DataSource = grd_ShiftRpt1_1.DataSource

        ' Printing reruns this text, so the printout reflects the database at print time,
        ' including committed edits.
        rpt_sqlstr = Query
        temp_QueryStr = "班別:" & Assigned_Shift

        ' Only valid transactions are listed. Binding them makes the current row's
        ' SelectionChanged fill the detail grid.
        Query = "Select COUNTER_NO,SER_NO,MON1,TOTAL_DISC_MON,TOTAL_DIF_MON,VIP_DISC_MON,SERVICE_FEE,TOTAL_MON,TICKET_MON,CREDIT_CD_MON,EXCEED_TICKET,RCPT_NUMBER,LOGIN_TIME,BILL_DISC_MON " & _
                "  From TRAN_MAS Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' And INVALID = 0 Order By COUNTER_NO, SER_NO "
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_Rpt1_TranMas, Query)

        grd_Rpt1_TranMas.DataSource = ds_Rpt1_TranMas.Tables(0)
    End Sub

    ''' <summary>
    ''' Prints the summary report for the shift on the default printer.
    ''' </summary>
    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim ds_print As New DataSet
        Dim rptdoc As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Dim str_rptfile As String = ""
        Dim paramField As CrystalDecisions.Shared.ParameterDiscreteValue
        Dim currentParameterValues As CrystalDecisions.Shared.ParameterValues
        Dim str_Printers As String = ""
        Dim defaultPrinterName As String = ""

        '收銀機盈虧班報表(含明細)
        If grd_ShiftRpt1_1.Rows.Count <= 0 Then Exit Sub

        ' Printing stops with a message when no default printer is found. Otherwise the printer's
        ' name is shown before printing.
        If Get_InstalledPrinters_Info(str_Printers, defaultPrinterName) = True Then
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" + defaultPrinterName + "」")
        Else
            Dim fm_AlertMessage As New fm_Message(0, "查無預設印表機!!!", 0)
            fm_AlertMessage.ShowDialog()
            Exit Sub
        End If

        ' The report file name is appended directly to Rpt_Pwd, so that value must already end
        ' with a path separator.
        str_rptfile = Rpt_Pwd & "RPT_36_002_ShiftRpt1_RPT.rpt"

        rptdoc.Load(str_rptfile)

        ' Re-executes the stored summary query rather than reusing the grid's table.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds_print, rpt_sqlstr)

        rptdoc.SetDataSource(ds_print.Tables(0))

        paramField = New CrystalDecisions.Shared.ParameterDiscreteValue()
        paramField.Value = temp_QueryStr

        currentParameterValues = New CrystalDecisions.Shared.ParameterValues()
        currentParameterValues.Add(paramField)

        ' The shift label goes into the report's QueryStr parameter.
        rptdoc.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(currentParameterValues)

        ' Prints one copy, not collated. Start and end page 0 print all pages.
        rptdoc.PrintToPrinter(1, False, 0, 0)
        rptdoc.Close()
        rptdoc.Dispose()
        ds_print = Nothing
    End Sub
End Class
