Partial Class fm_Order
    Inherits System.Windows.Forms.Form

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.lbl_Login_Time = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lbl_Stn_No = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.lbl_Shift = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.lbl_CounterNo = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label27 = New System.Windows.Forms.Label
        Me.lbl_RCPT_Number = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.lbl_Rcpt_Id = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.lbl_TakeOut = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.lbl_Total_Mon = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbl_credit_id = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_Vip_No = New System.Windows.Forms.Label
        Me.lbl_vip_id = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.gpb_Order = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.gpb_PrdClass = New System.Windows.Forms.GroupBox
        Me.gpb_PrdName = New System.Windows.Forms.GroupBox
        Me.dgv_PrdClass = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_PrdClass_Prev = New System.Windows.Forms.Button
        Me.btn_PrdClass_Next = New System.Windows.Forms.Button
        Me.dgv_PrdName = New System.Windows.Forms.DataGridView
        Me.dgv_ComboData = New System.Windows.Forms.DataGridView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btn_PrdName_Prev = New System.Windows.Forms.Button
        Me.btn_Change = New System.Windows.Forms.Button
        Me.btn_PrdName_Next = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.lbl_OrderMsg = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.chk_UnderGround = New System.Windows.Forms.CheckBox
        Me.chk_Outside = New System.Windows.Forms.CheckBox
        Me.chk_OutsideSend = New System.Windows.Forms.CheckBox
        Me.btn_Add = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.btn_SellOut = New System.Windows.Forms.Button
        Me.gpb_OrderChange = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.gpb_PrdClass_OC = New System.Windows.Forms.GroupBox
        Me.gpb_PrdName_OC = New System.Windows.Forms.GroupBox
        Me.dgv_PrdClass_OC = New System.Windows.Forms.DataGridView
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.btn_PrdClass_Prev_OC = New System.Windows.Forms.Button
        Me.btn_PrdClass_Next_OC = New System.Windows.Forms.Button
        Me.dgv_PrdName_OC = New System.Windows.Forms.DataGridView
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btn_PrdName_Prev_OC = New System.Windows.Forms.Button
        Me.btn_PrdName_Next_OC = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.lbl_OrderMsg_OC = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.chk_UnderGround_OC = New System.Windows.Forms.CheckBox
        Me.chk_OutSide_OC = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.btn_OrderChange = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.check_AC = New System.Windows.Forms.Timer(Me.components)
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.gpb_Order.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.gpb_PrdClass.SuspendLayout()
        Me.gpb_PrdName.SuspendLayout()
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_ComboData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.gpb_OrderChange.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.gpb_PrdClass_OC.SuspendLayout()
        Me.gpb_PrdName_OC.SuspendLayout()
        CType(Me.dgv_PrdClass_OC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.dgv_PrdName_OC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label13)
        Me.Panel10.Controls.Add(Me.lbl_Login_Time)
        Me.Panel10.Controls.Add(Me.Label8)
        Me.Panel10.Controls.Add(Me.Label14)
        Me.Panel10.Controls.Add(Me.lbl_Stn_No)
        Me.Panel10.Controls.Add(Me.Label18)
        Me.Panel10.Controls.Add(Me.Label30)
        Me.Panel10.Controls.Add(Me.lbl_Shift)
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Controls.Add(Me.Label31)
        Me.Panel10.Controls.Add(Me.lbl_CounterNo)
        Me.Panel10.Controls.Add(Me.Label9)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(504, 28)
        Me.Panel10.TabIndex = 0
        Me.Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(2, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 24)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "日期"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Login_Time
        '
        Me.lbl_Login_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Login_Time.Location = New System.Drawing.Point(42, 2)
        Me.lbl_Login_Time.Name = "lbl_Login_Time"
        Me.lbl_Login_Time.Size = New System.Drawing.Size(96, 24)
        Me.lbl_Login_Time.TabIndex = 2
        Me.lbl_Login_Time.Text = ""
        Me.lbl_Login_Time.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Location = New System.Drawing.Point(140, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(2, 24)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = ""
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(146, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(40, 24)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "店號"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Stn_No
        '
        Me.lbl_Stn_No.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Stn_No.Location = New System.Drawing.Point(186, 2)
        Me.lbl_Stn_No.Name = "lbl_Stn_No"
        Me.lbl_Stn_No.Size = New System.Drawing.Size(60, 24)
        Me.lbl_Stn_No.TabIndex = 5
        Me.lbl_Stn_No.Text = ""
        Me.lbl_Stn_No.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Location = New System.Drawing.Point(248, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(2, 24)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = ""
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(254, 2)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(40, 24)
        Me.Label30.TabIndex = 7
        Me.Label30.Text = "班別"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Shift
        '
        Me.lbl_Shift.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Shift.Location = New System.Drawing.Point(294, 2)
        Me.lbl_Shift.Name = "lbl_Shift"
        Me.lbl_Shift.Size = New System.Drawing.Size(80, 24)
        Me.lbl_Shift.TabIndex = 8
        Me.lbl_Shift.Text = ""
        Me.lbl_Shift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Location = New System.Drawing.Point(376, 2)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(2, 24)
        Me.Label20.TabIndex = 9
        Me.Label20.Text = ""
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(382, 2)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 24)
        Me.Label31.TabIndex = 10
        Me.Label31.Text = "機號"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_CounterNo
        '
        Me.lbl_CounterNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_CounterNo.Location = New System.Drawing.Point(422, 2)
        Me.lbl_CounterNo.Name = "lbl_CounterNo"
        Me.lbl_CounterNo.Size = New System.Drawing.Size(70, 24)
        Me.lbl_CounterNo.TabIndex = 11
        Me.lbl_CounterNo.Text = ""
        Me.lbl_CounterNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label9.Location = New System.Drawing.Point(0, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(504, 2)
        Me.Label9.TabIndex = 12
        Me.Label9.Text = ""
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label27)
        Me.Panel11.Controls.Add(Me.lbl_RCPT_Number)
        Me.Panel11.Controls.Add(Me.Label28)
        Me.Panel11.Controls.Add(Me.Label2)
        Me.Panel11.Controls.Add(Me.Label1)
        Me.Panel11.Controls.Add(Me.Label21)
        Me.Panel11.Controls.Add(Me.Label42)
        Me.Panel11.Controls.Add(Me.lbl_Rcpt_Id)
        Me.Panel11.Controls.Add(Me.Label3)
        Me.Panel11.Controls.Add(Me.Label36)
        Me.Panel11.Controls.Add(Me.lbl_TakeOut)
        Me.Panel11.Controls.Add(Me.Label43)
        Me.Panel11.Controls.Add(Me.lbl_Total_Mon)
        Me.Panel11.Controls.Add(Me.Label37)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.Label7)
        Me.Panel11.Controls.Add(Me.lbl_credit_id)
        Me.Panel11.Controls.Add(Me.Label5)
        Me.Panel11.Controls.Add(Me.lbl_Vip_No)
        Me.Panel11.Controls.Add(Me.lbl_vip_id)
        Me.Panel11.Controls.Add(Me.Label10)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel11.Location = New System.Drawing.Point(0, 28)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(504, 56)
        Me.Panel11.TabIndex = 13
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(2, 2)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(40, 24)
        Me.Label27.TabIndex = 14
        Me.Label27.Text = "發票"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_RCPT_Number
        '
        Me.lbl_RCPT_Number.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_RCPT_Number.Location = New System.Drawing.Point(42, 2)
        Me.lbl_RCPT_Number.Name = "lbl_RCPT_Number"
        Me.lbl_RCPT_Number.Size = New System.Drawing.Size(110, 24)
        Me.lbl_RCPT_Number.TabIndex = 15
        Me.lbl_RCPT_Number.Text = ""
        Me.lbl_RCPT_Number.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(154, 2)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(22, 24)
        Me.Label28.TabIndex = 16
        Me.Label28.Text = "剩"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(176, 2)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 24)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "250"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(212, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 24)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "張"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Location = New System.Drawing.Point(236, 2)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(2, 24)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = ""
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(242, 2)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(40, 24)
        Me.Label42.TabIndex = 20
        Me.Label42.Text = "統編"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Rcpt_Id
        '
        Me.lbl_Rcpt_Id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Rcpt_Id.Location = New System.Drawing.Point(282, 2)
        Me.lbl_Rcpt_Id.Name = "lbl_Rcpt_Id"
        Me.lbl_Rcpt_Id.Size = New System.Drawing.Size(100, 24)
        Me.lbl_Rcpt_Id.TabIndex = 21
        Me.lbl_Rcpt_Id.Text = ""
        Me.lbl_Rcpt_Id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(384, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(2, 24)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(390, 2)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 24)
        Me.Label36.TabIndex = 23
        Me.Label36.Text = "用餐"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TakeOut
        '
        Me.lbl_TakeOut.ForeColor = System.Drawing.Color.Red
        Me.lbl_TakeOut.Location = New System.Drawing.Point(430, 2)
        Me.lbl_TakeOut.Name = "lbl_TakeOut"
        Me.lbl_TakeOut.Size = New System.Drawing.Size(60, 24)
        Me.lbl_TakeOut.TabIndex = 24
        Me.lbl_TakeOut.Text = ""
        Me.lbl_TakeOut.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(2, 28)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(40, 24)
        Me.Label43.TabIndex = 25
        Me.Label43.Text = "金額"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Total_Mon
        '
        Me.lbl_Total_Mon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Total_Mon.Location = New System.Drawing.Point(42, 28)
        Me.lbl_Total_Mon.Name = "lbl_Total_Mon"
        Me.lbl_Total_Mon.Size = New System.Drawing.Size(80, 24)
        Me.lbl_Total_Mon.TabIndex = 26
        Me.lbl_Total_Mon.Text = ""
        Me.lbl_Total_Mon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(122, 28)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(22, 24)
        Me.Label37.TabIndex = 27
        Me.Label37.Text = "元"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(146, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(2, 24)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = ""
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(152, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 24)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "信用卡"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_credit_id
        '
        Me.lbl_credit_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_credit_id.Location = New System.Drawing.Point(208, 28)
        Me.lbl_credit_id.Name = "lbl_credit_id"
        Me.lbl_credit_id.Size = New System.Drawing.Size(120, 24)
        Me.lbl_credit_id.TabIndex = 30
        Me.lbl_credit_id.Text = ""
        Me.lbl_credit_id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(330, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(2, 24)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = ""
        '
        'lbl_Vip_No
        '
        Me.lbl_Vip_No.Location = New System.Drawing.Point(336, 28)
        Me.lbl_Vip_No.Name = "lbl_Vip_No"
        Me.lbl_Vip_No.Size = New System.Drawing.Size(40, 24)
        Me.lbl_Vip_No.TabIndex = 32
        Me.lbl_Vip_No.Text = "會員"
        Me.lbl_Vip_No.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_vip_id
        '
        Me.lbl_vip_id.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_vip_id.Location = New System.Drawing.Point(376, 28)
        Me.lbl_vip_id.Name = "lbl_vip_id"
        Me.lbl_vip_id.Size = New System.Drawing.Size(116, 24)
        Me.lbl_vip_id.TabIndex = 33
        Me.lbl_vip_id.Text = ""
        Me.lbl_vip_id.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label10.Location = New System.Drawing.Point(0, 54)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(504, 2)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = ""
        '
        'gpb_Order
        '
        Me.gpb_Order.BackColor = System.Drawing.Color.Transparent
        Me.gpb_Order.Controls.Add(Me.Panel6)
        Me.gpb_Order.Controls.Add(Me.Panel5)
        Me.gpb_Order.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_Order.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_Order.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_Order.Location = New System.Drawing.Point(0, 84)
        Me.gpb_Order.Name = "gpb_Order"
        Me.gpb_Order.Size = New System.Drawing.Size(504, 674)
        Me.gpb_Order.TabIndex = 35
        Me.gpb_Order.TabStop = False
        Me.gpb_Order.Text = "點餐"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.gpb_PrdName)
        Me.Panel6.Controls.Add(Me.gpb_PrdClass)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 24)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(498, 577)
        Me.Panel6.TabIndex = 36
        '
        'gpb_PrdClass
        '
        Me.gpb_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdClass.Controls.Add(Me.dgv_PrdClass)
        Me.gpb_PrdClass.Controls.Add(Me.Panel1)
        Me.gpb_PrdClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpb_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdClass.ForeColor = System.Drawing.Color.Blue
        Me.gpb_PrdClass.Location = New System.Drawing.Point(0, 0)
        Me.gpb_PrdClass.Name = "gpb_PrdClass"
        Me.gpb_PrdClass.Size = New System.Drawing.Size(498, 198)
        Me.gpb_PrdClass.TabIndex = 37
        Me.gpb_PrdClass.TabStop = False
        Me.gpb_PrdClass.Text = "餐點類別"
        '
        'gpb_PrdName
        '
        Me.gpb_PrdName.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdName.Controls.Add(Me.dgv_PrdName)
        Me.gpb_PrdName.Controls.Add(Me.dgv_ComboData)
        Me.gpb_PrdName.Controls.Add(Me.Panel2)
        Me.gpb_PrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_PrdName.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdName.ForeColor = System.Drawing.Color.Blue
        Me.gpb_PrdName.Location = New System.Drawing.Point(0, 198)
        Me.gpb_PrdName.Name = "gpb_PrdName"
        Me.gpb_PrdName.Size = New System.Drawing.Size(498, 379)
        Me.gpb_PrdName.TabIndex = 38
        Me.gpb_PrdName.TabStop = False
        Me.gpb_PrdName.Text = "餐點  清單"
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
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_PrdClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdClass.Location = New System.Drawing.Point(3, 24)
        Me.dgv_PrdClass.MultiSelect = False
        Me.dgv_PrdClass.Name = "dgv_PrdClass"
        Me.dgv_PrdClass.ReadOnly = True
        Me.dgv_PrdClass.RowHeadersVisible = False
        Me.dgv_PrdClass.RowTemplate.DividerHeight = 3
        Me.dgv_PrdClass.RowTemplate.Height = 80
        Me.dgv_PrdClass.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdClass.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgv_PrdClass.Size = New System.Drawing.Size(442, 171)
        Me.dgv_PrdClass.TabIndex = 39
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn_PrdClass_Prev)
        Me.Panel1.Controls.Add(Me.btn_PrdClass_Next)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(445, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(50, 171)
        Me.Panel1.TabIndex = 40
        '
        'btn_PrdClass_Prev
        '
        Me.btn_PrdClass_Prev.BackColor = System.Drawing.Color.White
        Me.btn_PrdClass_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdClass_Prev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Prev.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdClass_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdClass_Prev.Name = "btn_PrdClass_Prev"
        Me.btn_PrdClass_Prev.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdClass_Prev.TabIndex = 41
        Me.btn_PrdClass_Prev.Text = "上一頁"
        Me.btn_PrdClass_Prev.UseVisualStyleBackColor = False
        '
        'btn_PrdClass_Next
        '
        Me.btn_PrdClass_Next.BackColor = System.Drawing.Color.White
        Me.btn_PrdClass_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdClass_Next.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Next.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdClass_Next.Location = New System.Drawing.Point(0, 101)
        Me.btn_PrdClass_Next.Name = "btn_PrdClass_Next"
        Me.btn_PrdClass_Next.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdClass_Next.TabIndex = 42
        Me.btn_PrdClass_Next.Text = "下一頁"
        Me.btn_PrdClass_Next.UseVisualStyleBackColor = False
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgv_PrdName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdName.Location = New System.Drawing.Point(3, 24)
        Me.dgv_PrdName.MultiSelect = False
        Me.dgv_PrdName.Name = "dgv_PrdName"
        Me.dgv_PrdName.ReadOnly = True
        Me.dgv_PrdName.RowHeadersVisible = False
        Me.dgv_PrdName.RowTemplate.DividerHeight = 3
        Me.dgv_PrdName.RowTemplate.Height = 80
        Me.dgv_PrdName.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdName.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgv_PrdName.Size = New System.Drawing.Size(442, 352)
        Me.dgv_PrdName.TabIndex = 43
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_ComboData.DefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_ComboData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_ComboData.Location = New System.Drawing.Point(3, 24)
        Me.dgv_ComboData.MultiSelect = False
        Me.dgv_ComboData.Name = "dgv_ComboData"
        Me.dgv_ComboData.ReadOnly = True
        Me.dgv_ComboData.RowHeadersVisible = False
        Me.dgv_ComboData.RowTemplate.DividerHeight = 3
        Me.dgv_ComboData.RowTemplate.Height = 80
        Me.dgv_ComboData.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_ComboData.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgv_ComboData.Size = New System.Drawing.Size(442, 352)
        Me.dgv_ComboData.TabIndex = 44
        Me.dgv_ComboData.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btn_PrdName_Prev)
        Me.Panel2.Controls.Add(Me.btn_Change)
        Me.Panel2.Controls.Add(Me.btn_PrdName_Next)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(445, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(50, 352)
        Me.Panel2.TabIndex = 45
        '
        'btn_PrdName_Prev
        '
        Me.btn_PrdName_Prev.BackColor = System.Drawing.Color.White
        Me.btn_PrdName_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdName_Prev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdName_Prev.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdName_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdName_Prev.Name = "btn_PrdName_Prev"
        Me.btn_PrdName_Prev.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdName_Prev.TabIndex = 46
        Me.btn_PrdName_Prev.Text = "上一頁"
        Me.btn_PrdName_Prev.UseVisualStyleBackColor = False
        '
        'btn_Change
        '
        Me.btn_Change.BackColor = System.Drawing.Color.White
        Me.btn_Change.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Change.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Change.Visible = False
        Me.btn_Change.Location = New System.Drawing.Point(0, 120)
        Me.btn_Change.Name = "btn_Change"
        Me.btn_Change.Size = New System.Drawing.Size(50, 70)
        Me.btn_Change.TabIndex = 47
        Me.btn_Change.Text = "套餐內容"
        Me.btn_Change.UseVisualStyleBackColor = False
        '
        'btn_PrdName_Next
        '
        Me.btn_PrdName_Next.BackColor = System.Drawing.Color.White
        Me.btn_PrdName_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdName_Next.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdName_Next.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdName_Next.Location = New System.Drawing.Point(0, 282)
        Me.btn_PrdName_Next.Name = "btn_PrdName_Next"
        Me.btn_PrdName_Next.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdName_Next.TabIndex = 48
        Me.btn_PrdName_Next.Text = "下一頁"
        Me.btn_PrdName_Next.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.lbl_OrderMsg)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.chk_UnderGround)
        Me.Panel5.Controls.Add(Me.chk_Outside)
        Me.Panel5.Controls.Add(Me.chk_OutsideSend)
        Me.Panel5.Controls.Add(Me.btn_Add)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.btn_SellOut)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel5.Location = New System.Drawing.Point(3, 601)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(498, 70)
        Me.Panel5.TabIndex = 49
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label22.Location = New System.Drawing.Point(0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(498, 2)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = ""
        '
        'lbl_OrderMsg
        '
        Me.lbl_OrderMsg.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_OrderMsg.ForeColor = System.Drawing.Color.Blue
        Me.lbl_OrderMsg.Location = New System.Drawing.Point(2, 6)
        Me.lbl_OrderMsg.Name = "lbl_OrderMsg"
        Me.lbl_OrderMsg.Size = New System.Drawing.Size(270, 58)
        Me.lbl_OrderMsg.TabIndex = 51
        Me.lbl_OrderMsg.Text = "您尚未點選任何餐點"
        Me.lbl_OrderMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Location = New System.Drawing.Point(276, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(2, 58)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = ""
        '
        'chk_UnderGround
        '
        Me.chk_UnderGround.AutoSize = True
        Me.chk_UnderGround.Location = New System.Drawing.Point(284, 10)
        Me.chk_UnderGround.Name = "chk_UnderGround"
        Me.chk_UnderGround.Size = New System.Drawing.Size(74, 24)
        Me.chk_UnderGround.TabIndex = 53
        Me.chk_UnderGround.Text = "不出單"
        Me.chk_UnderGround.UseVisualStyleBackColor = True
        '
        'chk_Outside
        '
        Me.chk_Outside.AutoSize = True
        Me.chk_Outside.Visible = False
        Me.chk_Outside.Location = New System.Drawing.Point(284, 38)
        Me.chk_Outside.Name = "chk_Outside"
        Me.chk_Outside.Size = New System.Drawing.Size(58, 24)
        Me.chk_Outside.TabIndex = 54
        Me.chk_Outside.Text = "外帶"
        Me.chk_Outside.UseVisualStyleBackColor = True
        '
        'chk_OutsideSend
        '
        Me.chk_OutsideSend.AutoSize = True
        Me.chk_OutsideSend.Visible = False
        Me.chk_OutsideSend.Location = New System.Drawing.Point(342, 38)
        Me.chk_OutsideSend.Name = "chk_OutsideSend"
        Me.chk_OutsideSend.Size = New System.Drawing.Size(58, 24)
        Me.chk_OutsideSend.TabIndex = 55
        Me.chk_OutsideSend.Text = "外送"
        Me.chk_OutsideSend.UseVisualStyleBackColor = True
        '
        'btn_Add
        '
        Me.btn_Add.BackColor = System.Drawing.Color.White
        Me.btn_Add.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Add.Visible = False
        Me.btn_Add.Location = New System.Drawing.Point(362, 6)
        Me.btn_Add.Name = "btn_Add"
        Me.btn_Add.Size = New System.Drawing.Size(60, 58)
        Me.btn_Add.TabIndex = 56
        Me.btn_Add.Text = "加點"
        Me.btn_Add.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.Location = New System.Drawing.Point(420, 6)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(2, 58)
        Me.Label15.TabIndex = 57
        Me.Label15.Text = ""
        '
        'btn_SellOut
        '
        Me.btn_SellOut.BackColor = System.Drawing.Color.White
        Me.btn_SellOut.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_SellOut.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_SellOut.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn_SellOut.Location = New System.Drawing.Point(426, 6)
        Me.btn_SellOut.Name = "btn_SellOut"
        Me.btn_SellOut.Size = New System.Drawing.Size(66, 58)
        Me.btn_SellOut.TabIndex = 58
        Me.btn_SellOut.Text = "售完"
        Me.btn_SellOut.UseVisualStyleBackColor = False
        '
        'gpb_OrderChange
        '
        Me.gpb_OrderChange.BackColor = System.Drawing.Color.Transparent
        Me.gpb_OrderChange.Controls.Add(Me.Panel7)
        Me.gpb_OrderChange.Controls.Add(Me.Panel3)
        Me.gpb_OrderChange.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_OrderChange.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_OrderChange.Location = New System.Drawing.Point(0, 84)
        Me.gpb_OrderChange.Name = "gpb_OrderChange"
        Me.gpb_OrderChange.Size = New System.Drawing.Size(504, 674)
        Me.gpb_OrderChange.TabIndex = 59
        Me.gpb_OrderChange.TabStop = False
        Me.gpb_OrderChange.Text = "換餐"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.gpb_PrdName_OC)
        Me.Panel7.Controls.Add(Me.gpb_PrdClass_OC)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 24)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(498, 577)
        Me.Panel7.TabIndex = 60
        '
        'gpb_PrdClass_OC
        '
        Me.gpb_PrdClass_OC.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdClass_OC.Controls.Add(Me.dgv_PrdClass_OC)
        Me.gpb_PrdClass_OC.Controls.Add(Me.Panel9)
        Me.gpb_PrdClass_OC.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpb_PrdClass_OC.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdClass_OC.ForeColor = System.Drawing.Color.Blue
        Me.gpb_PrdClass_OC.Location = New System.Drawing.Point(0, 0)
        Me.gpb_PrdClass_OC.Name = "gpb_PrdClass_OC"
        Me.gpb_PrdClass_OC.Size = New System.Drawing.Size(498, 198)
        Me.gpb_PrdClass_OC.TabIndex = 61
        Me.gpb_PrdClass_OC.TabStop = False
        Me.gpb_PrdClass_OC.Text = "餐點類別"
        '
        'gpb_PrdName_OC
        '
        Me.gpb_PrdName_OC.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdName_OC.Controls.Add(Me.dgv_PrdName_OC)
        Me.gpb_PrdName_OC.Controls.Add(Me.Panel8)
        Me.gpb_PrdName_OC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_PrdName_OC.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdName_OC.ForeColor = System.Drawing.Color.Blue
        Me.gpb_PrdName_OC.Location = New System.Drawing.Point(0, 198)
        Me.gpb_PrdName_OC.Name = "gpb_PrdName_OC"
        Me.gpb_PrdName_OC.Size = New System.Drawing.Size(498, 379)
        Me.gpb_PrdName_OC.TabIndex = 62
        Me.gpb_PrdName_OC.TabStop = False
        Me.gpb_PrdName_OC.Text = "餐點  清單"
        '
        'dgv_PrdClass_OC
        '
        Me.dgv_PrdClass_OC.AllowUserToAddRows = False
        Me.dgv_PrdClass_OC.AllowUserToDeleteRows = False
        Me.dgv_PrdClass_OC.AllowUserToResizeColumns = False
        Me.dgv_PrdClass_OC.AllowUserToResizeRows = False
        Me.dgv_PrdClass_OC.BackgroundColor = System.Drawing.Color.White
        Me.dgv_PrdClass_OC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_PrdClass_OC.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass_OC.DefaultCellStyle = DataGridViewCellStyle4
        Me.dgv_PrdClass_OC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdClass_OC.Location = New System.Drawing.Point(3, 24)
        Me.dgv_PrdClass_OC.MultiSelect = False
        Me.dgv_PrdClass_OC.Name = "dgv_PrdClass_OC"
        Me.dgv_PrdClass_OC.ReadOnly = True
        Me.dgv_PrdClass_OC.RowHeadersVisible = False
        Me.dgv_PrdClass_OC.RowTemplate.DividerHeight = 3
        Me.dgv_PrdClass_OC.RowTemplate.Height = 80
        Me.dgv_PrdClass_OC.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdClass_OC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgv_PrdClass_OC.Size = New System.Drawing.Size(442, 171)
        Me.dgv_PrdClass_OC.TabIndex = 63
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.btn_PrdClass_Prev_OC)
        Me.Panel9.Controls.Add(Me.btn_PrdClass_Next_OC)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel9.Location = New System.Drawing.Point(445, 24)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(50, 171)
        Me.Panel9.TabIndex = 64
        '
        'btn_PrdClass_Prev_OC
        '
        Me.btn_PrdClass_Prev_OC.BackColor = System.Drawing.Color.White
        Me.btn_PrdClass_Prev_OC.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdClass_Prev_OC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Prev_OC.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdClass_Prev_OC.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdClass_Prev_OC.Name = "btn_PrdClass_Prev_OC"
        Me.btn_PrdClass_Prev_OC.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdClass_Prev_OC.TabIndex = 65
        Me.btn_PrdClass_Prev_OC.Text = "上一頁"
        Me.btn_PrdClass_Prev_OC.UseVisualStyleBackColor = False
        '
        'btn_PrdClass_Next_OC
        '
        Me.btn_PrdClass_Next_OC.BackColor = System.Drawing.Color.White
        Me.btn_PrdClass_Next_OC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdClass_Next_OC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Next_OC.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdClass_Next_OC.Location = New System.Drawing.Point(0, 101)
        Me.btn_PrdClass_Next_OC.Name = "btn_PrdClass_Next_OC"
        Me.btn_PrdClass_Next_OC.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdClass_Next_OC.TabIndex = 66
        Me.btn_PrdClass_Next_OC.Text = "下一頁"
        Me.btn_PrdClass_Next_OC.UseVisualStyleBackColor = False
        '
        'dgv_PrdName_OC
        '
        Me.dgv_PrdName_OC.AllowUserToAddRows = False
        Me.dgv_PrdName_OC.AllowUserToDeleteRows = False
        Me.dgv_PrdName_OC.AllowUserToResizeColumns = False
        Me.dgv_PrdName_OC.AllowUserToResizeRows = False
        Me.dgv_PrdName_OC.BackgroundColor = System.Drawing.Color.White
        Me.dgv_PrdName_OC.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_PrdName_OC.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdName_OC.DefaultCellStyle = DataGridViewCellStyle5
        Me.dgv_PrdName_OC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdName_OC.Location = New System.Drawing.Point(3, 24)
        Me.dgv_PrdName_OC.MultiSelect = False
        Me.dgv_PrdName_OC.Name = "dgv_PrdName_OC"
        Me.dgv_PrdName_OC.ReadOnly = True
        Me.dgv_PrdName_OC.RowHeadersVisible = False
        Me.dgv_PrdName_OC.RowTemplate.DividerHeight = 3
        Me.dgv_PrdName_OC.RowTemplate.Height = 80
        Me.dgv_PrdName_OC.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdName_OC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgv_PrdName_OC.Size = New System.Drawing.Size(442, 352)
        Me.dgv_PrdName_OC.TabIndex = 67
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.btn_PrdName_Prev_OC)
        Me.Panel8.Controls.Add(Me.btn_PrdName_Next_OC)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Location = New System.Drawing.Point(445, 24)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(50, 352)
        Me.Panel8.TabIndex = 68
        '
        'btn_PrdName_Prev_OC
        '
        Me.btn_PrdName_Prev_OC.BackColor = System.Drawing.Color.White
        Me.btn_PrdName_Prev_OC.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdName_Prev_OC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdName_Prev_OC.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdName_Prev_OC.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdName_Prev_OC.Name = "btn_PrdName_Prev_OC"
        Me.btn_PrdName_Prev_OC.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdName_Prev_OC.TabIndex = 69
        Me.btn_PrdName_Prev_OC.Text = "上一頁"
        Me.btn_PrdName_Prev_OC.UseVisualStyleBackColor = False
        '
        'btn_PrdName_Next_OC
        '
        Me.btn_PrdName_Next_OC.BackColor = System.Drawing.Color.White
        Me.btn_PrdName_Next_OC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdName_Next_OC.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdName_Next_OC.Font = New System.Drawing.Font("微軟正黑體", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrdName_Next_OC.Location = New System.Drawing.Point(0, 282)
        Me.btn_PrdName_Next_OC.Name = "btn_PrdName_Next_OC"
        Me.btn_PrdName_Next_OC.Size = New System.Drawing.Size(50, 70)
        Me.btn_PrdName_Next_OC.TabIndex = 70
        Me.btn_PrdName_Next_OC.Text = "下一頁"
        Me.btn_PrdName_Next_OC.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label23)
        Me.Panel3.Controls.Add(Me.lbl_OrderMsg_OC)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.chk_UnderGround_OC)
        Me.Panel3.Controls.Add(Me.chk_OutSide_OC)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.btn_OrderChange)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(3, 601)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(498, 70)
        Me.Panel3.TabIndex = 71
        '
        'Label23
        '
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(498, 2)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = ""
        '
        'lbl_OrderMsg_OC
        '
        Me.lbl_OrderMsg_OC.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_OrderMsg_OC.ForeColor = System.Drawing.Color.Blue
        Me.lbl_OrderMsg_OC.Location = New System.Drawing.Point(2, 6)
        Me.lbl_OrderMsg_OC.Name = "lbl_OrderMsg_OC"
        Me.lbl_OrderMsg_OC.Size = New System.Drawing.Size(270, 58)
        Me.lbl_OrderMsg_OC.TabIndex = 73
        Me.lbl_OrderMsg_OC.Text = "您尚未點選任何餐點"
        Me.lbl_OrderMsg_OC.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Location = New System.Drawing.Point(276, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(2, 58)
        Me.Label12.TabIndex = 74
        Me.Label12.Text = ""
        '
        'chk_UnderGround_OC
        '
        Me.chk_UnderGround_OC.AutoSize = True
        Me.chk_UnderGround_OC.Location = New System.Drawing.Point(284, 10)
        Me.chk_UnderGround_OC.Name = "chk_UnderGround_OC"
        Me.chk_UnderGround_OC.Size = New System.Drawing.Size(74, 24)
        Me.chk_UnderGround_OC.TabIndex = 75
        Me.chk_UnderGround_OC.Text = "不出單"
        Me.chk_UnderGround_OC.UseVisualStyleBackColor = True
        '
        'chk_OutSide_OC
        '
        Me.chk_OutSide_OC.AutoSize = True
        Me.chk_OutSide_OC.Location = New System.Drawing.Point(284, 38)
        Me.chk_OutSide_OC.Name = "chk_OutSide_OC"
        Me.chk_OutSide_OC.Size = New System.Drawing.Size(58, 24)
        Me.chk_OutSide_OC.TabIndex = 76
        Me.chk_OutSide_OC.Text = "外帶"
        Me.chk_OutSide_OC.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Location = New System.Drawing.Point(362, 6)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(2, 58)
        Me.Label16.TabIndex = 77
        Me.Label16.Text = ""
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Location = New System.Drawing.Point(490, 6)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(2, 58)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = ""
        '
        'btn_OrderChange
        '
        Me.btn_OrderChange.BackColor = System.Drawing.Color.White
        Me.btn_OrderChange.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_OrderChange.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OrderChange.ForeColor = System.Drawing.Color.DarkGreen
        Me.btn_OrderChange.Location = New System.Drawing.Point(370, 6)
        Me.btn_OrderChange.Name = "btn_OrderChange"
        Me.btn_OrderChange.Size = New System.Drawing.Size(114, 58)
        Me.btn_OrderChange.TabIndex = 79
        Me.btn_OrderChange.Text = "換餐"
        Me.btn_OrderChange.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        '
        'check_AC
        '
        Me.check_AC.Enabled = True
        Me.check_AC.Interval = 1800000
        '
        'fm_Order
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(504, 758)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpb_Order)
        Me.Controls.Add(Me.gpb_OrderChange)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel10)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fm_Order"
        Me.Text = "fm_Order"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        CType(Me.dgv_PrdName_OC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        CType(Me.dgv_PrdClass_OC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb_PrdName_OC.ResumeLayout(False)
        Me.gpb_PrdClass_OC.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.gpb_OrderChange.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dgv_ComboData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_PrdName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpb_PrdName.ResumeLayout(False)
        Me.gpb_PrdClass.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.gpb_Order.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents dgv_PrdClass As System.Windows.Forms.DataGridView
    Friend WithEvents gpb_PrdClass As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents gpb_PrdName As System.Windows.Forms.GroupBox
    Friend WithEvents dgv_PrdName As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgv_ComboData As System.Windows.Forms.DataGridView
    Friend WithEvents chk_Outside As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Add As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lbl_OrderMsg As System.Windows.Forms.Label
    Friend WithEvents gpb_Order As System.Windows.Forms.GroupBox
    Friend WithEvents gpb_OrderChange As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lbl_OrderMsg_OC As System.Windows.Forms.Label
    Friend WithEvents btn_OrderChange As System.Windows.Forms.Button
    Friend WithEvents gpb_PrdName_OC As System.Windows.Forms.GroupBox
    Friend WithEvents dgv_PrdName_OC As System.Windows.Forms.DataGridView
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents gpb_PrdClass_OC As System.Windows.Forms.GroupBox
    Friend WithEvents dgv_PrdClass_OC As System.Windows.Forms.DataGridView
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents chk_UnderGround As System.Windows.Forms.CheckBox
    Friend WithEvents chk_UnderGround_OC As System.Windows.Forms.CheckBox
    Friend WithEvents chk_OutSide_OC As System.Windows.Forms.CheckBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents chk_OutsideSend As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_PrdClass_Next As System.Windows.Forms.Button
    Friend WithEvents btn_PrdClass_Prev As System.Windows.Forms.Button
    Friend WithEvents btn_PrdName_Next As System.Windows.Forms.Button
    Friend WithEvents btn_PrdName_Prev As System.Windows.Forms.Button
    Friend WithEvents btn_Change As System.Windows.Forms.Button
    Friend WithEvents btn_PrdClass_Next_OC As System.Windows.Forms.Button
    Friend WithEvents btn_PrdClass_Prev_OC As System.Windows.Forms.Button
    Friend WithEvents btn_PrdName_Next_OC As System.Windows.Forms.Button
    Friend WithEvents btn_PrdName_Prev_OC As System.Windows.Forms.Button
    Friend WithEvents btn_SellOut As System.Windows.Forms.Button
    Friend WithEvents lbl_RCPT_Number As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lbl_Vip_No As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
