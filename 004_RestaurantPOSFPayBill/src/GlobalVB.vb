' Module fields hold process-wide state that any form can read or change: station and branch
' codes, Double totals, printer and shift tables, serial-port settings and store header details.
' setup_ini fills the printer port, NUMBER_CLASS, the store header strings and both kitchen
' printer names from two tables through Main_Form.fOraCon. That connection must be open before
' setup_ini is called, and those fields stay unset until it runs. Option Strict Off lets implicit
' conversions such as the string initializer of gActiveCode compile.
Option Strict Off
Imports System
Imports System.Data.Odbc
Module GlobalVB


	Public I, J As Long
	Public STN_NO As String
	Public BRANCH_ID As String
	Public GSerNo As String
	Public GMItem As String
	Public GSItem As String


	Public DB_Retry_Count As Integer = 0

	Public v2_number As String
	Public v2_serial As String

	Public numbercom As Boolean
	Public NUMBER_CLASS As Integer
	Public printnumbet_comm As String
	Public strCompanyName As String
	Public strCompanyRcptID As String
	Public strTEL As String
	Public strAddress As String

	Public NOWDATE As String

	''' <summary>
	''' One As clause types every name before it, so each variable in this list is a Double.
	''' </summary>
	Public fm09001_MON1, fm09001_SERVICE_FEE, fm09001_TOTAL_MON, fm09001_CREDIT_CD_MON, fm09001_TICKET_MON, fm09001_DISC_MON, fm09001_OA, fm09001_AR As Double
	Public fm09001_DT_AR, fm09001_ACTUAL_MON, fm09001_REFUND_MON, fm09001_EXCEED_TICKET As Double
	Public fm09001_VIP_DISC_MON As Double
	Public NOONE_PRT_count As Integer
	''' <summary>
	''' Each array is String with bounds 0 to 100, giving 101 slots.
	''' </summary>
	Public NOONE_PRT_ID(100), NOONE_PRT_NAME(100), NOONE_PRT_PRTNAME(100), NOONE_PRT_YES(100), NOONE_PRT_time(100), NOONE_PRT_main(100) As String

	Public shift_count As Long
	''' <summary>
	''' Bounds 0 to 10 give 11 slots per shift array.
	''' </summary>
	Public shift_name(10), ShiftBeginTime(10), ShiftEndTime(10) As String
	Public ManualIndicate As Boolean
	Public nowshift As String
	Public shiftbuffer As String
	Public shiftbuffer2 As String
	Public PRD_TIMESTR As String

	Public Function setup_ini() As Integer
		Dim mydata As DataSet
		Dim sql As String

		mydata = New DataSet

		sql = "Select * FROM PERIPHERAL_CONF WHERE PERIPHERAL_ID = '1'"
		Main_Form.fOraCon.SELECT_SQL_Execute(mydata, sql)

		' Both a missing row and an empty CONN_PORT_ID end up as COM4.
		If mydata.Tables(0).Rows.Count = 0 Then
			printnumbet_comm = "COM4"
		Else
			printnumbet_comm = mydata.Tables(0).Rows(0).Item("CONN_PORT_ID").ToString
		End If

		If (printnumbet_comm = "") Then
			printnumbet_comm = "COM4"
		End If

		NUMBER_CLASS = 2

		sql = "Select * FROM STN_DEF"
		' mydata is reused, and SELECT_SQL_Execute clears it first, so Tables(0) now holds only
		' STN_DEF rows. Only the first row is read.
		Main_Form.fOraCon.SELECT_SQL_Execute(mydata, sql)

		If mydata.Tables(0).Rows.Count = 0 Then
			strCompanyName = ""
			strCompanyRcptID = ""
			strTEL = ""
			strAddress = ""
			strFAXNO = ""
		Else
			' The name joins STORE_NAME and BRANCH with a hyphen, so "Main" and "North" give
			' "Main-North".
			strCompanyName = "" & mydata.Tables(0).Rows(0).Item("STORE_NAME").ToString & "-" & mydata.Tables(0).Rows(0).Item("BRANCH").ToString & ""
			strCompanyRcptID = mydata.Tables(0).Rows(0).Item("RCPTID").ToString
			strTEL = mydata.Tables(0).Rows(0).Item("TEL1").ToString
			strAddress = mydata.Tables(0).Rows(0).Item("ADDRESS").ToString
			strFAXNO = mydata.Tables(0).Rows(0).Item("FAXNO").ToString
		End If


		print_hot_name = "COOKIP"
		print_hot_name2 = "COOKIP"

	End Function

	Public NUMGLOBAL As Integer
	Public PRINT_HOT_USER As Boolean
	Public print_hot_prt_now As Boolean
	Public print_hot_name As String
	Public strFAXNO As String
	Public strFile As String
	Public strTmp_DATA, strTmp_YEAR, strTmp_MONTH As String
	Public mon_nType As String


	Public nowshift_v2 As String
	Public PRINT_HOT_USER2 As Boolean
	Public print_hot_prt_now2 As Boolean
	Public print_hot_name2 As String
	Public v2number As String

	''' <summary>
	''' Under Option Strict Off the string "0" converts to the integer 0.
	''' </summary>
	Public gActiveCode As Integer = "0"

	Public gCUSTOMDISP_COMPort As String
	Public gCUSTOMDISP_StartUse As Boolean
	Public gCUSTOMDISP_CONN As Boolean

	Public DispalyComObj As New System.IO.Ports.SerialPort
	Public In_port As String
	Public Out_port As String
	Public P1_Open As String
	Public P1_Close As String
	Public P2_Open As String
	Public P2_Close As String
	Public P1_SBit As String
	Public P2_SBit As String

	Public gBillTray_Conn As Boolean


	Public GBackup_Time As String
	Public GRetain_Time As String

	Public ALL_BALCK_COLOCK As Color
	Public ALL_gpb_COLOCK As Color

	Public GSystem_Time As String
	Public main_width As Long
	Public main_hight As Long

End Module
