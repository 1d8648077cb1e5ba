' Shows a product sales summary for one shift and lets the user drill down from a product to its
' transaction lines and combo sub-items. Assigned_Shift must be set by the caller before the form
' loads, since every query filters on it with single quotes doubled. Load fills the summary grid
' from SHIFT_RPT2 and saves that query and a title string, which printing reuses. Rebuilding
' deletes the shift's summary rows and recomputes them inside one transaction. After a successful
' commit it reloads the grid.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Public Class fm_36_003_ShiftRpt2
    Dim rpt_sqlstr As String
    Dim temp_QueryStr As String = ""
    ''' <summary>
    ''' Must be set before Load runs, because Refresh_ShiftRpt_Data reads it immediately.
    ''' </summary>
    Public Assigned_Shift As String
    ''' <summary>
    ''' Filled in Refresh_ShiftRpt_Data with the earliest and latest TRAN_MAS login times of the
    ''' shift, formatted as yyyy/MM/dd HH:mm:ss.
    ''' </summary>
    Dim St_Time, Ed_Time As String

    Dim pbInsert As Boolean '新增權限
    Dim pbEdit As Boolean '修改權限
    Dim pbDelete As Boolean '刪除權限
    Dim pbExec As Boolean '執行權限
    Dim pbPrint As Boolean '列印權限
    Dim pbTrans As Boolean '交易執行權限
    Dim pbEmail As Boolean '傳送郵件權限

    Private Sub fm_36_003_ShiftRpt2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_36_003_ShiftRpt2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs before the privilege lookup, so the summary grid is filled whatever rights the user
        ' has.
        Refresh_ShiftRpt_Data()

        '讀取權限資料
        Call [GLOBAL].Get_Priv("P1-14-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)

        ' Rebuild needs the edit right and printing needs the print right of function P1-14-01.
        btn_Remake.Visible = pbEdit
        btn_Print.Visible = pbPrint

    End Sub

    Private Sub grd_Rpt2_TranDet_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim ds1 As New DataSet
        Dim SQLStr As String

        If grd_Rpt2_TranDet.Rows.Count = 0 Then
            Exit Sub
        End If

        If Not IsDBNull(grd_Rpt2_TranDet.CurrentRow) Then

            ' Selects the combo sub-items (S_ITEM > 0, COMBO_FLAG = 1) of the current detail row's
            ' main item. The row is identified by shift, login time, SER_NO and M_ITEM. The login
            ' time is formatted to whole seconds, and To_Date parses it with the matching Oracle
            ' mask so that the equality test lines up. SER_NO and M_ITEM are appended without
            ' quotes as numbers.
            SQLStr = "Select LOGIN_TIME,SER_NO,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,DISC_MON,DIF_MON " & _
            " From TRAN_DET Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' " & _
            " And LOGIN_TIME = To_Date('" & Format(grd_Rpt2_TranDet.CurrentRow.Cells("Rpt2_Trandet_LOGIN_TIME").Value, "yyyy/MM/dd HH:mm:ss") & "','yyyy/mm/dd hh24:mi:ss')" & _
            " And SER_NO = " & grd_Rpt2_TranDet.CurrentRow.Cells("Rpt2_Trandet_SER_NO").Value & " " & _
            " And M_ITEM = " & grd_Rpt2_TranDet.CurrentRow.Cells("Rpt2_Trandet_MITM").Value & " " & _
            " And COMBO_FLAG = 1 And INVALID = 0 And S_ITEM > 0 Order By S_ITEM "

            Main_Form.fOraCon.SELECT_SQL_Execute(ds1, SQLStr)

            grd_Rpt2_ComboData.DataSource = ds1.Tables(0)

        End If

    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

    Private Sub grd_Rpt2_TranDet_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_Rpt2_TranDet.CellFormatting

        Dim ds1 As New DataSet

        Dim SQLStr As String

        ' Columns are chosen by position. Column 8 holds a flavor id that is replaced by its
        ' FLAVOR_ID_DEF description, or by an empty string when no description is found. This
        ' event fires for each painted cell, so each visible cell in this column costs one query.
        If e.ColumnIndex = 8 Then
            If Trim(e.Value.ToString) <> "" Then
                SQLStr = "Select DESCPT From FLAVOR_ID_DEF Where FLAVOR_ID = '" & Replace(e.Value.ToString, "'", "''") & "'"
                Main_Form.fOraCon.SELECT_SQL_Execute(ds1, SQLStr)
                If ds1.Tables(0).Rows.Count > 0 AndAlso Not IsDBNull(ds1.Tables(0).Rows(0).Item("DESCPT")) Then
                    e.Value = ds1.Tables(0).Rows(0).Item("DESCPT")
                Else
                    e.Value = ""
                End If

                ds1.Clear()
            End If
        End If

        ' Column 12 holds a transaction class. Convert.ToString turns a null value into an empty
        ' string, so the lookup still runs. The result is blank when nothing matches.
        If e.ColumnIndex = 12 Then

            SQLStr = "Select DESCPT From TRAN_CLASS_DEF Where TRAN_CLASS = '" & Replace(Convert.ToString(e.Value), "'", "''") & "'"

            Main_Form.fOraCon.SELECT_SQL_Execute(ds1, SQLStr)

            If ds1.Tables(0).Rows.Count > 0 AndAlso Not IsDBNull(ds1.Tables(0).Rows(0).Item("DESCPT")) Then
                e.Value = ds1.Tables(0).Rows(0).Item("DESCPT")
            Else
                e.Value = ""
            End If
            ds1.Clear()
        End If

        ' Column 13 shows 是 for the value 1 and 否 for anything else.
        If e.ColumnIndex = 13 Then

            If e.Value = 1 Then
                e.Value = "是"
            Else
                e.Value = "否"
            End If

        End If

    End Sub

    Private Sub grd_Rpt2_TranDet_RowPostPaint(sender As Object, e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles grd_Rpt2_TranDet.RowPostPaint

        '列號要從 0 開始
        If e.RowIndex < 0 Then Exit Sub

        '設定這Row加入的Cell的BackColor(這行之後加入的RowHeader會繼承先前設定的Style)

        If grd_Rpt2_TranDet.Rows(e.RowIndex).Cells("Rpt2_TranDet_SITM").Value <> 0 Then  '如果是套餐的次項餐點則改變顏色
            grd_Rpt2_TranDet.DefaultCellStyle.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        ElseIf grd_Rpt2_TranDet.Rows(e.RowIndex).Cells("Rpt2_TranDet_FLAVOR_ITEM").Value = 0 Then
            Dim X As DataGridViewCell
            For Each X In grd_Rpt2_TranDet.Rows(e.RowIndex).Cells
                X.Style.BackColor = System.Drawing.Color.LightGreen
            Next

        Else
            Dim X As DataGridViewCell
            For Each X In grd_Rpt2_TranDet.Rows(e.RowIndex).Cells
                X.Style.BackColor = System.Drawing.Color.White
            Next
        End If

    End Sub

    Private Sub grd_ShiftRpt2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grd_ShiftRpt2.SelectionChanged
        Dim ds1 As New DataSet
        Dim SQLStr As String

        If grd_ShiftRpt2.Rows.Count = 0 Then
            Exit Sub
        End If

        If Not IsDBNull(grd_ShiftRpt2.CurrentRow) Then

            ' Loads the valid main-item lines (S_ITEM = 0) of the selected product for this shift.
            ' It includes rows at the selected price and zero-priced rows. Sorting by SER_NO,
            ' M_ITEM and FLAVOR_ITEM keeps each order's flavor lines directly after their main
            ' line.
            SQLStr = "Select LOGIN_TIME,SER_NO,M_ITEM,S_ITEM,PRD_ID,PRD_NAME,PRICE,AMOUNT,FLAVOR_ITEM,FLAVOR_ID," & _
            "DISC_MON,DIF_MON,TOTAL_MON,TRAN_CLASS,COMBO_FLAG " & _
            " From TRAN_DET Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "'" & _
            " And PRD_ID ='" & Replace(Trim(grd_ShiftRpt2.CurrentRow.Cells("Rpt2_PRD_ID").Value), "'", "''") & "'" & _
            " And ( PRICE = " & grd_ShiftRpt2.CurrentRow.Cells("Rpt2_PRICE").Value & " Or PRICE = 0 ) " & _
            " And S_ITEM = 0 And INVALID = 0 Order By SER_NO,M_ITEM,S_ITEM, FLAVOR_ITEM "

            Main_Form.fOraCon.SELECT_SQL_Execute(ds1, SQLStr)

            grd_Rpt2_TranDet.DataSource = ds1.Tables(0)

        End If

    End Sub

    Private Sub Refresh_ShiftRpt_Data()
        Dim ds1, ds2, ds3, ds4, ds5 As New DataSet
        Dim SQLStr As String

        ds1 = New DataSet
        ds2 = New DataSet

        ' Max and Min with no GROUP BY return exactly one row, so Rows(0) exists even when the
        ' shift has no transactions.
        SQLStr = "Select Max(LOGIN_TIME) As End_Time, Min(LOGIN_TIME) As Start_Time From TRAN_MAS  " & _
                 "Where Shift = '" & Replace(Assigned_Shift, "'", "''") & "'"

        Main_Form.fOraCon.SELECT_SQL_Execute(ds1, SQLStr)

        St_Time = Format(ds1.Tables(0).Rows(0).Item("Start_Time"), "yyyy/MM/dd HH:mm:ss")
        Ed_Time = Format(ds1.Tables(0).Rows(0).Item("End_Time"), "yyyy/MM/dd HH:mm:ss")

        ds1.Clear()

        lbl_Title.Text = "班別：" & Assigned_Shift & " - 餐點銷售統計班報表"

        SQLStr = "Select PRD_ID,PRD_NAME,PRICE,COUNT,TOTAL_MON,DISC_MON,DIF_MON " & _
        "From SHIFT_RPT2 Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "' Order By PRD_ID "

        Main_Form.fOraCon.SELECT_SQL_Execute(ds4, SQLStr)

        grd_ShiftRpt2.DataSource = ds4.Tables(0)
        ' The query and the title are kept so that btn_Print_Click can re-run the same query and
        ' pass the title as the QueryStr report parameter.
        rpt_sqlstr = SQLStr
        temp_QueryStr = "班別:" & Assigned_Shift

    End Sub

    Private Sub btn_Remake_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Remake.Click

        Dim iMsg As fm_Message
        Dim SQLStr As String = ""

        Dim Transaction As OleDb.OleDbTransaction
        ' The transaction starts before the Try, so the Catch can roll it back while it is uncommitted.
        Transaction = Main_Form.fOraCon.OraCon.BeginTransaction()

        Try

            '刪除資料
            SQLStr = "Delete From SHIFT_RPT2 Where SHIFT = '" & Replace(Assigned_Shift, "'", "''") & "'"

            ' The delete and the rebuild share one transaction, so either both take effect or
            ' neither does.
            Main_Form.fOraCon.DELETE_SQL_TExecute(SQLStr, Transaction)

            '重新計算
            Create_ShiftRpt2_Data(Assigned_Shift, Transaction)

            Transaction.Commit()

            ' Reloads the grid only after the commit, so it shows the rebuilt rows.
            Refresh_ShiftRpt_Data()

            iMsg = New fm_Message(0, "班別：" & Assigned_Shift & "，" & "餐點銷售統計班報表，重建完成!!!", 0)
            iMsg.ShowDialog()

        Catch ex As Exception
            ' Attempt to roll back the transaction.
            If Transaction.Connection IsNot Nothing Then Transaction.Rollback()
            iMsg = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            iMsg.ShowDialog()

        End Try

    End Sub

    Private Sub btn_Print_Click(sender As System.Object, e As System.EventArgs) Handles btn_Print.Click

        Dim ds1 As New DataSet
        Dim iMsg As fm_Message
        Dim rpt1 As ReportDocument
        Dim Rpt_Name, SheetName As String
        Dim CurPrinterStr As String

        '檢查若沒資料則離開
        If grd_ShiftRpt2.Rows.Count <= 0 Then
            Exit Sub
        End If

        Rpt_Name = ""
        SheetName = ""
        CurPrinterStr = ""

        '取得系統預設印表機
        If Get_InstalledPrinters_Info(SheetName, CurPrinterStr) = True Then
            '將印表機名稱顯示於面版上
            fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：" & "「" & CurPrinterStr & "」")
        Else
            iMsg = New fm_Message(0, "查無預設印表機!!!", 0)
            iMsg.ShowDialog()
            Exit Sub
        End If


        ' The report file is resolved relative to the folder in Rpt_Pwd.
        Rpt_Name = Rpt_Pwd & "RPT_36_003_ShiftRpt2_RPT.rpt"

        rpt1 = New ReportDocument
        rpt1.Load(Rpt_Name)

        ' The data is re-queried here instead of taken from the grid, so the printout reflects the
        ' database at print time.
        Main_Form.fOraCon.SELECT_SQL_Execute(ds1, rpt_sqlstr)
        rpt1.SetDataSource(ds1.Tables(0))

        Dim param As New CrystalDecisions.Shared.ParameterDiscreteValue
        param.Value = temp_QueryStr
        Dim paramscollection As New CrystalDecisions.Shared.ParameterValues
        paramscollection.Add(param)
        rpt1.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(paramscollection)

        ' Prints one uncollated copy. Start and end pages of 0 print every page.
        rpt1.PrintToPrinter(1, False, 0, 0)
        rpt1.Close()
        rpt1.Dispose()
        ds1 = Nothing

    End Sub

End Class
