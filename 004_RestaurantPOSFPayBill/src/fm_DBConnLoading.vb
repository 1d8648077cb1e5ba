''' <summary>
''' Declares a class whose body is empty, with no fields or methods.
''' </summary>
Public Class fm_DBConnLoading

End Class
