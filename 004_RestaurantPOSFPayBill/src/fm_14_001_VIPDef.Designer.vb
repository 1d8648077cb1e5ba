<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_14_001_VIPDef
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_14_001_VIPDef))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.gpb_3 = New System.Windows.Forms.GroupBox
        Me.lbl_Day = New System.Windows.Forms.Label
        Me.lbl_Month = New System.Windows.Forms.Label
        Me.lbl_Year = New System.Windows.Forms.Label
        Me.txt_Day = New System.Windows.Forms.TextBox
        Me.txt_Month = New System.Windows.Forms.TextBox
        Me.txt_Year = New System.Windows.Forms.TextBox
        Me.txt_Email = New System.Windows.Forms.TextBox
        Me.txt_add = New System.Windows.Forms.TextBox
        Me.txt_zip = New System.Windows.Forms.TextBox
        Me.txt_Cellphone = New System.Windows.Forms.TextBox
        Me.txt_Telephone = New System.Windows.Forms.TextBox
        Me.lbl_Email = New System.Windows.Forms.Label
        Me.lbl_Birthday = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lbl_Cellphone = New System.Windows.Forms.Label
        Me.lbl_Telephone = New System.Windows.Forms.Label
        Me.txt_RcptID = New System.Windows.Forms.TextBox
        Me.lbl_RcptID = New System.Windows.Forms.Label
        Me.txt_Name = New System.Windows.Forms.TextBox
        Me.lbl_Name = New System.Windows.Forms.Label
        Me.txt_VipNo = New System.Windows.Forms.TextBox
        Me.lbl_VipNo = New System.Windows.Forms.Label
        Me.btn_ok = New System.Windows.Forms.Button
        Me.btn_end2 = New System.Windows.Forms.Button
        Me.grd_vipmbr = New System.Windows.Forms.DataGridView
        Me.VIP_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.VIP_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ACCUMULATION = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RCPTID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TEL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CELL_PHONE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ZIP = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ADDRESS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BRTHDAY = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.E_MAIL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LST_UPT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lbl_VipNo1 = New System.Windows.Forms.Label
        Me.txt_VipNo1 = New System.Windows.Forms.TextBox
        Me.txt_VipNo2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_Telephone1 = New System.Windows.Forms.TextBox
        Me.lbl_RcptID1 = New System.Windows.Forms.Label
        Me.txt_RcptID1 = New System.Windows.Forms.TextBox
        Me.gpb_1 = New System.Windows.Forms.GroupBox
        Me.btn_Delete = New System.Windows.Forms.Button
        Me.btn_Search = New System.Windows.Forms.Button
        Me.txt_Name1 = New System.Windows.Forms.TextBox
        Me.lbl_Name1 = New System.Windows.Forms.Label
        Me.btn_Insert = New System.Windows.Forms.Button
        Me.txt_Cellphone1 = New System.Windows.Forms.TextBox
        Me.btn_Edit = New System.Windows.Forms.Button
        Me.lbl_Cellphone1 = New System.Windows.Forms.Label
        Me.lbl_Telephone1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.pel_Control1 = New System.Windows.Forms.Panel
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_End = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.gpb_3.SuspendLayout()
        CType(Me.grd_vipmbr, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpb_1.SuspendLayout()
        Me.pnl_Main.SuspendLayout()
        Me.pel_Control1.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.gpb_3)
        Me.GroupBox1.Controls.Add(Me.grd_vipmbr)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(0, 155)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(6)
        Me.GroupBox1.Size = New System.Drawing.Size(933, 474)
        Me.GroupBox1.TabIndex = 108
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "VIP會員詳細資料"
        '
        'gpb_3
        '
        Me.gpb_3.Controls.Add(Me.lbl_Day)
        Me.gpb_3.Controls.Add(Me.lbl_Month)
        Me.gpb_3.Controls.Add(Me.lbl_Year)
        Me.gpb_3.Controls.Add(Me.txt_Day)
        Me.gpb_3.Controls.Add(Me.txt_Month)
        Me.gpb_3.Controls.Add(Me.txt_Year)
        Me.gpb_3.Controls.Add(Me.txt_Email)
        Me.gpb_3.Controls.Add(Me.txt_add)
        Me.gpb_3.Controls.Add(Me.txt_zip)
        Me.gpb_3.Controls.Add(Me.txt_Cellphone)
        Me.gpb_3.Controls.Add(Me.txt_Telephone)
        Me.gpb_3.Controls.Add(Me.lbl_Email)
        Me.gpb_3.Controls.Add(Me.lbl_Birthday)
        Me.gpb_3.Controls.Add(Me.Label15)
        Me.gpb_3.Controls.Add(Me.Label14)
        Me.gpb_3.Controls.Add(Me.lbl_Cellphone)
        Me.gpb_3.Controls.Add(Me.lbl_Telephone)
        Me.gpb_3.Controls.Add(Me.txt_RcptID)
        Me.gpb_3.Controls.Add(Me.lbl_RcptID)
        Me.gpb_3.Controls.Add(Me.txt_Name)
        Me.gpb_3.Controls.Add(Me.lbl_Name)
        Me.gpb_3.Controls.Add(Me.txt_VipNo)
        Me.gpb_3.Controls.Add(Me.lbl_VipNo)
        Me.gpb_3.Controls.Add(Me.btn_ok)
        Me.gpb_3.Controls.Add(Me.btn_end2)
        Me.gpb_3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.gpb_3.Location = New System.Drawing.Point(222, 0)
        Me.gpb_3.Margin = New System.Windows.Forms.Padding(6)
        Me.gpb_3.Name = "gpb_3"
        Me.gpb_3.Padding = New System.Windows.Forms.Padding(6)
        Me.gpb_3.Size = New System.Drawing.Size(579, 468)
        Me.gpb_3.TabIndex = 141
        Me.gpb_3.TabStop = False
        Me.gpb_3.Text = "新增"
        Me.gpb_3.Visible = False
        '
        'lbl_Day
        '
        Me.lbl_Day.AutoSize = True
        Me.lbl_Day.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Day.Location = New System.Drawing.Point(392, 251)
        Me.lbl_Day.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_Day.Name = "lbl_Day"
        Me.lbl_Day.Size = New System.Drawing.Size(33, 26)
        Me.lbl_Day.TabIndex = 168
        Me.lbl_Day.Text = "日"
        '
        'lbl_Month
        '
        Me.lbl_Month.AutoSize = True
        Me.lbl_Month.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Month.Location = New System.Drawing.Point(295, 251)
        Me.lbl_Month.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_Month.Name = "lbl_Month"
        Me.lbl_Month.Size = New System.Drawing.Size(33, 26)
        Me.lbl_Month.TabIndex = 167
        Me.lbl_Month.Text = "月"
        '
        'lbl_Year
        '
        Me.lbl_Year.AutoSize = True
        Me.lbl_Year.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Year.Location = New System.Drawing.Point(208, 251)
        Me.lbl_Year.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_Year.Name = "lbl_Year"
        Me.lbl_Year.Size = New System.Drawing.Size(33, 26)
        Me.lbl_Year.TabIndex = 166
        Me.lbl_Year.Text = "年"
        '
        'txt_Day
        '
        Me.txt_Day.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Day.Location = New System.Drawing.Point(331, 248)
        Me.txt_Day.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Day.MaxLength = 2
        Me.txt_Day.Name = "txt_Day"
        Me.txt_Day.Size = New System.Drawing.Size(50, 35)
        Me.txt_Day.TabIndex = 165
        '
        'txt_Month
        '
        Me.txt_Month.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Month.Location = New System.Drawing.Point(242, 247)
        Me.txt_Month.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Month.MaxLength = 2
        Me.txt_Month.Name = "txt_Month"
        Me.txt_Month.Size = New System.Drawing.Size(50, 35)
        Me.txt_Month.TabIndex = 164
        '
        'txt_Year
        '
        Me.txt_Year.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Year.Location = New System.Drawing.Point(119, 247)
        Me.txt_Year.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Year.MaxLength = 4
        Me.txt_Year.Name = "txt_Year"
        Me.txt_Year.Size = New System.Drawing.Size(85, 35)
        Me.txt_Year.TabIndex = 163
        '
        'txt_Email
        '
        Me.txt_Email.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Email.Location = New System.Drawing.Point(119, 376)
        Me.txt_Email.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Email.MaxLength = 60
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(249, 35)
        Me.txt_Email.TabIndex = 162
        '
        'txt_add
        '
        Me.txt_add.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_add.Location = New System.Drawing.Point(118, 330)
        Me.txt_add.Margin = New System.Windows.Forms.Padding(5)
        Me.txt_add.Name = "txt_add"
        Me.txt_add.Size = New System.Drawing.Size(452, 35)
        Me.txt_add.TabIndex = 161
        '
        'txt_zip
        '
        Me.txt_zip.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_zip.Location = New System.Drawing.Point(118, 288)
        Me.txt_zip.Margin = New System.Windows.Forms.Padding(5)
        Me.txt_zip.Name = "txt_zip"
        Me.txt_zip.Size = New System.Drawing.Size(193, 35)
        Me.txt_zip.TabIndex = 160
        '
        'txt_Cellphone
        '
        Me.txt_Cellphone.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Cellphone.Location = New System.Drawing.Point(119, 204)
        Me.txt_Cellphone.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Cellphone.MaxLength = 30
        Me.txt_Cellphone.Name = "txt_Cellphone"
        Me.txt_Cellphone.Size = New System.Drawing.Size(193, 35)
        Me.txt_Cellphone.TabIndex = 158
        '
        'txt_Telephone
        '
        Me.txt_Telephone.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Telephone.Location = New System.Drawing.Point(119, 161)
        Me.txt_Telephone.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Telephone.MaxLength = 30
        Me.txt_Telephone.Name = "txt_Telephone"
        Me.txt_Telephone.Size = New System.Drawing.Size(192, 35)
        Me.txt_Telephone.TabIndex = 157
        '
        'lbl_Email
        '
        Me.lbl_Email.AutoSize = True
        Me.lbl_Email.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Email.Location = New System.Drawing.Point(10, 379)
        Me.lbl_Email.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Email.Name = "lbl_Email"
        Me.lbl_Email.Size = New System.Drawing.Size(107, 26)
        Me.lbl_Email.TabIndex = 156
        Me.lbl_Email.Text = "E-MAIL："
        '
        'lbl_Birthday
        '
        Me.lbl_Birthday.AutoSize = True
        Me.lbl_Birthday.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Birthday.Location = New System.Drawing.Point(42, 251)
        Me.lbl_Birthday.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Birthday.Name = "lbl_Birthday"
        Me.lbl_Birthday.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Birthday.TabIndex = 155
        Me.lbl_Birthday.Text = "生日："
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.Location = New System.Drawing.Point(42, 333)
        Me.Label15.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(75, 26)
        Me.Label15.TabIndex = 154
        Me.Label15.Text = "地址："
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.Location = New System.Drawing.Point(0, 291)
        Me.Label14.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(117, 26)
        Me.Label14.TabIndex = 153
        Me.Label14.Text = "郵遞區號："
        '
        'lbl_Cellphone
        '
        Me.lbl_Cellphone.AutoSize = True
        Me.lbl_Cellphone.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Cellphone.Location = New System.Drawing.Point(42, 208)
        Me.lbl_Cellphone.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Cellphone.Name = "lbl_Cellphone"
        Me.lbl_Cellphone.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Cellphone.TabIndex = 152
        Me.lbl_Cellphone.Text = "手機："
        '
        'lbl_Telephone
        '
        Me.lbl_Telephone.AutoSize = True
        Me.lbl_Telephone.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Telephone.Location = New System.Drawing.Point(42, 165)
        Me.lbl_Telephone.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Telephone.Name = "lbl_Telephone"
        Me.lbl_Telephone.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Telephone.TabIndex = 151
        Me.lbl_Telephone.Text = "電話："
        '
        'txt_RcptID
        '
        Me.txt_RcptID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_RcptID.Location = New System.Drawing.Point(120, 118)
        Me.txt_RcptID.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_RcptID.MaxLength = 10
        Me.txt_RcptID.Name = "txt_RcptID"
        Me.txt_RcptID.Size = New System.Drawing.Size(192, 35)
        Me.txt_RcptID.TabIndex = 150
        '
        'lbl_RcptID
        '
        Me.lbl_RcptID.AutoSize = True
        Me.lbl_RcptID.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_RcptID.Location = New System.Drawing.Point(43, 122)
        Me.lbl_RcptID.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_RcptID.Name = "lbl_RcptID"
        Me.lbl_RcptID.Size = New System.Drawing.Size(75, 26)
        Me.lbl_RcptID.TabIndex = 149
        Me.lbl_RcptID.Text = "統編："
        '
        'txt_Name
        '
        Me.txt_Name.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Name.Location = New System.Drawing.Point(120, 75)
        Me.txt_Name.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Name.MaxLength = 30
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(192, 35)
        Me.txt_Name.TabIndex = 146
        '
        'lbl_Name
        '
        Me.lbl_Name.AutoSize = True
        Me.lbl_Name.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name.Location = New System.Drawing.Point(43, 79)
        Me.lbl_Name.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(75, 26)
        Me.lbl_Name.TabIndex = 145
        Me.lbl_Name.Text = "姓名："
        '
        'txt_VipNo
        '
        Me.txt_VipNo.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_VipNo.Location = New System.Drawing.Point(119, 32)
        Me.txt_VipNo.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_VipNo.MaxLength = 30
        Me.txt_VipNo.Name = "txt_VipNo"
        Me.txt_VipNo.Size = New System.Drawing.Size(193, 35)
        Me.txt_VipNo.TabIndex = 144
        '
        'lbl_VipNo
        '
        Me.lbl_VipNo.AutoSize = True
        Me.lbl_VipNo.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_VipNo.Location = New System.Drawing.Point(42, 36)
        Me.lbl_VipNo.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_VipNo.Name = "lbl_VipNo"
        Me.lbl_VipNo.Size = New System.Drawing.Size(75, 26)
        Me.lbl_VipNo.TabIndex = 143
        Me.lbl_VipNo.Text = "卡號："
        '
        'btn_ok
        '
        Me.btn_ok.BackColor = System.Drawing.Color.Transparent
        Me.btn_ok.Image = CType(resources.GetObject("btn_ok.Image"), System.Drawing.Image)
        Me.btn_ok.Location = New System.Drawing.Point(118, 422)
        Me.btn_ok.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(122, 43)
        Me.btn_ok.TabIndex = 139
        Me.btn_ok.UseVisualStyleBackColor = False
        '
        'btn_end2
        '
        Me.btn_end2.BackColor = System.Drawing.Color.Transparent
        Me.btn_end2.Image = CType(resources.GetObject("btn_end2.Image"), System.Drawing.Image)
        Me.btn_end2.Location = New System.Drawing.Point(272, 422)
        Me.btn_end2.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_end2.Name = "btn_end2"
        Me.btn_end2.Size = New System.Drawing.Size(122, 43)
        Me.btn_end2.TabIndex = 138
        Me.btn_end2.UseVisualStyleBackColor = False
        '
        'grd_vipmbr
        '
        Me.grd_vipmbr.AllowUserToAddRows = False
        Me.grd_vipmbr.AllowUserToDeleteRows = False
        Me.grd_vipmbr.AllowUserToResizeColumns = False
        Me.grd_vipmbr.AllowUserToResizeRows = False
        Me.grd_vipmbr.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.grd_vipmbr.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grd_vipmbr.ColumnHeadersHeight = 30
        Me.grd_vipmbr.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grd_vipmbr.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VIP_NO, Me.VIP_NAME, Me.ACCUMULATION, Me.RCPTID, Me.TEL, Me.CELL_PHONE, Me.ZIP, Me.ADDRESS, Me.BRTHDAY, Me.E_MAIL, Me.LST_UPT})
        Me.grd_vipmbr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_vipmbr.Location = New System.Drawing.Point(6, 34)
        Me.grd_vipmbr.Margin = New System.Windows.Forms.Padding(5)
        Me.grd_vipmbr.Name = "grd_vipmbr"
        Me.grd_vipmbr.ReadOnly = True
        Me.grd_vipmbr.RowHeadersVisible = False
        Me.grd_vipmbr.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.grd_vipmbr.RowTemplate.Height = 24
        Me.grd_vipmbr.Size = New System.Drawing.Size(921, 434)
        Me.grd_vipmbr.TabIndex = 1
        '
        'VIP_NO
        '
        Me.VIP_NO.DataPropertyName = "VIP_NO"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.VIP_NO.DefaultCellStyle = DataGridViewCellStyle1
        Me.VIP_NO.Frozen = True
        Me.VIP_NO.HeaderText = "卡號"
        Me.VIP_NO.Name = "VIP_NO"
        Me.VIP_NO.ReadOnly = True
        Me.VIP_NO.Width = 79
        '
        'VIP_NAME
        '
        Me.VIP_NAME.DataPropertyName = "VIP_NAME"
        Me.VIP_NAME.Frozen = True
        Me.VIP_NAME.HeaderText = "姓名"
        Me.VIP_NAME.Name = "VIP_NAME"
        Me.VIP_NAME.ReadOnly = True
        Me.VIP_NAME.Width = 79
        '
        'ACCUMULATION
        '
        Me.ACCUMULATION.DataPropertyName = "ACCUMULATION"
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.ACCUMULATION.DefaultCellStyle = DataGridViewCellStyle2
        Me.ACCUMULATION.Frozen = True
        Me.ACCUMULATION.HeaderText = "VIP點數"
        Me.ACCUMULATION.Name = "ACCUMULATION"
        Me.ACCUMULATION.ReadOnly = True
        Me.ACCUMULATION.Width = 112
        '
        'RCPTID
        '
        Me.RCPTID.DataPropertyName = "RCPTID"
        Me.RCPTID.HeaderText = "統一編號"
        Me.RCPTID.Name = "RCPTID"
        Me.RCPTID.ReadOnly = True
        Me.RCPTID.Width = 121
        '
        'TEL
        '
        Me.TEL.DataPropertyName = "TEL"
        Me.TEL.HeaderText = "電話"
        Me.TEL.Name = "TEL"
        Me.TEL.ReadOnly = True
        Me.TEL.Width = 79
        '
        'CELL_PHONE
        '
        Me.CELL_PHONE.DataPropertyName = "CELL_PHONE"
        Me.CELL_PHONE.HeaderText = "行動電話"
        Me.CELL_PHONE.Name = "CELL_PHONE"
        Me.CELL_PHONE.ReadOnly = True
        Me.CELL_PHONE.Width = 121
        '
        'ZIP
        '
        Me.ZIP.DataPropertyName = "ZIP"
        Me.ZIP.HeaderText = "郵遞區號"
        Me.ZIP.Name = "ZIP"
        Me.ZIP.ReadOnly = True
        Me.ZIP.Width = 121
        '
        'ADDRESS
        '
        Me.ADDRESS.DataPropertyName = "ADDRESS"
        Me.ADDRESS.HeaderText = "地 址"
        Me.ADDRESS.Name = "ADDRESS"
        Me.ADDRESS.ReadOnly = True
        Me.ADDRESS.Width = 84
        '
        'BRTHDAY
        '
        Me.BRTHDAY.DataPropertyName = "BRTHDAY"
        Me.BRTHDAY.HeaderText = "生日"
        Me.BRTHDAY.Name = "BRTHDAY"
        Me.BRTHDAY.ReadOnly = True
        Me.BRTHDAY.Width = 79
        '
        'E_MAIL
        '
        Me.E_MAIL.DataPropertyName = "E_MAIL"
        Me.E_MAIL.HeaderText = "電子郵件"
        Me.E_MAIL.Name = "E_MAIL"
        Me.E_MAIL.ReadOnly = True
        Me.E_MAIL.Width = 121
        '
        'LST_UPT
        '
        Me.LST_UPT.DataPropertyName = "LST_UPT"
        Me.LST_UPT.HeaderText = "最後更新時間"
        Me.LST_UPT.Name = "LST_UPT"
        Me.LST_UPT.ReadOnly = True
        Me.LST_UPT.Width = 163
        '
        'lbl_VipNo1
        '
        Me.lbl_VipNo1.AutoSize = True
        Me.lbl_VipNo1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_VipNo1.Location = New System.Drawing.Point(4, 52)
        Me.lbl_VipNo1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_VipNo1.Name = "lbl_VipNo1"
        Me.lbl_VipNo1.Size = New System.Drawing.Size(54, 26)
        Me.lbl_VipNo1.TabIndex = 141
        Me.lbl_VipNo1.Text = "卡號"
        '
        'txt_VipNo1
        '
        Me.txt_VipNo1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_VipNo1.Location = New System.Drawing.Point(62, 48)
        Me.txt_VipNo1.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_VipNo1.MaxLength = 30
        Me.txt_VipNo1.Name = "txt_VipNo1"
        Me.txt_VipNo1.Size = New System.Drawing.Size(140, 35)
        Me.txt_VipNo1.TabIndex = 142
        '
        'txt_VipNo2
        '
        Me.txt_VipNo2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_VipNo2.Location = New System.Drawing.Point(264, 48)
        Me.txt_VipNo2.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_VipNo2.MaxLength = 30
        Me.txt_VipNo2.Name = "txt_VipNo2"
        Me.txt_VipNo2.Size = New System.Drawing.Size(140, 35)
        Me.txt_VipNo2.TabIndex = 143
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(217, 52)
        Me.Label3.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 26)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "～"
        '
        'txt_Telephone1
        '
        Me.txt_Telephone1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Telephone1.Location = New System.Drawing.Point(62, 111)
        Me.txt_Telephone1.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Telephone1.MaxLength = 30
        Me.txt_Telephone1.Name = "txt_Telephone1"
        Me.txt_Telephone1.Size = New System.Drawing.Size(140, 35)
        Me.txt_Telephone1.TabIndex = 146
        '
        'lbl_RcptID1
        '
        Me.lbl_RcptID1.AutoSize = True
        Me.lbl_RcptID1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_RcptID1.Location = New System.Drawing.Point(631, 52)
        Me.lbl_RcptID1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_RcptID1.Name = "lbl_RcptID1"
        Me.lbl_RcptID1.Size = New System.Drawing.Size(54, 26)
        Me.lbl_RcptID1.TabIndex = 147
        Me.lbl_RcptID1.Text = "統編"
        '
        'txt_RcptID1
        '
        Me.txt_RcptID1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_RcptID1.Location = New System.Drawing.Point(688, 48)
        Me.txt_RcptID1.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_RcptID1.MaxLength = 10
        Me.txt_RcptID1.Name = "txt_RcptID1"
        Me.txt_RcptID1.Size = New System.Drawing.Size(141, 35)
        Me.txt_RcptID1.TabIndex = 145
        '
        'gpb_1
        '
        Me.gpb_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.gpb_1.Controls.Add(Me.btn_Delete)
        Me.gpb_1.Controls.Add(Me.btn_Search)
        Me.gpb_1.Controls.Add(Me.txt_Name1)
        Me.gpb_1.Controls.Add(Me.lbl_Name1)
        Me.gpb_1.Controls.Add(Me.btn_Insert)
        Me.gpb_1.Controls.Add(Me.txt_Cellphone1)
        Me.gpb_1.Controls.Add(Me.btn_Edit)
        Me.gpb_1.Controls.Add(Me.lbl_Cellphone1)
        Me.gpb_1.Controls.Add(Me.txt_RcptID1)
        Me.gpb_1.Controls.Add(Me.lbl_RcptID1)
        Me.gpb_1.Controls.Add(Me.txt_Telephone1)
        Me.gpb_1.Controls.Add(Me.Label3)
        Me.gpb_1.Controls.Add(Me.txt_VipNo2)
        Me.gpb_1.Controls.Add(Me.txt_VipNo1)
        Me.gpb_1.Controls.Add(Me.lbl_VipNo1)
        Me.gpb_1.Controls.Add(Me.lbl_Telephone1)
        Me.gpb_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpb_1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_1.Location = New System.Drawing.Point(0, 0)
        Me.gpb_1.Margin = New System.Windows.Forms.Padding(6)
        Me.gpb_1.Name = "gpb_1"
        Me.gpb_1.Padding = New System.Windows.Forms.Padding(6)
        Me.gpb_1.Size = New System.Drawing.Size(933, 155)
        Me.gpb_1.TabIndex = 139
        Me.gpb_1.TabStop = False
        Me.gpb_1.Text = "VIP會員管理"
        '
        'btn_Delete
        '
        Me.btn_Delete.AutoSize = True
        Me.btn_Delete.Image = CType(resources.GetObject("btn_Delete.Image"), System.Drawing.Image)
        Me.btn_Delete.Location = New System.Drawing.Point(811, 109)
        Me.btn_Delete.Name = "btn_Delete"
        Me.btn_Delete.Size = New System.Drawing.Size(122, 43)
        Me.btn_Delete.TabIndex = 153
        Me.btn_Delete.UseVisualStyleBackColor = True
        Me.btn_Delete.Visible = False
        '
        'btn_Search
        '
        Me.btn_Search.BackColor = System.Drawing.Color.Transparent
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(411, 109)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(122, 43)
        Me.btn_Search.TabIndex = 138
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'txt_Name1
        '
        Me.txt_Name1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Name1.Location = New System.Drawing.Point(468, 48)
        Me.txt_Name1.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Name1.MaxLength = 30
        Me.txt_Name1.Name = "txt_Name1"
        Me.txt_Name1.Size = New System.Drawing.Size(140, 35)
        Me.txt_Name1.TabIndex = 151
        '
        'lbl_Name1
        '
        Me.lbl_Name1.AutoSize = True
        Me.lbl_Name1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name1.Location = New System.Drawing.Point(406, 52)
        Me.lbl_Name1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Name1.Name = "lbl_Name1"
        Me.lbl_Name1.Size = New System.Drawing.Size(54, 26)
        Me.lbl_Name1.TabIndex = 152
        Me.lbl_Name1.Text = "姓名" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'btn_Insert
        '
        Me.btn_Insert.BackColor = System.Drawing.Color.Transparent
        Me.btn_Insert.Image = CType(resources.GetObject("btn_Insert.Image"), System.Drawing.Image)
        Me.btn_Insert.Location = New System.Drawing.Point(545, 109)
        Me.btn_Insert.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Insert.Name = "btn_Insert"
        Me.btn_Insert.Size = New System.Drawing.Size(122, 43)
        Me.btn_Insert.TabIndex = 137
        Me.btn_Insert.UseVisualStyleBackColor = False
        '
        'txt_Cellphone1
        '
        Me.txt_Cellphone1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.txt_Cellphone1.Location = New System.Drawing.Point(264, 111)
        Me.txt_Cellphone1.Margin = New System.Windows.Forms.Padding(6)
        Me.txt_Cellphone1.MaxLength = 30
        Me.txt_Cellphone1.Name = "txt_Cellphone1"
        Me.txt_Cellphone1.Size = New System.Drawing.Size(140, 35)
        Me.txt_Cellphone1.TabIndex = 149
        '
        'btn_Edit
        '
        Me.btn_Edit.BackColor = System.Drawing.Color.Transparent
        Me.btn_Edit.Image = CType(resources.GetObject("btn_Edit.Image"), System.Drawing.Image)
        Me.btn_Edit.Location = New System.Drawing.Point(679, 109)
        Me.btn_Edit.Margin = New System.Windows.Forms.Padding(6)
        Me.btn_Edit.Name = "btn_Edit"
        Me.btn_Edit.Size = New System.Drawing.Size(122, 43)
        Me.btn_Edit.TabIndex = 138
        Me.btn_Edit.UseVisualStyleBackColor = False
        '
        'lbl_Cellphone1
        '
        Me.lbl_Cellphone1.AutoSize = True
        Me.lbl_Cellphone1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Cellphone1.Location = New System.Drawing.Point(206, 115)
        Me.lbl_Cellphone1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Cellphone1.Name = "lbl_Cellphone1"
        Me.lbl_Cellphone1.Size = New System.Drawing.Size(54, 26)
        Me.lbl_Cellphone1.TabIndex = 150
        Me.lbl_Cellphone1.Text = "手機"
        '
        'lbl_Telephone1
        '
        Me.lbl_Telephone1.AutoSize = True
        Me.lbl_Telephone1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Telephone1.Location = New System.Drawing.Point(4, 115)
        Me.lbl_Telephone1.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Telephone1.Name = "lbl_Telephone1"
        Me.lbl_Telephone1.Size = New System.Drawing.Size(54, 26)
        Me.lbl_Telephone1.TabIndex = 148
        Me.lbl_Telephone1.Text = "電話"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 34)
        Me.Panel1.TabIndex = 221
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 34)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(42, 726)
        Me.Panel2.TabIndex = 223
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(42, 710)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(974, 50)
        Me.Panel3.TabIndex = 225
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(975, 34)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(41, 676)
        Me.Panel4.TabIndex = 226
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.GroupBox1)
        Me.pnl_Main.Controls.Add(Me.gpb_1)
        Me.pnl_Main.Controls.Add(Me.pel_Control1)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(42, 34)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(933, 676)
        Me.pnl_Main.TabIndex = 227
        '
        'pel_Control1
        '
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.pbx_Keyboard.Location = New System.Drawing.Point(760, 0)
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
        Me.btn_End.Location = New System.Drawing.Point(807, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'fm_14_001_VIPDef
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
        Me.Name = "fm_14_001_VIPDef"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.gpb_3.ResumeLayout(False)
        Me.gpb_3.PerformLayout()
        CType(Me.grd_vipmbr, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb_1.ResumeLayout(False)
        Me.gpb_1.PerformLayout()
        Me.pnl_Main.ResumeLayout(False)
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_vipmbr As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Insert As System.Windows.Forms.Button
    Friend WithEvents btn_Edit As System.Windows.Forms.Button
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents lbl_VipNo1 As System.Windows.Forms.Label
    Friend WithEvents txt_VipNo1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_VipNo2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_Telephone1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_RcptID1 As System.Windows.Forms.Label
    Friend WithEvents txt_RcptID1 As System.Windows.Forms.TextBox
    Friend WithEvents gpb_1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_Telephone1 As System.Windows.Forms.Label
    Friend WithEvents txt_Cellphone1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Cellphone1 As System.Windows.Forms.Label
    Friend WithEvents txt_Name1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Name1 As System.Windows.Forms.Label
    Friend WithEvents gpb_3 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Name As System.Windows.Forms.Label
    Friend WithEvents txt_VipNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_VipNo As System.Windows.Forms.Label
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_end2 As System.Windows.Forms.Button
    Friend WithEvents lbl_Email As System.Windows.Forms.Label
    Friend WithEvents lbl_Birthday As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl_Cellphone As System.Windows.Forms.Label
    Friend WithEvents lbl_Telephone As System.Windows.Forms.Label
    Friend WithEvents txt_RcptID As System.Windows.Forms.TextBox
    Friend WithEvents lbl_RcptID As System.Windows.Forms.Label
    Friend WithEvents txt_Cellphone As System.Windows.Forms.TextBox
    Friend WithEvents txt_Telephone As System.Windows.Forms.TextBox
    Friend WithEvents txt_Email As System.Windows.Forms.TextBox
    Friend WithEvents txt_add As System.Windows.Forms.TextBox
    Friend WithEvents txt_zip As System.Windows.Forms.TextBox
    Friend WithEvents txt_Day As System.Windows.Forms.TextBox
    Friend WithEvents txt_Month As System.Windows.Forms.TextBox
    Friend WithEvents txt_Year As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Day As System.Windows.Forms.Label
    Friend WithEvents lbl_Month As System.Windows.Forms.Label
    Friend WithEvents lbl_Year As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents pel_Control1 As System.Windows.Forms.Panel
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents VIP_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VIP_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ACCUMULATION As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCPTID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TEL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CELL_PHONE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZIP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ADDRESS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BRTHDAY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents E_MAIL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LST_UPT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Delete As System.Windows.Forms.Button
End Class
