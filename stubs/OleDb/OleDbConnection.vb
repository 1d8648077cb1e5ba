' Stands in for System.Data.OleDb.OleDbConnection and OleDbTransaction (provider MSDAORA, Oracle)
' on Linux, where Mono's OleDb is not implemented: hands on to MySqlConnector and the MariaDB
' stand-in started by stubs/mariadb/start-db.sh. "Data Source" names the database; the host and port
' come from RES_POS_DB_HOST (default 127.0.0.1) and RES_POS_DB_PORT (default 3307).
Imports MySqlConnector

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend Inner As New MySqlConnection

        Public Property ConnectionString As String
            Get
                Return Inner.ConnectionString
            End Get
            Set(ByVal value As String)
                Dim given As New Common.DbConnectionStringBuilder With {.ConnectionString = value}
                Dim b As New MySqlConnectionStringBuilder With {
                    .Server = If(Environment.GetEnvironmentVariable("RES_POS_DB_HOST"), "127.0.0.1"),
                    .Port = CUInt(If(Environment.GetEnvironmentVariable("RES_POS_DB_PORT"), "3307")),
                    .Database = given("Data Source"), .UserID = given("User ID"), .Password = given("Password"),
                    .TreatTinyAsBoolean = False, .ConvertZeroDateTime = True}
                Inner.ConnectionString = b.ConnectionString
            End Set
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub

        Public Function BeginTransaction() As OleDbTransaction
            Return New OleDbTransaction With {.Inner = Inner.BeginTransaction(IsolationLevel.ReadCommitted), .Owner = Me}
        End Function
    End Class

    Public Class OleDbTransaction
        Friend Inner As MySqlTransaction
        Friend Owner As OleDbConnection

        ''' <summary>The connection, or Nothing once the transaction is committed or rolled back.</summary>
        Public ReadOnly Property Connection As OleDbConnection
            Get
                Return Owner
            End Get
        End Property

        Public Sub Commit()
            Inner.Commit()
            Owner = Nothing
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
            Owner = Nothing
        End Sub
    End Class

End Namespace
