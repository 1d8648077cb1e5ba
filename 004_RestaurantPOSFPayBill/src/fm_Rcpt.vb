''' <summary>
''' Lets the operator enter a receipt number, checks it against the serial range stored for the
''' current two-month period, and saves it as the current receipt number and serial counter. It then
''' refreshes the order screen's receipt label and its countdown to the next 250 block. Input can
''' come from the on-screen keyboard form, which the text box's focus event points at itself and
''' which closes along with this form. The period lookup and the range lookup both go through the
''' database connection held by Main_Form.
''' </summary>
Public Class fm_Rcpt

    Private Sub fm_Rcpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_RCPT_NUMBER.Text = ""
    End Sub

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        Dim strSQL, strCode As String
        Dim strdate, strdate1 As String
        Dim i As Int32
        Dim ds, ds1 As New DataSet
        Dim oldnumber2, newnumber2 As String


        If txt_RCPT_NUMBER.Text = "" Then Exit Sub

        txt_RCPT_NUMBER.Text = UCase(txt_RCPT_NUMBER.Text)

        If ChkRCPTNumber(txt_RCPT_NUMBER.Text) = True Then
            ' The period comes from the database clock through Oracle's Dual table, not from the
            ' local machine.
            strSQL = "Select SYSDATE From Dual"
            Main_Form.fOraCon.SELECT_SQL_Execute(ds1, strSQL)
            strdate = Format(ds1.Tables(0).Rows(0).Item(0), "yyyy")
            strdate1 = Format(ds1.Tables(0).Rows(0).Item(0), "MM")
            ' Pairs each month with its partner in a two-month period: August (08) gives "0708"
            ' and March (03) gives "0304", so August 2010 yields the code "20100708".
            If Int(strdate1) Mod 2 = 0 Then ''#數 
                strdate1 = Format(Int(strdate1) - 1, "00") + Format(Int(strdate1), "00")
            Else
                strdate1 = Format(Int(strdate1), "00") + Format(Int(strdate1) + 1, "00")
            End If
            strCode = strdate + strdate1   ''201008
            strSQL = "SELECT * FROM RCPT_SERIAL_NO "
            strSQL = strSQL & " Where RCPT_DATE_REC = '" & Trim(strCode) & "' "
            ' Bounds are compared as strings, so ordering is character by character; single quotes
            ' are doubled before the number is placed in the SQL.
            strSQL = strSQL & " AND SERIAL_START <= '" & txt_RCPT_NUMBER.Text.Replace("'", "''") & "' AND SERIAL_END >= '" & txt_RCPT_NUMBER.Text.Replace("'", "''") & "' "
            Main_Form.fOraCon.SELECT_SQL_Execute(ds, strSQL)
            If ds.Tables(0).Rows.Count = 0 Then
                Call New fm_Message(0, "此發票號碼不存在於資料庫區間，請確認 並重新輸入!!!", 0).ShowDialog()
                Exit Sub
            End If

            numbercom = True

            If numbercom = True Then
                oldnumber2 = txt_RCPT_NUMBER.Text '調號前序號
                newnumber2 = v2_serial '調號後序號
                ' Characters 8 to 10 are the three-digit position within the book, and the stored
                ' number is the first ten characters. At a 250 boundary, v2_number is cleared
                ' after saving.
                v2_number = Mid$(oldnumber2, 8, 3)
                If v2_number = "250" Or v2_number = "500" Or v2_number = "750" Or v2_number = "000" Then
                    v2_number = Mid$(oldnumber2, 1, 7) & v2_number
                    UPDATE_RCPT_NUMBER(v2_number)
                    v2_number = ""
                Else
                    v2_number = Mid$(oldnumber2, 1, 7) & v2_number
                    UPDATE_RCPT_NUMBER(v2_number)
                End If
                v2_serial = v2_serial
                ' The serial counter wraps from 10000 back to 1 before it is saved.
                If v2_serial = 10000 Then
                    v2_serial = 1
                End If
                UPDATE_RCPT_SER_NO(v2_serial)
            Else
                oldnumber2 = ""
                newnumber2 = "-1"
            End If


        Else
            txt_RCPT_NUMBER.Text = ""
            Call New fm_Message(0, "此發票號碼輸入格式錯誤，請確認 並重新輸入!!!", 0).ShowDialog()
            Exit Sub
        End If


        fm_Order.lbl_RCPT_Number.Text = GET_RCPT_NUMBER()
        If fm_Order.lbl_RCPT_Number.Text = "" Then
            Call New fm_Message(0, "請先將新發票對軌!!!", 0).ShowDialog()
            Exit Sub
        End If

        ' Shows how many receipts remain before the next multiple of 250: position 237 leaves 13,
        ' position 250 leaves 250, and 999 leaves 1. Fewer than 10 turns the label red.
        i = Int(Mid$(fm_Order.lbl_RCPT_Number.Text, 8, 3))
        If i >= 0 And i < 250 Then
            fm_Order.Label2.Text = 250 - i
        End If
        If i >= 250 And i < 500 Then
            fm_Order.Label2.Text = 500 - i
        End If
        If i >= 500 And i < 750 Then
            fm_Order.Label2.Text = 750 - i
        End If
        If i >= 750 And i < 1000 Then
            fm_Order.Label2.Text = 1000 - i
        End If

        If Int(fm_Order.Label2.Text) < 10 Then
            fm_Order.Label2.ForeColor = Color.Red
        Else
            fm_Order.Label2.ForeColor = fm_Order.lbl_RCPT_Number.ForeColor
        End If

        txt_RCPT_NUMBER.Text = ""

    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_end.Click
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        fm_TrueKeyboard.Show()
    End Sub


    Private Sub txt_RCPT_NUMBER_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_RCPT_NUMBER.GotFocus
        ' Sends on-screen keyboard input into this box in string mode.
        fm_TrueKeyboard.obj = txt_RCPT_NUMBER
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub


    Private Sub fm_Rcpt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub


End Class
