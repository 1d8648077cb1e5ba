''' <summary>
''' Shows a message form whose text, visible pb_n control and visible buttons are all fixed in the
''' constructor from three arguments. Clicking either button just closes the form.
''' </summary>
Public Class fm_Message

#Region "Vars"

#End Region

    ''' <summary>
    ''' iType 0 to 3 shows only the matching pb_n control, so iType 2 shows pb_n3 and hides the
    ''' other three; any other value leaves the designer's visibility untouched.
    ''' </summary>
    Public Sub New(ByVal iType As Integer, ByVal sMsg As String, ByVal iBtn As Integer)
        InitializeComponent()
        Me.lbl_Msg.Text = sMsg
        Select Case iType
            Case 0
                Me.pb_n1.Visible = True
                Me.pb_n2.Visible = False
                Me.pb_n3.Visible = False
                Me.pb_n4.Visible = False
            Case 1
                Me.pb_n1.Visible = False
                Me.pb_n2.Visible = True
                Me.pb_n3.Visible = False
                Me.pb_n4.Visible = False
            Case 2
                Me.pb_n1.Visible = False
                Me.pb_n2.Visible = False
                Me.pb_n3.Visible = True
                Me.pb_n4.Visible = False
            Case 3
                Me.pb_n1.Visible = False
                Me.pb_n2.Visible = False
                Me.pb_n3.Visible = False
                Me.pb_n4.Visible = True
        End Select

        Me.lbl_Msg.Text = sMsg

        ' iBtn 0 shows OK alone and 1 shows OK and Cancel; 2 or any other value changes neither
        ' button.
        Select Case iBtn
            Case 0
                Me.btn_Ok.Visible = True
                Me.btn_Cancel.Visible = False
            Case 1
                Me.btn_Ok.Visible = True
                Me.btn_Cancel.Visible = True
            Case 2
        End Select
    End Sub

#Region "Events"

    Private Sub btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ok.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel does the same as OK here and sets no result of its own.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub fm_Message_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
#End Region
End Class
