Module Module1
 Sub Main()
        Dim Path0 As String = ""
        Dim Path1 As String = ""

        Path0 = System.Environment.GetEnvironmentVariable("Path", EnvironmentVariableTarget.Machine)
        ' 50 is the folder's length, so only a matching last entry counts as already present.
        Path1 = Right(Path0, 50)
        If Path1.Equals("C:\RES_POS\db\app\oracle\product\10.2.0\server\bin") Then 
            Exit Sub
        End If

        ' Machine scope needs administrator rights.
        System.Environment.SetEnvironmentVariable("Path", Path0 + ";C:\RES_POS\db\app\oracle\product\10.2.0\server\bin", EnvironmentVariableTarget.Machine)
     
  End Sub
End Module
