' Holds the state of a product-definition form: the selected product and option class and ID
' strings, current indexes into several lists, column counts and widths, seven scratch DataTables
' and permission flags. The constructor only builds the designer controls. Dispose releases the
' designer container and the check-mark bitmap, which is loaded when the form instance is created.
Imports System.Data

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_10_001_PrdDef
    Inherits System.Windows.Forms.Form


    '操作模式   1:Page1    2:Page2    3:Page3    4:Page5

    Private FPanelKind As Integer = "1" '操作模式   1:Page1    2:Page2    3:Page3    4:Page5


    Private row As DataRow
    Private column As DataColumn

    Private tempDefaulted As String = ""

    '產品分類大項代號
    Private FPRD_CLASS As String = ""
    '產品代號
    Private FPRD_ID As String = ""  '產品代號
    '產品分類大項名稱
    Private FPRD_CLASS_NAME As String = ""

    '選項分類大項代號
    Private FFLAVOR_CLASS As String = ""
    '選項代號
    Private FFLAVOR_ID As String = ""

    '產品或選項價格
    Private FFLAVOR_MON As String = ""

    Private temp_prdclass_quonum As Integer
    Private temp_prdname_quonum As Integer
    Private temp_flaovrgroup_quonum As Integer
    Private temp_flaovritem_quonum As Integer

    Private temp_nowindex_Class As Integer = 0
    Private temp_nowindex As Integer = 0
    Private temp_nowindex_flavor As Integer = 0
    Private temp_nowindex_flavor_item As Integer = 0

    Private FSetFlavorClass As Integer = 0

    '暫存
    Private Q_Line1 As DataTable = New DataTable("ParentTable")
    Private Q_Line2 As DataTable = New DataTable("ParentTable")
    Private Q_Line3 As DataTable = New DataTable("ParentTable")
    Private Q_Line4 As DataTable = New DataTable("ParentTable")
    Private Q_Line5 As DataTable = New DataTable("ParentTable")
    Private Q_Line6 As DataTable = New DataTable("ParentTable")
    Private Q_Line7 As DataTable = New DataTable("ParentTable")

    Private PrdClassColCount As Integer = 2 '產品類別欄位數
    Private PrdNameColCount As Integer = 2 '產品代號欄位數

    Private FlavorGroupColCount As Integer = 4 '選項類別欄位數
    Private FlavorItemColCount As Integer = 4 '選項代號欄位數

    Private PrdClass2ColCount As Integer = 4
    Private PrdName2ColCount As Integer = 5


    Private FRow As DataRow

    Private temp_AutoW As Integer = 80
    Private temp_AutoW2 As Integer = 80
    Private temp_AutoW3 As Integer = 70
    Private temp_AutoW4 As Integer = 70

    Private SPRD_ID As String = ""
    Private SPRD_CLASS As String = ""

    Private DIF_MON_FLAG As Boolean = False

    ''' <summary>
    ''' The bitmap is read from disk while the field initializers run, before InitializeComponent in
    ''' New. If the file cannot be loaded, the Bitmap constructor throws and the form cannot be
    ''' constructed.
    ''' </summary>
    Dim cellBackImage1 As New Bitmap("C:\RES_POS\Check_32_Bluelight.gif")

    Private pbInsert As Boolean
    Private pbEdit As Boolean
    Private pbDelete As Boolean
    Private pbExec As Boolean
    Private pbPrint As Boolean
    Private pbTrans As Boolean
    Private pbEmail As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The form creates this bitmap itself, so it disposes of it here along with the designer
        ' components, and only when disposing is True.
        If disposing AndAlso cellBackImage1 IsNot Nothing Then
            cellBackImage1.Dispose()
        End If
        ' Base disposal runs last, after the form's own resources have been released.
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

End Class
