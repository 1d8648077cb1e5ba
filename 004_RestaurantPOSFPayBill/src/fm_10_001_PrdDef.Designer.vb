Partial Class fm_10_001_PrdDef
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_10_001_PrdDef))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.pnl_Left = New System.Windows.Forms.Panel()
        Me.pnl_Info = New System.Windows.Forms.Panel()
        Me.pnl_PrdName = New System.Windows.Forms.Panel()
        Me.dgv_PrdName = New System.Windows.Forms.DataGridView()
        Me.pnl_Page2 = New System.Windows.Forms.Panel()
        Me.btn_Download2 = New System.Windows.Forms.Button()
        Me.btn_Upload2 = New System.Windows.Forms.Button()
        Me.pnl_PrdClass = New System.Windows.Forms.Panel()
        Me.dgv_PrdClass = New System.Windows.Forms.DataGridView()
        Me.pnl_Page1 = New System.Windows.Forms.Panel()
        Me.btn_Download1 = New System.Windows.Forms.Button()
        Me.btn_Upload1 = New System.Windows.Forms.Button()
        Me.pel_Control2 = New System.Windows.Forms.Panel()
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.btn_AddPrd = New System.Windows.Forms.Button()
        Me.btn_EditPrd = New System.Windows.Forms.Button()
        Me.pel_Control1 = New System.Windows.Forms.Panel()
        Me.lbl_FunMapNo2 = New System.Windows.Forms.Label()
        Me.lbl_FunMapNo = New System.Windows.Forms.Label()
        Me.btn_PrdInfo = New System.Windows.Forms.Button()
        Me.btn_FlavorClass = New System.Windows.Forms.Button()
        Me.gpb_PrdInfo = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_NonCHK_CUR_QTY = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_CHK_CUR_QTY = New System.Windows.Forms.RadioButton()
        Me.btn_Edit_NameSyn = New System.Windows.Forms.Button()
        Me.lbl_Edit_FreeFlag = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_FreeFlagDisable = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_FreeFlagEnable = New System.Windows.Forms.RadioButton()
        Me.txt_Edit_PrdID = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_PrdID = New System.Windows.Forms.Label()
        Me.cmb_Edit_ComboClass = New System.Windows.Forms.ComboBox()
        Me.lbl_Edit_ComboClass = New System.Windows.Forms.Label()
        Me.txt_Edit_PrdClass = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_PrdClass = New System.Windows.Forms.Label()
        Me.btn_Edit_FORCE_FLAVOR = New System.Windows.Forms.Button()
        Me.txt_Edit_PrdChName = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_NonFORCE_FLAVOR = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_FORCE_FLAVOR = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_NonSELL_OUT = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_SELL_OUT = New System.Windows.Forms.RadioButton()
        Me.lbl_EditCE_FLAVOR = New System.Windows.Forms.Label()
        Me.lbl_Edit_PrdChName = New System.Windows.Forms.Label()
        Me.lbl_Edit_PrtPrompt = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btn_Edit_PrtSet = New System.Windows.Forms.Button()
        Me.txt_Edit_PrtTitle = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_PrtClass = New System.Windows.Forms.Label()
        Me.txt_Edit_Remarks = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_Remarks = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_Unshelf = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_Shelf = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_Edit_Shelf = New System.Windows.Forms.Label()
        Me.txt_Edit_Price = New System.Windows.Forms.TextBox()
        Me.txt_Edit_PrdName = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_Price = New System.Windows.Forms.Label()
        Me.lbl_Edit_PrdName = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_OrderAloneDisable = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_OrderAloneEnable = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.rdi_Edit_NonPrtPrompt = New System.Windows.Forms.RadioButton()
        Me.rdi_Edit_PrtPrompt = New System.Windows.Forms.RadioButton()
        Me.gpb_FavorGroup = New System.Windows.Forms.GroupBox()
        Me.pnl_FlavorGroup = New System.Windows.Forms.Panel()
        Me.pnl_FlavorGroupDown = New System.Windows.Forms.Panel()
        Me.dgv_FlavorItem = New System.Windows.Forms.DataGridView()
        Me.pnl_Page4 = New System.Windows.Forms.Panel()
        Me.btn_Upload4 = New System.Windows.Forms.Button()
        Me.btn_SetDefault = New System.Windows.Forms.Button()
        Me.btn_Download4 = New System.Windows.Forms.Button()
        Me.pnl_FlavorGroupTop = New System.Windows.Forms.Panel()
        Me.dgv_FlavorGroup = New System.Windows.Forms.DataGridView()
        Me.pnl_Page3 = New System.Windows.Forms.Panel()
        Me.btn_Upload3 = New System.Windows.Forms.Button()
        Me.btn_SetFlavorClass = New System.Windows.Forms.Button()
        Me.btn_Download3 = New System.Windows.Forms.Button()
        Me.pel_Flavor_Control = New System.Windows.Forms.Panel()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.txt_FlavorItemDifMon = New System.Windows.Forms.TextBox()
        Me.btn_Flavor_Cancel = New System.Windows.Forms.Button()
        Me.lbl_GroupItemMon = New System.Windows.Forms.Label()
        Me.gpb_AddPrd = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_NonCHK_CUR_QTY = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_CHK_CUR_QTY = New System.Windows.Forms.RadioButton()
        Me.btn_AddPrd_Cancel = New System.Windows.Forms.Button()
        Me.lbl_Add_FreeFlag = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_FreeFlagDisable = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_FreeFlagEnable = New System.Windows.Forms.RadioButton()
        Me.txt_Add_PrdID = New System.Windows.Forms.TextBox()
        Me.lbl_Add_PrdID = New System.Windows.Forms.Label()
        Me.cmb_Add_ComboClass = New System.Windows.Forms.ComboBox()
        Me.lbl_Add_ComboClass = New System.Windows.Forms.Label()
        Me.txt_Add_PrdClass = New System.Windows.Forms.TextBox()
        Me.lbl_Add_PrdClass = New System.Windows.Forms.Label()
        Me.btn_Add_FORCE_FLAVOR = New System.Windows.Forms.Button()
        Me.btn_Add_NameSyn = New System.Windows.Forms.Button()
        Me.txt_Add_PrdChName = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_NonFORCE_FLAVOR = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_FORCE_FLAVOR = New System.Windows.Forms.RadioButton()
        Me.lbl_Add_SELL_OUT = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_NonSELL_OUT = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_SELL_OUT = New System.Windows.Forms.RadioButton()
        Me.lbl_FORCE_FLAVOR = New System.Windows.Forms.Label()
        Me.lbl_Add_PrdChName = New System.Windows.Forms.Label()
        Me.lbl_Add_PrtPrompt = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn_Add_PrtSet = New System.Windows.Forms.Button()
        Me.txt_Add_PrtTitle = New System.Windows.Forms.TextBox()
        Me.lbl_Add_PrtClass = New System.Windows.Forms.Label()
        Me.txt_Add_Remarks = New System.Windows.Forms.TextBox()
        Me.lbl_Add_Remarks = New System.Windows.Forms.Label()
        Me.gpb_Add_Shelf = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_Unshelf = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_Shelf = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_FreeDisable = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_FreeEnable = New System.Windows.Forms.RadioButton()
        Me.lbl_Add_FreeFlg = New System.Windows.Forms.Label()
        Me.lbl_Add_Shelf = New System.Windows.Forms.Label()
        Me.txt_Add_Price = New System.Windows.Forms.TextBox()
        Me.txt_Add_PrdName = New System.Windows.Forms.TextBox()
        Me.btn_Add_OK = New System.Windows.Forms.Button()
        Me.lbl_Add_Price = New System.Windows.Forms.Label()
        Me.lbl_Add_PrdName = New System.Windows.Forms.Label()
        Me.gpb_Add_OrderAlone = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_OrderAloneDisable = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_OrderAloneEnable = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdi_Add_NonPrtPrompt = New System.Windows.Forms.RadioButton()
        Me.rdi_Add_PrtPrompt = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnl_Main = New System.Windows.Forms.Panel()
        Me.pnl_Right = New System.Windows.Forms.Panel()
        Me.pnl_Left.SuspendLayout()
        Me.pnl_Info.SuspendLayout()
        Me.pnl_PrdName.SuspendLayout()
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page2.SuspendLayout()
        Me.pnl_PrdClass.SuspendLayout()
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page1.SuspendLayout()
        Me.pel_Control2.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pel_Control1.SuspendLayout()
        Me.gpb_PrdInfo.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.gpb_FavorGroup.SuspendLayout()
        Me.pnl_FlavorGroup.SuspendLayout()
        Me.pnl_FlavorGroupDown.SuspendLayout()
        CType(Me.dgv_FlavorItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page4.SuspendLayout()
        Me.pnl_FlavorGroupTop.SuspendLayout()
        CType(Me.dgv_FlavorGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page3.SuspendLayout()
        Me.pel_Flavor_Control.SuspendLayout()
        Me.gpb_AddPrd.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.gpb_Add_Shelf.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gpb_Add_OrderAlone.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnl_Main.SuspendLayout()
        Me.pnl_Right.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_Left
        '
        Me.pnl_Left.Controls.Add(Me.pnl_Info)
        Me.pnl_Left.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Left.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Left.Name = "pnl_Left"
        Me.pnl_Left.Size = New System.Drawing.Size(299, 680)
        Me.pnl_Left.TabIndex = 50
        '
        'pnl_Info
        '
        Me.pnl_Info.Controls.Add(Me.pnl_PrdName)
        Me.pnl_Info.Controls.Add(Me.pnl_PrdClass)
        Me.pnl_Info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Info.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Info.Name = "pnl_Info"
        Me.pnl_Info.Size = New System.Drawing.Size(299, 680)
        Me.pnl_Info.TabIndex = 91
        '
        'pnl_PrdName
        '
        Me.pnl_PrdName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_PrdName.Controls.Add(Me.dgv_PrdName)
        Me.pnl_PrdName.Controls.Add(Me.pnl_Page2)
        Me.pnl_PrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_PrdName.Location = New System.Drawing.Point(0, 241)
        Me.pnl_PrdName.Name = "pnl_PrdName"
        Me.pnl_PrdName.Size = New System.Drawing.Size(299, 439)
        Me.pnl_PrdName.TabIndex = 89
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
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_PrdName.ColumnHeadersHeight = 80
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_PrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdName.Location = New System.Drawing.Point(73, 0)
        Me.dgv_PrdName.MultiSelect = False
        Me.dgv_PrdName.Name = "dgv_PrdName"
        Me.dgv_PrdName.RowHeadersVisible = False
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.dgv_PrdName.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.dgv_PrdName.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.RowTemplate.DividerHeight = 3
        Me.dgv_PrdName.RowTemplate.Height = 30
        Me.dgv_PrdName.RowTemplate.ReadOnly = True
        Me.dgv_PrdName.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdName.Size = New System.Drawing.Size(222, 435)
        Me.dgv_PrdName.TabIndex = 92
        '
        'pnl_Page2
        '
        Me.pnl_Page2.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Page2.Controls.Add(Me.btn_Download2)
        Me.pnl_Page2.Controls.Add(Me.btn_Upload2)
        Me.pnl_Page2.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page2.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page2.Name = "pnl_Page2"
        Me.pnl_Page2.Size = New System.Drawing.Size(73, 435)
        Me.pnl_Page2.TabIndex = 1
        '
        'btn_Download2
        '
        Me.btn_Download2.BackgroundImage = CType(resources.GetObject("btn_Download2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download2.Location = New System.Drawing.Point(0, 365)
        Me.btn_Download2.Name = "btn_Download2"
        Me.btn_Download2.Size = New System.Drawing.Size(73, 70)
        Me.btn_Download2.TabIndex = 3
        Me.btn_Download2.UseVisualStyleBackColor = True
        '
        'btn_Upload2
        '
        Me.btn_Upload2.BackgroundImage = CType(resources.GetObject("btn_Upload2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Upload2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Upload2.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Upload2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Upload2.Location = New System.Drawing.Point(0, 0)
        Me.btn_Upload2.Name = "btn_Upload2"
        Me.btn_Upload2.Size = New System.Drawing.Size(73, 70)
        Me.btn_Upload2.TabIndex = 2
        Me.btn_Upload2.UseVisualStyleBackColor = True
        '
        'pnl_PrdClass
        '
        Me.pnl_PrdClass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_PrdClass.Controls.Add(Me.dgv_PrdClass)
        Me.pnl_PrdClass.Controls.Add(Me.pnl_Page1)
        Me.pnl_PrdClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_PrdClass.Location = New System.Drawing.Point(0, 0)
        Me.pnl_PrdClass.Name = "pnl_PrdClass"
        Me.pnl_PrdClass.Size = New System.Drawing.Size(299, 241)
        Me.pnl_PrdClass.TabIndex = 87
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
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_PrdClass.ColumnHeadersHeight = 80
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.OliveDrab
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_PrdClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdClass.Location = New System.Drawing.Point(73, 0)
        Me.dgv_PrdClass.MultiSelect = False
        Me.dgv_PrdClass.Name = "dgv_PrdClass"
        Me.dgv_PrdClass.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.dgv_PrdClass.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.RowTemplate.DividerHeight = 3
        Me.dgv_PrdClass.RowTemplate.Height = 30
        Me.dgv_PrdClass.RowTemplate.ReadOnly = True
        Me.dgv_PrdClass.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdClass.Size = New System.Drawing.Size(222, 237)
        Me.dgv_PrdClass.TabIndex = 93
        '
        'pnl_Page1
        '
        Me.pnl_Page1.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Page1.Controls.Add(Me.btn_Download1)
        Me.pnl_Page1.Controls.Add(Me.btn_Upload1)
        Me.pnl_Page1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page1.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page1.Name = "pnl_Page1"
        Me.pnl_Page1.Size = New System.Drawing.Size(73, 237)
        Me.pnl_Page1.TabIndex = 88
        '
        'btn_Download1
        '
        Me.btn_Download1.BackgroundImage = CType(resources.GetObject("btn_Download1.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download1.Location = New System.Drawing.Point(0, 167)
        Me.btn_Download1.Name = "btn_Download1"
        Me.btn_Download1.Size = New System.Drawing.Size(73, 70)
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
        Me.btn_Upload1.Size = New System.Drawing.Size(73, 70)
        Me.btn_Upload1.TabIndex = 2
        Me.btn_Upload1.UseVisualStyleBackColor = True
        '
        'pel_Control2
        '
        Me.pel_Control2.Controls.Add(Me.pbx_Keyboard)
        Me.pel_Control2.Controls.Add(Me.btn_End)
        Me.pel_Control2.Controls.Add(Me.btn_AddPrd)
        Me.pel_Control2.Controls.Add(Me.btn_EditPrd)
        Me.pel_Control2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control2.Location = New System.Drawing.Point(299, 634)
        Me.pel_Control2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pel_Control2.Name = "pel_Control2"
        Me.pel_Control2.Size = New System.Drawing.Size(637, 46)
        Me.pel_Control2.TabIndex = 52
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(459, 0)
        Me.pbx_Keyboard.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 46)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 94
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
        Me.btn_End.Location = New System.Drawing.Point(515, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 46)
        Me.btn_End.TabIndex = 93
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'btn_AddPrd
        '
        Me.btn_AddPrd.AutoSize = True
        Me.btn_AddPrd.BackColor = System.Drawing.Color.Transparent
        Me.btn_AddPrd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddPrd.Enabled = False
        Me.btn_AddPrd.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_AddPrd.Image = CType(resources.GetObject("btn_AddPrd.Image"), System.Drawing.Image)
        Me.btn_AddPrd.Location = New System.Drawing.Point(3, 0)
        Me.btn_AddPrd.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_AddPrd.Name = "btn_AddPrd"
        Me.btn_AddPrd.Size = New System.Drawing.Size(123, 43)
        Me.btn_AddPrd.TabIndex = 31
        Me.btn_AddPrd.UseVisualStyleBackColor = False
        '
        'btn_EditPrd
        '
        Me.btn_EditPrd.AutoSize = True
        Me.btn_EditPrd.BackColor = System.Drawing.Color.Transparent
        Me.btn_EditPrd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EditPrd.Enabled = False
        Me.btn_EditPrd.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_EditPrd.ForeColor = System.Drawing.Color.Black
        Me.btn_EditPrd.Image = CType(resources.GetObject("btn_EditPrd.Image"), System.Drawing.Image)
        Me.btn_EditPrd.Location = New System.Drawing.Point(126, 1)
        Me.btn_EditPrd.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_EditPrd.Name = "btn_EditPrd"
        Me.btn_EditPrd.Size = New System.Drawing.Size(122, 43)
        Me.btn_EditPrd.TabIndex = 32
        Me.btn_EditPrd.UseVisualStyleBackColor = False
        '
        'pel_Control1
        '
        Me.pel_Control1.BackColor = System.Drawing.Color.Transparent
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control1.Controls.Add(Me.lbl_FunMapNo2)
        Me.pel_Control1.Controls.Add(Me.lbl_FunMapNo)
        Me.pel_Control1.Controls.Add(Me.btn_PrdInfo)
        Me.pel_Control1.Controls.Add(Me.btn_FlavorClass)
        Me.pel_Control1.Dock = System.Windows.Forms.DockStyle.Top
        Me.pel_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control1.Location = New System.Drawing.Point(299, 0)
        Me.pel_Control1.Name = "pel_Control1"
        Me.pel_Control1.Size = New System.Drawing.Size(637, 51)
        Me.pel_Control1.TabIndex = 53
        '
        'lbl_FunMapNo2
        '
        Me.lbl_FunMapNo2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FunMapNo2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_FunMapNo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_FunMapNo2.Location = New System.Drawing.Point(263, 26)
        Me.lbl_FunMapNo2.Name = "lbl_FunMapNo2"
        Me.lbl_FunMapNo2.Size = New System.Drawing.Size(97, 17)
        Me.lbl_FunMapNo2.TabIndex = 211
        Me.lbl_FunMapNo2.Text = "存放餐點座標"
        Me.lbl_FunMapNo2.Visible = False
        '
        'lbl_FunMapNo
        '
        Me.lbl_FunMapNo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FunMapNo.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_FunMapNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_FunMapNo.Location = New System.Drawing.Point(263, 9)
        Me.lbl_FunMapNo.Name = "lbl_FunMapNo"
        Me.lbl_FunMapNo.Size = New System.Drawing.Size(97, 17)
        Me.lbl_FunMapNo.TabIndex = 210
        Me.lbl_FunMapNo.Text = "存放餐別座標"
        Me.lbl_FunMapNo.Visible = False
        '
        'btn_PrdInfo
        '
        Me.btn_PrdInfo.AutoSize = True
        Me.btn_PrdInfo.BackColor = System.Drawing.Color.Transparent
        Me.btn_PrdInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_PrdInfo.Enabled = False
        Me.btn_PrdInfo.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdInfo.Image = CType(resources.GetObject("btn_PrdInfo.Image"), System.Drawing.Image)
        Me.btn_PrdInfo.Location = New System.Drawing.Point(3, 2)
        Me.btn_PrdInfo.Name = "btn_PrdInfo"
        Me.btn_PrdInfo.Size = New System.Drawing.Size(123, 43)
        Me.btn_PrdInfo.TabIndex = 35
        Me.btn_PrdInfo.UseVisualStyleBackColor = False
        '
        'btn_FlavorClass
        '
        Me.btn_FlavorClass.AutoSize = True
        Me.btn_FlavorClass.BackColor = System.Drawing.Color.Transparent
        Me.btn_FlavorClass.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_FlavorClass.Enabled = False
        Me.btn_FlavorClass.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_FlavorClass.ForeColor = System.Drawing.Color.Black
        Me.btn_FlavorClass.Image = CType(resources.GetObject("btn_FlavorClass.Image"), System.Drawing.Image)
        Me.btn_FlavorClass.Location = New System.Drawing.Point(128, 2)
        Me.btn_FlavorClass.Name = "btn_FlavorClass"
        Me.btn_FlavorClass.Size = New System.Drawing.Size(123, 43)
        Me.btn_FlavorClass.TabIndex = 36
        Me.btn_FlavorClass.UseVisualStyleBackColor = False
        '
        'gpb_PrdInfo
        '
        Me.gpb_PrdInfo.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdInfo.Controls.Add(Me.Label2)
        Me.gpb_PrdInfo.Controls.Add(Me.GroupBox14)
        Me.gpb_PrdInfo.Controls.Add(Me.btn_Edit_NameSyn)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_FreeFlag)
        Me.gpb_PrdInfo.Controls.Add(Me.GroupBox11)
        Me.gpb_PrdInfo.Controls.Add(Me.txt_Edit_PrdID)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_PrdID)
        Me.gpb_PrdInfo.Controls.Add(Me.cmb_Edit_ComboClass)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_ComboClass)
        Me.gpb_PrdInfo.Controls.Add(Me.txt_Edit_PrdClass)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_PrdClass)
        Me.gpb_PrdInfo.Controls.Add(Me.btn_Edit_FORCE_FLAVOR)
        Me.gpb_PrdInfo.Controls.Add(Me.txt_Edit_PrdChName)
        Me.gpb_PrdInfo.Controls.Add(Me.GroupBox3)
        Me.gpb_PrdInfo.Controls.Add(Me.Label5)
        Me.gpb_PrdInfo.Controls.Add(Me.GroupBox5)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_EditCE_FLAVOR)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_PrdChName)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_PrtPrompt)
        Me.gpb_PrdInfo.Controls.Add(Me.Label9)
        Me.gpb_PrdInfo.Controls.Add(Me.btn_Edit_PrtSet)
        Me.gpb_PrdInfo.Controls.Add(Me.txt_Edit_PrtTitle)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_PrtClass)
        Me.gpb_PrdInfo.Controls.Add(Me.txt_Edit_Remarks)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_Remarks)
        Me.gpb_PrdInfo.Controls.Add(Me.GroupBox7)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_Shelf)
        Me.gpb_PrdInfo.Controls.Add(Me.txt_Edit_Price)
        Me.gpb_PrdInfo.Controls.Add(Me.txt_Edit_PrdName)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_Price)
        Me.gpb_PrdInfo.Controls.Add(Me.lbl_Edit_PrdName)
        Me.gpb_PrdInfo.Controls.Add(Me.GroupBox9)
        Me.gpb_PrdInfo.Controls.Add(Me.GroupBox10)
        Me.gpb_PrdInfo.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdInfo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_PrdInfo.Location = New System.Drawing.Point(49, 37)
        Me.gpb_PrdInfo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_PrdInfo.Name = "gpb_PrdInfo"
        Me.gpb_PrdInfo.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_PrdInfo.Size = New System.Drawing.Size(671, 592)
        Me.gpb_PrdInfo.TabIndex = 56
        Me.gpb_PrdInfo.TabStop = False
        Me.gpb_PrdInfo.Text = "餐點資料"
        Me.gpb_PrdInfo.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(319, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 25)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "是否庫存控管"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.rdi_Edit_NonCHK_CUR_QTY)
        Me.GroupBox14.Controls.Add(Me.rdi_Edit_CHK_CUR_QTY)
        Me.GroupBox14.Location = New System.Drawing.Point(463, 279)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(164, 45)
        Me.GroupBox14.TabIndex = 114
        Me.GroupBox14.TabStop = False
        '
        'rdi_Edit_NonCHK_CUR_QTY
        '
        Me.rdi_Edit_NonCHK_CUR_QTY.AutoSize = True
        Me.rdi_Edit_NonCHK_CUR_QTY.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_NonCHK_CUR_QTY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_NonCHK_CUR_QTY.Location = New System.Drawing.Point(91, 19)
        Me.rdi_Edit_NonCHK_CUR_QTY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_NonCHK_CUR_QTY.Name = "rdi_Edit_NonCHK_CUR_QTY"
        Me.rdi_Edit_NonCHK_CUR_QTY.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_NonCHK_CUR_QTY.TabIndex = 24
        Me.rdi_Edit_NonCHK_CUR_QTY.Text = "否"
        Me.rdi_Edit_NonCHK_CUR_QTY.UseVisualStyleBackColor = True
        '
        'rdi_Edit_CHK_CUR_QTY
        '
        Me.rdi_Edit_CHK_CUR_QTY.AutoSize = True
        Me.rdi_Edit_CHK_CUR_QTY.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_CHK_CUR_QTY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_CHK_CUR_QTY.Location = New System.Drawing.Point(6, 19)
        Me.rdi_Edit_CHK_CUR_QTY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_CHK_CUR_QTY.Name = "rdi_Edit_CHK_CUR_QTY"
        Me.rdi_Edit_CHK_CUR_QTY.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_CHK_CUR_QTY.TabIndex = 23
        Me.rdi_Edit_CHK_CUR_QTY.Text = "是"
        Me.rdi_Edit_CHK_CUR_QTY.UseVisualStyleBackColor = True
        '
        'btn_Edit_NameSyn
        '
        Me.btn_Edit_NameSyn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_Edit_NameSyn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit_NameSyn.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Edit_NameSyn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Edit_NameSyn.Location = New System.Drawing.Point(465, 150)
        Me.btn_Edit_NameSyn.Name = "btn_Edit_NameSyn"
        Me.btn_Edit_NameSyn.Size = New System.Drawing.Size(126, 36)
        Me.btn_Edit_NameSyn.TabIndex = 35
        Me.btn_Edit_NameSyn.Text = "同餐點名稱"
        Me.btn_Edit_NameSyn.UseVisualStyleBackColor = False
        '
        'lbl_Edit_FreeFlag
        '
        Me.lbl_Edit_FreeFlag.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_FreeFlag.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_FreeFlag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_FreeFlag.Location = New System.Drawing.Point(33, 296)
        Me.lbl_Edit_FreeFlag.Name = "lbl_Edit_FreeFlag"
        Me.lbl_Edit_FreeFlag.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_FreeFlag.TabIndex = 109
        Me.lbl_Edit_FreeFlag.Text = "可否招待"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.rdi_Edit_FreeFlagDisable)
        Me.GroupBox11.Controls.Add(Me.rdi_Edit_FreeFlagEnable)
        Me.GroupBox11.Location = New System.Drawing.Point(151, 277)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(147, 45)
        Me.GroupBox11.TabIndex = 46
        Me.GroupBox11.TabStop = False
        '
        'rdi_Edit_FreeFlagDisable
        '
        Me.rdi_Edit_FreeFlagDisable.AutoSize = True
        Me.rdi_Edit_FreeFlagDisable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_FreeFlagDisable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_FreeFlagDisable.Location = New System.Drawing.Point(75, 19)
        Me.rdi_Edit_FreeFlagDisable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_FreeFlagDisable.Name = "rdi_Edit_FreeFlagDisable"
        Me.rdi_Edit_FreeFlagDisable.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Edit_FreeFlagDisable.TabIndex = 48
        Me.rdi_Edit_FreeFlagDisable.Text = "不可"
        Me.rdi_Edit_FreeFlagDisable.UseVisualStyleBackColor = True
        '
        'rdi_Edit_FreeFlagEnable
        '
        Me.rdi_Edit_FreeFlagEnable.AutoSize = True
        Me.rdi_Edit_FreeFlagEnable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_FreeFlagEnable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_FreeFlagEnable.Location = New System.Drawing.Point(6, 19)
        Me.rdi_Edit_FreeFlagEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_FreeFlagEnable.Name = "rdi_Edit_FreeFlagEnable"
        Me.rdi_Edit_FreeFlagEnable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_FreeFlagEnable.TabIndex = 47
        Me.rdi_Edit_FreeFlagEnable.Text = "可"
        Me.rdi_Edit_FreeFlagEnable.UseVisualStyleBackColor = True
        '
        'txt_Edit_PrdID
        '
        Me.txt_Edit_PrdID.Enabled = False
        Me.txt_Edit_PrdID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_PrdID.Location = New System.Drawing.Point(150, 71)
        Me.txt_Edit_PrdID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_PrdID.MaxLength = 30
        Me.txt_Edit_PrdID.Name = "txt_Edit_PrdID"
        Me.txt_Edit_PrdID.Size = New System.Drawing.Size(307, 35)
        Me.txt_Edit_PrdID.TabIndex = 32
        '
        'lbl_Edit_PrdID
        '
        Me.lbl_Edit_PrdID.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrdID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrdID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrdID.Location = New System.Drawing.Point(34, 73)
        Me.lbl_Edit_PrdID.Name = "lbl_Edit_PrdID"
        Me.lbl_Edit_PrdID.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_PrdID.TabIndex = 100
        Me.lbl_Edit_PrdID.Text = "餐點編號"
        '
        'cmb_Edit_ComboClass
        '
        Me.cmb_Edit_ComboClass.Enabled = False
        Me.cmb_Edit_ComboClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmb_Edit_ComboClass.FormattingEnabled = True
        Me.cmb_Edit_ComboClass.Location = New System.Drawing.Point(383, 464)
        Me.cmb_Edit_ComboClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Edit_ComboClass.MaxDropDownItems = 12
        Me.cmb_Edit_ComboClass.Name = "cmb_Edit_ComboClass"
        Me.cmb_Edit_ComboClass.Size = New System.Drawing.Size(180, 34)
        Me.cmb_Edit_ComboClass.TabIndex = 99
        Me.cmb_Edit_ComboClass.Visible = False
        '
        'lbl_Edit_ComboClass
        '
        Me.lbl_Edit_ComboClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_ComboClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_ComboClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_ComboClass.Location = New System.Drawing.Point(300, 466)
        Me.lbl_Edit_ComboClass.Name = "lbl_Edit_ComboClass"
        Me.lbl_Edit_ComboClass.Size = New System.Drawing.Size(105, 31)
        Me.lbl_Edit_ComboClass.TabIndex = 97
        Me.lbl_Edit_ComboClass.Text = "套餐別"
        Me.lbl_Edit_ComboClass.Visible = False
        '
        'txt_Edit_PrdClass
        '
        Me.txt_Edit_PrdClass.Enabled = False
        Me.txt_Edit_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_PrdClass.Location = New System.Drawing.Point(150, 31)
        Me.txt_Edit_PrdClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_PrdClass.MaxLength = 60
        Me.txt_Edit_PrdClass.Name = "txt_Edit_PrdClass"
        Me.txt_Edit_PrdClass.Size = New System.Drawing.Size(307, 35)
        Me.txt_Edit_PrdClass.TabIndex = 31
        '
        'lbl_Edit_PrdClass
        '
        Me.lbl_Edit_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Edit_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrdClass.Location = New System.Drawing.Point(34, 35)
        Me.lbl_Edit_PrdClass.Name = "lbl_Edit_PrdClass"
        Me.lbl_Edit_PrdClass.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_PrdClass.TabIndex = 94
        Me.lbl_Edit_PrdClass.Text = "餐　別 "
        '
        'btn_Edit_FORCE_FLAVOR
        '
        Me.btn_Edit_FORCE_FLAVOR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_Edit_FORCE_FLAVOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit_FORCE_FLAVOR.Enabled = False
        Me.btn_Edit_FORCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Edit_FORCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Edit_FORCE_FLAVOR.Location = New System.Drawing.Point(313, 337)
        Me.btn_Edit_FORCE_FLAVOR.Name = "btn_Edit_FORCE_FLAVOR"
        Me.btn_Edit_FORCE_FLAVOR.Size = New System.Drawing.Size(110, 31)
        Me.btn_Edit_FORCE_FLAVOR.TabIndex = 52
        Me.btn_Edit_FORCE_FLAVOR.Text = "設定調味"
        Me.btn_Edit_FORCE_FLAVOR.UseVisualStyleBackColor = False
        '
        'txt_Edit_PrdChName
        '
        Me.txt_Edit_PrdChName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_PrdChName.Location = New System.Drawing.Point(150, 151)
        Me.txt_Edit_PrdChName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_PrdChName.MaxLength = 60
        Me.txt_Edit_PrdChName.Name = "txt_Edit_PrdChName"
        Me.txt_Edit_PrdChName.Size = New System.Drawing.Size(307, 35)
        Me.txt_Edit_PrdChName.TabIndex = 34
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdi_Edit_NonFORCE_FLAVOR)
        Me.GroupBox3.Controls.Add(Me.rdi_Edit_FORCE_FLAVOR)
        Me.GroupBox3.Location = New System.Drawing.Point(151, 323)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(145, 45)
        Me.GroupBox3.TabIndex = 49
        Me.GroupBox3.TabStop = False
        '
        'rdi_Edit_NonFORCE_FLAVOR
        '
        Me.rdi_Edit_NonFORCE_FLAVOR.AutoSize = True
        Me.rdi_Edit_NonFORCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_NonFORCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_NonFORCE_FLAVOR.Location = New System.Drawing.Point(75, 19)
        Me.rdi_Edit_NonFORCE_FLAVOR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_NonFORCE_FLAVOR.Name = "rdi_Edit_NonFORCE_FLAVOR"
        Me.rdi_Edit_NonFORCE_FLAVOR.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_NonFORCE_FLAVOR.TabIndex = 51
        Me.rdi_Edit_NonFORCE_FLAVOR.Text = "否"
        Me.rdi_Edit_NonFORCE_FLAVOR.UseVisualStyleBackColor = True
        '
        'rdi_Edit_FORCE_FLAVOR
        '
        Me.rdi_Edit_FORCE_FLAVOR.AutoSize = True
        Me.rdi_Edit_FORCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_FORCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_FORCE_FLAVOR.Location = New System.Drawing.Point(6, 19)
        Me.rdi_Edit_FORCE_FLAVOR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_FORCE_FLAVOR.Name = "rdi_Edit_FORCE_FLAVOR"
        Me.rdi_Edit_FORCE_FLAVOR.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_FORCE_FLAVOR.TabIndex = 50
        Me.rdi_Edit_FORCE_FLAVOR.Text = "是"
        Me.rdi_Edit_FORCE_FLAVOR.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(319, 248)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(138, 25)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "是否售完"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.rdi_Edit_NonSELL_OUT)
        Me.GroupBox5.Controls.Add(Me.rdi_Edit_SELL_OUT)
        Me.GroupBox5.Location = New System.Drawing.Point(463, 231)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(164, 45)
        Me.GroupBox5.TabIndex = 43
        Me.GroupBox5.TabStop = False
        '
        'rdi_Edit_NonSELL_OUT
        '
        Me.rdi_Edit_NonSELL_OUT.AutoSize = True
        Me.rdi_Edit_NonSELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_NonSELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_NonSELL_OUT.Location = New System.Drawing.Point(91, 19)
        Me.rdi_Edit_NonSELL_OUT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_NonSELL_OUT.Name = "rdi_Edit_NonSELL_OUT"
        Me.rdi_Edit_NonSELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_NonSELL_OUT.TabIndex = 45
        Me.rdi_Edit_NonSELL_OUT.Text = "否"
        Me.rdi_Edit_NonSELL_OUT.UseVisualStyleBackColor = True
        '
        'rdi_Edit_SELL_OUT
        '
        Me.rdi_Edit_SELL_OUT.AutoSize = True
        Me.rdi_Edit_SELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_SELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_SELL_OUT.Location = New System.Drawing.Point(6, 19)
        Me.rdi_Edit_SELL_OUT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_SELL_OUT.Name = "rdi_Edit_SELL_OUT"
        Me.rdi_Edit_SELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_SELL_OUT.TabIndex = 44
        Me.rdi_Edit_SELL_OUT.Text = "是"
        Me.rdi_Edit_SELL_OUT.UseVisualStyleBackColor = True
        '
        'lbl_EditCE_FLAVOR
        '
        Me.lbl_EditCE_FLAVOR.BackColor = System.Drawing.Color.Transparent
        Me.lbl_EditCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_EditCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_EditCE_FLAVOR.Location = New System.Drawing.Point(33, 340)
        Me.lbl_EditCE_FLAVOR.Name = "lbl_EditCE_FLAVOR"
        Me.lbl_EditCE_FLAVOR.Size = New System.Drawing.Size(105, 25)
        Me.lbl_EditCE_FLAVOR.TabIndex = 92
        Me.lbl_EditCE_FLAVOR.Text = "強制調味"
        '
        'lbl_Edit_PrdChName
        '
        Me.lbl_Edit_PrdChName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrdChName.CausesValidation = False
        Me.lbl_Edit_PrdChName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrdChName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrdChName.Location = New System.Drawing.Point(33, 154)
        Me.lbl_Edit_PrdChName.Name = "lbl_Edit_PrdChName"
        Me.lbl_Edit_PrdChName.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_PrdChName.TabIndex = 91
        Me.lbl_Edit_PrdChName.Text = "餐點簡稱"
        '
        'lbl_Edit_PrtPrompt
        '
        Me.lbl_Edit_PrtPrompt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrtPrompt.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrtPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrtPrompt.Location = New System.Drawing.Point(35, 457)
        Me.lbl_Edit_PrtPrompt.Name = "lbl_Edit_PrtPrompt"
        Me.lbl_Edit_PrtPrompt.Size = New System.Drawing.Size(105, 31)
        Me.lbl_Edit_PrtPrompt.TabIndex = 89
        Me.lbl_Edit_PrtPrompt.Text = "立即印單"
        Me.lbl_Edit_PrtPrompt.Visible = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(33, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 25)
        Me.Label9.TabIndex = 88
        Me.Label9.Text = "可否單點"
        '
        'btn_Edit_PrtSet
        '
        Me.btn_Edit_PrtSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_Edit_PrtSet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Edit_PrtSet.Enabled = False
        Me.btn_Edit_PrtSet.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Edit_PrtSet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Edit_PrtSet.Location = New System.Drawing.Point(522, 639)
        Me.btn_Edit_PrtSet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Edit_PrtSet.Name = "btn_Edit_PrtSet"
        Me.btn_Edit_PrtSet.Size = New System.Drawing.Size(110, 44)
        Me.btn_Edit_PrtSet.TabIndex = 87
        Me.btn_Edit_PrtSet.Text = "設定"
        Me.btn_Edit_PrtSet.UseVisualStyleBackColor = False
        Me.btn_Edit_PrtSet.Visible = False
        '
        'txt_Edit_PrtTitle
        '
        Me.txt_Edit_PrtTitle.Enabled = False
        Me.txt_Edit_PrtTitle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_PrtTitle.Location = New System.Drawing.Point(176, 511)
        Me.txt_Edit_PrtTitle.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Edit_PrtTitle.Name = "txt_Edit_PrtTitle"
        Me.txt_Edit_PrtTitle.Size = New System.Drawing.Size(340, 35)
        Me.txt_Edit_PrtTitle.TabIndex = 86
        Me.txt_Edit_PrtTitle.Visible = False
        '
        'lbl_Edit_PrtClass
        '
        Me.lbl_Edit_PrtClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrtClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrtClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrtClass.Location = New System.Drawing.Point(32, 515)
        Me.lbl_Edit_PrtClass.Name = "lbl_Edit_PrtClass"
        Me.lbl_Edit_PrtClass.Size = New System.Drawing.Size(138, 35)
        Me.lbl_Edit_PrtClass.TabIndex = 85
        Me.lbl_Edit_PrtClass.Text = "餐點列印設定"
        Me.lbl_Edit_PrtClass.Visible = False
        '
        'txt_Edit_Remarks
        '
        Me.txt_Edit_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_Remarks.Location = New System.Drawing.Point(39, 400)
        Me.txt_Edit_Remarks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_Remarks.MaxLength = 30
        Me.txt_Edit_Remarks.Name = "txt_Edit_Remarks"
        Me.txt_Edit_Remarks.Size = New System.Drawing.Size(485, 35)
        Me.txt_Edit_Remarks.TabIndex = 53
        '
        'lbl_Edit_Remarks
        '
        Me.lbl_Edit_Remarks.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_Remarks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_Remarks.Location = New System.Drawing.Point(33, 373)
        Me.lbl_Edit_Remarks.Name = "lbl_Edit_Remarks"
        Me.lbl_Edit_Remarks.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_Remarks.TabIndex = 84
        Me.lbl_Edit_Remarks.Text = "備　註"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.rdi_Edit_Unshelf)
        Me.GroupBox7.Controls.Add(Me.rdi_Edit_Shelf)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Location = New System.Drawing.Point(463, 181)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(164, 45)
        Me.GroupBox7.TabIndex = 37
        Me.GroupBox7.TabStop = False
        '
        'rdi_Edit_Unshelf
        '
        Me.rdi_Edit_Unshelf.AutoSize = True
        Me.rdi_Edit_Unshelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_Unshelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_Unshelf.Location = New System.Drawing.Point(91, 19)
        Me.rdi_Edit_Unshelf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_Unshelf.Name = "rdi_Edit_Unshelf"
        Me.rdi_Edit_Unshelf.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Edit_Unshelf.TabIndex = 39
        Me.rdi_Edit_Unshelf.Text = "下架"
        Me.rdi_Edit_Unshelf.UseVisualStyleBackColor = True
        '
        'rdi_Edit_Shelf
        '
        Me.rdi_Edit_Shelf.AutoSize = True
        Me.rdi_Edit_Shelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_Shelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_Shelf.Location = New System.Drawing.Point(6, 19)
        Me.rdi_Edit_Shelf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_Shelf.Name = "rdi_Edit_Shelf"
        Me.rdi_Edit_Shelf.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Edit_Shelf.TabIndex = 38
        Me.rdi_Edit_Shelf.Text = "上架"
        Me.rdi_Edit_Shelf.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.BackgroundImage = CType(resources.GetObject("GroupBox8.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox8.Controls.Add(Me.RadioButton7)
        Me.GroupBox8.Controls.Add(Me.RadioButton8)
        Me.GroupBox8.Location = New System.Drawing.Point(19, 56)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(145, 56)
        Me.GroupBox8.TabIndex = 57
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Visible = False
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.ForeColor = System.Drawing.Color.Black
        Me.RadioButton7.Location = New System.Drawing.Point(91, 20)
        Me.RadioButton7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(47, 28)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "否"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.ForeColor = System.Drawing.Color.Black
        Me.RadioButton8.Location = New System.Drawing.Point(6, 20)
        Me.RadioButton8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(47, 28)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.Text = "可"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Lime
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(-84, 78)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 28)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "可招待否"
        Me.Label12.Visible = False
        '
        'lbl_Edit_Shelf
        '
        Me.lbl_Edit_Shelf.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_Shelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_Shelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_Shelf.Location = New System.Drawing.Point(319, 195)
        Me.lbl_Edit_Shelf.Name = "lbl_Edit_Shelf"
        Me.lbl_Edit_Shelf.Size = New System.Drawing.Size(138, 25)
        Me.lbl_Edit_Shelf.TabIndex = 82
        Me.lbl_Edit_Shelf.Text = "上/下架 "
        Me.lbl_Edit_Shelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Edit_Price
        '
        Me.txt_Edit_Price.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_Price.Location = New System.Drawing.Point(150, 195)
        Me.txt_Edit_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_Price.Name = "txt_Edit_Price"
        Me.txt_Edit_Price.Size = New System.Drawing.Size(106, 32)
        Me.txt_Edit_Price.TabIndex = 36
        Me.txt_Edit_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Edit_PrdName
        '
        Me.txt_Edit_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Edit_PrdName.Location = New System.Drawing.Point(150, 111)
        Me.txt_Edit_PrdName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_PrdName.MaxLength = 60
        Me.txt_Edit_PrdName.Name = "txt_Edit_PrdName"
        Me.txt_Edit_PrdName.Size = New System.Drawing.Size(307, 35)
        Me.txt_Edit_PrdName.TabIndex = 33
        '
        'lbl_Edit_Price
        '
        Me.lbl_Edit_Price.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_Price.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_Price.Location = New System.Drawing.Point(33, 195)
        Me.lbl_Edit_Price.Name = "lbl_Edit_Price"
        Me.lbl_Edit_Price.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_Price.TabIndex = 81
        Me.lbl_Edit_Price.Text = "單　價 "
        '
        'lbl_Edit_PrdName
        '
        Me.lbl_Edit_PrdName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_PrdName.CausesValidation = False
        Me.lbl_Edit_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_PrdName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Edit_PrdName.Location = New System.Drawing.Point(33, 113)
        Me.lbl_Edit_PrdName.Name = "lbl_Edit_PrdName"
        Me.lbl_Edit_PrdName.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Edit_PrdName.TabIndex = 80
        Me.lbl_Edit_PrdName.Text = "餐點名稱"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.rdi_Edit_OrderAloneDisable)
        Me.GroupBox9.Controls.Add(Me.rdi_Edit_OrderAloneEnable)
        Me.GroupBox9.Location = New System.Drawing.Point(151, 231)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(147, 45)
        Me.GroupBox9.TabIndex = 40
        Me.GroupBox9.TabStop = False
        '
        'rdi_Edit_OrderAloneDisable
        '
        Me.rdi_Edit_OrderAloneDisable.AutoSize = True
        Me.rdi_Edit_OrderAloneDisable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_OrderAloneDisable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_OrderAloneDisable.Location = New System.Drawing.Point(75, 20)
        Me.rdi_Edit_OrderAloneDisable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_OrderAloneDisable.Name = "rdi_Edit_OrderAloneDisable"
        Me.rdi_Edit_OrderAloneDisable.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Edit_OrderAloneDisable.TabIndex = 42
        Me.rdi_Edit_OrderAloneDisable.Text = "不可"
        Me.rdi_Edit_OrderAloneDisable.UseVisualStyleBackColor = True
        '
        'rdi_Edit_OrderAloneEnable
        '
        Me.rdi_Edit_OrderAloneEnable.AutoSize = True
        Me.rdi_Edit_OrderAloneEnable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_OrderAloneEnable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Edit_OrderAloneEnable.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Edit_OrderAloneEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_OrderAloneEnable.Name = "rdi_Edit_OrderAloneEnable"
        Me.rdi_Edit_OrderAloneEnable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_OrderAloneEnable.TabIndex = 41
        Me.rdi_Edit_OrderAloneEnable.Text = "可"
        Me.rdi_Edit_OrderAloneEnable.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.rdi_Edit_NonPrtPrompt)
        Me.GroupBox10.Controls.Add(Me.rdi_Edit_PrtPrompt)
        Me.GroupBox10.Location = New System.Drawing.Point(139, 444)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(143, 56)
        Me.GroupBox10.TabIndex = 90
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Visible = False
        '
        'rdi_Edit_NonPrtPrompt
        '
        Me.rdi_Edit_NonPrtPrompt.AutoSize = True
        Me.rdi_Edit_NonPrtPrompt.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_NonPrtPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Edit_NonPrtPrompt.Location = New System.Drawing.Point(91, 20)
        Me.rdi_Edit_NonPrtPrompt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_NonPrtPrompt.Name = "rdi_Edit_NonPrtPrompt"
        Me.rdi_Edit_NonPrtPrompt.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_NonPrtPrompt.TabIndex = 1
        Me.rdi_Edit_NonPrtPrompt.Text = "否"
        Me.rdi_Edit_NonPrtPrompt.UseVisualStyleBackColor = True
        '
        'rdi_Edit_PrtPrompt
        '
        Me.rdi_Edit_PrtPrompt.AutoSize = True
        Me.rdi_Edit_PrtPrompt.Checked = True
        Me.rdi_Edit_PrtPrompt.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Edit_PrtPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rdi_Edit_PrtPrompt.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Edit_PrtPrompt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Edit_PrtPrompt.Name = "rdi_Edit_PrtPrompt"
        Me.rdi_Edit_PrtPrompt.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Edit_PrtPrompt.TabIndex = 0
        Me.rdi_Edit_PrtPrompt.TabStop = True
        Me.rdi_Edit_PrtPrompt.Text = "是"
        Me.rdi_Edit_PrtPrompt.UseVisualStyleBackColor = True
        '
        'gpb_FavorGroup
        '
        Me.gpb_FavorGroup.Controls.Add(Me.pnl_FlavorGroup)
        Me.gpb_FavorGroup.Controls.Add(Me.pel_Flavor_Control)
        Me.gpb_FavorGroup.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_FavorGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_FavorGroup.Location = New System.Drawing.Point(9, 72)
        Me.gpb_FavorGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_FavorGroup.Name = "gpb_FavorGroup"
        Me.gpb_FavorGroup.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_FavorGroup.Size = New System.Drawing.Size(677, 500)
        Me.gpb_FavorGroup.TabIndex = 83
        Me.gpb_FavorGroup.TabStop = False
        Me.gpb_FavorGroup.Text = "調味別"
        Me.gpb_FavorGroup.Visible = False
        '
        'pnl_FlavorGroup
        '
        Me.pnl_FlavorGroup.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_FlavorGroup.Controls.Add(Me.pnl_FlavorGroupDown)
        Me.pnl_FlavorGroup.Controls.Add(Me.pnl_FlavorGroupTop)
        Me.pnl_FlavorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_FlavorGroup.Location = New System.Drawing.Point(3, 30)
        Me.pnl_FlavorGroup.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_FlavorGroup.Name = "pnl_FlavorGroup"
        Me.pnl_FlavorGroup.Size = New System.Drawing.Size(671, 419)
        Me.pnl_FlavorGroup.TabIndex = 80
        '
        'pnl_FlavorGroupDown
        '
        Me.pnl_FlavorGroupDown.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_FlavorGroupDown.Controls.Add(Me.dgv_FlavorItem)
        Me.pnl_FlavorGroupDown.Controls.Add(Me.pnl_Page4)
        Me.pnl_FlavorGroupDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_FlavorGroupDown.Location = New System.Drawing.Point(0, 209)
        Me.pnl_FlavorGroupDown.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_FlavorGroupDown.Name = "pnl_FlavorGroupDown"
        Me.pnl_FlavorGroupDown.Size = New System.Drawing.Size(669, 208)
        Me.pnl_FlavorGroupDown.TabIndex = 89
        '
        'dgv_FlavorItem
        '
        Me.dgv_FlavorItem.AllowUserToAddRows = False
        Me.dgv_FlavorItem.AllowUserToDeleteRows = False
        Me.dgv_FlavorItem.AllowUserToResizeColumns = False
        Me.dgv_FlavorItem.AllowUserToResizeRows = False
        Me.dgv_FlavorItem.BackgroundColor = System.Drawing.Color.White
        Me.dgv_FlavorItem.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_FlavorItem.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorItem.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_FlavorItem.ColumnHeadersHeight = 80
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorItem.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgv_FlavorItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_FlavorItem.Location = New System.Drawing.Point(70, 0)
        Me.dgv_FlavorItem.MultiSelect = False
        Me.dgv_FlavorItem.Name = "dgv_FlavorItem"
        Me.dgv_FlavorItem.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.dgv_FlavorItem.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgv_FlavorItem.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_FlavorItem.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_FlavorItem.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorItem.RowTemplate.DividerHeight = 3
        Me.dgv_FlavorItem.RowTemplate.Height = 30
        Me.dgv_FlavorItem.RowTemplate.ReadOnly = True
        Me.dgv_FlavorItem.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_FlavorItem.Size = New System.Drawing.Size(595, 204)
        Me.dgv_FlavorItem.TabIndex = 89
        '
        'pnl_Page4
        '
        Me.pnl_Page4.Controls.Add(Me.btn_Upload4)
        Me.pnl_Page4.Controls.Add(Me.btn_SetDefault)
        Me.pnl_Page4.Controls.Add(Me.btn_Download4)
        Me.pnl_Page4.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page4.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page4.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_Page4.Name = "pnl_Page4"
        Me.pnl_Page4.Size = New System.Drawing.Size(70, 204)
        Me.pnl_Page4.TabIndex = 86
        '
        'btn_Upload4
        '
        Me.btn_Upload4.BackgroundImage = CType(resources.GetObject("btn_Upload4.BackgroundImage"), System.Drawing.Image)
        Me.btn_Upload4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Upload4.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Upload4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Upload4.Location = New System.Drawing.Point(0, 70)
        Me.btn_Upload4.Name = "btn_Upload4"
        Me.btn_Upload4.Size = New System.Drawing.Size(70, 70)
        Me.btn_Upload4.TabIndex = 2
        Me.btn_Upload4.UseVisualStyleBackColor = True
        '
        'btn_SetDefault
        '
        Me.btn_SetDefault.BackgroundImage = CType(resources.GetObject("btn_SetDefault.BackgroundImage"), System.Drawing.Image)
        Me.btn_SetDefault.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_SetDefault.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_SetDefault.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn_SetDefault.Location = New System.Drawing.Point(0, 0)
        Me.btn_SetDefault.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_SetDefault.Name = "btn_SetDefault"
        Me.btn_SetDefault.Size = New System.Drawing.Size(70, 70)
        Me.btn_SetDefault.TabIndex = 5
        Me.btn_SetDefault.Text = "預設調味"
        Me.btn_SetDefault.UseVisualStyleBackColor = True
        '
        'btn_Download4
        '
        Me.btn_Download4.BackgroundImage = CType(resources.GetObject("btn_Download4.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download4.Location = New System.Drawing.Point(0, 134)
        Me.btn_Download4.Name = "btn_Download4"
        Me.btn_Download4.Size = New System.Drawing.Size(70, 70)
        Me.btn_Download4.TabIndex = 3
        Me.btn_Download4.UseVisualStyleBackColor = True
        '
        'pnl_FlavorGroupTop
        '
        Me.pnl_FlavorGroupTop.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_FlavorGroupTop.Controls.Add(Me.dgv_FlavorGroup)
        Me.pnl_FlavorGroupTop.Controls.Add(Me.pnl_Page3)
        Me.pnl_FlavorGroupTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_FlavorGroupTop.Location = New System.Drawing.Point(0, 0)
        Me.pnl_FlavorGroupTop.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_FlavorGroupTop.Name = "pnl_FlavorGroupTop"
        Me.pnl_FlavorGroupTop.Size = New System.Drawing.Size(669, 209)
        Me.pnl_FlavorGroupTop.TabIndex = 88
        '
        'dgv_FlavorGroup
        '
        Me.dgv_FlavorGroup.AllowUserToAddRows = False
        Me.dgv_FlavorGroup.AllowUserToDeleteRows = False
        Me.dgv_FlavorGroup.AllowUserToResizeColumns = False
        Me.dgv_FlavorGroup.AllowUserToResizeRows = False
        Me.dgv_FlavorGroup.BackgroundColor = System.Drawing.Color.White
        Me.dgv_FlavorGroup.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_FlavorGroup.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorGroup.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgv_FlavorGroup.ColumnHeadersHeight = 80
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorGroup.DefaultCellStyle = DataGridViewCellStyle10
        Me.dgv_FlavorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_FlavorGroup.Location = New System.Drawing.Point(70, 0)
        Me.dgv_FlavorGroup.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv_FlavorGroup.MultiSelect = False
        Me.dgv_FlavorGroup.Name = "dgv_FlavorGroup"
        Me.dgv_FlavorGroup.RowHeadersVisible = False
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        Me.dgv_FlavorGroup.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.dgv_FlavorGroup.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_FlavorGroup.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.dgv_FlavorGroup.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorGroup.RowTemplate.DividerHeight = 3
        Me.dgv_FlavorGroup.RowTemplate.Height = 30
        Me.dgv_FlavorGroup.RowTemplate.ReadOnly = True
        Me.dgv_FlavorGroup.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_FlavorGroup.Size = New System.Drawing.Size(595, 205)
        Me.dgv_FlavorGroup.TabIndex = 87
        '
        'pnl_Page3
        '
        Me.pnl_Page3.Controls.Add(Me.btn_Upload3)
        Me.pnl_Page3.Controls.Add(Me.btn_SetFlavorClass)
        Me.pnl_Page3.Controls.Add(Me.btn_Download3)
        Me.pnl_Page3.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page3.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page3.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_Page3.Name = "pnl_Page3"
        Me.pnl_Page3.Size = New System.Drawing.Size(70, 205)
        Me.pnl_Page3.TabIndex = 85
        '
        'btn_Upload3
        '
        Me.btn_Upload3.BackgroundImage = CType(resources.GetObject("btn_Upload3.BackgroundImage"), System.Drawing.Image)
        Me.btn_Upload3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Upload3.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Upload3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Upload3.Location = New System.Drawing.Point(0, 70)
        Me.btn_Upload3.Name = "btn_Upload3"
        Me.btn_Upload3.Size = New System.Drawing.Size(70, 70)
        Me.btn_Upload3.TabIndex = 2
        Me.btn_Upload3.UseVisualStyleBackColor = True
        '
        'btn_SetFlavorClass
        '
        Me.btn_SetFlavorClass.BackgroundImage = CType(resources.GetObject("btn_SetFlavorClass.BackgroundImage"), System.Drawing.Image)
        Me.btn_SetFlavorClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_SetFlavorClass.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_SetFlavorClass.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn_SetFlavorClass.Location = New System.Drawing.Point(0, 0)
        Me.btn_SetFlavorClass.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_SetFlavorClass.Name = "btn_SetFlavorClass"
        Me.btn_SetFlavorClass.Size = New System.Drawing.Size(70, 70)
        Me.btn_SetFlavorClass.TabIndex = 4
        Me.btn_SetFlavorClass.Text = "調味群組"
        Me.btn_SetFlavorClass.UseVisualStyleBackColor = True
        '
        'btn_Download3
        '
        Me.btn_Download3.BackgroundImage = CType(resources.GetObject("btn_Download3.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download3.Location = New System.Drawing.Point(0, 135)
        Me.btn_Download3.Name = "btn_Download3"
        Me.btn_Download3.Size = New System.Drawing.Size(70, 70)
        Me.btn_Download3.TabIndex = 3
        Me.btn_Download3.UseVisualStyleBackColor = True
        '
        'pel_Flavor_Control
        '
        Me.pel_Flavor_Control.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pel_Flavor_Control.Controls.Add(Me.btn_OK)
        Me.pel_Flavor_Control.Controls.Add(Me.txt_FlavorItemDifMon)
        Me.pel_Flavor_Control.Controls.Add(Me.btn_Flavor_Cancel)
        Me.pel_Flavor_Control.Controls.Add(Me.lbl_GroupItemMon)
        Me.pel_Flavor_Control.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Flavor_Control.Location = New System.Drawing.Point(3, 449)
        Me.pel_Flavor_Control.Name = "pel_Flavor_Control"
        Me.pel_Flavor_Control.Size = New System.Drawing.Size(671, 47)
        Me.pel_Flavor_Control.TabIndex = 82
        '
        'btn_OK
        '
        Me.btn_OK.AutoSize = True
        Me.btn_OK.BackColor = System.Drawing.Color.White
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(265, 0)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(122, 45)
        Me.btn_OK.TabIndex = 84
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'txt_FlavorItemDifMon
        '
        Me.txt_FlavorItemDifMon.Dock = System.Windows.Forms.DockStyle.Left
        Me.txt_FlavorItemDifMon.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_FlavorItemDifMon.Location = New System.Drawing.Point(101, 0)
        Me.txt_FlavorItemDifMon.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_FlavorItemDifMon.MaxLength = 60
        Me.txt_FlavorItemDifMon.Multiline = True
        Me.txt_FlavorItemDifMon.Name = "txt_FlavorItemDifMon"
        Me.txt_FlavorItemDifMon.Size = New System.Drawing.Size(164, 45)
        Me.txt_FlavorItemDifMon.TabIndex = 91
        Me.txt_FlavorItemDifMon.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btn_Flavor_Cancel
        '
        Me.btn_Flavor_Cancel.AutoSize = True
        Me.btn_Flavor_Cancel.BackColor = System.Drawing.Color.White
        Me.btn_Flavor_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Flavor_Cancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_Flavor_Cancel.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Flavor_Cancel.Image = CType(resources.GetObject("btn_Flavor_Cancel.Image"), System.Drawing.Image)
        Me.btn_Flavor_Cancel.Location = New System.Drawing.Point(547, 0)
        Me.btn_Flavor_Cancel.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Flavor_Cancel.Name = "btn_Flavor_Cancel"
        Me.btn_Flavor_Cancel.Size = New System.Drawing.Size(122, 45)
        Me.btn_Flavor_Cancel.TabIndex = 85
        Me.btn_Flavor_Cancel.UseVisualStyleBackColor = False
        '
        'lbl_GroupItemMon
        '
        Me.lbl_GroupItemMon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GroupItemMon.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_GroupItemMon.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_GroupItemMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_GroupItemMon.Location = New System.Drawing.Point(0, 0)
        Me.lbl_GroupItemMon.Name = "lbl_GroupItemMon"
        Me.lbl_GroupItemMon.Size = New System.Drawing.Size(101, 45)
        Me.lbl_GroupItemMon.TabIndex = 90
        Me.lbl_GroupItemMon.Text = "調味價格"
        Me.lbl_GroupItemMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'gpb_AddPrd
        '
        Me.gpb_AddPrd.BackColor = System.Drawing.Color.Transparent
        Me.gpb_AddPrd.Controls.Add(Me.Label1)
        Me.gpb_AddPrd.Controls.Add(Me.GroupBox13)
        Me.gpb_AddPrd.Controls.Add(Me.btn_AddPrd_Cancel)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_FreeFlag)
        Me.gpb_AddPrd.Controls.Add(Me.GroupBox12)
        Me.gpb_AddPrd.Controls.Add(Me.txt_Add_PrdID)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_PrdID)
        Me.gpb_AddPrd.Controls.Add(Me.cmb_Add_ComboClass)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_ComboClass)
        Me.gpb_AddPrd.Controls.Add(Me.txt_Add_PrdClass)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_PrdClass)
        Me.gpb_AddPrd.Controls.Add(Me.btn_Add_FORCE_FLAVOR)
        Me.gpb_AddPrd.Controls.Add(Me.btn_Add_NameSyn)
        Me.gpb_AddPrd.Controls.Add(Me.txt_Add_PrdChName)
        Me.gpb_AddPrd.Controls.Add(Me.GroupBox4)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_SELL_OUT)
        Me.gpb_AddPrd.Controls.Add(Me.GroupBox6)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_FORCE_FLAVOR)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_PrdChName)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_PrtPrompt)
        Me.gpb_AddPrd.Controls.Add(Me.Label3)
        Me.gpb_AddPrd.Controls.Add(Me.btn_Add_PrtSet)
        Me.gpb_AddPrd.Controls.Add(Me.txt_Add_PrtTitle)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_PrtClass)
        Me.gpb_AddPrd.Controls.Add(Me.txt_Add_Remarks)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_Remarks)
        Me.gpb_AddPrd.Controls.Add(Me.gpb_Add_Shelf)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_Shelf)
        Me.gpb_AddPrd.Controls.Add(Me.txt_Add_Price)
        Me.gpb_AddPrd.Controls.Add(Me.txt_Add_PrdName)
        Me.gpb_AddPrd.Controls.Add(Me.btn_Add_OK)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_Price)
        Me.gpb_AddPrd.Controls.Add(Me.lbl_Add_PrdName)
        Me.gpb_AddPrd.Controls.Add(Me.gpb_Add_OrderAlone)
        Me.gpb_AddPrd.Controls.Add(Me.GroupBox1)
        Me.gpb_AddPrd.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_AddPrd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_AddPrd.Location = New System.Drawing.Point(82, 15)
        Me.gpb_AddPrd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_AddPrd.Name = "gpb_AddPrd"
        Me.gpb_AddPrd.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_AddPrd.Size = New System.Drawing.Size(671, 606)
        Me.gpb_AddPrd.TabIndex = 54
        Me.gpb_AddPrd.TabStop = False
        Me.gpb_AddPrd.Text = "新增餐點設定"
        Me.gpb_AddPrd.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(319, 296)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 31)
        Me.Label1.TabIndex = 113
        Me.Label1.Text = "是否庫存控管"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.rdi_Add_NonCHK_CUR_QTY)
        Me.GroupBox13.Controls.Add(Me.rdi_Add_CHK_CUR_QTY)
        Me.GroupBox13.Location = New System.Drawing.Point(463, 279)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox13.Size = New System.Drawing.Size(164, 56)
        Me.GroupBox13.TabIndex = 112
        Me.GroupBox13.TabStop = False
        '
        'rdi_Add_NonCHK_CUR_QTY
        '
        Me.rdi_Add_NonCHK_CUR_QTY.AutoSize = True
        Me.rdi_Add_NonCHK_CUR_QTY.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_NonCHK_CUR_QTY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_NonCHK_CUR_QTY.Location = New System.Drawing.Point(91, 20)
        Me.rdi_Add_NonCHK_CUR_QTY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_NonCHK_CUR_QTY.Name = "rdi_Add_NonCHK_CUR_QTY"
        Me.rdi_Add_NonCHK_CUR_QTY.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_NonCHK_CUR_QTY.TabIndex = 24
        Me.rdi_Add_NonCHK_CUR_QTY.Text = "否"
        Me.rdi_Add_NonCHK_CUR_QTY.UseVisualStyleBackColor = True
        '
        'rdi_Add_CHK_CUR_QTY
        '
        Me.rdi_Add_CHK_CUR_QTY.AutoSize = True
        Me.rdi_Add_CHK_CUR_QTY.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_CHK_CUR_QTY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_CHK_CUR_QTY.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Add_CHK_CUR_QTY.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_CHK_CUR_QTY.Name = "rdi_Add_CHK_CUR_QTY"
        Me.rdi_Add_CHK_CUR_QTY.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_CHK_CUR_QTY.TabIndex = 23
        Me.rdi_Add_CHK_CUR_QTY.Text = "是"
        Me.rdi_Add_CHK_CUR_QTY.UseVisualStyleBackColor = True
        '
        'btn_AddPrd_Cancel
        '
        Me.btn_AddPrd_Cancel.AutoSize = True
        Me.btn_AddPrd_Cancel.BackColor = System.Drawing.Color.White
        Me.btn_AddPrd_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_AddPrd_Cancel.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_AddPrd_Cancel.Image = CType(resources.GetObject("btn_AddPrd_Cancel.Image"), System.Drawing.Image)
        Me.btn_AddPrd_Cancel.Location = New System.Drawing.Point(233, 448)
        Me.btn_AddPrd_Cancel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_AddPrd_Cancel.Name = "btn_AddPrd_Cancel"
        Me.btn_AddPrd_Cancel.Size = New System.Drawing.Size(122, 43)
        Me.btn_AddPrd_Cancel.TabIndex = 29
        Me.btn_AddPrd_Cancel.UseVisualStyleBackColor = False
        '
        'lbl_Add_FreeFlag
        '
        Me.lbl_Add_FreeFlag.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_FreeFlag.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_FreeFlag.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_FreeFlag.Location = New System.Drawing.Point(33, 296)
        Me.lbl_Add_FreeFlag.Name = "lbl_Add_FreeFlag"
        Me.lbl_Add_FreeFlag.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_FreeFlag.TabIndex = 111
        Me.lbl_Add_FreeFlag.Text = "可否招待"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.rdi_Add_FreeFlagDisable)
        Me.GroupBox12.Controls.Add(Me.rdi_Add_FreeFlagEnable)
        Me.GroupBox12.Location = New System.Drawing.Point(151, 277)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox12.Size = New System.Drawing.Size(147, 56)
        Me.GroupBox12.TabIndex = 25
        Me.GroupBox12.TabStop = False
        '
        'rdi_Add_FreeFlagDisable
        '
        Me.rdi_Add_FreeFlagDisable.AutoSize = True
        Me.rdi_Add_FreeFlagDisable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_FreeFlagDisable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_FreeFlagDisable.Location = New System.Drawing.Point(75, 20)
        Me.rdi_Add_FreeFlagDisable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_FreeFlagDisable.Name = "rdi_Add_FreeFlagDisable"
        Me.rdi_Add_FreeFlagDisable.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Add_FreeFlagDisable.TabIndex = 27
        Me.rdi_Add_FreeFlagDisable.Text = "不可"
        Me.rdi_Add_FreeFlagDisable.UseVisualStyleBackColor = True
        '
        'rdi_Add_FreeFlagEnable
        '
        Me.rdi_Add_FreeFlagEnable.AutoSize = True
        Me.rdi_Add_FreeFlagEnable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_FreeFlagEnable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_FreeFlagEnable.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Add_FreeFlagEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_FreeFlagEnable.Name = "rdi_Add_FreeFlagEnable"
        Me.rdi_Add_FreeFlagEnable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_FreeFlagEnable.TabIndex = 26
        Me.rdi_Add_FreeFlagEnable.Text = "可"
        Me.rdi_Add_FreeFlagEnable.UseVisualStyleBackColor = True
        '
        'txt_Add_PrdID
        '
        Me.txt_Add_PrdID.Enabled = False
        Me.txt_Add_PrdID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_PrdID.Location = New System.Drawing.Point(150, 71)
        Me.txt_Add_PrdID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_PrdID.MaxLength = 30
        Me.txt_Add_PrdID.Name = "txt_Add_PrdID"
        Me.txt_Add_PrdID.Size = New System.Drawing.Size(306, 35)
        Me.txt_Add_PrdID.TabIndex = 12
        '
        'lbl_Add_PrdID
        '
        Me.lbl_Add_PrdID.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrdID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrdID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrdID.Location = New System.Drawing.Point(34, 73)
        Me.lbl_Add_PrdID.Name = "lbl_Add_PrdID"
        Me.lbl_Add_PrdID.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_PrdID.TabIndex = 71
        Me.lbl_Add_PrdID.Text = "餐點編號"
        '
        'cmb_Add_ComboClass
        '
        Me.cmb_Add_ComboClass.Enabled = False
        Me.cmb_Add_ComboClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmb_Add_ComboClass.FormattingEnabled = True
        Me.cmb_Add_ComboClass.Location = New System.Drawing.Point(405, 504)
        Me.cmb_Add_ComboClass.MaxDropDownItems = 12
        Me.cmb_Add_ComboClass.Name = "cmb_Add_ComboClass"
        Me.cmb_Add_ComboClass.Size = New System.Drawing.Size(180, 34)
        Me.cmb_Add_ComboClass.TabIndex = 70
        Me.cmb_Add_ComboClass.Visible = False
        '
        'lbl_Add_ComboClass
        '
        Me.lbl_Add_ComboClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_ComboClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_ComboClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_ComboClass.Location = New System.Drawing.Point(294, 506)
        Me.lbl_Add_ComboClass.Name = "lbl_Add_ComboClass"
        Me.lbl_Add_ComboClass.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_ComboClass.TabIndex = 69
        Me.lbl_Add_ComboClass.Text = "套餐別"
        Me.lbl_Add_ComboClass.Visible = False
        '
        'txt_Add_PrdClass
        '
        Me.txt_Add_PrdClass.Enabled = False
        Me.txt_Add_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Add_PrdClass.Location = New System.Drawing.Point(150, 31)
        Me.txt_Add_PrdClass.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_PrdClass.MaxLength = 60
        Me.txt_Add_PrdClass.Name = "txt_Add_PrdClass"
        Me.txt_Add_PrdClass.Size = New System.Drawing.Size(307, 35)
        Me.txt_Add_PrdClass.TabIndex = 11
        '
        'lbl_Add_PrdClass
        '
        Me.lbl_Add_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Add_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrdClass.Location = New System.Drawing.Point(34, 35)
        Me.lbl_Add_PrdClass.Name = "lbl_Add_PrdClass"
        Me.lbl_Add_PrdClass.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_PrdClass.TabIndex = 67
        Me.lbl_Add_PrdClass.Text = "餐　別 "
        '
        'btn_Add_FORCE_FLAVOR
        '
        Me.btn_Add_FORCE_FLAVOR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_Add_FORCE_FLAVOR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Add_FORCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Add_FORCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Add_FORCE_FLAVOR.Location = New System.Drawing.Point(313, 337)
        Me.btn_Add_FORCE_FLAVOR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Add_FORCE_FLAVOR.Name = "btn_Add_FORCE_FLAVOR"
        Me.btn_Add_FORCE_FLAVOR.Size = New System.Drawing.Size(110, 39)
        Me.btn_Add_FORCE_FLAVOR.TabIndex = 31
        Me.btn_Add_FORCE_FLAVOR.Text = "設定調味"
        Me.btn_Add_FORCE_FLAVOR.UseVisualStyleBackColor = False
        '
        'btn_Add_NameSyn
        '
        Me.btn_Add_NameSyn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_Add_NameSyn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Add_NameSyn.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Add_NameSyn.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Add_NameSyn.Location = New System.Drawing.Point(465, 150)
        Me.btn_Add_NameSyn.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Add_NameSyn.Name = "btn_Add_NameSyn"
        Me.btn_Add_NameSyn.Size = New System.Drawing.Size(126, 45)
        Me.btn_Add_NameSyn.TabIndex = 14
        Me.btn_Add_NameSyn.Text = "同餐點名稱"
        Me.btn_Add_NameSyn.UseVisualStyleBackColor = False
        '
        'txt_Add_PrdChName
        '
        Me.txt_Add_PrdChName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_PrdChName.Location = New System.Drawing.Point(150, 151)
        Me.txt_Add_PrdChName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_PrdChName.MaxLength = 60
        Me.txt_Add_PrdChName.Name = "txt_Add_PrdChName"
        Me.txt_Add_PrdChName.Size = New System.Drawing.Size(307, 35)
        Me.txt_Add_PrdChName.TabIndex = 13
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdi_Add_NonFORCE_FLAVOR)
        Me.GroupBox4.Controls.Add(Me.rdi_Add_FORCE_FLAVOR)
        Me.GroupBox4.Location = New System.Drawing.Point(151, 323)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(145, 56)
        Me.GroupBox4.TabIndex = 28
        Me.GroupBox4.TabStop = False
        '
        'rdi_Add_NonFORCE_FLAVOR
        '
        Me.rdi_Add_NonFORCE_FLAVOR.AutoSize = True
        Me.rdi_Add_NonFORCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_NonFORCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_NonFORCE_FLAVOR.Location = New System.Drawing.Point(75, 20)
        Me.rdi_Add_NonFORCE_FLAVOR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_NonFORCE_FLAVOR.Name = "rdi_Add_NonFORCE_FLAVOR"
        Me.rdi_Add_NonFORCE_FLAVOR.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_NonFORCE_FLAVOR.TabIndex = 30
        Me.rdi_Add_NonFORCE_FLAVOR.Text = "否"
        Me.rdi_Add_NonFORCE_FLAVOR.UseVisualStyleBackColor = True
        '
        'rdi_Add_FORCE_FLAVOR
        '
        Me.rdi_Add_FORCE_FLAVOR.AutoSize = True
        Me.rdi_Add_FORCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_FORCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_FORCE_FLAVOR.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Add_FORCE_FLAVOR.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_FORCE_FLAVOR.Name = "rdi_Add_FORCE_FLAVOR"
        Me.rdi_Add_FORCE_FLAVOR.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_FORCE_FLAVOR.TabIndex = 29
        Me.rdi_Add_FORCE_FLAVOR.Text = "是"
        Me.rdi_Add_FORCE_FLAVOR.UseVisualStyleBackColor = True
        '
        'lbl_Add_SELL_OUT
        '
        Me.lbl_Add_SELL_OUT.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_SELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_SELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_SELL_OUT.Location = New System.Drawing.Point(319, 248)
        Me.lbl_Add_SELL_OUT.Name = "lbl_Add_SELL_OUT"
        Me.lbl_Add_SELL_OUT.Size = New System.Drawing.Size(138, 25)
        Me.lbl_Add_SELL_OUT.TabIndex = 63
        Me.lbl_Add_SELL_OUT.Text = "是否售完"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rdi_Add_NonSELL_OUT)
        Me.GroupBox6.Controls.Add(Me.rdi_Add_SELL_OUT)
        Me.GroupBox6.Location = New System.Drawing.Point(463, 231)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(164, 56)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        '
        'rdi_Add_NonSELL_OUT
        '
        Me.rdi_Add_NonSELL_OUT.AutoSize = True
        Me.rdi_Add_NonSELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_NonSELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_NonSELL_OUT.Location = New System.Drawing.Point(91, 20)
        Me.rdi_Add_NonSELL_OUT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_NonSELL_OUT.Name = "rdi_Add_NonSELL_OUT"
        Me.rdi_Add_NonSELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_NonSELL_OUT.TabIndex = 24
        Me.rdi_Add_NonSELL_OUT.Text = "否"
        Me.rdi_Add_NonSELL_OUT.UseVisualStyleBackColor = True
        '
        'rdi_Add_SELL_OUT
        '
        Me.rdi_Add_SELL_OUT.AutoSize = True
        Me.rdi_Add_SELL_OUT.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_SELL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_SELL_OUT.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Add_SELL_OUT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_SELL_OUT.Name = "rdi_Add_SELL_OUT"
        Me.rdi_Add_SELL_OUT.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_SELL_OUT.TabIndex = 23
        Me.rdi_Add_SELL_OUT.Text = "是"
        Me.rdi_Add_SELL_OUT.UseVisualStyleBackColor = True
        '
        'lbl_FORCE_FLAVOR
        '
        Me.lbl_FORCE_FLAVOR.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FORCE_FLAVOR.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_FORCE_FLAVOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_FORCE_FLAVOR.Location = New System.Drawing.Point(33, 340)
        Me.lbl_FORCE_FLAVOR.Name = "lbl_FORCE_FLAVOR"
        Me.lbl_FORCE_FLAVOR.Size = New System.Drawing.Size(105, 25)
        Me.lbl_FORCE_FLAVOR.TabIndex = 61
        Me.lbl_FORCE_FLAVOR.Text = "強制調味"
        '
        'lbl_Add_PrdChName
        '
        Me.lbl_Add_PrdChName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrdChName.CausesValidation = False
        Me.lbl_Add_PrdChName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrdChName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrdChName.Location = New System.Drawing.Point(33, 154)
        Me.lbl_Add_PrdChName.Name = "lbl_Add_PrdChName"
        Me.lbl_Add_PrdChName.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_PrdChName.TabIndex = 52
        Me.lbl_Add_PrdChName.Text = "餐點簡稱"
        '
        'lbl_Add_PrtPrompt
        '
        Me.lbl_Add_PrtPrompt.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrtPrompt.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrtPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrtPrompt.Location = New System.Drawing.Point(37, 503)
        Me.lbl_Add_PrtPrompt.Name = "lbl_Add_PrtPrompt"
        Me.lbl_Add_PrtPrompt.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_PrtPrompt.TabIndex = 50
        Me.lbl_Add_PrtPrompt.Text = "立即印單"
        Me.lbl_Add_PrtPrompt.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(33, 249)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 25)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "可否單點"
        '
        'btn_Add_PrtSet
        '
        Me.btn_Add_PrtSet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_Add_PrtSet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Add_PrtSet.Enabled = False
        Me.btn_Add_PrtSet.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Add_PrtSet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btn_Add_PrtSet.Location = New System.Drawing.Point(524, 543)
        Me.btn_Add_PrtSet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Add_PrtSet.Name = "btn_Add_PrtSet"
        Me.btn_Add_PrtSet.Size = New System.Drawing.Size(124, 44)
        Me.btn_Add_PrtSet.TabIndex = 47
        Me.btn_Add_PrtSet.Text = "設定"
        Me.btn_Add_PrtSet.UseVisualStyleBackColor = False
        Me.btn_Add_PrtSet.Visible = False
        '
        'txt_Add_PrtTitle
        '
        Me.txt_Add_PrtTitle.Enabled = False
        Me.txt_Add_PrtTitle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_PrtTitle.Location = New System.Drawing.Point(178, 543)
        Me.txt_Add_PrtTitle.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_PrtTitle.Name = "txt_Add_PrtTitle"
        Me.txt_Add_PrtTitle.Size = New System.Drawing.Size(340, 35)
        Me.txt_Add_PrtTitle.TabIndex = 45
        Me.txt_Add_PrtTitle.Visible = False
        '
        'lbl_Add_PrtClass
        '
        Me.lbl_Add_PrtClass.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrtClass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrtClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrtClass.Location = New System.Drawing.Point(34, 547)
        Me.lbl_Add_PrtClass.Name = "lbl_Add_PrtClass"
        Me.lbl_Add_PrtClass.Size = New System.Drawing.Size(105, 31)
        Me.lbl_Add_PrtClass.TabIndex = 44
        Me.lbl_Add_PrtClass.Text = "餐點列印設定"
        Me.lbl_Add_PrtClass.Visible = False
        '
        'txt_Add_Remarks
        '
        Me.txt_Add_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_Remarks.Location = New System.Drawing.Point(39, 400)
        Me.txt_Add_Remarks.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_Remarks.MaxLength = 30
        Me.txt_Add_Remarks.Name = "txt_Add_Remarks"
        Me.txt_Add_Remarks.Size = New System.Drawing.Size(485, 35)
        Me.txt_Add_Remarks.TabIndex = 32
        '
        'lbl_Add_Remarks
        '
        Me.lbl_Add_Remarks.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_Remarks.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_Remarks.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_Remarks.Location = New System.Drawing.Point(33, 373)
        Me.lbl_Add_Remarks.Name = "lbl_Add_Remarks"
        Me.lbl_Add_Remarks.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_Remarks.TabIndex = 32
        Me.lbl_Add_Remarks.Text = "備　註"
        '
        'gpb_Add_Shelf
        '
        Me.gpb_Add_Shelf.Controls.Add(Me.rdi_Add_Unshelf)
        Me.gpb_Add_Shelf.Controls.Add(Me.rdi_Add_Shelf)
        Me.gpb_Add_Shelf.Controls.Add(Me.GroupBox2)
        Me.gpb_Add_Shelf.Controls.Add(Me.lbl_Add_FreeFlg)
        Me.gpb_Add_Shelf.Location = New System.Drawing.Point(463, 184)
        Me.gpb_Add_Shelf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_Add_Shelf.Name = "gpb_Add_Shelf"
        Me.gpb_Add_Shelf.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_Add_Shelf.Size = New System.Drawing.Size(164, 56)
        Me.gpb_Add_Shelf.TabIndex = 16
        Me.gpb_Add_Shelf.TabStop = False
        '
        'rdi_Add_Unshelf
        '
        Me.rdi_Add_Unshelf.AutoSize = True
        Me.rdi_Add_Unshelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_Unshelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_Unshelf.Location = New System.Drawing.Point(91, 20)
        Me.rdi_Add_Unshelf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_Unshelf.Name = "rdi_Add_Unshelf"
        Me.rdi_Add_Unshelf.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Add_Unshelf.TabIndex = 18
        Me.rdi_Add_Unshelf.Text = "下架"
        Me.rdi_Add_Unshelf.UseVisualStyleBackColor = True
        '
        'rdi_Add_Shelf
        '
        Me.rdi_Add_Shelf.AutoSize = True
        Me.rdi_Add_Shelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_Shelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_Shelf.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Add_Shelf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_Shelf.Name = "rdi_Add_Shelf"
        Me.rdi_Add_Shelf.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Add_Shelf.TabIndex = 17
        Me.rdi_Add_Shelf.Text = "上架"
        Me.rdi_Add_Shelf.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.rdi_Add_FreeDisable)
        Me.GroupBox2.Controls.Add(Me.rdi_Add_FreeEnable)
        Me.GroupBox2.Location = New System.Drawing.Point(19, 56)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(145, 56)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Visible = False
        '
        'rdi_Add_FreeDisable
        '
        Me.rdi_Add_FreeDisable.AutoSize = True
        Me.rdi_Add_FreeDisable.Checked = True
        Me.rdi_Add_FreeDisable.ForeColor = System.Drawing.Color.Black
        Me.rdi_Add_FreeDisable.Location = New System.Drawing.Point(91, 20)
        Me.rdi_Add_FreeDisable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_FreeDisable.Name = "rdi_Add_FreeDisable"
        Me.rdi_Add_FreeDisable.Size = New System.Drawing.Size(47, 28)
        Me.rdi_Add_FreeDisable.TabIndex = 1
        Me.rdi_Add_FreeDisable.TabStop = True
        Me.rdi_Add_FreeDisable.Text = "否"
        Me.rdi_Add_FreeDisable.UseVisualStyleBackColor = True
        '
        'rdi_Add_FreeEnable
        '
        Me.rdi_Add_FreeEnable.AutoSize = True
        Me.rdi_Add_FreeEnable.ForeColor = System.Drawing.Color.Black
        Me.rdi_Add_FreeEnable.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Add_FreeEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_FreeEnable.Name = "rdi_Add_FreeEnable"
        Me.rdi_Add_FreeEnable.Size = New System.Drawing.Size(47, 28)
        Me.rdi_Add_FreeEnable.TabIndex = 0
        Me.rdi_Add_FreeEnable.Text = "可"
        Me.rdi_Add_FreeEnable.UseVisualStyleBackColor = True
        '
        'lbl_Add_FreeFlg
        '
        Me.lbl_Add_FreeFlg.BackColor = System.Drawing.Color.Lime
        Me.lbl_Add_FreeFlg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Add_FreeFlg.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Add_FreeFlg.ForeColor = System.Drawing.Color.Black
        Me.lbl_Add_FreeFlg.Location = New System.Drawing.Point(-84, 78)
        Me.lbl_Add_FreeFlg.Name = "lbl_Add_FreeFlg"
        Me.lbl_Add_FreeFlg.Size = New System.Drawing.Size(98, 28)
        Me.lbl_Add_FreeFlg.TabIndex = 56
        Me.lbl_Add_FreeFlg.Text = "可招待否"
        Me.lbl_Add_FreeFlg.Visible = False
        '
        'lbl_Add_Shelf
        '
        Me.lbl_Add_Shelf.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_Shelf.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_Shelf.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_Shelf.Location = New System.Drawing.Point(319, 195)
        Me.lbl_Add_Shelf.Name = "lbl_Add_Shelf"
        Me.lbl_Add_Shelf.Size = New System.Drawing.Size(138, 25)
        Me.lbl_Add_Shelf.TabIndex = 30
        Me.lbl_Add_Shelf.Text = "上/下架 "
        '
        'txt_Add_Price
        '
        Me.txt_Add_Price.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Add_Price.Location = New System.Drawing.Point(150, 195)
        Me.txt_Add_Price.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_Price.Name = "txt_Add_Price"
        Me.txt_Add_Price.Size = New System.Drawing.Size(106, 32)
        Me.txt_Add_Price.TabIndex = 15
        Me.txt_Add_Price.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_Add_PrdName
        '
        Me.txt_Add_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Add_PrdName.Location = New System.Drawing.Point(150, 111)
        Me.txt_Add_PrdName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_PrdName.MaxLength = 60
        Me.txt_Add_PrdName.Name = "txt_Add_PrdName"
        Me.txt_Add_PrdName.Size = New System.Drawing.Size(307, 35)
        Me.txt_Add_PrdName.TabIndex = 12
        '
        'btn_Add_OK
        '
        Me.btn_Add_OK.AutoSize = True
        Me.btn_Add_OK.BackColor = System.Drawing.Color.White
        Me.btn_Add_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Add_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Add_OK.ForeColor = System.Drawing.Color.Black
        Me.btn_Add_OK.Image = CType(resources.GetObject("btn_Add_OK.Image"), System.Drawing.Image)
        Me.btn_Add_OK.Location = New System.Drawing.Point(38, 449)
        Me.btn_Add_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Add_OK.Name = "btn_Add_OK"
        Me.btn_Add_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_Add_OK.TabIndex = 28
        Me.btn_Add_OK.Text = "c"
        Me.btn_Add_OK.UseVisualStyleBackColor = False
        '
        'lbl_Add_Price
        '
        Me.lbl_Add_Price.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_Price.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_Price.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_Price.Location = New System.Drawing.Point(33, 195)
        Me.lbl_Add_Price.Name = "lbl_Add_Price"
        Me.lbl_Add_Price.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_Price.TabIndex = 17
        Me.lbl_Add_Price.Text = "單　價 "
        '
        'lbl_Add_PrdName
        '
        Me.lbl_Add_PrdName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrdName.CausesValidation = False
        Me.lbl_Add_PrdName.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrdName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Add_PrdName.Location = New System.Drawing.Point(33, 113)
        Me.lbl_Add_PrdName.Name = "lbl_Add_PrdName"
        Me.lbl_Add_PrdName.Size = New System.Drawing.Size(105, 25)
        Me.lbl_Add_PrdName.TabIndex = 16
        Me.lbl_Add_PrdName.Text = "餐點名稱"
        '
        'gpb_Add_OrderAlone
        '
        Me.gpb_Add_OrderAlone.Controls.Add(Me.rdi_Add_OrderAloneDisable)
        Me.gpb_Add_OrderAlone.Controls.Add(Me.rdi_Add_OrderAloneEnable)
        Me.gpb_Add_OrderAlone.Location = New System.Drawing.Point(151, 231)
        Me.gpb_Add_OrderAlone.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_Add_OrderAlone.Name = "gpb_Add_OrderAlone"
        Me.gpb_Add_OrderAlone.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_Add_OrderAlone.Size = New System.Drawing.Size(147, 56)
        Me.gpb_Add_OrderAlone.TabIndex = 19
        Me.gpb_Add_OrderAlone.TabStop = False
        '
        'rdi_Add_OrderAloneDisable
        '
        Me.rdi_Add_OrderAloneDisable.AutoSize = True
        Me.rdi_Add_OrderAloneDisable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_OrderAloneDisable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_OrderAloneDisable.Location = New System.Drawing.Point(75, 20)
        Me.rdi_Add_OrderAloneDisable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_OrderAloneDisable.Name = "rdi_Add_OrderAloneDisable"
        Me.rdi_Add_OrderAloneDisable.Size = New System.Drawing.Size(72, 30)
        Me.rdi_Add_OrderAloneDisable.TabIndex = 21
        Me.rdi_Add_OrderAloneDisable.Text = "不可"
        Me.rdi_Add_OrderAloneDisable.UseVisualStyleBackColor = True
        '
        'rdi_Add_OrderAloneEnable
        '
        Me.rdi_Add_OrderAloneEnable.AutoSize = True
        Me.rdi_Add_OrderAloneEnable.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_OrderAloneEnable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_OrderAloneEnable.Location = New System.Drawing.Point(6, 20)
        Me.rdi_Add_OrderAloneEnable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_OrderAloneEnable.Name = "rdi_Add_OrderAloneEnable"
        Me.rdi_Add_OrderAloneEnable.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_OrderAloneEnable.TabIndex = 20
        Me.rdi_Add_OrderAloneEnable.Text = "可"
        Me.rdi_Add_OrderAloneEnable.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdi_Add_NonPrtPrompt)
        Me.GroupBox1.Controls.Add(Me.rdi_Add_PrtPrompt)
        Me.GroupBox1.Location = New System.Drawing.Point(141, 490)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(143, 45)
        Me.GroupBox1.TabIndex = 51
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Visible = False
        '
        'rdi_Add_NonPrtPrompt
        '
        Me.rdi_Add_NonPrtPrompt.AutoSize = True
        Me.rdi_Add_NonPrtPrompt.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_NonPrtPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_NonPrtPrompt.Location = New System.Drawing.Point(91, 19)
        Me.rdi_Add_NonPrtPrompt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_NonPrtPrompt.Name = "rdi_Add_NonPrtPrompt"
        Me.rdi_Add_NonPrtPrompt.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_NonPrtPrompt.TabIndex = 1
        Me.rdi_Add_NonPrtPrompt.Text = "否"
        Me.rdi_Add_NonPrtPrompt.UseVisualStyleBackColor = True
        '
        'rdi_Add_PrtPrompt
        '
        Me.rdi_Add_PrtPrompt.AutoSize = True
        Me.rdi_Add_PrtPrompt.Checked = True
        Me.rdi_Add_PrtPrompt.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.rdi_Add_PrtPrompt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdi_Add_PrtPrompt.Location = New System.Drawing.Point(6, 19)
        Me.rdi_Add_PrtPrompt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rdi_Add_PrtPrompt.Name = "rdi_Add_PrtPrompt"
        Me.rdi_Add_PrtPrompt.Size = New System.Drawing.Size(51, 30)
        Me.rdi_Add_PrtPrompt.TabIndex = 0
        Me.rdi_Add_PrtPrompt.TabStop = True
        Me.rdi_Add_PrtPrompt.Text = "是"
        Me.rdi_Add_PrtPrompt.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 32)
        Me.Panel1.TabIndex = 220
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(39, 728)
        Me.Panel2.TabIndex = 222
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(39, 712)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(977, 48)
        Me.Panel3.TabIndex = 224
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(975, 32)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(41, 680)
        Me.Panel4.TabIndex = 225
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.pnl_Right)
        Me.pnl_Main.Controls.Add(Me.pel_Control2)
        Me.pnl_Main.Controls.Add(Me.pel_Control1)
        Me.pnl_Main.Controls.Add(Me.pnl_Left)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(39, 32)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(936, 680)
        Me.pnl_Main.TabIndex = 226
        '
        'pnl_Right
        '
        Me.pnl_Right.Controls.Add(Me.gpb_FavorGroup)
        Me.pnl_Right.Controls.Add(Me.gpb_AddPrd)
        Me.pnl_Right.Controls.Add(Me.gpb_PrdInfo)
        Me.pnl_Right.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Right.Location = New System.Drawing.Point(299, 51)
        Me.pnl_Right.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pnl_Right.Name = "pnl_Right"
        Me.pnl_Right.Size = New System.Drawing.Size(637, 583)
        Me.pnl_Right.TabIndex = 84
        '
        'fm_10_001_PrdDef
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
        Me.Name = "fm_10_001_PrdDef"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_Left.ResumeLayout(False)
        Me.pnl_Info.ResumeLayout(False)
        Me.pnl_PrdName.ResumeLayout(False)
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page2.ResumeLayout(False)
        Me.pnl_PrdClass.ResumeLayout(False)
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page1.ResumeLayout(False)
        Me.pel_Control2.ResumeLayout(False)
        Me.pel_Control2.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        Me.gpb_PrdInfo.ResumeLayout(False)
        Me.gpb_PrdInfo.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.gpb_FavorGroup.ResumeLayout(False)
        Me.pnl_FlavorGroup.ResumeLayout(False)
        Me.pnl_FlavorGroupDown.ResumeLayout(False)
        CType(Me.dgv_FlavorItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page4.ResumeLayout(False)
        Me.pnl_FlavorGroupTop.ResumeLayout(False)
        CType(Me.dgv_FlavorGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page3.ResumeLayout(False)
        Me.pel_Flavor_Control.ResumeLayout(False)
        Me.pel_Flavor_Control.PerformLayout()
        Me.gpb_AddPrd.ResumeLayout(False)
        Me.gpb_AddPrd.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.gpb_Add_Shelf.ResumeLayout(False)
        Me.gpb_Add_Shelf.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gpb_Add_OrderAlone.ResumeLayout(False)
        Me.gpb_Add_OrderAlone.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_Right.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
