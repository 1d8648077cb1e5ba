' Declares the fields of a Windows form: its buttons, labels, panels and picture box, plus state
' such as three DataTables, selected-value strings, column counts, widths, current indexes and
' permission flags. The constructor builds the controls through InitializeComponent, and Dispose
' releases the component container before the base form is disposed.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_10_004_PrdClass_Def
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btn_Download3 As System.Windows.Forms.Button
    Friend WithEvents btn_Upload3 As System.Windows.Forms.Button
    Friend WithEvents lbl_FunMapNo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents pnl_Control As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents btn_DelPrdClass As System.Windows.Forms.Button
    Friend WithEvents btn_EditPrdClass As System.Windows.Forms.Button
    Friend WithEvents btn_AddPrdClass As System.Windows.Forms.Button
    Friend WithEvents btn_PrdInfo As System.Windows.Forms.Button
    Friend WithEvents btn_PrdClass As System.Windows.Forms.Button
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_PrdClass As System.Windows.Forms.Label
    Friend WithEvents lbl_PrdName As System.Windows.Forms.Label

    Dim row As System.Data.DataRow
    Dim column As System.Data.DataColumn
    ''' <summary>
    ''' These are three separate DataTable instances that share only the name string "ParentTable";
    ''' a single DataSet cannot hold two of them with the same name and namespace.
    ''' </summary>
    Dim Q_Line1 As New System.Data.DataTable("ParentTable")
    Dim Q_Line2 As New System.Data.DataTable("ParentTable")
    Dim Q_Line3 As New System.Data.DataTable("ParentTable")

    ''' <summary>
    ''' Starting as empty strings rather than Nothing lets string comparisons and concatenation work
    ''' before any value is chosen.
    ''' </summary>
    Dim FPRD_CLASS As String = ""
    Dim FPRD_CLASS_NAME As String = ""
    Dim FPRD_ID As String = ""

    Dim temp_prdclass_quonum As Integer
    Dim temp_prdname_quonum As Integer
    Dim temp_newprdname_quonum As Integer

    ''' <summary>
    ''' The column counts start at 2 for the class list and 5 for the others, and nothing in this
    ''' file changes them.
    ''' </summary>
    Dim PrdClassColCount As Integer = 2
    Dim PrdNameColCount As Integer = 5
    Dim NewPrdNameColCount As Integer = 5
    Dim FlavorItemColCount As Integer = 5

    ''' <summary>
    ''' The three width values each start at 80.
    ''' </summary>
    Dim temp_AutoW As Integer = 80
    Dim temp_AutoW2 As Integer = 80
    Dim temp_AutoW3 As Integer = 80

    ''' <summary>
    ''' Each index starts at zero, the first position.
    ''' </summary>
    Dim temp_nowindex_Class As Integer = 0
    Dim temp_nowindex As Integer = 0
    Dim temp_nowindex_newprdname As Integer = 0

    ''' <summary>
    ''' Booleans default to False, so every flag stays off until it is set.
    ''' </summary>
    Dim pbInsert As Boolean
    Dim pbEdit As Boolean
    Dim pbDelete As Boolean
    Dim pbExec As Boolean
    Dim pbPrint As Boolean
    Dim pbTrans As Boolean
    Dim pbEmail As Boolean

    ''' <summary>
    ''' Every WithEvents control field is Nothing until InitializeComponent runs, so no control may
    ''' be touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is True only for an explicit Dispose call, not finalization, and components
        ' stays Nothing when the form has no container-held components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own window and child controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
