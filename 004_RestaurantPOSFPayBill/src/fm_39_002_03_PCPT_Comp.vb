Imports System.Data.OleDb

Public Class fm_39_002_03_PCPT_Comp

    Private Sub fm_39_002_03_PCPT_Comp_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    '載入 -- 依 FM_30002_InvChkType 列出選定收銀機/發票格式/年月的 1 重覆號碼, 2 無發票號碼, 3 跳號
    Private Sub fm_39_002_03_PCPT_Comp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New DataSet
        ' Shared FROM/WHERE tail for all three checks. Its three ? placeholders are bound by
        ' position below, and the spaces at both ends let each case put its SELECT in front and
        ' its extra AND after.
        Dim strSQL As String = " From TRAN_MAS Where PRINT_RCPT = ? And COUNTER_NO = ? And FINISHED = 1 And TO_CHAR(END_TIME,'yyyymm') = ? "

        Select Case fm_39_002_RCPT_BackFill.FM_30002_InvChkType
            Case 1
                lbl_Title.Text = "重 覆 發 票 號 碼"
                strSQL = "Select RCPT_NUMBER As ""發票號碼"", Count(*) As ""張數""" & strSQL & "And RCPT_NUMBER Is Not Null Group By RCPT_NUMBER Having Count(*) > 1 Order By RCPT_NUMBER"
            Case 2
                lbl_Title.Text = "無 發 票 號 碼"
                strSQL = "Select END_TIME As ""結帳時間"", SER_NO As ""流水號"", TOTAL_MON As ""總消費""" & strSQL & "And RCPT_NUMBER Is Null Order By END_TIME"
            Case Else
                lbl_Title.Text = "跳 號 發 票 號 碼"
                ' The jump check only fetches the sorted numbers, and the gaps are worked out in
                ' code after the fill.
                strSQL = "Select RCPT_NUMBER" & strSQL & "And RCPT_NUMBER Is Not Null Order By RCPT_NUMBER"
        End Select

        Using cmd As New OleDbCommand(strSQL, Main_Form.fOraCon.OraCon)
            cmd.Parameters.AddWithValue("?", fm_39_002_RCPT_BackFill.Assign_PRT_RCPT)
            cmd.Parameters.AddWithValue("?", fm_39_002_RCPT_BackFill.Assign_Counter_No)
            ' Year and month are joined to match TO_CHAR(END_TIME,'yyyymm'), so strTmp_MONTH must
            ' hold two digits.
            cmd.Parameters.AddWithValue("?", fm_39_002_RCPT_BackFill.strTmp_YEAR & fm_39_002_RCPT_BackFill.strTmp_MONTH)
            Using da As New OleDbDataAdapter(cmd)
                da.Fill(ds)
            End Using
        End Using

        Dim dt As DataTable = ds.Tables(0)
        If fm_39_002_RCPT_BackFill.FM_30002_InvChkType = 3 Then
            ' Each gap between neighbouring numbers is one row, except where a booklet ends
            ' (249/499/749/999) and the next one starts (000/250/500/750).
            dt = New DataTable
            dt.Columns.Add("缺號起")
            dt.Columns.Add("缺號迄")
            dt.Columns.Add("張數")
            ' Starts at 1 so each row is compared with the one before it. With zero or one number
            ' the loop does not run and the gap table stays empty.
            For n As Integer = 1 To ds.Tables(0).Rows.Count - 1
                Dim inseq As String = ds.Tables(0).Rows(n - 1).Item("RCPT_NUMBER")
                Dim qry_seq As String = ds.Tables(0).Rows(n).Item("RCPT_NUMBER")
                ' Digits 3 to 10 form the running number. For AB00000100 then AB00000104 the gap
                ' is 104 - 100 - 1 = 3, listed as AB00000101 to AB00000103 with count 3. Equal
                ' numbers give -1 and are not listed.
                Dim nGap As Double = Val(Mid(qry_seq, 3, 8)) - Val(Mid(inseq, 3, 8)) - 1
                ' The last three digits decide the booklet skip. For AB00000249 followed by
                ' AB00000500, 249 Mod 250 = 249 and 500 Mod 250 = 0, so that gap of 250 is not
                ' listed.
                If nGap > 0 And Not (Val(Mid(inseq, 8, 3)) Mod 250 = 249 And Val(Mid(qry_seq, 8, 3)) Mod 250 = 0) Then
                    dt.Rows.Add(Mid(inseq, 1, 2) & Format(Val(Mid(inseq, 3, 8)) + 1, "00000000"), Mid(qry_seq, 1, 2) & Format(Val(Mid(qry_seq, 3, 8)) - 1, "00000000"), nGap)
                End If
            Next
        End If

        grd_Comp.DataSource = dt
        lblRecCnt.Text = "共 " & dt.Rows.Count & " 筆"
    End Sub

    '離開
    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        Me.Close()
    End Sub

End Class
