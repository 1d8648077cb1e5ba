' Constructing DBLoading calls [GLOBAL].DBConn_Loading(0) and ignores its argument.
Namespace DBLoading_M
    Public Class DBLoading
        Public Sub New(ByVal initValue As Object)

            [GLOBAL].DBConn_Loading(0)

        End Sub
    End Class
End Namespace
