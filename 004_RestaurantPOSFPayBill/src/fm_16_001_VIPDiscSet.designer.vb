Partial Class fm_16_001_VIPDiscSet
    Inherits System.Windows.Forms.Form

    'NOTE: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_16_001_VIPDiscSet))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.grd_PrdIdDisc = New System.Windows.Forms.DataGridView
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISC_PRECENT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.START_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.END_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btn_Edit = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.pnl_Left = New System.Windows.Forms.Panel
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.tabpg_List3 = New System.Windows.Forms.TabPage
        Me.btn_Insert = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_DiscPrecent5 = New System.Windows.Forms.TextBox
        Me.lbl_DiscPrecent5 = New System.Windows.Forms.Label
        Me.txt_DiscPrecent4 = New System.Windows.Forms.TextBox
        Me.lbl_DiscPrecent4 = New System.Windows.Forms.Label
        Me.txt_DiscPrecent3 = New System.Windows.Forms.TextBox
        Me.lbl_DiscPrecent3 = New System.Windows.Forms.Label
        Me.txt_DiscPrecent2 = New System.Windows.Forms.TextBox
        Me.lbl_DiscPrecent2 = New System.Windows.Forms.Label
        Me.txt_DiscPrecent1 = New System.Windows.Forms.TextBox
        Me.lbl_DiscPrecent1 = New System.Windows.Forms.Label
        Me.btn_OK2 = New System.Windows.Forms.Button
        Me.txt_Step5_mon = New System.Windows.Forms.TextBox
        Me.lbl_Step5_mon = New System.Windows.Forms.Label
        Me.txt_Step4_mon = New System.Windows.Forms.TextBox
        Me.lbl_Step4_mon = New System.Windows.Forms.Label
        Me.txt_Step3_mon = New System.Windows.Forms.TextBox
        Me.lbl_Step3_mon = New System.Windows.Forms.Label
        Me.txt_Step2_mon = New System.Windows.Forms.TextBox
        Me.lbl_Step2_mon = New System.Windows.Forms.Label
        Me.txt_Step1_mon = New System.Windows.Forms.TextBox
        Me.lbl_Step1_mon = New System.Windows.Forms.Label
        Me.tabpg_List2 = New System.Windows.Forms.TabPage
        Me.grd_PrdClassDisc = New System.Windows.Forms.DataGridView
        Me.PRD_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CLASS_DESC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISC_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DISC_PRECENT1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.START_TIME1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.END_TIME1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnl_TrkMasControl2 = New System.Windows.Forms.Panel
        Me.btn_Down2 = New System.Windows.Forms.Button
        Me.btn_Up2 = New System.Windows.Forms.Button
        Me.tabpg_List1 = New System.Windows.Forms.TabPage
        Me.pnl_TrkMasControl = New System.Windows.Forms.Panel
        Me.btn_Down = New System.Windows.Forms.Button
        Me.btn_Up = New System.Windows.Forms.Button
        Me.tabpg_List4 = New System.Windows.Forms.TabPage
        Me.btn_Insert2 = New System.Windows.Forms.Button
        Me.btn_OK3 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.txt_MonRadix = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.pnl_Right = New System.Windows.Forms.Panel
        Me.gpb_3 = New System.Windows.Forms.GroupBox
        Me.btn_DateE = New System.Windows.Forms.Button
        Me.btn_DateS = New System.Windows.Forms.Button
        Me.lbl_DateE = New System.Windows.Forms.Label
        Me.lbl_DateS = New System.Windows.Forms.Label
        Me.lbl_DateEnd = New System.Windows.Forms.Label
        Me.lbl_DateSart = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txt_DiscPrecent = New System.Windows.Forms.TextBox
        Me.lbl_DiscPrecent = New System.Windows.Forms.Label
        Me.txt_DiscMon = New System.Windows.Forms.TextBox
        Me.lbl_DiscMon = New System.Windows.Forms.Label
        Me.txt_Price = New System.Windows.Forms.TextBox
        Me.lbl_Price = New System.Windows.Forms.Label
        Me.txt_PrdName = New System.Windows.Forms.TextBox
        Me.lbl_PrdName = New System.Windows.Forms.Label
        Me.txt_Prd_ID = New System.Windows.Forms.TextBox
        Me.lbl_Prd_ID = New System.Windows.Forms.Label
        Me.btn_OK = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.pel_Control1 = New System.Windows.Forms.Panel
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_End = New System.Windows.Forms.Button
        Me.moc_DateE = New System.Windows.Forms.MonthCalendar
        Me.moc_DateS = New System.Windows.Forms.MonthCalendar
        CType(Me.grd_PrdIdDisc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Main.SuspendLayout()
        Me.pnl_Left.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.tabpg_List3.SuspendLayout()
        Me.tabpg_List2.SuspendLayout()
        CType(Me.grd_PrdClassDisc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_TrkMasControl2.SuspendLayout()
        Me.tabpg_List1.SuspendLayout()
        Me.pnl_TrkMasControl.SuspendLayout()
        Me.tabpg_List4.SuspendLayout()
        Me.pnl_Right.SuspendLayout()
        Me.gpb_3.SuspendLayout()
        Me.pel_Control1.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grd_PrdIdDisc
        '
        Me.grd_PrdIdDisc.AllowUserToAddRows = False
        Me.grd_PrdIdDisc.AllowUserToDeleteRows = False
        Me.grd_PrdIdDisc.AllowUserToResizeColumns = False
        Me.grd_PrdIdDisc.AllowUserToResizeRows = False
        Me.grd_PrdIdDisc.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.grd_PrdIdDisc.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdIdDisc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_PrdIdDisc.ColumnHeadersHeight = 60
        Me.grd_PrdIdDisc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRD_ID, Me.PRD_NAME, Me.PRICE, Me.DISC_MON, Me.DISC_PRECENT, Me.START_TIME, Me.END_TIME})
        Me.grd_PrdIdDisc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_PrdIdDisc.Location = New System.Drawing.Point(3, 4)
        Me.grd_PrdIdDisc.Margin = New System.Windows.Forms.Padding(5)
        Me.grd_PrdIdDisc.Name = "grd_PrdIdDisc"
        Me.grd_PrdIdDisc.ReadOnly = True
        Me.grd_PrdIdDisc.RowHeadersVisible = False
        Me.grd_PrdIdDisc.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.grd_PrdIdDisc.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.grd_PrdIdDisc.RowTemplate.DividerHeight = 2
        Me.grd_PrdIdDisc.RowTemplate.Height = 40
        Me.grd_PrdIdDisc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grd_PrdIdDisc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_PrdIdDisc.Size = New System.Drawing.Size(601, 582)
        Me.grd_PrdIdDisc.TabIndex = 1
        '
        'PRD_ID
        '
        Me.PRD_ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRD_ID.DefaultCellStyle = DataGridViewCellStyle2
        Me.PRD_ID.FillWeight = 70.0!
        Me.PRD_ID.Frozen = True
        Me.PRD_ID.HeaderText = "餐點編號"
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        Me.PRD_ID.Width = 70
        '
        'PRD_NAME
        '
        Me.PRD_NAME.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.FillWeight = 177.0!
        Me.PRD_NAME.Frozen = True
        Me.PRD_NAME.HeaderText = "餐點名稱"
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        Me.PRD_NAME.Width = 177
        '
        'PRICE
        '
        Me.PRICE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PRICE.DefaultCellStyle = DataGridViewCellStyle3
        Me.PRICE.FillWeight = 80.0!
        Me.PRICE.Frozen = True
        Me.PRICE.HeaderText = "單價"
        Me.PRICE.Name = "PRICE"
        Me.PRICE.ReadOnly = True
        Me.PRICE.Width = 80
        '
        'DISC_MON
        '
        Me.DISC_MON.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DISC_MON.DefaultCellStyle = DataGridViewCellStyle4
        Me.DISC_MON.FillWeight = 90.0!
        Me.DISC_MON.Frozen = True
        Me.DISC_MON.HeaderText = "VIP折扣金額"
        Me.DISC_MON.Name = "DISC_MON"
        Me.DISC_MON.ReadOnly = True
        Me.DISC_MON.Width = 90
        '
        'DISC_PRECENT
        '
        Me.DISC_PRECENT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DISC_PRECENT.DataPropertyName = "DISC_PRECENT"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DISC_PRECENT.DefaultCellStyle = DataGridViewCellStyle5
        Me.DISC_PRECENT.FillWeight = 90.0!
        Me.DISC_PRECENT.Frozen = True
        Me.DISC_PRECENT.HeaderText = "VIP折扣率"
        Me.DISC_PRECENT.Name = "DISC_PRECENT"
        Me.DISC_PRECENT.ReadOnly = True
        Me.DISC_PRECENT.Width = 90
        '
        'START_TIME
        '
        Me.START_TIME.DataPropertyName = "START_TIME"
        Me.START_TIME.Frozen = True
        Me.START_TIME.HeaderText = "開始日期"
        Me.START_TIME.Name = "START_TIME"
        Me.START_TIME.ReadOnly = True
        Me.START_TIME.Width = 92
        '
        'END_TIME
        '
        Me.END_TIME.DataPropertyName = "END_TIME"
        Me.END_TIME.Frozen = True
        Me.END_TIME.HeaderText = "結束日期"
        Me.END_TIME.Name = "END_TIME"
        Me.END_TIME.ReadOnly = True
        Me.END_TIME.Width = 92
        '
        'btn_Edit
        '
        Me.btn_Edit.BackColor = System.Drawing.Color.Transparent
        Me.btn_Edit.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Edit.Image = CType(resources.GetObject("btn_Edit.Image"), System.Drawing.Image)
        Me.btn_Edit.Location = New System.Drawing.Point(0, 0)
        Me.btn_Edit.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(122, 43)
        Me.btn_Edit.TabIndex = 138
        Me.btn_Edit.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 34)
        Me.Panel1.TabIndex = 221
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 34)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(42, 726)
        Me.Panel2.TabIndex = 223
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(42, 710)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(974, 50)
        Me.Panel3.TabIndex = 225
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(975, 34)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(41, 676)
        Me.Panel4.TabIndex = 226
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.pnl_Left)
        Me.pnl_Main.Controls.Add(Me.pnl_Right)
        Me.pnl_Main.Controls.Add(Me.pel_Control1)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(42, 34)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(933, 676)
        Me.pnl_Main.TabIndex = 227
        '
        'pnl_Left
        '
        Me.pnl_Left.Controls.Add(Me.TabControl)
        Me.pnl_Left.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Left.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Left.Name = "pnl_Left"
        Me.pnl_Left.Size = New System.Drawing.Size(615, 629)
        Me.pnl_Left.TabIndex = 145
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.tabpg_List3)
        Me.TabControl.Controls.Add(Me.tabpg_List2)
        Me.TabControl.Controls.Add(Me.tabpg_List1)
        Me.TabControl.Controls.Add(Me.tabpg_List4)
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TabControl.Location = New System.Drawing.Point(0, 0)
        Me.TabControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(615, 629)
        Me.TabControl.TabIndex = 144
        '
        'tabpg_List3
        '
        Me.tabpg_List3.BackgroundImage = CType(resources.GetObject("tabpg_List3.BackgroundImage"), System.Drawing.Image)
        Me.tabpg_List3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tabpg_List3.Controls.Add(Me.btn_Insert)
        Me.tabpg_List3.Controls.Add(Me.Label6)
        Me.tabpg_List3.Controls.Add(Me.Label5)
        Me.tabpg_List3.Controls.Add(Me.Label4)
        Me.tabpg_List3.Controls.Add(Me.Label3)
        Me.tabpg_List3.Controls.Add(Me.Label2)
        Me.tabpg_List3.Controls.Add(Me.txt_DiscPrecent5)
        Me.tabpg_List3.Controls.Add(Me.lbl_DiscPrecent5)
        Me.tabpg_List3.Controls.Add(Me.txt_DiscPrecent4)
        Me.tabpg_List3.Controls.Add(Me.lbl_DiscPrecent4)
        Me.tabpg_List3.Controls.Add(Me.txt_DiscPrecent3)
        Me.tabpg_List3.Controls.Add(Me.lbl_DiscPrecent3)
        Me.tabpg_List3.Controls.Add(Me.txt_DiscPrecent2)
        Me.tabpg_List3.Controls.Add(Me.lbl_DiscPrecent2)
        Me.tabpg_List3.Controls.Add(Me.txt_DiscPrecent1)
        Me.tabpg_List3.Controls.Add(Me.lbl_DiscPrecent1)
        Me.tabpg_List3.Controls.Add(Me.btn_OK2)
        Me.tabpg_List3.Controls.Add(Me.txt_Step5_mon)
        Me.tabpg_List3.Controls.Add(Me.lbl_Step5_mon)
        Me.tabpg_List3.Controls.Add(Me.txt_Step4_mon)
        Me.tabpg_List3.Controls.Add(Me.lbl_Step4_mon)
        Me.tabpg_List3.Controls.Add(Me.txt_Step3_mon)
        Me.tabpg_List3.Controls.Add(Me.lbl_Step3_mon)
        Me.tabpg_List3.Controls.Add(Me.txt_Step2_mon)
        Me.tabpg_List3.Controls.Add(Me.lbl_Step2_mon)
        Me.tabpg_List3.Controls.Add(Me.txt_Step1_mon)
        Me.tabpg_List3.Controls.Add(Me.lbl_Step1_mon)
        Me.tabpg_List3.Location = New System.Drawing.Point(4, 35)
        Me.tabpg_List3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tabpg_List3.Name = "tabpg_List3"
        Me.tabpg_List3.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.tabpg_List3.Size = New System.Drawing.Size(607, 590)
        Me.tabpg_List3.TabIndex = 5
        Me.tabpg_List3.Text = "消費金額折扣設定"
        Me.tabpg_List3.UseVisualStyleBackColor = True
        '
        'btn_Insert
        '
        Me.btn_Insert.AutoSize = True
        Me.btn_Insert.BackColor = System.Drawing.Color.White
        Me.btn_Insert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Insert.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Insert.Image = CType(resources.GetObject("btn_Insert.Image"), System.Drawing.Image)
        Me.btn_Insert.Location = New System.Drawing.Point(348, 391)
        Me.btn_Insert.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Insert.Name = "btn_Insert"
        Me.btn_Insert.Size = New System.Drawing.Size(122, 43)
        Me.btn_Insert.TabIndex = 171
        Me.btn_Insert.UseVisualStyleBackColor = False
        Me.btn_Insert.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(523, 317)
        Me.Label6.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 26)
        Me.Label6.TabIndex = 170
        Me.Label6.Text = "%"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(523, 251)
        Me.Label5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 26)
        Me.Label5.TabIndex = 169
        Me.Label5.Text = "%"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(523, 185)
        Me.Label4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 26)
        Me.Label4.TabIndex = 168
        Me.Label4.Text = "%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(523, 117)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 26)
        Me.Label3.TabIndex = 167
        Me.Label3.Text = "%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(523, 53)
        Me.Label2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 26)
        Me.Label2.TabIndex = 166
        Me.Label2.Text = "%"
        '
        'txt_DiscPrecent5
        '
        Me.txt_DiscPrecent5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_DiscPrecent5.Location = New System.Drawing.Point(473, 313)
        Me.txt_DiscPrecent5.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_DiscPrecent5.MaxLength = 30
        Me.txt_DiscPrecent5.Name = "txt_DiscPrecent5"
        Me.txt_DiscPrecent5.Size = New System.Drawing.Size(50, 35)
        Me.txt_DiscPrecent5.TabIndex = 165
        Me.txt_DiscPrecent5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DiscPrecent5
        '
        Me.lbl_DiscPrecent5.AutoSize = True
        Me.lbl_DiscPrecent5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DiscPrecent5.Location = New System.Drawing.Point(319, 317)
        Me.lbl_DiscPrecent5.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DiscPrecent5.Name = "lbl_DiscPrecent5"
        Me.lbl_DiscPrecent5.Size = New System.Drawing.Size(151, 26)
        Me.lbl_DiscPrecent5.TabIndex = 164
        Me.lbl_DiscPrecent5.Text = "級距5折扣率："
        '
        'txt_DiscPrecent4
        '
        Me.txt_DiscPrecent4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_DiscPrecent4.Location = New System.Drawing.Point(473, 247)
        Me.txt_DiscPrecent4.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_DiscPrecent4.MaxLength = 30
        Me.txt_DiscPrecent4.Name = "txt_DiscPrecent4"
        Me.txt_DiscPrecent4.Size = New System.Drawing.Size(50, 35)
        Me.txt_DiscPrecent4.TabIndex = 163
        Me.txt_DiscPrecent4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DiscPrecent4
        '
        Me.lbl_DiscPrecent4.AutoSize = True
        Me.lbl_DiscPrecent4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DiscPrecent4.Location = New System.Drawing.Point(319, 251)
        Me.lbl_DiscPrecent4.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DiscPrecent4.Name = "lbl_DiscPrecent4"
        Me.lbl_DiscPrecent4.Size = New System.Drawing.Size(151, 26)
        Me.lbl_DiscPrecent4.TabIndex = 162
        Me.lbl_DiscPrecent4.Text = "級距4折扣率："
        '
        'txt_DiscPrecent3
        '
        Me.txt_DiscPrecent3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_DiscPrecent3.Location = New System.Drawing.Point(473, 181)
        Me.txt_DiscPrecent3.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_DiscPrecent3.MaxLength = 30
        Me.txt_DiscPrecent3.Name = "txt_DiscPrecent3"
        Me.txt_DiscPrecent3.Size = New System.Drawing.Size(50, 35)
        Me.txt_DiscPrecent3.TabIndex = 161
        Me.txt_DiscPrecent3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DiscPrecent3
        '
        Me.lbl_DiscPrecent3.AutoSize = True
        Me.lbl_DiscPrecent3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DiscPrecent3.Location = New System.Drawing.Point(319, 185)
        Me.lbl_DiscPrecent3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DiscPrecent3.Name = "lbl_DiscPrecent3"
        Me.lbl_DiscPrecent3.Size = New System.Drawing.Size(151, 26)
        Me.lbl_DiscPrecent3.TabIndex = 160
        Me.lbl_DiscPrecent3.Text = "級距3折扣率："
        '
        'txt_DiscPrecent2
        '
        Me.txt_DiscPrecent2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_DiscPrecent2.Location = New System.Drawing.Point(473, 113)
        Me.txt_DiscPrecent2.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_DiscPrecent2.MaxLength = 30
        Me.txt_DiscPrecent2.Name = "txt_DiscPrecent2"
        Me.txt_DiscPrecent2.Size = New System.Drawing.Size(50, 35)
        Me.txt_DiscPrecent2.TabIndex = 159
        Me.txt_DiscPrecent2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DiscPrecent2
        '
        Me.lbl_DiscPrecent2.AutoSize = True
        Me.lbl_DiscPrecent2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DiscPrecent2.Location = New System.Drawing.Point(319, 117)
        Me.lbl_DiscPrecent2.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DiscPrecent2.Name = "lbl_DiscPrecent2"
        Me.lbl_DiscPrecent2.Size = New System.Drawing.Size(151, 26)
        Me.lbl_DiscPrecent2.TabIndex = 158
        Me.lbl_DiscPrecent2.Text = "級距2折扣率："
        '
        'txt_DiscPrecent1
        '
        Me.txt_DiscPrecent1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_DiscPrecent1.Location = New System.Drawing.Point(473, 49)
        Me.txt_DiscPrecent1.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_DiscPrecent1.MaxLength = 30
        Me.txt_DiscPrecent1.Name = "txt_DiscPrecent1"
        Me.txt_DiscPrecent1.Size = New System.Drawing.Size(50, 35)
        Me.txt_DiscPrecent1.TabIndex = 157
        Me.txt_DiscPrecent1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DiscPrecent1
        '
        Me.lbl_DiscPrecent1.AutoSize = True
        Me.lbl_DiscPrecent1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DiscPrecent1.Location = New System.Drawing.Point(319, 53)
        Me.lbl_DiscPrecent1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DiscPrecent1.Name = "lbl_DiscPrecent1"
        Me.lbl_DiscPrecent1.Size = New System.Drawing.Size(151, 26)
        Me.lbl_DiscPrecent1.TabIndex = 156
        Me.lbl_DiscPrecent1.Text = "級距1折扣率："
        '
        'btn_OK2
        '
        Me.btn_OK2.BackColor = System.Drawing.Color.Transparent
        Me.btn_OK2.Image = CType(resources.GetObject("btn_OK2.Image"), System.Drawing.Image)
        Me.btn_OK2.Location = New System.Drawing.Point(185, 391)
        Me.btn_OK2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_OK2.Name = "btn_OK2"
        Me.btn_OK2.Size = New System.Drawing.Size(122, 43)
        Me.btn_OK2.TabIndex = 155
        Me.btn_OK2.UseVisualStyleBackColor = False
        '
        'txt_Step5_mon
        '
        Me.txt_Step5_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Step5_mon.Location = New System.Drawing.Point(185, 313)
        Me.txt_Step5_mon.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Step5_mon.MaxLength = 30
        Me.txt_Step5_mon.Name = "txt_Step5_mon"
        Me.txt_Step5_mon.Size = New System.Drawing.Size(110, 35)
        Me.txt_Step5_mon.TabIndex = 154
        Me.txt_Step5_mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Step5_mon
        '
        Me.lbl_Step5_mon.AutoSize = True
        Me.lbl_Step5_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Step5_mon.Location = New System.Drawing.Point(9, 317)
        Me.lbl_Step5_mon.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Step5_mon.Name = "lbl_Step5_mon"
        Me.lbl_Step5_mon.Size = New System.Drawing.Size(172, 26)
        Me.lbl_Step5_mon.TabIndex = 153
        Me.lbl_Step5_mon.Text = "消費金額級距5："
        '
        'txt_Step4_mon
        '
        Me.txt_Step4_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Step4_mon.Location = New System.Drawing.Point(185, 247)
        Me.txt_Step4_mon.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Step4_mon.MaxLength = 30
        Me.txt_Step4_mon.Name = "txt_Step4_mon"
        Me.txt_Step4_mon.Size = New System.Drawing.Size(110, 35)
        Me.txt_Step4_mon.TabIndex = 152
        Me.txt_Step4_mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Step4_mon
        '
        Me.lbl_Step4_mon.AutoSize = True
        Me.lbl_Step4_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Step4_mon.Location = New System.Drawing.Point(9, 251)
        Me.lbl_Step4_mon.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Step4_mon.Name = "lbl_Step4_mon"
        Me.lbl_Step4_mon.Size = New System.Drawing.Size(172, 26)
        Me.lbl_Step4_mon.TabIndex = 151
        Me.lbl_Step4_mon.Text = "消費金額級距4："
        '
        'txt_Step3_mon
        '
        Me.txt_Step3_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Step3_mon.Location = New System.Drawing.Point(185, 181)
        Me.txt_Step3_mon.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Step3_mon.MaxLength = 30
        Me.txt_Step3_mon.Name = "txt_Step3_mon"
        Me.txt_Step3_mon.Size = New System.Drawing.Size(110, 35)
        Me.txt_Step3_mon.TabIndex = 150
        Me.txt_Step3_mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Step3_mon
        '
        Me.lbl_Step3_mon.AutoSize = True
        Me.lbl_Step3_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Step3_mon.Location = New System.Drawing.Point(9, 185)
        Me.lbl_Step3_mon.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Step3_mon.Name = "lbl_Step3_mon"
        Me.lbl_Step3_mon.Size = New System.Drawing.Size(172, 26)
        Me.lbl_Step3_mon.TabIndex = 149
        Me.lbl_Step3_mon.Text = "消費金額級距3："
        '
        'txt_Step2_mon
        '
        Me.txt_Step2_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Step2_mon.Location = New System.Drawing.Point(185, 113)
        Me.txt_Step2_mon.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Step2_mon.MaxLength = 30
        Me.txt_Step2_mon.Name = "txt_Step2_mon"
        Me.txt_Step2_mon.Size = New System.Drawing.Size(110, 35)
        Me.txt_Step2_mon.TabIndex = 148
        Me.txt_Step2_mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Step2_mon
        '
        Me.lbl_Step2_mon.AutoSize = True
        Me.lbl_Step2_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Step2_mon.Location = New System.Drawing.Point(9, 117)
        Me.lbl_Step2_mon.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Step2_mon.Name = "lbl_Step2_mon"
        Me.lbl_Step2_mon.Size = New System.Drawing.Size(172, 26)
        Me.lbl_Step2_mon.TabIndex = 147
        Me.lbl_Step2_mon.Text = "消費金額級距2："
        '
        'txt_Step1_mon
        '
        Me.txt_Step1_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Step1_mon.Location = New System.Drawing.Point(185, 49)
        Me.txt_Step1_mon.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Step1_mon.MaxLength = 30
        Me.txt_Step1_mon.Name = "txt_Step1_mon"
        Me.txt_Step1_mon.Size = New System.Drawing.Size(110, 35)
        Me.txt_Step1_mon.TabIndex = 146
        Me.txt_Step1_mon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_Step1_mon
        '
        Me.lbl_Step1_mon.AutoSize = True
        Me.lbl_Step1_mon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Step1_mon.Location = New System.Drawing.Point(9, 53)
        Me.lbl_Step1_mon.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Step1_mon.Name = "lbl_Step1_mon"
        Me.lbl_Step1_mon.Size = New System.Drawing.Size(172, 26)
        Me.lbl_Step1_mon.TabIndex = 145
        Me.lbl_Step1_mon.Text = "消費金額級距1："
        '
        'tabpg_List2
        '
        Me.tabpg_List2.BackgroundImage = CType(resources.GetObject("tabpg_List2.BackgroundImage"), System.Drawing.Image)
        Me.tabpg_List2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tabpg_List2.Controls.Add(Me.grd_PrdClassDisc)
        Me.tabpg_List2.Controls.Add(Me.pnl_TrkMasControl2)
        Me.tabpg_List2.Location = New System.Drawing.Point(4, 35)
        Me.tabpg_List2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabpg_List2.Name = "tabpg_List2"
        Me.tabpg_List2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabpg_List2.Size = New System.Drawing.Size(607, 590)
        Me.tabpg_List2.TabIndex = 4
        Me.tabpg_List2.Text = "餐別折扣設定"
        Me.tabpg_List2.UseVisualStyleBackColor = True
        '
        'grd_PrdClassDisc
        '
        Me.grd_PrdClassDisc.AllowUserToAddRows = False
        Me.grd_PrdClassDisc.AllowUserToDeleteRows = False
        Me.grd_PrdClassDisc.AllowUserToResizeColumns = False
        Me.grd_PrdClassDisc.AllowUserToResizeRows = False
        Me.grd_PrdClassDisc.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.grd_PrdClassDisc.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdClassDisc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grd_PrdClassDisc.ColumnHeadersHeight = 60
        Me.grd_PrdClassDisc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRD_CLASS, Me.CLASS_DESC, Me.DISC_MON1, Me.DISC_PRECENT1, Me.START_TIME1, Me.END_TIME1})
        Me.grd_PrdClassDisc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_PrdClassDisc.Location = New System.Drawing.Point(3, 4)
        Me.grd_PrdClassDisc.Margin = New System.Windows.Forms.Padding(5)
        Me.grd_PrdClassDisc.Name = "grd_PrdClassDisc"
        Me.grd_PrdClassDisc.ReadOnly = True
        Me.grd_PrdClassDisc.RowHeadersVisible = False
        Me.grd_PrdClassDisc.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.grd_PrdClassDisc.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.grd_PrdClassDisc.RowTemplate.DividerHeight = 2
        Me.grd_PrdClassDisc.RowTemplate.Height = 40
        Me.grd_PrdClassDisc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grd_PrdClassDisc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_PrdClassDisc.Size = New System.Drawing.Size(541, 582)
        Me.grd_PrdClassDisc.TabIndex = 6
        '
        'PRD_CLASS
        '
        Me.PRD_CLASS.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRD_CLASS.DataPropertyName = "PRD_CLASS"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRD_CLASS.DefaultCellStyle = DataGridViewCellStyle9
        Me.PRD_CLASS.FillWeight = 70.0!
        Me.PRD_CLASS.Frozen = True
        Me.PRD_CLASS.HeaderText = "餐別編號"
        Me.PRD_CLASS.Name = "PRD_CLASS"
        Me.PRD_CLASS.ReadOnly = True
        Me.PRD_CLASS.Width = 70
        '
        'CLASS_DESC
        '
        Me.CLASS_DESC.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CLASS_DESC.DataPropertyName = "CLASS_DESC"
        Me.CLASS_DESC.FillWeight = 205.0!
        Me.CLASS_DESC.Frozen = True
        Me.CLASS_DESC.HeaderText = "餐別名稱"
        Me.CLASS_DESC.Name = "CLASS_DESC"
        Me.CLASS_DESC.ReadOnly = True
        Me.CLASS_DESC.Width = 205
        '
        'DISC_MON1
        '
        Me.DISC_MON1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DISC_MON1.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DISC_MON1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DISC_MON1.FillWeight = 90.0!
        Me.DISC_MON1.Frozen = True
        Me.DISC_MON1.HeaderText = "VIP折扣金額"
        Me.DISC_MON1.Name = "DISC_MON1"
        Me.DISC_MON1.ReadOnly = True
        Me.DISC_MON1.Width = 90
        '
        'DISC_PRECENT1
        '
        Me.DISC_PRECENT1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DISC_PRECENT1.DataPropertyName = "DISC_PRECENT"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DISC_PRECENT1.DefaultCellStyle = DataGridViewCellStyle7
        Me.DISC_PRECENT1.FillWeight = 90.0!
        Me.DISC_PRECENT1.Frozen = True
        Me.DISC_PRECENT1.HeaderText = "VIP折扣率"
        Me.DISC_PRECENT1.Name = "DISC_PRECENT1"
        Me.DISC_PRECENT1.ReadOnly = True
        Me.DISC_PRECENT1.Width = 90
        '
        'START_TIME1
        '
        Me.START_TIME1.DataPropertyName = "START_TIME"
        Me.START_TIME1.Frozen = True
        Me.START_TIME1.HeaderText = "開始日期"
        Me.START_TIME1.Name = "START_TIME1"
        Me.START_TIME1.ReadOnly = True
        Me.START_TIME1.Width = 92
        '
        'END_TIME1
        '
        Me.END_TIME1.DataPropertyName = "END_TIME"
        Me.END_TIME1.HeaderText = "結束日期"
        Me.END_TIME1.Name = "END_TIME1"
        Me.END_TIME1.ReadOnly = True
        Me.END_TIME1.Width = 92
        '
        'pnl_TrkMasControl2
        '
        Me.pnl_TrkMasControl2.Controls.Add(Me.btn_Down2)
        Me.pnl_TrkMasControl2.Controls.Add(Me.btn_Up2)
        Me.pnl_TrkMasControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_TrkMasControl2.Location = New System.Drawing.Point(544, 4)
        Me.pnl_TrkMasControl2.Name = "pnl_TrkMasControl2"
        Me.pnl_TrkMasControl2.Size = New System.Drawing.Size(60, 582)
        Me.pnl_TrkMasControl2.TabIndex = 5
        '
        'btn_Down2
        '
        Me.btn_Down2.BackgroundImage = CType(resources.GetObject("btn_Down2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Down2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Down2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Down2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Down2.Location = New System.Drawing.Point(0, 512)
        Me.btn_Down2.Name = "btn_Down2"
        Me.btn_Down2.Size = New System.Drawing.Size(60, 70)
        Me.btn_Down2.TabIndex = 16
        Me.btn_Down2.UseVisualStyleBackColor = True
        '
        'btn_Up2
        '
        Me.btn_Up2.BackgroundImage = CType(resources.GetObject("btn_Up2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Up2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Up2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Up2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Up2.Location = New System.Drawing.Point(0, 0)
        Me.btn_Up2.Margin = New System.Windows.Forms.Padding(2)
        Me.btn_Up2.Name = "btn_Up2"
        Me.btn_Up2.Size = New System.Drawing.Size(60, 70)
        Me.btn_Up2.TabIndex = 9
        Me.btn_Up2.UseVisualStyleBackColor = True
        '
        'tabpg_List1
        '
        Me.tabpg_List1.BackgroundImage = CType(resources.GetObject("tabpg_List1.BackgroundImage"), System.Drawing.Image)
        Me.tabpg_List1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tabpg_List1.Controls.Add(Me.pnl_TrkMasControl)
        Me.tabpg_List1.Controls.Add(Me.grd_PrdIdDisc)
        Me.tabpg_List1.Location = New System.Drawing.Point(4, 35)
        Me.tabpg_List1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabpg_List1.Name = "tabpg_List1"
        Me.tabpg_List1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabpg_List1.Size = New System.Drawing.Size(607, 590)
        Me.tabpg_List1.TabIndex = 3
        Me.tabpg_List1.Text = "餐點折扣設定"
        Me.tabpg_List1.UseVisualStyleBackColor = True
        '
        'pnl_TrkMasControl
        '
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Down)
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Up)
        Me.pnl_TrkMasControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_TrkMasControl.Location = New System.Drawing.Point(544, 4)
        Me.pnl_TrkMasControl.Margin = New System.Windows.Forms.Padding(2)
        Me.pnl_TrkMasControl.Name = "pnl_TrkMasControl"
        Me.pnl_TrkMasControl.Size = New System.Drawing.Size(60, 582)
        Me.pnl_TrkMasControl.TabIndex = 4
        '
        'btn_Down
        '
        Me.btn_Down.BackgroundImage = CType(resources.GetObject("btn_Down.BackgroundImage"), System.Drawing.Image)
        Me.btn_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Down.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Down.Location = New System.Drawing.Point(0, 512)
        Me.btn_Down.Name = "btn_Down"
        Me.btn_Down.Size = New System.Drawing.Size(60, 70)
        Me.btn_Down.TabIndex = 16
        Me.btn_Down.UseVisualStyleBackColor = True
        '
        'btn_Up
        '
        Me.btn_Up.BackgroundImage = CType(resources.GetObject("btn_Up.BackgroundImage"), System.Drawing.Image)
        Me.btn_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Up.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Up.Location = New System.Drawing.Point(0, 0)
        Me.btn_Up.Name = "btn_Up"
        Me.btn_Up.Size = New System.Drawing.Size(60, 70)
        Me.btn_Up.TabIndex = 9
        Me.btn_Up.UseVisualStyleBackColor = True
        '
        'tabpg_List4
        '
        Me.tabpg_List4.BackgroundImage = CType(resources.GetObject("tabpg_List4.BackgroundImage"), System.Drawing.Image)
        Me.tabpg_List4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tabpg_List4.Controls.Add(Me.btn_Insert2)
        Me.tabpg_List4.Controls.Add(Me.btn_OK3)
        Me.tabpg_List4.Controls.Add(Me.Label8)
        Me.tabpg_List4.Controls.Add(Me.txt_MonRadix)
        Me.tabpg_List4.Controls.Add(Me.Label7)
        Me.tabpg_List4.Location = New System.Drawing.Point(4, 35)
        Me.tabpg_List4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabpg_List4.Name = "tabpg_List4"
        Me.tabpg_List4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabpg_List4.Size = New System.Drawing.Size(607, 590)
        Me.tabpg_List4.TabIndex = 6
        Me.tabpg_List4.Text = "VIP點數換算定義"
        Me.tabpg_List4.UseVisualStyleBackColor = True
        '
        'btn_Insert2
        '
        Me.btn_Insert2.AutoSize = True
        Me.btn_Insert2.BackColor = System.Drawing.Color.White
        Me.btn_Insert2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Insert2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Insert2.Image = CType(resources.GetObject("btn_Insert2.Image"), System.Drawing.Image)
        Me.btn_Insert2.Location = New System.Drawing.Point(296, 237)
        Me.btn_Insert2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Insert2.Name = "btn_Insert2"
        Me.btn_Insert2.Size = New System.Drawing.Size(122, 43)
        Me.btn_Insert2.TabIndex = 173
        Me.btn_Insert2.UseVisualStyleBackColor = False
        Me.btn_Insert2.Visible = False
        '
        'btn_OK3
        '
        Me.btn_OK3.BackColor = System.Drawing.Color.Transparent
        Me.btn_OK3.Image = CType(resources.GetObject("btn_OK3.Image"), System.Drawing.Image)
        Me.btn_OK3.Location = New System.Drawing.Point(155, 237)
        Me.btn_OK3.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_OK3.Name = "btn_OK3"
        Me.btn_OK3.Size = New System.Drawing.Size(122, 43)
        Me.btn_OK3.TabIndex = 172
        Me.btn_OK3.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(155, 161)
        Me.Label8.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 26)
        Me.Label8.TabIndex = 149
        Me.Label8.Text = "每"
        '
        'txt_MonRadix
        '
        Me.txt_MonRadix.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_MonRadix.Location = New System.Drawing.Point(191, 157)
        Me.txt_MonRadix.Margin = New System.Windows.Forms.Padding(5)
        Me.txt_MonRadix.MaxLength = 8
        Me.txt_MonRadix.Name = "txt_MonRadix"
        Me.txt_MonRadix.Size = New System.Drawing.Size(110, 35)
        Me.txt_MonRadix.TabIndex = 148
        Me.txt_MonRadix.Text = "0"
        Me.txt_MonRadix.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(304, 161)
        Me.Label7.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(117, 26)
        Me.Label7.TabIndex = 147
        Me.Label7.Text = "元換算一點"
        '
        'pnl_Right
        '
        Me.pnl_Right.Controls.Add(Me.gpb_3)
        Me.pnl_Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Right.Location = New System.Drawing.Point(615, 0)
        Me.pnl_Right.Name = "pnl_Right"
        Me.pnl_Right.Size = New System.Drawing.Size(318, 629)
        Me.pnl_Right.TabIndex = 146
        '
        'gpb_3
        '
        Me.gpb_3.Controls.Add(Me.btn_DateE)
        Me.gpb_3.Controls.Add(Me.btn_DateS)
        Me.gpb_3.Controls.Add(Me.lbl_DateE)
        Me.gpb_3.Controls.Add(Me.lbl_DateS)
        Me.gpb_3.Controls.Add(Me.lbl_DateEnd)
        Me.gpb_3.Controls.Add(Me.lbl_DateSart)
        Me.gpb_3.Controls.Add(Me.Label1)
        Me.gpb_3.Controls.Add(Me.txt_DiscPrecent)
        Me.gpb_3.Controls.Add(Me.lbl_DiscPrecent)
        Me.gpb_3.Controls.Add(Me.txt_DiscMon)
        Me.gpb_3.Controls.Add(Me.lbl_DiscMon)
        Me.gpb_3.Controls.Add(Me.txt_Price)
        Me.gpb_3.Controls.Add(Me.lbl_Price)
        Me.gpb_3.Controls.Add(Me.txt_PrdName)
        Me.gpb_3.Controls.Add(Me.lbl_PrdName)
        Me.gpb_3.Controls.Add(Me.txt_Prd_ID)
        Me.gpb_3.Controls.Add(Me.lbl_Prd_ID)
        Me.gpb_3.Controls.Add(Me.btn_OK)
        Me.gpb_3.Controls.Add(Me.btn_Cancel)
        Me.gpb_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.gpb_3.Location = New System.Drawing.Point(0, 0)
        Me.gpb_3.Margin = New System.Windows.Forms.Padding(6)
        Me.gpb_3.Name = "gpb_3"
        Me.gpb_3.Padding = New System.Windows.Forms.Padding(6)
        Me.gpb_3.Size = New System.Drawing.Size(318, 629)
        Me.gpb_3.TabIndex = 142
        Me.gpb_3.TabStop = False
        Me.gpb_3.Text = "修改"
        Me.gpb_3.Visible = False
        '
        'btn_DateE
        '
        Me.btn_DateE.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_DateE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_DateE.Image = CType(resources.GetObject("btn_DateE.Image"), System.Drawing.Image)
        Me.btn_DateE.Location = New System.Drawing.Point(156, 376)
        Me.btn_DateE.Name = "btn_DateE"
        Me.btn_DateE.Size = New System.Drawing.Size(103, 39)
        Me.btn_DateE.TabIndex = 170
        Me.btn_DateE.UseVisualStyleBackColor = False
        '
        'btn_DateS
        '
        Me.btn_DateS.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn_DateS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_DateS.FlatAppearance.BorderSize = 0
        Me.btn_DateS.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_DateS.Image = CType(resources.GetObject("btn_DateS.Image"), System.Drawing.Image)
        Me.btn_DateS.Location = New System.Drawing.Point(156, 297)
        Me.btn_DateS.Name = "btn_DateS"
        Me.btn_DateS.Size = New System.Drawing.Size(103, 39)
        Me.btn_DateS.TabIndex = 169
        Me.btn_DateS.UseVisualStyleBackColor = False
        '
        'lbl_DateE
        '
        Me.lbl_DateE.AutoSize = True
        Me.lbl_DateE.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DateE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DateE.Location = New System.Drawing.Point(151, 348)
        Me.lbl_DateE.Name = "lbl_DateE"
        Me.lbl_DateE.Size = New System.Drawing.Size(54, 26)
        Me.lbl_DateE.TabIndex = 168
        Me.lbl_DateE.Text = "日期"
        '
        'lbl_DateS
        '
        Me.lbl_DateS.AutoSize = True
        Me.lbl_DateS.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DateS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DateS.Location = New System.Drawing.Point(151, 268)
        Me.lbl_DateS.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.lbl_DateS.Name = "lbl_DateS"
        Me.lbl_DateS.Size = New System.Drawing.Size(54, 26)
        Me.lbl_DateS.TabIndex = 167
        Me.lbl_DateS.Text = "日期"
        '
        'lbl_DateEnd
        '
        Me.lbl_DateEnd.AutoSize = True
        Me.lbl_DateEnd.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DateEnd.Location = New System.Drawing.Point(20, 347)
        Me.lbl_DateEnd.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DateEnd.Name = "lbl_DateEnd"
        Me.lbl_DateEnd.Size = New System.Drawing.Size(129, 26)
        Me.lbl_DateEnd.TabIndex = 166
        Me.lbl_DateEnd.Text = "VIP折扣率："
        '
        'lbl_DateSart
        '
        Me.lbl_DateSart.AutoSize = True
        Me.lbl_DateSart.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DateSart.Location = New System.Drawing.Point(1, 268)
        Me.lbl_DateSart.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DateSart.Name = "lbl_DateSart"
        Me.lbl_DateSart.Size = New System.Drawing.Size(150, 26)
        Me.lbl_DateSart.TabIndex = 165
        Me.lbl_DateSart.Text = "VIP折扣金額："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(225, 224)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 26)
        Me.Label1.TabIndex = 164
        Me.Label1.Text = "%"
        '
        'txt_DiscPrecent
        '
        Me.txt_DiscPrecent.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_DiscPrecent.Location = New System.Drawing.Point(154, 220)
        Me.txt_DiscPrecent.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_DiscPrecent.MaxLength = 30
        Me.txt_DiscPrecent.Name = "txt_DiscPrecent"
        Me.txt_DiscPrecent.Size = New System.Drawing.Size(67, 35)
        Me.txt_DiscPrecent.TabIndex = 163
        Me.txt_DiscPrecent.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DiscPrecent
        '
        Me.lbl_DiscPrecent.AutoSize = True
        Me.lbl_DiscPrecent.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DiscPrecent.Location = New System.Drawing.Point(22, 224)
        Me.lbl_DiscPrecent.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DiscPrecent.Name = "lbl_DiscPrecent"
        Me.lbl_DiscPrecent.Size = New System.Drawing.Size(129, 26)
        Me.lbl_DiscPrecent.TabIndex = 162
        Me.lbl_DiscPrecent.Text = "VIP折扣率："
        '
        'txt_DiscMon
        '
        Me.txt_DiscMon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_DiscMon.Location = New System.Drawing.Point(154, 173)
        Me.txt_DiscMon.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_DiscMon.MaxLength = 30
        Me.txt_DiscMon.Name = "txt_DiscMon"
        Me.txt_DiscMon.Size = New System.Drawing.Size(160, 35)
        Me.txt_DiscMon.TabIndex = 157
        Me.txt_DiscMon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_DiscMon
        '
        Me.lbl_DiscMon.AutoSize = True
        Me.lbl_DiscMon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_DiscMon.Location = New System.Drawing.Point(1, 177)
        Me.lbl_DiscMon.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_DiscMon.Name = "lbl_DiscMon"
        Me.lbl_DiscMon.Size = New System.Drawing.Size(150, 26)
        Me.lbl_DiscMon.TabIndex = 151
        Me.lbl_DiscMon.Text = "VIP折扣金額："
        '
        'txt_Price
        '
        Me.txt_Price.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Price.Location = New System.Drawing.Point(154, 126)
        Me.txt_Price.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Price.MaxLength = 10
        Me.txt_Price.Name = "txt_Price"
        Me.txt_Price.Size = New System.Drawing.Size(160, 35)
        Me.txt_Price.TabIndex = 150
        '
        'lbl_Price
        '
        Me.lbl_Price.AutoSize = True
        Me.lbl_Price.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Price.Location = New System.Drawing.Point(76, 130)
        Me.lbl_Price.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Price.Name = "lbl_Price"
        Me.lbl_Price.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Price.TabIndex = 149
        Me.lbl_Price.Text = "單價："
        '
        'txt_PrdName
        '
        Me.txt_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_PrdName.Location = New System.Drawing.Point(154, 79)
        Me.txt_PrdName.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_PrdName.MaxLength = 60
        Me.txt_PrdName.Name = "txt_PrdName"
        Me.txt_PrdName.Size = New System.Drawing.Size(160, 35)
        Me.txt_PrdName.TabIndex = 146
        '
        'lbl_PrdName
        '
        Me.lbl_PrdName.AutoSize = True
        Me.lbl_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_PrdName.Location = New System.Drawing.Point(34, 83)
        Me.lbl_PrdName.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_PrdName.Name = "lbl_PrdName"
        Me.lbl_PrdName.Size = New System.Drawing.Size(117, 26)
        Me.lbl_PrdName.TabIndex = 145
        Me.lbl_PrdName.Text = "餐點名稱："
        '
        'txt_Prd_ID
        '
        Me.txt_Prd_ID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Prd_ID.Location = New System.Drawing.Point(154, 32)
        Me.txt_Prd_ID.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Prd_ID.MaxLength = 30
        Me.txt_Prd_ID.Name = "txt_Prd_ID"
        Me.txt_Prd_ID.Size = New System.Drawing.Size(160, 35)
        Me.txt_Prd_ID.TabIndex = 144
        '
        'lbl_Prd_ID
        '
        Me.lbl_Prd_ID.AutoSize = True
        Me.lbl_Prd_ID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Prd_ID.Location = New System.Drawing.Point(34, 36)
        Me.lbl_Prd_ID.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Prd_ID.Name = "lbl_Prd_ID"
        Me.lbl_Prd_ID.Size = New System.Drawing.Size(117, 26)
        Me.lbl_Prd_ID.TabIndex = 143
        Me.lbl_Prd_ID.Text = "餐點編號："
        '
        'btn_OK
        '
        Me.btn_OK.BackColor = System.Drawing.Color.Transparent
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(27, 443)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_OK.TabIndex = 139
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.btn_Cancel.Image = CType(resources.GetObject("btn_Cancel.Image"), System.Drawing.Image)
        Me.btn_Cancel.Location = New System.Drawing.Point(190, 443)
        Me.btn_Cancel.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(122, 43)
        Me.btn_Cancel.TabIndex = 138
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'pel_Control1
        '
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control1.Controls.Add(Me.btn_Edit)
        Me.pel_Control1.Controls.Add(Me.pbx_Keyboard)
        Me.pel_Control1.Controls.Add(Me.btn_End)
        Me.pel_Control1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control1.Location = New System.Drawing.Point(0, 629)
        Me.pel_Control1.Name = "pel_Control1"
        Me.pel_Control1.Size = New System.Drawing.Size(933, 47)
        Me.pel_Control1.TabIndex = 143
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(751, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 43)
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
        Me.btn_End.Location = New System.Drawing.Point(807, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'moc_DateE
        '
        Me.moc_DateE.Font = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.moc_DateE.Location = New System.Drawing.Point(197, 207)
        Me.moc_DateE.Margin = New System.Windows.Forms.Padding(7)
        Me.moc_DateE.Name = "moc_DateE"
        Me.moc_DateE.TabIndex = 228
        Me.moc_DateE.Visible = False
        '
        'moc_DateS
        '
        Me.moc_DateS.Font = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.moc_DateS.Location = New System.Drawing.Point(197, 207)
        Me.moc_DateS.Margin = New System.Windows.Forms.Padding(7)
        Me.moc_DateS.Name = "moc_DateS"
        Me.moc_DateS.TabIndex = 229
        Me.moc_DateS.Visible = False
        '
        'fm_16_001_VIPDiscSet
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
        Me.Controls.Add(Me.moc_DateS)
        Me.Controls.Add(Me.moc_DateE)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "fm_16_001_VIPDiscSet"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grd_PrdIdDisc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_Left.ResumeLayout(False)
        Me.TabControl.ResumeLayout(False)
        Me.tabpg_List3.ResumeLayout(False)
        Me.tabpg_List3.PerformLayout()
        Me.tabpg_List2.ResumeLayout(False)
        CType(Me.grd_PrdClassDisc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_TrkMasControl2.ResumeLayout(False)
        Me.tabpg_List1.ResumeLayout(False)
        Me.pnl_TrkMasControl.ResumeLayout(False)
        Me.tabpg_List4.ResumeLayout(False)
        Me.tabpg_List4.PerformLayout()
        Me.pnl_Right.ResumeLayout(False)
        Me.gpb_3.ResumeLayout(False)
        Me.gpb_3.PerformLayout()
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
