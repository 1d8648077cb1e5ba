''' <summary>
''' Shows a small popup in the bottom-right corner that closes on the first Timer1 tick or on the
''' close button. Each close lowers the shared PopupMessage_Now_Count.
''' </summary>
Public Class fm_PopupMessage

    Private Sub fm_PopupMessage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        PopupMessage_Now_Count -= 1
    End Sub

    Private Sub fm_PopupMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' With a fixed 1024×768 screen, a 300×100 form lands at (724, 668).
        Me.Location = New Point(1024 - Me.Width, 768 - Me.Height)
        Me.Timer1.Enabled = True
        '由3秒後就關閉
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
    End Sub
End Class
