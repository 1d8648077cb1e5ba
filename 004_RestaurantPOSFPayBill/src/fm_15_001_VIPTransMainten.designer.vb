<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_15_001_VIPTransMainten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_15_001_VIPTransMainten))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gpb1 = New System.Windows.Forms.GroupBox()
        Me.gpb_Add_Trans = New System.Windows.Forms.GroupBox()
        Me.txt_Add_Mon = New System.Windows.Forms.TextBox()
        Me.txt_Add_Credit = New System.Windows.Forms.TextBox()
        Me.txt_Add_Date = New System.Windows.Forms.TextBox()
        Me.txt_Add_VipNo = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lbl_Add_Mon = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_Add_VipNo = New System.Windows.Forms.Label()
        Me.lbl_Add_Date = New System.Windows.Forms.Label()
        Me.grd_vipmbr = New System.Windows.Forms.DataGridView()
        Me.SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PUR_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIP_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CREDIT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BALANCE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MANUAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gpb2 = New System.Windows.Forms.GroupBox()
        Me.txt_VipStart = New System.Windows.Forms.TextBox()
        Me.btn_Qry = New System.Windows.Forms.Button()
        Me.lbl_VipStart = New System.Windows.Forms.Label()
        Me.txt_Name = New System.Windows.Forms.TextBox()
        Me.lbl_Name = New System.Windows.Forms.Label()
        Me.txt_VipNo = New System.Windows.Forms.TextBox()
        Me.lbl_VipNo = New System.Windows.Forms.Label()
        Me.btn_Print = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnl_Main = New System.Windows.Forms.Panel()
        Me.pel_Control1 = New System.Windows.Forms.Panel()
        Me.btn_Excel = New System.Windows.Forms.Button()
        Me.btn_Add = New System.Windows.Forms.Button()
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.gpb1.SuspendLayout()
        Me.gpb_Add_Trans.SuspendLayout()
        CType(Me.grd_vipmbr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpb2.SuspendLayout()
        Me.pnl_Main.SuspendLayout()
        Me.pel_Control1.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpb1
        '
        Me.gpb1.Controls.Add(Me.gpb_Add_Trans)
        Me.gpb1.Controls.Add(Me.grd_vipmbr)
        Me.gpb1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.gpb1.Location = New System.Drawing.Point(0, 84)
        Me.gpb1.Margin = New System.Windows.Forms.Padding(6)
        Me.gpb1.Name = "gpb1"
        Me.gpb1.Padding = New System.Windows.Forms.Padding(6)
        Me.gpb1.Size = New System.Drawing.Size(932, 547)
        Me.gpb1.TabIndex = 137
        Me.gpb1.TabStop = False
        Me.gpb1.Text = "會員交易明細維護"
        '
        'gpb_Add_Trans
        '
        Me.gpb_Add_Trans.BackColor = System.Drawing.Color.Transparent
        Me.gpb_Add_Trans.Controls.Add(Me.txt_Add_Mon)
        Me.gpb_Add_Trans.Controls.Add(Me.txt_Add_Credit)
        Me.gpb_Add_Trans.Controls.Add(Me.txt_Add_Date)
        Me.gpb_Add_Trans.Controls.Add(Me.txt_Add_VipNo)
        Me.gpb_Add_Trans.Controls.Add(Me.Button2)
        Me.gpb_Add_Trans.Controls.Add(Me.Button1)
        Me.gpb_Add_Trans.Controls.Add(Me.lbl_Add_Mon)
        Me.gpb_Add_Trans.Controls.Add(Me.Label1)
        Me.gpb_Add_Trans.Controls.Add(Me.lbl_Add_VipNo)
        Me.gpb_Add_Trans.Controls.Add(Me.lbl_Add_Date)
        Me.gpb_Add_Trans.Location = New System.Drawing.Point(355, 117)
        Me.gpb_Add_Trans.Name = "gpb_Add_Trans"
        Me.gpb_Add_Trans.Size = New System.Drawing.Size(443, 301)
        Me.gpb_Add_Trans.TabIndex = 2
        Me.gpb_Add_Trans.TabStop = False
        Me.gpb_Add_Trans.Text = "補登交易"
        Me.gpb_Add_Trans.Visible = False
        '
        'txt_Add_Mon
        '
        Me.txt_Add_Mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_Mon.Location = New System.Drawing.Point(140, 175)
        Me.txt_Add_Mon.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Add_Mon.MaxLength = 8
        Me.txt_Add_Mon.Name = "txt_Add_Mon"
        Me.txt_Add_Mon.Size = New System.Drawing.Size(140, 35)
        Me.txt_Add_Mon.TabIndex = 148
        Me.txt_Add_Mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Add_Credit
        '
        Me.txt_Add_Credit.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_Credit.Location = New System.Drawing.Point(140, 128)
        Me.txt_Add_Credit.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Add_Credit.MaxLength = 8
        Me.txt_Add_Credit.Name = "txt_Add_Credit"
        Me.txt_Add_Credit.Size = New System.Drawing.Size(140, 35)
        Me.txt_Add_Credit.TabIndex = 147
        Me.txt_Add_Credit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Add_Date
        '
        Me.txt_Add_Date.Enabled = False
        Me.txt_Add_Date.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_Date.Location = New System.Drawing.Point(109, 81)
        Me.txt_Add_Date.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Add_Date.MaxLength = 30
        Me.txt_Add_Date.Name = "txt_Add_Date"
        Me.txt_Add_Date.Size = New System.Drawing.Size(259, 35)
        Me.txt_Add_Date.TabIndex = 146
        '
        'txt_Add_VipNo
        '
        Me.txt_Add_VipNo.Enabled = False
        Me.txt_Add_VipNo.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_VipNo.Location = New System.Drawing.Point(109, 37)
        Me.txt_Add_VipNo.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Add_VipNo.MaxLength = 30
        Me.txt_Add_VipNo.Name = "txt_Add_VipNo"
        Me.txt_Add_VipNo.Size = New System.Drawing.Size(140, 35)
        Me.txt_Add_VipNo.TabIndex = 145
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(265, 244)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 43)
        Me.Button2.TabIndex = 143
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Transparent
        Me.Button1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(53, 243)
        Me.Button1.Margin = New System.Windows.Forms.Padding(6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(122, 43)
        Me.Button1.TabIndex = 142
        Me.Button1.UseVisualStyleBackColor = False
        '
        'lbl_Add_Mon
        '
        Me.lbl_Add_Mon.AutoSize = True
        Me.lbl_Add_Mon.Location = New System.Drawing.Point(25, 179)
        Me.lbl_Add_Mon.Name = "lbl_Add_Mon"
        Me.lbl_Add_Mon.Size = New System.Drawing.Size(117, 26)
        Me.lbl_Add_Mon.TabIndex = 3
        Me.lbl_Add_Mon.Text = "交易金額："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 26)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "補登點數："
        '
        'lbl_Add_VipNo
        '
        Me.lbl_Add_VipNo.AutoSize = True
        Me.lbl_Add_VipNo.Location = New System.Drawing.Point(25, 40)
        Me.lbl_Add_VipNo.Name = "lbl_Add_VipNo"
        Me.lbl_Add_VipNo.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Add_VipNo.TabIndex = 1
        Me.lbl_Add_VipNo.Text = "卡號："
        '
        'lbl_Add_Date
        '
        Me.lbl_Add_Date.AutoSize = True
        Me.lbl_Add_Date.Location = New System.Drawing.Point(25, 84)
        Me.lbl_Add_Date.Name = "lbl_Add_Date"
        Me.lbl_Add_Date.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Add_Date.TabIndex = 0
        Me.lbl_Add_Date.Text = "日期："
        '
        'grd_vipmbr
        '
        Me.grd_vipmbr.AllowUserToAddRows = False
        Me.grd_vipmbr.AllowUserToDeleteRows = False
        Me.grd_vipmbr.AllowUserToResizeColumns = False
        Me.grd_vipmbr.AllowUserToResizeRows = False
        Me.grd_vipmbr.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.grd_vipmbr.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_vipmbr.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_vipmbr.ColumnHeadersHeight = 30
        Me.grd_vipmbr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grd_vipmbr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SER_NO, Me.PUR_TIME, Me.VIP_NO, Me.CREDIT, Me.MON, Me.BALANCE, Me.MANUAL})
        Me.grd_vipmbr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_vipmbr.Location = New System.Drawing.Point(6, 34)
        Me.grd_vipmbr.Margin = New System.Windows.Forms.Padding(6)
        Me.grd_vipmbr.Name = "grd_vipmbr"
        Me.grd_vipmbr.ReadOnly = True
        Me.grd_vipmbr.RowHeadersVisible = False
        Me.grd_vipmbr.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.grd_vipmbr.RowTemplate.Height = 24
        Me.grd_vipmbr.Size = New System.Drawing.Size(920, 507)
        Me.grd_vipmbr.TabIndex = 1
        '
        'SER_NO
        '
        Me.SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.SER_NO.DefaultCellStyle = DataGridViewCellStyle2
        Me.SER_NO.Frozen = True
        Me.SER_NO.HeaderText = "序號"
        Me.SER_NO.Name = "SER_NO"
        Me.SER_NO.ReadOnly = True
        Me.SER_NO.Width = 79
        '
        'PUR_TIME
        '
        Me.PUR_TIME.DataPropertyName = "PUR_TIME"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.PUR_TIME.DefaultCellStyle = DataGridViewCellStyle3
        Me.PUR_TIME.Frozen = True
        Me.PUR_TIME.HeaderText = "日期"
        Me.PUR_TIME.Name = "PUR_TIME"
        Me.PUR_TIME.ReadOnly = True
        Me.PUR_TIME.Width = 79
        '
        'VIP_NO
        '
        Me.VIP_NO.DataPropertyName = "VIP_NO"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.VIP_NO.DefaultCellStyle = DataGridViewCellStyle4
        Me.VIP_NO.Frozen = True
        Me.VIP_NO.HeaderText = "卡號"
        Me.VIP_NO.Name = "VIP_NO"
        Me.VIP_NO.ReadOnly = True
        Me.VIP_NO.Width = 79
        '
        'CREDIT
        '
        Me.CREDIT.DataPropertyName = "CREDIT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "0.#"
        Me.CREDIT.DefaultCellStyle = DataGridViewCellStyle5
        Me.CREDIT.Frozen = True
        Me.CREDIT.HeaderText = "該次交易點數"
        Me.CREDIT.Name = "CREDIT"
        Me.CREDIT.ReadOnly = True
        Me.CREDIT.Width = 163
        '
        'MON
        '
        Me.MON.DataPropertyName = "MON"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "0.#"
        Me.MON.DefaultCellStyle = DataGridViewCellStyle6
        Me.MON.Frozen = True
        Me.MON.HeaderText = "交易金額"
        Me.MON.Name = "MON"
        Me.MON.ReadOnly = True
        Me.MON.Width = 121
        '
        'BALANCE
        '
        Me.BALANCE.DataPropertyName = "BALANCE"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "0.#"
        Me.BALANCE.DefaultCellStyle = DataGridViewCellStyle7
        Me.BALANCE.Frozen = True
        Me.BALANCE.HeaderText = "結餘點數"
        Me.BALANCE.Name = "BALANCE"
        Me.BALANCE.ReadOnly = True
        Me.BALANCE.Width = 121
        '
        'MANUAL
        '
        Me.MANUAL.DataPropertyName = "MANUAL"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.MANUAL.DefaultCellStyle = DataGridViewCellStyle8
        Me.MANUAL.Frozen = True
        Me.MANUAL.HeaderText = "補登"
        Me.MANUAL.Name = "MANUAL"
        Me.MANUAL.ReadOnly = True
        Me.MANUAL.Width = 79
        '
        'gpb2
        '
        Me.gpb2.Controls.Add(Me.txt_VipStart)
        Me.gpb2.Controls.Add(Me.btn_Qry)
        Me.gpb2.Controls.Add(Me.lbl_VipStart)
        Me.gpb2.Controls.Add(Me.txt_Name)
        Me.gpb2.Controls.Add(Me.lbl_Name)
        Me.gpb2.Controls.Add(Me.txt_VipNo)
        Me.gpb2.Controls.Add(Me.lbl_VipNo)
        Me.gpb2.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpb2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.gpb2.Location = New System.Drawing.Point(0, 0)
        Me.gpb2.Margin = New System.Windows.Forms.Padding(5)
        Me.gpb2.Name = "gpb2"
        Me.gpb2.Padding = New System.Windows.Forms.Padding(6)
        Me.gpb2.Size = New System.Drawing.Size(932, 84)
        Me.gpb2.TabIndex = 138
        Me.gpb2.TabStop = False
        Me.gpb2.Text = "會員交易明細維護"
        '
        'txt_VipStart
        '
        Me.txt_VipStart.Enabled = False
        Me.txt_VipStart.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_VipStart.Location = New System.Drawing.Point(574, 42)
        Me.txt_VipStart.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_VipStart.Name = "txt_VipStart"
        Me.txt_VipStart.Size = New System.Drawing.Size(162, 35)
        Me.txt_VipStart.TabIndex = 150
        '
        'btn_Qry
        '
        Me.btn_Qry.BackColor = System.Drawing.Color.Transparent
        Me.btn_Qry.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Qry.Image = CType(resources.GetObject("btn_Qry.Image"), System.Drawing.Image)
        Me.btn_Qry.Location = New System.Drawing.Point(761, 34)
        Me.btn_Qry.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Qry.Name = "btn_Qry"
        Me.btn_Qry.Size = New System.Drawing.Size(122, 43)
        Me.btn_Qry.TabIndex = 140
        Me.btn_Qry.UseVisualStyleBackColor = False
        '
        'lbl_VipStart
        '
        Me.lbl_VipStart.AutoSize = True
        Me.lbl_VipStart.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_VipStart.Location = New System.Drawing.Point(457, 46)
        Me.lbl_VipStart.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_VipStart.Name = "lbl_VipStart"
        Me.lbl_VipStart.Size = New System.Drawing.Size(117, 26)
        Me.lbl_VipStart.TabIndex = 149
        Me.lbl_VipStart.Text = "結餘點數："
        '
        'txt_Name
        '
        Me.txt_Name.Enabled = False
        Me.txt_Name.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Name.Location = New System.Drawing.Point(313, 42)
        Me.txt_Name.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Name.MaxLength = 30
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(140, 35)
        Me.txt_Name.TabIndex = 148
        '
        'lbl_Name
        '
        Me.lbl_Name.AutoSize = True
        Me.lbl_Name.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name.Location = New System.Drawing.Point(233, 46)
        Me.lbl_Name.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Name.TabIndex = 147
        Me.lbl_Name.Text = "姓名："
        '
        'txt_VipNo
        '
        Me.txt_VipNo.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_VipNo.Location = New System.Drawing.Point(90, 42)
        Me.txt_VipNo.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_VipNo.MaxLength = 30
        Me.txt_VipNo.Name = "txt_VipNo"
        Me.txt_VipNo.Size = New System.Drawing.Size(140, 35)
        Me.txt_VipNo.TabIndex = 144
        '
        'lbl_VipNo
        '
        Me.lbl_VipNo.AutoSize = True
        Me.lbl_VipNo.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_VipNo.Location = New System.Drawing.Point(12, 46)
        Me.lbl_VipNo.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_VipNo.Name = "lbl_VipNo"
        Me.lbl_VipNo.Size = New System.Drawing.Size(75, 26)
        Me.lbl_VipNo.TabIndex = 143
        Me.lbl_VipNo.Text = "卡號："
        '
        'btn_Print
        '
        Me.btn_Print.BackColor = System.Drawing.Color.Transparent
        Me.btn_Print.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Print.Enabled = False
        Me.btn_Print.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(244, 0)
        Me.btn_Print.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 139
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 32)
        Me.Panel1.TabIndex = 222
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(42, 728)
        Me.Panel2.TabIndex = 224
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(42, 710)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(974, 50)
        Me.Panel3.TabIndex = 226
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(974, 32)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(42, 678)
        Me.Panel4.TabIndex = 227
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.gpb1)
        Me.pnl_Main.Controls.Add(Me.pel_Control1)
        Me.pnl_Main.Controls.Add(Me.gpb2)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(42, 32)
        Me.pnl_Main.Margin = New System.Windows.Forms.Padding(2)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(932, 678)
        Me.pnl_Main.TabIndex = 228
        '
        'pel_Control1
        '
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control1.Controls.Add(Me.btn_Print)
        Me.pel_Control1.Controls.Add(Me.btn_Excel)
        Me.pel_Control1.Controls.Add(Me.btn_Add)
        Me.pel_Control1.Controls.Add(Me.pbx_Keyboard)
        Me.pel_Control1.Controls.Add(Me.btn_End)
        Me.pel_Control1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control1.Location = New System.Drawing.Point(0, 631)
        Me.pel_Control1.Name = "pel_Control1"
        Me.pel_Control1.Size = New System.Drawing.Size(932, 47)
        Me.pel_Control1.TabIndex = 144
        '
        'btn_Excel
        '
        Me.btn_Excel.BackColor = System.Drawing.Color.Transparent
        Me.btn_Excel.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Excel.Image = CType(resources.GetObject("btn_Excel.Image"), System.Drawing.Image)
        Me.btn_Excel.Location = New System.Drawing.Point(122, 0)
        Me.btn_Excel.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Excel.Name = "btn_Excel"
        Me.btn_Excel.Size = New System.Drawing.Size(122, 43)
        Me.btn_Excel.TabIndex = 143
        Me.btn_Excel.UseVisualStyleBackColor = False
        Me.btn_Excel.Visible = False
        '
        'btn_Add
        '
        Me.btn_Add.BackColor = System.Drawing.Color.Transparent
        Me.btn_Add.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Add.Enabled = False
        Me.btn_Add.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Add.Image = CType(resources.GetObject("btn_Add.Image"), System.Drawing.Image)
        Me.btn_Add.Location = New System.Drawing.Point(0, 0)
        Me.btn_Add.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Add.Name = "btn_Add"
        Me.btn_Add.Size = New System.Drawing.Size(122, 43)
        Me.btn_Add.TabIndex = 142
        Me.btn_Add.UseVisualStyleBackColor = False
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(759, 0)
        Me.pbx_Keyboard.Margin = New System.Windows.Forms.Padding(2)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(47, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 69
        Me.pbx_Keyboard.TabStop = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(806, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'fm_15_001_VIPTransMainten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "fm_15_001_VIPTransMainten"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gpb1.ResumeLayout(False)
        Me.gpb_Add_Trans.ResumeLayout(False)
        Me.gpb_Add_Trans.PerformLayout()
        CType(Me.grd_vipmbr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb2.ResumeLayout(False)
        Me.gpb2.PerformLayout()
        Me.pnl_Main.ResumeLayout(False)
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpb1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_vipmbr As System.Windows.Forms.DataGridView
    Friend WithEvents gpb2 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_VipNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_VipNo As System.Windows.Forms.Label
    Friend WithEvents txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Name As System.Windows.Forms.Label
    Friend WithEvents txt_VipStart As System.Windows.Forms.TextBox
    Friend WithEvents lbl_VipStart As System.Windows.Forms.Label
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents btn_Qry As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents pel_Control1 As System.Windows.Forms.Panel
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents btn_Add As System.Windows.Forms.Button
    Friend WithEvents gpb_Add_Trans As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Add_VipNo As System.Windows.Forms.Label
    Friend WithEvents lbl_Add_Date As System.Windows.Forms.Label
    Friend WithEvents txt_Add_Mon As System.Windows.Forms.TextBox
    Friend WithEvents txt_Add_Credit As System.Windows.Forms.TextBox
    Friend WithEvents txt_Add_Date As System.Windows.Forms.TextBox
    Friend WithEvents txt_Add_VipNo As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl_Add_Mon As System.Windows.Forms.Label
    Friend WithEvents SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PUR_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIP_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CREDIT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BALANCE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MANUAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Excel As System.Windows.Forms.Button
End Class
