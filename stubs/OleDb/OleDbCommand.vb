' Stands in for System.Data.OleDb.OleDbCommand (provider MSDAORA, Oracle) on Linux: hands the
' statement on to MySqlConnector after rewriting what MariaDB's Oracle mode does not take (see
' OracleSql below); positional ? parameters are handed on in the order they were added.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions
Imports MySqlConnector

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand
        Implements IDisposable
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal sql As String, ByVal conn As OleDbConnection, Optional ByVal trans As OleDbTransaction = Nothing)
            CommandText = sql
            Connection = conn
            Transaction = trans
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return ToMySql().ExecuteNonQuery()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Friend Function ToMySql() As MySqlCommand
            Dim c As New MySqlCommand(OracleSql.Rewrite(CommandText), Connection.Inner, If(Transaction Is Nothing, Nothing, Transaction.Inner))
            For Each v As Object In Parameters.Values
                c.Parameters.Add(New MySqlParameter With {.Value = v})
            Next
            Return c
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    ''' <summary>Rewrites the Oracle forms the code sends that MariaDB (sql_mode=ORACLE) rejects.</summary>
    Friend Module OracleSql
        Private ReadOnly OuterJoin As New Regex("(\w+)\.(\w+)\s*=\s*(\w+)\.(\w+)\s*\(\+\)")

        Function Rewrite(ByVal sql As String) As String
            ' Outside quoted text Oracle takes ideographic spaces as white space, and "> =" as ">=".
            Dim parts() As String = sql.Split("'"c)
            For i As Integer = 0 To parts.Length - 1 Step 2
                parts(i) = Regex.Replace(parts(i).Replace(ChrW(&H3000), " "), "([<>!])\s+([=>])", "$1$2")
            Next
            sql = String.Join("'", parts)
            ' DELETE table WHERE ... -> DELETE FROM table WHERE ...
            sql = Regex.Replace(sql, "^\s*DELETE\s+(?!FROM\b)", "DELETE FROM ", RegexOptions.IgnoreCase)
            ' sysdate - X: Oracle gives the difference in days.
            sql = Regex.Replace(sql, "\bsysdate\s*-\s*([A-Za-z_][\w.]*)", "(TIMESTAMPDIFF(SECOND, $1, sysdate) / 86400)", RegexOptions.IgnoreCase)
            If sql.Contains("(+)") Then sql = OuterJoins(sql)
            Return sql
        End Function

        ''' <summary>
        ''' "from T1 A, T2 B where A.x = B.x(+) and ..." -> "from T1 A LEFT JOIN T2 B ON A.x = B.x where 1=1 and ...":
        ''' the tables never marked (+) are cross joined, then each marked one is left joined on its conditions.
        ''' </summary>
        Private Function OuterJoins(ByVal sql As String) As String
            Dim conds As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim after As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            sql = OuterJoin.Replace(sql, Function(m As Match)
                                             Dim c As String = m.Groups(1).Value & "." & m.Groups(2).Value & " = " & m.Groups(3).Value & "." & m.Groups(4).Value
                                             conds(m.Groups(3).Value) = If(conds.ContainsKey(m.Groups(3).Value), conds(m.Groups(3).Value) & " AND ", "") & c
                                             after(m.Groups(3).Value) = m.Groups(1).Value
                                             Return "1=1"
                                         End Function)
            Dim from As Match = Regex.Match(sql, "\bfrom\s+(.+?)\s+where\b", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            Dim tables As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each t As String In from.Groups(1).Value.Split(","c)
                Dim words() As String = t.Trim.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                tables(words(words.Length - 1)) = t.Trim
            Next
            Dim joined As New List(Of String)
            Dim text As String = ""
            For Each a As String In tables.Keys
                If Not conds.ContainsKey(a) Then
                    text &= If(text = "", "", " CROSS JOIN ") & tables(a)
                    joined.Add(a)
                End If
            Next
            Do While joined.Count < tables.Count
                For Each a As String In conds.Keys
                    If Not joined.Contains(a) AndAlso joined.Contains(after(a)) Then
                        text &= " LEFT JOIN " & tables(a) & " ON " & conds(a)
                        joined.Add(a)
                    End If
                Next
            Loop
            Return sql.Substring(0, from.Groups(1).Index) & text & sql.Substring(from.Groups(1).Index + from.Groups(1).Length)
        End Function
    End Module

End Namespace
