' Prints a bill receipt on a serial-port printer through raw Win32 calls, and also holds a loader
' that reads printer definitions from the database. NUMBER_PRINT2 opens the port named by
' printnumbet_comm and sets 9600 baud, 8 data bits, no parity and one stop bit. It then writes the
' receipt line by line, encoding each line to code page 950 bytes and sending it with its own
' WriteFile call. Make_PrtMonItem_Str lays out the amount lines and CSBstr builds the closing
' command. Port failures are reported only through the shared numbercom flag, and NOONE2_PRT_INI
' fills the shared NOONE_PRT_* arrays without touching the printing path.
Imports System.Runtime.InteropServices
Imports System.Convert
Imports System.Text
Imports System.IO.Ports
Module NUM_PRINT

    ''' <summary>
    ''' &amp;H80000000 does not fit a positive Integer, so it is stored as a negative value; Or-ing
    ''' it with GENERIC_WRITE still yields the combined access bit pattern CreateFile expects.
    ''' </summary>
    Public Const GENERIC_READ As Integer = &H80000000
    Public Const GENERIC_WRITE As Integer = &H40000000
    Public Const OPEN_EXISTING As Integer = 3
    Public Const FILE_ATTRIBUTE_NORMAL As Integer = &H80
    ''' <summary>
    ''' NOPARITY and ONESTOPBIT are Win32 codes written into the DCB's Parity and StopBits bytes,
    ''' not counts, which is why one stop bit is coded as 0.
    ''' </summary>
    Public Const NOPARITY As Integer = 0
    Public Const ONESTOPBIT As Integer = 0
    ''' <summary>
    ''' Auto lets the runtime pick the ANSI or Unicode entry point; the handle CreateFile returns
    ''' belongs to the caller until CloseHandle releases it.
    ''' </summary>
    Public Declare Auto Function CreateFile Lib "kernel32.dll" (ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As IntPtr) As IntPtr
    Public Declare Auto Function GetCommState Lib "kernel32.dll" (ByVal nCid As IntPtr, ByRef lpDCB As DCB) As Boolean
    Public Declare Auto Function SetCommState Lib "kernel32.dll" (ByVal nCid As IntPtr, ByRef lpDCB As DCB) As Boolean
    Public Declare Auto Function GetCommTimeouts Lib "kernel32.dll" (ByVal hFile As IntPtr, ByRef lpCommTimeouts As COMMTIMEOUTS) As Boolean
    Public Declare Auto Function SetCommTimeouts Lib "kernel32.dll" (ByVal hFile As IntPtr, ByRef lpCommTimeouts As COMMTIMEOUTS) As Boolean
    Public Declare Auto Function WriteFile Lib "kernel32.dll" (ByVal hFile As IntPtr, ByVal lpBuffer As Byte(), ByVal nNumberOfBytesToWrite As Integer, ByRef lpNumberOfBytesWritten As Integer, ByVal lpOverlapped As IntPtr) As Boolean
    Public Declare Auto Function ReadFile Lib "kernel32.dll" (ByVal hFile As IntPtr, ByVal lpBuffer As Byte(), ByVal nNumberOfBytesToRead As Integer, ByRef lpNumberOfBytesRead As Integer, ByVal lpOverlapped As IntPtr) As Boolean
    Public Declare Auto Function CloseHandle Lib "kernel32.dll" (ByVal hObject As IntPtr) As Boolean

    ''' <summary>
    ''' Structures default to sequential layout, so these fields must keep this order and these
    ''' sizes to match the Win32 DCB that GetCommState fills and SetCommState reads; fBitFields
    ''' packs the DCB flag bits into one Integer.
    ''' </summary>
    Public Structure DCB
        Public DCBlength As Integer  'sizeof(DCB)
        Public BaudRate As Integer  '設定速率, 此為 9600。
        Public fBitFields As Integer
        Public wReserved As Short
        Public XonLim As Short
        Public XoffLim As Short
        Public ByteSize As Byte  '設定資料長度
        Public Parity As Byte ' 設定奇偶 （Parity）檢查的方法
        Public StopBits As Byte  '設定停止位（StopBits）
        Public XonChar As Byte
        Public XoffChar As Byte
        Public ErrorChar As Byte
        Public EofChar As Byte
        Public EvtChar As Byte
        Public wReserved1 As Short
    End Structure

    ''' <summary>
    ''' Same layout rule as DCB; the values are milliseconds, and NUMBER_PRINT2 sets all five to
    ''' zero.
    ''' </summary>
    Public Structure COMMTIMEOUTS
        Public ReadIntervalTimeout As Integer
        Public ReadTotalTimeoutMultiplier As Integer
        Public ReadTotalTimeoutConstant As Integer
        Public WriteTotalTimeoutMultiplier As Integer
        Public WriteTotalTimeoutConstant As Integer
    End Structure

    ''' <summary>
    ''' Carries only a text reason, passed straight to ApplicationException.
    ''' </summary>
    Public Class CommException
        Inherits ApplicationException
        Public Sub New(ByVal Reason As String)
            MyBase.New(Reason)
        End Sub
    End Class
    '沒用的 prt 設定
    Function NOONE2_PRT_INI() As Integer
        ' Loads every MEAL_PRT_DEF row, ordered by PRT_CLASS, into the shared NOONE_PRT_* arrays
        ' and counts them; no return value is assigned, so it returns 0.
        Dim mydataset As New DataSet
        Dim Sql_Str As String = "SELECT * FROM  MEAL_PRT_DEF   ORDER BY PRT_CLASS   "
        Main_Form.fOraCon.SELECT_SQL_Execute(mydataset, Sql_Str)
        ' Reset before the loop so repeated calls do not accumulate; with no rows the count stays
        ' 0 and the arrays keep whatever they held before.
        NOONE_PRT_count = 0
        If mydataset.Tables(0).Rows.Count = 0 Then
            mydataset.Clear()
            NOONE_PRT_count = 0
            Exit Function
        Else
            For I = 0 To mydataset.Tables(0).Rows.Count - 1
                '設定：可以設定幾種不同的出單（合併寫在一起）
                NOONE_PRT_count = NOONE_PRT_count + 1
                '種類：1：廚房 2：內場 3：飲料 4：加收點心 
                NOONE_PRT_ID(I + 1) = Trim(mydataset.Tables(0).Rows(I)("PRT_CLASS"))
                '出單標題
                NOONE_PRT_NAME(I + 1) = Trim(mydataset.Tables(0).Rows(I)("PRT_TITLE"))
                ' Only PRINTER_ID is tested for DBNull and becomes an empty string; the other
                ' columns are trimmed as read.
                If (IsDBNull(mydataset.Tables(0).Rows(I)("PRINTER_ID"))) Then
                    NOONE_PRT_PRTNAME(I + 1) = ""
                Else
                    '對應印表機
                    NOONE_PRT_PRTNAME(I + 1) = Trim(mydataset.Tables(0).Rows(I)("PRINTER_ID"))
                End If

                '預設是否出單
                NOONE_PRT_YES(I + 1) = Trim(mydataset.Tables(0).Rows(I)("PRINT_FLAG"))
                '一張單子幾分
                NOONE_PRT_time(I + 1) = Trim(mydataset.Tables(0).Rows(I)("PRT_TIMES"))
                '主餐、附餐
                NOONE_PRT_main(I + 1) = Trim(mydataset.Tables(0).Rows(I)("PRT_COMBO_TITLE"))
            Next

        End If

    End Function

    Function Make_PrtMonItem_Str(ByVal HeadSpaceLen As Integer, ByVal tmpStr As String, _
                                 ByVal Mon As Double, ByVal EndStr As String) As String
        Dim A As Integer
        Dim BB As Integer = 0
        Dim tmpVal As Integer = 0
        Dim tmpMonStr As String = ""

        Dim tmpRtnStr As String
        Dim objUniEncoding As New System.Text.ASCIIEncoding
        Dim objEncoding As System.Text.Encoding
        objEncoding = System.Text.Encoding.GetEncoding(950)

        tmpRtnStr = ""
        ' "0.0#" gives one or two decimals: 3 becomes "3.0", 12.5 stays "12.5", 7.25 stays "7.25".
        tmpMonStr = Format(Mon, "0.0#")
        For A = 1 To HeadSpaceLen
            tmpRtnStr = tmpRtnStr & " "
        Next
        tmpRtnStr = tmpRtnStr & tmpStr
        ' Example: 6 spaces plus "總消費:" (three double-byte characters and a colon, 7 bytes) is 13,
        ' "1000.0" is 6 and " TX" is 3, so 24 - 13 - 6 - 3 = 2 spaces. If the parts already exceed
        ' 24 bytes the loop runs zero times and the line comes out longer.
        For A = 1 To (24 - objEncoding.GetBytes(tmpRtnStr).GetLength(0) - objEncoding.GetBytes(tmpMonStr).GetLength(0) - objEncoding.GetBytes(EndStr).GetLength(0))
            tmpRtnStr = tmpRtnStr & " "
        Next
        tmpRtnStr = tmpRtnStr & tmpMonStr & EndStr

        Make_PrtMonItem_Str = tmpRtnStr
    End Function
    ''' <summary>
    ''' Splits each character's Asc code into bytes: a code with a nonzero high byte yields two
    ''' characters, high byte first then low byte, and any other code yields one. For "VB" both
    ''' codes are below 256, so the result is "VB" unchanged.
    ''' </summary>
    Function CSBstr(ByVal tmpStr As String) As String
        Dim A As Integer
        Dim Num1 As Long
        Dim Num2 As Long
        Dim tmpRtnStr As String = ""
        For A = 1 To Len(tmpStr)
            Num1 = Asc(Mid(tmpStr, A, 1))
            If (Num1 And &HFF00) <> 0 Then
                Num2 = Num1 And &HFF00
                ' The mask leaves the low byte zero, so dividing by 256 is exact: &H1234 And
                ' &HFF00 is &H1200, which gives &H12.
                Num2 = Num2 / 256
                tmpRtnStr = tmpRtnStr & Chr(Num2)
            End If
            Num2 = Num1 And &HFF
            tmpRtnStr = tmpRtnStr & Chr(Num2)
        Next
        Return (tmpRtnStr)
    End Function
    ''' <summary>
    ''' Writes the receipt in a fixed order: header lines, then the amounts block, then the closing
    ''' command, reading all data from shared variables and forms. No return value is assigned, so
    ''' it returns 0.
    ''' </summary>
    Function NUMBER_PRINT2() As Integer
        Dim Com1 As IntPtr
        Dim ComParam As DCB
        Dim ComTimeouts As COMMTIMEOUTS
        ' These preset sizes do not limit output, because each GetBytes call replaces
        ' byWriteBuffer with a new array.
        Dim byWriteBuffer As Byte() = New Byte(50) {}
        Dim byReadBuffer As Byte() = New Byte(30) {}
        Dim bln As Boolean
        Dim byWriteLength As Integer
        Dim byReadLength As Integer

        Dim objUniEncoding As New System.Text.ASCIIEncoding
        Dim objEncoding As System.Text.Encoding
        ' Code page 950 turns the Chinese labels into double-byte sequences; every string sent to
        ' the port passes through this encoding.
        objEncoding = System.Text.Encoding.GetEncoding(950)
        Dim tmpWriteStr As String

        Dim SaveMon As Double = 0
        Dim YesMon As Double = 0
        Dim strMon As Double = 0


        Try
            ' Share mode 0 opens the port exclusively, so the call fails while another handle
            ' holds it; communication devices must be opened with OPEN_EXISTING.
            Com1 = CreateFile(printnumbet_comm, _
                      GENERIC_READ Or GENERIC_WRITE, 0, _
                      IntPtr.Zero, OPEN_EXISTING, _
                      FILE_ATTRIBUTE_NORMAL, IntPtr.Zero)
            ' -1 is the invalid handle value; here and after each failed call below, only
            ' numbercom is cleared and the remaining calls still run.
            If Com1.ToInt32 = -1 Then

                numbercom = False
            End If

            ' Reading the current state first keeps every DCB field the driver already holds, so
            ' only baud rate, byte size, parity and stop bits change.
            bln = GetCommState(Com1, ComParam)
            If bln = False Then
                numbercom = False
            End If

            ComParam.BaudRate = 9600
            ComParam.ByteSize = 8
            ComParam.Parity = NOPARITY
            ComParam.StopBits = ONESTOPBIT

            bln = SetCommState(Com1, ComParam)
            If bln = False Then
                numbercom = False
            End If

            bln = GetCommTimeouts(Com1, ComTimeouts)
            If bln = False Then
                numbercom = False
            End If
            ' With every timeout field zero, Windows applies no timeouts, so each WriteFile waits
            ' until its bytes have been sent.
            ComTimeouts.ReadIntervalTimeout = 0
            ComTimeouts.ReadTotalTimeoutConstant = 0
            ComTimeouts.ReadTotalTimeoutMultiplier = 0
            ComTimeouts.WriteTotalTimeoutConstant = 0
            ComTimeouts.WriteTotalTimeoutMultiplier = 0
            bln = SetCommTimeouts(Com1, ComTimeouts)
            If bln = False Then
                numbercom = False
            End If


            ' The name is printed in pieces of at most 12 characters; 12 double-byte characters
            ' are 24 bytes in code page 950, the same width Make_PrtMonItem_Str pads to.
            Dim tmpStr As String
            Dim tmpLen As Integer
            tmpStr = strCompanyName
            tmpLen = Len(tmpStr)
            Select Case tmpLen
                Case Is <= 12
                    tmpWriteStr = Chr(27) & "PB1"
                    tmpWriteStr = tmpWriteStr & tmpStr
                    tmpWriteStr = tmpWriteStr & vbNewLine
                    byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                    bln = WriteFile(Com1, byWriteBuffer, _
                              byWriteBuffer.Length, _
                              byWriteLength, IntPtr.Zero)
                Case Else
                    tmpWriteStr = Chr(27) & "PB1"
                    tmpWriteStr = tmpWriteStr & Mid(tmpStr, 1, 12)
                    tmpWriteStr = tmpWriteStr & vbNewLine
                    byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                    bln = WriteFile(Com1, byWriteBuffer, _
                              byWriteBuffer.Length, _
                              byWriteLength, IntPtr.Zero)

                    ' Only characters 13 to 24 get a second line: a 20-character name prints 12
                    ' then 8, while a 30-character name prints 12 then 12 and its last 6 are not
                    ' printed.
                    If tmpLen > 24 Then
                        tmpLen = 12
                    Else
                        tmpLen = tmpLen - 12
                    End If
                    tmpWriteStr = Chr(27) & "PB1"
                    tmpWriteStr = tmpWriteStr & Mid(tmpStr, 13, tmpLen)
                    tmpWriteStr = tmpWriteStr & vbNewLine
                    byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                    bln = WriteFile(Com1, byWriteBuffer, _
                              byWriteBuffer.Length, _
                              byWriteLength, IntPtr.Zero)

            End Select
            ' Each printed line is sent separately, starting with ESC and "PB1" and ending with
            ' vbNewLine.
            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & "#" & strCompanyRcptID & Space(1) & strTEL
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)

            ' The address uses the same 12-character split as the name above.
            tmpStr = strAddress
            tmpLen = Len(tmpStr)
            Select Case tmpLen
                Case Is <= 12
                    tmpWriteStr = Chr(27) & "PB1"
                    tmpWriteStr = tmpWriteStr & tmpStr
                    tmpWriteStr = tmpWriteStr & vbNewLine
                    byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                    bln = WriteFile(Com1, byWriteBuffer, _
                              byWriteBuffer.Length, _
                              byWriteLength, IntPtr.Zero)
                Case Else
                    tmpWriteStr = Chr(27) & "PB1"
                    tmpWriteStr = tmpWriteStr & Mid(tmpStr, 1, 12)
                    tmpWriteStr = tmpWriteStr & vbNewLine
                    byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                    bln = WriteFile(Com1, byWriteBuffer, _
                              byWriteBuffer.Length, _
                              byWriteLength, IntPtr.Zero)
                    If tmpLen > 24 Then
                        tmpLen = 12
                    Else
                        tmpLen = tmpLen - 12
                    End If
                    tmpWriteStr = Chr(27) & "PB1"
                    tmpWriteStr = tmpWriteStr & Mid(tmpStr, 13, tmpLen)
                    tmpWriteStr = tmpWriteStr & vbNewLine
                    byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                    bln = WriteFile(Com1, byWriteBuffer, _
                              byWriteBuffer.Length, _
                              byWriteLength, IntPtr.Zero)

            End Select

            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & "發票號碼:" & v2_number & Space(1) & v2_serial
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & NOWDATE
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)

            '顯示 桌號
            tmpWriteStr = Chr(27) & "PB1"

            ' pSerNo_AddMeal and the counter number share one line, separated by a single space.
            tmpWriteStr = tmpWriteStr & pSerNo_AddMeal & Space(1) & fm_SuperKeyBoard.pCounterNo
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            '統一編號
            fm_SuperKeyBoard.pRCPTID = fm_Order.lbl_Rcpt_Id.Text
            If fm_SuperKeyBoard.pRCPTID = "" Then
            Else
                tmpWriteStr = Chr(27) & "PB1"
                tmpWriteStr = tmpWriteStr & "統一編號:" & fm_SuperKeyBoard.pRCPTID
                tmpWriteStr = tmpWriteStr + vbNewLine
                byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                bln = WriteFile(Com1, byWriteBuffer, _
                          byWriteBuffer.Length, _
                          byWriteLength, IntPtr.Zero)
            End If
            '顯示 VIP
            If fm_SuperKeyBoard.pVIPNO = "" Then
            Else
                ' Printed only when pVIPNO is non-empty; unlike pRCPTID, it is used as already set
                ' elsewhere.
                tmpWriteStr = Chr(27) & "PB1"
                tmpWriteStr = tmpWriteStr & "VIP 卡號:" & fm_SuperKeyBoard.pVIPNO
                tmpWriteStr = tmpWriteStr + vbNewLine
                byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                bln = WriteFile(Com1, byWriteBuffer, _
                          byWriteBuffer.Length, _
                          byWriteLength, IntPtr.Zero)
            End If
            ' The ESC "LB1" commands carry no text and are sent between the header, the separator
            ' rules and the amount blocks.
            tmpWriteStr = Chr(27) & "LB1" & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & "========================"
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "LB1" & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "PB1"
            ' This first amount line has no indent; the totals that follow use 6 leading spaces.
            tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(0, "餐飲費:", fm09001_MON1, "")
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "LB1" & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & "========================"
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "PB1"
            ' Shows the same fm09001_MON1 value as the line above, indented by 6 spaces.
            tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(6, "合  計:", fm09001_MON1, "")
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)
            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(6, "服務費:", fm09001_SERVICE_FEE, "")
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)

            tmpWriteStr = Chr(27) & "PB1"
            ' " TX" uses 3 of the 24 bytes, so this amount ends 3 bytes left of the amounts on
            ' other lines.
            tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(6, "總消費:", fm09001_TOTAL_MON, " TX")
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)

            ' A zero ticket amount leaves the line out entirely.
            If Val(fm09001_TICKET_MON) = 0 Then
            Else
                tmpWriteStr = Chr(27) & "PB1"
                tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(6, "餐券金額:", fm09001_TICKET_MON, "")
                tmpWriteStr = tmpWriteStr & vbNewLine
                byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                bln = WriteFile(Com1, byWriteBuffer, _
                          byWriteBuffer.Length, _
                          byWriteLength, IntPtr.Zero)
            End If
            ' Shown when either discount is nonzero, and prints their sum: 30 and 20 print as
            ' "50.0".
            If Val(fm09001_DISC_MON) = 0 And Val(fm09001_VIP_DISC_MON) = 0 Then
            Else
                tmpWriteStr = Chr(27) & "PB1"
                tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(6, "優惠金額:", fm09001_DISC_MON + fm09001_VIP_DISC_MON, "")
                tmpWriteStr = tmpWriteStr & vbNewLine
                byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                bln = WriteFile(Com1, byWriteBuffer, _
                          byWriteBuffer.Length, _
                          byWriteLength, IntPtr.Zero)
            End If

            ' Example: total 1000, ticket 200, discount 50 and VIP discount 0 give 750; when the
            ' deductions exceed the total the value is clamped to 0.
            SaveMon = fm09001_TOTAL_MON - fm09001_TICKET_MON - fm09001_DISC_MON - fm09001_VIP_DISC_MON
            If Val(SaveMon) < 0 Then
                SaveMon = 0
            End If

            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(6, "發票金額:", SaveMon, "")
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)

            tmpWriteStr = Chr(27) & "LB1" & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                              byWriteBuffer.Length, _
                              byWriteLength, IntPtr.Zero)
            ' The card line appears only for a nonzero card amount and has no indent.
            If Val(fm09001_CREDIT_CD_MON) = 0 Then
            Else
                tmpWriteStr = Chr(27) & "PB1"
                tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(0, "刷卡金額:", fm09001_CREDIT_CD_MON, "")
                tmpWriteStr = tmpWriteStr & vbNewLine
                byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
                bln = WriteFile(Com1, byWriteBuffer, _
                          byWriteBuffer.Length, _
                          byWriteLength, IntPtr.Zero)
            End If
            ' Cash due is what remains after the card payment, clamped at 0: 750 with 300 by card
            ' leaves 450, and 900 by card leaves 0.
            YesMon = SaveMon - fm09001_CREDIT_CD_MON
            If Val(YesMon) < 0 Then
                YesMon = 0
            End If
            tmpWriteStr = Chr(27) & "PB1"
            tmpWriteStr = tmpWriteStr & Make_PrtMonItem_Str(0, "應收現金:", YesMon, "")
            tmpWriteStr = tmpWriteStr & vbNewLine
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)

            ' The closing command is ESC plus CSBstr("VB") and a bare carriage return rather than
            ' vbNewLine.
            tmpWriteStr = Chr(27) & CSBstr("VB") & vbCr
            byWriteBuffer = objEncoding.GetBytes(tmpWriteStr)
            bln = WriteFile(Com1, byWriteBuffer, _
                      byWriteBuffer.Length, _
                      byWriteLength, IntPtr.Zero)

        Catch e As Exception
            ' An exception skips the remaining writes; its message goes only to the console, and
            ' the caller receives nothing.
            Console.WriteLine(e.Message)
        Finally
            ' Runs on every path, including after an exception, so the port is released for the
            ' next print; a failed close also clears numbercom.
            bln = CloseHandle(Com1)
            If bln = False Then
                numbercom = False
            End If
        End Try
    End Function

End Module
