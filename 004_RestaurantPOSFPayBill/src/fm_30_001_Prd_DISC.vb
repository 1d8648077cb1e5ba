' A partial Windows Forms class that declares the form's controls and its form-level working
' state. The controls are a meal-list grid with product ID, name and price columns, discount
' time-unit and start/end-time columns, up, down, add-all and remove-all buttons, four panels and
' two image lists. The state is four DataTables, scratch row and column references, index counters
' and permission flags. The constructor only calls InitializeComponent, so the controls exist once
' construction returns.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_30_001_Prd_DISC
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws; the container is released only on an explicit dispose, not during
        ' finalization.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Disc_TimeUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Disc_StartTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Disc_EndTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents img_Week As System.Windows.Forms.ImageList
    Friend WithEvents img_Month As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents btn_Select As System.Windows.Forms.Button
    Friend WithEvents dgv_MealList As System.Windows.Forms.DataGridView
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnl_MeatControl As System.Windows.Forms.Panel
    Friend WithEvents btn_Down As System.Windows.Forms.Button
    Friend WithEvents btn_AllDel As System.Windows.Forms.Button
    Friend WithEvents btn_AllAdd As System.Windows.Forms.Button
    Friend WithEvents btn_Up As System.Windows.Forms.Button

#Region "Definition of Var"
    ''' <summary>
    ''' The four tables share the name "ParentTable", which is harmless while they stay separate,
    ''' but adding two of them to one DataSet would raise a duplicate-name error.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    Dim Q_Line2 As New DataTable("ParentTable")
    Dim Q_Line3 As New DataTable("ParentTable")
    Dim Q_Line4 As New DataTable("ParentTable")
    ''' <summary>
    ''' CRLF holds carriage return plus line feed, the Windows line break.
    ''' </summary>
    Public CRLF As String = Chr(13) & Chr(10)

    Dim row As DataRow
    Dim column As DataColumn
    Dim temp_count As Integer = 0
    Dim RowHeight As Integer = 45
    Dim temp_prdclass_quonum As Integer
    Dim temp_prdname_quonum As Integer
    ''' <summary>
    ''' The current-index counters all start at 0, the first row.
    ''' </summary>
    Dim temp_nowindex_PrdClass As Integer = 0
    Dim temp_nowindex_PrdName As Integer = 0

    Dim temp_nowindex_MealList As Integer = 0
    Dim temp_nowindex_DiscPrd As Integer = 0

    Dim temp_AutoW As Integer    '自動調整寬度之值方便判定目前的最大值為何
    '抓取權限用變數
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean
    '抓取權限用變數
#End Region

End Class
