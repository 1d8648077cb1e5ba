''' <summary>
''' Shared connection flag, tick counter and worker request structure used by DBmodule and Main.
''' </summary>
Module [GLOBAL]
    Public JALNOVEX_CONN_FLAG As Boolean = False '初次打開不連線oracle
    Public GAmount As Integer = 0  '初始次數，等待3分鐘後若還未連線則跳出

    Public Structure JALNOVEX_DB_SQL
        Public pSQL_TYPE As Integer
        Public pSQLSTR As String
    End Structure

End Module
