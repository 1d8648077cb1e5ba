''' <summary>
''' A window whose Load handler does nothing; closing it disposes the form.
''' </summary>
Public Class fm_Loading
    Private Sub fm_Loading_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
    Private Sub fm_Loading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub
End Class
