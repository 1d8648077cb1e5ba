''' <summary>
''' Asks for one line of text in a modal dialog and returns it through the constructor's ByRef
''' argument. New calls ShowDialog, so it blocks until OK stores the trimmed text or Cancel stores
''' an empty string, and then copies that shared field out. Focusing the text box points the
''' on-screen keyboard form at it in string mode.
''' </summary>
Public Class fm_InputMessage
    ''' <summary>
    ''' Stays empty unless OK is pressed, so closing the window any other way also returns an empty
    ''' string.
    ''' </summary>
    Dim bInputMsgBox As String = ""

    Private Sub fm_InputMessage_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub fm_InputMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txt_input.Focus()
    End Sub

    Private Sub btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Ok.Click
        bInputMsgBox = Trim(txt_input.Text)
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        bInputMsgBox = ""
        Me.Close()
    End Sub

    Public Sub New(ByVal sMsg As String, ByRef rMsg As String)
        ' 此為設計工具所需的呼叫。
        InitializeComponent()
        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        lbl_Msg.Text = sMsg
        txt_input.Text = ""
        txt_input.Focus()
        Me.ShowDialog()
        txt_input.Focus()
        Try
            fm_TrueKeyboard.BringToFront()
        Catch ex As Exception

        End Try
        rMsg = bInputMsgBox
    End Sub

    Private Sub pbx_Keyboard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbx_Keyboard.Click
        Dim f As System.Windows.Forms.Form
        f = fm_TrueKeyboard
        f.Show()
    End Sub

    Private Sub txt_input_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_input.GotFocus
        fm_TrueKeyboard.obj = txt_input
        fm_TrueKeyboard.NumStrFlag = "STR"
    End Sub
End Class
