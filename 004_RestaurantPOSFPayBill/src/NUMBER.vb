' Builds four monthly receipt summaries from TRAN_MAS into MONTH_RPT1 to MONTH_RPT4 for the month
' set by strTmp_DATA, strTmp_YEAR and strTmp_MONTH. Each public method runs on its own. It works
' out the month's length, then for each day selects the receipts whose END_TIME falls in that day
' and whose PRINT_RCPT matches mon_nType, in RCPT_NUMBER order. It walks them, summing a net
' amount, a per-receipt TAX figure, the tax-free amount and a list of voided receipt suffixes. The
' methods differ only in where a block of receipts is closed and written: at a numbering gap, at
' the 000/250/500/750 suffixes, at both, or once per day. All database work goes through
' Main_Form.fOraCon, with the values placed directly into the SQL text.
Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Module NUMBER

    ''' <summary>
    ''' Writes one MONTH_RPT3 row for each run of consecutive receipt numbers within a day, with the
    ''' run's totals and its voided suffixes in VOID_LST. A voided receipt does not break a run,
    ''' because it still advances the expected next number.
    ''' </summary>
    Public Sub Month_Rpt3_F_CRY()

        Dim tempA As String
        Dim tempF As Date
        Dim tempD As Integer
        Dim tempJ As String
        Dim tempK As String
        Dim tempNo1 As String
        Dim strSql As String
        Dim MainDataSet As DataSet
        Dim MainDataSet1 As DataSet
        Dim tempNoX As String
        Dim tempEE As Date
        Dim tempL As Integer
        Dim tempA1 As String = ""
        Dim tempB1 As String = ""
        Dim tempG1 As Integer

        Dim totNum1 As Double
        Dim segNo As Double
        Dim segNo2 As Double
        Dim totalno As Double
        Dim voidNo As Integer
        Dim voidQty As Integer

        ' The start date is strTmp_DATA run through String.Format with "/01" appended. CDate must
        ' be able to parse it, and the code uses it as the first day of the report month.
        Dim tempZY As String = String.Format(strTmp_DATA, "yyyyy/MM") & "/01"

        tempA = CStr(0)

        MainDataSet = New DataSet()
        MainDataSet1 = New DataSet()

        I = 1

        Do While I <> 32
            tempA = CStr(CDbl(tempA) + 1)
            Dim tempTT As Date = CDate(tempZY)
            tempTT = DateAdd(DateInterval.Day, I, tempTT)

            If Val(Format(tempTT, "MM")) <> Val(strTmp_MONTH) Then
                tempL = CInt(I)
                Exit Do
            End If

            I = I + 1
        Loop

        tempEE = CDate(tempZY)

        '一日日期
        For I = 1 To tempL
            ' Each pass covers one day, from tempEE up to but not including tempF. A receipt
            ' ending exactly at tempF is therefore counted in the next day.
            tempF = DateAdd(DateInterval.Day, 1, tempEE)


            ' tempJ and tempK are Oracle TO_DATE expressions in a 24-hour pattern, so they go into
            ' the SQL unquoted. tempJ is also written as REC_DATE by the inserts below.
            tempJ = "to_date('" & tempEE.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"
            tempK = "to_date('" & tempF.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"

            ' PRINT_RCPT must equal mon_nType formatted as a whole number, e.g. "2". The string
            ' comparison with '0000000000' leaves out all-zero numbers. Ordering by RCPT_NUMBER is
            ' what makes the consecutive-number check below work.
            strSql = "SELECT * FROM TRAN_MAS "
            strSql = strSql & " WHERE  RCPT_NUMBER >'0000000000'   "
            strSql = strSql & " and END_TIME >= " & tempJ & " and END_TIME < " & tempK & " "
            strSql = strSql & " and PRINT_RCPT='" & Format(Val(mon_nType), "0") & "'"
            strSql = strSql & " ORDER BY RCPT_NUMBER"

            Call Main_Form.fOraCon.SELECT_SQL_Execute(MainDataSet, strSql)


            If MainDataSet.Tables(0).Rows.Count <> 0 Then

                ' tempNo1 holds the first receipt number of the open run, and tempNoX the number
                ' the next receipt needs in order to continue it. Both start at the day's first
                ' receipt, so row 0 always matches and is summed without anything being written.
                tempNo1 = CStr(MainDataSet.Tables(0).Rows(0).Item("RCPT_NUMBER"))

                voidQty = 0
                tempNoX = tempNo1
                ' A receipt that does not follow the previous one by exactly one closes the open
                ' run. Example: a run from AB00000100 to AB00000120 followed by AB00000125 writes
                ' NUMBER_NO "AB00000100-120", clears the totals, and starts a new run at
                ' AB00000125.
                For tempD = 0 To MainDataSet.Tables(0).Rows.Count - 1
                    '相同 就掠過

                    If Trim(tempNoX) = Trim(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER")) Then
                        GoTo TURN
                    End If

                    ' tempJ and tempK keep their values for the whole day, so moving tempEE here
                    ' does not change the REC_DATE written below. The day loop sets tempEE to
                    ' tempF again at its end.
                    tempEE = tempF

                    If tempNo1 = "" Then
                        GoTo TURN
                    End If

                    ' TOTAL gets the summed net, Sale_MON the net of receipts with an
                    ' eight-character RCPT_ID, TAX the summed per-receipt quotients, TAXFREE the
                    ' summed TOTAL_TAX_FREE, and VOID_LST the comma list of voided suffixes.
                    ' NUMBER_NO joins the run's first full number with the last three digits of
                    ' its last receipt.
                    If Len(tempA1) < 40 Then
                        strSql = "Insert Into MONTH_RPT3 (REC_DATE,NUMBER_NO,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG,VOID_LST) Values ("
                        strSql = strSql & " " & tempJ & ",   "
                        strSql = strSql & " '" & tempNo1 & "-" & Mid(tempB1, 8, 3) & "',   "
                        strSql = strSql & " '" & CStr(totNum1) & "',   "
                        strSql = strSql & " '" & CStr(segNo) & "',   "
                        strSql = strSql & " '" & CStr(segNo2) & "',   "
                        strSql = strSql & " '" & CStr(totalno) & "',   "
                        strSql = strSql & " '2',   "
                        strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "',   "
                        strSql = strSql & " '" & tempA1 & "')   "
                        Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)
                    Else
                        ' A list of 40 characters or more is written in 40-character pieces, one
                        ' row each, e.g. 95 characters give 3 rows. Every row repeats the run's totals.
                        For tempG1 = 1 To Int((Len(tempA1) + 39) / 40)
                            strSql = "Insert Into MONTH_RPT3 (REC_DATE,NUMBER_NO,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG,VOID_LST) Values ("
                            strSql = strSql & " " & tempJ & ",   "
                            strSql = strSql & " '" & tempNo1 & "-" & Mid(tempB1, 8, 3) & "',   "
                            strSql = strSql & " '" & CStr(totNum1) & "',   "
                            strSql = strSql & " '" & CStr(segNo) & "',   "
                            strSql = strSql & " '" & CStr(segNo2) & "',   "
                            strSql = strSql & " '" & CStr(totalno) & "',   "
                            strSql = strSql & " '2',   "
                            strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "',   "
                            strSql = strSql & " '" & Mid(tempA1, ((tempG1 - 1) * 40) + 1, 40) & "'  "
                            strSql = strSql & " )   "
                            Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)
                        Next
                    End If

                    ' The new run starts at the current receipt. Falling through to TURN then sums
                    ' that receipt as the run's first member.
                    tempNo1 = Trim(CStr(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER")))
                    tempB1 = ""
                    totNum1 = 0
                    segNo = 0
                    segNo2 = 0
                    totalno = 0
                    tempA1 = ""
                    voidNo = 0
                    voidQty = 0

TURN:

                    ' A receipt whose INVALID value reads as a nonzero number counts as void. Its
                    ' last three digits are added to tempA1 (e.g. "117,118") and it skips every
                    ' sum, but it still passes VOID_NO, so it still advances the expected next
                    ' number.
                    If Val(MainDataSet.Tables(0).Rows(tempD).Item("INVALID") & " ") <> 0 Then
                        If tempA1 = "" Then
                            tempA1 = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3)
                        Else
                            tempA1 = tempA1 & "," & Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3) & ""
                        End If
                        voidQty = voidQty + 1

GoTo VOID_NO
                    End If

                    voidNo = voidNo + 1

                    ' A receipt's net amount is TOTAL_MON minus TICKET_MON, BILL_DISC_MON and
                    ' VIP_DISC_MON, plus EXCEED_TICKET. Example: 1000 - 0 - 50 - 0 + 0 = 950.
                    totNum1 = totNum1 + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")

                    totalno = totalno + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_TAX_FREE")

                    ' TAX adds the net divided by 21, rounded to a whole number by Format "0". The
                    ' rounding happens for each receipt, not on the total: 950 / 21 = 45.24 adds
                    ' 45.
                    segNo2 = segNo2 + CDbl(Format((MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")) / 21, "0"))

                    ' A receipt without an RCPT_ID is left out of Sale_MON only; its TOTAL, TAX
                    ' and TAXFREE parts have already been added.
                    If IsDBNull(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) Then GoTo VOID_NO


                    ' Only an RCPT_ID of exactly eight characters adds the net to Sale_MON; any
                    ' other length adds nothing.
                    If Len(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) = 8 Then
                        segNo = segNo + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")
                    Else
                    End If

VOID_NO:

                    ' tempB1 keeps the latest receipt, void or not, whose last three digits close
                    ' NUMBER_NO when the run is written.
                    tempB1 = CStr(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"))

                    ' Expected next number: the first two characters are kept, and characters 3 to
                    ' 10 are read as a number, raised by one and padded to eight digits.
                    ' AB00000120 gives AB00000121, and AB00000999 gives AB00001000.
                    tempNoX = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 1, 2) & Format(Val(Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 3, 8)) + 1, "00000000")

                Next tempD


            End If

            ' The run still open after the day's last row is written here. tempNo1 is empty only
            ' when the day returned no rows, because it is cleared at the end of each day and
            ' otherwise set from row 0.
            tempEE = tempF

            If tempNo1 = "" Then
                GoTo NNNEXT
            End If

            If Len(tempA1) < 40 Then
                strSql = "Insert Into MONTH_RPT3 (REC_DATE,NUMBER_NO,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG,VOID_LST) Values ("
                strSql = strSql & " " & tempJ & ",   "
                strSql = strSql & " '" & tempNo1 & "-" & Mid(tempB1, 8, 3) & "',   "
                strSql = strSql & " '" & CStr(totNum1) & "',   "
                strSql = strSql & " '" & CStr(segNo) & "',   "
                strSql = strSql & " '" & CStr(segNo2) & "',   "
                strSql = strSql & " '" & CStr(totalno) & "',   "
                strSql = strSql & " '2',   "
                strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "',   "
                strSql = strSql & " '" & tempA1 & "')   "
                Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)
            Else
                For tempG1 = 1 To Int((Len(tempA1) + 39) / 40)
                    strSql = "Insert Into MONTH_RPT3 (REC_DATE,NUMBER_NO,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG,VOID_LST) Values ("
                    strSql = strSql & " " & tempJ & ",   "
                    strSql = strSql & " '" & tempNo1 & "-" & Mid(tempB1, 8, 3) & "',   "
                    strSql = strSql & " '" & CStr(totNum1) & "',   "
                    strSql = strSql & " '" & CStr(segNo) & "',   "
                    strSql = strSql & " '" & CStr(segNo2) & "',   "
                    strSql = strSql & " '" & CStr(totalno) & "',   "
                    strSql = strSql & " '2',   "
                    strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "',   "
                    strSql = strSql & " '" & Mid(tempA1, ((tempG1 - 1) * 40) + 1, 40) & "'  "
                    strSql = strSql & " )   "
                    Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)
                Next
            End If

            ' Clearing everything keeps one day's totals out of the next. The empty tempNo1 makes
            ' a following day with no rows write nothing.
            tempNo1 = ""
            tempB1 = ""
            totNum1 = 0
            segNo = 0
            segNo2 = 0
            totalno = 0
            tempA1 = ""
            voidNo = 0
            voidQty = 0
NNNEXT:

            tempEE = tempF
        Next I


    End Sub

    ''' <summary>
    ''' Writes MONTH_RPT1 blocks that close both at a numbering gap and after a receipt ending in
    ''' 000, 250, 500 or 750, or after the day's last receipt. ORDER_NO numbers each day's blocks
    ''' from 1. REC_DATE is plain yyyy/MM/dd text, and the gathered void list is not part of these
    ''' inserts.
    ''' </summary>
    Public Sub Month_Rpt1_F_CRY()

        Dim tempA As String
        Dim tempF As Date
        Dim tempD As Integer
        Dim tempJ As String
        Dim tempK As String
        Dim tempNo1 As String
        Dim strSql As String
        Dim MainDataSet As DataSet
        Dim MainDataSet1 As DataSet
        Dim tempNoX As String
        Dim tempEE As Date
        Dim tempL As Integer
        Dim tempA1 As String = ""
        Dim tempB1 As String = ""

        Dim totNum1 As Double
        Dim segNo As Double
        Dim segNo2 As Double
        Dim totalno As Double
        Dim voidNo As Integer
        Dim voidQty As Integer

        Dim bigsegNo As Integer


        Dim tempZY As String = String.Format(strTmp_DATA, "yyyyy/MM") & "/01"

        tempA = CStr(0)

        MainDataSet = New DataSet()
        MainDataSet1 = New DataSet()

        ' Same month-length search as in Month_Rpt3_F_CRY; tempL ends as the number of days
        ' processed.
        I = 1

        Do While I <> 32
            tempA = CStr(CDbl(tempA) + 1)
            Dim tempTT As Date = CDate(tempZY)
            tempTT = DateAdd(DateInterval.Day, I, tempTT)

            If Val(Format(tempTT, "MM")) <> Val(strTmp_MONTH) Then
                tempL = CInt(I)
                Exit Do
            End If

            I = I + 1
        Loop

        tempEE = CDate(tempZY)
        '一日日期
        For I = 1 To tempL

            tempF = DateAdd(DateInterval.Day, 1, tempEE)


            tempJ = "to_date('" & tempEE.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"
            tempK = "to_date('" & tempF.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"

            ' The block counter written as ORDER_NO restarts at 1 each day and rises after every
            ' inserted block.
            bigsegNo = 1

            strSql = "SELECT * FROM TRAN_MAS "
            strSql = strSql & " WHERE  RCPT_NUMBER >'0000000000'   "
            strSql = strSql & " and END_TIME >= " & tempJ & " and END_TIME < " & tempK & "   "
            strSql = strSql & " and PRINT_RCPT='" & Format(Val(mon_nType), "0") & "'"
            strSql = strSql & " ORDER BY RCPT_NUMBER"

            Call Main_Form.fOraCon.SELECT_SQL_Execute(MainDataSet, strSql)

            If MainDataSet.Tables(0).Rows.Count <> 0 Then

                tempNo1 = CStr(MainDataSet.Tables(0).Rows(0).Item("RCPT_NUMBER"))

                voidQty = 0
                tempNoX = tempNo1
                For tempD = 0 To MainDataSet.Tables(0).Rows.Count - 1

                    ' tempNo1 is empty right after a boundary close, so the current receipt starts
                    ' the new block directly. As a result, a gap just after a boundary never
                    ' writes an empty block.
                    If tempNo1 = "" Then
                        tempNo1 = MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER")
                        GoTo TURNXX
                    End If

                    '相同 就掠過

                    If Trim(tempNoX) = Trim(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER")) Then
                        GoTo TURNXX
                    End If

                    ' At a gap, the block so far is written before the current receipt is summed.
                    ' tempJ is overwritten with plain date text here; the SELECT has already run,
                    ' and tempJ is rebuilt at the start of the next day.
                    tempJ = tempEE.ToString("yyyy/MM/dd")

                    strSql = "Insert Into MONTH_RPT1 (REC_DATE,NUMBER_NO,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG,ORDER_NO) Values ("
                    strSql = strSql & " '" & tempJ & "',   "
                    strSql = strSql & " '" & tempNo1 & "-" & Mid(tempB1, 8, 3) & "',   "
                    strSql = strSql & " '" & CStr(totNum1) & "',   "
                    strSql = strSql & " '" & CStr(segNo) & "',   "
                    strSql = strSql & " '" & CStr(segNo2) & "',   "
                    strSql = strSql & " '" & CStr(totalno) & "',   "
                    strSql = strSql & " '2',   "
                    strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "',   "
                    strSql = strSql & " '" & CStr(bigsegNo) & "'   "
                    strSql = strSql & " )   "
                    Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)

                    ' The current receipt becomes the first of the new block and is then summed at
                    ' TURNXX.
                    tempNo1 = CStr(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"))
                    tempB1 = ""
                    totNum1 = 0
                    segNo = 0
                    segNo2 = 0
                    totalno = 0
                    tempA1 = ""
                    voidNo = 0
                    voidQty = 0
                    bigsegNo = bigsegNo + 1

TURNXX:

                    If Val(MainDataSet.Tables(0).Rows(tempD).Item("INVALID") & " ") <> 0 Then
                        If tempA1 = "" Then
                            tempA1 = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3)
                        Else
                            tempA1 = tempA1 & "," & Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3) & ""

                        End If
                        voidQty = voidQty + 1

GoTo VOID_NO
                    End If

                    voidNo = voidNo + 1

                    totNum1 = totNum1 + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")

                    totalno = totalno + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_TAX_FREE")

                    segNo2 = segNo2 + CDbl(Format((MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")) / 21, "0"))

                    If IsDBNull(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) Then GoTo VOID_NO

                    If Len(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) = 8 Then
                        segNo = segNo + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")
                    Else

                    End If

VOID_NO:

                    tempB1 = CStr(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"))

                    tempNoX = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 1, 2) & Format(Val(Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 3, 8)) + 1, "00000000")


                    ' The boundary test runs after the receipt is summed, so the receipt ending in
                    ' 250 belongs to the block it closes; a void receipt reaches this test too. A
                    ' gapless day from ...240 to ...260 gives blocks ending at 250 and at 260.
                    If Mid(tempB1, 8, 3) = "000" Or Mid(tempB1, 8, 3) = "250" Or Mid(tempB1, 8, 3) = "500" Or Mid(tempB1, 8, 3) = "750" Or tempD = (MainDataSet.Tables(0).Rows.Count - 1) Then
                        tempJ = tempEE.ToString("yyyy/MM/dd")

                        strSql = "Insert Into MONTH_RPT1 (REC_DATE,NUMBER_NO,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG,ORDER_NO) Values ("
                        strSql = strSql & "'" & tempJ & "',   "
                        strSql = strSql & " '" & tempNo1 & "-" & Mid(tempB1, 8, 3) & "',   "
                        strSql = strSql & " '" & CStr(totNum1) & "',   "
                        strSql = strSql & " '" & CStr(segNo) & "',   "
                        strSql = strSql & " '" & CStr(segNo2) & "',   "
                        strSql = strSql & " '" & CStr(totalno) & "',   "
                        strSql = strSql & " '2',   "
                        strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "',   "
                        strSql = strSql & " '" & CStr(bigsegNo) & "'   "
                        strSql = strSql & " )   "
                        Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)

                        ' tempNo1 is emptied rather than moved ahead; the check at the top of the
                        ' loop fills it from the next row.
                        tempNo1 = ""
                        tempB1 = ""
                        totNum1 = 0
                        segNo = 0
                        segNo2 = 0
                        totalno = 0
                        tempA1 = ""
                        voidNo = 0
                        voidQty = 0
                        bigsegNo = bigsegNo + 1
                    End If

                Next tempD


            End If

            tempEE = tempF

        Next I


    End Sub

    ''' <summary>
    ''' Writes one MONTH_RPT2 row per day that has receipts, holding the day's totals under a fixed
    ''' item label. No block is ever split off, so receipt numbering and gaps do not affect the
    ''' sums; void receipts are still left out of them.
    ''' </summary>
    Public Sub Month_Rpt2_F_CRY()


        Dim tempA As String
        Dim tempF As Date
        Dim tempD As Integer
        Dim tempJ As String
        Dim tempK As String
        Dim tempNo1 As String
        Dim strSql As String
        Dim MainDataSet As DataSet
        Dim MainDataSet1 As DataSet
        Dim tempNoX As String
        Dim tempEE As Date
        Dim tempL As Integer
        Dim tempA1 As String = ""
        Dim tempB1 As String = ""

        Dim totNum1 As Double
        Dim segNo As Double
        Dim segNo2 As Double
        Dim totalno As Double
        Dim voidNo As Integer
        Dim voidQty As Integer

        Dim bigsegNo As Integer


        Dim tempZY As String = String.Format(strTmp_DATA, "yyyyy/MM") & "/01"

        tempA = CStr(0)

        MainDataSet = New DataSet()
        MainDataSet1 = New DataSet()

        ' Same month-length search as in Month_Rpt3_F_CRY.
        I = 1

        Do While I <> 32
            tempA = CStr(CDbl(tempA) + 1)
            Dim tempTT As Date = CDate(tempZY)
            tempTT = DateAdd(DateInterval.Day, I, tempTT)

            If Val(Format(tempTT, "MM")) <> Val(strTmp_MONTH) Then
                tempL = CInt(I)
                Exit Do
            End If

            I = I + 1
        Loop

        tempEE = CDate(tempZY)
        '一日日期
        For I = 1 To tempL

            tempF = DateAdd(DateInterval.Day, 1, tempEE)


            tempJ = "to_date('" & tempEE.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"
            tempK = "to_date('" & tempF.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"

            bigsegNo = 1

            strSql = "SELECT * FROM TRAN_MAS "
            strSql = strSql & " WHERE  RCPT_NUMBER >'0000000000'   "
            strSql = strSql & " and END_TIME >= " & tempJ & " and END_TIME < " & tempK & "   "
            strSql = strSql & " and PRINT_RCPT='" & Format(Val(mon_nType), "0") & "'"
            strSql = strSql & " ORDER BY RCPT_NUMBER"

            Call Main_Form.fOraCon.SELECT_SQL_Execute(MainDataSet, strSql)

            If MainDataSet.Tables(0).Rows.Count <> 0 Then

                tempNo1 = CStr(MainDataSet.Tables(0).Rows(0).Item("RCPT_NUMBER"))

                voidQty = 0
                tempNoX = tempNo1
                For tempD = 0 To MainDataSet.Tables(0).Rows.Count - 1

                    ' tempNo1 is kept filled here but is not written to MONTH_RPT2.
                    If tempNo1 = "" Then
                        tempNo1 = MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER")
                    End If


                    If Val(MainDataSet.Tables(0).Rows(tempD).Item("INVALID") & " ") <> 0 Then
                        If tempA1 = "" Then
                            tempA1 = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3)
                        Else
                            tempA1 = tempA1 & "," & Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3) & ""

                        End If
                        voidQty = voidQty + 1

