''' <summary>
''' Displays a message with one of four icons and one or two buttons, all chosen once in the
''' constructor from its arguments. Both buttons only close the form. On load it closes the
''' on-screen keyboard form if that form is currently open.
''' </summary>
Public Class fm_Message

    ''' <summary>
    ''' MessageType picks the icon and ButtonMode the buttons; values outside 0–3 or 0–1 keep the designer
    ''' defaults, so all four icons show stacked in one spot and both buttons show.
    ''' </summary>
    Sub New(Optional ByVal MessageType As Int32 = 0, Optional ByVal MessageText As String = "", Optional ByVal ButtonMode As Int32 = 0)

        ' 此為設計工具所需的呼叫。
        InitializeComponent()


        '0.我知道了
        '1.確認/取消
        lbl_Msg.Text = MessageText

        '0=資訊 1=警告 2=不可變更的錯誤 3=可變更的錯誤
        Select Case MessageType
            ' Each case shows exactly one icon picture box and hides the other three; for example,
            ' MessageType 2 leaves only pb_n3 visible.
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

        lbl_Msg.Text = MessageText
        Select Case ButtonMode
            ' Mode 0 shows only btn_Ok, and mode 1 shows both buttons; mode 2 changes neither, so
            ' it acts like an out-of-range value.
            Case 0
                btn_Ok.Visible = True
                btn_Cancel.Visible = False
            Case 1
                btn_Ok.Visible = True
                btn_Cancel.Visible = True
            Case 2

        End Select

    End Sub

    ''' <summary>
    ''' Neither button handler records which button was pressed before closing.
    ''' </summary>
    Private Sub btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ok.Click
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

    Private Sub fm_Message_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim frm As Windows.Forms.Form

        ' The loop only checks whether the keyboard instance is open, closes it through the
        ' default instance, and stops at the first match.
        For Each frm In My.Application.OpenForms

            If frm Is My.Forms.m_fm_TrueKeyboard Then
                fm_TrueKeyboard.Close()
                Exit For
            End If
        Next
    End Sub
End Class
