''' <summary>
''' Issues a manual receipt for an amount the cashier types in. The button handler checks the amount
''' and that receipts remain, then reads the counter number from the config file. Next it reserves a
''' sale serial in its own committed transaction and prints through Prt_RCPT2 over a serial port.
''' Only after a successful print does it advance the shared receipt number and serial. It then
''' inserts the sale row with the pre-advance values. The fields Mon, SerNo and sCOUNTER_NO are
''' filled by the handler before Prt_RCPT2 reads them, and the text boxes hand themselves to the
''' shared on-screen keyboard when focused.
''' </summary>
Public Class fm_43_001_PrintRCPT
    ''' <summary>
    ''' Amount parsed from txt_Mon; it is printed on every money line of the receipt and stored as
    ''' both TOTAL_MON and MON1.
    ''' </summary>
    Dim Mon As Double
    ''' <summary>
    ''' Sale serial from Get_SerNo, printed on the receipt and inserted as SER_NO.
    ''' </summary>
    Dim SerNo As String
    ''' <summary>
    ''' Counter number read from the config file in the button handler, printed next to SerNo and
    ''' stored as COUNTER_NO.
    ''' </summary>
    Dim sCOUNTER_NO As String
    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        Dim frm As Form
        ' The keyboard is the shared default instance, so every form that shows it reuses one
        ' window.
        frm = fm_TrueKeyboard
        frm.Show()
    End Sub

    Private Sub btn_End_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_End.Click
        ' The shared keyboard is closed with this form so it does not stay on screen without a
        ' target box.
        fm_TrueKeyboard.Close()
        Me.Close()
    End Sub

    Private Sub txt_Mon_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Mon.GotFocus
        ' obj tells the keyboard which box gets its keystrokes; the amount box sets mode "STR" and
        ' the tax ID box below sets "NUM".
        fm_TrueKeyboard.obj = txt_Mon
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub

    Private Sub txt_RCPTID_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_RCPTID.GotFocus
        fm_TrueKeyboard.obj = txt_RCPTID
        fm_TrueKeyboard.NumStrFlag = "NUM"
    End Sub

    Private Sub btn_PrtRCPT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PrtRCPT.Click
        Dim tmp0_number As String, tmp0_serial As String
        ' Settings are read from this fixed path on every print.
        Dim NewConfig As New IniFile("c:\RES_POS\POS.conf")
        Dim sSql As String
        Dim tTransation As OleDb.OleDbTransaction
        If Trim(txt_Mon.Text) = "" Then
            Dim sDialog_Massage As New fm_Message(0, "請輸入發票金額!!", 0)
            sDialog_Massage.ShowDialog()
            Exit Sub
        Else
            ' Val reads only the leading number. "120元" gives 120, and text with no leading digits
            ' gives 0, which is refused below.
            Mon = Val(Trim(txt_Mon.Text))
        End If
        ' Only exactly zero is refused here; a negative entry such as "-50" passes and is printed
        ' and stored as typed.
        If Mon = 0 Then
            Dim sDialog_Massage As New fm_Message(0, "請輸入發票金額!!", 0)
            sDialog_Massage.ShowDialog()
            Exit Sub
        End If
        ' The remaining receipt count shown on the order form is checked first; at zero nothing is
        ' printed, numbered or stored.
        If Int(fm_Order.Label2.Text) = 0 Then
            Dim sDialog_Massage As New fm_Message(0, "已無發票，請先對執新發票!!", 0)
            sDialog_Massage.ShowDialog()
            Exit Sub
        End If
        ' Reads the counter number from the machine-settings section, giving an empty string if
        ' the key is missing.
        sCOUNTER_NO = NewConfig.GetString("機器設定", "收銀機號", "")

        ' The sale serial is taken before printing, because the receipt shows it.
        tTransation = Main_Form.fOraCon.OraCon.BeginTransaction()
        Try
            SerNo = Get_SerNo(tTransation)
            ' The serial transaction is committed before printing, so a failed print below does
            ' not roll it back.
            tTransation.Commit()
        Catch ex As Exception
            tTransation.Rollback()
            Dim sDialog_Massage As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            sDialog_Massage.ShowDialog()
            Exit Sub
        End Try
        Try
            ' Prt_RCPT2 reads v2_number and v2_serial as they are now, so the print shows the
            ' current number and the advance happens only after it returns.
            Call Prt_RCPT2()
        Catch ex As Exception
            Dim sDialog_Massage As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            sDialog_Massage.ShowDialog()
            Exit Sub
        End Try
        ' The current number and serial are kept because they are what was printed and what the
        ' sale row stores as RCPT_NUMBER and RCPT_SER_NO.
        tmp0_number = v2_number
        tmp0_serial = v2_serial
        NUMBER_CLASS = 2    '發票機器類別
        ' Takes characters 8 to 10 as the running part. For "AB12345123" this gives "123", and the
        ' else branch then builds "AB12345" & "124".
        v2_number = Mid(tmp0_number, 8, 3)
        ' At 249, 499, 749 or 999 the stored number is cleared instead of advanced. The next sale
        ' then starts from an empty number rather than the following value.
        If v2_number = "249" Or v2_number = "499" Or v2_number = "749" Or v2_number = "999" Then
            Call UPDATE_RCPT_NUMBER("")
            v2_number = ""
        Else
            ' Format "000" keeps three digits, so "009" becomes "010" and "123" becomes "124".
            v2_number = Format((CDbl(v2_number) + 1), "000")
            v2_number = Mid(tmp0_number, 1, 7) & v2_number
            Call UPDATE_RCPT_NUMBER(v2_number)
        End If
        'serial_number
        v2_serial = CStr(CDbl(v2_serial) + 1)
        ' The serial wraps from 9999 to 1. The integer 1 is assigned into the string variable as
        ' "1".
        If CDbl(v2_serial) = 10000 Then
            v2_serial = 1
        End If
        'update serial_number
        Call UPDATE_RCPT_SER_NO(v2_serial)

        ' A second transaction covers only the sale row. The receipt number and serial were
        ' already advanced by the calls above outside it, so a rollback here leaves them advanced.
        tTransation = Main_Form.fOraCon.OraCon.BeginTransaction()
        Try
            ' The time comes from lbl_Time, whose Load format matches the to_date mask. PRINT_RCPT
            ' is 2 and MANUAL and FINISHED are 1, and the values are joined straight into the SQL
            ' text.
            sSql = "Insert Into TRAN_MAS_TMP (LOGIN_TIME,SER_NO,TOTAL_MON, MON1,USER_ID,MACHINE_NO,COUNTER_NO,PRINT_RCPT,RCPT_SER_NO,RCPT_NUMBER,MANUAL,FINISHED) Values (to_date('" & Trim(lbl_Time.Text) & "','yyyy/mm/dd hh24:mi:ss')," & "'" &
            SerNo & "'" & "," &
            Mon & "," &
            Mon & "," & "'" &
            username & "'" & "," & "'" &
            MachineNO & "'" & "," & "'" &
            sCOUNTER_NO & "',2 ,'" &
            tmp0_serial & "','" &
            tmp0_number & "', 1, 1)"
            ' Runs the insert on the connection inside tTransation, so the commit below or the
            ' rollback in Catch decides whether the row stays.
            Main_Form.fOraCon.UPDATE_SQL_TExecute(sSql, tTransation)
            tTransation.Commit()

            Dim sDialog_Massage As New fm_Message(0, "發票開立完成!!", 0)
            sDialog_Massage.ShowDialog()
        Catch ex As Exception
            tTransation.Rollback()

            Dim sDialog_Massage As New fm_Message(2, "請連絡系統人員" & ex.Message, 0)
            sDialog_Massage.ShowDialog()
        End Try


    End Sub

    Private Sub fm_43_001_PrintRCPT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The sale time is fixed when the form opens, not when the receipt is printed, and this
        ' format matches the to_date mask in the insert.
        lbl_Time.Text = Format(Now, "yyyy/MM/dd HH:mm:ss")

    End Sub

    ''' <summary>
    ''' Opens the port named by printnumbet_comm and sets it to 9600 baud, 8 data bits, no parity
    ''' and one stop bit. It writes the receipt one line at a time, each text line prefixed with
    ''' Chr(27) &amp; "PB1" and encoded as Big5 (code page 950). The handle is closed in Finally
    ''' whether or not a write failed.
    ''' </summary>
    Private Sub Prt_RCPT2()
        Dim Real_PageNum As Integer

        Dim iBytesWritten As Integer
        Dim iHandle As IntPtr
        Dim ftimes As NUM_PRINT.COMMTIMEOUTS
        Dim comDcb As NUM_PRINT.DCB
        Dim __str__ As String
        Dim commapi32res As Boolean
        Dim tmp_str As String

        ' Each write replaces buf_cha with a new array from GetBytes, so the declared size does
        ' not limit line length.
        Dim buf_cha(50) As Byte
        Dim buf_pagebreack(30) As Byte
        Dim realtotal As Double
        Dim realvendtotal As Double
        Dim StreamWtr As System.Text.Encoding
        Dim Ascii As New System.Text.ASCIIEncoding
        ' Code page 950 is Big5 Traditional Chinese, needed for the Chinese labels to print as
        ' single escape-framed lines.
        StreamWtr = System.Text.Encoding.GetEncoding(950)

        realtotal = 0.0
        realvendtotal = 0.0

        Try

            ' Share mode 0 opens the port exclusively, and OPEN_EXISTING fails rather than
            ' creating anything if the port is absent.
            iHandle = NUM_PRINT.CreateFile(printnumbet_comm, NUM_PRINT.GENERIC_READ Or NUM_PRINT.GENERIC_WRITE, 0, IntPtr.Zero, NUM_PRINT.OPEN_EXISTING, NUM_PRINT.FILE_ATTRIBUTE_NORMAL, IntPtr.Zero)

            ' -1 is INVALID_HANDLE_VALUE. A failed open clears numbercom and stops the print. A
            ' failed setup only clears numbercom, and the writes below still run.
            If iHandle.ToInt32 = -1 Then
                numbercom = False
                Throw New System.IO.IOException("Receipt printer port cannot be opened.")
            End If
            ' Reads the current settings so that only the fields assigned below change in the DCB
            ' passed to SetCommState.
            commapi32res = NUM_PRINT.GetCommState(iHandle, comDcb)

            If commapi32res = False Then
                numbercom = False
            End If
            comDcb.BaudRate = 9600
            comDcb.ByteSize = 8
            comDcb.Parity = NUM_PRINT.NOPARITY
            comDcb.StopBits = NUM_PRINT.ONESTOPBIT
            commapi32res = NUM_PRINT.SetCommState(iHandle, comDcb)
            If commapi32res = False Then
                numbercom = False
            End If
            commapi32res = NUM_PRINT.GetCommTimeouts(iHandle, ftimes)
            If commapi32res = False Then
                numbercom = False
            End If

            ' In the Win32 COMMTIMEOUTS rules, all-zero write fields mean WriteFile waits until
            ' every byte is sent.
            ftimes.ReadIntervalTimeout = 0
            ftimes.ReadTotalTimeoutConstant = 0
            ftimes.ReadTotalTimeoutMultiplier = 0
            ftimes.WriteTotalTimeoutConstant = 0
            ftimes.WriteTotalTimeoutMultiplier = 0

            commapi32res = NUM_PRINT.SetCommTimeouts(iHandle, ftimes)
            If commapi32res = False Then
                numbercom = False
            End If


            'Rcpthead

            tmp_str = strCompanyName
            ' Real_PageNum first holds the name length and is then reused as the character count
            ' of the second line.
            Real_PageNum = Len(tmp_str)
            Select Case Real_PageNum
                Case Is <= 12

                    __str__ = Chr(27) & "PB1"
                    __str__ = __str__ & tmp_str

                    __str__ = __str__ & vbCrLf
                    buf_cha = StreamWtr.GetBytes(__str__)

                    commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
                Case Else
                    __str__ = Chr(27) & "PB1"
                    __str__ = __str__ & Mid(tmp_str, 1, 12)
                    __str__ = __str__ & vbCrLf
                    buf_cha = StreamWtr.GetBytes(__str__)

                    commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
                    ' Only two 12-character lines fit. A 20-character name prints 12 then 8, while
                    ' a 30-character name prints 1 to 12 and 13 to 24 and drops 25 to 30.
                    If Real_PageNum > 24 Then
                        Real_PageNum = 12
                    Else
                        Real_PageNum = Real_PageNum - 12
                    End If
                    __str__ = Chr(27) & "PB1"
                    __str__ = __str__ & Mid(tmp_str, 13, Real_PageNum)
                    __str__ = __str__ & vbCrLf
                    buf_cha = StreamWtr.GetBytes(__str__)

                    commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
            End Select
            __str__ = Chr(27) & "PB1"
            ' The business tax ID and the phone number share one line, separated by a single
            ' space.
            __str__ = __str__ & "#" & strCompanyRcptID & Space(1) & strTEL
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
            tmp_str = strAddress
            ' The address uses the same 12/24 split as the company name, dropping anything past
            ' character 24.
            Real_PageNum = Len(tmp_str)
            Select Case Real_PageNum
                Case Is <= 12 ' 小於等於一行,出印一次 
                    __str__ = Chr(27) & "PB1"
                    __str__ = __str__ & tmp_str

                    __str__ = __str__ & vbCrLf
                    buf_cha = StreamWtr.GetBytes(__str__)

                    commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
                Case Else '大於一行,分為兩行印
                    __str__ = Chr(27) & "PB1"
                    __str__ = __str__ & Mid(tmp_str, 1, 12)

                    __str__ = __str__ & vbCrLf
                    buf_cha = StreamWtr.GetBytes(__str__)

                    commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
                    If Real_PageNum > 24 Then
                        Real_PageNum = 12
                    Else
                        Real_PageNum = Real_PageNum - 12
                    End If
                    __str__ = Chr(27) & "PB1"
                    __str__ = __str__ & Mid(tmp_str, 13, Real_PageNum)

                    __str__ = __str__ & vbCrLf
                    buf_cha = StreamWtr.GetBytes(__str__)

                    commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
            End Select


            __str__ = Chr(27) & "PB1"

            ' These are still the pre-advance number and serial, since the caller advances them
            ' only after this method returns.
            __str__ = __str__ & "發票號碼:" & v2_number & Space(1) & v2_serial
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            __str__ = Chr(27) & "PB1"
            ' NOWDATE is a shared value set elsewhere, not the lbl_Time value stored with the
            ' sale.
            __str__ = __str__ & NOWDATE
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)


            __str__ = Chr(27) & "PB1"
            __str__ = __str__ & Trim(Str(SerNo)) & Space(1) & Trim(Str(sCOUNTER_NO))
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            ' The tax ID line is printed only when the cashier entered one.
            If Trim(txt_RCPTID.Text) = "" Then
            Else
                __str__ = Chr(27) & "PB1"
                __str__ = __str__ & "統一編號:" & Trim(txt_RCPTID.Text)
                __str__ = __str__ & vbCrLf

                buf_cha = StreamWtr.GetBytes(__str__)
                commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
            End If

            'next line
            __str__ = Chr(27) & "LB" & "1" & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)
            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            __str__ = Chr(27) & "PB1"
            __str__ = __str__ & "========================"
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
            'next line

            __str__ = Chr(27) & "LB" & "1" & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)
            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            'total item
            __str__ = Chr(27) & "PB1"

            ' Every amount line below prints Mon, and the service fee is fixed at 0, so the
            ' subtotal, total, receipt amount and cash due all show the same figure.
            __str__ = __str__ & NUM_PRINT.Make_PrtMonItem_Str(0, "餐飲費:", Mon, "")
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            'next line
            __str__ = Chr(27) & "LB" & "1" & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)
            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            __str__ = Chr(27) & "PB1"
            __str__ = __str__ & "========================"

            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)


            __str__ = Chr(27) & "PB1"

            __str__ = __str__ & NUM_PRINT.Make_PrtMonItem_Str(6, "合  計:", Mon, "")
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)
            __str__ = Chr(27) & "PB1"
            __str__ = __str__ & NUM_PRINT.Make_PrtMonItem_Str(6, "服務費:", 0, "")
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            __str__ = Chr(27) & "PB1"
            ' Only this line carries the " TX" suffix.
            __str__ = __str__ & NUM_PRINT.Make_PrtMonItem_Str(6, "總消費:", Mon, " TX")
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)

            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            __str__ = Chr(27) & "PB1"
            __str__ = __str__ & NUM_PRINT.Make_PrtMonItem_Str(6, "發票金額:", Mon, "")
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)
            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            'next line
            __str__ = Chr(27) & "LB" & "1" & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)
            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            __str__ = Chr(27) & "PB1"
            __str__ = __str__ & NUM_PRINT.Make_PrtMonItem_Str(0, "應收現金:", Mon, "")
            __str__ = __str__ & vbCrLf
            buf_cha = StreamWtr.GetBytes(__str__)
            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

            ' The closing command is built by CSBstr and ends with a carriage return instead of
            ' vbCrLf.
            __str__ = Chr(27) & NUM_PRINT.CSBstr("VB") & Chr(13)
            buf_cha = StreamWtr.GetBytes(__str__)
            commapi32res = NUM_PRINT.WriteFile(iHandle, buf_cha, buf_cha.Length, iBytesWritten, IntPtr.Zero)

        Catch ex As Exception
            ' Errors are written to the console and rethrown, so the caller does not advance the
            ' number or record the sale.
            Console.WriteLine(ex.Message)
            Throw
        Finally
            ' CloseHandle runs even after an exception, and a failed close clears numbercom like
            ' the setup steps do.
            commapi32res = NUM_PRINT.CloseHandle(iHandle)
            If commapi32res = False Then
                numbercom = False
            End If

        End Try



    End Sub
End Class