GoTo VOID_NO
                    End If

                    voidNo = voidNo + 1

                    totNum1 = totNum1 + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")

                    totalno = totalno + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_TAX_FREE")

                    segNo2 = segNo2 + CDbl(Format((MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")) / 21, "0"))

                    If IsDBNull(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) Then GoTo VOID_NO

                    If Len(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) = 8 Then
                        segNo = segNo + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")
                    Else
                    End If

VOID_NO:

                    tempB1 = CStr(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"))

                    tempNoX = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 1, 2) & Format(Val(Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 3, 8)) + 1, "00000000")


                    ' Only the day's last row triggers the insert, so a day without rows gets no
                    ' MONTH_RPT2 row. REC_DATE is the TO_DATE expression in tempJ.
                    If tempD = (MainDataSet.Tables(0).Rows.Count - 1) Then

                        strSql = "Insert Into MONTH_RPT2 (REC_DATE,ITM_NAME,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG) Values ("
                        strSql = strSql & " " & tempJ & ",   "
                        strSql = strSql & " '銷售金額二聯',   "
                        strSql = strSql & " '" & CStr(totNum1) & "',   "
                        strSql = strSql & " '" & CStr(segNo) & "',   "
                        strSql = strSql & " '" & CStr(segNo2) & "',   "
                        strSql = strSql & " '" & CStr(totalno) & "',   "
                        strSql = strSql & " '2',   "
                        strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "'   "
                        strSql = strSql & " )   "
                        Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)

                        ' Everything is cleared so the next day's row starts from zero.
                        tempNo1 = ""
                        tempB1 = ""
                        totNum1 = 0
                        segNo = 0
                        segNo2 = 0
                        totalno = 0
                        tempA1 = ""
                        voidNo = 0
                        voidQty = 0
                    End If

                Next tempD


            End If

            tempEE = tempF

        Next I

    End Sub

    ''' <summary>
    ''' Writes a MONTH_RPT4 row when a receipt's last three digits are 000, 250, 500 or 750, and
    ''' at the day's last receipt. There is no close at a gap.
    ''' </summary>
    Public Sub Month_Rpt4_F_CRY()


        Dim tempA As String
        Dim tempF As Date
        Dim tempD As Integer
        Dim tempJ As String
        Dim tempK As String
        Dim tempNo1 As String
        Dim strSql As String
        Dim MainDataSet As DataSet
        Dim MainDataSet1 As DataSet
        Dim tempNoX As String
        Dim tempEE As Date
        Dim tempL As Integer
        Dim tempA1 As String = ""
        Dim tempB1 As String = ""

        Dim totNum1 As Double
        Dim segNo As Double
        Dim segNo2 As Double
        Dim totalno As Double
        Dim voidNo As Integer
        Dim voidQty As Integer

        Dim bigsegNo As Integer


        Dim tempZY As String = String.Format(strTmp_DATA, "yyyyy/MM") & "/01"

        tempA = CStr(0)

        MainDataSet = New DataSet()
        MainDataSet1 = New DataSet()

        ' Same month-length search as in Month_Rpt3_F_CRY.
        I = 1

        Do While I <> 32
            tempA = CStr(CDbl(tempA) + 1)
            Dim tempTT As Date = CDate(tempZY)
            tempTT = DateAdd(DateInterval.Day, I, tempTT)

            If Val(Format(tempTT, "MM")) <> Val(strTmp_MONTH) Then
                tempL = CInt(I)
                Exit Do
            End If

            I = I + 1
        Loop

        tempEE = CDate(tempZY)
        '一日日期
        For I = 1 To tempL

            tempF = DateAdd(DateInterval.Day, 1, tempEE)


            tempJ = "to_date('" & tempEE.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"
            tempK = "to_date('" & tempF.ToString("yyyy/MM/dd HH:mm:ss") & "','yyyy/MM/dd hh24:mi:ss')"

            ' ORDER_NO again restarts at 1 for each day.
            bigsegNo = 1

            strSql = "SELECT * FROM TRAN_MAS "
            strSql = strSql & " WHERE  RCPT_NUMBER >'0000000000'   "
            strSql = strSql & " and END_TIME >= " & tempJ & " and END_TIME < " & tempK & "   "
            strSql = strSql & " and PRINT_RCPT='" & Format(Val(mon_nType), "0") & "'"
            strSql = strSql & " ORDER BY RCPT_NUMBER"

            Call Main_Form.fOraCon.SELECT_SQL_Execute(MainDataSet, strSql)

            If MainDataSet.Tables(0).Rows.Count <> 0 Then

                ' tempNo1 starts at the day's first receipt. Each close sets it to the following
                ' row's number instead of emptying it. tempNoX is still computed, but nothing
                ' compares it, so gaps stay inside a block.
                tempNo1 = CStr(MainDataSet.Tables(0).Rows(0).Item("RCPT_NUMBER"))

                voidQty = 0
                tempNoX = tempNo1
                For tempD = 0 To MainDataSet.Tables(0).Rows.Count - 1

                    If Val(MainDataSet.Tables(0).Rows(tempD).Item("INVALID") & " ") <> 0 Then
                        If tempA1 = "" Then
                            tempA1 = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3)
                        Else
                            tempA1 = tempA1 & "," & Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 8, 3) & ""

                        End If
                        voidQty = voidQty + 1

