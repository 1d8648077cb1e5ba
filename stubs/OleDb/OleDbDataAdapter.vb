' Stands in for System.Data.OleDb.OleDbDataAdapter (provider MSDAORA, Oracle) on Linux: fills the
' DataSet through MySqlConnector, then names the columns in upper case as Oracle reports them.
Imports MySqlConnector

Namespace Global.System.Data.OleDb

    Public Class OleDbDataAdapter
        Implements IDisposable
        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal sql As String, ByVal conn As OleDbConnection)
            SelectCommand = New OleDbCommand(sql, conn)
        End Sub

        Public Sub New(ByVal cmd As OleDbCommand)
            SelectCommand = cmd
        End Sub

        Public Function Fill(ByVal ds As DataSet) As Integer
            Fill = New MySqlDataAdapter(SelectCommand.ToMySql()).Fill(ds)
            For Each t As DataTable In ds.Tables
                For Each c As DataColumn In t.Columns
                    c.ColumnName = c.ColumnName.ToUpperInvariant()
                Next
            Next
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
