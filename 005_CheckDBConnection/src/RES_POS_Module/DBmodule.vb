' Wraps one OleDb connection to Oracle through the MSDAORA provider. The connection string is
' built in field initializers, which run in declaration order before the constructor body, so the
' value read from the ini file is in place before strConn is composed. Constructing with 0 opens
' the connection and reports success through JALNOVEX_CONN_FLAG; other values leave fOraCon
' Nothing. The query and command methods come in plain and transaction-taking pairs, all run on
' fOraCon, always return 0 and let provider exceptions reach the caller.
Imports System.Data.OleDb

Namespace RES_POS_Module
Public Class DBmodule
    Public fOraCon As OleDbConnection  '' 實際連結物件
    Public fOraAdp As OleDbDataAdapter  'oracle資料表物件
    Private objIniFile As New IniFile("c:\RES_POS\POS.conf")
    Private strTNS As String = "RES_POS"
    Private strUID As String = "SA"
    Private strPWD As String = objIniFile.GetString("資料庫", "密碼", "")
    Public strConn As String = "Provider=MSDAORA.1;Data Source=" & strTNS & ";User ID=" & _
                                       strUID & ";Password=" & strPWD & ""

    Sub New(ByVal initType As Object)
        ' initType is Object, so this is a late-bound comparison; any value not equal to 0 skips
        ' both creating and opening the connection.
        If initType = 0 Then
            fOraCon = New OleDbConnection
            Connection_Oracle()
        End If

    End Sub

    Public ReadOnly Property OraCon() As OleDbConnection
        Get
            Return fOraCon  '' 實際oracle連結物件
        End Get
    End Property

    ''' <summary>
    '''主機連結資料庫(唯讀、無交易機制)
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Connection_Oracle() As Integer
        ' A connection that is already open or connecting is left as it is. Any failure to open is
        ' swallowed. The function always returns 0, so the result is reported only through
        ' JALNOVEX_CONN_FLAG.
        If Me.fOraCon.State = ConnectionState.Closed Then
            Try
                Me.fOraCon.ConnectionString = strConn  '' 連結參數
                Me.fOraCon.Open()      '' 開啟連結資料庫
                JALNOVEX_CONN_FLAG = True
            Catch ex As Exception
                JALNOVEX_CONN_FLAG = False
            End Try
        End If
    End Function

    ''' <summary>
    ''' 主機斷開資料庫(唯讀、無交易機制)
    ''' </summary>
    ''' <remarks></remarks>
    Public Function Disconnect_Oracle() As Integer   '' 結束win用戶控制項執行時連結資料庫斷開..
        ' Only an open connection is closed; close errors are swallowed and, with no Return, the
        ' function yields 0.
        If fOraCon.State = ConnectionState.Open Then
            Try
                fOraCon.Close() '' 關閉資料庫連結..
            Catch ex As Exception

            End Try
        End If
    End Function

    ''' <summary>
    ''' 資庫查詢(無交易機制)
    ''' </summary>
    ''' <remarks></remarks>
    Public Function SELECT_SQL_Execute(ByVal objDs As DataSet, ByVal sql As String) As Integer
        Dim objCn As OleDbConnection
        ' Clearing first makes the fill replace rows from an earlier call instead of appending to
        ' them.
        objDs.Clear()
        Dim objAdp As New OleDbDataAdapter(sql, fOraCon)
        ' Fill opens a closed connection for the fill and closes it again, but leaves an already
        ' open one open.
        objAdp.Fill(objDs) ''存入dateset
        objDs.Dispose()
        objDs = Nothing
        objAdp.Dispose()
        objAdp = Nothing
        Return 0

    End Function

    ''' <summary>
    ''' 資庫插入(無交易機制)
    ''' </summary>
    ''' <remarks></remarks>
    Public Function INSERT_SQL_Execute(ByVal sql As String) As Integer
        Dim objCmd As New OleDbCommand
        objCmd.CommandText = sql
        objCmd.Connection = fOraCon
        ' ExecuteNonQuery needs fOraCon open; if the connection failed to open, this throws and
        ' the exception reaches the caller.
        objCmd.ExecuteNonQuery()
        Return 0

    End Function

    ''' <summary>
    ''' 資庫更新(無交易機制)
    ''' </summary>
    ''' <remarks></remarks>
    Public Function UPDATE_SQL_Execute(ByVal sql As String) As Integer
        Dim objCmd As New OleDbCommand
        Dim Result As Integer
        objCmd.CommandText = sql
        objCmd.Connection = fOraCon
        ' The affected-row count in Result is not returned; callers only ever see 0.
        Result = objCmd.ExecuteNonQuery()

        Return 0

    End Function

    ''' <summary>
    ''' 資庫刪除(無交易機制)
    ''' </summary>
    ''' <remarks></remarks>
    Public Function DELETE_SQL_Execute(ByVal sql As String) As Integer
        Dim objCmd As New OleDbCommand
        Dim Result As Integer
        objCmd.CommandText = sql
        objCmd.Connection = fOraCon
        ' As in UPDATE_SQL_Execute, the row count is dropped.
        Result = objCmd.ExecuteNonQuery()

        Return 0

    End Function

    ''*******************************************
    ''****************資庫查詢(具有交易機制)
    ''*******************************************
    Public Function SELECT_SQL_TExecute(ByVal objDs As DataSet, ByVal sql As String, _
                                        ByVal trans As OleDbTransaction) As Integer
        Dim objCmd As New OleDbCommand
        Dim objAdp As New OleDbDataAdapter
        objDs.Clear()
        objAdp = New OleDbDataAdapter(sql, fOraCon)
        ' The adapter's select command must carry trans when fOraCon has a pending transaction,
        ' otherwise OleDb rejects the command.
        objAdp.SelectCommand.Transaction = trans
        objAdp.Fill(objDs)   '' 填入dateset
        objDs.Dispose()
        objDs = Nothing
        objAdp.Dispose()
        objAdp = Nothing

        Return 0

    End Function

    ''*******************************************
    ''****************資庫插入(具有交易機制)
    ''*******************************************
    Public Function INSERT_SQL_TExecute(ByVal sql As String, _
                                        ByVal trans As OleDbTransaction) As Integer
        Dim objCmd As New OleDbCommand
        objCmd.CommandText = sql
        ' trans must belong to fOraCon; the command's Transaction has to match the connection's
        ' pending transaction or execution fails.
        objCmd.Transaction = trans
        objCmd.Connection = fOraCon
        objCmd.ExecuteNonQuery()

        Return 0

    End Function

    ''*******************************************
    ''****************資庫更新(具有交易機制)
    ''*******************************************
    Public Function UPDATE_SQL_TExecute(ByVal sql As String, _
                                        ByVal trans As OleDbTransaction) As Integer
        Dim objCmd As New OleDbCommand
        objCmd.CommandText = sql
        objCmd.Transaction = trans
        objCmd.Connection = fOraCon
        Dim Result As Integer

        ' Runs inside trans, so the change only becomes permanent when the caller commits it.
        Result = objCmd.ExecuteNonQuery()

        Return 0

    End Function

    ''*******************************************
    ''****************資庫刪除(具有交易機制)
    ''*******************************************
    Public Function DELETE_SQL_TExecute(ByVal sql As String, _
                                        ByVal trans As OleDbTransaction) As Integer
        Dim objCmd As New OleDbCommand
        objCmd.CommandText = sql
        objCmd.Transaction = trans
        objCmd.Connection = fOraCon
        Dim Result As Integer

        ' Like the other transaction variants, nothing here commits or rolls back; that stays with
        ' the owner of trans.
        Result = objCmd.ExecuteNonQuery()

        Return 0

    End Function
End Class
End Namespace
