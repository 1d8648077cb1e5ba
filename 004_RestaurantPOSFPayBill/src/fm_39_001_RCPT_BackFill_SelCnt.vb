' Lets the user pick a cash register, a receipt format and a year and month, then hands these
' choices to fm_39_002_RCPT_BackFill and opens it inside Main_Form. On load the year and month
' lists are filled, Form_Initial shows one radio button per register counted in SYSTEM_CONF, and
' the OK button appears only with the execute privilege. btn_ok_Click checks both selections,
' writes them into the other form's members before showing it, and then closes this form.
Imports System.Data.SqlClient
Imports System.Math
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class fm_39_001_RCPT_BackFill_SelCnt
    Public BufRcpt As String
    Public BufMachine As String
    ''' <summary>
    ''' Indexes 1 to 6 hold the register buttons; index 0 and indexes 7 to 30 stay Nothing.
    ''' </summary>
    Private rb(CInt("30")) As RadioButton
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    Private Sub fm_39_001_RCPT_BackFill_SelCnt_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Me.Dispose()

    End Sub
    Private Sub fm_39_001_RCPT_BackFill_SelCnt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        With cmbx_Year
            .Items.Clear()
            .Items.Add(Format(Now(), "yyyy").ToString)
            ' Only the current year and the previous year are offered, with the current year
            ' preselected.
            .Items.Add(Format(DateAdd(DateInterval.Year, -1, Now()), "yyyy").ToString)
            .SelectedIndex = 0
        End With

        With cmbx_Month
            .Items.Clear()
            For i = 1 To 12
                .Items.Add(Format(i, "00"))
            Next
            ' The current month is written as two digits to match the "00" format of the items, so
            ' March gives "03".
            .Text = Format(Now(), "MM")
        End With

        Form_Initial()

        ' Privileges for code P1-31-01 are filled by reference into the pb flags; only pbExec is
        ' used here, to hide OK.
        [GLOBAL].Get_Priv("P1-31-01", pbInsert, pbEdit, pbDelete, pbExec, pbPrint, pbTrans, pbEmail)
        btn_ok.Visible = pbExec

    End Sub
    Private Sub btn_end_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_end.Click
        Me.Close()
    End Sub

    '重新出發票
    Private Sub Form_Initial()
        Dim BufDs As New DataSet
        Dim SqlStr As String
        Dim ErrMsg As fm_Message

        rb(CInt("01")) = rb_machine0
        rb(CInt("02")) = rb_machine1
        rb(CInt("03")) = rb_machine2
        rb(CInt("04")) = rb_machine3
        rb(CInt("05")) = rb_machine4
        rb(CInt("06")) = rb_machine5

        ' Every register button starts hidden, so only those within the configured count appear.
        For i As Integer = 1 To 6
            rb(i).Visible = False
        Next

        'Get system
        SqlStr = "Select * From SYSTEM_CONF " & _
                 "Where  PARAM_CLASS = '3' And PARAM_LEVEL = 1 " & _
                 "And PARAM_ID = 'COUNTER_NUM' And INVALID = 0 "
        Main_Form.fOraCon.SELECT_SQL_Execute(BufDs, SqlStr)

        ' A missing row or a NULL count leaves every register button hidden.
        If BufDs.Tables(0).Rows.Count = 0 OrElse IsDBNull(BufDs.Tables(0).Rows(0).Item("PARAM_VALUE")) Then
            ErrMsg = New fm_Message(0, "發票機尚未設定 [SYSTEM_CONF]，請確認!!!", 0)
            ErrMsg.ShowDialog()
            Exit Sub
        End If

        ' The configured count is capped at six buttons: a value of 9 shows 收銀機01 to 收銀機06, while
        ' 4 shows four buttons.
        For i As Integer = 1 To Min(6, CInt(BufDs.Tables(0).Rows(0).Item("PARAM_VALUE")))
            rb(i).Text = "收銀機" & Format(i, "00")
            rb(i).Visible = True
            If i = BufDs.Tables(0).Rows.Count - 1 Then
                Exit For
            End If
        Next

        BufDs = Nothing

    End Sub

    '選擇產出發票
    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim ErrMsg As fm_Message

        '選收銀機
        BufMachine = ""
        For i As Integer = 1 To 6
            If rb(i).Checked = True Then
                ' Character 5 of a label such as 收銀機03 is its last digit, 3, so the counter number
                ' is one digit. The loop does not stop at a match, so if several buttons were
                ' checked the last one would win.
                BufMachine = Mid(rb(i).Text, 5, 1)
                fm_39_002_RCPT_BackFill.Assign_Counter_No = BufMachine
            End If
        Next
        If BufMachine = "" Then
            ErrMsg = New fm_Message(0, "請選擇收銀機!!!", 0)
            ErrMsg.ShowDialog()
            Exit Sub
        End If

        '選發票格式
        If rb_rcpt2.Checked = True Then
            BufRcpt = "2"
            ' The format code "2" or "3" is kept in BufRcpt and is also passed to the back-fill
            ' form.
            fm_39_002_RCPT_BackFill.Assign_PRT_RCPT = "2"
        ElseIf rb_rcpt3.Checked = True Then
            BufRcpt = "3"
            fm_39_002_RCPT_BackFill.Assign_PRT_RCPT = "3"
        Else
            ErrMsg = New fm_Message(0, "請選擇發票格式!!!", 0)
            ErrMsg.ShowDialog()
            Exit Sub
        End If

        ' Year and month go across as trimmed combo text, such as "05" for the month.
        fm_39_002_RCPT_BackFill.strTmp_YEAR = Trim(cmbx_Year.Text)
        fm_39_002_RCPT_BackFill.strTmp_MONTH = Trim(cmbx_Month.Text)

        fm_39_002_RCPT_BackFill.StartPosition = FormStartPosition.CenterScreen
        ' TopLevel must be False before Parent is set, so the back-fill form is hosted as a child
        ' control that fills Main_Form.
        fm_39_002_RCPT_BackFill.TopLevel = False
        fm_39_002_RCPT_BackFill.Parent = Main_Form
        fm_39_002_RCPT_BackFill.WindowState = FormWindowState.Maximized
        fm_39_002_RCPT_BackFill.Dock = DockStyle.Fill
        fm_39_002_RCPT_BackFill.Show()
        fm_39_002_RCPT_BackFill.BringToFront()
        ' Closing raises FormClosed, which disposes this selector, while the back-fill form stays
        ' open inside Main_Form.
        Me.Close()

    End Sub

End Class
