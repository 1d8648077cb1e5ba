<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_PRIV_UserSet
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_PRIV_UserSet))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnl_Main = New System.Windows.Forms.Panel()
        Me.gpb_pm_mbr = New System.Windows.Forms.GroupBox()
        Me.btn_DateS = New System.Windows.Forms.Button()
        Me.lbl_Date = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txt_pass = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmb_ROLE_ID = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cmb_ROLE_NAME = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_Add_EmpCellPhone = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_Add_EmpTEL = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CBK_VLEAVE = New System.Windows.Forms.CheckBox()
        Me.txt_Add_EmpAddr = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txt_email = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_vname = New System.Windows.Forms.TextBox()
        Me.TXT_ADDNAME = New System.Windows.Forms.TextBox()
        Me.BTN_END1 = New System.Windows.Forms.Button()
        Me.BTN_OK = New System.Windows.Forms.Button()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.PCODE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PNAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_QUERY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_INSERT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_EDIT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_DELETE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_EXEC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_PRINT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_TRANS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P_EMAIL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnl_Right_down = New System.Windows.Forms.Panel()
        Me.gpb_Info = New System.Windows.Forms.GroupBox()
        Me.TXT_ADD = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_MAIL = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_CELLTEL = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TXT_TEL = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXT_BIRTHDAY = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CBK_LEAVE = New System.Windows.Forms.CheckBox()
        Me.TXT_ID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_NAME = New System.Windows.Forms.TextBox()
        Me.lbl_Add_PrdDesc = New System.Windows.Forms.Label()
        Me.GB1 = New System.Windows.Forms.GroupBox()
        Me.TreeView_Role_PRIV = New System.Windows.Forms.TreeView()
        Me.TreeView_Role = New System.Windows.Forms.TreeView()
        Me.B_Add = New System.Windows.Forms.Button()
        Me.B_Edit = New System.Windows.Forms.Button()
        Me.B_Del = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox()
        Me.L_Exit = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.moc_Date = New System.Windows.Forms.MonthCalendar()
        Me.pnl_Main.SuspendLayout()
        Me.gpb_pm_mbr.SuspendLayout()
        Me.GB2.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Right_down.SuspendLayout()
        Me.gpb_Info.SuspendLayout()
        Me.GB1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "btn_1.gif")
        Me.ImageList1.Images.SetKeyName(1, "btn_2.gif")
        Me.ImageList1.Images.SetKeyName(2, "btn_3.gif")
        Me.ImageList1.Images.SetKeyName(3, "btn_4.gif")
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.gpb_pm_mbr)
        Me.pnl_Main.Controls.Add(Me.GB2)
        Me.pnl_Main.Controls.Add(Me.pnl_Right_down)
        Me.pnl_Main.Controls.Add(Me.GB1)
        Me.pnl_Main.Controls.Add(Me.TreeView_Role)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(39, 32)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(936, 607)
        Me.pnl_Main.TabIndex = 7
        '
        'gpb_pm_mbr
        '
        Me.gpb_pm_mbr.BackColor = System.Drawing.Color.Transparent
        Me.gpb_pm_mbr.Controls.Add(Me.btn_DateS)
        Me.gpb_pm_mbr.Controls.Add(Me.lbl_Date)
        Me.gpb_pm_mbr.Controls.Add(Me.Label23)
        Me.gpb_pm_mbr.Controls.Add(Me.Label22)
        Me.gpb_pm_mbr.Controls.Add(Me.Label21)
        Me.gpb_pm_mbr.Controls.Add(Me.Label20)
        Me.gpb_pm_mbr.Controls.Add(Me.txt_pass)
        Me.gpb_pm_mbr.Controls.Add(Me.Label19)
        Me.gpb_pm_mbr.Controls.Add(Me.cmb_ROLE_ID)
        Me.gpb_pm_mbr.Controls.Add(Me.Label18)
        Me.gpb_pm_mbr.Controls.Add(Me.cmb_ROLE_NAME)
        Me.gpb_pm_mbr.Controls.Add(Me.Label17)
        Me.gpb_pm_mbr.Controls.Add(Me.Label2)
        Me.gpb_pm_mbr.Controls.Add(Me.Label14)
        Me.gpb_pm_mbr.Controls.Add(Me.txt_Add_EmpCellPhone)
        Me.gpb_pm_mbr.Controls.Add(Me.Label12)
        Me.gpb_pm_mbr.Controls.Add(Me.txt_Add_EmpTEL)
        Me.gpb_pm_mbr.Controls.Add(Me.Label13)
        Me.gpb_pm_mbr.Controls.Add(Me.CBK_VLEAVE)
        Me.gpb_pm_mbr.Controls.Add(Me.txt_Add_EmpAddr)
        Me.gpb_pm_mbr.Controls.Add(Me.Label10)
        Me.gpb_pm_mbr.Controls.Add(Me.txt_email)
        Me.gpb_pm_mbr.Controls.Add(Me.Label11)
        Me.gpb_pm_mbr.Controls.Add(Me.txt_vname)
        Me.gpb_pm_mbr.Controls.Add(Me.TXT_ADDNAME)
        Me.gpb_pm_mbr.Controls.Add(Me.BTN_END1)
        Me.gpb_pm_mbr.Controls.Add(Me.BTN_OK)
        Me.gpb_pm_mbr.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_pm_mbr.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_pm_mbr.Location = New System.Drawing.Point(49, 233)
        Me.gpb_pm_mbr.Name = "gpb_pm_mbr"
        Me.gpb_pm_mbr.Size = New System.Drawing.Size(645, 330)
        Me.gpb_pm_mbr.TabIndex = 11
        Me.gpb_pm_mbr.TabStop = False
        Me.gpb_pm_mbr.Text = "新增"
        Me.gpb_pm_mbr.Visible = False
        '
        'btn_DateS
        '
        Me.btn_DateS.BackgroundImage = CType(resources.GetObject("btn_DateS.BackgroundImage"), System.Drawing.Image)
        Me.btn_DateS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_DateS.FlatAppearance.BorderSize = 0
        Me.btn_DateS.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_DateS.Location = New System.Drawing.Point(497, 96)
        Me.btn_DateS.Name = "btn_DateS"
        Me.btn_DateS.Size = New System.Drawing.Size(103, 39)
        Me.btn_DateS.TabIndex = 189
        Me.btn_DateS.Text = "選擇日期"
        Me.btn_DateS.UseVisualStyleBackColor = True
        '
        'lbl_Date
        '
        Me.lbl_Date.AutoSize = True
        Me.lbl_Date.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_Date.Location = New System.Drawing.Point(291, 101)
        Me.lbl_Date.Name = "lbl_Date"
        Me.lbl_Date.Size = New System.Drawing.Size(54, 26)
        Me.lbl_Date.TabIndex = 188
        Me.lbl_Date.Text = "日期"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(12, 265)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(23, 23)
        Me.Label23.TabIndex = 187
        Me.Label23.Text = "*"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(9, 184)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(23, 23)
        Me.Label22.TabIndex = 186
        Me.Label22.Text = "*"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(9, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 23)
        Me.Label21.TabIndex = 185
        Me.Label21.Text = "*"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(9, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 23)
        Me.Label20.TabIndex = 184
        Me.Label20.Text = "*"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_pass
        '
        Me.txt_pass.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_pass.Location = New System.Drawing.Point(12, 214)
        Me.txt_pass.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_pass.MaxLength = 5
        Me.txt_pass.Name = "txt_pass"
        Me.txt_pass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(65290)
        Me.txt_pass.Size = New System.Drawing.Size(150, 35)
        Me.txt_pass.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(12, 179)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 30)
        Me.Label19.TabIndex = 183
        Me.Label19.Text = "使用者密碼"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_ROLE_ID
        '
        Me.cmb_ROLE_ID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ROLE_ID.Enabled = False
        Me.cmb_ROLE_ID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmb_ROLE_ID.FormattingEnabled = True
        Me.cmb_ROLE_ID.Location = New System.Drawing.Point(12, 288)
        Me.cmb_ROLE_ID.Name = "cmb_ROLE_ID"
        Me.cmb_ROLE_ID.Size = New System.Drawing.Size(99, 34)
        Me.cmb_ROLE_ID.TabIndex = 12
        Me.cmb_ROLE_ID.Visible = False
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(12, 258)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 30)
        Me.Label18.TabIndex = 181
        Me.Label18.Text = "角色"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmb_ROLE_NAME
        '
        Me.cmb_ROLE_NAME.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_ROLE_NAME.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.cmb_ROLE_NAME.FormattingEnabled = True
        Me.cmb_ROLE_NAME.Location = New System.Drawing.Point(12, 288)
        Me.cmb_ROLE_NAME.Name = "cmb_ROLE_NAME"
        Me.cmb_ROLE_NAME.Size = New System.Drawing.Size(150, 34)
        Me.cmb_ROLE_NAME.TabIndex = 13
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(185, 96)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(97, 30)
        Me.Label17.TabIndex = 176
        Me.Label17.Text = "生日"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(12, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 30)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "使用者名稱"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(12, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 30)
        Me.Label14.TabIndex = 60
        Me.Label14.Text = "使用者編號"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Add_EmpCellPhone
        '
        Me.txt_Add_EmpCellPhone.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Add_EmpCellPhone.Location = New System.Drawing.Point(288, 179)
        Me.txt_Add_EmpCellPhone.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Add_EmpCellPhone.MaxLength = 20
        Me.txt_Add_EmpCellPhone.Name = "txt_Add_EmpCellPhone"
        Me.txt_Add_EmpCellPhone.Size = New System.Drawing.Size(210, 35)
        Me.txt_Add_EmpCellPhone.TabIndex = 20
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(185, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(97, 30)
        Me.Label12.TabIndex = 58
        Me.Label12.Text = "手機"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_Add_EmpTEL
        '
        Me.txt_Add_EmpTEL.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Add_EmpTEL.Location = New System.Drawing.Point(288, 137)
        Me.txt_Add_EmpTEL.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Add_EmpTEL.MaxLength = 20
        Me.txt_Add_EmpTEL.Name = "txt_Add_EmpTEL"
        Me.txt_Add_EmpTEL.Size = New System.Drawing.Size(210, 35)
        Me.txt_Add_EmpTEL.TabIndex = 19
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(185, 134)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 30)
        Me.Label13.TabIndex = 56
        Me.Label13.Text = "電話"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBK_VLEAVE
        '
        Me.CBK_VLEAVE.AutoSize = True
        Me.CBK_VLEAVE.BackColor = System.Drawing.Color.Transparent
        Me.CBK_VLEAVE.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CBK_VLEAVE.ForeColor = System.Drawing.Color.Red
        Me.CBK_VLEAVE.Location = New System.Drawing.Point(306, 371)
        Me.CBK_VLEAVE.Margin = New System.Windows.Forms.Padding(5)
        Me.CBK_VLEAVE.Name = "CBK_VLEAVE"
        Me.CBK_VLEAVE.Size = New System.Drawing.Size(105, 28)
        Me.CBK_VLEAVE.TabIndex = 21
        Me.CBK_VLEAVE.Text = "是否離職"
        Me.CBK_VLEAVE.UseVisualStyleBackColor = False
        '
        'txt_Add_EmpAddr
        '
        Me.txt_Add_EmpAddr.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_Add_EmpAddr.Location = New System.Drawing.Point(288, 56)
        Me.txt_Add_EmpAddr.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Add_EmpAddr.MaxLength = 50
        Me.txt_Add_EmpAddr.Name = "txt_Add_EmpAddr"
        Me.txt_Add_EmpAddr.Size = New System.Drawing.Size(304, 35)
        Me.txt_Add_EmpAddr.TabIndex = 15
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(185, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 30)
        Me.Label10.TabIndex = 53
        Me.Label10.Text = "地址"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_email
        '
        Me.txt_email.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_email.Location = New System.Drawing.Point(288, 17)
        Me.txt_email.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_email.MaxLength = 50
        Me.txt_email.Name = "txt_email"
        Me.txt_email.Size = New System.Drawing.Size(304, 35)
        Me.txt_email.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(185, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(97, 30)
        Me.Label11.TabIndex = 51
        Me.Label11.Text = "E-MAIL"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_vname
        '
        Me.txt_vname.Enabled = False
        Me.txt_vname.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_vname.Location = New System.Drawing.Point(12, 56)
        Me.txt_vname.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_vname.MaxLength = 5
        Me.txt_vname.Name = "txt_vname"
        Me.txt_vname.Size = New System.Drawing.Size(150, 35)
        Me.txt_vname.TabIndex = 41
        '
        'TXT_ADDNAME
        '
        Me.TXT_ADDNAME.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXT_ADDNAME.Location = New System.Drawing.Point(12, 135)
        Me.TXT_ADDNAME.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TXT_ADDNAME.MaxLength = 5
        Me.TXT_ADDNAME.Name = "TXT_ADDNAME"
        Me.TXT_ADDNAME.Size = New System.Drawing.Size(150, 35)
        Me.TXT_ADDNAME.TabIndex = 10
        '
        'BTN_END1
        '
        Me.BTN_END1.BackColor = System.Drawing.Color.Transparent
        Me.BTN_END1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BTN_END1.Image = CType(resources.GetObject("BTN_END1.Image"), System.Drawing.Image)
        Me.BTN_END1.Location = New System.Drawing.Point(308, 280)
        Me.BTN_END1.Name = "BTN_END1"
        Me.BTN_END1.Size = New System.Drawing.Size(122, 43)
        Me.BTN_END1.TabIndex = 23
        Me.BTN_END1.UseVisualStyleBackColor = False
        '
        'BTN_OK
        '
        Me.BTN_OK.BackColor = System.Drawing.Color.Transparent
        Me.BTN_OK.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BTN_OK.Image = CType(resources.GetObject("BTN_OK.Image"), System.Drawing.Image)
        Me.BTN_OK.Location = New System.Drawing.Point(180, 280)
        Me.BTN_OK.Name = "BTN_OK"
        Me.BTN_OK.Size = New System.Drawing.Size(122, 43)
        Me.BTN_OK.TabIndex = 22
        Me.BTN_OK.UseVisualStyleBackColor = False
        '
        'GB2
        '
        Me.GB2.BackColor = System.Drawing.Color.Transparent
        Me.GB2.Controls.Add(Me.DGV1)
        Me.GB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GB2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GB2.Location = New System.Drawing.Point(277, 172)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(659, 435)
        Me.GB2.TabIndex = 13
        Me.GB2.TabStop = False
        Me.GB2.Text = "角色："
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV1.ColumnHeadersHeight = 30
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PCODE, Me.PNAME, Me.P_QUERY, Me.P_INSERT, Me.P_EDIT, Me.P_DELETE, Me.P_EXEC, Me.P_PRINT, Me.P_TRANS, Me.P_EMAIL})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV1.Location = New System.Drawing.Point(3, 29)
        Me.DGV1.Margin = New System.Windows.Forms.Padding(5)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.ReadOnly = True
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DGV1.RowTemplate.DefaultCellStyle.ForeColor = System.Drawing.Color.Black
        Me.DGV1.RowTemplate.Height = 24
        Me.DGV1.Size = New System.Drawing.Size(653, 403)
        Me.DGV1.TabIndex = 1
        '
        'PCODE
        '
        Me.PCODE.DataPropertyName = "PCODE"
        DataGridViewCellStyle2.Font = New System.Drawing.Font("標楷體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.PCODE.DefaultCellStyle = DataGridViewCellStyle2
        Me.PCODE.HeaderText = "功能代號"
        Me.PCODE.Name = "PCODE"
        Me.PCODE.ReadOnly = True
        Me.PCODE.Width = 125
        '
        'PNAME
        '
        Me.PNAME.DataPropertyName = "PNAME"
        Me.PNAME.HeaderText = "功能說明"
        Me.PNAME.Name = "PNAME"
        Me.PNAME.ReadOnly = True
        Me.PNAME.Width = 240
        '
        'P_QUERY
        '
        Me.P_QUERY.DataPropertyName = "P_QUERY"
        Me.P_QUERY.HeaderText = "查詢"
        Me.P_QUERY.Name = "P_QUERY"
        Me.P_QUERY.ReadOnly = True
        Me.P_QUERY.Width = 70
        '
        'P_INSERT
        '
        Me.P_INSERT.DataPropertyName = "P_INSERT"
        Me.P_INSERT.HeaderText = "新增"
        Me.P_INSERT.Name = "P_INSERT"
        Me.P_INSERT.ReadOnly = True
        Me.P_INSERT.Width = 70
        '
        'P_EDIT
        '
        Me.P_EDIT.DataPropertyName = "P_EDIT"
        Me.P_EDIT.HeaderText = "修改"
        Me.P_EDIT.Name = "P_EDIT"
        Me.P_EDIT.ReadOnly = True
        Me.P_EDIT.Width = 70
        '
        'P_DELETE
        '
        Me.P_DELETE.DataPropertyName = "P_DELETE"
        Me.P_DELETE.HeaderText = "刪除"
        Me.P_DELETE.Name = "P_DELETE"
        Me.P_DELETE.ReadOnly = True
        Me.P_DELETE.Width = 70
        '
        'P_EXEC
        '
        Me.P_EXEC.DataPropertyName = "P_EXEC"
        Me.P_EXEC.HeaderText = "執行"
        Me.P_EXEC.Name = "P_EXEC"
        Me.P_EXEC.ReadOnly = True
        Me.P_EXEC.Width = 70
        '
        'P_PRINT
        '
        Me.P_PRINT.DataPropertyName = "P_PRINT"
        Me.P_PRINT.HeaderText = "列印"
        Me.P_PRINT.Name = "P_PRINT"
        Me.P_PRINT.ReadOnly = True
        Me.P_PRINT.Width = 70
        '
        'P_TRANS
        '
        Me.P_TRANS.DataPropertyName = "P_TRANS"
        Me.P_TRANS.HeaderText = "轉檔"
        Me.P_TRANS.Name = "P_TRANS"
        Me.P_TRANS.ReadOnly = True
        Me.P_TRANS.Width = 70
        '
        'P_EMAIL
        '
        Me.P_EMAIL.DataPropertyName = "P_EMAIL"
        Me.P_EMAIL.HeaderText = "電郵"
        Me.P_EMAIL.Name = "P_EMAIL"
        Me.P_EMAIL.ReadOnly = True
        Me.P_EMAIL.Width = 70
        '
        'pnl_Right_down
        '
        Me.pnl_Right_down.Controls.Add(Me.gpb_Info)
        Me.pnl_Right_down.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Right_down.Location = New System.Drawing.Point(277, 172)
        Me.pnl_Right_down.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_Right_down.Name = "pnl_Right_down"
        Me.pnl_Right_down.Size = New System.Drawing.Size(659, 435)
        Me.pnl_Right_down.TabIndex = 15
        '
        'gpb_Info
        '
        Me.gpb_Info.BackColor = System.Drawing.Color.Transparent
        Me.gpb_Info.Controls.Add(Me.TXT_ADD)
        Me.gpb_Info.Controls.Add(Me.Label8)
        Me.gpb_Info.Controls.Add(Me.TXT_MAIL)
        Me.gpb_Info.Controls.Add(Me.Label9)
        Me.gpb_Info.Controls.Add(Me.TXT_CELLTEL)
        Me.gpb_Info.Controls.Add(Me.Label7)
        Me.gpb_Info.Controls.Add(Me.TXT_TEL)
        Me.gpb_Info.Controls.Add(Me.Label6)
        Me.gpb_Info.Controls.Add(Me.TXT_BIRTHDAY)
        Me.gpb_Info.Controls.Add(Me.Label5)
        Me.gpb_Info.Controls.Add(Me.CBK_LEAVE)
        Me.gpb_Info.Controls.Add(Me.TXT_ID)
        Me.gpb_Info.Controls.Add(Me.Label4)
        Me.gpb_Info.Controls.Add(Me.txt_NAME)
        Me.gpb_Info.Controls.Add(Me.lbl_Add_PrdDesc)
        Me.gpb_Info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_Info.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_Info.Location = New System.Drawing.Point(0, 0)
        Me.gpb_Info.Name = "gpb_Info"
        Me.gpb_Info.Size = New System.Drawing.Size(659, 435)
        Me.gpb_Info.TabIndex = 14
        Me.gpb_Info.TabStop = False
        '
        'TXT_ADD
        '
        Me.TXT_ADD.Enabled = False
        Me.TXT_ADD.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXT_ADD.Location = New System.Drawing.Point(361, 59)
        Me.TXT_ADD.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TXT_ADD.MaxLength = 5
        Me.TXT_ADD.Name = "TXT_ADD"
        Me.TXT_ADD.Size = New System.Drawing.Size(146, 33)
        Me.TXT_ADD.TabIndex = 50
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(264, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 30)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "地址"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_MAIL
        '
        Me.TXT_MAIL.Enabled = False
        Me.TXT_MAIL.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXT_MAIL.Location = New System.Drawing.Point(361, 20)
        Me.TXT_MAIL.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TXT_MAIL.MaxLength = 5
        Me.TXT_MAIL.Name = "TXT_MAIL"
        Me.TXT_MAIL.Size = New System.Drawing.Size(146, 33)
        Me.TXT_MAIL.TabIndex = 48
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(264, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 30)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "E-MAIL"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_CELLTEL
        '
        Me.TXT_CELLTEL.Enabled = False
        Me.TXT_CELLTEL.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXT_CELLTEL.Location = New System.Drawing.Point(105, 179)
        Me.TXT_CELLTEL.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TXT_CELLTEL.MaxLength = 5
        Me.TXT_CELLTEL.Name = "TXT_CELLTEL"
        Me.TXT_CELLTEL.Size = New System.Drawing.Size(146, 33)
        Me.TXT_CELLTEL.TabIndex = 46
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(5, 177)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 30)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "手機"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TEL
        '
        Me.TXT_TEL.Enabled = False
        Me.TXT_TEL.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXT_TEL.Location = New System.Drawing.Point(105, 140)
        Me.TXT_TEL.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TXT_TEL.MaxLength = 5
        Me.TXT_TEL.Name = "TXT_TEL"
        Me.TXT_TEL.Size = New System.Drawing.Size(146, 33)
        Me.TXT_TEL.TabIndex = 44
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(5, 138)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 30)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "電話"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_BIRTHDAY
        '
        Me.TXT_BIRTHDAY.Enabled = False
        Me.TXT_BIRTHDAY.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXT_BIRTHDAY.Location = New System.Drawing.Point(105, 99)
        Me.TXT_BIRTHDAY.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TXT_BIRTHDAY.MaxLength = 5
        Me.TXT_BIRTHDAY.Name = "TXT_BIRTHDAY"
        Me.TXT_BIRTHDAY.Size = New System.Drawing.Size(146, 33)
        Me.TXT_BIRTHDAY.TabIndex = 42
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(5, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 30)
        Me.Label5.TabIndex = 41
        Me.Label5.Text = "生日"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CBK_LEAVE
        '
        Me.CBK_LEAVE.AutoSize = True
        Me.CBK_LEAVE.BackColor = System.Drawing.Color.Transparent
        Me.CBK_LEAVE.Enabled = False
        Me.CBK_LEAVE.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.CBK_LEAVE.ForeColor = System.Drawing.Color.Red
        Me.CBK_LEAVE.Location = New System.Drawing.Point(3, 221)
        Me.CBK_LEAVE.Name = "CBK_LEAVE"
        Me.CBK_LEAVE.Size = New System.Drawing.Size(112, 23)
        Me.CBK_LEAVE.TabIndex = 40
        Me.CBK_LEAVE.Text = "是否離職"
        Me.CBK_LEAVE.UseVisualStyleBackColor = False
        '
        'TXT_ID
        '
        Me.TXT_ID.Enabled = False
        Me.TXT_ID.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TXT_ID.Location = New System.Drawing.Point(105, 19)
        Me.TXT_ID.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.TXT_ID.MaxLength = 5
        Me.TXT_ID.Name = "TXT_ID"
        Me.TXT_ID.Size = New System.Drawing.Size(146, 33)
        Me.TXT_ID.TabIndex = 39
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(5, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 30)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "編號"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_NAME
        '
        Me.txt_NAME.Enabled = False
        Me.txt_NAME.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_NAME.Location = New System.Drawing.Point(105, 60)
        Me.txt_NAME.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_NAME.MaxLength = 5
        Me.txt_NAME.Name = "txt_NAME"
        Me.txt_NAME.Size = New System.Drawing.Size(146, 33)
        Me.txt_NAME.TabIndex = 37
        '
        'lbl_Add_PrdDesc
        '
        Me.lbl_Add_PrdDesc.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_PrdDesc.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_PrdDesc.ForeColor = System.Drawing.Color.Black
        Me.lbl_Add_PrdDesc.Location = New System.Drawing.Point(5, 58)
        Me.lbl_Add_PrdDesc.Name = "lbl_Add_PrdDesc"
        Me.lbl_Add_PrdDesc.Size = New System.Drawing.Size(97, 30)
        Me.lbl_Add_PrdDesc.TabIndex = 36
        Me.lbl_Add_PrdDesc.Text = "姓名"
        Me.lbl_Add_PrdDesc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GB1
        '
        Me.GB1.BackColor = System.Drawing.Color.Transparent
        Me.GB1.Controls.Add(Me.TreeView_Role_PRIV)
        Me.GB1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GB1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GB1.Location = New System.Drawing.Point(277, 0)
        Me.GB1.Name = "GB1"
        Me.GB1.Size = New System.Drawing.Size(659, 172)
        Me.GB1.TabIndex = 8
        Me.GB1.TabStop = False
        Me.GB1.Text = "使用者："
        '
        'TreeView_Role_PRIV
        '
        Me.TreeView_Role_PRIV.Dock = System.Windows.Forms.DockStyle.Top
        Me.TreeView_Role_PRIV.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TreeView_Role_PRIV.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TreeView_Role_PRIV.Location = New System.Drawing.Point(3, 29)
        Me.TreeView_Role_PRIV.Name = "TreeView_Role_PRIV"
        Me.TreeView_Role_PRIV.Size = New System.Drawing.Size(653, 140)
        Me.TreeView_Role_PRIV.TabIndex = 5
        '
        'TreeView_Role
        '
        Me.TreeView_Role.BackColor = System.Drawing.Color.White
        Me.TreeView_Role.Dock = System.Windows.Forms.DockStyle.Left
        Me.TreeView_Role.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TreeView_Role.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TreeView_Role.ItemHeight = 28
        Me.TreeView_Role.LineColor = System.Drawing.Color.Blue
        Me.TreeView_Role.Location = New System.Drawing.Point(0, 0)
        Me.TreeView_Role.Margin = New System.Windows.Forms.Padding(5)
        Me.TreeView_Role.Name = "TreeView_Role"
        Me.TreeView_Role.Size = New System.Drawing.Size(277, 607)
        Me.TreeView_Role.TabIndex = 7
        '
        'B_Add
        '
        Me.B_Add.BackColor = System.Drawing.Color.Silver
        Me.B_Add.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_Add.Image = CType(resources.GetObject("B_Add.Image"), System.Drawing.Image)
        Me.B_Add.Location = New System.Drawing.Point(180, 1)
        Me.B_Add.Name = "B_Add"
        Me.B_Add.Size = New System.Drawing.Size(122, 43)
        Me.B_Add.TabIndex = 0
        Me.B_Add.UseVisualStyleBackColor = False
        '
        'B_Edit
        '
        Me.B_Edit.BackColor = System.Drawing.Color.Silver
        Me.B_Edit.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_Edit.Image = CType(resources.GetObject("B_Edit.Image"), System.Drawing.Image)
        Me.B_Edit.Location = New System.Drawing.Point(373, 1)
        Me.B_Edit.Name = "B_Edit"
        Me.B_Edit.Size = New System.Drawing.Size(122, 43)
        Me.B_Edit.TabIndex = 1
        Me.B_Edit.UseVisualStyleBackColor = False
        '
        'B_Del
        '
        Me.B_Del.BackColor = System.Drawing.Color.Silver
        Me.B_Del.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_Del.Image = CType(resources.GetObject("B_Del.Image"), System.Drawing.Image)
        Me.B_Del.Location = New System.Drawing.Point(572, 1)
        Me.B_Del.Name = "B_Del"
        Me.B_Del.Size = New System.Drawing.Size(122, 43)
        Me.B_Del.TabIndex = 2
        Me.B_Del.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.pbx_Keyboard)
        Me.Panel1.Controls.Add(Me.L_Exit)
        Me.Panel1.Controls.Add(Me.B_Del)
        Me.Panel1.Controls.Add(Me.B_Edit)
        Me.Panel1.Controls.Add(Me.B_Add)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(39, 669)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(936, 43)
        Me.Panel1.TabIndex = 3
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(758, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 29
        Me.pbx_Keyboard.TabStop = False
        '
        'L_Exit
        '
        Me.L_Exit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.L_Exit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L_Exit.Dock = System.Windows.Forms.DockStyle.Right
        Me.L_Exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.L_Exit.Font = New System.Drawing.Font("標楷體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.L_Exit.Image = CType(resources.GetObject("L_Exit.Image"), System.Drawing.Image)
        Me.L_Exit.Location = New System.Drawing.Point(814, 0)
        Me.L_Exit.Name = "L_Exit"
        Me.L_Exit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Exit.Size = New System.Drawing.Size(122, 43)
        Me.L_Exit.TabIndex = 4
        Me.L_Exit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(39, 639)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(936, 30)
        Me.Panel3.TabIndex = 3
        Me.Panel3.Visible = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(584, 30)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "使用人員權限設定"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(39, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(936, 32)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(39, 712)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(936, 48)
        Me.Panel5.TabIndex = 9
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(39, 760)
        Me.Panel6.TabIndex = 10
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(975, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(41, 760)
        Me.Panel7.TabIndex = 11
        '
        'moc_Date
        '
        Me.moc_Date.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.moc_Date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.moc_Date.Location = New System.Drawing.Point(547, 638)
        Me.moc_Date.Margin = New System.Windows.Forms.Padding(15)
        Me.moc_Date.Name = "moc_Date"
        Me.moc_Date.TabIndex = 104
        Me.moc_Date.Visible = False
        '
        'frm_PRIV_UserSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.moc_Date)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_PRIV_UserSet"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_Main.ResumeLayout(False)
        Me.gpb_pm_mbr.ResumeLayout(False)
        Me.gpb_pm_mbr.PerformLayout()
        Me.GB2.ResumeLayout(False)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Right_down.ResumeLayout(False)
        Me.gpb_Info.ResumeLayout(False)
        Me.gpb_Info.PerformLayout()
        Me.GB1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents GB1 As System.Windows.Forms.GroupBox
    Friend WithEvents TreeView_Role As System.Windows.Forms.TreeView
    Friend WithEvents B_Add As System.Windows.Forms.Button
    Friend WithEvents B_Edit As System.Windows.Forms.Button
    Friend WithEvents B_Del As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TreeView_Role_PRIV As System.Windows.Forms.TreeView
    Friend WithEvents gpb_pm_mbr As System.Windows.Forms.GroupBox
    Friend WithEvents BTN_END1 As System.Windows.Forms.Button
    Friend WithEvents BTN_OK As System.Windows.Forms.Button
    Friend WithEvents TXT_ADDNAME As System.Windows.Forms.TextBox
    Friend WithEvents txt_vname As System.Windows.Forms.TextBox
    Friend WithEvents txt_Add_EmpAddr As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_email As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_Add_EmpCellPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_Add_EmpTEL As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CBK_VLEAVE As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmb_ROLE_NAME As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents cmb_ROLE_ID As System.Windows.Forms.ComboBox
    Friend WithEvents txt_pass As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Protected Friend WithEvents L_Exit As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GB2 As System.Windows.Forms.GroupBox
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents gpb_Info As System.Windows.Forms.GroupBox
    Friend WithEvents TXT_ADD As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TXT_MAIL As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TXT_CELLTEL As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXT_TEL As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TXT_BIRTHDAY As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CBK_LEAVE As System.Windows.Forms.CheckBox
    Friend WithEvents TXT_ID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_NAME As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Add_PrdDesc As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Right_down As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PCODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PNAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_QUERY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_INSERT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_EDIT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_DELETE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_EXEC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_PRINT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_TRANS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_EMAIL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_DateS As System.Windows.Forms.Button
    Friend WithEvents lbl_Date As System.Windows.Forms.Label
    Friend WithEvents moc_Date As System.Windows.Forms.MonthCalendar
End Class
