Imports System.Data.OleDb
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fm_SuperKeyBoard
    Inherits System.Windows.Forms.Form

    Dim temp_width As String
    ''' <summary>
    ''' Q_Line2 carries the same table name, so the two tables cannot both join one DataSet.
    ''' </summary>
    Dim Q_Line1 As New DataTable("ParentTable")
    Dim row As DataRow
    Dim column As DataColumn
    Dim temp_count As Integer = 0        ' 大類按鈕筆數
    Dim temp_nowindex_MainFunction As Integer = 0   ' 初值為第 0 號索引
    Dim temp_MainFunction_quonum As Integer         ' 總投商品數
    Dim temp_count2 As Integer = 4
    Dim Q_Line2 As New DataTable("ParentTable")

    Dim temp_FunctionListCount As Integer = 0 ' 功能表, 總筆數
    ''' <summary>
    ''' The config path is fixed, and the file object is built before the constructor body runs.
    ''' </summary>
    Dim objIniFile As New IniFile("c:\RES_POS\POS.conf")
    Dim Pre_SerNo As String

    ''' <summary>
    ''' pAMOUNT, pPRICE and pCASH are Public so other forms can set them before showing this keypad;
    ''' each starts at 0 until assigned.
    ''' </summary>
    Public pAMOUNT As Integer ' 人數
    Public pPRICE As Integer  ' 餐費
    Public pCASH As Integer   ' 收現金
    ''' <summary>
    ''' pRCPTID and pVIPNO start as empty strings, but pCounterNo starts as Nothing, so any code
    ''' that reads pCounterNo before it is assigned must allow for Nothing.
    ''' </summary>
    Public pRCPTID As String = ""   ' 帳單編號
    Public pVIPNO As String = ""      ' 會員編號
    Public pCounterNo As String    ' 櫃號

    Dim sVIPName As String
    Dim sVIPTel As String

    Dim sPrintRCPT As String        ' 成本分類結帳單

    Dim temp_AutoW As Integer                   ' D & W Size
    ''' <summary>
    ''' VB array bounds are inclusive, so each array holds 100 entries, indexes 0 to 99. temp_pp is
    ''' shared like the popup counts, so popups still open from a closed keypad stay in the stack.
    ''' </summary>
    Shared temp_pp(99) As fm_PopupMessage        ' 宣告 PopupMessage 表單
    ''' <summary>
    ''' Unlike temp_pp, temp_msg belongs to each instance, so its messages are lost when this form
    ''' is closed, while the popups they fed stay in the shared array.
    ''' </summary>
    Dim temp_msg(99) As String                 ' 顯示訊息

    Dim fCREDIT_CARD As String                  ' 請單  信用卡資料
    Dim XNumber As Integer = 0                  ' 計算 X 出現次數

    Dim DISC_FLAG As Integer = 0                ' 0:一般(價格) 1:折扣

    ''' <summary>
    ''' Det_DISC is Public and starts at 0 on each new instance, so a value set on one keypad does
    ''' not carry over to the next.
    ''' </summary>
    Public Det_DISC As Integer = 0                ' 整單折扣

    Dim V3NAME As String                        ' 外帶機客戶資料
    Dim V3SPRICE As String                      ' 外帶機是單點總價

    ''' <summary>
    ''' allmount and allmountnow are Double, unlike the Integer price and cash fields, so they keep
    ''' fractional amounts.
    ''' </summary>
    Dim allmount As Double
    Dim allmountnow As Double
    Dim PrtBill_SerNo As String                 ' 成本分類結帳單序號

    ''' <summary>
    ''' Every control is Nothing until InitializeComponent creates it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not from the finalizer path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, even when components is Nothing, so the form itself is
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim dgv_MainBtn_ColumnHeadersDefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dgv_MainBtn_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dgv_MainBtn_RowsDefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dgv_MainFunction_ColumnHeadersDefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dgv_MainFunction_DefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim dgv_MainFunction_RowsDefaultCellStyle As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_SuperKeyBoard))
        Me.dgv_MainBtn = New System.Windows.Forms.DataGridView
        Me.dgv_MainFunction = New System.Windows.Forms.DataGridView
        Me.test_end = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_Info = New System.Windows.Forms.TextBox
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.txt_AMOUNT = New System.Windows.Forms.Label
        Me.txt_PRICE = New System.Windows.Forms.Label
        Me.txt_CASH = New System.Windows.Forms.Label
        Me.lbl_ServiceFee = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.PrintDocument2 = New System.Drawing.Printing.PrintDocument
        CType(Me.dgv_MainBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_MainFunction, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_MainBtn
        '
        Me.dgv_MainBtn.AllowUserToAddRows = False
        Me.dgv_MainBtn.AllowUserToDeleteRows = False
        Me.dgv_MainBtn.AllowUserToResizeColumns = False
        Me.dgv_MainBtn.AllowUserToResizeRows = False
        Me.dgv_MainBtn.BackgroundColor = System.Drawing.Color.White
        Me.dgv_MainBtn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_MainBtn.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        dgv_MainBtn_ColumnHeadersDefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dgv_MainBtn_ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.SystemColors.Control
        dgv_MainBtn_ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        dgv_MainBtn_ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        dgv_MainBtn_ColumnHeadersDefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dgv_MainBtn_ColumnHeadersDefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dgv_MainBtn_ColumnHeadersDefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.ColumnHeadersDefaultCellStyle = dgv_MainBtn_ColumnHeadersDefaultCellStyle
        Me.dgv_MainBtn.ColumnHeadersHeight = 80
        dgv_MainBtn_DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dgv_MainBtn_DefaultCellStyle.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        dgv_MainBtn_DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        dgv_MainBtn_DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        dgv_MainBtn_DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dgv_MainBtn_DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dgv_MainBtn_DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.DefaultCellStyle = dgv_MainBtn_DefaultCellStyle
        Me.dgv_MainBtn.Location = New System.Drawing.Point(286, 68)
        Me.dgv_MainBtn.MultiSelect = False
        Me.dgv_MainBtn.Name = "dgv_MainBtn"
        Me.dgv_MainBtn.ReadOnly = True
        Me.dgv_MainBtn.RowHeadersVisible = False
        dgv_MainBtn_RowsDefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        dgv_MainBtn_RowsDefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgv_MainBtn.RowsDefaultCellStyle = dgv_MainBtn_RowsDefaultCellStyle
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.RowTemplate.DividerHeight = 2
        Me.dgv_MainBtn.RowTemplate.Height = 30
        Me.dgv_MainBtn.RowTemplate.ReadOnly = True
        Me.dgv_MainBtn.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_MainBtn.Size = New System.Drawing.Size(210, 270)
        Me.dgv_MainBtn.TabIndex = 59
        '
        'dgv_MainFunction
        '
        Me.dgv_MainFunction.AllowUserToAddRows = False
        Me.dgv_MainFunction.AllowUserToDeleteRows = False
        Me.dgv_MainFunction.AllowUserToResizeColumns = False
        Me.dgv_MainFunction.AllowUserToResizeRows = False
        Me.dgv_MainFunction.BackgroundColor = System.Drawing.Color.White
        Me.dgv_MainFunction.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_MainFunction.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        dgv_MainFunction_ColumnHeadersDefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dgv_MainFunction_ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.SystemColors.Control
        dgv_MainFunction_ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        dgv_MainFunction_ColumnHeadersDefaultCellStyle.ForeColor = System.Drawing.SystemColors.WindowText
        dgv_MainFunction_ColumnHeadersDefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dgv_MainFunction_ColumnHeadersDefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dgv_MainFunction_ColumnHeadersDefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainFunction.ColumnHeadersDefaultCellStyle = dgv_MainFunction_ColumnHeadersDefaultCellStyle
        Me.dgv_MainFunction.ColumnHeadersHeight = 80
        dgv_MainFunction_DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        dgv_MainFunction_DefaultCellStyle.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        dgv_MainFunction_DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        dgv_MainFunction_DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        dgv_MainFunction_DefaultCellStyle.SelectionBackColor = System.Drawing.SystemColors.Highlight
        dgv_MainFunction_DefaultCellStyle.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        dgv_MainFunction_DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainFunction.DefaultCellStyle = dgv_MainFunction_DefaultCellStyle
        Me.dgv_MainFunction.Location = New System.Drawing.Point(4, 68)
        Me.dgv_MainFunction.MultiSelect = False
        Me.dgv_MainFunction.Name = "dgv_MainFunction"
        Me.dgv_MainFunction.ReadOnly = True
        Me.dgv_MainFunction.RowHeadersVisible = False
        dgv_MainFunction_RowsDefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        dgv_MainFunction_RowsDefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.dgv_MainFunction.RowsDefaultCellStyle = dgv_MainFunction_RowsDefaultCellStyle
        Me.dgv_MainFunction.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_MainFunction.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_MainFunction.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainFunction.RowTemplate.DividerHeight = 2
        Me.dgv_MainFunction.RowTemplate.Height = 30
        Me.dgv_MainFunction.RowTemplate.ReadOnly = True
        Me.dgv_MainFunction.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_MainFunction.Size = New System.Drawing.Size(280, 270)
        Me.dgv_MainFunction.TabIndex = 60
        '
        'test_end
        '
        Me.test_end.AutoSize = True
        Me.test_end.BackColor = System.Drawing.Color.Transparent
        Me.test_end.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.test_end.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.test_end.Location = New System.Drawing.Point(483, 3)
        Me.test_end.Name = "test_end"
        Me.test_end.Size = New System.Drawing.Size(128, 25)
        Me.test_end.TabIndex = 221
        Me.test_end.Text = "test結帳單又"
        Me.test_end.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(371, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 25)
        Me.Label3.TabIndex = 219
        Me.Label3.Text = "未收"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(96, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 25)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "餐費"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 25)
        Me.Label1.TabIndex = 215
        Me.Label1.Text = "數量"
        '
        'txt_Info
        '
        Me.txt_Info.BackColor = System.Drawing.SystemColors.WindowFrame
        Me.txt_Info.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Info.ForeColor = System.Drawing.SystemColors.Window
        Me.txt_Info.Location = New System.Drawing.Point(4, 28)
        Me.txt_Info.Name = "txt_Info"
        Me.txt_Info.Size = New System.Drawing.Size(492, 39)
        Me.txt_Info.TabIndex = 214
        '
        'PrintDocument1
        '
        '
        'txt_AMOUNT
        '
        Me.txt_AMOUNT.AutoSize = True
        Me.txt_AMOUNT.BackColor = System.Drawing.Color.Transparent
        Me.txt_AMOUNT.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_AMOUNT.Location = New System.Drawing.Point(52, 3)
        Me.txt_AMOUNT.Name = "txt_AMOUNT"
        Me.txt_AMOUNT.Size = New System.Drawing.Size(24, 25)
        Me.txt_AMOUNT.TabIndex = 222
        Me.txt_AMOUNT.Text = "0"
        '
        'txt_PRICE
        '
        Me.txt_PRICE.AutoSize = True
        Me.txt_PRICE.BackColor = System.Drawing.Color.Transparent
        Me.txt_PRICE.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_PRICE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_PRICE.Location = New System.Drawing.Point(144, 3)
        Me.txt_PRICE.Name = "txt_PRICE"
        Me.txt_PRICE.Size = New System.Drawing.Size(24, 25)
        Me.txt_PRICE.TabIndex = 223
        Me.txt_PRICE.Text = "0"
        '
        'txt_CASH
        '
        Me.txt_CASH.AutoSize = True
        Me.txt_CASH.BackColor = System.Drawing.Color.Transparent
        Me.txt_CASH.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_CASH.Location = New System.Drawing.Point(419, 3)
        Me.txt_CASH.Name = "txt_CASH"
        Me.txt_CASH.Size = New System.Drawing.Size(24, 25)
        Me.txt_CASH.TabIndex = 224
        Me.txt_CASH.Text = "0"
        '
        'lbl_ServiceFee
        '
        Me.lbl_ServiceFee.AutoSize = True
        Me.lbl_ServiceFee.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ServiceFee.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_ServiceFee.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_ServiceFee.Location = New System.Drawing.Point(290, 3)
        Me.lbl_ServiceFee.Name = "lbl_ServiceFee"
        Me.lbl_ServiceFee.Size = New System.Drawing.Size(24, 25)
        Me.lbl_ServiceFee.TabIndex = 226
        Me.lbl_ServiceFee.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(224, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 25)
        Me.Label5.TabIndex = 225
        Me.Label5.Text = "服務費"
        '
        'PrintDocument2
        '
        '
        'fm_SuperKeyBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(497, 338)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_ServiceFee)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_CASH)
        Me.Controls.Add(Me.txt_PRICE)
        Me.Controls.Add(Me.txt_AMOUNT)
        Me.Controls.Add(Me.test_end)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txt_Info)
        Me.Controls.Add(Me.dgv_MainFunction)
        Me.Controls.Add(Me.dgv_MainBtn)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_SuperKeyBoard"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.dgv_MainBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_MainFunction, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class attach to these controls.
    ''' </summary>
    Friend WithEvents dgv_MainBtn As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_MainFunction As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' test_end is created hidden, so it appears only if code sets Visible to True.
    ''' </summary>
    Friend WithEvents test_end As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' txt_Info is the only editable control the designer creates, since both grids are read-only.
    ''' </summary>
    Friend WithEvents txt_Info As System.Windows.Forms.TextBox
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    ''' <summary>
    ''' txt_AMOUNT, txt_PRICE and txt_CASH are Labels despite their prefix, so they display values
    ''' and never take typed input.
    ''' </summary>
    Friend WithEvents txt_AMOUNT As System.Windows.Forms.Label
    Friend WithEvents txt_PRICE As System.Windows.Forms.Label
    Friend WithEvents txt_CASH As System.Windows.Forms.Label
    Friend WithEvents lbl_ServiceFee As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Neither PrintDocument has any property set here, so both print with default printer settings
    ''' unless code changes them before printing.
    ''' </summary>
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
End Class
