' Example: one POS button per type; a click on any part shows which part raised SClick.
Module Program
    Sub Main()
        Dim form As New Form With {.Text = "POSButton", .ClientSize = New Size(420, 140)}
        Dim status As New Label With {.Dock = DockStyle.Bottom, .Height = 24}
        form.Controls.Add(status)
        For t As Integer = 0 To 2
            Dim b As New POS_Button.Button With {.Location = New Point(10 + t * 135, 10)}
            b.Change_Type(t, 2, 4, True, Color.White)
            AddHandler b.SClick, Sub(s, e) status.Text = "SClick from " & CType(s, Control).Name
            form.Controls.Add(b)
        Next
        Application.Run(form)
    End Sub
End Module
