' Windows Forms form, split by the designer, that declares WithEvents labels named after keys, a
' combo box, and flag fields for letter case, language, upper symbols, dragging and
' number-or-string mode, plus a public target object. The constructor only calls
' InitializeComponent, and Dispose frees the components container before disposing the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_TrueKeyboard
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_Enter As System.Windows.Forms.Label
    Friend WithEvents lbl_SW As System.Windows.Forms.Label
    Friend WithEvents lbl_V As System.Windows.Forms.Label
    Friend WithEvents lbl_C As System.Windows.Forms.Label
    Friend WithEvents lbl_X As System.Windows.Forms.Label
    Friend WithEvents lbl_Z As System.Windows.Forms.Label
    Friend WithEvents lbl_M As System.Windows.Forms.Label
    Friend WithEvents lbl_N As System.Windows.Forms.Label
    Friend WithEvents lbl_B As System.Windows.Forms.Label
    Friend WithEvents lbl_RSlope As System.Windows.Forms.Label
    Friend WithEvents lbl_Point As System.Windows.Forms.Label
    Friend WithEvents lbl_Comma As System.Windows.Forms.Label
    Friend WithEvents lbl_Hide As System.Windows.Forms.Label
    Friend WithEvents lbl_Move_purpole As System.Windows.Forms.Label
    Friend WithEvents lbl_CLpurple As System.Windows.Forms.Label
    Friend WithEvents lbl_purple As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_UP As System.Windows.Forms.Label
    Friend WithEvents lbl_DOWN As System.Windows.Forms.Label
    Friend WithEvents lbl_LEFT As System.Windows.Forms.Label
    Friend WithEvents lbl_RIGHT As System.Windows.Forms.Label
    Friend WithEvents lbl_SSpurple As System.Windows.Forms.Label

    Private UpLowFlag As String = "L"      'Enter   大小寫 U or L
    Private LanguageFlag As String = "EN"            'Enter   語言代號 EN CN JP KR
    Private UpperSymbleFlag As String = "N"   'Enter    上方符號  Y or N
    Private MoveFlag As Boolean = False
    Private FormX As Integer = 0
    Private FormY As Integer = 0
    ''' <summary>
    ''' Both NumStrFlag and obj are public, so a caller can set them after construction; they start
    ''' as "STR" and Nothing.
    ''' </summary>
    Public NumStrFlag As String = "STR"
    Public obj As Object

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure MyBase.Dispose still runs if disposing the container throws.
        Try
            ' The container is disposed only when disposing is True and it exists, so nothing is
            ' done with it on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
