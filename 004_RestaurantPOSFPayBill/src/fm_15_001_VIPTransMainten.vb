' Looks up one member card, lists its transactions in a grid, lets a permitted user record a
' manual transaction, and prints the list through a Crystal report. A successful lookup stores the
' trimmed card number, the detail SQL and the report's query label in form fields. The Add panel
' and the Print button then rely on those fields, so a query must succeed before either can act.
' Saving a manual entry inserts a VIP_TRANS row and updates the VIP_DATA balance in one database
' transaction, then reruns the lookup to show the new row.
Option Explicit On

Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine

Public Class fm_15_001_VIPTransMainten
    ''' <summary>
    ''' Detail SQL from the last successful lookup. Print reruns it, and while it is still empty
    ''' Print returns without doing anything.
    ''' </summary>
    Dim pRCPT_VIPTransMainten_strSQL As String = ""
    ''' <summary>
    ''' Label text for the report's QueryStr parameter: "卡號: " followed by the card number. It is
    ''' set together with the stored SQL.
    ''' </summary>
    Dim temp_QueryStr As String = ""

    ''' <summary>
    ''' These flags are passed to Get_Priv on Load. pbExec controls whether the query button shows,
    ''' and pbInsert and pbPrint decide whether Add and Print are enabled after a lookup.
    ''' </summary>
    Dim pbInsert As Boolean             '新增權限
    Dim pbEdit As Boolean               '修改權限
    Dim pbDelete As Boolean             '刪除權限
    Dim pbExec As Boolean               '執行權限
    Dim pbPrint As Boolean              '列印權限
    Dim pbTrans As Boolean              '傳輸權限
    Dim pbEmail As Boolean              'Email權限

    ''' <summary>
    ''' Trimmed card number captured by the last lookup. The Add panel and every save statement use
    ''' this value, not the live text box, so editing txt_VipNo after a query does not change the
    ''' target card.
    ''' </summary>
    Dim Qry_VipNo As String

    Private Sub FM_15_001_VIPTransMainten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Centers the form inside the main window's area.
        Me.Left = (main_width - Me.Width) / 2
        Me.Top = (main_hight - Me.Height) / 2
        Call [GLOBAL].Get_Priv("P1-36-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_Qry.Visible = pbExec

    End Sub

    '會員交易明細維護清單刷新
    Private Sub gdv_VipTrans_Refresh()
        ' Validates the card number, blanks the grid, looks up the member, and only then loads
        ' that card's transactions and stores the SQL and label used by Print.
        Dim oVipDataDs As DataSet
        Dim oVipTransDs As DataSet
        Dim strSQL As String

        oVipDataDs = New DataSet
        oVipTransDs = New DataSet

        ' A blank card number stops before any query, leaving the grid, buttons and stored SQL
        ' unchanged.
        If Trim(txt_VipNo.Text) = "" Then
            Dim fm As New fm_Message(0, "請輸入卡號!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        txt_Name.Text = ""
        txt_VipStart.Text = ""

        ' "Where 1=0" returns the column layout with no rows. The grid is therefore emptied before
        ' the member lookup, and an unknown card never leaves the previous card's rows on screen.
        strSQL = "Select SER_NO,PUR_TIME,VIP_NO,CREDIT,MON,BALANCE,MANUAL As MANUAL From VIP_TRANS Where 1=0 "
        Main_Form.fOraCon.SELECT_SQL_Execute(oVipTransDs, strSQL)
        grd_vipmbr.DataSource = oVipTransDs.Tables(0)

        Qry_VipNo = Trim(txt_VipNo.Text)

        ' Quotes are doubled so the value stays inside the SQL literal, e.g. O'Neil becomes
        ' 'O''Neil'.
        strSQL = "Select * From VIP_DATA Where VIP_NO = '" & Replace(Qry_VipNo, "'", "''") & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(oVipDataDs, strSQL)
        ' For an unknown card, Add and Print are disabled even though Qry_VipNo already holds the
        ' new number, so neither can act on a missing member.
        If oVipDataDs.Tables(0).Rows.Count = 0 Then
            btn_Add.Enabled = False
            btn_Print.Enabled = False
            txt_Name.Text = ""
            txt_VipStart.Text = ""
            Dim fm As New fm_Message(0, "無此卡號資料，請輸正確卡號!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        ' The first matching row supplies the name and the current BALANCE shown in txt_VipStart.
        txt_Name.Text = oVipDataDs.Tables(0).Rows(0)("VIP_NAME")
        txt_VipStart.Text = oVipDataDs.Tables(0).Rows(0)("BALANCE")

        If pbInsert Then
            btn_Add.Enabled = True
        Else
            btn_Add.Enabled = False
        End If

        If pbPrint Then
            btn_Print.Enabled = True
        Else
            btn_Print.Enabled = False
        End If

        oVipDataDs.Clear()

        ' PUR_TIME comes back as text running from year down to seconds. Sorting that text gives
        ' the same order as sorting by time.
        strSQL = "Select SER_NO,TO_CHAR(PUR_TIME,'YYYY/MM/DD HH24:MI:SS') AS PUR_TIME,VIP_NO,CREDIT,MON,BALANCE,MANUAL As MANUAL From VIP_TRANS Where " & _
                 "VIP_NO = '" & Replace(Qry_VipNo, "'", "''") & "' Order By PUR_TIME"
        Main_Form.fOraCon.SELECT_SQL_Execute(oVipTransDs, strSQL)
        grd_vipmbr.DataSource = oVipTransDs.Tables(0)

        ' Saved so Print reruns exactly this card's query.
        pRCPT_VIPTransMainten_strSQL = strSQL

        '列印參數輸入 - 查詢條件
        temp_QueryStr = "卡號: " & txt_VipNo.Text

        oVipDataDs = Nothing
        oVipTransDs = Nothing
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        ' Closes the shared on-screen keyboard, which would otherwise stay open after this form
        ' closes.
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub

    Private Sub txt_VipNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_VipNo.GotFocus
        ' Each GotFocus handler points the shared keyboard at the focused box and sets string or
        ' numeric mode.
        fm_TrueKeyboard.obj = txt_VipNo
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Name_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Name.GotFocus
        fm_TrueKeyboard.obj = txt_Name
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_VipStart_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_VipStart.GotFocus
        fm_TrueKeyboard.obj = txt_VipStart
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub grd_vipmbr_CellFormatting(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles grd_vipmbr.CellFormatting
        ' With grid columns generated in SELECT order, index 6 is MANUAL. A value of 1 shows as 是
        ' and anything else as 否.
        If e.ColumnIndex = 6 Then
            If e.Value = 1 Then
                e.Value = "是"
            Else
                e.Value = "否"
            End If
        End If
    End Sub

    Private Sub grd_vipmbr_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles grd_vipmbr.RowPostPaint
        If e.RowIndex < 0 Then
            Exit Sub
        End If

        ' Rows with MANUAL 0 are painted white and all others light green, so manual entries
        ' (saved with 1) stand out. The colour is reset on every repaint.
        If grd_vipmbr.Rows(e.RowIndex).Cells("MANUAL").Value = 0 Then
            For Each cell As DataGridViewCell In grd_vipmbr.Rows(e.RowIndex).Cells
                cell.Style.BackColor = Color.White
            Next
        Else
            For Each cell As DataGridViewCell In grd_vipmbr.Rows(e.RowIndex).Cells
                cell.Style.BackColor = Color.LightGreen
            Next
        End If

    End Sub

    Private Sub btn_Qry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Qry.Click
        fm_TrueKeyboard.Close()
        ' Closes the keyboard first, then reruns the lookup for the card typed in txt_VipNo.
        Call gdv_VipTrans_Refresh()
    End Sub

    Private Sub btn_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Add.Click
        ' Card number and time are shown for reference only. The insert uses Qry_VipNo and the
        ' database's sysdate, not this text.
        txt_Add_VipNo.Text = Qry_VipNo
        txt_Add_Date.Text = Now
        gpb_Add_Trans.Visible = True
    End Sub

    Private Sub txt_Add_Credit_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_Credit.GotFocus
        fm_TrueKeyboard.obj = txt_Add_Credit
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_Add_Credit_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Add_Credit.KeyPress
        ' Typed keys are limited to digits, backspace and '-', so a negative credit can be
        ' entered. Pasted text is not filtered here, which leaves the IsNumeric check on save to
        ' reject non-numbers.
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = vbBack Or e.KeyChar = "-" Then
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub txt_Add_Mon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Add_Mon.GotFocus
        fm_TrueKeyboard.obj = txt_Add_Mon
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub txt_Add_Mon_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_Add_Mon.KeyPress
        'Allow only numbers and backspace for character input
        If Char.IsNumber(e.KeyChar) Or e.KeyChar = vbBack Then
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Cancel clears the entry fields and hides the panel without writing anything.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        fm_TrueKeyboard.Close()

        txt_Add_VipNo.Text = ""
        txt_Add_Date.Text = ""
        txt_Add_Credit.Text = ""
        txt_Add_Mon.Text = ""

        gpb_Add_Trans.Visible = False
    End Sub

    ''' <summary>
    ''' Validates the entry, asks for confirmation, then writes the VIP_TRANS row and the VIP_DATA
    ''' update in one transaction.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim oTransDs As DataSet
        Dim oVipTransDs As DataSet
        Dim strSQL As String
        Dim iCredit As Int64
        Dim iVipMon As Int64
        Dim bAddOK As Boolean
        Dim fm As fm_Message
        Dim iSer_No As Long
        Dim iVip_Balance As Int64

        oTransDs = New DataSet
        oVipTransDs = New DataSet

        ' Both checks run before the confirmation dialog, so invalid input never opens a
        ' transaction.
        If Not IsNumeric(Trim(txt_Add_Credit.Text)) Then
            fm = New fm_Message(0, "補登點數請輸入數字!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        If Not IsNumeric(Trim(txt_Add_Mon.Text)) Then
            fm = New fm_Message(0, "交易金額請輸入數字!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        ' The string-to-Int64 conversion rounds decimals to the nearest even number, e.g. "2.5"
        ' becomes 2 and "3.5" becomes 4.
        iCredit = Trim(txt_Add_Credit.Text)
        iVipMon = Trim(txt_Add_Mon.Text)

        fm = New fm_Message(1, "確定要補登 VIP: " & Qry_VipNo & " 交易紀錄?", 1)

        If fm.ShowDialog = Windows.Forms.DialogResult.OK Then
            bAddOK = True
        Else
            bAddOK = False
        End If

        If bAddOK Then
            ' Every read and write below passes tran, so the serial number, the balance and both
            ' changes all come from one transaction.
            Dim tran As OleDbTransaction = Main_Form.fOraCon.OraCon.BeginTransaction
            Try
                ' Manual rows are numbered per card: the highest manual SER_NO plus 1, e.g. 4
                ' gives 5. MAX over no rows returns a single NULL row, which is why the DBNull
                ' branch yields 1.
                strSQL = "Select Max(SER_NO) as SER_NO From VIP_TRANS Where VIP_NO = '" & Replace(Qry_VipNo, "'", "''") & "' And MANUAL = 1"
                Main_Form.fOraCon.SELECT_SQL_TExecute(oTransDs, strSQL, tran)
                If oTransDs.Tables(0).Rows.Count > 0 Then
                    If Not IsDBNull(oTransDs.Tables(0).Rows(0)("SER_NO")) Then
                        iSer_No = Val(oTransDs.Tables(0).Rows(0)("SER_NO")) + 1
                    Else
                        iSer_No = 1
                    End If
                Else
                    iSer_No = 1
                End If

                ' The running balance stored on the new row is the stored BALANCE plus the credit,
                ' e.g. 100 + (-30) = 70. A missing row or NULL balance uses the credit alone.
                strSQL = "Select BALANCE From VIP_DATA Where VIP_NO = '" & Replace(Qry_VipNo, "'", "''") & "'"
                Main_Form.fOraCon.SELECT_SQL_TExecute(oVipTransDs, strSQL, tran)
                If oVipTransDs.Tables(0).Rows.Count > 0 Then
                    If Not IsDBNull(oVipTransDs.Tables(0).Rows(0)("BALANCE")) Then
                        iVip_Balance = Val(oVipTransDs.Tables(0).Rows(0)("BALANCE")) + iCredit
                    Else
                        iVip_Balance = iCredit
                    End If
                Else
                    iVip_Balance = iCredit
                End If


                'VIP_TRANS
                strSQL = "Insert Into VIP_TRANS (SER_NO, VIP_NO, PUR_TIME, CREDIT, MON, STN_NO, BALANCE, MANUAL) Values (" & iSer_No & ",'" & Replace(Qry_VipNo, "'", "''") & "',sysdate," & iCredit & "," & iVipMon & ",'" & Replace(STN_NO, "'", "''") & "'," & iVip_Balance & "," & 1 & ")"

                ' MANUAL is written as 1, which the grid shows as 是 and paints green. STN_NO is
                ' the station code shared across the program.
                Main_Form.fOraCon.INSERT_SQL_TExecute(strSQL, tran)

                'VIP_DATA
                strSQL = "Update VIP_DATA Set ACCUMULATION = ACCUMULATION + " & iCredit & ", BALANCE = BALANCE + " & iCredit & " Where VIP_NO = '" & Replace(Qry_VipNo, "'", "''") & "'"
                ' Adds the same credit to ACCUMULATION and BALANCE, keeping VIP_DATA in step with
                ' the balance just recorded on the new row.
                Main_Form.fOraCon.INSERT_SQL_TExecute(strSQL, tran)

                ' The commit comes only after both statements succeed. A failure in either one
                ' lands in the Catch block before this point.
                tran.Commit()

                fm_TrueKeyboard.Close()

                txt_Add_VipNo.Text = ""
                txt_Add_Date.Text = ""
                txt_Add_Credit.Text = ""
                txt_Add_Mon.Text = ""

                gpb_Add_Trans.Visible = False

                fm = New fm_Message(0, "VIP:" & Qry_VipNo & "補登交易資料完成完成!!!", 0)
                fm.ShowDialog()
                ' Reruns the lookup, so the grid shows the new row and the stored print SQL is
                ' renewed.
                Call gdv_VipTrans_Refresh()

            Catch ex As Exception
                ' Before the commit, the insert and the update are both undone, leaving the panel
                ' open with the entered values.
                If tran.Connection IsNot Nothing Then tran.Rollback()
                '傳回錯誤顯示顯示回到輸入畫面
                fm = New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
                fm.ShowDialog()
            End Try
        End If

    End Sub

    Private Sub btn_Excel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Excel.Click


    End Sub

    Private Sub btn_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Print.Click
        Dim myDS As New DataSet
        Dim oRpt As New ReportDocument
        Dim DocPath As String = ""
        Dim bPrint_Setting_ok As Boolean = False
        Dim pPrint_Name As String = ""
        Dim pPrint_DeviceName As String = ""
        Dim pValue As ParameterDiscreteValue
        Dim cParam As ParameterValues

        ' Nothing prints until a lookup has stored its SQL.
        If pRCPT_VIPTransMainten_strSQL = "" Then
            Exit Sub
        End If

        ' A False result stops the print before the report file is loaded.
        bPrint_Setting_ok = Get_InstalledPrinters_Info(pPrint_Name, pPrint_DeviceName)

        If bPrint_Setting_ok Then
            Call fm_SuperKeyBoard.Fun_PopupMessage("目前預設印表機名稱：「" & pPrint_DeviceName & "」")
        Else
            Dim fm As New fm_Message(0, "查無預設印表機!!!", 0)
            fm.ShowDialog()
            Exit Sub
        End If

        ' The report file is read from the folder held in Rpt_Pwd.
        DocPath = Rpt_Pwd & "RPT_15_001_VIPTransMainten_Rpt.rpt"

        oRpt.Load(DocPath)

        ' The stored SQL is run again at print time, so rows added since the lookup also appear on
        ' paper.
        Main_Form.fOraCon.SELECT_SQL_Execute(myDS, pRCPT_VIPTransMainten_strSQL)

        oRpt.SetDataSource(myDS.Tables(0))

        pValue = New ParameterDiscreteValue
        pValue.Value = temp_QueryStr
        'QueryStr 條件 TempStr 來源
        cParam = New ParameterValues
        cParam.Add(pValue)
        ' The report's QueryStr parameter receives the card label built during the lookup.
        oRpt.DataDefinition.ParameterFields("QueryStr").ApplyCurrentValues(cParam)
        '不顯示報表，直接印表
        oRpt.PrintToPrinter(1, False, 0, 0)

        ' Closing and disposing the report frees its loaded file and data for each print.
        oRpt.Close()
        oRpt.Dispose()
        myDS = Nothing

    End Sub
End Class