GoTo VOID_NO
                    End If

                    voidNo = voidNo + 1

                    totNum1 = totNum1 + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")

                    totalno = totalno + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_TAX_FREE")

                    segNo2 = segNo2 + CDbl(Format((MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")) / 21, "0"))

                    If IsDBNull(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) Then GoTo VOID_NO

                    If Len(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_ID")) = 8 Then
                        segNo = segNo + MainDataSet.Tables(0).Rows(tempD).Item("TOTAL_MON") - MainDataSet.Tables(0).Rows(tempD).Item("TICKET_MON") - MainDataSet.Tables(0).Rows(tempD).Item("BILL_DISC_MON") - MainDataSet.Tables(0).Rows(tempD).Item("VIP_DISC_MON") + MainDataSet.Tables(0).Rows(tempD).Item("EXCEED_TICKET")
                    Else
                    End If

VOID_NO:

                    tempB1 = CStr(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"))

                    tempNoX = Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 1, 2) & Format(Val(Mid(MainDataSet.Tables(0).Rows(tempD).Item("RCPT_NUMBER"), 3, 8)) + 1, "00000000")


                    ' The boundary receipt is included in the block it closes; the day's last receipt
                    ' closes the day's last block.
                    If Mid(tempB1, 8, 3) = "000" Or Mid(tempB1, 8, 3) = "250" Or Mid(tempB1, 8, 3) = "500" Or Mid(tempB1, 8, 3) = "750" Or tempD = (MainDataSet.Tables(0).Rows.Count - 1) Then
                        ' REC_DATE here is the TO_DATE expression, unlike the plain text date of
                        ' MONTH_RPT1.
                        strSql = "Insert Into MONTH_RPT4 (REC_DATE,NUMBER_NO,TOTAL,Sale_MON,TAX,TAXFREE,CRPT_TYPE,MONTH_TAG,ORDER_NO) Values ("
                        strSql = strSql & "" & tempJ & ",   "
                        strSql = strSql & " '" & tempNo1 & "-" & Mid(tempB1, 8, 3) & "',   "
                        strSql = strSql & " '" & CStr(totNum1) & "',   "
                        strSql = strSql & " '" & CStr(segNo) & "',   "
                        strSql = strSql & " '" & CStr(segNo2) & "',   "
                        strSql = strSql & " '" & CStr(totalno) & "',   "
                        strSql = strSql & " '2',   "
                        strSql = strSql & " '" & strTmp_YEAR & "/" & strTmp_MONTH & "',   "
                        strSql = strSql & " '" & CStr(bigsegNo) & "'   "
                        strSql = strSql & " )   "
                        Call Main_Form.fOraCon.INSERT_SQL_Execute(strSql)

                        ' tempNo1 moves ahead only when a following row exists; after the day's
                        ' last row it keeps its old value until the next day resets it from that
                        ' day's first row. For example, ...240 to ...260 with 245 to 248 missing
                        ' writes "…240-250" and then "…251-260".
                        If tempD < MainDataSet.Tables(0).Rows.Count - 1 Then tempNo1 = CStr(MainDataSet.Tables(0).Rows(tempD + 1).Item("RCPT_NUMBER"))
                        tempB1 = ""
                        totNum1 = 0
                        segNo = 0
                        segNo2 = 0
                        totalno = 0
                        tempA1 = ""
                        voidNo = 0
                        voidQty = 0
                        bigsegNo = bigsegNo + 1
                    End If

                Next tempD


            End If

            ' The next day starts from the day after the one just processed.
            tempEE = tempF

        Next I



    End Sub

End Module
