''' <summary>
''' Manages ranges of receipt serial numbers in RCPT_SERIAL_NO, where each row holds a period code,
''' a start number, an end number and a type code. The form has an input mode and a query mode, and
''' both reuse the same type, year and month combos. The insert handler validates the typed range,
''' rejects an exact duplicate, writes the row in a transaction and then lists that period's rows.
''' The query and delete handlers build SELECT text from the combos, and MakeDateIndex turns a year
''' and a period index into the stored code. Every handler sends its SQL through Main_Form.fOraCon
''' and binds the first result table to grdData.
''' </summary>
Public Class fm_38_001_RCPT_Intvl_Set
    Private Q_Line1 As New DataTable("ParentTable")
    Dim row As DataRow
    Dim column As DataColumn
    Dim temp_count As Integer = 0
    Dim temp_nowindex_RptDef As Integer = 0
    Dim temp_RptDef_quonum As Integer
    Dim temp_AutoW As Integer
    ''' <summary>
    ''' These privilege flags are filled by [GLOBAL].Get_Priv during Load, and pbEdit is the only
    ''' one the form reads, to decide whether btnInsert is shown.
    ''' </summary>
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean
    Private Sub fm_38_001_RCPT_Intvl_Set_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_38_001_RCPT_Intvl_Set_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The year list runs from three years back to one year ahead, so index 3 selects the
        ' current year.
        cmbx_Year.Items.Clear()
        cmbx_Year.Items.Add(Format(DateAdd("yyyy", -3, Now), "yyyy").ToString)
        cmbx_Year.Items.Add(Format(DateAdd("yyyy", -2, Now), "yyyy").ToString)
        cmbx_Year.Items.Add(Format(DateAdd("yyyy", -1, Now), "yyyy").ToString)
        cmbx_Year.Items.Add(Format(Now, "yyyy"))
        cmbx_Year.Items.Add(Format(DateAdd("yyyy", 1, Now), "yyyy").ToString)
        cmbx_Year.SelectedIndex = 3
        ' Type index 0 maps to code "2" and index 1 to code "3" wherever this form builds SQL.
        cmbCode.SelectedIndex = 0
        ' Load starts in the same input mode that CmdWrite_Click sets.
        gpb1.Text = "<號碼區間資訊輸入>"
        gpb1.Enabled = True
        cmbCode.Focus()
        btnInsert.Enabled = True
        btnQry.Enabled = False
        lblNoStart.Visible = True
        lblNoEnd.Visible = True
        txtNoStart.Visible = True
        txtNoEnd.Visible = True
        '權限設定
        [GLOBAL].Get_Priv("P1-30-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btnInsert.Visible = pbEdit
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        ' The keyboard form is closed as well, since pbx_Keyboard_Click shows it with Show and it
        ' can stay open.
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    Private Sub CmdWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdWrite.Click
        ' In input mode the number fields are visible, btnInsert is enabled and btnQry is
        ' disabled; CmdQryTerms_Click sets the reverse.
        gpb1.Text = "<號碼區間資訊輸入>"
        gpb1.Enabled = True
        cmbCode.Focus()
        btnInsert.Enabled = True
        btnQry.Enabled = False
        lblNoStart.Visible = True
        lblNoEnd.Visible = True
        txtNoStart.Visible = True
        txtNoEnd.Visible = True
    End Sub

    Private Sub CmdQryTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdQryTerms.Click
        ' Query mode hides the number fields, because the query filters use only type, year and
        ' month.
        gpb1.Enabled = True
        gpb1.Text = "<輸入查詢條件>"
        cmbCode.Focus()
        btnInsert.Enabled = False
        btnQry.Enabled = True
        lblNoStart.Visible = False
        lblNoEnd.Visible = False
        txtNoStart.Visible = False
        txtNoEnd.Visible = False

    End Sub

    Private Sub CmdQryThisMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdQryThisMonth.Click
        Dim myDs As DataSet
        Dim strSQL As String
        Dim strMonth As String
        Dim strDate As String
        Dim strTmp As String = ""
        ' The month is padded to two digits so it matches the string cases. Each pair of months
        ' maps to one period code, the same codes MakeDateIndex gives for indexes 0 to 5; for
        ' example, "09" and "10" both give "0910".
        strMonth = Format(Month(Now), "00")
        Select Case strMonth

            Case "01"
                strTmp = "0102"
            Case "02"
                strTmp = "0102"
            Case "03"
                strTmp = "0304"
            Case "04"
                strTmp = "0304"
            Case "05"
                strTmp = "0506"
            Case "06"
                strTmp = "0506"
            Case "07"
                strTmp = "0708"
            Case "08"
                strTmp = "0708"
            Case "09"
                strTmp = "0910"
            Case "10"
                strTmp = "0910"
            Case "11"
                strTmp = "1112"
            Case "12"
                strTmp = "1112"
        End Select
        ' The filter is the four-digit year followed by the month pair, so in September of year Y
        ' it is Y & "0910". Rows of every type in that period are listed.
        strDate = Format(Year(Now), "0000")

        myDs = New DataSet
        strSQL = "select * from RCPT_SERIAL_NO where RCPT_DATE_REC ='" & strDate & strTmp & "'"

        Main_Form.fOraCon.SELECT_SQL_Execute(myDs, strSQL)
        grdData.DataSource = myDs.Tables(0)
        myDs.Dispose()
    End Sub

    Private Sub btnQry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQry.Click
        Dim myDs As DataSet
        Dim strSQL As String
        Dim strCode As String = "2"
        Dim strDate As String

        ' A combo whose text has been cleared can still hold a selected index, so resetting it to
        ' -1 makes blank text mean no filter.
        If cmbCode.Text = "" Then cmbCode.SelectedIndex = -1
        If cmbMonth.Text = "" Then cmbMonth.SelectedIndex = -1

        ' A month with no year cannot form a period code, so the query stops here.
        If Trim(cmbx_Year.Text) = "" And cmbMonth.SelectedIndex <> -1 Then
            Dim cm As fm_Message
            cm = New fm_Message(MessageText:="請輸入年份!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        strSQL = "select * from RCPT_SERIAL_NO "
        ' "where" is added only when at least one filter is set; with no filters, every row is
        ' returned.
        If cmbCode.SelectedIndex <> -1 Or Trim(cmbx_Year.Text) <> "" Or cmbMonth.SelectedIndex <> -1 Then
            strSQL = strSQL & "where "
        End If

        If cmbCode.SelectedIndex <> -1 Then
            Select Case cmbCode.SelectedIndex
                Case 0
                    strCode = "2"
                Case 1
                    strCode = "3"
            End Select
            strSQL = strSQL & " RCPT_TYPE= '" & strCode & "' "
        End If

        ' A year with no month uses a LIKE prefix match, so year Y matches all six periods from
        ' Y0102 through Y1112.
        If Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex = -1 Then
            strSQL = strSQL & " and RCPT_DATE_REC like'" & Trim(cmbx_Year.Text) & "%'"
        End If

        ' A year and a month together give one exact period code.
        If Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex <> -1 Then
            strDate = MakeDateIndex(Trim(cmbx_Year.Text), cmbMonth.SelectedIndex)

            ' Inside this block the month is always set, so only the type selection decides the
            ' branch. With a type, the period is appended with "and"; without one, the period is
            ' the only condition and the rows are ordered by period, then type.
            If cmbCode.SelectedIndex <> -1 Or (Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex = -1) Then
                strSQL = strSQL & " and RCPT_DATE_REC ='" & strDate & "'"
            Else
                strSQL = strSQL & " RCPT_DATE_REC ='" & strDate & "' order by RCPT_DATE_REC,RCPT_TYPE"
            End If
        End If
        myDs = New DataSet
        Main_Form.fOraCon.SELECT_SQL_Execute(myDs, strSQL)
        grdData.DataSource = myDs.Tables(0)
        myDs.Dispose()
    End Sub

    Private Sub txtNoStart_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoStart.GotFocus
        ' Focusing this box assigns it to fm_TrueKeyboard.obj with NumStrFlag "STR", so the
        ' keyboard form is handed whichever number box last had focus.
        fm_TrueKeyboard.obj = txtNoStart
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txtNoEnd_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoEnd.GotFocus
        fm_TrueKeyboard.obj = txtNoEnd
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txtNoStart_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoStart.TextChanged
        ' Text is uppercased only once its trimmed length reaches ten characters, and
        ' btnInsert_Click applies UCase again when it builds its SQL.
        If Len(Trim(txtNoStart.Text)) = 10 Then txtNoStart.Text = UCase(Trim(txtNoStart.Text))

    End Sub
    Private Sub txtNoEnd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNoEnd.TextChanged
        If Len(Trim(txtNoEnd.Text)) = 10 Then txtNoEnd.Text = UCase(Trim(txtNoEnd.Text))
    End Sub
    ''' <summary>
    ''' Appends a month pair to the year for period indexes 0 to 5; for example, ("Y", 2) gives Y
    ''' &amp; "0506". Any other index leaves the pair empty and returns the year alone. No return
    ''' type is declared, so the String comes back as Object.
    ''' </summary>
    Private Function MakeDateIndex(ByVal strYear As String, ByVal nMonth As Integer)
        Dim strIndex As String = ""
        Select Case nMonth


            Case 0
                strIndex = "0102"
            Case 1
                strIndex = "0304"
            Case 2
                strIndex = "0506"
            Case 3
                strIndex = "0708"
            Case 4
                strIndex = "0910"
            Case 5
                strIndex = "1112"
        End Select
        Return strYear & strIndex
    End Function

    Private Sub btnInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsert.Click
        Dim myDs, myDs1 As DataSet
        Dim strSQL, strCode, strDate As String
        Dim cm As fm_Message
        Dim myTrans As System.Data.OleDb.OleDbTransaction

        ' The checks run in order, and the first one that fails shows a message and exits before
        ' the database is touched.
        If cmbCode.SelectedIndex = -1 Then
            cm = New fm_Message(MessageText:="請選擇發票型式!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If Not IsNumeric(Val(Trim(cmbx_Year.Text))) Or Trim(cmbx_Year.Text) = "" Then
            cm = New fm_Message(MessageText:="請正確輸入年份!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If cmbMonth.SelectedIndex = -1 Then
            cm = New fm_Message(MessageText:="請正確點選月份!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        ' Both numbers must be exactly ten characters after trimming, with characters 3 to 10
        ' taken as the eight-digit part.
        If Len(Trim(txtNoStart.Text)) <> 10 Then
            cm = New fm_Message(MessageText:="請正確輸入開始發票號碼，長度錯誤!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If Len(Trim(txtNoEnd.Text)) <> 10 Then
            cm = New fm_Message(MessageText:="請正確輸入結束發票號碼，長度錯誤!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If Not IsNumeric(Val(Mid(Trim(txtNoStart.Text), 3, 8))) Then
            cm = New fm_Message(MessageText:="請正確輸入開始發票號碼，後八碼錯誤!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If Not IsNumeric(Val(Mid(txtNoEnd.Text, 3, 8))) Then
            cm = New fm_Message(MessageText:="請正確輸入結束發票號碼，後八碼錯誤!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        ' The first two characters must match, so a range can never span two series.
        If Mid(Trim(txtNoStart.Text), 1, 2) <> Mid(Trim(txtNoEnd.Text), 1, 2) Then
            cm = New fm_Message(MessageText:="開始發票號碼和結束發票號碼前二碼字軌不同!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        ' The start must open a block of 250, ending in 000, 250, 500 or 750, and the end must
        ' close one, ending in 249, 499, 749 or 999. For example, xx12345000 to xx12345249 covers
        ' one block, and xx12345000 to xx12345999 covers four.
        If Not (Mid(Trim(txtNoStart.Text), 8, 3) = "000" Or Mid(Trim(txtNoStart.Text), 8, 3) = "250" Or Mid(Trim(txtNoStart.Text), 8, 3) = "500" Or Mid(Trim(txtNoStart.Text), 8, 3) = "750") Then
            cm = New fm_Message(MessageText:="請正確輸入開始發票號碼!!後三碼必須是000或250或500或750!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If Not (Mid(Trim(txtNoEnd.Text), 8, 3) = "249" Or Mid(Trim(txtNoEnd.Text), 8, 3) = "499" Or Mid(Trim(txtNoEnd.Text), 8, 3) = "749" Or Mid(Trim(txtNoEnd.Text), 8, 3) = "999") Then
            cm = New fm_Message(MessageText:="請正確輸入結束發票號碼!!後三碼必須是249或499或749或999!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        ' Both strings have the same prefix and length, so string order follows the digits. Equal
        ' values cannot pass the suffix checks above, so any range that passes has its start
        ' strictly below its end.
        If Trim(txtNoStart.Text) > Trim(txtNoEnd.Text) Then
            cm = New fm_Message(MessageText:="請正確輸入發票號碼，開始發票號碼必須小於結束發票號碼!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        ' The last format check is left to [GLOBAL].ChkRCPTNumber and is given the untrimmed text.
        If [GLOBAL].ChkRCPTNumber(txtNoStart.Text) = False Or [GLOBAL].ChkRCPTNumber(txtNoEnd.Text) = False Then
            cm = New fm_Message(MessageText:="請正確輸入發票格式!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        ' strCode is a String, so the integers become "0", "2" or "3". Index -1 was already
        ' rejected, which means only "2" or "3" reach the SQL.
        strCode = 0
        Select Case cmbCode.SelectedIndex

            Case 0
                strCode = 2
            Case 1
                strCode = 3

        End Select
        myDs = New DataSet
        strDate = MakeDateIndex(Trim(cmbx_Year.Text), cmbMonth.SelectedIndex)
        ' A duplicate means the same period, start, end and type, so overlapping ranges with
        ' different ends are not counted here.
        strSQL = "select count(*) as NUM from RCPT_SERIAL_NO where RCPT_DATE_REC ='" & strDate & "' and SERIAL_START ='" & Replace(UCase(Trim(txtNoStart.Text)), "'", "''") & "' and SERIAL_END='" & Replace(UCase(Trim(txtNoEnd.Text)), "'", "''") & "' and RCPT_TYPE='" & strCode & "'"
        Main_Form.fOraCon.SELECT_SQL_Execute(myDs, strSQL)
        If Val(myDs.Tables(0).Rows(0).Item("NUM")) > 0 Then
            myDs.Dispose()
            cm = New fm_Message(MessageText:="請勿重複寫入資料!!!")
            cm.ShowDialog()
            txtNoStart.Focus()
            Exit Sub
        End If
        myDs.Dispose()
        ' The transaction comes from the shared connection, and the insert commits only if
        ' INSERT_SQL_TExecute does not throw.
        myTrans = Main_Form.fOraCon.OraCon.BeginTransaction
        Try

            strSQL = "insert into RCPT_SERIAL_NO (RCPT_DATE_REC,SERIAL_START,SERIAL_END,RCPT_TYPE) values ('" & strDate & "','" & Replace(UCase(Trim(txtNoStart.Text)), "'", "''") & "','" & Replace(UCase(Trim(txtNoEnd.Text)), "'", "''") & "','" & strCode & "')"
            Main_Form.fOraCon.INSERT_SQL_TExecute(strSQL, myTrans)
            myTrans.Commit()
        Catch ex As Exception
            ' On failure the transaction is rolled back and the handler exits with the text boxes
            ' untouched, so the same range can be retried.
            myTrans.Rollback()
            cm = New fm_Message(MessageType:=2, MessageText:="寫入資料失敗，系統錯誤訊息:" & ex.Message)
            cm.ShowDialog()
            Exit Sub
        End Try
        myDs1 = New DataSet
        ' After a successful insert, the grid shows every row of the inserted period regardless of
        ' type, and the number boxes are cleared for the next range.
        strSQL = "SELECT * FROM RCPT_SERIAL_NO WHERE " & "RCPT_DATE_REC='" & strDate & "' " & "ORDER BY RCPT_DATE_REC,RCPT_TYPE"
        Main_Form.fOraCon.SELECT_SQL_Execute(myDs1, strSQL)
        grdData.DataSource = myDs1.Tables(0)
        myDs1.Dispose()
        txtNoStart.Text = ""
        txtNoEnd.Text = ""
        txtNoStart.Focus()
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        Dim fm As Form
        ' The keyboard is shown modeless, and the GotFocus handlers choose which box it serves.
        fm = fm_TrueKeyboard
        fm.Show()
    End Sub

    Private Sub CmdDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDel.Click
        Dim isItTrue As Boolean
        Dim cm As fm_Message
        Dim strSql As String
        Dim strCode As String = "2"
        Dim strDate As String
        Dim myDs1 As DataSet
        Dim myTrans As System.Data.OleDb.OleDbTransaction


        ' A delete needs at least one grid row and a current row to read its key from.
        If grdData.Rows.Count < 1 Then
            cm = New fm_Message(MessageType:=2, MessageText:="目前無資料可刪除!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If grdData.CurrentCell.RowIndex < 0 Then
            cm = New fm_Message(MessageType:=2, MessageText:="請先點選要刪除的紀錄!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        ' The delete goes ahead only when the dialog returns OK; any other result exits without
        ' touching the data or the grid.
        cm = New fm_Message(MessageType:=1, MessageText:="確定刪除該筆紀錄?", ButtonMode:=1)
        If cm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            isItTrue = True
        Else
            isItTrue = False
        End If
        If isItTrue = False Then
            Exit Sub
        Else
            myTrans = Main_Form.fOraCon.OraCon.BeginTransaction()
            Try
                ' The row is matched by period, start and end, read trimmed from the current grid
                ' row. Type is not part of the match, so rows of both types that share a range are
                ' deleted together.
                strSql = "DELETE RCPT_SERIAL_NO WHERE" & "  RCPT_DATE_REC = '" & grdData.Rows(grdData.CurrentCell.RowIndex).Cells("RCPT_DATE_REC").Value.ToString.Trim & "' " & "AND SERIAL_START = '" & grdData.Rows(grdData.CurrentCell.RowIndex).Cells("SERIAL_START").Value.ToString.Trim & "'" & " AND SERIAL_END = '" & grdData.Rows(grdData.CurrentCell.RowIndex).Cells("SERIAL_END").Value.ToString.Trim & "'"
                Main_Form.fOraCon.DELETE_SQL_TExecute(strSql, myTrans)
                myTrans.Commit()
                cm = New fm_Message(MessageText:="刪除紀錄成功!")
                cm.ShowDialog()
            Catch ex As Exception
                ' After a rollback the refresh below still runs, just as it does after a commit.
                myTrans.Rollback()
                cm = New fm_Message(MessageType:=2, MessageText:="請連絡系統人員" & ex.Message)
                cm.ShowDialog()
            End Try
        End If
        ' The refresh repeats btnQry_Click's filter building, so the grid shows the result of the
        ' delete under the current filters.
        If cmbCode.Text = "" Then cmbCode.SelectedIndex = -1
        If cmbMonth.Text = "" Then cmbMonth.SelectedIndex = -1
        If Trim(cmbx_Year.Text) = "" And cmbMonth.SelectedIndex <> -1 Then
            Dim cm1 As fm_Message
            cm1 = New fm_Message(MessageText:="請輸入年份!!!")
            cm1.ShowDialog()
            Exit Sub
        End If
        strSql = "select * from RCPT_SERIAL_NO "
        If cmbCode.SelectedIndex <> -1 Or Trim(cmbx_Year.Text) <> "" Or cmbMonth.SelectedIndex <> -1 Then
            strSql = strSql & "where "
        End If

        If cmbCode.SelectedIndex <> -1 Then
            Select Case cmbCode.SelectedIndex

                Case 0
                    strCode = "2"
                Case 1
                    strCode = "3"

            End Select
            strSql = strSql & " RCPT_TYPE= '" & strCode & "' "
        End If

        If Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex = -1 Then
            strSql = strSql & " and RCPT_DATE_REC like'" & Trim(cmbx_Year.Text) & "%'"
        End If

        If Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex <> -1 Then
            strDate = MakeDateIndex(Trim(cmbx_Year.Text), cmbMonth.SelectedIndex)

            If cmbCode.SelectedIndex <> -1 Or (Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex = -1) Then
                strSql = strSql & " and RCPT_DATE_REC ='" & strDate & "'"
            Else
                strSql = strSql & " RCPT_DATE_REC ='" & strDate & "' order by RCPT_DATE_REC,RCPT_TYPE"
            End If
        End If
        myDs1 = New DataSet
        Main_Form.fOraCon.SELECT_SQL_Execute(myDs1, strSql)
        grdData.DataSource = myDs1.Tables(0)
        myDs1.Dispose()
    End Sub

    ''' <summary>
    ''' Performs the steps of CmdDel_Click, but also matches the row on type. CmdDel_Click's menu
    ''' item is hidden in the designer. This
    ''' button is the visible way to delete.
    ''' </summary>
    Private Sub btn_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Delete.Click
        Dim isItTrue As Boolean
        Dim cm As fm_Message
        Dim strSql As String
        Dim strCode As String = "2"
        Dim strDate As String
        Dim myDs1 As DataSet
        Dim myTrans As System.Data.OleDb.OleDbTransaction


        ' The same guards, confirmation, transaction and refresh are used as in CmdDel_Click.
        If grdData.Rows.Count < 1 Then
            cm = New fm_Message(MessageType:=2, MessageText:="目前無資料可刪除!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        If grdData.CurrentCell.RowIndex < 0 Then
            cm = New fm_Message(MessageType:=2, MessageText:="請先點選要刪除的紀錄!!!")
            cm.ShowDialog()
            Exit Sub
        End If
        cm = New fm_Message(MessageType:=1, MessageText:="確定刪除該筆紀錄?", ButtonMode:=1)
        If cm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            isItTrue = True
        Else
            isItTrue = False
        End If
        If isItTrue = False Then
            Exit Sub
        Else
            myTrans = Main_Form.fOraCon.OraCon.BeginTransaction()
            Try
                ' All four key values come from the current grid row, trimmed, so the match
                ' depends on the grid still showing the RCPT_TYPE column.
                strSql = "DELETE RCPT_SERIAL_NO WHERE" & "  RCPT_DATE_REC = '" & grdData.Rows(grdData.CurrentCell.RowIndex).Cells("RCPT_DATE_REC").Value.ToString.Trim & "' " & "AND SERIAL_START = '" & grdData.Rows(grdData.CurrentCell.RowIndex).Cells("SERIAL_START").Value.ToString.Trim & "'" & " AND SERIAL_END = '" & grdData.Rows(grdData.CurrentCell.RowIndex).Cells("SERIAL_END").Value.ToString.Trim & "'" & " AND RCPT_TYPE = '" & grdData.Rows(grdData.CurrentCell.RowIndex).Cells("RCPT_TYPE").Value.ToString.Trim & "'"
                Main_Form.fOraCon.DELETE_SQL_TExecute(strSql, myTrans)
                myTrans.Commit()
                cm = New fm_Message(MessageText:="刪除紀錄成功!")
                cm.ShowDialog()
            Catch ex As Exception
                ' After a rollback the refresh below still runs, just as it does after a commit.
                myTrans.Rollback()
                cm = New fm_Message(MessageType:=2, MessageText:="請連絡系統人員" & ex.Message)
                cm.ShowDialog()
            End Try
        End If
        ' The refresh repeats btnQry_Click's filter building, so the grid reflects the delete
        ' under the current filters.
        If cmbCode.Text = "" Then cmbCode.SelectedIndex = -1
        If cmbMonth.Text = "" Then cmbMonth.SelectedIndex = -1
        If Trim(cmbx_Year.Text) = "" And cmbMonth.SelectedIndex <> -1 Then
            Dim cm1 As fm_Message
            cm1 = New fm_Message(MessageText:="請輸入年份!!!")
            cm1.ShowDialog()
            Exit Sub
        End If
        strSql = "select * from RCPT_SERIAL_NO "
        If cmbCode.SelectedIndex <> -1 Or Trim(cmbx_Year.Text) <> "" Or cmbMonth.SelectedIndex <> -1 Then
            strSql = strSql & "where "
        End If

        If cmbCode.SelectedIndex <> -1 Then
            Select Case cmbCode.SelectedIndex

                Case 0
                    strCode = "2"
                Case 1
                    strCode = "3"

            End Select
            strSql = strSql & " RCPT_TYPE= '" & strCode & "' "
        End If

        If Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex = -1 Then
            strSql = strSql & " and RCPT_DATE_REC like'" & Trim(cmbx_Year.Text) & "%'"
        End If

        If Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex <> -1 Then
            strDate = MakeDateIndex(Trim(cmbx_Year.Text), cmbMonth.SelectedIndex)

            If cmbCode.SelectedIndex <> -1 Or (Trim(cmbx_Year.Text) <> "" And cmbMonth.SelectedIndex = -1) Then
                strSql = strSql & " and RCPT_DATE_REC ='" & strDate & "'"
            Else
                strSql = strSql & " RCPT_DATE_REC ='" & strDate & "' order by RCPT_DATE_REC,RCPT_TYPE"
            End If
        End If
        myDs1 = New DataSet
        Main_Form.fOraCon.SELECT_SQL_Execute(myDs1, strSql)
        grdData.DataSource = myDs1.Tables(0)
        myDs1.Dispose()
    End Sub
End Class
