<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_013_ManageSale_SumRpt
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_013_ManageSale_SumRpt))
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grd_ManSaleSum = New System.Windows.Forms.DataGridView()
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbx_EndHour = New System.Windows.Forms.ComboBox()
        Me.cmbx_StartHour = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtp_EndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dtp_StartDate = New System.Windows.Forms.DateTimePicker()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btn_Print = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grd_ManTotalSum = New System.Windows.Forms.DataGridView()
        Me.MTS_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTS_SUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTS_CUSTOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTS_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTS_SUM_AVG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTS_CUSTOM_AVG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MTS_ITEM_AVG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.grd_PayType = New System.Windows.Forms.DataGridView()
        Me.PAY_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.grd_PrdClassSaleList = New System.Windows.Forms.DataGridView()
        Me.PCSL_PRD_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PCSL_AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PCSL_SUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.grd_PrdSaleList = New System.Windows.Forms.DataGridView()
        Me.PSL_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PSL_AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PSL_SUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.MSS_SUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSS_TOTAL_TAX_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSS_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSS_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MSS_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grd_ManSaleSum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grd_ManTotalSum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.grd_PayType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grd_PrdClassSaleList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.grd_PrdSaleList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd_ManSaleSum
        '
        Me.grd_ManSaleSum.AllowUserToAddRows = False
        Me.grd_ManSaleSum.AllowUserToDeleteRows = False
        Me.grd_ManSaleSum.AllowUserToResizeColumns = False
        Me.grd_ManSaleSum.AllowUserToResizeRows = False
        Me.grd_ManSaleSum.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_ManSaleSum.BackgroundColor = System.Drawing.Color.White
        Me.grd_ManSaleSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle56.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ManSaleSum.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.grd_ManSaleSum.ColumnHeadersHeight = 30
        Me.grd_ManSaleSum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MSS_SUM, Me.MSS_TOTAL_TAX_MON, Me.MSS_TOTAL_DISC_MON, Me.MSS_TOTAL_DIF_MON, Me.MSS_TOTAL_MON})
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle57.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_ManSaleSum.DefaultCellStyle = DataGridViewCellStyle57
        Me.grd_ManSaleSum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_ManSaleSum.Location = New System.Drawing.Point(3, 31)
        Me.grd_ManSaleSum.Name = "grd_ManSaleSum"
        Me.grd_ManSaleSum.ReadOnly = True
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle58.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ManSaleSum.RowHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.grd_ManSaleSum.RowHeadersVisible = False
        DataGridViewCellStyle13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ManSaleSum.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.grd_ManSaleSum.RowTemplate.Height = 24
        Me.grd_ManSaleSum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_ManSaleSum.Size = New System.Drawing.Size(925, 56)
        Me.grd_ManSaleSum.TabIndex = 227
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.Transparent
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(595, 26)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(122, 43)
        Me.btn_Search.TabIndex = 161
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_ManSaleSum)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(43, 125)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(931, 90)
        Me.GroupBox1.TabIndex = 238
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "營業銷售總表"
        '
        'cmbx_EndHour
        '
        Me.cmbx_EndHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_EndHour.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_EndHour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbx_EndHour.FormattingEnabled = True
        Me.cmbx_EndHour.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmbx_EndHour.Location = New System.Drawing.Point(491, 50)
        Me.cmbx_EndHour.MaxDropDownItems = 24
        Me.cmbx_EndHour.Name = "cmbx_EndHour"
        Me.cmbx_EndHour.Size = New System.Drawing.Size(66, 39)
        Me.cmbx_EndHour.TabIndex = 160
        '
        'cmbx_StartHour
        '
        Me.cmbx_StartHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_StartHour.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_StartHour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbx_StartHour.FormattingEnabled = True
        Me.cmbx_StartHour.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmbx_StartHour.Location = New System.Drawing.Point(491, 7)
        Me.cmbx_StartHour.MaxDropDownItems = 24
        Me.cmbx_StartHour.Name = "cmbx_StartHour"
        Me.cmbx_StartHour.Size = New System.Drawing.Size(66, 39)
        Me.cmbx_StartHour.TabIndex = 159
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(362, 55)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 28)
        Me.Label4.TabIndex = 157
        Me.Label4.Text = "結束時間："
        '
        'dtp_EndDate
        '
        Me.dtp_EndDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_EndDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_EndDate.Location = New System.Drawing.Point(136, 50)
        Me.dtp_EndDate.Margin = New System.Windows.Forms.Padding(5)
        Me.dtp_EndDate.Name = "dtp_EndDate"
        Me.dtp_EndDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_EndDate.TabIndex = 155
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(362, 8)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 28)
        Me.Label3.TabIndex = 156
        Me.Label3.Text = "起始時間："
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(110, 1638)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(92, 117)
        Me.Panel2.TabIndex = 217
        '
        'dtp_StartDate
        '
        Me.dtp_StartDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_StartDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_StartDate.Location = New System.Drawing.Point(136, 6)
        Me.dtp_StartDate.Margin = New System.Windows.Forms.Padding(5)
        Me.dtp_StartDate.Name = "dtp_StartDate"
        Me.dtp_StartDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_StartDate.TabIndex = 154
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_Print)
        Me.Panel7.Controls.Add(Me.btn_Search)
        Me.Panel7.Controls.Add(Me.cmbx_EndHour)
        Me.Panel7.Controls.Add(Me.cmbx_StartHour)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.dtp_EndDate)
        Me.Panel7.Controls.Add(Me.dtp_StartDate)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel7.Location = New System.Drawing.Point(43, 32)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 93)
        Me.Panel7.TabIndex = 236
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.Transparent
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(723, 26)
        Me.btn_Print.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 167
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 55)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 28)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "結束日期："
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "起始日期："
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(931, 32)
        Me.Panel3.TabIndex = 231
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 760)
        Me.Panel6.TabIndex = 234
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(931, 51)
        Me.Panel4.TabIndex = 232
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(43, 760)
        Me.Panel5.TabIndex = 233
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(43, 215)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(931, 90)
        Me.Panel1.TabIndex = 239
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.grd_ManTotalSum)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(931, 90)
        Me.GroupBox2.TabIndex = 239
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "營業彙總表"
        '
        'grd_ManTotalSum
        '
        Me.grd_ManTotalSum.AllowUserToAddRows = False
        Me.grd_ManTotalSum.AllowUserToDeleteRows = False
        Me.grd_ManTotalSum.AllowUserToResizeColumns = False
        Me.grd_ManTotalSum.AllowUserToResizeRows = False
        Me.grd_ManTotalSum.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_ManTotalSum.BackgroundColor = System.Drawing.Color.White
        Me.grd_ManTotalSum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle39.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ManTotalSum.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.grd_ManTotalSum.ColumnHeadersHeight = 30
        Me.grd_ManTotalSum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MTS_NO, Me.MTS_SUM, Me.MTS_CUSTOM, Me.MTS_ITEM, Me.MTS_SUM_AVG, Me.MTS_CUSTOM_AVG, Me.MTS_ITEM_AVG})
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_ManTotalSum.DefaultCellStyle = DataGridViewCellStyle40
        Me.grd_ManTotalSum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_ManTotalSum.Location = New System.Drawing.Point(3, 31)
        Me.grd_ManTotalSum.Name = "grd_ManTotalSum"
        Me.grd_ManTotalSum.ReadOnly = True
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ManTotalSum.RowHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.grd_ManTotalSum.RowHeadersVisible = False
        DataGridViewCellStyle42.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ManTotalSum.RowsDefaultCellStyle = DataGridViewCellStyle42
        Me.grd_ManTotalSum.RowTemplate.Height = 24
        Me.grd_ManTotalSum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_ManTotalSum.Size = New System.Drawing.Size(925, 56)
        Me.grd_ManTotalSum.TabIndex = 227
        '
        'MTS_NO
        '
        Me.MTS_NO.DataPropertyName = "MTS_NO"
        Me.MTS_NO.HeaderText = "總單數"
        Me.MTS_NO.Name = "MTS_NO"
        Me.MTS_NO.ReadOnly = True
        '
        'MTS_SUM
        '
        Me.MTS_SUM.DataPropertyName = "MTS_SUM"
        Me.MTS_SUM.HeaderText = "總金額"
        Me.MTS_SUM.Name = "MTS_SUM"
        Me.MTS_SUM.ReadOnly = True
        '
        'MTS_CUSTOM
        '
        Me.MTS_CUSTOM.DataPropertyName = "MTS_CUSTOM"
        Me.MTS_CUSTOM.HeaderText = "總來客數"
        Me.MTS_CUSTOM.Name = "MTS_CUSTOM"
        Me.MTS_CUSTOM.ReadOnly = True
        '
        'MTS_ITEM
        '
        Me.MTS_ITEM.DataPropertyName = "MTS_ITEM"
        Me.MTS_ITEM.HeaderText = "總品項數"
        Me.MTS_ITEM.Name = "MTS_ITEM"
        Me.MTS_ITEM.ReadOnly = True
        '
        'MTS_SUM_AVG
        '
        Me.MTS_SUM_AVG.DataPropertyName = "MTS_SUM_AVG"
        Me.MTS_SUM_AVG.HeaderText = "平均營業額"
        Me.MTS_SUM_AVG.Name = "MTS_SUM_AVG"
        Me.MTS_SUM_AVG.ReadOnly = True
        '
        'MTS_CUSTOM_AVG
        '
        Me.MTS_CUSTOM_AVG.DataPropertyName = "MTS_CUSTOM_AVG"
        Me.MTS_CUSTOM_AVG.HeaderText = "平均來客數"
        Me.MTS_CUSTOM_AVG.Name = "MTS_CUSTOM_AVG"
        Me.MTS_CUSTOM_AVG.ReadOnly = True
        '
        'MTS_ITEM_AVG
        '
        Me.MTS_ITEM_AVG.DataPropertyName = "MTS_ITEM_AVG"
        Me.MTS_ITEM_AVG.HeaderText = "平均品項數"
        Me.MTS_ITEM_AVG.Name = "MTS_ITEM_AVG"
        Me.MTS_ITEM_AVG.ReadOnly = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Transparent
        Me.Panel9.Controls.Add(Me.GroupBox7)
        Me.Panel9.Controls.Add(Me.GroupBox3)
        Me.Panel9.Controls.Add(Me.GroupBox4)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(43, 305)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(931, 361)
        Me.Panel9.TabIndex = 241
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox7.Controls.Add(Me.grd_PayType)
        Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(255, 361)
        Me.GroupBox7.TabIndex = 239
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "付款方式統計表"
        '
        'grd_PayType
        '
        Me.grd_PayType.AllowUserToAddRows = False
        Me.grd_PayType.AllowUserToDeleteRows = False
        Me.grd_PayType.AllowUserToResizeColumns = False
        Me.grd_PayType.AllowUserToResizeRows = False
        Me.grd_PayType.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_PayType.BackgroundColor = System.Drawing.Color.White
        Me.grd_PayType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle43.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PayType.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.grd_PayType.ColumnHeadersHeight = 30
        Me.grd_PayType.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PAY_TYPE, Me.AMOUNT})
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle44.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle44.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle44.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle44.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_PayType.DefaultCellStyle = DataGridViewCellStyle44
        Me.grd_PayType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_PayType.Location = New System.Drawing.Point(3, 31)
        Me.grd_PayType.Name = "grd_PayType"
        Me.grd_PayType.ReadOnly = True
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle45.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle45.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle45.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PayType.RowHeadersDefaultCellStyle = DataGridViewCellStyle45
        Me.grd_PayType.RowHeadersVisible = False
        DataGridViewCellStyle46.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_PayType.RowsDefaultCellStyle = DataGridViewCellStyle46
        Me.grd_PayType.RowTemplate.Height = 24
        Me.grd_PayType.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_PayType.Size = New System.Drawing.Size(249, 327)
        Me.grd_PayType.TabIndex = 227
        '
        'PAY_TYPE
        '
        Me.PAY_TYPE.DataPropertyName = "PAY_TYPE"
        Me.PAY_TYPE.HeaderText = "付款方式"
        Me.PAY_TYPE.Name = "PAY_TYPE"
        Me.PAY_TYPE.ReadOnly = True
        '
        'AMOUNT
        '
        Me.AMOUNT.DataPropertyName = "AMOUNT"
        Me.AMOUNT.HeaderText = "金額"
        Me.AMOUNT.Name = "AMOUNT"
        Me.AMOUNT.ReadOnly = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.grd_PrdClassSaleList)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(255, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(338, 361)
        Me.GroupBox3.TabIndex = 242
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "產品類別銷售排行榜"
        '
        'grd_PrdClassSaleList
        '
        Me.grd_PrdClassSaleList.AllowUserToAddRows = False
        Me.grd_PrdClassSaleList.AllowUserToDeleteRows = False
        Me.grd_PrdClassSaleList.AllowUserToResizeColumns = False
        Me.grd_PrdClassSaleList.AllowUserToResizeRows = False
        Me.grd_PrdClassSaleList.BackgroundColor = System.Drawing.Color.White
        Me.grd_PrdClassSaleList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle47.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdClassSaleList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle47
        Me.grd_PrdClassSaleList.ColumnHeadersHeight = 30
        Me.grd_PrdClassSaleList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PCSL_PRD_CLASS, Me.PCSL_AMOUNT, Me.PCSL_SUM})
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle48.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle48.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_PrdClassSaleList.DefaultCellStyle = DataGridViewCellStyle48
        Me.grd_PrdClassSaleList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_PrdClassSaleList.Location = New System.Drawing.Point(3, 31)
        Me.grd_PrdClassSaleList.Name = "grd_PrdClassSaleList"
        Me.grd_PrdClassSaleList.ReadOnly = True
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle49.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle49.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle49.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle49.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdClassSaleList.RowHeadersDefaultCellStyle = DataGridViewCellStyle49
        Me.grd_PrdClassSaleList.RowHeadersVisible = False
        DataGridViewCellStyle50.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_PrdClassSaleList.RowsDefaultCellStyle = DataGridViewCellStyle50
        Me.grd_PrdClassSaleList.RowTemplate.Height = 24
        Me.grd_PrdClassSaleList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_PrdClassSaleList.Size = New System.Drawing.Size(332, 327)
        Me.grd_PrdClassSaleList.TabIndex = 227
        '
        'PCSL_PRD_CLASS
        '
        Me.PCSL_PRD_CLASS.DataPropertyName = "PCSL_PRD_CLASS"
        Me.PCSL_PRD_CLASS.HeaderText = "產品類別"
        Me.PCSL_PRD_CLASS.Name = "PCSL_PRD_CLASS"
        Me.PCSL_PRD_CLASS.ReadOnly = True
        Me.PCSL_PRD_CLASS.Width = 140
        '
        'PCSL_AMOUNT
        '
        Me.PCSL_AMOUNT.DataPropertyName = "PCSL_AMOUNT"
        Me.PCSL_AMOUNT.HeaderText = "數量"
        Me.PCSL_AMOUNT.Name = "PCSL_AMOUNT"
        Me.PCSL_AMOUNT.ReadOnly = True
        Me.PCSL_AMOUNT.Width = 79
        '
        'PCSL_SUM
        '
        Me.PCSL_SUM.DataPropertyName = "PCSL_SUM"
        Me.PCSL_SUM.HeaderText = "總金額"
        Me.PCSL_SUM.Name = "PCSL_SUM"
        Me.PCSL_SUM.ReadOnly = True
        Me.PCSL_SUM.Width = 85
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.grd_PrdSaleList)
        Me.GroupBox4.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupBox4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(593, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(338, 361)
        Me.GroupBox4.TabIndex = 243
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "產品銷售排行榜"
        '
        'grd_PrdSaleList
        '
        Me.grd_PrdSaleList.AllowUserToAddRows = False
        Me.grd_PrdSaleList.AllowUserToDeleteRows = False
        Me.grd_PrdSaleList.AllowUserToResizeColumns = False
        Me.grd_PrdSaleList.AllowUserToResizeRows = False
        Me.grd_PrdSaleList.BackgroundColor = System.Drawing.Color.White
        Me.grd_PrdSaleList.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdSaleList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.grd_PrdSaleList.ColumnHeadersHeight = 30
        Me.grd_PrdSaleList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PSL_PRD_NAME, Me.PSL_AMOUNT, Me.PSL_SUM})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_PrdSaleList.DefaultCellStyle = DataGridViewCellStyle10
        Me.grd_PrdSaleList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_PrdSaleList.Location = New System.Drawing.Point(3, 31)
        Me.grd_PrdSaleList.Name = "grd_PrdSaleList"
        Me.grd_PrdSaleList.ReadOnly = True
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle25.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdSaleList.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.grd_PrdSaleList.RowHeadersVisible = False
        DataGridViewCellStyle22.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_PrdSaleList.RowsDefaultCellStyle = DataGridViewCellStyle22
        Me.grd_PrdSaleList.RowTemplate.Height = 24
        Me.grd_PrdSaleList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_PrdSaleList.Size = New System.Drawing.Size(332, 327)
        Me.grd_PrdSaleList.TabIndex = 227
        '
        'PSL_PRD_NAME
        '
        Me.PSL_PRD_NAME.DataPropertyName = "PSL_PRD_NAME"
        Me.PSL_PRD_NAME.HeaderText = "產品名稱"
        Me.PSL_PRD_NAME.Name = "PSL_PRD_NAME"
        Me.PSL_PRD_NAME.ReadOnly = True
        Me.PSL_PRD_NAME.Width = 140
        '
        'PSL_AMOUNT
        '
        Me.PSL_AMOUNT.DataPropertyName = "PSL_AMOUNT"
        Me.PSL_AMOUNT.HeaderText = "數量"
        Me.PSL_AMOUNT.Name = "PSL_AMOUNT"
        Me.PSL_AMOUNT.ReadOnly = True
        Me.PSL_AMOUNT.Width = 79
        '
        'PSL_SUM
        '
        Me.PSL_SUM.DataPropertyName = "PSL_SUM"
        Me.PSL_SUM.HeaderText = "總金額"
        Me.PSL_SUM.Name = "PSL_SUM"
        Me.PSL_SUM.ReadOnly = True
        Me.PSL_SUM.Width = 85
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.btn_End)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(43, 666)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(931, 43)
        Me.Panel10.TabIndex = 242
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(809, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'MSS_SUM
        '
        Me.MSS_SUM.DataPropertyName = "MSS_SUM"
        Me.MSS_SUM.HeaderText = "總金額"
        Me.MSS_SUM.Name = "MSS_SUM"
        Me.MSS_SUM.ReadOnly = True
        '
        'MSS_TOTAL_TAX_MON
        '
        Me.MSS_TOTAL_TAX_MON.DataPropertyName = "MSS_TOTAL_TAX_MON"
        Me.MSS_TOTAL_TAX_MON.HeaderText = "稅捐金額"
        Me.MSS_TOTAL_TAX_MON.Name = "MSS_TOTAL_TAX_MON"
        Me.MSS_TOTAL_TAX_MON.ReadOnly = True
        '
        'MSS_TOTAL_DISC_MON
        '
        Me.MSS_TOTAL_DISC_MON.DataPropertyName = "MSS_TOTAL_DISC_MON"
        Me.MSS_TOTAL_DISC_MON.HeaderText = "折扣金額"
        Me.MSS_TOTAL_DISC_MON.Name = "MSS_TOTAL_DISC_MON"
        Me.MSS_TOTAL_DISC_MON.ReadOnly = True
        '
        'MSS_TOTAL_DIF_MON
        '
        Me.MSS_TOTAL_DIF_MON.DataPropertyName = "MSS_TOTAL_DIF_MON"
        Me.MSS_TOTAL_DIF_MON.HeaderText = "補差額"
        Me.MSS_TOTAL_DIF_MON.Name = "MSS_TOTAL_DIF_MON"
        Me.MSS_TOTAL_DIF_MON.ReadOnly = True
        '
        'MSS_TOTAL_MON
        '
        Me.MSS_TOTAL_MON.DataPropertyName = "MSS_TOTAL_MON"
        Me.MSS_TOTAL_MON.HeaderText = "付款金額"
        Me.MSS_TOTAL_MON.Name = "MSS_TOTAL_MON"
        Me.MSS_TOTAL_MON.ReadOnly = True
        '
        'fm_36_013_ManageSale_SumRpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_36_013_ManageSale_SumRpt"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grd_ManSaleSum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.grd_ManTotalSum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.grd_PayType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.grd_PrdClassSaleList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.grd_PrdSaleList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_ManSaleSum As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents cmbx_EndHour As System.Windows.Forms.ComboBox
    Friend WithEvents cmbx_StartHour As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtp_EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dtp_StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents grd_ManTotalSum As DataGridView
    Friend WithEvents Panel9 As Panel
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents grd_PayType As DataGridView
    Friend WithEvents Panel10 As Panel
    Friend WithEvents btn_End As Button
    Friend WithEvents MTS_NO As DataGridViewTextBoxColumn
    Friend WithEvents MTS_SUM As DataGridViewTextBoxColumn
    Friend WithEvents MTS_CUSTOM As DataGridViewTextBoxColumn
    Friend WithEvents MTS_ITEM As DataGridViewTextBoxColumn
    Friend WithEvents MTS_SUM_AVG As DataGridViewTextBoxColumn
    Friend WithEvents MTS_CUSTOM_AVG As DataGridViewTextBoxColumn
    Friend WithEvents MTS_ITEM_AVG As DataGridViewTextBoxColumn
    Friend WithEvents PAY_TYPE As DataGridViewTextBoxColumn
    Friend WithEvents AMOUNT As DataGridViewTextBoxColumn
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents grd_PrdSaleList As DataGridView
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents grd_PrdClassSaleList As DataGridView
    Friend WithEvents PSL_PRD_NAME As DataGridViewTextBoxColumn
    Friend WithEvents PSL_AMOUNT As DataGridViewTextBoxColumn
    Friend WithEvents PSL_SUM As DataGridViewTextBoxColumn
    Friend WithEvents PCSL_PRD_CLASS As DataGridViewTextBoxColumn
    Friend WithEvents PCSL_AMOUNT As DataGridViewTextBoxColumn
    Friend WithEvents PCSL_SUM As DataGridViewTextBoxColumn
    Friend WithEvents btn_Print As Button
    Friend WithEvents MSS_SUM As DataGridViewTextBoxColumn
    Friend WithEvents MSS_TOTAL_TAX_MON As DataGridViewTextBoxColumn
    Friend WithEvents MSS_TOTAL_DISC_MON As DataGridViewTextBoxColumn
    Friend WithEvents MSS_TOTAL_DIF_MON As DataGridViewTextBoxColumn
    Friend WithEvents MSS_TOTAL_MON As DataGridViewTextBoxColumn
End Class
