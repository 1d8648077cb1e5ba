Partial Class fm_10_004_PrdClass_Def
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_10_004_PrdClass_Def))
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle8 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle9 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle10 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle11 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.pnl_PrdClass = New System.Windows.Forms.Panel()
        Me.dgv_PrdClass = New System.Windows.Forms.DataGridView()
        Me.pnl_Page1 = New System.Windows.Forms.Panel()
        Me.btn_Download1 = New System.Windows.Forms.Button()
        Me.btn_Upload1 = New System.Windows.Forms.Button()
        Me.pnl_Control2 = New System.Windows.Forms.Panel()
        Me.btn_PrdInfo = New System.Windows.Forms.Button()
        Me.btn_PrdClass = New System.Windows.Forms.Button()
        Me.lbl_FunMapNo = New System.Windows.Forms.Label()
        Me.pnl_Right = New System.Windows.Forms.Panel()
        Me.gpb_AddPrdClass = New System.Windows.Forms.GroupBox()
        Me.lbl_Add_SellOut = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_NonSELL_OUT = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_SELL_OUT = New System.Windows.Forms.RadioButton()
        Me.txt_Add_Remarks = New System.Windows.Forms.TextBox()
        Me.lbl_Add_Remarks = New System.Windows.Forms.Label()
        Me.txt_Add_PrtID = New System.Windows.Forms.TextBox()
        Me.lbl_Add_PrtID = New System.Windows.Forms.Label()
        Me.lbl_Add_PrtFlag = New System.Windows.Forms.Label()
        Me.txt_Add_PrdClass = New System.Windows.Forms.TextBox()
        Me.btn_Add_End = New System.Windows.Forms.Button()
        Me.btn_Add_OK = New System.Windows.Forms.Button()
        Me.txt_Add_ClassDesc = New System.Windows.Forms.TextBox()
        Me.lbl_Add_PrdDesc = New System.Windows.Forms.Label()
        Me.lbl_Add_PrdClass = New System.Windows.Forms.Label()
        Me.gpb_Add_PrtFlag = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_PrtDisable = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_PrtEnable = New System.Windows.Forms.RadioButton()
        Me.gpb_EditPrdClass = New System.Windows.Forms.GroupBox()
        Me.lbl_Edit_SellOut = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_NonSELL_OUT = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_SELL_OUT = New System.Windows.Forms.RadioButton()
        Me.txt_Edit_Remarks = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_Remarks = New System.Windows.Forms.Label()
        Me.txt_Edit_PrtID = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_PrtID = New System.Windows.Forms.Label()
        Me.lbl_Edit_PrtFlag = New System.Windows.Forms.Label()
        Me.txt_Edit_PrdClass = New System.Windows.Forms.TextBox()
        Me.txt_Edit_ClassDesc = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_PrdDesc = New System.Windows.Forms.Label()
        Me.lbl_Edit_PrdClass = New System.Windows.Forms.Label()
        Me.gpb_Edit_PrtFlag = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_PrtDisable = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_PrtEnable = New System.Windows.Forms.RadioButton()
        Me.gpb_PrdClass = New System.Windows.Forms.GroupBox()
        Me.pnl_PrdClassMap = New System.Windows.Forms.Panel()
        Me.pnl_NewPrdName = New System.Windows.Forms.Panel()
        Me.dgv_NewPrdName = New System.Windows.Forms.DataGridView()
        Me.pnl_Page3 = New System.Windows.Forms.Panel()
        Me.btn_Upload3 = New System.Windows.Forms.Button()
        Me.lbl_PrdName = New System.Windows.Forms.Label()
        Me.btn_Download3 = New System.Windows.Forms.Button()
        Me.pnl_PrdName = New System.Windows.Forms.Panel()
        Me.dgv_PrdName = New System.Windows.Forms.DataGridView()
        Me.pnl_Page2 = New System.Windows.Forms.Panel()
        Me.btn_Upload2 = New System.Windows.Forms.Button()
        Me.lbl_PrdClass = New System.Windows.Forms.Label()
        Me.btn_Download2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnl_Main = New System.Windows.Forms.Panel()
        Me.pnl_Control = New System.Windows.Forms.Panel()
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.btn_DelPrdClass = New System.Windows.Forms.Button()
        Me.btn_EditPrdClass = New System.Windows.Forms.Button()
        Me.btn_AddPrdClass = New System.Windows.Forms.Button()
        Me.pnl_PrdClass.SuspendLayout()
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page1.SuspendLayout()
        Me.pnl_Control2.SuspendLayout()
        Me.pnl_Right.SuspendLayout()
        Me.gpb_AddPrdClass.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpb_Add_PrtFlag.SuspendLayout()
        Me.gpb_EditPrdClass.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.gpb_Edit_PrtFlag.SuspendLayout()
        Me.gpb_PrdClass.SuspendLayout()
        Me.pnl_PrdClassMap.SuspendLayout()
        Me.pnl_NewPrdName.SuspendLayout()
        CType(Me.dgv_NewPrdName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page3.SuspendLayout()
        Me.pnl_PrdName.SuspendLayout()
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page2.SuspendLayout()
        Me.pnl_Main.SuspendLayout()
        Me.pnl_Control.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_PrdClass
        '
        Me.pnl_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.pnl_PrdClass.Controls.Add(Me.dgv_PrdClass)
        Me.pnl_PrdClass.Controls.Add(Me.pnl_Page1)
        Me.pnl_PrdClass.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_PrdClass.Location = New System.Drawing.Point(0, 0)
        Me.pnl_PrdClass.Name = "pnl_PrdClass"
        Me.pnl_PrdClass.Size = New System.Drawing.Size(280, 682)
        Me.pnl_PrdClass.TabIndex = 82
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
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_PrdClass.ColumnHeadersHeight = 80
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgv_PrdClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdClass.Location = New System.Drawing.Point(75, 0)
        Me.dgv_PrdClass.MultiSelect = False
        Me.dgv_PrdClass.Name = "dgv_PrdClass"
        Me.dgv_PrdClass.RowHeadersVisible = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.dgv_PrdClass.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.RowTemplate.DividerHeight = 3
        Me.dgv_PrdClass.RowTemplate.Height = 30
        Me.dgv_PrdClass.RowTemplate.ReadOnly = True
        Me.dgv_PrdClass.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdClass.Size = New System.Drawing.Size(205, 682)
        Me.dgv_PrdClass.TabIndex = 95
        '
        'pnl_Page1
        '
        Me.pnl_Page1.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Page1.Controls.Add(Me.btn_Download1)
        Me.pnl_Page1.Controls.Add(Me.btn_Upload1)
        Me.pnl_Page1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page1.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page1.Name = "pnl_Page1"
        Me.pnl_Page1.Size = New System.Drawing.Size(75, 682)
        Me.pnl_Page1.TabIndex = 94
        '
        'btn_Download1
        '
        Me.btn_Download1.BackgroundImage = CType(resources.GetObject("btn_Download1.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download1.Location = New System.Drawing.Point(0, 612)
        Me.btn_Download1.Name = "btn_Download1"
        Me.btn_Download1.Size = New System.Drawing.Size(75, 70)
        Me.btn_Download1.TabIndex = 3
        Me.btn_Download1.UseVisualStyleBackColor = True
        '
        'btn_Upload1
        '
        Me.btn_Upload1.BackgroundImage = CType(resources.GetObject("btn_Upload1.BackgroundImage"), System.Drawing.Image)
        Me.btn_Upload1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Upload1.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Upload1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Upload1.Location = New System.Drawing.Point(0, 0)
        Me.btn_Upload1.Name = "btn_Upload1"
        Me.btn_Upload1.Size = New System.Drawing.Size(75, 70)
        Me.btn_Upload1.TabIndex = 2
        Me.btn_Upload1.UseVisualStyleBackColor = True
        '
        'pnl_Control2
        '
        Me.pnl_Control2.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Control2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Control2.Controls.Add(Me.btn_PrdInfo)
        Me.pnl_Control2.Controls.Add(Me.btn_PrdClass)
        Me.pnl_Control2.Controls.Add(Me.lbl_FunMapNo)
        Me.pnl_Control2.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Control2.Location = New System.Drawing.Point(280, 0)
        Me.pnl_Control2.Name = "pnl_Control2"
        Me.pnl_Control2.Size = New System.Drawing.Size(658, 48)
        Me.pnl_Control2.TabIndex = 86
        '
        'btn_PrdInfo
        '
        Me.btn_PrdInfo.AutoSize = True
        Me.btn_PrdInfo.BackColor = System.Drawing.Color.Transparent
        Me.btn_PrdInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_PrdInfo.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdInfo.Image = CType(resources.GetObject("btn_PrdInfo.Image"), System.Drawing.Image)
        Me.btn_PrdInfo.Location = New System.Drawing.Point(6, 1)
        Me.btn_PrdInfo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_PrdInfo.Name = "btn_PrdInfo"
        Me.btn_PrdInfo.Size = New System.Drawing.Size(123, 43)
        Me.btn_PrdInfo.TabIndex = 211
        Me.btn_PrdInfo.UseVisualStyleBackColor = False
        '
        'btn_PrdClass
        '
        Me.btn_PrdClass.AutoSize = True
        Me.btn_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.btn_PrdClass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_PrdClass.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdClass.ForeColor = System.Drawing.Color.Black
        Me.btn_PrdClass.Image = CType(resources.GetObject("btn_PrdClass.Image"), System.Drawing.Image)
        Me.btn_PrdClass.Location = New System.Drawing.Point(135, 1)
        Me.btn_PrdClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_PrdClass.Name = "btn_PrdClass"
        Me.btn_PrdClass.Size = New System.Drawing.Size(163, 43)
        Me.btn_PrdClass.TabIndex = 210
        Me.btn_PrdClass.UseVisualStyleBackColor = False
        '
        'lbl_FunMapNo
        '
        Me.lbl_FunMapNo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FunMapNo.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_FunMapNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_FunMapNo.Location = New System.Drawing.Point(335, 15)
        Me.lbl_FunMapNo.Name = "lbl_FunMapNo"
        Me.lbl_FunMapNo.Size = New System.Drawing.Size(97, 17)
        Me.lbl_FunMapNo.TabIndex = 209
        Me.lbl_FunMapNo.Text = "存放餐別座標"
        Me.lbl_FunMapNo.Visible = False
        '
        'pnl_Right
        '
        Me.pnl_Right.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Right.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Right.Controls.Add(Me.gpb_PrdClass)
        Me.pnl_Right.Controls.Add(Me.gpb_AddPrdClass)
        Me.pnl_Right.Controls.Add(Me.gpb_EditPrdClass)
        Me.pnl_Right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Right.Location = New System.Drawing.Point(280, 48)
        Me.pnl_Right.Name = "pnl_Right"
        Me.pnl_Right.Size = New System.Drawing.Size(658, 587)
        Me.pnl_Right.TabIndex = 87
        '
        'gpb_AddPrdClass
        '
        Me.gpb_AddPrdClass.BackColor = System.Drawing.Color.Transparent
        Me.gpb_AddPrdClass.Controls.Add(Me.lbl_Add_SellOut)
        Me.gpb_AddPrdClass.Controls.Add(Me.GroupBox1)
        Me.gpb_AddPrdClass.Controls.Add(Me.txt_Add_Remarks)
        Me.gpb_AddPrdClass.Controls.Add(Me.lbl_Add_Remarks)
        Me.gpb_AddPrdClass.Controls.Add(Me.txt_Add_PrtID)
        Me.gpb_AddPrdClass.Controls.Add(Me.lbl_Add_PrtID)
        Me.gpb_AddPrdClass.Controls.Add(Me.lbl_Add_PrtFlag)
        Me.gpb_AddPrdClass.Controls.Add(Me.txt_Add_PrdClass)
        Me.gpb_AddPrdClass.Controls.Add(Me.btn_Add_End)
        Me.gpb_AddPrdClass.Controls.Add(Me.btn_Add_OK)
        Me.gpb_AddPrdClass.Controls.Add(Me.txt_Add_ClassDesc)
        Me.gpb_AddPrdClass.Controls.Add(Me.lbl_Add_PrdDesc)
        Me.gpb_AddPrdClass.Controls.Add(Me.lbl_Add_PrdClass)
        Me.gpb_AddPrdClass.Controls.Add(Me.gpb_Add_PrtFlag)
        Me.gpb_AddPrdClass.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_AddPrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_AddPrdClass.Location = New System.Drawing.Point(71, 6)
        Me.gpb_AddPrdClass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gpb_AddPrdClass.Name = "gpb_AddPrdClass"
        Me.gpb_AddPrdClass.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gpb_AddPrdClass.Size = New System.Drawing.Size(711, 448)
        Me.gpb_AddPrdClass.TabIndex = 82
        Me.gpb_AddPrdClass.TabStop = False
        Me.gpb_AddPrdClass.Text = "新增餐別設定資料"
        Me.gpb_AddPrdClass.Visible = False
        '
        'lbl_Add_SellOut
        '
        Me.lbl_Add_SellOut.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_SellOut.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_SellOut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_SellOut.Location = New System.Drawing.Point(54, 135)
        Me.lbl_Add_SellOut.Name = "lbl_Add_SellOut"
        Me.lbl_Add_SellOut.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_SellOut.TabIndex = 108
        Me.lbl_Add_SellOut.Text = "是否售完"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdi_Add_NonSELL_OUT)
        Me.GroupBox1.Controls.Add(Me.rdi_Add_SELL_OUT)
        Me.GroupBox1.Location = New System.Drawing.Point(169, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(145, 45)
        Me.GroupBox1.TabIndex = 109
        Me.GroupBox1.TabStop = False
        '
        'rdi_Add_NonSELL_OUT
        '
        Me.rdi_Add_NonSELL_OUT.AutoSize = True
        Me.rdi_Add_NonSELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_NonSELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Add_NonSELL_OUT.Location = New System.Drawing.Point(83, 17)
        Me.rdi_Add_NonSELL_OUT.Name = "rdi_Add_NonSELL_OUT"
        Me.rdi_Add_NonSELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_NonSELL_OUT.TabIndex = 1
        Me.rdi_Add_NonSELL_OUT.Text = "否"
        Me.rdi_Add_NonSELL_OUT.UseVisualStyleBackColor = True
        '
        'rdi_Add_SELL_OUT
        '
        Me.rdi_Add_SELL_OUT.AutoSize = True
        Me.rdi_Add_SELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_SELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Add_SELL_OUT.Location = New System.Drawing.Point(5, 17)
        Me.rdi_Add_SELL_OUT.Name = "rdi_Add_SELL_OUT"
        Me.rdi_Add_SELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_SELL_OUT.TabIndex = 0
        Me.rdi_Add_SELL_OUT.Text = "是"
        Me.rdi_Add_SELL_OUT.UseVisualStyleBackColor = True
        '
        'txt_Add_Remarks
        '
        Me.txt_Add_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_Remarks.Location = New System.Drawing.Point(169, 175)
        Me.txt_Add_Remarks.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Add_Remarks.MaxLength = 60
        Me.txt_Add_Remarks.Name = "txt_Add_Remarks"
        Me.txt_Add_Remarks.Size = New System.Drawing.Size(400, 35)
        Me.txt_Add_Remarks.TabIndex = 41
        '
        'lbl_Add_Remarks
        '
        Me.lbl_Add_Remarks.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_Remarks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_Remarks.Location = New System.Drawing.Point(54, 189)
        Me.lbl_Add_Remarks.Name = "lbl_Add_Remarks"
        Me.lbl_Add_Remarks.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_Remarks.TabIndex = 40
        Me.lbl_Add_Remarks.Text = "備  註"
        Me.lbl_Add_Remarks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Add_PrtID
        '
        Me.txt_Add_PrtID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_PrtID.Location = New System.Drawing.Point(189, 377)
        Me.txt_Add_PrtID.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Add_PrtID.MaxLength = 15
        Me.txt_Add_PrtID.Name = "txt_Add_PrtID"
        Me.txt_Add_PrtID.Size = New System.Drawing.Size(182, 35)
        Me.txt_Add_PrtID.TabIndex = 39
        Me.txt_Add_PrtID.Visible = False
        '
        'lbl_Add_PrtID
        '
        Me.lbl_Add_PrtID.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrtID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrtID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrtID.Location = New System.Drawing.Point(40, 377)
        Me.lbl_Add_PrtID.Name = "lbl_Add_PrtID"
        Me.lbl_Add_PrtID.Size = New System.Drawing.Size(120, 25)
        Me.lbl_Add_PrtID.TabIndex = 38
        Me.lbl_Add_PrtID.Text = "印表機名稱"
        Me.lbl_Add_PrtID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Add_PrtID.Visible = False
        '
        'lbl_Add_PrtFlag
        '
        Me.lbl_Add_PrtFlag.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrtFlag.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrtFlag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrtFlag.Location = New System.Drawing.Point(22, 337)
        Me.lbl_Add_PrtFlag.Name = "lbl_Add_PrtFlag"
        Me.lbl_Add_PrtFlag.Size = New System.Drawing.Size(140, 25)
        Me.lbl_Add_PrtFlag.TabIndex = 36
        Me.lbl_Add_PrtFlag.Text = "是否列印菜單"
        Me.lbl_Add_PrtFlag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Add_PrtFlag.Visible = False
        '
        'txt_Add_PrdClass
        '
        Me.txt_Add_PrdClass.Enabled = False
        Me.txt_Add_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_PrdClass.Location = New System.Drawing.Point(169, 33)
        Me.txt_Add_PrdClass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Add_PrdClass.MaxLength = 5
        Me.txt_Add_PrdClass.Name = "txt_Add_PrdClass"
        Me.txt_Add_PrdClass.Size = New System.Drawing.Size(116, 35)
        Me.txt_Add_PrdClass.TabIndex = 35
        '
        'btn_Add_End
        '
        Me.btn_Add_End.AutoSize = True
        Me.btn_Add_End.BackColor = System.Drawing.Color.White
        Me.btn_Add_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Add_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Add_End.Image = CType(resources.GetObject("btn_Add_End.Image"), System.Drawing.Image)
        Me.btn_Add_End.Location = New System.Drawing.Point(363, 242)
        Me.btn_Add_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Add_End.Name = "btn_Add_End"
        Me.btn_Add_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_Add_End.TabIndex = 27
        Me.btn_Add_End.UseVisualStyleBackColor = False
        '
        'btn_Add_OK
        '
        Me.btn_Add_OK.AutoSize = True
        Me.btn_Add_OK.BackColor = System.Drawing.Color.White
        Me.btn_Add_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Add_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Add_OK.Image = CType(resources.GetObject("btn_Add_OK.Image"), System.Drawing.Image)
        Me.btn_Add_OK.Location = New System.Drawing.Point(216, 242)
        Me.btn_Add_OK.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Add_OK.Name = "btn_Add_OK"
        Me.btn_Add_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_Add_OK.TabIndex = 26
        Me.btn_Add_OK.UseVisualStyleBackColor = False
        '
        'txt_Add_ClassDesc
        '
        Me.txt_Add_ClassDesc.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_ClassDesc.Location = New System.Drawing.Point(169, 74)
        Me.txt_Add_ClassDesc.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Add_ClassDesc.MaxLength = 60
        Me.txt_Add_ClassDesc.Name = "txt_Add_ClassDesc"
        Me.txt_Add_ClassDesc.Size = New System.Drawing.Size(400, 35)
        Me.txt_Add_ClassDesc.TabIndex = 19
        '
        'lbl_Add_PrdDesc
        '
        Me.lbl_Add_PrdDesc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrdDesc.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrdDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrdDesc.Location = New System.Drawing.Point(54, 82)
        Me.lbl_Add_PrdDesc.Name = "lbl_Add_PrdDesc"
        Me.lbl_Add_PrdDesc.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_PrdDesc.TabIndex = 15
        Me.lbl_Add_PrdDesc.Text = "餐別名稱"
        Me.lbl_Add_PrdDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Add_PrdClass
        '
        Me.lbl_Add_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Add_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrdClass.Location = New System.Drawing.Point(22, 42)
        Me.lbl_Add_PrdClass.Name = "lbl_Add_PrdClass"
        Me.lbl_Add_PrdClass.Size = New System.Drawing.Size(140, 25)
        Me.lbl_Add_PrdClass.TabIndex = 14
        Me.lbl_Add_PrdClass.Text = "餐別系統編號"
        Me.lbl_Add_PrdClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpb_Add_PrtFlag
        '
        Me.gpb_Add_PrtFlag.Controls.Add(Me.rdi_Add_PrtDisable)
        Me.gpb_Add_PrtFlag.Controls.Add(Me.rdi_Add_PrtEnable)
        Me.gpb_Add_PrtFlag.Location = New System.Drawing.Point(189, 321)
        Me.gpb_Add_PrtFlag.Name = "gpb_Add_PrtFlag"
        Me.gpb_Add_PrtFlag.Size = New System.Drawing.Size(149, 47)
        Me.gpb_Add_PrtFlag.TabIndex = 42
        Me.gpb_Add_PrtFlag.TabStop = False
        Me.gpb_Add_PrtFlag.Visible = False
        '
        'rdi_Add_PrtDisable
        '
        Me.rdi_Add_PrtDisable.AutoSize = True
        Me.rdi_Add_PrtDisable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_PrtDisable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Add_PrtDisable.Location = New System.Drawing.Point(77, 17)
        Me.rdi_Add_PrtDisable.Name = "rdi_Add_PrtDisable"
        Me.rdi_Add_PrtDisable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_PrtDisable.TabIndex = 1
        Me.rdi_Add_PrtDisable.Text = "否"
        Me.rdi_Add_PrtDisable.UseVisualStyleBackColor = True
        '
        'rdi_Add_PrtEnable
        '
        Me.rdi_Add_PrtEnable.AutoSize = True
        Me.rdi_Add_PrtEnable.Checked = True
        Me.rdi_Add_PrtEnable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_PrtEnable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Add_PrtEnable.Location = New System.Drawing.Point(5, 17)
        Me.rdi_Add_PrtEnable.Name = "rdi_Add_PrtEnable"
        Me.rdi_Add_PrtEnable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_PrtEnable.TabIndex = 0
        Me.rdi_Add_PrtEnable.TabStop = True
        Me.rdi_Add_PrtEnable.Text = "是"
        Me.rdi_Add_PrtEnable.UseVisualStyleBackColor = True
        '
        'gpb_EditPrdClass
        '
        Me.gpb_EditPrdClass.BackColor = System.Drawing.Color.Transparent
        Me.gpb_EditPrdClass.Controls.Add(Me.lbl_Edit_SellOut)
        Me.gpb_EditPrdClass.Controls.Add(Me.GroupBox5)
        Me.gpb_EditPrdClass.Controls.Add(Me.txt_Edit_Remarks)
        Me.gpb_EditPrdClass.Controls.Add(Me.lbl_Edit_Remarks)
        Me.gpb_EditPrdClass.Controls.Add(Me.txt_Edit_PrtID)
        Me.gpb_EditPrdClass.Controls.Add(Me.lbl_Edit_PrtID)
        Me.gpb_EditPrdClass.Controls.Add(Me.lbl_Edit_PrtFlag)
        Me.gpb_EditPrdClass.Controls.Add(Me.txt_Edit_PrdClass)
        Me.gpb_EditPrdClass.Controls.Add(Me.txt_Edit_ClassDesc)
        Me.gpb_EditPrdClass.Controls.Add(Me.lbl_Edit_PrdDesc)
        Me.gpb_EditPrdClass.Controls.Add(Me.lbl_Edit_PrdClass)
        Me.gpb_EditPrdClass.Controls.Add(Me.gpb_Edit_PrtFlag)
        Me.gpb_EditPrdClass.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_EditPrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_EditPrdClass.Location = New System.Drawing.Point(42, 39)
        Me.gpb_EditPrdClass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gpb_EditPrdClass.Name = "gpb_EditPrdClass"
        Me.gpb_EditPrdClass.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gpb_EditPrdClass.Size = New System.Drawing.Size(793, 489)
        Me.gpb_EditPrdClass.TabIndex = 83
        Me.gpb_EditPrdClass.TabStop = False
        Me.gpb_EditPrdClass.Text = "餐別基本資料"
        '
        'lbl_Edit_SellOut
        '
        Me.lbl_Edit_SellOut.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_SellOut.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_SellOut.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_SellOut.Location = New System.Drawing.Point(59, 128)
        Me.lbl_Edit_SellOut.Name = "lbl_Edit_SellOut"
        Me.lbl_Edit_SellOut.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_SellOut.TabIndex = 106
        Me.lbl_Edit_SellOut.Text = "是否售完"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rdi_Edit_NonSELL_OUT)
        Me.GroupBox5.Controls.Add(Me.rdi_Edit_SELL_OUT)
        Me.GroupBox5.Location = New System.Drawing.Point(169, 110)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(145, 45)
        Me.GroupBox5.TabIndex = 107
        Me.GroupBox5.TabStop = False
        '
        'rdi_Edit_NonSELL_OUT
        '
        Me.rdi_Edit_NonSELL_OUT.AutoSize = True
        Me.rdi_Edit_NonSELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_NonSELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Edit_NonSELL_OUT.Location = New System.Drawing.Point(83, 17)
        Me.rdi_Edit_NonSELL_OUT.Name = "rdi_Edit_NonSELL_OUT"
        Me.rdi_Edit_NonSELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_NonSELL_OUT.TabIndex = 1
        Me.rdi_Edit_NonSELL_OUT.Text = "否"
        Me.rdi_Edit_NonSELL_OUT.UseVisualStyleBackColor = True
        '
        'rdi_Edit_SELL_OUT
        '
        Me.rdi_Edit_SELL_OUT.AutoSize = True
        Me.rdi_Edit_SELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_SELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Edit_SELL_OUT.Location = New System.Drawing.Point(5, 17)
        Me.rdi_Edit_SELL_OUT.Name = "rdi_Edit_SELL_OUT"
        Me.rdi_Edit_SELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_SELL_OUT.TabIndex = 0
        Me.rdi_Edit_SELL_OUT.Text = "是"
        Me.rdi_Edit_SELL_OUT.UseVisualStyleBackColor = True
        '
        'txt_Edit_Remarks
        '
        Me.txt_Edit_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_Remarks.Location = New System.Drawing.Point(169, 175)
        Me.txt_Edit_Remarks.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Edit_Remarks.MaxLength = 60
        Me.txt_Edit_Remarks.Name = "txt_Edit_Remarks"
        Me.txt_Edit_Remarks.Size = New System.Drawing.Size(400, 35)
        Me.txt_Edit_Remarks.TabIndex = 41
        '
        'lbl_Edit_Remarks
        '
        Me.lbl_Edit_Remarks.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_Remarks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_Remarks.Location = New System.Drawing.Point(59, 180)
        Me.lbl_Edit_Remarks.Name = "lbl_Edit_Remarks"
        Me.lbl_Edit_Remarks.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_Remarks.TabIndex = 40
        Me.lbl_Edit_Remarks.Text = "備  註"
        Me.lbl_Edit_Remarks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Edit_PrtID
        '
        Me.txt_Edit_PrtID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_PrtID.Location = New System.Drawing.Point(169, 301)
        Me.txt_Edit_PrtID.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Edit_PrtID.MaxLength = 15
        Me.txt_Edit_PrtID.Name = "txt_Edit_PrtID"
        Me.txt_Edit_PrtID.Size = New System.Drawing.Size(200, 35)
        Me.txt_Edit_PrtID.TabIndex = 39
        Me.txt_Edit_PrtID.Visible = False
        '
        'lbl_Edit_PrtID
        '
        Me.lbl_Edit_PrtID.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrtID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrtID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrtID.Location = New System.Drawing.Point(24, 305)
        Me.lbl_Edit_PrtID.Name = "lbl_Edit_PrtID"
        Me.lbl_Edit_PrtID.Size = New System.Drawing.Size(140, 25)
        Me.lbl_Edit_PrtID.TabIndex = 38
        Me.lbl_Edit_PrtID.Text = "印表機名稱"
        Me.lbl_Edit_PrtID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Edit_PrtID.Visible = False
        '
        'lbl_Edit_PrtFlag
        '
        Me.lbl_Edit_PrtFlag.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrtFlag.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrtFlag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrtFlag.Location = New System.Drawing.Point(24, 259)
        Me.lbl_Edit_PrtFlag.Name = "lbl_Edit_PrtFlag"
        Me.lbl_Edit_PrtFlag.Size = New System.Drawing.Size(140, 25)
        Me.lbl_Edit_PrtFlag.TabIndex = 36
        Me.lbl_Edit_PrtFlag.Text = "是否列印菜單"
        Me.lbl_Edit_PrtFlag.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_Edit_PrtFlag.Visible = False
        '
        'txt_Edit_PrdClass
        '
        Me.txt_Edit_PrdClass.Enabled = False
        Me.txt_Edit_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_PrdClass.Location = New System.Drawing.Point(169, 33)
        Me.txt_Edit_PrdClass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Edit_PrdClass.MaxLength = 5
        Me.txt_Edit_PrdClass.Name = "txt_Edit_PrdClass"
        Me.txt_Edit_PrdClass.Size = New System.Drawing.Size(116, 35)
        Me.txt_Edit_PrdClass.TabIndex = 35
        '
        'txt_Edit_ClassDesc
        '
        Me.txt_Edit_ClassDesc.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_ClassDesc.Location = New System.Drawing.Point(169, 74)
        Me.txt_Edit_ClassDesc.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Edit_ClassDesc.MaxLength = 60
        Me.txt_Edit_ClassDesc.Name = "txt_Edit_ClassDesc"
        Me.txt_Edit_ClassDesc.Size = New System.Drawing.Size(400, 35)
        Me.txt_Edit_ClassDesc.TabIndex = 19
        '
        'lbl_Edit_PrdDesc
        '
        Me.lbl_Edit_PrdDesc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrdDesc.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrdDesc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrdDesc.Location = New System.Drawing.Point(59, 78)
        Me.lbl_Edit_PrdDesc.Name = "lbl_Edit_PrdDesc"
        Me.lbl_Edit_PrdDesc.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_PrdDesc.TabIndex = 15
        Me.lbl_Edit_PrdDesc.Text = "餐別名稱"
        Me.lbl_Edit_PrdDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Edit_PrdClass
        '
        Me.lbl_Edit_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Edit_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrdClass.Location = New System.Drawing.Point(24, 40)
        Me.lbl_Edit_PrdClass.Name = "lbl_Edit_PrdClass"
        Me.lbl_Edit_PrdClass.Size = New System.Drawing.Size(140, 25)
        Me.lbl_Edit_PrdClass.TabIndex = 14
        Me.lbl_Edit_PrdClass.Text = "餐別系統編號"
        Me.lbl_Edit_PrdClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpb_Edit_PrtFlag
        '
        Me.gpb_Edit_PrtFlag.Controls.Add(Me.rdi_Edit_PrtDisable)
        Me.gpb_Edit_PrtFlag.Controls.Add(Me.rdi_Edit_PrtEnable)
        Me.gpb_Edit_PrtFlag.Location = New System.Drawing.Point(169, 241)
        Me.gpb_Edit_PrtFlag.Name = "gpb_Edit_PrtFlag"
        Me.gpb_Edit_PrtFlag.Size = New System.Drawing.Size(164, 45)
        Me.gpb_Edit_PrtFlag.TabIndex = 42
        Me.gpb_Edit_PrtFlag.TabStop = False
        Me.gpb_Edit_PrtFlag.Visible = False
        '
        'rdi_Edit_PrtDisable
        '
        Me.rdi_Edit_PrtDisable.AutoSize = True
        Me.rdi_Edit_PrtDisable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_PrtDisable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Edit_PrtDisable.Location = New System.Drawing.Point(77, 17)
        Me.rdi_Edit_PrtDisable.Name = "rdi_Edit_PrtDisable"
        Me.rdi_Edit_PrtDisable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_PrtDisable.TabIndex = 1
        Me.rdi_Edit_PrtDisable.Text = "否"
        Me.rdi_Edit_PrtDisable.UseVisualStyleBackColor = True
        '
        'rdi_Edit_PrtEnable
        '
        Me.rdi_Edit_PrtEnable.AutoSize = True
        Me.rdi_Edit_PrtEnable.Checked = True
        Me.rdi_Edit_PrtEnable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_PrtEnable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Edit_PrtEnable.Location = New System.Drawing.Point(5, 17)
        Me.rdi_Edit_PrtEnable.Name = "rdi_Edit_PrtEnable"
        Me.rdi_Edit_PrtEnable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_PrtEnable.TabIndex = 0
        Me.rdi_Edit_PrtEnable.TabStop = True
        Me.rdi_Edit_PrtEnable.Text = "是"
        Me.rdi_Edit_PrtEnable.UseVisualStyleBackColor = True
        '
        'gpb_PrdClass
        '
        Me.gpb_PrdClass.Controls.Add(Me.pnl_PrdClassMap)
        Me.gpb_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_PrdClass.Location = New System.Drawing.Point(5, 66)
        Me.gpb_PrdClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_PrdClass.Name = "gpb_PrdClass"
        Me.gpb_PrdClass.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_PrdClass.Size = New System.Drawing.Size(774, 484)
        Me.gpb_PrdClass.TabIndex = 84
        Me.gpb_PrdClass.TabStop = False
        Me.gpb_PrdClass.Text = "餐點所屬餐別設定"
        Me.gpb_PrdClass.Visible = False
        '
        'pnl_PrdClassMap
        '
        Me.pnl_PrdClassMap.Controls.Add(Me.pnl_NewPrdName)
        Me.pnl_PrdClassMap.Controls.Add(Me.pnl_PrdName)
        Me.pnl_PrdClassMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_PrdClassMap.Location = New System.Drawing.Point(3, 30)
        Me.pnl_PrdClassMap.Name = "pnl_PrdClassMap"
        Me.pnl_PrdClassMap.Size = New System.Drawing.Size(768, 450)
        Me.pnl_PrdClassMap.TabIndex = 80
        '
        'pnl_NewPrdName
        '
        Me.pnl_NewPrdName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_NewPrdName.Controls.Add(Me.dgv_NewPrdName)
        Me.pnl_NewPrdName.Controls.Add(Me.pnl_Page3)
        Me.pnl_NewPrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_NewPrdName.Location = New System.Drawing.Point(0, 245)
        Me.pnl_NewPrdName.Name = "pnl_NewPrdName"
        Me.pnl_NewPrdName.Size = New System.Drawing.Size(768, 205)
        Me.pnl_NewPrdName.TabIndex = 91
        '
        'dgv_NewPrdName
        '
        Me.dgv_NewPrdName.AllowUserToAddRows = False
        Me.dgv_NewPrdName.AllowUserToDeleteRows = False
        Me.dgv_NewPrdName.AllowUserToResizeColumns = False
        Me.dgv_NewPrdName.AllowUserToResizeRows = False
        Me.dgv_NewPrdName.BackgroundColor = System.Drawing.Color.White
        Me.dgv_NewPrdName.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_NewPrdName.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_NewPrdName.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgv_NewPrdName.ColumnHeadersHeight = 80
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_NewPrdName.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgv_NewPrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_NewPrdName.Location = New System.Drawing.Point(70, 0)
        Me.dgv_NewPrdName.MultiSelect = False
        Me.dgv_NewPrdName.Name = "dgv_NewPrdName"
        Me.dgv_NewPrdName.RowHeadersVisible = False
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.dgv_NewPrdName.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgv_NewPrdName.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_NewPrdName.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.dgv_NewPrdName.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_NewPrdName.RowTemplate.DividerHeight = 3
        Me.dgv_NewPrdName.RowTemplate.Height = 30
        Me.dgv_NewPrdName.RowTemplate.ReadOnly = True
        Me.dgv_NewPrdName.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_NewPrdName.Size = New System.Drawing.Size(694, 201)
        Me.dgv_NewPrdName.TabIndex = 92
        '
        'pnl_Page3
        '
        Me.pnl_Page3.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Page3.Controls.Add(Me.btn_Upload3)
        Me.pnl_Page3.Controls.Add(Me.lbl_PrdName)
        Me.pnl_Page3.Controls.Add(Me.btn_Download3)
        Me.pnl_Page3.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page3.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page3.Name = "pnl_Page3"
        Me.pnl_Page3.Size = New System.Drawing.Size(70, 201)
        Me.pnl_Page3.TabIndex = 1
        '
        'btn_Upload3
        '
        Me.btn_Upload3.BackgroundImage = CType(resources.GetObject("btn_Upload3.BackgroundImage"), System.Drawing.Image)
        Me.btn_Upload3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Upload3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Upload3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Upload3.Location = New System.Drawing.Point(0, 63)
        Me.btn_Upload3.Name = "btn_Upload3"
        Me.btn_Upload3.Size = New System.Drawing.Size(70, 70)
        Me.btn_Upload3.TabIndex = 2
        Me.btn_Upload3.UseVisualStyleBackColor = True
        '
        'lbl_PrdName
        '
        Me.lbl_PrdName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdName.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_PrdName.Location = New System.Drawing.Point(0, 0)
        Me.lbl_PrdName.Name = "lbl_PrdName"
        Me.lbl_PrdName.Size = New System.Drawing.Size(70, 63)
        Me.lbl_PrdName.TabIndex = 211
        Me.lbl_PrdName.Text = "餐點清單"
        Me.lbl_PrdName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Download3
        '
        Me.btn_Download3.BackgroundImage = CType(resources.GetObject("btn_Download3.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download3.Location = New System.Drawing.Point(0, 131)
        Me.btn_Download3.Name = "btn_Download3"
        Me.btn_Download3.Size = New System.Drawing.Size(70, 70)
        Me.btn_Download3.TabIndex = 3
        Me.btn_Download3.UseVisualStyleBackColor = True
        '
        'pnl_PrdName
        '
        Me.pnl_PrdName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_PrdName.Controls.Add(Me.dgv_PrdName)
        Me.pnl_PrdName.Controls.Add(Me.pnl_Page2)
        Me.pnl_PrdName.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_PrdName.Location = New System.Drawing.Point(0, 0)
        Me.pnl_PrdName.Name = "pnl_PrdName"
        Me.pnl_PrdName.Size = New System.Drawing.Size(768, 245)
        Me.pnl_PrdName.TabIndex = 90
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
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.dgv_PrdName.ColumnHeadersHeight = 80
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle22.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.DefaultCellStyle = DataGridViewCellStyle22
        Me.dgv_PrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdName.Location = New System.Drawing.Point(70, 0)
        Me.dgv_PrdName.MultiSelect = False
        Me.dgv_PrdName.Name = "dgv_PrdName"
        Me.dgv_PrdName.RowHeadersVisible = False
        DataGridViewCellStyle21.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.dgv_PrdName.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.RowTemplate.DividerHeight = 3
        Me.dgv_PrdName.RowTemplate.Height = 30
        Me.dgv_PrdName.RowTemplate.ReadOnly = True
        Me.dgv_PrdName.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdName.Size = New System.Drawing.Size(694, 241)
        Me.dgv_PrdName.TabIndex = 92
        '
        'pnl_Page2
        '
        Me.pnl_Page2.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Page2.Controls.Add(Me.btn_Upload2)
        Me.pnl_Page2.Controls.Add(Me.lbl_PrdClass)
        Me.pnl_Page2.Controls.Add(Me.btn_Download2)
        Me.pnl_Page2.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page2.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page2.Name = "pnl_Page2"
        Me.pnl_Page2.Size = New System.Drawing.Size(70, 241)
        Me.pnl_Page2.TabIndex = 1
        '
        'btn_Upload2
        '
        Me.btn_Upload2.BackgroundImage = CType(resources.GetObject("btn_Upload2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Upload2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Upload2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Upload2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Upload2.Location = New System.Drawing.Point(0, 63)
        Me.btn_Upload2.Name = "btn_Upload2"
        Me.btn_Upload2.Size = New System.Drawing.Size(70, 70)
        Me.btn_Upload2.TabIndex = 2
        Me.btn_Upload2.UseVisualStyleBackColor = True
        '
        'lbl_PrdClass
        '
        Me.lbl_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_PrdClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_PrdClass.Location = New System.Drawing.Point(0, 0)
        Me.lbl_PrdClass.Name = "lbl_PrdClass"
        Me.lbl_PrdClass.Size = New System.Drawing.Size(70, 63)
        Me.lbl_PrdClass.TabIndex = 210
        Me.lbl_PrdClass.Text = "已選餐點"
        Me.lbl_PrdClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btn_Download2
        '
        Me.btn_Download2.BackgroundImage = CType(resources.GetObject("btn_Download2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download2.Location = New System.Drawing.Point(0, 171)
        Me.btn_Download2.Name = "btn_Download2"
        Me.btn_Download2.Size = New System.Drawing.Size(70, 70)
        Me.btn_Download2.TabIndex = 3
        Me.btn_Download2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 31)
        Me.Panel1.TabIndex = 220
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 31)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(38, 729)
        Me.Panel2.TabIndex = 222
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(38, 713)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(978, 47)
        Me.Panel3.TabIndex = 224
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(976, 31)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(40, 682)
        Me.Panel4.TabIndex = 225
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.pnl_Right)
        Me.pnl_Main.Controls.Add(Me.pnl_Control2)
        Me.pnl_Main.Controls.Add(Me.pnl_Control)
        Me.pnl_Main.Controls.Add(Me.pnl_PrdClass)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(38, 31)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(938, 682)
        Me.pnl_Main.TabIndex = 226
        '
        'pnl_Control
        '
        Me.pnl_Control.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Control.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Control.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_Control.Controls.Add(Me.btn_End)
        Me.pnl_Control.Controls.Add(Me.btn_DelPrdClass)
        Me.pnl_Control.Controls.Add(Me.btn_EditPrdClass)
        Me.pnl_Control.Controls.Add(Me.btn_AddPrdClass)
        Me.pnl_Control.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Control.Location = New System.Drawing.Point(280, 635)
        Me.pnl_Control.Name = "pnl_Control"
        Me.pnl_Control.Size = New System.Drawing.Size(658, 47)
        Me.pnl_Control.TabIndex = 88
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(481, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(51, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 95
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
        Me.btn_End.Location = New System.Drawing.Point(532, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 94
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'btn_DelPrdClass
        '
        Me.btn_DelPrdClass.AutoSize = True
        Me.btn_DelPrdClass.BackColor = System.Drawing.Color.White
        Me.btn_DelPrdClass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_DelPrdClass.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_DelPrdClass.Image = CType(resources.GetObject("btn_DelPrdClass.Image"), System.Drawing.Image)
        Me.btn_DelPrdClass.Location = New System.Drawing.Point(246, 0)
        Me.btn_DelPrdClass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_DelPrdClass.Name = "btn_DelPrdClass"
        Me.btn_DelPrdClass.Size = New System.Drawing.Size(123, 43)
        Me.btn_DelPrdClass.TabIndex = 67
        Me.btn_DelPrdClass.UseVisualStyleBackColor = False
        '
        'btn_EditPrdClass
        '
        Me.btn_EditPrdClass.AutoSize = True
        Me.btn_EditPrdClass.BackColor = System.Drawing.Color.White
        Me.btn_EditPrdClass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EditPrdClass.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_EditPrdClass.Image = CType(resources.GetObject("btn_EditPrdClass.Image"), System.Drawing.Image)
        Me.btn_EditPrdClass.Location = New System.Drawing.Point(124, 0)
        Me.btn_EditPrdClass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_EditPrdClass.Name = "btn_EditPrdClass"
        Me.btn_EditPrdClass.Size = New System.Drawing.Size(123, 43)
        Me.btn_EditPrdClass.TabIndex = 66
        Me.btn_EditPrdClass.UseVisualStyleBackColor = False
        '
        'btn_AddPrdClass
        '
        Me.btn_AddPrdClass.AutoSize = True
        Me.btn_AddPrdClass.BackColor = System.Drawing.Color.White
        Me.btn_AddPrdClass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddPrdClass.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_AddPrdClass.Image = CType(resources.GetObject("btn_AddPrdClass.Image"), System.Drawing.Image)
        Me.btn_AddPrdClass.Location = New System.Drawing.Point(2, 0)
        Me.btn_AddPrdClass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_AddPrdClass.Name = "btn_AddPrdClass"
        Me.btn_AddPrdClass.Size = New System.Drawing.Size(123, 43)
        Me.btn_AddPrdClass.TabIndex = 65
        Me.btn_AddPrdClass.UseVisualStyleBackColor = False
        '
        'fm_10_004_PrdClass_Def
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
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
        Me.Name = "fm_10_004_PrdClass_Def"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_PrdClass.ResumeLayout(False)
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page1.ResumeLayout(False)
        Me.pnl_Control2.ResumeLayout(False)
        Me.pnl_Control2.PerformLayout()
        Me.pnl_Right.ResumeLayout(False)
        Me.gpb_AddPrdClass.ResumeLayout(False)
        Me.gpb_AddPrdClass.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gpb_Add_PrtFlag.ResumeLayout(False)
        Me.gpb_Add_PrtFlag.PerformLayout()
        Me.gpb_EditPrdClass.ResumeLayout(False)
        Me.gpb_EditPrdClass.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gpb_Edit_PrtFlag.ResumeLayout(False)
        Me.gpb_Edit_PrtFlag.PerformLayout()
        Me.gpb_PrdClass.ResumeLayout(False)
        Me.pnl_PrdClassMap.ResumeLayout(False)
        Me.pnl_NewPrdName.ResumeLayout(False)
        CType(Me.dgv_NewPrdName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page3.ResumeLayout(False)
        Me.pnl_PrdName.ResumeLayout(False)
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page2.ResumeLayout(False)
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_Control.ResumeLayout(False)
        Me.pnl_Control.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
