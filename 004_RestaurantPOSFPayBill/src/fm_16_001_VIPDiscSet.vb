' Defines a Windows Forms dialog's fields: text boxes, labels, buttons, a tab page, two month
' calendars with matching date labels and buttons, and two sets of grid columns. It also holds
' private integer state for a discount type and for table-list positions and counts, plus Boolean
' permission flags. The constructor builds the controls through InitializeComponent, and Dispose
' releases the designer's component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_16_001_VIPDiscSet
    Inherits System.Windows.Forms.Form

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txt_DiscPrecent2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_DiscPrecent2 As System.Windows.Forms.Label
    Friend WithEvents txt_DiscPrecent1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_DiscPrecent1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btn_Insert As System.Windows.Forms.Button
    Friend WithEvents tabpg_List4 As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txt_MonRadix As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btn_Insert2 As System.Windows.Forms.Button
    Friend WithEvents btn_OK3 As System.Windows.Forms.Button
    Friend WithEvents lbl_DateEnd As System.Windows.Forms.Label
    Friend WithEvents lbl_DateSart As System.Windows.Forms.Label
    Friend WithEvents lbl_DateS As System.Windows.Forms.Label
    Friend WithEvents lbl_DateE As System.Windows.Forms.Label
    Friend WithEvents btn_DateS As System.Windows.Forms.Button
    Friend WithEvents btn_DateE As System.Windows.Forms.Button
    Friend WithEvents moc_DateE As System.Windows.Forms.MonthCalendar
    Friend WithEvents moc_DateS As System.Windows.Forms.MonthCalendar
    ''' <summary>
    ''' The seven columns from PRD_ID to END_TIME are one set. The columns ending in 1 repeat the
    ''' discount and time names for the set that starts with PRD_CLASS, because field names must be
    ''' unique within the class.
    ''' </summary>
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC_PRECENT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents START_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents END_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLASS_DESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DISC_PRECENT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents START_TIME1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents END_TIME1 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Starts at 1 rather than the Integer default of 0, so a discount type is already set before
    ''' any code assigns one.
    ''' </summary>
    Private gDiscType As Integer = 1
    ''' <summary>
    ''' Both list positions start at 0. The quonum and count fields below also read 0 until they are
    ''' assigned, because Integer defaults to 0.
    ''' </summary>
    Private temp_nowindex_TableList As Integer = 0
    Private temp_nowindex_TableList2 As Integer = 0
    Private temp_TableList_quonum As Integer
    Private temp_TableCount As Integer
    Private temp_TableList_quonum2 As Integer
    Private temp_TableCount2 As Integer

    '新增修改刪除執行的權限變數
    Private pbInsert As Boolean
    ''' <summary>
    ''' Each of these flags is False until code sets it.
    ''' </summary>
    Private pbEdit As Boolean
    Private pbDelete As Boolean
    Private pbExec As Boolean
    Private pbPrint As Boolean
    Private pbTrans As Boolean
    Private pbEmail As Boolean

    ''' <summary>
    ''' Every WithEvents control field stays Nothing until InitializeComponent assigns it, so that
    ''' call must come first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips components.Dispose when the container is Nothing, and when disposing is
        ' False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the earlier test decides, so the form's own resources are always released.
        MyBase.Dispose(disposing)
    End Sub
End Class
