<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_12_001_PrescriptionDef
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        If disposing AndAlso cellBackImage1 IsNot Nothing Then
            cellBackImage1.Dispose()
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_12_001_PrescriptionDef))
        DataGridViewCellStyle28 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle29 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle30 = New System.Windows.Forms.DataGridViewCellStyle
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.gpb_FavorGroup = New System.Windows.Forms.GroupBox
        Me.pnl_FlavorGroup = New System.Windows.Forms.Panel
        Me.dgv_FlavorGroup = New System.Windows.Forms.DataGridView
        Me.pnl_Page1 = New System.Windows.Forms.Panel
        Me.btn_Download1 = New System.Windows.Forms.Button
        Me.btn_Upload1 = New System.Windows.Forms.Button
        Me.gpb_FavorGroupControl = New System.Windows.Forms.GroupBox
        Me.lbl_FlavorGroupColor = New System.Windows.Forms.Label
        Me.lbl_GroupColor = New System.Windows.Forms.Label
        Me.pnl_GroupControl4 = New System.Windows.Forms.Panel
        Me.Color9 = New System.Windows.Forms.Label
        Me.Color8 = New System.Windows.Forms.Label
        Me.Color6 = New System.Windows.Forms.Label
        Me.Color5 = New System.Windows.Forms.Label
        Me.Color7 = New System.Windows.Forms.Label
        Me.Color3 = New System.Windows.Forms.Label
        Me.Color2 = New System.Windows.Forms.Label
        Me.Color4 = New System.Windows.Forms.Label
        Me.Color1 = New System.Windows.Forms.Label
        Me.pnl_GroupControl3 = New System.Windows.Forms.Panel
        Me.btn_GroupDelete = New System.Windows.Forms.Button
        Me.btn_GroupEdit = New System.Windows.Forms.Button
        Me.btn_GroupInsert = New System.Windows.Forms.Button
        Me.pnl_GroupControl2 = New System.Windows.Forms.Panel
        Me.rdb_Complex = New System.Windows.Forms.RadioButton
        Me.rdb_Single = New System.Windows.Forms.RadioButton
        Me.lbl_GroupSelect = New System.Windows.Forms.Label
        Me.pnl_GroupControl1 = New System.Windows.Forms.Panel
        Me.txt_GroupName = New System.Windows.Forms.TextBox
        Me.lbl_GroupName = New System.Windows.Forms.Label
        Me.gpb_FavorItem = New System.Windows.Forms.GroupBox
        Me.pnl_FlavorItem = New System.Windows.Forms.Panel
        Me.gpb_NewFlavorGroup = New System.Windows.Forms.GroupBox
        Me.txt_NewFlavorItemDifMon = New System.Windows.Forms.TextBox
        Me.lbl_NewGroupItemMon = New System.Windows.Forms.Label
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.btn_OK = New System.Windows.Forms.Button
        Me.txt_NewGroupName = New System.Windows.Forms.TextBox
        Me.lbl_NewGroupName = New System.Windows.Forms.Label
        Me.dgv_FlavorItem = New System.Windows.Forms.DataGridView
        Me.pnl_Page2 = New System.Windows.Forms.Panel
        Me.btn_Download2 = New System.Windows.Forms.Button
        Me.btn_Upload2 = New System.Windows.Forms.Button
        Me.pnl_ItemControl1 = New System.Windows.Forms.Panel
        Me.lbl_FunMapNo2 = New System.Windows.Forms.Label
        Me.lbl_FunMapNo = New System.Windows.Forms.Label
        Me.txt_FlavorItemDifMon = New System.Windows.Forms.TextBox
        Me.lbl_GroupItemMon = New System.Windows.Forms.Label
        Me.txt_ItemName = New System.Windows.Forms.TextBox
        Me.lbl_GroupItem = New System.Windows.Forms.Label
        Me.chk_DefaultedFlavor = New System.Windows.Forms.CheckBox
        Me.lbl_DefaultedFlavor = New System.Windows.Forms.Label
        Me.pnl_ItemControl2 = New System.Windows.Forms.Panel
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_End = New System.Windows.Forms.Button
        Me.btn_ItemDelete = New System.Windows.Forms.Button
        Me.btn_ItemEdit = New System.Windows.Forms.Button
        Me.btn_ItemInsert = New System.Windows.Forms.Button
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.gpb_FavorGroup.SuspendLayout()
        Me.pnl_FlavorGroup.SuspendLayout()
        CType(Me.dgv_FlavorGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page1.SuspendLayout()
        Me.gpb_FavorGroupControl.SuspendLayout()
        Me.pnl_GroupControl4.SuspendLayout()
        Me.pnl_GroupControl3.SuspendLayout()
        Me.pnl_GroupControl2.SuspendLayout()
        Me.pnl_GroupControl1.SuspendLayout()
        Me.gpb_FavorItem.SuspendLayout()
        Me.pnl_FlavorItem.SuspendLayout()
        Me.gpb_NewFlavorGroup.SuspendLayout()
        CType(Me.dgv_FlavorItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Page2.SuspendLayout()
        Me.pnl_ItemControl1.SuspendLayout()
        Me.pnl_ItemControl2.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.gpb_FavorItem)
        Me.SplitContainer1.Size = New System.Drawing.Size(936, 679)
        Me.SplitContainer1.SplitterDistance = 176
        Me.SplitContainer1.SplitterIncrement = 2
        Me.SplitContainer1.TabIndex = 87
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.gpb_FavorGroup)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.gpb_FavorGroupControl)
        Me.SplitContainer2.Size = New System.Drawing.Size(936, 176)
        Me.SplitContainer2.SplitterDistance = 406
        Me.SplitContainer2.TabIndex = 0
        '
        'gpb_FavorGroup
        '
        Me.gpb_FavorGroup.Controls.Add(Me.pnl_FlavorGroup)
        Me.gpb_FavorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_FavorGroup.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_FavorGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_FavorGroup.Location = New System.Drawing.Point(0, 0)
        Me.gpb_FavorGroup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_FavorGroup.Name = "gpb_FavorGroup"
        Me.gpb_FavorGroup.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_FavorGroup.Size = New System.Drawing.Size(406, 176)
        Me.gpb_FavorGroup.TabIndex = 80
        Me.gpb_FavorGroup.TabStop = False
        Me.gpb_FavorGroup.Text = "調味群組"
        '
        'pnl_FlavorGroup
        '
        Me.pnl_FlavorGroup.Controls.Add(Me.dgv_FlavorGroup)
        Me.pnl_FlavorGroup.Controls.Add(Me.pnl_Page1)
        Me.pnl_FlavorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_FlavorGroup.Location = New System.Drawing.Point(3, 30)
        Me.pnl_FlavorGroup.Name = "pnl_FlavorGroup"
        Me.pnl_FlavorGroup.Size = New System.Drawing.Size(400, 142)
        Me.pnl_FlavorGroup.TabIndex = 79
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
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle25.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorGroup.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgv_FlavorGroup.ColumnHeadersHeight = 80
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle26.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorGroup.DefaultCellStyle = DataGridViewCellStyle26
        Me.dgv_FlavorGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_FlavorGroup.Location = New System.Drawing.Point(70, 0)
        Me.dgv_FlavorGroup.MultiSelect = False
        Me.dgv_FlavorGroup.Name = "dgv_FlavorGroup"
        Me.dgv_FlavorGroup.RowHeadersVisible = False
        DataGridViewCellStyle27.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        Me.dgv_FlavorGroup.RowsDefaultCellStyle = DataGridViewCellStyle27
        Me.dgv_FlavorGroup.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_FlavorGroup.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_FlavorGroup.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorGroup.RowTemplate.DividerHeight = 3
        Me.dgv_FlavorGroup.RowTemplate.Height = 30
        Me.dgv_FlavorGroup.RowTemplate.ReadOnly = True
        Me.dgv_FlavorGroup.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_FlavorGroup.Size = New System.Drawing.Size(330, 142)
        Me.dgv_FlavorGroup.TabIndex = 81
        '
        'pnl_Page1
        '
        Me.pnl_Page1.Controls.Add(Me.btn_Download1)
        Me.pnl_Page1.Controls.Add(Me.btn_Upload1)
        Me.pnl_Page1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page1.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page1.Name = "pnl_Page1"
        Me.pnl_Page1.Size = New System.Drawing.Size(70, 142)
        Me.pnl_Page1.TabIndex = 80
        '
        'btn_Download1
        '
        Me.btn_Download1.BackgroundImage = CType(resources.GetObject("btn_Download1.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download1.Location = New System.Drawing.Point(0, 72)
        Me.btn_Download1.Name = "btn_Download1"
        Me.btn_Download1.Size = New System.Drawing.Size(70, 70)
        Me.btn_Download1.TabIndex = 1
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
        Me.btn_Upload1.Size = New System.Drawing.Size(70, 70)
        Me.btn_Upload1.TabIndex = 0
        Me.btn_Upload1.UseVisualStyleBackColor = True
        '
        'gpb_FavorGroupControl
        '
        Me.gpb_FavorGroupControl.Controls.Add(Me.lbl_FlavorGroupColor)
        Me.gpb_FavorGroupControl.Controls.Add(Me.lbl_GroupColor)
        Me.gpb_FavorGroupControl.Controls.Add(Me.pnl_GroupControl4)
        Me.gpb_FavorGroupControl.Controls.Add(Me.pnl_GroupControl3)
        Me.gpb_FavorGroupControl.Controls.Add(Me.pnl_GroupControl2)
        Me.gpb_FavorGroupControl.Controls.Add(Me.pnl_GroupControl1)
        Me.gpb_FavorGroupControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_FavorGroupControl.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_FavorGroupControl.Location = New System.Drawing.Point(0, 0)
        Me.gpb_FavorGroupControl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_FavorGroupControl.Name = "gpb_FavorGroupControl"
        Me.gpb_FavorGroupControl.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_FavorGroupControl.Size = New System.Drawing.Size(526, 176)
        Me.gpb_FavorGroupControl.TabIndex = 87
        Me.gpb_FavorGroupControl.TabStop = False
        '
        'lbl_FlavorGroupColor
        '
        Me.lbl_FlavorGroupColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.lbl_FlavorGroupColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_FlavorGroupColor.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_FlavorGroupColor.ForeColor = System.Drawing.Color.Black
        Me.lbl_FlavorGroupColor.Location = New System.Drawing.Point(283, 53)
        Me.lbl_FlavorGroupColor.Name = "lbl_FlavorGroupColor"
        Me.lbl_FlavorGroupColor.Size = New System.Drawing.Size(61, 54)
        Me.lbl_FlavorGroupColor.TabIndex = 84
        '
        'lbl_GroupColor
        '
        Me.lbl_GroupColor.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GroupColor.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_GroupColor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_GroupColor.Location = New System.Drawing.Point(272, 29)
        Me.lbl_GroupColor.Name = "lbl_GroupColor"
        Me.lbl_GroupColor.Size = New System.Drawing.Size(86, 22)
        Me.lbl_GroupColor.TabIndex = 83
        Me.lbl_GroupColor.Text = "群組顏色"
        '
        'pnl_GroupControl4
        '
        Me.pnl_GroupControl4.BackColor = System.Drawing.Color.Transparent
        Me.pnl_GroupControl4.Controls.Add(Me.Color9)
        Me.pnl_GroupControl4.Controls.Add(Me.Color8)
        Me.pnl_GroupControl4.Controls.Add(Me.Color6)
        Me.pnl_GroupControl4.Controls.Add(Me.Color5)
        Me.pnl_GroupControl4.Controls.Add(Me.Color7)
        Me.pnl_GroupControl4.Controls.Add(Me.Color3)
        Me.pnl_GroupControl4.Controls.Add(Me.Color2)
        Me.pnl_GroupControl4.Controls.Add(Me.Color4)
        Me.pnl_GroupControl4.Controls.Add(Me.Color1)
        Me.pnl_GroupControl4.Location = New System.Drawing.Point(365, 10)
        Me.pnl_GroupControl4.Name = "pnl_GroupControl4"
        Me.pnl_GroupControl4.Size = New System.Drawing.Size(158, 160)
        Me.pnl_GroupControl4.TabIndex = 82
        '
        'Color9
        '
        Me.Color9.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.Color9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color9.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color9.ForeColor = System.Drawing.Color.Black
        Me.Color9.Location = New System.Drawing.Point(105, 105)
        Me.Color9.Name = "Color9"
        Me.Color9.Size = New System.Drawing.Size(50, 50)
        Me.Color9.TabIndex = 29
        '
        'Color8
        '
        Me.Color8.BackColor = System.Drawing.Color.White
        Me.Color8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color8.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color8.ForeColor = System.Drawing.Color.Black
        Me.Color8.Location = New System.Drawing.Point(54, 105)
        Me.Color8.Name = "Color8"
        Me.Color8.Size = New System.Drawing.Size(50, 50)
        Me.Color8.TabIndex = 28
        '
        'Color6
        '
        Me.Color6.BackColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Color6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color6.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color6.ForeColor = System.Drawing.Color.Black
        Me.Color6.Location = New System.Drawing.Point(105, 54)
        Me.Color6.Name = "Color6"
        Me.Color6.Size = New System.Drawing.Size(50, 50)
        Me.Color6.TabIndex = 27
        '
        'Color5
        '
        Me.Color5.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.Color5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color5.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color5.ForeColor = System.Drawing.Color.Black
        Me.Color5.Location = New System.Drawing.Point(54, 54)
        Me.Color5.Name = "Color5"
        Me.Color5.Size = New System.Drawing.Size(50, 50)
        Me.Color5.TabIndex = 26
        '
        'Color7
        '
        Me.Color7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(193, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Color7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color7.ForeColor = System.Drawing.Color.Black
        Me.Color7.Location = New System.Drawing.Point(3, 105)
        Me.Color7.Name = "Color7"
        Me.Color7.Size = New System.Drawing.Size(50, 50)
        Me.Color7.TabIndex = 25
        '
        'Color3
        '
        Me.Color3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(210, Byte), Integer))
        Me.Color3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color3.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color3.ForeColor = System.Drawing.Color.Black
        Me.Color3.Location = New System.Drawing.Point(105, 3)
        Me.Color3.Name = "Color3"
        Me.Color3.Size = New System.Drawing.Size(50, 50)
        Me.Color3.TabIndex = 24
        '
        'Color2
        '
        Me.Color2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.Color2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color2.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color2.ForeColor = System.Drawing.Color.Black
        Me.Color2.Location = New System.Drawing.Point(54, 3)
        Me.Color2.Name = "Color2"
        Me.Color2.Size = New System.Drawing.Size(50, 50)
        Me.Color2.TabIndex = 23
        '
        'Color4
        '
        Me.Color4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.Color4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color4.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color4.ForeColor = System.Drawing.Color.Black
        Me.Color4.Location = New System.Drawing.Point(3, 54)
        Me.Color4.Name = "Color4"
        Me.Color4.Size = New System.Drawing.Size(50, 50)
        Me.Color4.TabIndex = 22
        '
        'Color1
        '
        Me.Color1.BackColor = System.Drawing.Color.FromArgb(CType(CType(172, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(172, Byte), Integer))
        Me.Color1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Color1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Color1.ForeColor = System.Drawing.Color.Black
        Me.Color1.Location = New System.Drawing.Point(3, 3)
        Me.Color1.Name = "Color1"
        Me.Color1.Size = New System.Drawing.Size(50, 50)
        Me.Color1.TabIndex = 21
        '
        'pnl_GroupControl3
        '
        Me.pnl_GroupControl3.Controls.Add(Me.btn_GroupDelete)
        Me.pnl_GroupControl3.Controls.Add(Me.btn_GroupEdit)
        Me.pnl_GroupControl3.Controls.Add(Me.btn_GroupInsert)
        Me.pnl_GroupControl3.Location = New System.Drawing.Point(4, 120)
        Me.pnl_GroupControl3.Name = "pnl_GroupControl3"
        Me.pnl_GroupControl3.Size = New System.Drawing.Size(361, 46)
        Me.pnl_GroupControl3.TabIndex = 81
        '
        'btn_GroupDelete
        '
        Me.btn_GroupDelete.AutoSize = True
        Me.btn_GroupDelete.BackColor = System.Drawing.Color.White
        Me.btn_GroupDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_GroupDelete.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_GroupDelete.Image = CType(resources.GetObject("btn_GroupDelete.Image"), System.Drawing.Image)
        Me.btn_GroupDelete.Location = New System.Drawing.Point(238, 1)
        Me.btn_GroupDelete.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_GroupDelete.Name = "btn_GroupDelete"
        Me.btn_GroupDelete.Size = New System.Drawing.Size(122, 43)
        Me.btn_GroupDelete.TabIndex = 67
        Me.btn_GroupDelete.UseVisualStyleBackColor = False
        '
        'btn_GroupEdit
        '
        Me.btn_GroupEdit.AutoSize = True
        Me.btn_GroupEdit.BackColor = System.Drawing.Color.White
        Me.btn_GroupEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_GroupEdit.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_GroupEdit.Image = CType(resources.GetObject("btn_GroupEdit.Image"), System.Drawing.Image)
        Me.btn_GroupEdit.Location = New System.Drawing.Point(122, 1)
        Me.btn_GroupEdit.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_GroupEdit.Name = "btn_GroupEdit"
        Me.btn_GroupEdit.Size = New System.Drawing.Size(122, 43)
        Me.btn_GroupEdit.TabIndex = 66
        Me.btn_GroupEdit.UseVisualStyleBackColor = False
        '
        'btn_GroupInsert
        '
        Me.btn_GroupInsert.AutoSize = True
        Me.btn_GroupInsert.BackColor = System.Drawing.Color.White
        Me.btn_GroupInsert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_GroupInsert.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_GroupInsert.Image = CType(resources.GetObject("btn_GroupInsert.Image"), System.Drawing.Image)
        Me.btn_GroupInsert.Location = New System.Drawing.Point(1, 1)
        Me.btn_GroupInsert.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_GroupInsert.Name = "btn_GroupInsert"
        Me.btn_GroupInsert.Size = New System.Drawing.Size(122, 43)
        Me.btn_GroupInsert.TabIndex = 65
        Me.btn_GroupInsert.UseVisualStyleBackColor = False
        '
        'pnl_GroupControl2
        '
        Me.pnl_GroupControl2.BackColor = System.Drawing.Color.Transparent
        Me.pnl_GroupControl2.Controls.Add(Me.rdb_Complex)
        Me.pnl_GroupControl2.Controls.Add(Me.rdb_Single)
        Me.pnl_GroupControl2.Controls.Add(Me.lbl_GroupSelect)
        Me.pnl_GroupControl2.Location = New System.Drawing.Point(4, 71)
        Me.pnl_GroupControl2.Name = "pnl_GroupControl2"
        Me.pnl_GroupControl2.Size = New System.Drawing.Size(263, 44)
        Me.pnl_GroupControl2.TabIndex = 80
        '
        'rdb_Complex
        '
        Me.rdb_Complex.AutoSize = True
        Me.rdb_Complex.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Complex.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Complex.Location = New System.Drawing.Point(190, 11)
        Me.rdb_Complex.Name = "rdb_Complex"
        Me.rdb_Complex.Size = New System.Drawing.Size(66, 28)
        Me.rdb_Complex.TabIndex = 22
        Me.rdb_Complex.Text = "多選"
        Me.rdb_Complex.UseVisualStyleBackColor = True
        '
        'rdb_Single
        '
        Me.rdb_Single.AutoSize = True
        Me.rdb_Single.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Single.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Single.Location = New System.Drawing.Point(125, 11)
        Me.rdb_Single.Name = "rdb_Single"
        Me.rdb_Single.Size = New System.Drawing.Size(66, 28)
        Me.rdb_Single.TabIndex = 21
        Me.rdb_Single.Text = "單選"
        Me.rdb_Single.UseVisualStyleBackColor = True
        '
        'lbl_GroupSelect
        '
        Me.lbl_GroupSelect.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GroupSelect.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_GroupSelect.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_GroupSelect.Location = New System.Drawing.Point(2, 11)
        Me.lbl_GroupSelect.Name = "lbl_GroupSelect"
        Me.lbl_GroupSelect.Size = New System.Drawing.Size(125, 25)
        Me.lbl_GroupSelect.TabIndex = 20
        Me.lbl_GroupSelect.Text = "調味選取類型"
        '
        'pnl_GroupControl1
        '
        Me.pnl_GroupControl1.BackColor = System.Drawing.Color.Transparent
        Me.pnl_GroupControl1.Controls.Add(Me.txt_GroupName)
        Me.pnl_GroupControl1.Controls.Add(Me.lbl_GroupName)
        Me.pnl_GroupControl1.Location = New System.Drawing.Point(4, 17)
        Me.pnl_GroupControl1.Name = "pnl_GroupControl1"
        Me.pnl_GroupControl1.Size = New System.Drawing.Size(263, 44)
        Me.pnl_GroupControl1.TabIndex = 79
        '
        'txt_GroupName
        '
        Me.txt_GroupName.Enabled = False
        Me.txt_GroupName.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_GroupName.Location = New System.Drawing.Point(125, 7)
        Me.txt_GroupName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_GroupName.MaxLength = 30
        Me.txt_GroupName.Name = "txt_GroupName"
        Me.txt_GroupName.Size = New System.Drawing.Size(134, 33)
        Me.txt_GroupName.TabIndex = 21
        '
        'lbl_GroupName
        '
        Me.lbl_GroupName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GroupName.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_GroupName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_GroupName.Location = New System.Drawing.Point(37, 11)
        Me.lbl_GroupName.Name = "lbl_GroupName"
        Me.lbl_GroupName.Size = New System.Drawing.Size(90, 25)
        Me.lbl_GroupName.TabIndex = 20
        Me.lbl_GroupName.Text = "群組名稱"
        '
        'gpb_FavorItem
        '
        Me.gpb_FavorItem.Controls.Add(Me.pnl_FlavorItem)
        Me.gpb_FavorItem.Controls.Add(Me.pnl_ItemControl1)
        Me.gpb_FavorItem.Controls.Add(Me.pnl_ItemControl2)
        Me.gpb_FavorItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_FavorItem.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_FavorItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_FavorItem.Location = New System.Drawing.Point(0, 0)
        Me.gpb_FavorItem.Name = "gpb_FavorItem"
        Me.gpb_FavorItem.Size = New System.Drawing.Size(936, 499)
        Me.gpb_FavorItem.TabIndex = 78
        Me.gpb_FavorItem.TabStop = False
        Me.gpb_FavorItem.Text = "調味種類"
        '
        'pnl_FlavorItem
        '
        Me.pnl_FlavorItem.Controls.Add(Me.gpb_NewFlavorGroup)
        Me.pnl_FlavorItem.Controls.Add(Me.dgv_FlavorItem)
        Me.pnl_FlavorItem.Controls.Add(Me.pnl_Page2)
        Me.pnl_FlavorItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_FlavorItem.Location = New System.Drawing.Point(3, 29)
        Me.pnl_FlavorItem.Name = "pnl_FlavorItem"
        Me.pnl_FlavorItem.Size = New System.Drawing.Size(930, 365)
        Me.pnl_FlavorItem.TabIndex = 87
        '
        'gpb_NewFlavorGroup
        '
        Me.gpb_NewFlavorGroup.BackColor = System.Drawing.Color.Transparent
        Me.gpb_NewFlavorGroup.Controls.Add(Me.txt_NewFlavorItemDifMon)
        Me.gpb_NewFlavorGroup.Controls.Add(Me.lbl_NewGroupItemMon)
        Me.gpb_NewFlavorGroup.Controls.Add(Me.btn_Cancel)
        Me.gpb_NewFlavorGroup.Controls.Add(Me.btn_OK)
        Me.gpb_NewFlavorGroup.Controls.Add(Me.txt_NewGroupName)
        Me.gpb_NewFlavorGroup.Controls.Add(Me.lbl_NewGroupName)
        Me.gpb_NewFlavorGroup.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_NewFlavorGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_NewFlavorGroup.Location = New System.Drawing.Point(305, 2)
        Me.gpb_NewFlavorGroup.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gpb_NewFlavorGroup.Name = "gpb_NewFlavorGroup"
        Me.gpb_NewFlavorGroup.Padding = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.gpb_NewFlavorGroup.Size = New System.Drawing.Size(408, 190)
        Me.gpb_NewFlavorGroup.TabIndex = 87
        Me.gpb_NewFlavorGroup.TabStop = False
        Me.gpb_NewFlavorGroup.Text = "新調味群組"
        Me.gpb_NewFlavorGroup.Visible = False
        '
        'txt_NewFlavorItemDifMon
        '
        Me.txt_NewFlavorItemDifMon.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_NewFlavorItemDifMon.Location = New System.Drawing.Point(135, 96)
        Me.txt_NewFlavorItemDifMon.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_NewFlavorItemDifMon.MaxLength = 60
        Me.txt_NewFlavorItemDifMon.Name = "txt_NewFlavorItemDifMon"
        Me.txt_NewFlavorItemDifMon.Size = New System.Drawing.Size(255, 29)
        Me.txt_NewFlavorItemDifMon.TabIndex = 20
        Me.txt_NewFlavorItemDifMon.Text = "0"
        '
        'lbl_NewGroupItemMon
        '
        Me.lbl_NewGroupItemMon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_NewGroupItemMon.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_NewGroupItemMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_NewGroupItemMon.Location = New System.Drawing.Point(29, 100)
        Me.lbl_NewGroupItemMon.Name = "lbl_NewGroupItemMon"
        Me.lbl_NewGroupItemMon.Size = New System.Drawing.Size(90, 25)
        Me.lbl_NewGroupItemMon.TabIndex = 28
        Me.lbl_NewGroupItemMon.Text = "調味價格"
        '
        'btn_Cancel
        '
        Me.btn_Cancel.AutoSize = True
        Me.btn_Cancel.BackColor = System.Drawing.Color.White
        Me.btn_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Cancel.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Cancel.Image = CType(resources.GetObject("btn_Cancel.Image"), System.Drawing.Image)
        Me.btn_Cancel.Location = New System.Drawing.Point(268, 135)
        Me.btn_Cancel.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(122, 43)
        Me.btn_Cancel.TabIndex = 22
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'btn_OK
        '
        Me.btn_OK.AutoSize = True
        Me.btn_OK.BackColor = System.Drawing.Color.White
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(24, 135)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_OK.TabIndex = 221
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'txt_NewGroupName
        '
        Me.txt_NewGroupName.Location = New System.Drawing.Point(135, 47)
        Me.txt_NewGroupName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_NewGroupName.MaxLength = 30
        Me.txt_NewGroupName.Name = "txt_NewGroupName"
        Me.txt_NewGroupName.Size = New System.Drawing.Size(255, 33)
        Me.txt_NewGroupName.TabIndex = 19
        '
        'lbl_NewGroupName
        '
        Me.lbl_NewGroupName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_NewGroupName.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_NewGroupName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_NewGroupName.Location = New System.Drawing.Point(29, 52)
        Me.lbl_NewGroupName.Name = "lbl_NewGroupName"
        Me.lbl_NewGroupName.Size = New System.Drawing.Size(90, 25)
        Me.lbl_NewGroupName.TabIndex = 15
        Me.lbl_NewGroupName.Text = "群組名稱"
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
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle28.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorItem.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.dgv_FlavorItem.ColumnHeadersHeight = 80
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle29.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorItem.DefaultCellStyle = DataGridViewCellStyle29
        Me.dgv_FlavorItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_FlavorItem.Location = New System.Drawing.Point(70, 0)
        Me.dgv_FlavorItem.MultiSelect = False
        Me.dgv_FlavorItem.Name = "dgv_FlavorItem"
        Me.dgv_FlavorItem.RowHeadersVisible = False
        DataGridViewCellStyle30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        Me.dgv_FlavorItem.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.dgv_FlavorItem.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_FlavorItem.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_FlavorItem.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_FlavorItem.RowTemplate.DividerHeight = 3
        Me.dgv_FlavorItem.RowTemplate.Height = 30
        Me.dgv_FlavorItem.RowTemplate.ReadOnly = True
        Me.dgv_FlavorItem.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_FlavorItem.Size = New System.Drawing.Size(860, 365)
        Me.dgv_FlavorItem.TabIndex = 88
        '
        'pnl_Page2
        '
        Me.pnl_Page2.Controls.Add(Me.btn_Download2)
        Me.pnl_Page2.Controls.Add(Me.btn_Upload2)
        Me.pnl_Page2.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_Page2.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Page2.Name = "pnl_Page2"
        Me.pnl_Page2.Size = New System.Drawing.Size(70, 365)
        Me.pnl_Page2.TabIndex = 87
        '
        'btn_Download2
        '
        Me.btn_Download2.BackgroundImage = CType(resources.GetObject("btn_Download2.BackgroundImage"), System.Drawing.Image)
        Me.btn_Download2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Download2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Download2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Download2.Location = New System.Drawing.Point(0, 295)
        Me.btn_Download2.Name = "btn_Download2"
        Me.btn_Download2.Size = New System.Drawing.Size(70, 70)
        Me.btn_Download2.TabIndex = 1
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
        Me.btn_Upload2.Size = New System.Drawing.Size(70, 70)
        Me.btn_Upload2.TabIndex = 0
        Me.btn_Upload2.UseVisualStyleBackColor = True
        '
        'pnl_ItemControl1
        '
        Me.pnl_ItemControl1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_ItemControl1.Controls.Add(Me.lbl_FunMapNo2)
        Me.pnl_ItemControl1.Controls.Add(Me.lbl_FunMapNo)
        Me.pnl_ItemControl1.Controls.Add(Me.txt_FlavorItemDifMon)
        Me.pnl_ItemControl1.Controls.Add(Me.lbl_GroupItemMon)
        Me.pnl_ItemControl1.Controls.Add(Me.txt_ItemName)
        Me.pnl_ItemControl1.Controls.Add(Me.lbl_GroupItem)
        Me.pnl_ItemControl1.Controls.Add(Me.chk_DefaultedFlavor)
        Me.pnl_ItemControl1.Controls.Add(Me.lbl_DefaultedFlavor)
        Me.pnl_ItemControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_ItemControl1.Location = New System.Drawing.Point(3, 394)
        Me.pnl_ItemControl1.Name = "pnl_ItemControl1"
        Me.pnl_ItemControl1.Size = New System.Drawing.Size(930, 55)
        Me.pnl_ItemControl1.TabIndex = 89
        '
        'lbl_FunMapNo2
        '
        Me.lbl_FunMapNo2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FunMapNo2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_FunMapNo2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_FunMapNo2.Location = New System.Drawing.Point(794, 29)
        Me.lbl_FunMapNo2.Name = "lbl_FunMapNo2"
        Me.lbl_FunMapNo2.Size = New System.Drawing.Size(97, 17)
        Me.lbl_FunMapNo2.TabIndex = 209
        Me.lbl_FunMapNo2.Text = "存放種類座標"
        Me.lbl_FunMapNo2.Visible = False
        '
        'lbl_FunMapNo
        '
        Me.lbl_FunMapNo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_FunMapNo.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_FunMapNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_FunMapNo.Location = New System.Drawing.Point(794, 12)
        Me.lbl_FunMapNo.Name = "lbl_FunMapNo"
        Me.lbl_FunMapNo.Size = New System.Drawing.Size(97, 17)
        Me.lbl_FunMapNo.TabIndex = 208
        Me.lbl_FunMapNo.Text = "存放群組座標"
        Me.lbl_FunMapNo.Visible = False
        '
        'txt_FlavorItemDifMon
        '
        Me.txt_FlavorItemDifMon.Enabled = False
        Me.txt_FlavorItemDifMon.Location = New System.Drawing.Point(599, 8)
        Me.txt_FlavorItemDifMon.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_FlavorItemDifMon.MaxLength = 60
        Me.txt_FlavorItemDifMon.Name = "txt_FlavorItemDifMon"
        Me.txt_FlavorItemDifMon.Size = New System.Drawing.Size(164, 33)
        Me.txt_FlavorItemDifMon.TabIndex = 91
        Me.txt_FlavorItemDifMon.Visible = False
        '
        'lbl_GroupItemMon
        '
        Me.lbl_GroupItemMon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GroupItemMon.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_GroupItemMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_GroupItemMon.Location = New System.Drawing.Point(492, 12)
        Me.lbl_GroupItemMon.Name = "lbl_GroupItemMon"
        Me.lbl_GroupItemMon.Size = New System.Drawing.Size(90, 25)
        Me.lbl_GroupItemMon.TabIndex = 90
        Me.lbl_GroupItemMon.Text = "調味價格"
        Me.lbl_GroupItemMon.Visible = False
        '
        'txt_ItemName
        '
        Me.txt_ItemName.Enabled = False
        Me.txt_ItemName.Location = New System.Drawing.Point(124, 8)
        Me.txt_ItemName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_ItemName.MaxLength = 30
        Me.txt_ItemName.Name = "txt_ItemName"
        Me.txt_ItemName.Size = New System.Drawing.Size(164, 33)
        Me.txt_ItemName.TabIndex = 23
        '
        'lbl_GroupItem
        '
        Me.lbl_GroupItem.BackColor = System.Drawing.Color.Transparent
        Me.lbl_GroupItem.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_GroupItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_GroupItem.Location = New System.Drawing.Point(17, 12)
        Me.lbl_GroupItem.Name = "lbl_GroupItem"
        Me.lbl_GroupItem.Size = New System.Drawing.Size(90, 25)
        Me.lbl_GroupItem.TabIndex = 22
        Me.lbl_GroupItem.Text = "調味名稱"
        '
        'chk_DefaultedFlavor
        '
        Me.chk_DefaultedFlavor.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_DefaultedFlavor.Location = New System.Drawing.Point(423, 14)
        Me.chk_DefaultedFlavor.Name = "chk_DefaultedFlavor"
        Me.chk_DefaultedFlavor.Size = New System.Drawing.Size(26, 20)
        Me.chk_DefaultedFlavor.TabIndex = 21
        Me.chk_DefaultedFlavor.UseVisualStyleBackColor = True
        '
        'lbl_DefaultedFlavor
        '
        Me.lbl_DefaultedFlavor.BackColor = System.Drawing.Color.Transparent
        Me.lbl_DefaultedFlavor.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DefaultedFlavor.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_DefaultedFlavor.Location = New System.Drawing.Point(332, 12)
        Me.lbl_DefaultedFlavor.Name = "lbl_DefaultedFlavor"
        Me.lbl_DefaultedFlavor.Size = New System.Drawing.Size(90, 25)
        Me.lbl_DefaultedFlavor.TabIndex = 20
        Me.lbl_DefaultedFlavor.Text = "預設調味"
        '
        'pnl_ItemControl2
        '
        Me.pnl_ItemControl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_ItemControl2.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_ItemControl2.Controls.Add(Me.btn_End)
        Me.pnl_ItemControl2.Controls.Add(Me.btn_ItemDelete)
        Me.pnl_ItemControl2.Controls.Add(Me.btn_ItemEdit)
        Me.pnl_ItemControl2.Controls.Add(Me.btn_ItemInsert)
        Me.pnl_ItemControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_ItemControl2.Location = New System.Drawing.Point(3, 449)
        Me.pnl_ItemControl2.Name = "pnl_ItemControl2"
        Me.pnl_ItemControl2.Size = New System.Drawing.Size(930, 47)
        Me.pnl_ItemControl2.TabIndex = 88
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(753, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(51, 43)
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
        Me.btn_End.Location = New System.Drawing.Point(804, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'btn_ItemDelete
        '
        Me.btn_ItemDelete.AutoSize = True
        Me.btn_ItemDelete.BackColor = System.Drawing.Color.White
        Me.btn_ItemDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ItemDelete.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_ItemDelete.Image = CType(resources.GetObject("btn_ItemDelete.Image"), System.Drawing.Image)
        Me.btn_ItemDelete.Location = New System.Drawing.Point(306, 1)
        Me.btn_ItemDelete.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_ItemDelete.Name = "btn_ItemDelete"
        Me.btn_ItemDelete.Size = New System.Drawing.Size(122, 43)
        Me.btn_ItemDelete.TabIndex = 67
        Me.btn_ItemDelete.UseVisualStyleBackColor = False
        '
        'btn_ItemEdit
        '
        Me.btn_ItemEdit.AutoSize = True
        Me.btn_ItemEdit.BackColor = System.Drawing.Color.White
        Me.btn_ItemEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ItemEdit.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_ItemEdit.Image = CType(resources.GetObject("btn_ItemEdit.Image"), System.Drawing.Image)
        Me.btn_ItemEdit.Location = New System.Drawing.Point(151, 1)
        Me.btn_ItemEdit.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_ItemEdit.Name = "btn_ItemEdit"
        Me.btn_ItemEdit.Size = New System.Drawing.Size(122, 43)
        Me.btn_ItemEdit.TabIndex = 66
        Me.btn_ItemEdit.UseVisualStyleBackColor = False
        '
        'btn_ItemInsert
        '
        Me.btn_ItemInsert.AutoSize = True
        Me.btn_ItemInsert.BackColor = System.Drawing.Color.White
        Me.btn_ItemInsert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ItemInsert.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_ItemInsert.Image = CType(resources.GetObject("btn_ItemInsert.Image"), System.Drawing.Image)
        Me.btn_ItemInsert.Location = New System.Drawing.Point(0, 1)
        Me.btn_ItemInsert.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_ItemInsert.Name = "btn_ItemInsert"
        Me.btn_ItemInsert.Size = New System.Drawing.Size(122, 43)
        Me.btn_ItemInsert.TabIndex = 65
        Me.btn_ItemInsert.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 32)
        Me.Panel1.TabIndex = 220
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(40, 728)
        Me.Panel2.TabIndex = 222
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(40, 711)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(976, 49)
        Me.Panel3.TabIndex = 224
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(976, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(40, 679)
        Me.Panel4.TabIndex = 225
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.SplitContainer1)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(40, 32)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(936, 679)
        Me.pnl_Main.TabIndex = 226
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Check_32.png")
        '
        'fm_12_001_PrescriptionDef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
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
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_12_001_PrescriptionDef"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.gpb_FavorGroup.ResumeLayout(False)
        Me.pnl_FlavorGroup.ResumeLayout(False)
        CType(Me.dgv_FlavorGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page1.ResumeLayout(False)
        Me.gpb_FavorGroupControl.ResumeLayout(False)
        Me.pnl_GroupControl4.ResumeLayout(False)
        Me.pnl_GroupControl3.ResumeLayout(False)
        Me.pnl_GroupControl3.PerformLayout()
        Me.pnl_GroupControl2.ResumeLayout(False)
        Me.pnl_GroupControl2.PerformLayout()
        Me.pnl_GroupControl1.ResumeLayout(False)
        Me.pnl_GroupControl1.PerformLayout()
        Me.gpb_FavorItem.ResumeLayout(False)
        Me.pnl_FlavorItem.ResumeLayout(False)
        Me.gpb_NewFlavorGroup.ResumeLayout(False)
        Me.gpb_NewFlavorGroup.PerformLayout()
        CType(Me.dgv_FlavorItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Page2.ResumeLayout(False)
        Me.pnl_ItemControl1.ResumeLayout(False)
        Me.pnl_ItemControl1.PerformLayout()
        Me.pnl_ItemControl2.ResumeLayout(False)
        Me.pnl_ItemControl2.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Main.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents gpb_FavorGroup As System.Windows.Forms.GroupBox
    Friend WithEvents pnl_FlavorGroup As System.Windows.Forms.Panel
    Friend WithEvents pnl_Page1 As System.Windows.Forms.Panel
    Friend WithEvents gpb_FavorGroupControl As System.Windows.Forms.GroupBox
    Friend WithEvents pnl_GroupControl3 As System.Windows.Forms.Panel
    Friend WithEvents btn_GroupDelete As System.Windows.Forms.Button
    Friend WithEvents btn_GroupEdit As System.Windows.Forms.Button
    Friend WithEvents btn_GroupInsert As System.Windows.Forms.Button
    Friend WithEvents pnl_GroupControl2 As System.Windows.Forms.Panel
    Friend WithEvents rdb_Complex As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Single As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_GroupSelect As System.Windows.Forms.Label
    Friend WithEvents pnl_GroupControl1 As System.Windows.Forms.Panel
    Friend WithEvents txt_GroupName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GroupName As System.Windows.Forms.Label
    Friend WithEvents gpb_FavorItem As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Upload1 As System.Windows.Forms.Button
    Friend WithEvents btn_Download1 As System.Windows.Forms.Button
    Friend WithEvents pnl_FlavorItem As System.Windows.Forms.Panel
    Friend WithEvents pnl_ItemControl1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_DefaultedFlavor As System.Windows.Forms.Label
    Friend WithEvents pnl_ItemControl2 As System.Windows.Forms.Panel
    Friend WithEvents btn_ItemDelete As System.Windows.Forms.Button
    Friend WithEvents btn_ItemEdit As System.Windows.Forms.Button
    Friend WithEvents btn_ItemInsert As System.Windows.Forms.Button
    Friend WithEvents chk_DefaultedFlavor As System.Windows.Forms.CheckBox
    Friend WithEvents dgv_FlavorGroup As System.Windows.Forms.DataGridView
    Friend WithEvents dgv_FlavorItem As System.Windows.Forms.DataGridView
    Friend WithEvents pnl_Page2 As System.Windows.Forms.Panel
    Friend WithEvents btn_Download2 As System.Windows.Forms.Button
    Friend WithEvents btn_Upload2 As System.Windows.Forms.Button
    Friend WithEvents txt_ItemName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GroupItem As System.Windows.Forms.Label
    Friend WithEvents gpb_NewFlavorGroup As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents txt_NewGroupName As System.Windows.Forms.TextBox
    Friend WithEvents lbl_NewGroupName As System.Windows.Forms.Label
    Friend WithEvents pnl_GroupControl4 As System.Windows.Forms.Panel
    Friend WithEvents Color1 As System.Windows.Forms.Label
    Friend WithEvents Color9 As System.Windows.Forms.Label
    Friend WithEvents Color8 As System.Windows.Forms.Label
    Friend WithEvents Color6 As System.Windows.Forms.Label
    Friend WithEvents Color5 As System.Windows.Forms.Label
    Friend WithEvents Color7 As System.Windows.Forms.Label
    Friend WithEvents Color3 As System.Windows.Forms.Label
    Friend WithEvents Color2 As System.Windows.Forms.Label
    Friend WithEvents Color4 As System.Windows.Forms.Label
    Friend WithEvents lbl_GroupColor As System.Windows.Forms.Label
    Friend WithEvents lbl_FlavorGroupColor As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents txt_FlavorItemDifMon As System.Windows.Forms.TextBox
    Friend WithEvents lbl_GroupItemMon As System.Windows.Forms.Label
    Friend WithEvents txt_NewFlavorItemDifMon As System.Windows.Forms.TextBox
    Friend WithEvents lbl_NewGroupItemMon As System.Windows.Forms.Label
    Friend WithEvents lbl_FunMapNo As System.Windows.Forms.Label
    Friend WithEvents lbl_FunMapNo2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
End Class
