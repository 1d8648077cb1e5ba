Partial Class fm_30_001_Prd_DISC
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_30_001_Prd_DISC))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pel_Title = New System.Windows.Forms.Panel()
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.pnl_DiscClass = New System.Windows.Forms.Panel()
        Me.btn_Select = New System.Windows.Forms.Button()
        Me.btn_Day = New System.Windows.Forms.Button()
        Me.btn_Week = New System.Windows.Forms.Button()
        Me.btn_Date = New System.Windows.Forms.Button()
        Me.btn_Month = New System.Windows.Forms.Button()
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.pnl_Month = New System.Windows.Forms.Panel()
        Me.lbl_MonthE = New System.Windows.Forms.Label()
        Me.lbl_MonthS = New System.Windows.Forms.Label()
        Me.pnl_MonthE = New System.Windows.Forms.Panel()
        Me.rob_MonthE12 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE11 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE10 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE9 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE8 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE7 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE6 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE5 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE4 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE3 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE2 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthE1 = New System.Windows.Forms.RadioButton()
        Me.pnl_MonthS = New System.Windows.Forms.Panel()
        Me.rob_MonthS12 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS11 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS10 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS9 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS8 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS7 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS6 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS5 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS4 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS3 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS2 = New System.Windows.Forms.RadioButton()
        Me.rob_MonthS1 = New System.Windows.Forms.RadioButton()
        Me.lbl_Month2 = New System.Windows.Forms.Label()
        Me.lbl_Month1 = New System.Windows.Forms.Label()
        Me.lbl_TitleMonthE = New System.Windows.Forms.Label()
        Me.lbl_TitleMonthS = New System.Windows.Forms.Label()
        Me.pnl_Day = New System.Windows.Forms.Panel()
        Me.btn_MinuteED = New System.Windows.Forms.Button()
        Me.btn_MinuteSD = New System.Windows.Forms.Button()
        Me.btn_MinuteEA = New System.Windows.Forms.Button()
        Me.btn_MinuteSA = New System.Windows.Forms.Button()
        Me.btn_HourED = New System.Windows.Forms.Button()
        Me.btn_HourEA = New System.Windows.Forms.Button()
        Me.btn_HourSD = New System.Windows.Forms.Button()
        Me.btn_HourSA = New System.Windows.Forms.Button()
        Me.lbl_DayE = New System.Windows.Forms.Label()
        Me.lbl_TitleTimeE = New System.Windows.Forms.Label()
        Me.lbl_DayS = New System.Windows.Forms.Label()
        Me.lbl_TitleTimeS = New System.Windows.Forms.Label()
        Me.pnl_Week = New System.Windows.Forms.Panel()
        Me.pnl_WeekS = New System.Windows.Forms.Panel()
        Me.chb_Week7 = New System.Windows.Forms.CheckBox()
        Me.chb_Week6 = New System.Windows.Forms.CheckBox()
        Me.chb_Week5 = New System.Windows.Forms.CheckBox()
        Me.chb_Week4 = New System.Windows.Forms.CheckBox()
        Me.chb_Week3 = New System.Windows.Forms.CheckBox()
        Me.chb_Week2 = New System.Windows.Forms.CheckBox()
        Me.chb_Week1 = New System.Windows.Forms.CheckBox()
        Me.moc_DateS = New System.Windows.Forms.MonthCalendar()
        Me.moc_DateE = New System.Windows.Forms.MonthCalendar()
        Me.lbl_DateS = New System.Windows.Forms.Label()
        Me.lbl_TitleDateE = New System.Windows.Forms.Label()
        Me.lbl_DateE = New System.Windows.Forms.Label()
        Me.lbl_TitleDateS = New System.Windows.Forms.Label()
        Me.btn_DateS = New System.Windows.Forms.Button()
        Me.btn_DateE = New System.Windows.Forms.Button()
        Me.pnl_Date = New System.Windows.Forms.Panel()
        Me.gpb_Meat = New System.Windows.Forms.GroupBox()
        Me.pnl_Meat = New System.Windows.Forms.Panel()
        Me.gpb_PrdName = New System.Windows.Forms.GroupBox()
        Me.dgv_PrdName = New System.Windows.Forms.DataGridView()
        Me.pnl_MeatPage = New System.Windows.Forms.Panel()
        Me.btn_Change = New System.Windows.Forms.Button()
        Me.btn_PrdName_Next = New System.Windows.Forms.Button()
        Me.btn_PrdName_Prev = New System.Windows.Forms.Button()
        Me.dgv_ComboData = New System.Windows.Forms.DataGridView()
        Me.gpb_PrdClass = New System.Windows.Forms.GroupBox()
        Me.dgv_PrdClass = New System.Windows.Forms.DataGridView()
        Me.pnl_ClassPage = New System.Windows.Forms.Panel()
        Me.btn_PrdClass_Next = New System.Windows.Forms.Button()
        Me.btn_PrdClass_Prev = New System.Windows.Forms.Button()
        Me.pnl_MeatList = New System.Windows.Forms.Panel()
        Me.dgv_MealList = New System.Windows.Forms.DataGridView()
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnl_MeatControl = New System.Windows.Forms.Panel()
        Me.btn_AllDel = New System.Windows.Forms.Button()
        Me.btn_Down = New System.Windows.Forms.Button()
        Me.btn_AllAdd = New System.Windows.Forms.Button()
        Me.btn_Up = New System.Windows.Forms.Button()
        Me.gpb_DiscPrd = New System.Windows.Forms.GroupBox()
        Me.dgv_Disc = New System.Windows.Forms.DataGridView()
        Me.TIME_UNIT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DISC_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DISC_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Disc_PrdID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Disc_TimeUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Disc_StartTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Disc_EndTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnl_DsicControl = New System.Windows.Forms.Panel()
        Me.btn_DiscDiff = New System.Windows.Forms.Button()
        Me.btn_DiscNext = New System.Windows.Forms.Button()
        Me.btn_Disc_Prev = New System.Windows.Forms.Button()
        Me.rob_DiffMon = New System.Windows.Forms.RadioButton()
        Me.rob_DiffPercent = New System.Windows.Forms.RadioButton()
        Me.txt_DiscPrice = New System.Windows.Forms.TextBox()
        Me.lbl_DiscPrice = New System.Windows.Forms.Label()
        Me.lbl_DiscDesc = New System.Windows.Forms.Label()
        Me.pnl_DiscPrice = New System.Windows.Forms.Panel()
        Me.img_Week = New System.Windows.Forms.ImageList(Me.components)
        Me.img_Month = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pel_Title.SuspendLayout()
        Me.pnl_DiscClass.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Month.SuspendLayout()
        Me.pnl_MonthE.SuspendLayout()
        Me.pnl_MonthS.SuspendLayout()
        Me.pnl_Day.SuspendLayout()
        Me.pnl_Week.SuspendLayout()
        Me.pnl_WeekS.SuspendLayout()
        Me.pnl_Date.SuspendLayout()
        Me.gpb_Meat.SuspendLayout()
        Me.pnl_Meat.SuspendLayout()
        Me.gpb_PrdName.SuspendLayout()
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_MeatPage.SuspendLayout()
        CType(Me.dgv_ComboData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpb_PrdClass.SuspendLayout()
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_ClassPage.SuspendLayout()
        Me.pnl_MeatList.SuspendLayout()
        CType(Me.dgv_MealList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_MeatControl.SuspendLayout()
        Me.gpb_DiscPrd.SuspendLayout()
        CType(Me.dgv_Disc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_DsicControl.SuspendLayout()
        Me.pnl_DiscPrice.SuspendLayout()
        Me.SuspendLayout()
        '
        'pel_Title
        '
        Me.pel_Title.BackColor = System.Drawing.Color.Transparent
        Me.pel_Title.Controls.Add(Me.lbl_Title)
        Me.pel_Title.Controls.Add(Me.btn_End)
        Me.pel_Title.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Title.Location = New System.Drawing.Point(40, 668)
        Me.pel_Title.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pel_Title.Name = "pel_Title"
        Me.pel_Title.Size = New System.Drawing.Size(936, 45)
        Me.pel_Title.TabIndex = 88
        '
        'lbl_Title
        '
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(667, 45)
        Me.lbl_Title.TabIndex = 2
        Me.lbl_Title.Text = "優惠查詢"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(814, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 45)
        Me.btn_End.TabIndex = 67
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'pnl_DiscClass
        '
        Me.pnl_DiscClass.BackColor = System.Drawing.Color.Transparent
        Me.pnl_DiscClass.Controls.Add(Me.btn_Select)
        Me.pnl_DiscClass.Controls.Add(Me.btn_Day)
        Me.pnl_DiscClass.Controls.Add(Me.btn_Week)
        Me.pnl_DiscClass.Controls.Add(Me.btn_Date)
        Me.pnl_DiscClass.Controls.Add(Me.btn_Month)
        Me.pnl_DiscClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_DiscClass.Location = New System.Drawing.Point(40, 30)
        Me.pnl_DiscClass.Name = "pnl_DiscClass"
        Me.pnl_DiscClass.Size = New System.Drawing.Size(936, 48)
        Me.pnl_DiscClass.TabIndex = 89
        '
        'btn_Select
        '
        Me.btn_Select.BackgroundImage = CType(resources.GetObject("btn_Select.BackgroundImage"), System.Drawing.Image)
        Me.btn_Select.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Select.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Select.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Select.Location = New System.Drawing.Point(580, 0)
        Me.btn_Select.Name = "btn_Select"
        Me.btn_Select.Size = New System.Drawing.Size(145, 48)
        Me.btn_Select.TabIndex = 29
        Me.btn_Select.Text = "優惠查詢"
        Me.btn_Select.UseVisualStyleBackColor = True
        '
        'btn_Day
        '
        Me.btn_Day.BackgroundImage = CType(resources.GetObject("btn_Day.BackgroundImage"), System.Drawing.Image)
        Me.btn_Day.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Day.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Day.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Day.Location = New System.Drawing.Point(435, 0)
        Me.btn_Day.Name = "btn_Day"
        Me.btn_Day.Size = New System.Drawing.Size(145, 48)
        Me.btn_Day.TabIndex = 3
        Me.btn_Day.Text = "每日時段"
        Me.btn_Day.UseVisualStyleBackColor = True
        '
        'btn_Week
        '
        Me.btn_Week.BackgroundImage = CType(resources.GetObject("btn_Week.BackgroundImage"), System.Drawing.Image)
        Me.btn_Week.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Week.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Week.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Week.Location = New System.Drawing.Point(290, 0)
        Me.btn_Week.Name = "btn_Week"
        Me.btn_Week.Size = New System.Drawing.Size(145, 48)
        Me.btn_Week.TabIndex = 2
        Me.btn_Week.Text = "星期設定"
        Me.btn_Week.UseVisualStyleBackColor = True
        '
        'btn_Date
        '
        Me.btn_Date.BackgroundImage = CType(resources.GetObject("btn_Date.BackgroundImage"), System.Drawing.Image)
        Me.btn_Date.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Date.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Date.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Date.Location = New System.Drawing.Point(145, 0)
        Me.btn_Date.Name = "btn_Date"
        Me.btn_Date.Size = New System.Drawing.Size(145, 48)
        Me.btn_Date.TabIndex = 1
        Me.btn_Date.Text = "日期區間"
        Me.btn_Date.UseVisualStyleBackColor = True
        '
        'btn_Month
        '
        Me.btn_Month.BackColor = System.Drawing.Color.Transparent
        Me.btn_Month.BackgroundImage = CType(resources.GetObject("btn_Month.BackgroundImage"), System.Drawing.Image)
        Me.btn_Month.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Month.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Month.Font = New System.Drawing.Font("微軟正黑體", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Month.Location = New System.Drawing.Point(0, 0)
        Me.btn_Month.Name = "btn_Month"
        Me.btn_Month.Size = New System.Drawing.Size(145, 48)
        Me.btn_Month.TabIndex = 0
        Me.btn_Month.Text = "月份區間"
        Me.btn_Month.UseVisualStyleBackColor = False
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(754, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 40)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 28
        Me.pbx_Keyboard.TabStop = False
        '
        'btn_OK
        '
        Me.btn_OK.AutoSize = True
        Me.btn_OK.BackColor = System.Drawing.Color.White
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_OK.Enabled = False
        Me.btn_OK.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(810, 0)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(122, 40)
        Me.btn_OK.TabIndex = 27
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'pnl_Month
        '
        Me.pnl_Month.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Month.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Month.Controls.Add(Me.lbl_MonthE)
        Me.pnl_Month.Controls.Add(Me.lbl_MonthS)
        Me.pnl_Month.Controls.Add(Me.pnl_MonthE)
        Me.pnl_Month.Controls.Add(Me.pnl_MonthS)
        Me.pnl_Month.Controls.Add(Me.lbl_Month2)
        Me.pnl_Month.Controls.Add(Me.lbl_Month1)
        Me.pnl_Month.Controls.Add(Me.lbl_TitleMonthE)
        Me.pnl_Month.Controls.Add(Me.lbl_TitleMonthS)
        Me.pnl_Month.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Month.Location = New System.Drawing.Point(40, 78)
        Me.pnl_Month.Name = "pnl_Month"
        Me.pnl_Month.Size = New System.Drawing.Size(936, 104)
        Me.pnl_Month.TabIndex = 95
        Me.pnl_Month.Visible = False
        '
        'lbl_MonthE
        '
        Me.lbl_MonthE.AutoSize = True
        Me.lbl_MonthE.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_MonthE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_MonthE.Location = New System.Drawing.Point(121, 64)
        Me.lbl_MonthE.Name = "lbl_MonthE"
        Me.lbl_MonthE.Size = New System.Drawing.Size(26, 21)
        Me.lbl_MonthE.TabIndex = 31
        Me.lbl_MonthE.Text = "月"
        '
        'lbl_MonthS
        '
        Me.lbl_MonthS.AutoSize = True
        Me.lbl_MonthS.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_MonthS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_MonthS.Location = New System.Drawing.Point(121, 17)
        Me.lbl_MonthS.Name = "lbl_MonthS"
        Me.lbl_MonthS.Size = New System.Drawing.Size(26, 21)
        Me.lbl_MonthS.TabIndex = 30
        Me.lbl_MonthS.Text = "月"
        '
        'pnl_MonthE
        '
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE12)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE11)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE10)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE9)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE8)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE7)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE6)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE5)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE4)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE3)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE2)
        Me.pnl_MonthE.Controls.Add(Me.rob_MonthE1)
        Me.pnl_MonthE.Location = New System.Drawing.Point(211, 51)
        Me.pnl_MonthE.Name = "pnl_MonthE"
        Me.pnl_MonthE.Size = New System.Drawing.Size(563, 41)
        Me.pnl_MonthE.TabIndex = 29
        '
        'rob_MonthE12
        '
        Me.rob_MonthE12.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE12.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE12.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE12.Location = New System.Drawing.Point(451, 0)
        Me.rob_MonthE12.Name = "rob_MonthE12"
        Me.rob_MonthE12.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE12.TabIndex = 38
        Me.rob_MonthE12.TabStop = True
        Me.rob_MonthE12.Text = "12"
        Me.rob_MonthE12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE12.UseVisualStyleBackColor = True
        '
        'rob_MonthE11
        '
        Me.rob_MonthE11.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE11.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE11.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE11.Location = New System.Drawing.Point(410, 0)
        Me.rob_MonthE11.Name = "rob_MonthE11"
        Me.rob_MonthE11.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE11.TabIndex = 37
        Me.rob_MonthE11.TabStop = True
        Me.rob_MonthE11.Text = "11"
        Me.rob_MonthE11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE11.UseVisualStyleBackColor = True
        '
        'rob_MonthE10
        '
        Me.rob_MonthE10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE10.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE10.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE10.Location = New System.Drawing.Point(369, 0)
        Me.rob_MonthE10.Name = "rob_MonthE10"
        Me.rob_MonthE10.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE10.TabIndex = 36
        Me.rob_MonthE10.TabStop = True
        Me.rob_MonthE10.Text = "10"
        Me.rob_MonthE10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE10.UseVisualStyleBackColor = True
        '
        'rob_MonthE9
        '
        Me.rob_MonthE9.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE9.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE9.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE9.Location = New System.Drawing.Point(328, 0)
        Me.rob_MonthE9.Name = "rob_MonthE9"
        Me.rob_MonthE9.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE9.TabIndex = 35
        Me.rob_MonthE9.TabStop = True
        Me.rob_MonthE9.Text = "9"
        Me.rob_MonthE9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE9.UseVisualStyleBackColor = True
        '
        'rob_MonthE8
        '
        Me.rob_MonthE8.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE8.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE8.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE8.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE8.Location = New System.Drawing.Point(287, 0)
        Me.rob_MonthE8.Name = "rob_MonthE8"
        Me.rob_MonthE8.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE8.TabIndex = 34
        Me.rob_MonthE8.TabStop = True
        Me.rob_MonthE8.Text = "8"
        Me.rob_MonthE8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE8.UseVisualStyleBackColor = True
        '
        'rob_MonthE7
        '
        Me.rob_MonthE7.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE7.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE7.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE7.Location = New System.Drawing.Point(246, 0)
        Me.rob_MonthE7.Name = "rob_MonthE7"
        Me.rob_MonthE7.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE7.TabIndex = 33
        Me.rob_MonthE7.TabStop = True
        Me.rob_MonthE7.Text = "7"
        Me.rob_MonthE7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE7.UseVisualStyleBackColor = True
        '
        'rob_MonthE6
        '
        Me.rob_MonthE6.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE6.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE6.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE6.Location = New System.Drawing.Point(205, 0)
        Me.rob_MonthE6.Name = "rob_MonthE6"
        Me.rob_MonthE6.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE6.TabIndex = 32
        Me.rob_MonthE6.TabStop = True
        Me.rob_MonthE6.Text = "6"
        Me.rob_MonthE6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE6.UseVisualStyleBackColor = True
        '
        'rob_MonthE5
        '
        Me.rob_MonthE5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE5.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE5.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE5.Location = New System.Drawing.Point(164, 0)
        Me.rob_MonthE5.Name = "rob_MonthE5"
        Me.rob_MonthE5.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE5.TabIndex = 31
        Me.rob_MonthE5.TabStop = True
        Me.rob_MonthE5.Text = "5"
        Me.rob_MonthE5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE5.UseVisualStyleBackColor = True
        '
        'rob_MonthE4
        '
        Me.rob_MonthE4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE4.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE4.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE4.Location = New System.Drawing.Point(123, 0)
        Me.rob_MonthE4.Name = "rob_MonthE4"
        Me.rob_MonthE4.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE4.TabIndex = 30
        Me.rob_MonthE4.TabStop = True
        Me.rob_MonthE4.Text = "4"
        Me.rob_MonthE4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE4.UseVisualStyleBackColor = True
        '
        'rob_MonthE3
        '
        Me.rob_MonthE3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE3.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE3.Location = New System.Drawing.Point(82, 0)
        Me.rob_MonthE3.Name = "rob_MonthE3"
        Me.rob_MonthE3.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE3.TabIndex = 29
        Me.rob_MonthE3.TabStop = True
        Me.rob_MonthE3.Text = "3"
        Me.rob_MonthE3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE3.UseVisualStyleBackColor = True
        '
        'rob_MonthE2
        '
        Me.rob_MonthE2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE2.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE2.Location = New System.Drawing.Point(41, 0)
        Me.rob_MonthE2.Name = "rob_MonthE2"
        Me.rob_MonthE2.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE2.TabIndex = 28
        Me.rob_MonthE2.TabStop = True
        Me.rob_MonthE2.Text = "2"
        Me.rob_MonthE2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE2.UseVisualStyleBackColor = True
        '
        'rob_MonthE1
        '
        Me.rob_MonthE1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthE1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthE1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE1.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthE1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthE1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthE1.Location = New System.Drawing.Point(0, 0)
        Me.rob_MonthE1.Name = "rob_MonthE1"
        Me.rob_MonthE1.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthE1.TabIndex = 27
        Me.rob_MonthE1.TabStop = True
        Me.rob_MonthE1.Text = "1"
        Me.rob_MonthE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthE1.UseVisualStyleBackColor = True
        '
        'pnl_MonthS
        '
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS12)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS11)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS10)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS9)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS8)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS7)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS6)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS5)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS4)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS3)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS2)
        Me.pnl_MonthS.Controls.Add(Me.rob_MonthS1)
        Me.pnl_MonthS.Location = New System.Drawing.Point(211, 4)
        Me.pnl_MonthS.Name = "pnl_MonthS"
        Me.pnl_MonthS.Size = New System.Drawing.Size(563, 41)
        Me.pnl_MonthS.TabIndex = 28
        '
        'rob_MonthS12
        '
        Me.rob_MonthS12.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS12.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rob_MonthS12.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS12.Location = New System.Drawing.Point(451, 0)
        Me.rob_MonthS12.Name = "rob_MonthS12"
        Me.rob_MonthS12.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS12.TabIndex = 38
        Me.rob_MonthS12.Text = "12"
        Me.rob_MonthS12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS12.UseVisualStyleBackColor = True
        '
        'rob_MonthS11
        '
        Me.rob_MonthS11.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS11.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS11.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS11.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS11.Location = New System.Drawing.Point(410, 0)
        Me.rob_MonthS11.Name = "rob_MonthS11"
        Me.rob_MonthS11.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS11.TabIndex = 37
        Me.rob_MonthS11.Text = "11"
        Me.rob_MonthS11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS11.UseVisualStyleBackColor = True
        '
        'rob_MonthS10
        '
        Me.rob_MonthS10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS10.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS10.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS10.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS10.Location = New System.Drawing.Point(369, 0)
        Me.rob_MonthS10.Name = "rob_MonthS10"
        Me.rob_MonthS10.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS10.TabIndex = 36
        Me.rob_MonthS10.Text = "10"
        Me.rob_MonthS10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS10.UseVisualStyleBackColor = True
        '
        'rob_MonthS9
        '
        Me.rob_MonthS9.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS9.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS9.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS9.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS9.Location = New System.Drawing.Point(328, 0)
        Me.rob_MonthS9.Name = "rob_MonthS9"
        Me.rob_MonthS9.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS9.TabIndex = 35
        Me.rob_MonthS9.Text = "9"
        Me.rob_MonthS9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS9.UseVisualStyleBackColor = True
        '
        'rob_MonthS8
        '
        Me.rob_MonthS8.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS8.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS8.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS8.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS8.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS8.Location = New System.Drawing.Point(287, 0)
        Me.rob_MonthS8.Name = "rob_MonthS8"
        Me.rob_MonthS8.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS8.TabIndex = 34
        Me.rob_MonthS8.Text = "8"
        Me.rob_MonthS8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS8.UseVisualStyleBackColor = True
        '
        'rob_MonthS7
        '
        Me.rob_MonthS7.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS7.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS7.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS7.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS7.Location = New System.Drawing.Point(246, 0)
        Me.rob_MonthS7.Name = "rob_MonthS7"
        Me.rob_MonthS7.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS7.TabIndex = 33
        Me.rob_MonthS7.Text = "7"
        Me.rob_MonthS7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS7.UseVisualStyleBackColor = True
        '
        'rob_MonthS6
        '
        Me.rob_MonthS6.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS6.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS6.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS6.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS6.Location = New System.Drawing.Point(205, 0)
        Me.rob_MonthS6.Name = "rob_MonthS6"
        Me.rob_MonthS6.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS6.TabIndex = 32
        Me.rob_MonthS6.Text = "6"
        Me.rob_MonthS6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS6.UseVisualStyleBackColor = True
        '
        'rob_MonthS5
        '
        Me.rob_MonthS5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS5.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS5.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS5.Location = New System.Drawing.Point(164, 0)
        Me.rob_MonthS5.Name = "rob_MonthS5"
        Me.rob_MonthS5.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS5.TabIndex = 31
        Me.rob_MonthS5.Text = "5"
        Me.rob_MonthS5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS5.UseVisualStyleBackColor = True
        '
        'rob_MonthS4
        '
        Me.rob_MonthS4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS4.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS4.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS4.Location = New System.Drawing.Point(123, 0)
        Me.rob_MonthS4.Name = "rob_MonthS4"
        Me.rob_MonthS4.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS4.TabIndex = 30
        Me.rob_MonthS4.Text = "4"
        Me.rob_MonthS4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS4.UseVisualStyleBackColor = True
        '
        'rob_MonthS3
        '
        Me.rob_MonthS3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS3.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS3.Location = New System.Drawing.Point(82, 0)
        Me.rob_MonthS3.Name = "rob_MonthS3"
        Me.rob_MonthS3.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS3.TabIndex = 29
        Me.rob_MonthS3.Text = "3"
        Me.rob_MonthS3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS3.UseVisualStyleBackColor = True
        '
        'rob_MonthS2
        '
        Me.rob_MonthS2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS2.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS2.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS2.Location = New System.Drawing.Point(41, 0)
        Me.rob_MonthS2.Name = "rob_MonthS2"
        Me.rob_MonthS2.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS2.TabIndex = 28
        Me.rob_MonthS2.Text = "2"
        Me.rob_MonthS2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS2.UseVisualStyleBackColor = True
        '
        'rob_MonthS1
        '
        Me.rob_MonthS1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_MonthS1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.rob_MonthS1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS1.Checked = True
        Me.rob_MonthS1.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_MonthS1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.rob_MonthS1.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.rob_MonthS1.Location = New System.Drawing.Point(0, 0)
        Me.rob_MonthS1.Name = "rob_MonthS1"
        Me.rob_MonthS1.Size = New System.Drawing.Size(41, 41)
        Me.rob_MonthS1.TabIndex = 27
        Me.rob_MonthS1.TabStop = True
        Me.rob_MonthS1.Text = "1"
        Me.rob_MonthS1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rob_MonthS1.UseVisualStyleBackColor = True
        '
        'lbl_Month2
        '
        Me.lbl_Month2.AutoSize = True
        Me.lbl_Month2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Month2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Month2.Location = New System.Drawing.Point(152, 64)
        Me.lbl_Month2.Name = "lbl_Month2"
        Me.lbl_Month2.Size = New System.Drawing.Size(42, 21)
        Me.lbl_Month2.TabIndex = 26
        Me.lbl_Month2.Text = "月份"
        '
        'lbl_Month1
        '
        Me.lbl_Month1.AutoSize = True
        Me.lbl_Month1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Month1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Month1.Location = New System.Drawing.Point(152, 17)
        Me.lbl_Month1.Name = "lbl_Month1"
        Me.lbl_Month1.Size = New System.Drawing.Size(42, 21)
        Me.lbl_Month1.TabIndex = 25
        Me.lbl_Month1.Text = "月份"
        '
        'lbl_TitleMonthE
        '
        Me.lbl_TitleMonthE.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TitleMonthE.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TitleMonthE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_TitleMonthE.Location = New System.Drawing.Point(10, 63)
        Me.lbl_TitleMonthE.Name = "lbl_TitleMonthE"
        Me.lbl_TitleMonthE.Size = New System.Drawing.Size(99, 22)
        Me.lbl_TitleMonthE.TabIndex = 22
        Me.lbl_TitleMonthE.Text = "結束月份"
        '
        'lbl_TitleMonthS
        '
        Me.lbl_TitleMonthS.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TitleMonthS.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_TitleMonthS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_TitleMonthS.Location = New System.Drawing.Point(10, 16)
        Me.lbl_TitleMonthS.Name = "lbl_TitleMonthS"
        Me.lbl_TitleMonthS.Size = New System.Drawing.Size(99, 22)
        Me.lbl_TitleMonthS.TabIndex = 21
        Me.lbl_TitleMonthS.Text = "開始月份"
        '
        'pnl_Day
        '
        Me.pnl_Day.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Day.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Day.Controls.Add(Me.btn_MinuteED)
        Me.pnl_Day.Controls.Add(Me.btn_MinuteSD)
        Me.pnl_Day.Controls.Add(Me.btn_MinuteEA)
        Me.pnl_Day.Controls.Add(Me.btn_MinuteSA)
        Me.pnl_Day.Controls.Add(Me.btn_HourED)
        Me.pnl_Day.Controls.Add(Me.btn_HourEA)
        Me.pnl_Day.Controls.Add(Me.btn_HourSD)
        Me.pnl_Day.Controls.Add(Me.btn_HourSA)
        Me.pnl_Day.Controls.Add(Me.lbl_DayE)
        Me.pnl_Day.Controls.Add(Me.lbl_TitleTimeE)
        Me.pnl_Day.Controls.Add(Me.lbl_DayS)
        Me.pnl_Day.Controls.Add(Me.lbl_TitleTimeS)
        Me.pnl_Day.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Day.Location = New System.Drawing.Point(40, 182)
        Me.pnl_Day.Name = "pnl_Day"
        Me.pnl_Day.Size = New System.Drawing.Size(936, 82)
        Me.pnl_Day.TabIndex = 98
        Me.pnl_Day.Visible = False
        '
        'btn_MinuteED
        '
        Me.btn_MinuteED.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_MinuteED.Image = CType(resources.GetObject("btn_MinuteED.Image"), System.Drawing.Image)
        Me.btn_MinuteED.Location = New System.Drawing.Point(700, 32)
        Me.btn_MinuteED.Name = "btn_MinuteED"
        Me.btn_MinuteED.Size = New System.Drawing.Size(80, 42)
        Me.btn_MinuteED.TabIndex = 63
        Me.btn_MinuteED.Text = "-15min"
        Me.btn_MinuteED.UseVisualStyleBackColor = True
        '
        'btn_MinuteSD
        '
        Me.btn_MinuteSD.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_MinuteSD.Image = CType(resources.GetObject("btn_MinuteSD.Image"), System.Drawing.Image)
        Me.btn_MinuteSD.Location = New System.Drawing.Point(268, 29)
        Me.btn_MinuteSD.Name = "btn_MinuteSD"
        Me.btn_MinuteSD.Size = New System.Drawing.Size(82, 42)
        Me.btn_MinuteSD.TabIndex = 62
        Me.btn_MinuteSD.Text = "-15min"
        Me.btn_MinuteSD.UseVisualStyleBackColor = True
        '
        'btn_MinuteEA
        '
        Me.btn_MinuteEA.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_MinuteEA.Image = CType(resources.GetObject("btn_MinuteEA.Image"), System.Drawing.Image)
        Me.btn_MinuteEA.Location = New System.Drawing.Point(614, 32)
        Me.btn_MinuteEA.Name = "btn_MinuteEA"
        Me.btn_MinuteEA.Size = New System.Drawing.Size(80, 42)
        Me.btn_MinuteEA.TabIndex = 61
        Me.btn_MinuteEA.Text = "+15min"
        Me.btn_MinuteEA.UseVisualStyleBackColor = True
        '
        'btn_MinuteSA
        '
        Me.btn_MinuteSA.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_MinuteSA.Image = CType(resources.GetObject("btn_MinuteSA.Image"), System.Drawing.Image)
        Me.btn_MinuteSA.Location = New System.Drawing.Point(180, 29)
        Me.btn_MinuteSA.Name = "btn_MinuteSA"
        Me.btn_MinuteSA.Size = New System.Drawing.Size(82, 42)
        Me.btn_MinuteSA.TabIndex = 59
        Me.btn_MinuteSA.Text = "+15min"
        Me.btn_MinuteSA.UseVisualStyleBackColor = True
        '
        'btn_HourED
        '
        Me.btn_HourED.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_HourED.Image = CType(resources.GetObject("btn_HourED.Image"), System.Drawing.Image)
        Me.btn_HourED.Location = New System.Drawing.Point(536, 32)
        Me.btn_HourED.Name = "btn_HourED"
        Me.btn_HourED.Size = New System.Drawing.Size(50, 42)
        Me.btn_HourED.TabIndex = 58
        Me.btn_HourED.Text = "-1h"
        Me.btn_HourED.UseVisualStyleBackColor = True
        '
        'btn_HourEA
        '
        Me.btn_HourEA.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_HourEA.Image = CType(resources.GetObject("btn_HourEA.Image"), System.Drawing.Image)
        Me.btn_HourEA.Location = New System.Drawing.Point(480, 32)
        Me.btn_HourEA.Name = "btn_HourEA"
        Me.btn_HourEA.Size = New System.Drawing.Size(50, 42)
        Me.btn_HourEA.TabIndex = 57
        Me.btn_HourEA.Text = "+1h"
        Me.btn_HourEA.UseVisualStyleBackColor = True
        '
        'btn_HourSD
        '
        Me.btn_HourSD.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_HourSD.Image = CType(resources.GetObject("btn_HourSD.Image"), System.Drawing.Image)
        Me.btn_HourSD.Location = New System.Drawing.Point(108, 29)
        Me.btn_HourSD.Name = "btn_HourSD"
        Me.btn_HourSD.Size = New System.Drawing.Size(50, 42)
        Me.btn_HourSD.TabIndex = 56
        Me.btn_HourSD.Text = "-1h"
        Me.btn_HourSD.UseVisualStyleBackColor = True
        '
        'btn_HourSA
        '
        Me.btn_HourSA.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_HourSA.Image = CType(resources.GetObject("btn_HourSA.Image"), System.Drawing.Image)
        Me.btn_HourSA.Location = New System.Drawing.Point(52, 29)
        Me.btn_HourSA.Name = "btn_HourSA"
        Me.btn_HourSA.Size = New System.Drawing.Size(50, 42)
        Me.btn_HourSA.TabIndex = 55
        Me.btn_HourSA.Text = "+1h"
        Me.btn_HourSA.UseVisualStyleBackColor = True
        '
        'lbl_DayE
        '
        Me.lbl_DayE.AutoSize = True
        Me.lbl_DayE.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DayE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DayE.Location = New System.Drawing.Point(548, 6)
        Me.lbl_DayE.Name = "lbl_DayE"
        Me.lbl_DayE.Size = New System.Drawing.Size(62, 31)
        Me.lbl_DayE.TabIndex = 50
        Me.lbl_DayE.Text = "時間"
        '
        'lbl_TitleTimeE
        '
        Me.lbl_TitleTimeE.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TitleTimeE.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TitleTimeE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_TitleTimeE.Location = New System.Drawing.Point(436, 7)
        Me.lbl_TitleTimeE.Name = "lbl_TitleTimeE"
        Me.lbl_TitleTimeE.Size = New System.Drawing.Size(99, 22)
        Me.lbl_TitleTimeE.TabIndex = 49
        Me.lbl_TitleTimeE.Text = "結束時間"
        '
        'lbl_DayS
        '
        Me.lbl_DayS.AutoSize = True
        Me.lbl_DayS.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DayS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DayS.Location = New System.Drawing.Point(122, 3)
        Me.lbl_DayS.Name = "lbl_DayS"
        Me.lbl_DayS.Size = New System.Drawing.Size(62, 31)
        Me.lbl_DayS.TabIndex = 44
        Me.lbl_DayS.Text = "時間"
        '
        'lbl_TitleTimeS
        '
        Me.lbl_TitleTimeS.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TitleTimeS.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TitleTimeS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_TitleTimeS.Location = New System.Drawing.Point(10, 4)
        Me.lbl_TitleTimeS.Name = "lbl_TitleTimeS"
        Me.lbl_TitleTimeS.Size = New System.Drawing.Size(99, 22)
        Me.lbl_TitleTimeS.TabIndex = 42
        Me.lbl_TitleTimeS.Text = "開始時間"
        '
        'pnl_Week
        '
        Me.pnl_Week.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Week.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Week.Controls.Add(Me.pnl_WeekS)
        Me.pnl_Week.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Week.Location = New System.Drawing.Point(40, 264)
        Me.pnl_Week.Name = "pnl_Week"
        Me.pnl_Week.Size = New System.Drawing.Size(936, 45)
        Me.pnl_Week.TabIndex = 99
        Me.pnl_Week.Visible = False
        '
        'pnl_WeekS
        '
        Me.pnl_WeekS.Controls.Add(Me.chb_Week7)
        Me.pnl_WeekS.Controls.Add(Me.chb_Week6)
        Me.pnl_WeekS.Controls.Add(Me.chb_Week5)
        Me.pnl_WeekS.Controls.Add(Me.chb_Week4)
        Me.pnl_WeekS.Controls.Add(Me.chb_Week3)
        Me.pnl_WeekS.Controls.Add(Me.chb_Week2)
        Me.pnl_WeekS.Controls.Add(Me.chb_Week1)
        Me.pnl_WeekS.Location = New System.Drawing.Point(10, 0)
        Me.pnl_WeekS.Name = "pnl_WeekS"
        Me.pnl_WeekS.Size = New System.Drawing.Size(813, 41)
        Me.pnl_WeekS.TabIndex = 29
        '
        'chb_Week7
        '
        Me.chb_Week7.Appearance = System.Windows.Forms.Appearance.Button
        Me.chb_Week7.AutoSize = True
        Me.chb_Week7.Dock = System.Windows.Forms.DockStyle.Left
        Me.chb_Week7.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chb_Week7.Image = CType(resources.GetObject("chb_Week7.Image"), System.Drawing.Image)
        Me.chb_Week7.Location = New System.Drawing.Point(426, 0)
        Me.chb_Week7.Name = "chb_Week7"
        Me.chb_Week7.Size = New System.Drawing.Size(71, 41)
        Me.chb_Week7.TabIndex = 6
        Me.chb_Week7.UseVisualStyleBackColor = True
        '
        'chb_Week6
        '
        Me.chb_Week6.Appearance = System.Windows.Forms.Appearance.Button
        Me.chb_Week6.AutoSize = True
        Me.chb_Week6.Dock = System.Windows.Forms.DockStyle.Left
        Me.chb_Week6.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chb_Week6.Image = CType(resources.GetObject("chb_Week6.Image"), System.Drawing.Image)
        Me.chb_Week6.Location = New System.Drawing.Point(355, 0)
        Me.chb_Week6.Name = "chb_Week6"
        Me.chb_Week6.Size = New System.Drawing.Size(71, 41)
        Me.chb_Week6.TabIndex = 5
        Me.chb_Week6.UseVisualStyleBackColor = True
        '
        'chb_Week5
        '
        Me.chb_Week5.Appearance = System.Windows.Forms.Appearance.Button
        Me.chb_Week5.AutoSize = True
        Me.chb_Week5.Dock = System.Windows.Forms.DockStyle.Left
        Me.chb_Week5.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chb_Week5.Image = CType(resources.GetObject("chb_Week5.Image"), System.Drawing.Image)
        Me.chb_Week5.Location = New System.Drawing.Point(284, 0)
        Me.chb_Week5.Name = "chb_Week5"
        Me.chb_Week5.Size = New System.Drawing.Size(71, 41)
        Me.chb_Week5.TabIndex = 4
        Me.chb_Week5.UseVisualStyleBackColor = True
        '
        'chb_Week4
        '
        Me.chb_Week4.Appearance = System.Windows.Forms.Appearance.Button
        Me.chb_Week4.AutoSize = True
        Me.chb_Week4.Dock = System.Windows.Forms.DockStyle.Left
        Me.chb_Week4.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chb_Week4.Image = CType(resources.GetObject("chb_Week4.Image"), System.Drawing.Image)
        Me.chb_Week4.Location = New System.Drawing.Point(213, 0)
        Me.chb_Week4.Name = "chb_Week4"
        Me.chb_Week4.Size = New System.Drawing.Size(71, 41)
        Me.chb_Week4.TabIndex = 3
        Me.chb_Week4.UseVisualStyleBackColor = True
        '
        'chb_Week3
        '
        Me.chb_Week3.Appearance = System.Windows.Forms.Appearance.Button
        Me.chb_Week3.AutoSize = True
        Me.chb_Week3.Dock = System.Windows.Forms.DockStyle.Left
        Me.chb_Week3.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chb_Week3.Image = CType(resources.GetObject("chb_Week3.Image"), System.Drawing.Image)
        Me.chb_Week3.Location = New System.Drawing.Point(142, 0)
        Me.chb_Week3.Name = "chb_Week3"
        Me.chb_Week3.Size = New System.Drawing.Size(71, 41)
        Me.chb_Week3.TabIndex = 2
        Me.chb_Week3.UseVisualStyleBackColor = True
        '
        'chb_Week2
        '
        Me.chb_Week2.Appearance = System.Windows.Forms.Appearance.Button
        Me.chb_Week2.AutoSize = True
        Me.chb_Week2.Dock = System.Windows.Forms.DockStyle.Left
        Me.chb_Week2.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chb_Week2.Image = CType(resources.GetObject("chb_Week2.Image"), System.Drawing.Image)
        Me.chb_Week2.Location = New System.Drawing.Point(71, 0)
        Me.chb_Week2.Name = "chb_Week2"
        Me.chb_Week2.Size = New System.Drawing.Size(71, 41)
        Me.chb_Week2.TabIndex = 1
        Me.chb_Week2.UseVisualStyleBackColor = True
        '
        'chb_Week1
        '
        Me.chb_Week1.Appearance = System.Windows.Forms.Appearance.Button
        Me.chb_Week1.AutoSize = True
        Me.chb_Week1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.chb_Week1.Dock = System.Windows.Forms.DockStyle.Left
        Me.chb_Week1.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.chb_Week1.Image = CType(resources.GetObject("chb_Week1.Image"), System.Drawing.Image)
        Me.chb_Week1.Location = New System.Drawing.Point(0, 0)
        Me.chb_Week1.Name = "chb_Week1"
        Me.chb_Week1.Size = New System.Drawing.Size(71, 41)
        Me.chb_Week1.TabIndex = 0
        Me.chb_Week1.UseVisualStyleBackColor = True
        '
        'moc_DateS
        '
        Me.moc_DateS.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.moc_DateS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.moc_DateS.Location = New System.Drawing.Point(790, 466)
        Me.moc_DateS.Name = "moc_DateS"
        Me.moc_DateS.TabIndex = 102
        Me.moc_DateS.Visible = False
        '
        'moc_DateE
        '
        Me.moc_DateE.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.moc_DateE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.moc_DateE.Location = New System.Drawing.Point(790, 500)
        Me.moc_DateE.Name = "moc_DateE"
        Me.moc_DateE.TabIndex = 103
        Me.moc_DateE.Visible = False
        '
        'lbl_DateS
        '
        Me.lbl_DateS.AutoSize = True
        Me.lbl_DateS.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DateS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DateS.Location = New System.Drawing.Point(121, 7)
        Me.lbl_DateS.Name = "lbl_DateS"
        Me.lbl_DateS.Size = New System.Drawing.Size(54, 26)
        Me.lbl_DateS.TabIndex = 45
        Me.lbl_DateS.Text = "日期"
        '
        'lbl_TitleDateE
        '
        Me.lbl_TitleDateE.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TitleDateE.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TitleDateE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_TitleDateE.Location = New System.Drawing.Point(434, 9)
        Me.lbl_TitleDateE.Name = "lbl_TitleDateE"
        Me.lbl_TitleDateE.Size = New System.Drawing.Size(99, 22)
        Me.lbl_TitleDateE.TabIndex = 44
        Me.lbl_TitleDateE.Text = "結束日期 "
        '
        'lbl_DateE
        '
        Me.lbl_DateE.AutoSize = True
        Me.lbl_DateE.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DateE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DateE.Location = New System.Drawing.Point(545, 7)
        Me.lbl_DateE.Name = "lbl_DateE"
        Me.lbl_DateE.Size = New System.Drawing.Size(54, 26)
        Me.lbl_DateE.TabIndex = 46
        Me.lbl_DateE.Text = "日期"
        '
        'lbl_TitleDateS
        '
        Me.lbl_TitleDateS.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TitleDateS.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TitleDateS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_TitleDateS.Location = New System.Drawing.Point(10, 9)
        Me.lbl_TitleDateS.Name = "lbl_TitleDateS"
        Me.lbl_TitleDateS.Size = New System.Drawing.Size(99, 22)
        Me.lbl_TitleDateS.TabIndex = 43
        Me.lbl_TitleDateS.Text = "開始日期"
        '
        'btn_DateS
        '
        Me.btn_DateS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_DateS.FlatAppearance.BorderSize = 0
        Me.btn_DateS.Font = New System.Drawing.Font("新細明體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_DateS.Image = CType(resources.GetObject("btn_DateS.Image"), System.Drawing.Image)
        Me.btn_DateS.Location = New System.Drawing.Point(247, 1)
        Me.btn_DateS.Name = "btn_DateS"
        Me.btn_DateS.Size = New System.Drawing.Size(103, 39)
        Me.btn_DateS.TabIndex = 47
        Me.btn_DateS.UseVisualStyleBackColor = True
        '
        'btn_DateE
        '
        Me.btn_DateE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_DateE.Image = CType(resources.GetObject("btn_DateE.Image"), System.Drawing.Image)
        Me.btn_DateE.Location = New System.Drawing.Point(671, 1)
        Me.btn_DateE.Name = "btn_DateE"
        Me.btn_DateE.Size = New System.Drawing.Size(103, 39)
        Me.btn_DateE.TabIndex = 48
        Me.btn_DateE.UseVisualStyleBackColor = True
        '
        'pnl_Date
        '
        Me.pnl_Date.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Date.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Date.Controls.Add(Me.btn_DateE)
        Me.pnl_Date.Controls.Add(Me.btn_DateS)
        Me.pnl_Date.Controls.Add(Me.lbl_TitleDateS)
        Me.pnl_Date.Controls.Add(Me.lbl_DateE)
        Me.pnl_Date.Controls.Add(Me.lbl_TitleDateE)
        Me.pnl_Date.Controls.Add(Me.lbl_DateS)
        Me.pnl_Date.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Date.Location = New System.Drawing.Point(40, 309)
        Me.pnl_Date.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_Date.Name = "pnl_Date"
        Me.pnl_Date.Size = New System.Drawing.Size(936, 45)
        Me.pnl_Date.TabIndex = 100
        Me.pnl_Date.Visible = False
        '
        'gpb_Meat
        '
        Me.gpb_Meat.BackColor = System.Drawing.Color.Transparent
        Me.gpb_Meat.Controls.Add(Me.pnl_Meat)
        Me.gpb_Meat.Controls.Add(Me.pnl_MeatList)
        Me.gpb_Meat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_Meat.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_Meat.ForeColor = System.Drawing.Color.Blue
        Me.gpb_Meat.Location = New System.Drawing.Point(40, 398)
        Me.gpb_Meat.Name = "gpb_Meat"
        Me.gpb_Meat.Size = New System.Drawing.Size(936, 270)
        Me.gpb_Meat.TabIndex = 104
        Me.gpb_Meat.TabStop = False
        Me.gpb_Meat.Text = "折扣餐點設定"
        '
        'pnl_Meat
        '
        Me.pnl_Meat.Controls.Add(Me.gpb_PrdName)
        Me.pnl_Meat.Controls.Add(Me.gpb_PrdClass)
        Me.pnl_Meat.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Meat.Location = New System.Drawing.Point(535, 29)
        Me.pnl_Meat.Name = "pnl_Meat"
        Me.pnl_Meat.Size = New System.Drawing.Size(398, 238)
        Me.pnl_Meat.TabIndex = 2
        '
        'gpb_PrdName
        '
        Me.gpb_PrdName.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdName.Controls.Add(Me.dgv_PrdName)
        Me.gpb_PrdName.Controls.Add(Me.pnl_MeatPage)
        Me.gpb_PrdName.Controls.Add(Me.dgv_ComboData)
        Me.gpb_PrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_PrdName.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdName.ForeColor = System.Drawing.Color.Blue
        Me.gpb_PrdName.Location = New System.Drawing.Point(0, 198)
        Me.gpb_PrdName.Name = "gpb_PrdName"
        Me.gpb_PrdName.Size = New System.Drawing.Size(398, 40)
        Me.gpb_PrdName.TabIndex = 61
        Me.gpb_PrdName.TabStop = False
        Me.gpb_PrdName.Text = "餐點名稱"
        '
        'dgv_PrdName
        '
        Me.dgv_PrdName.AllowUserToAddRows = False
        Me.dgv_PrdName.AllowUserToDeleteRows = False
        Me.dgv_PrdName.AllowUserToResizeColumns = False
        Me.dgv_PrdName.AllowUserToResizeRows = False
        Me.dgv_PrdName.BackgroundColor = System.Drawing.Color.White
        Me.dgv_PrdName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_PrdName.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_PrdName.ColumnHeadersHeight = 80
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_PrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdName.Location = New System.Drawing.Point(3, 29)
        Me.dgv_PrdName.MultiSelect = False
        Me.dgv_PrdName.Name = "dgv_PrdName"
        Me.dgv_PrdName.ReadOnly = True
        Me.dgv_PrdName.RowHeadersVisible = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        Me.dgv_PrdName.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.RowTemplate.DividerHeight = 3
        Me.dgv_PrdName.RowTemplate.Height = 30
        Me.dgv_PrdName.RowTemplate.ReadOnly = True
        Me.dgv_PrdName.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdName.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_PrdName.Size = New System.Drawing.Size(324, 8)
        Me.dgv_PrdName.TabIndex = 58
        '
        'pnl_MeatPage
        '
        Me.pnl_MeatPage.Controls.Add(Me.btn_Change)
        Me.pnl_MeatPage.Controls.Add(Me.btn_PrdName_Next)
        Me.pnl_MeatPage.Controls.Add(Me.btn_PrdName_Prev)
        Me.pnl_MeatPage.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_MeatPage.Location = New System.Drawing.Point(327, 29)
        Me.pnl_MeatPage.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_MeatPage.Name = "pnl_MeatPage"
        Me.pnl_MeatPage.Size = New System.Drawing.Size(68, 8)
        Me.pnl_MeatPage.TabIndex = 59
        '
        'btn_Change
        '
        Me.btn_Change.BackgroundImage = CType(resources.GetObject("btn_Change.BackgroundImage"), System.Drawing.Image)
        Me.btn_Change.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Change.Location = New System.Drawing.Point(0, 257)
        Me.btn_Change.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_Change.Name = "btn_Change"
        Me.btn_Change.Size = New System.Drawing.Size(110, 117)
        Me.btn_Change.TabIndex = 20
        Me.btn_Change.UseVisualStyleBackColor = True
        Me.btn_Change.Visible = False
        '
        'btn_PrdName_Next
        '
        Me.btn_PrdName_Next.BackgroundImage = CType(resources.GetObject("btn_PrdName_Next.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdName_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdName_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdName_Next.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdName_Next.Location = New System.Drawing.Point(0, -62)
        Me.btn_PrdName_Next.Name = "btn_PrdName_Next"
        Me.btn_PrdName_Next.Size = New System.Drawing.Size(68, 70)
        Me.btn_PrdName_Next.TabIndex = 19
        Me.btn_PrdName_Next.UseVisualStyleBackColor = True
        '
        'btn_PrdName_Prev
        '
        Me.btn_PrdName_Prev.BackgroundImage = CType(resources.GetObject("btn_PrdName_Prev.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdName_Prev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdName_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdName_Prev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdName_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdName_Prev.Name = "btn_PrdName_Prev"
        Me.btn_PrdName_Prev.Size = New System.Drawing.Size(68, 70)
        Me.btn_PrdName_Prev.TabIndex = 18
        Me.btn_PrdName_Prev.UseVisualStyleBackColor = True
        '
        'dgv_ComboData
        '
        Me.dgv_ComboData.AllowUserToAddRows = False
        Me.dgv_ComboData.AllowUserToDeleteRows = False
        Me.dgv_ComboData.AllowUserToResizeColumns = False
        Me.dgv_ComboData.AllowUserToResizeRows = False
        Me.dgv_ComboData.BackgroundColor = System.Drawing.Color.White
        Me.dgv_ComboData.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_ComboData.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_ComboData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_ComboData.ColumnHeadersHeight = 80
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_ComboData.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgv_ComboData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_ComboData.Location = New System.Drawing.Point(3, 29)
        Me.dgv_ComboData.Margin = New System.Windows.Forms.Padding(5)
        Me.dgv_ComboData.MultiSelect = False
        Me.dgv_ComboData.Name = "dgv_ComboData"
        Me.dgv_ComboData.ReadOnly = True
        Me.dgv_ComboData.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.dgv_ComboData.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgv_ComboData.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_ComboData.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_ComboData.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_ComboData.RowTemplate.DividerHeight = 3
        Me.dgv_ComboData.RowTemplate.Height = 30
        Me.dgv_ComboData.RowTemplate.ReadOnly = True
        Me.dgv_ComboData.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_ComboData.Size = New System.Drawing.Size(392, 8)
        Me.dgv_ComboData.TabIndex = 59
        Me.dgv_ComboData.Visible = False
        '
        'gpb_PrdClass
        '
        Me.gpb_PrdClass.Controls.Add(Me.dgv_PrdClass)
        Me.gpb_PrdClass.Controls.Add(Me.pnl_ClassPage)
        Me.gpb_PrdClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpb_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdClass.ForeColor = System.Drawing.Color.Blue
        Me.gpb_PrdClass.Location = New System.Drawing.Point(0, 0)
        Me.gpb_PrdClass.Margin = New System.Windows.Forms.Padding(5)
        Me.gpb_PrdClass.Name = "gpb_PrdClass"
        Me.gpb_PrdClass.Size = New System.Drawing.Size(398, 198)
        Me.gpb_PrdClass.TabIndex = 60
        Me.gpb_PrdClass.TabStop = False
        Me.gpb_PrdClass.Text = "餐  別"
        '
        'dgv_PrdClass
        '
        Me.dgv_PrdClass.AllowUserToAddRows = False
        Me.dgv_PrdClass.AllowUserToDeleteRows = False
        Me.dgv_PrdClass.AllowUserToResizeColumns = False
        Me.dgv_PrdClass.AllowUserToResizeRows = False
        Me.dgv_PrdClass.BackgroundColor = System.Drawing.Color.White
        Me.dgv_PrdClass.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_PrdClass.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgv_PrdClass.ColumnHeadersHeight = 80
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgv_PrdClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdClass.Location = New System.Drawing.Point(3, 29)
        Me.dgv_PrdClass.MultiSelect = False
        Me.dgv_PrdClass.Name = "dgv_PrdClass"
        Me.dgv_PrdClass.ReadOnly = True
        Me.dgv_PrdClass.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.dgv_PrdClass.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.RowTemplate.DividerHeight = 3
        Me.dgv_PrdClass.RowTemplate.Height = 30
        Me.dgv_PrdClass.RowTemplate.ReadOnly = True
        Me.dgv_PrdClass.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdClass.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_PrdClass.Size = New System.Drawing.Size(324, 166)
        Me.dgv_PrdClass.TabIndex = 58
        '
        'pnl_ClassPage
        '
        Me.pnl_ClassPage.Controls.Add(Me.btn_PrdClass_Next)
        Me.pnl_ClassPage.Controls.Add(Me.btn_PrdClass_Prev)
        Me.pnl_ClassPage.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_ClassPage.Location = New System.Drawing.Point(327, 29)
        Me.pnl_ClassPage.Name = "pnl_ClassPage"
        Me.pnl_ClassPage.Size = New System.Drawing.Size(68, 166)
        Me.pnl_ClassPage.TabIndex = 59
        '
        'btn_PrdClass_Next
        '
        Me.btn_PrdClass_Next.BackgroundImage = CType(resources.GetObject("btn_PrdClass_Next.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdClass_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdClass_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdClass_Next.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Next.Location = New System.Drawing.Point(0, 96)
        Me.btn_PrdClass_Next.Name = "btn_PrdClass_Next"
        Me.btn_PrdClass_Next.Size = New System.Drawing.Size(68, 70)
        Me.btn_PrdClass_Next.TabIndex = 17
        Me.btn_PrdClass_Next.UseVisualStyleBackColor = True
        '
        'btn_PrdClass_Prev
        '
        Me.btn_PrdClass_Prev.BackgroundImage = CType(resources.GetObject("btn_PrdClass_Prev.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdClass_Prev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdClass_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdClass_Prev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdClass_Prev.Name = "btn_PrdClass_Prev"
        Me.btn_PrdClass_Prev.Size = New System.Drawing.Size(68, 70)
        Me.btn_PrdClass_Prev.TabIndex = 16
        Me.btn_PrdClass_Prev.UseVisualStyleBackColor = True
        '
        'pnl_MeatList
        '
        Me.pnl_MeatList.Controls.Add(Me.dgv_MealList)
        Me.pnl_MeatList.Controls.Add(Me.pnl_MeatControl)
        Me.pnl_MeatList.Controls.Add(Me.gpb_DiscPrd)
        Me.pnl_MeatList.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_MeatList.Location = New System.Drawing.Point(3, 29)
        Me.pnl_MeatList.Name = "pnl_MeatList"
        Me.pnl_MeatList.Size = New System.Drawing.Size(532, 238)
        Me.pnl_MeatList.TabIndex = 0
        '
        'dgv_MealList
        '
        Me.dgv_MealList.AllowUserToAddRows = False
        Me.dgv_MealList.AllowUserToDeleteRows = False
        Me.dgv_MealList.AllowUserToResizeColumns = False
        Me.dgv_MealList.AllowUserToResizeRows = False
        Me.dgv_MealList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv_MealList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv_MealList.ColumnHeadersHeight = 30
        Me.dgv_MealList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_MealList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRD_ID, Me.PRD_NAME, Me.PRICE})
        Me.dgv_MealList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_MealList.Location = New System.Drawing.Point(0, 0)
        Me.dgv_MealList.Name = "dgv_MealList"
        Me.dgv_MealList.ReadOnly = True
        Me.dgv_MealList.RowHeadersVisible = False
        Me.dgv_MealList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.dgv_MealList.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgv_MealList.RowTemplate.Height = 24
        Me.dgv_MealList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_MealList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_MealList.Size = New System.Drawing.Size(469, 62)
        Me.dgv_MealList.TabIndex = 1
        '
        'PRD_ID
        '
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        Me.PRD_ID.HeaderText = "餐點編號"
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        Me.PRD_ID.Visible = False
        Me.PRD_ID.Width = 61
        '
        'PRD_NAME
        '
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.HeaderText = "餐點名稱"
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        Me.PRD_NAME.Width = 111
        '
        'PRICE
        '
        Me.PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.PRICE.DefaultCellStyle = DataGridViewCellStyle13
        Me.PRICE.HeaderText = "單價"
        Me.PRICE.Name = "PRICE"
        Me.PRICE.ReadOnly = True
        Me.PRICE.Width = 73
        '
        'pnl_MeatControl
        '
        Me.pnl_MeatControl.Controls.Add(Me.btn_AllDel)
        Me.pnl_MeatControl.Controls.Add(Me.btn_Down)
        Me.pnl_MeatControl.Controls.Add(Me.btn_AllAdd)
        Me.pnl_MeatControl.Controls.Add(Me.btn_Up)
        Me.pnl_MeatControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_MeatControl.Location = New System.Drawing.Point(469, 0)
        Me.pnl_MeatControl.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_MeatControl.Name = "pnl_MeatControl"
        Me.pnl_MeatControl.Size = New System.Drawing.Size(63, 62)
        Me.pnl_MeatControl.TabIndex = 3
        '
        'btn_AllDel
        '
        Me.btn_AllDel.BackgroundImage = CType(resources.GetObject("btn_AllDel.BackgroundImage"), System.Drawing.Image)
        Me.btn_AllDel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_AllDel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_AllDel.ForeColor = System.Drawing.Color.Black
        Me.btn_AllDel.Location = New System.Drawing.Point(0, -54)
        Me.btn_AllDel.Name = "btn_AllDel"
        Me.btn_AllDel.Size = New System.Drawing.Size(63, 70)
        Me.btn_AllDel.TabIndex = 11
        Me.btn_AllDel.Text = "消除清單"
        Me.btn_AllDel.UseVisualStyleBackColor = True
        '
        'btn_Down
        '
        Me.btn_Down.BackgroundImage = CType(resources.GetObject("btn_Down.BackgroundImage"), System.Drawing.Image)
        Me.btn_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Down.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Down.Location = New System.Drawing.Point(0, 16)
        Me.btn_Down.Name = "btn_Down"
        Me.btn_Down.Size = New System.Drawing.Size(63, 46)
        Me.btn_Down.TabIndex = 16
        Me.btn_Down.UseVisualStyleBackColor = True
        '
        'btn_AllAdd
        '
        Me.btn_AllAdd.BackgroundImage = CType(resources.GetObject("btn_AllAdd.BackgroundImage"), System.Drawing.Image)
        Me.btn_AllAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_AllAdd.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_AllAdd.ForeColor = System.Drawing.Color.Black
        Me.btn_AllAdd.Location = New System.Drawing.Point(0, 46)
        Me.btn_AllAdd.Name = "btn_AllAdd"
        Me.btn_AllAdd.Size = New System.Drawing.Size(63, 70)
        Me.btn_AllAdd.TabIndex = 10
        Me.btn_AllAdd.Text = "全部新增"
        Me.btn_AllAdd.UseVisualStyleBackColor = True
        '
        'btn_Up
        '
        Me.btn_Up.BackgroundImage = CType(resources.GetObject("btn_Up.BackgroundImage"), System.Drawing.Image)
        Me.btn_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Up.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Up.Location = New System.Drawing.Point(0, 0)
        Me.btn_Up.Name = "btn_Up"
        Me.btn_Up.Size = New System.Drawing.Size(63, 46)
        Me.btn_Up.TabIndex = 9
        Me.btn_Up.UseVisualStyleBackColor = True
        '
        'gpb_DiscPrd
        '
        Me.gpb_DiscPrd.Controls.Add(Me.dgv_Disc)
        Me.gpb_DiscPrd.Controls.Add(Me.pnl_DsicControl)
        Me.gpb_DiscPrd.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.gpb_DiscPrd.Location = New System.Drawing.Point(0, 62)
        Me.gpb_DiscPrd.Name = "gpb_DiscPrd"
        Me.gpb_DiscPrd.Size = New System.Drawing.Size(532, 176)
        Me.gpb_DiscPrd.TabIndex = 107
        Me.gpb_DiscPrd.TabStop = False
        '
        'dgv_Disc
        '
        Me.dgv_Disc.AllowUserToAddRows = False
        Me.dgv_Disc.AllowUserToDeleteRows = False
        Me.dgv_Disc.AllowUserToResizeColumns = False
        Me.dgv_Disc.AllowUserToResizeRows = False
        Me.dgv_Disc.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv_Disc.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv_Disc.ColumnHeadersHeight = 30
        Me.dgv_Disc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_Disc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TIME_UNIT, Me.DISC_TIME, Me.DISC_PRICE, Me.Disc_PrdID, Me.Disc_TimeUnit, Me.Disc_StartTime, Me.Disc_EndTime})
        Me.dgv_Disc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_Disc.Location = New System.Drawing.Point(3, 29)
        Me.dgv_Disc.Name = "dgv_Disc"
        Me.dgv_Disc.ReadOnly = True
        Me.dgv_Disc.RowHeadersVisible = False
        Me.dgv_Disc.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.dgv_Disc.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.dgv_Disc.RowTemplate.Height = 24
        Me.dgv_Disc.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_Disc.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Disc.Size = New System.Drawing.Size(466, 144)
        Me.dgv_Disc.TabIndex = 3
        '
        'TIME_UNIT
        '
        Me.TIME_UNIT.DataPropertyName = "TIME_UNIT_DESC"
        Me.TIME_UNIT.HeaderText = "折扣類別"
        Me.TIME_UNIT.Name = "TIME_UNIT"
        Me.TIME_UNIT.ReadOnly = True
        Me.TIME_UNIT.Width = 111
        '
        'DISC_TIME
        '
        Me.DISC_TIME.DataPropertyName = "DISC_TIME"
        Me.DISC_TIME.HeaderText = "折扣時間"
        Me.DISC_TIME.Name = "DISC_TIME"
        Me.DISC_TIME.ReadOnly = True
        Me.DISC_TIME.Width = 111
        '
        'DISC_PRICE
        '
        Me.DISC_PRICE.DataPropertyName = "DISC_PRICE"
        Me.DISC_PRICE.HeaderText = "折扣價格"
        Me.DISC_PRICE.Name = "DISC_PRICE"
        Me.DISC_PRICE.ReadOnly = True
        Me.DISC_PRICE.Width = 111
        '
        'Disc_PrdID
        '
        Me.Disc_PrdID.DataPropertyName = "PRD_ID"
        Me.Disc_PrdID.HeaderText = ""
        Me.Disc_PrdID.Name = "Disc_PrdID"
        Me.Disc_PrdID.ReadOnly = True
        Me.Disc_PrdID.Visible = False
        Me.Disc_PrdID.Width = 19
        '
        'Disc_TimeUnit
        '
        Me.Disc_TimeUnit.DataPropertyName = "TIME_UNIT"
        Me.Disc_TimeUnit.HeaderText = ""
        Me.Disc_TimeUnit.Name = "Disc_TimeUnit"
        Me.Disc_TimeUnit.ReadOnly = True
        Me.Disc_TimeUnit.Visible = False
        Me.Disc_TimeUnit.Width = 19
        '
        'Disc_StartTime
        '
        Me.Disc_StartTime.DataPropertyName = "START_TIME"
        Me.Disc_StartTime.HeaderText = ""
        Me.Disc_StartTime.Name = "Disc_StartTime"
        Me.Disc_StartTime.ReadOnly = True
        Me.Disc_StartTime.Visible = False
        Me.Disc_StartTime.Width = 19
        '
        'Disc_EndTime
        '
        Me.Disc_EndTime.DataPropertyName = "END_TIME"
        Me.Disc_EndTime.HeaderText = ""
        Me.Disc_EndTime.Name = "Disc_EndTime"
        Me.Disc_EndTime.ReadOnly = True
        Me.Disc_EndTime.Visible = False
        Me.Disc_EndTime.Width = 19
        '
        'pnl_DsicControl
        '
        Me.pnl_DsicControl.Controls.Add(Me.btn_DiscDiff)
        Me.pnl_DsicControl.Controls.Add(Me.btn_DiscNext)
        Me.pnl_DsicControl.Controls.Add(Me.btn_Disc_Prev)
        Me.pnl_DsicControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_DsicControl.Location = New System.Drawing.Point(469, 29)
        Me.pnl_DsicControl.Name = "pnl_DsicControl"
        Me.pnl_DsicControl.Size = New System.Drawing.Size(60, 144)
        Me.pnl_DsicControl.TabIndex = 60
        '
        'btn_DiscDiff
        '
        Me.btn_DiscDiff.BackgroundImage = CType(resources.GetObject("btn_DiscDiff.BackgroundImage"), System.Drawing.Image)
        Me.btn_DiscDiff.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_DiscDiff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btn_DiscDiff.Font = New System.Drawing.Font("標楷體", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_DiscDiff.ForeColor = System.Drawing.Color.Black
        Me.btn_DiscDiff.Location = New System.Drawing.Point(0, 49)
        Me.btn_DiscDiff.Name = "btn_DiscDiff"
        Me.btn_DiscDiff.Size = New System.Drawing.Size(60, 46)
        Me.btn_DiscDiff.TabIndex = 18
        Me.btn_DiscDiff.UseVisualStyleBackColor = True
        '
        'btn_DiscNext
        '
        Me.btn_DiscNext.BackgroundImage = CType(resources.GetObject("btn_DiscNext.BackgroundImage"), System.Drawing.Image)
        Me.btn_DiscNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_DiscNext.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_DiscNext.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_DiscNext.Location = New System.Drawing.Point(0, 95)
        Me.btn_DiscNext.Name = "btn_DiscNext"
        Me.btn_DiscNext.Size = New System.Drawing.Size(60, 49)
        Me.btn_DiscNext.TabIndex = 17
        Me.btn_DiscNext.UseVisualStyleBackColor = True
        '
        'btn_Disc_Prev
        '
        Me.btn_Disc_Prev.BackgroundImage = CType(resources.GetObject("btn_Disc_Prev.BackgroundImage"), System.Drawing.Image)
        Me.btn_Disc_Prev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Disc_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Disc_Prev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Disc_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_Disc_Prev.Name = "btn_Disc_Prev"
        Me.btn_Disc_Prev.Size = New System.Drawing.Size(60, 49)
        Me.btn_Disc_Prev.TabIndex = 16
        Me.btn_Disc_Prev.UseVisualStyleBackColor = True
        '
        'rob_DiffMon
        '
        Me.rob_DiffMon.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_DiffMon.AutoSize = True
        Me.rob_DiffMon.BackgroundImage = CType(resources.GetObject("rob_DiffMon.BackgroundImage"), System.Drawing.Image)
        Me.rob_DiffMon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rob_DiffMon.Checked = True
        Me.rob_DiffMon.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_DiffMon.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rob_DiffMon.Location = New System.Drawing.Point(0, 0)
        Me.rob_DiffMon.Name = "rob_DiffMon"
        Me.rob_DiffMon.Size = New System.Drawing.Size(96, 40)
        Me.rob_DiffMon.TabIndex = 2
        Me.rob_DiffMon.TabStop = True
        Me.rob_DiffMon.Text = "折扣金額"
        Me.rob_DiffMon.UseVisualStyleBackColor = True
        '
        'rob_DiffPercent
        '
        Me.rob_DiffPercent.Appearance = System.Windows.Forms.Appearance.Button
        Me.rob_DiffPercent.AutoSize = True
        Me.rob_DiffPercent.BackgroundImage = CType(resources.GetObject("rob_DiffPercent.BackgroundImage"), System.Drawing.Image)
        Me.rob_DiffPercent.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.rob_DiffPercent.Dock = System.Windows.Forms.DockStyle.Left
        Me.rob_DiffPercent.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rob_DiffPercent.Location = New System.Drawing.Point(96, 0)
        Me.rob_DiffPercent.Name = "rob_DiffPercent"
        Me.rob_DiffPercent.Size = New System.Drawing.Size(115, 40)
        Me.rob_DiffPercent.TabIndex = 3
        Me.rob_DiffPercent.Text = "折扣百分比"
        Me.rob_DiffPercent.UseVisualStyleBackColor = True
        '
        'txt_DiscPrice
        '
        Me.txt_DiscPrice.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_DiscPrice.Location = New System.Drawing.Point(365, 8)
        Me.txt_DiscPrice.Name = "txt_DiscPrice"
        Me.txt_DiscPrice.Size = New System.Drawing.Size(116, 29)
        Me.txt_DiscPrice.TabIndex = 4
        '
        'lbl_DiscPrice
        '
        Me.lbl_DiscPrice.BackColor = System.Drawing.Color.Transparent
        Me.lbl_DiscPrice.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DiscPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DiscPrice.Location = New System.Drawing.Point(223, 11)
        Me.lbl_DiscPrice.Name = "lbl_DiscPrice"
        Me.lbl_DiscPrice.Size = New System.Drawing.Size(127, 22)
        Me.lbl_DiscPrice.TabIndex = 45
        Me.lbl_DiscPrice.Text = "折扣金額"
        Me.lbl_DiscPrice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_DiscDesc
        '
        Me.lbl_DiscDesc.AutoSize = True
        Me.lbl_DiscDesc.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DiscDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_DiscDesc.Location = New System.Drawing.Point(486, 9)
        Me.lbl_DiscDesc.Name = "lbl_DiscDesc"
        Me.lbl_DiscDesc.Size = New System.Drawing.Size(33, 26)
        Me.lbl_DiscDesc.TabIndex = 47
        Me.lbl_DiscDesc.Text = "元"
        '
        'pnl_DiscPrice
        '
        Me.pnl_DiscPrice.BackColor = System.Drawing.Color.Transparent
        Me.pnl_DiscPrice.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_DiscPrice.Controls.Add(Me.lbl_DiscDesc)
        Me.pnl_DiscPrice.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_DiscPrice.Controls.Add(Me.lbl_DiscPrice)
        Me.pnl_DiscPrice.Controls.Add(Me.btn_OK)
        Me.pnl_DiscPrice.Controls.Add(Me.txt_DiscPrice)
        Me.pnl_DiscPrice.Controls.Add(Me.rob_DiffPercent)
        Me.pnl_DiscPrice.Controls.Add(Me.rob_DiffMon)
        Me.pnl_DiscPrice.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_DiscPrice.Location = New System.Drawing.Point(40, 354)
        Me.pnl_DiscPrice.Name = "pnl_DiscPrice"
        Me.pnl_DiscPrice.Size = New System.Drawing.Size(936, 44)
        Me.pnl_DiscPrice.TabIndex = 105
        Me.pnl_DiscPrice.Visible = False
        '
        'img_Week
        '
        Me.img_Week.ImageStream = CType(resources.GetObject("img_Week.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_Week.TransparentColor = System.Drawing.Color.Transparent
        Me.img_Week.Images.SetKeyName(0, "btn_1.gif")
        Me.img_Week.Images.SetKeyName(1, "btn_2.gif")
        Me.img_Week.Images.SetKeyName(2, "btn_3.gif")
        Me.img_Week.Images.SetKeyName(3, "btn_4.gif")
        Me.img_Week.Images.SetKeyName(4, "btn_5.gif")
        Me.img_Week.Images.SetKeyName(5, "btn_6.gif")
        Me.img_Week.Images.SetKeyName(6, "btn_7.gif")
        Me.img_Week.Images.SetKeyName(7, "btn_n1_35.gif")
        Me.img_Week.Images.SetKeyName(8, "btn_n2_35.gif")
        Me.img_Week.Images.SetKeyName(9, "btn_n3_35.gif")
        Me.img_Week.Images.SetKeyName(10, "btn_n4_35.gif")
        Me.img_Week.Images.SetKeyName(11, "btn_n5_35.gif")
        Me.img_Week.Images.SetKeyName(12, "btn_n6_35.gif")
        Me.img_Week.Images.SetKeyName(13, "btn_n7_35.gif")
        '
        'img_Month
        '
        Me.img_Month.ImageStream = CType(resources.GetObject("img_Month.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_Month.TransparentColor = System.Drawing.Color.Transparent
        Me.img_Month.Images.SetKeyName(0, "btn_btn2.gif")
        Me.img_Month.Images.SetKeyName(1, "btn_btn1.gif")
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel1.Location = New System.Drawing.Point(40, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(936, 30)
        Me.Panel1.TabIndex = 107
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(40, 760)
        Me.Panel2.TabIndex = 108
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Location = New System.Drawing.Point(976, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(40, 760)
        Me.Panel3.TabIndex = 109
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(40, 713)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(936, 47)
        Me.Panel4.TabIndex = 110
        '
        'fm_30_001_Prd_DISC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpb_Meat)
        Me.Controls.Add(Me.pnl_DiscPrice)
        Me.Controls.Add(Me.moc_DateE)
        Me.Controls.Add(Me.moc_DateS)
        Me.Controls.Add(Me.pnl_Date)
        Me.Controls.Add(Me.pnl_Week)
        Me.Controls.Add(Me.pnl_Day)
        Me.Controls.Add(Me.pnl_Month)
        Me.Controls.Add(Me.pnl_DiscClass)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pel_Title)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_30_001_Prd_DISC"
        Me.pel_Title.ResumeLayout(False)
        Me.pel_Title.PerformLayout()
        Me.pnl_DiscClass.ResumeLayout(False)
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Month.ResumeLayout(False)
        Me.pnl_Month.PerformLayout()
        Me.pnl_MonthE.ResumeLayout(False)
        Me.pnl_MonthS.ResumeLayout(False)
        Me.pnl_Day.ResumeLayout(False)
        Me.pnl_Day.PerformLayout()
        Me.pnl_Week.ResumeLayout(False)
        Me.pnl_WeekS.ResumeLayout(False)
        Me.pnl_WeekS.PerformLayout()
        Me.pnl_Date.ResumeLayout(False)
        Me.pnl_Date.PerformLayout()
        Me.gpb_Meat.ResumeLayout(False)
        Me.pnl_Meat.ResumeLayout(False)
        Me.gpb_PrdName.ResumeLayout(False)
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_MeatPage.ResumeLayout(False)
        CType(Me.dgv_ComboData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb_PrdClass.ResumeLayout(False)
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_ClassPage.ResumeLayout(False)
        Me.pnl_MeatList.ResumeLayout(False)
        CType(Me.dgv_MealList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_MeatControl.ResumeLayout(False)
        Me.gpb_DiscPrd.ResumeLayout(False)
        CType(Me.dgv_Disc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_DsicControl.ResumeLayout(False)
        Me.pnl_DiscPrice.ResumeLayout(False)
        Me.pnl_DiscPrice.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
