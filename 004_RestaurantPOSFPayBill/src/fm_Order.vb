' Declares the order form's labels, two timers and working state: in-memory DataTables, index
' counters, receipt and counter fields, boolean flags and a configuration reader. Creating the
' form runs the field initializers first, which build the tables, create the IniFile object for a
' fixed path and load a bitmap from disk, and then calls InitializeComponent. Dispose releases the
' component container before the base form cleans up.
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Resources
Imports System.Drawing.Imaging
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run before this body, so the DataTables, the IniFile object and the
    ''' bitmap already exist when InitializeComponent is called.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, so the managed component
        ' container is left alone and only the base class cleanup runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_Login_Time As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl_Stn_No As System.Windows.Forms.Label
    Friend WithEvents lbl_Shift As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lbl_CounterNo As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents lbl_Total_Mon As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents lbl_Rcpt_Id As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lbl_TakeOut As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_credit_id As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_vip_id As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents check_AC As System.Windows.Forms.Timer

    Private temp_width As String

    ''定義 Class DataTable
    Dim Q_Line1 As New DataTable("ParentTable")
    ''' <summary>
    ''' Each DataTable here is its own instance even though all share the table name "ParentTable";
    ''' the name does not link them.
    ''' </summary>
    Dim Q_Line1_Shadow As New DataTable("ParentTable")

    ''建立Row欄位

    ''建立Column欄位

    Private temp_count As Integer = 0               '計算原商品數量
    Private temp_nowindex_Class As Integer = 0
    Private temp_nowindex As Integer = 0

    Private Q_Line2 As New DataTable("ParentTable")
    Private Q_Line2_Shadow As New DataTable("ParentTable")
    Private Q_Line3 As New DataTable("ParentTable")
    Public CRLF As String = vbCrLf

    Private Q_Line4 As New DataTable("ParentTable")
    Private Q_Line5 As New DataTable("ParentTable")

    Private temp_nowindex_Class_OC As Integer = 0
    Private temp_prdclass_quonum_OC As Integer         '產品群組總數
    Private temp_nowindex_OC As Integer = 0
    Private temp_prdname_quonum_OC As Integer          '產品總數

    Dim iRCPT_Number As Integer                     '客單號
    Dim sTakeout As String                          '客單號註記是否為外帶
    ''' <summary>
    ''' The configuration path is absolute and fixed, and the object is created with every new form.
    ''' </summary>
    Private objIniFile As New IniFile("c:\RES_POS\POS.conf")
    Private sCOUNTER_NO As String
    ''' <summary>
    ''' These boolean flags start as False until something assigns them.
    ''' </summary>
    Private pbInsert As Boolean
    Private pbEdit As Boolean
    Private pbDelete As Boolean
    Private pbExec As Boolean
    Private pbPrint As Boolean
    Private pbTrans As Boolean
    Private pbEmail As Boolean
    Public temp_Order As String = ""
    ''' <summary>
    ''' The image file must exist when the form is constructed, because the Bitmap constructor
    ''' throws if it cannot load the file, which stops the form from being created.
    ''' </summary>
    Dim cellBackImage1 As New System.Drawing.Bitmap("C:\RES_POS\stop2.gif")
End Class
