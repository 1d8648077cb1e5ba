' Wraps one OLE DB connection to an Oracle data source through the MSDAORA provider and runs raw
' SQL text on it. Passing 0 to the constructor opens the connection with retries. The select
' methods fill a caller's DataSet, and the others run ExecuteNonQuery; each method has a TExecute
' twin that enlists the command in an OleDbTransaction. SQL strings go through unchanged with no
' parameters, so callers build full statements.
Imports System
Imports System.Data
Imports System.Drawing.Printing
Imports System.Threading
Imports System.Data.OleDb

Namespace RES_POS_Module
Public Class DBmodule

	Public fOraCon As OleDb.OleDbConnection
	Public fOraAdp As OleDb.OleDbDataAdapter

	Private objIniFile As IniFile = New IniFile("c:\RES_POS\POS.conf")
	Private strTNS As String = "RES_POS"
	Private strUID As String = "SA"
	Private strPWD As String = objIniFile.GetString("資料庫", "密碼", "")

	''' <summary>
	''' Field initializers run in declaration order, so strPWD is read through objIniFile before
	''' strConn is built. Moving this line above those fields would build it from empty values.
	''' </summary>
	Public strConn As String = "Provider=MSDAORA.1;Data Source=" & strTNS & ";User ID=" & strUID & ";Password=" & strPWD & ""

	Public Sub New(ByVal strTmp As Object)

		' Only an argument equal to 0 creates and opens the connection; any other value leaves
		' fOraCon as Nothing until something assigns it.
		If strTmp = 0 Then
			Me.fOraCon = New OleDb.OleDbConnection
			Connection_Oracle()
		End If

	End Sub

	Public ReadOnly Property OraCon() As OleDb.OleDbConnection
		Get
			Return fOraCon
		End Get

	End Property

	Public Function Connection_Oracle() As Integer

		' DB_Retry_Count is a module field never reset here, so the failure budget spans every
		' call in the process. From 0, the fourth failure makes it 4, which ends the program after
		' three 5-second waits.
		Do
			If Me.fOraCon.State = ConnectionState.Closed Then
				Try
					Me.fOraCon.ConnectionString = strConn
					Me.fOraCon.Open()
					Exit Do
				Catch ex As Exception
					DB_Retry_Count = DB_Retry_Count + 1
					If DB_Retry_Count > 3 Then
						Dim FM_MSG As New fm_Message(0, "資料庫未連線，請稍後再試!!!", 0)
						FM_MSG.ShowDialog()
						End
						Exit Do
					Else
						System.Threading.Thread.Sleep(5000)
					End If
				End Try
			End If
		Loop

	End Function

	Public Function Disconnect_Oracle() As Integer

		If fOraCon.State = ConnectionState.Open Then
			' Errors from Close are swallowed, so disconnecting never throws.
			Try
				fOraCon.Close()
			Catch ex As Exception

			End Try

		End If

	End Function

	Public Function SELECT_SQL_Execute(ByVal objDs As DataSet, ByVal sql As String) As Integer

		Dim cmd As OleDb.OleDbCommand
		Dim adp As OleDb.OleDbDataAdapter

		' Clearing first keeps a reused DataSet from mixing rows of earlier queries.
		objDs.Clear()

		adp = New OleDb.OleDbDataAdapter(sql, fOraCon)
		adp.Fill(objDs)

		objDs.Dispose()
		' objDs is a ByVal copy of the reference, so the caller still reads the filled tables
		' afterwards, as setup_ini does.
		objDs = Nothing
		adp.Dispose()
		adp = Nothing
		Return (0)
	End Function
	Public Function INSERT_SQL_Execute(ByVal sql As String) As Integer

		Dim cmd As OleDb.OleDbCommand

		cmd = New OleDb.OleDbCommand

		cmd.CommandText = sql
		cmd.Connection = fOraCon

		' The connection is not opened here; it must already be open or ExecuteNonQuery throws.
		cmd.ExecuteNonQuery()

		Return (0)
	End Function
	Public Function UPDATE_SQL_Execute(ByVal sql As String) As Integer

		Dim cmd As OleDb.OleDbCommand
		Dim Int_Cnt As Integer

		cmd = New OleDb.OleDbCommand

		cmd.CommandText = sql
		cmd.Connection = fOraCon
		Int_Cnt = cmd.ExecuteNonQuery()

		' The result is always 0, and failures surface only as exceptions.
		Return (0)
	End Function
	Public Function DELETE_SQL_Execute(ByVal sql As String) As Integer

		Dim cmd As OleDb.OleDbCommand
		Dim Int_Cnt As Integer

		cmd = New OleDb.OleDbCommand

		cmd.CommandText = sql
		cmd.Connection = fOraCon
		Int_Cnt = cmd.ExecuteNonQuery()

		Return (0)
	End Function

	Public Function SELECT_SQL_TExecute(ByVal objDs As DataSet, ByVal sql As String, ByVal trans As OleDb.OleDbTransaction) As Integer

		Dim cmd As OleDb.OleDbCommand
		Dim adp As OleDb.OleDbDataAdapter

		adp = New OleDb.OleDbDataAdapter
		objDs.Clear()

		adp = New OleDb.OleDbDataAdapter(sql, fOraCon)
		' A command on a connection with a pending local transaction must carry that transaction,
		' or ADO.NET refuses to run it.
		adp.SelectCommand.Transaction = trans
		adp.Fill(objDs)

		objDs.Dispose()
		objDs = Nothing
		adp.Dispose()
		adp = Nothing
		Return (0)
	End Function
	Public Function INSERT_SQL_TExecute(ByVal sql As String, ByVal trans As OleDb.OleDbTransaction) As Integer

		Dim cmd As OleDb.OleDbCommand

		cmd = New OleDb.OleDbCommand

		cmd.CommandText = sql
		' Each TExecute method runs inside the caller's transaction, so nothing is final until the
		' caller commits.
		cmd.Transaction = trans
		cmd.Connection = fOraCon

		cmd.ExecuteNonQuery()

		Return (0)
	End Function
	Public Function UPDATE_SQL_TExecute(ByVal sql As String, ByVal trans As OleDb.OleDbTransaction) As Integer

		Dim cmd As OleDb.OleDbCommand
		Dim Int_Cnt As Integer

		cmd = New OleDb.OleDbCommand

		cmd.CommandText = sql
		cmd.Transaction = trans
		cmd.Connection = fOraCon

		Int_Cnt = cmd.ExecuteNonQuery()

		Return (0)
	End Function
	Public Function DELETE_SQL_TExecute(ByVal sql As String, ByVal trans As OleDb.OleDbTransaction) As Integer

		Dim cmd As OleDb.OleDbCommand
		Dim Int_Cnt As Integer

		cmd = New OleDb.OleDbCommand

		cmd.CommandText = sql
		cmd.Transaction = trans
		cmd.Connection = fOraCon

		' Rows deleted here stay uncommitted until the caller commits trans, and a rollback
		' restores them.
		Int_Cnt = cmd.ExecuteNonQuery()

		Return (0)
	End Function
End Class
End Namespace
