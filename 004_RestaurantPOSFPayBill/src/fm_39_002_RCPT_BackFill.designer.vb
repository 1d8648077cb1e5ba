Partial Class fm_39_002_RCPT_BackFill
    Inherits System.Windows.Forms.Form

    'NOTE: 下列程序為 Windows Form 設計工具所需要的
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_39_002_RCPT_BackFill))
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle126 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle127 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle128 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle129 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle130 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle131 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle133 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle134 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle135 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle117 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle118 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle119 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle120 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblRecCnt = New System.Windows.Forms.Label()
        Me.lblCounterNo = New System.Windows.Forms.Label()
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btn_EditEndTime = New System.Windows.Forms.Button()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.UPDATE_NUM = New System.Windows.Forms.Button()
        Me.btnChkNext = New System.Windows.Forms.Button()
        Me.btnCmdEty = New System.Windows.Forms.Button()
        Me.btn_nonumber = New System.Windows.Forms.Button()
        Me.BTN_ALL = New System.Windows.Forms.Button()
        Me.BTN_JUMP_NUMBER = New System.Windows.Forms.Button()
        Me.btnNOVoid = New System.Windows.Forms.Button()
        Me.btnChkRepeat = New System.Windows.Forms.Button()
        Me.btnCheck = New System.Windows.Forms.Button()
        Me.btnVoid = New System.Windows.Forms.Button()
        Me.btn_Recover = New System.Windows.Forms.Button()
        Me.btn_Qry = New System.Windows.Forms.Button()
        Me.gpb_MtrDef = New System.Windows.Forms.GroupBox()
        Me.grd_TranMas2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grd_TranMas1 = New System.Windows.Forms.DataGridView()
        Me.MACHINE_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCPT_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.END_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CREDIT_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_TAX_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_TAX_FREE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DISC_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCPT_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCPT_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INVALID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COUNTER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DESCPT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHIFT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHIFT_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.M_TABLE_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S_TABLE_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUR_ORDER_TIMES = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSTOMER_MNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STN_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAYMENT_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CREDIT_CARD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COMPANY_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRINT_RCPT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FINISHED = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DELIVER_ADDR = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.REQ_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DELIVER_PHONE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUSTOMER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.REMARKS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VIP_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.gpb_MtrDef.SuspendLayout()
        CType(Me.grd_TranMas2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_TranMas1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(42, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(931, 35)
        Me.Panel3.TabIndex = 219
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(42, 710)
        Me.Panel5.TabIndex = 221
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 710)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(973, 50)
        Me.Panel4.TabIndex = 220
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(973, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(43, 760)
        Me.Panel6.TabIndex = 222
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lblRecCnt)
        Me.Panel1.Controls.Add(Me.lblCounterNo)
        Me.Panel1.Controls.Add(Me.lbl_Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(42, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(931, 53)
        Me.Panel1.TabIndex = 223
        '
        'lblRecCnt
        '
        Me.lblRecCnt.AutoSize = True
        Me.lblRecCnt.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblRecCnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRecCnt.Location = New System.Drawing.Point(13, 20)
        Me.lblRecCnt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblRecCnt.Name = "lblRecCnt"
        Me.lblRecCnt.Size = New System.Drawing.Size(56, 19)
        Me.lblRecCnt.TabIndex = 71
        Me.lblRecCnt.Text = "共 0 筆"
        '
        'lblCounterNo
        '
        Me.lblCounterNo.AutoSize = True
        Me.lblCounterNo.Font = New System.Drawing.Font("微軟正黑體", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblCounterNo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblCounterNo.Location = New System.Drawing.Point(14, 3)
        Me.lblCounterNo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCounterNo.Name = "lblCounterNo"
        Me.lblCounterNo.Size = New System.Drawing.Size(98, 19)
        Me.lblCounterNo.TabIndex = 70
        Me.lblCounterNo.Text = "收銀機　- 01"
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(931, 53)
        Me.lbl_Title.TabIndex = 19
        Me.lbl_Title.Text = "發 票 回 填 作 業"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_EditEndTime)
        Me.Panel7.Controls.Add(Me.btn_End)
        Me.Panel7.Controls.Add(Me.btnDel)
        Me.Panel7.Controls.Add(Me.UPDATE_NUM)
        Me.Panel7.Controls.Add(Me.btnChkNext)
        Me.Panel7.Controls.Add(Me.btnCmdEty)
        Me.Panel7.Controls.Add(Me.btn_nonumber)
        Me.Panel7.Controls.Add(Me.BTN_ALL)
        Me.Panel7.Controls.Add(Me.BTN_JUMP_NUMBER)
        Me.Panel7.Controls.Add(Me.btnNOVoid)
        Me.Panel7.Controls.Add(Me.btnChkRepeat)
        Me.Panel7.Controls.Add(Me.btnCheck)
        Me.Panel7.Controls.Add(Me.btnVoid)
        Me.Panel7.Controls.Add(Me.btn_Recover)
        Me.Panel7.Controls.Add(Me.btn_Qry)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(42, 625)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 85)
        Me.Panel7.TabIndex = 225
        '
        'btn_EditEndTime
        '
        Me.btn_EditEndTime.AutoSize = True
        Me.btn_EditEndTime.BackColor = System.Drawing.Color.White
        Me.btn_EditEndTime.BackgroundImage = CType(resources.GetObject("btn_EditEndTime.BackgroundImage"), System.Drawing.Image)
        Me.btn_EditEndTime.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_EditEndTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_EditEndTime.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_EditEndTime.Location = New System.Drawing.Point(756, 4)
        Me.btn_EditEndTime.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_EditEndTime.Name = "btn_EditEndTime"
        Me.btn_EditEndTime.Size = New System.Drawing.Size(118, 36)
        Me.btn_EditEndTime.TabIndex = 224
        Me.btn_EditEndTime.UseVisualStyleBackColor = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(756, 40)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 221
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'btnDel
        '
        Me.btnDel.AutoSize = True
        Me.btnDel.BackColor = System.Drawing.Color.White
        Me.btnDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDel.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnDel.Image = CType(resources.GetObject("btnDel.Image"), System.Drawing.Image)
        Me.btnDel.Location = New System.Drawing.Point(756, 0)
        Me.btnDel.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(122, 43)
        Me.btnDel.TabIndex = 82
        Me.btnDel.UseVisualStyleBackColor = False
        Me.btnDel.Visible = False
        '
        'UPDATE_NUM
        '
        Me.UPDATE_NUM.AutoSize = True
        Me.UPDATE_NUM.BackColor = System.Drawing.Color.White
        Me.UPDATE_NUM.BackgroundImage = CType(resources.GetObject("UPDATE_NUM.BackgroundImage"), System.Drawing.Image)
        Me.UPDATE_NUM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.UPDATE_NUM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UPDATE_NUM.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.UPDATE_NUM.Location = New System.Drawing.Point(630, 43)
        Me.UPDATE_NUM.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.UPDATE_NUM.Name = "UPDATE_NUM"
        Me.UPDATE_NUM.Size = New System.Drawing.Size(118, 36)
        Me.UPDATE_NUM.TabIndex = 223
        Me.UPDATE_NUM.UseVisualStyleBackColor = False
        '
        'btnChkNext
        '
        Me.btnChkNext.AutoSize = True
        Me.btnChkNext.BackColor = System.Drawing.Color.White
        Me.btnChkNext.BackgroundImage = CType(resources.GetObject("btnChkNext.BackgroundImage"), System.Drawing.Image)
        Me.btnChkNext.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChkNext.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnChkNext.Location = New System.Drawing.Point(505, 43)
        Me.btnChkNext.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnChkNext.Name = "btnChkNext"
        Me.btnChkNext.Size = New System.Drawing.Size(118, 36)
        Me.btnChkNext.TabIndex = 90
        Me.btnChkNext.UseVisualStyleBackColor = False
        '
        'btnCmdEty
        '
        Me.btnCmdEty.AutoSize = True
        Me.btnCmdEty.BackColor = System.Drawing.Color.White
        Me.btnCmdEty.BackgroundImage = CType(resources.GetObject("btnCmdEty.BackgroundImage"), System.Drawing.Image)
        Me.btnCmdEty.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCmdEty.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCmdEty.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCmdEty.Location = New System.Drawing.Point(630, 4)
        Me.btnCmdEty.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnCmdEty.Name = "btnCmdEty"
        Me.btnCmdEty.Size = New System.Drawing.Size(118, 36)
        Me.btnCmdEty.TabIndex = 89
        Me.btnCmdEty.UseVisualStyleBackColor = False
        '
        'btn_nonumber
        '
        Me.btn_nonumber.AutoSize = True
        Me.btn_nonumber.BackColor = System.Drawing.Color.White
        Me.btn_nonumber.BackgroundImage = CType(resources.GetObject("btn_nonumber.BackgroundImage"), System.Drawing.Image)
        Me.btn_nonumber.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_nonumber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_nonumber.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_nonumber.Location = New System.Drawing.Point(380, 43)
        Me.btn_nonumber.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_nonumber.Name = "btn_nonumber"
        Me.btn_nonumber.Size = New System.Drawing.Size(118, 36)
        Me.btn_nonumber.TabIndex = 88
        Me.btn_nonumber.UseVisualStyleBackColor = False
        '
        'BTN_ALL
        '
        Me.BTN_ALL.AutoSize = True
        Me.BTN_ALL.BackColor = System.Drawing.Color.White
        Me.BTN_ALL.BackgroundImage = CType(resources.GetObject("BTN_ALL.BackgroundImage"), System.Drawing.Image)
        Me.BTN_ALL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_ALL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ALL.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BTN_ALL.Location = New System.Drawing.Point(130, 43)
        Me.BTN_ALL.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BTN_ALL.Name = "BTN_ALL"
        Me.BTN_ALL.Size = New System.Drawing.Size(118, 36)
        Me.BTN_ALL.TabIndex = 87
        Me.BTN_ALL.UseVisualStyleBackColor = False
        '
        'BTN_JUMP_NUMBER
        '
        Me.BTN_JUMP_NUMBER.AutoSize = True
        Me.BTN_JUMP_NUMBER.BackColor = System.Drawing.Color.White
        Me.BTN_JUMP_NUMBER.BackgroundImage = CType(resources.GetObject("BTN_JUMP_NUMBER.BackgroundImage"), System.Drawing.Image)
        Me.BTN_JUMP_NUMBER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTN_JUMP_NUMBER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_JUMP_NUMBER.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.BTN_JUMP_NUMBER.Location = New System.Drawing.Point(255, 43)
        Me.BTN_JUMP_NUMBER.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.BTN_JUMP_NUMBER.Name = "BTN_JUMP_NUMBER"
        Me.BTN_JUMP_NUMBER.Size = New System.Drawing.Size(118, 36)
        Me.BTN_JUMP_NUMBER.TabIndex = 86
        Me.BTN_JUMP_NUMBER.UseVisualStyleBackColor = False
        '
        'btnNOVoid
        '
        Me.btnNOVoid.AutoSize = True
        Me.btnNOVoid.BackColor = System.Drawing.Color.White
        Me.btnNOVoid.BackgroundImage = CType(resources.GetObject("btnNOVoid.BackgroundImage"), System.Drawing.Image)
        Me.btnNOVoid.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnNOVoid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNOVoid.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnNOVoid.Location = New System.Drawing.Point(380, 4)
        Me.btnNOVoid.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnNOVoid.Name = "btnNOVoid"
        Me.btnNOVoid.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.btnNOVoid.Size = New System.Drawing.Size(118, 36)
        Me.btnNOVoid.TabIndex = 85
        Me.btnNOVoid.UseVisualStyleBackColor = False
        '
        'btnChkRepeat
        '
        Me.btnChkRepeat.AutoSize = True
        Me.btnChkRepeat.BackColor = System.Drawing.Color.White
        Me.btnChkRepeat.BackgroundImage = CType(resources.GetObject("btnChkRepeat.BackgroundImage"), System.Drawing.Image)
        Me.btnChkRepeat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnChkRepeat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnChkRepeat.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnChkRepeat.Location = New System.Drawing.Point(5, 43)
        Me.btnChkRepeat.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnChkRepeat.Name = "btnChkRepeat"
        Me.btnChkRepeat.Size = New System.Drawing.Size(118, 36)
        Me.btnChkRepeat.TabIndex = 84
        Me.btnChkRepeat.UseVisualStyleBackColor = False
        '
        'btnCheck
        '
        Me.btnCheck.AutoSize = True
        Me.btnCheck.BackColor = System.Drawing.Color.White
        Me.btnCheck.BackgroundImage = CType(resources.GetObject("btnCheck.BackgroundImage"), System.Drawing.Image)
        Me.btnCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCheck.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnCheck.Location = New System.Drawing.Point(505, 4)
        Me.btnCheck.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(118, 36)
        Me.btnCheck.TabIndex = 83
        Me.btnCheck.UseVisualStyleBackColor = False
        '
        'btnVoid
        '
        Me.btnVoid.AutoSize = True
        Me.btnVoid.BackColor = System.Drawing.Color.White
        Me.btnVoid.BackgroundImage = CType(resources.GetObject("btnVoid.BackgroundImage"), System.Drawing.Image)
        Me.btnVoid.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVoid.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVoid.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btnVoid.Location = New System.Drawing.Point(255, 4)
        Me.btnVoid.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(118, 36)
        Me.btnVoid.TabIndex = 81
        Me.btnVoid.UseVisualStyleBackColor = False
        '
        'btn_Recover
        '
        Me.btn_Recover.AutoSize = True
        Me.btn_Recover.BackColor = System.Drawing.Color.White
        Me.btn_Recover.BackgroundImage = CType(resources.GetObject("btn_Recover.BackgroundImage"), System.Drawing.Image)
        Me.btn_Recover.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_Recover.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Recover.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Recover.Location = New System.Drawing.Point(130, 4)
        Me.btn_Recover.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Recover.Name = "btn_Recover"
        Me.btn_Recover.Size = New System.Drawing.Size(118, 36)
        Me.btn_Recover.TabIndex = 80
        Me.btn_Recover.UseVisualStyleBackColor = False
        '
        'btn_Qry
        '
        Me.btn_Qry.AutoSize = True
        Me.btn_Qry.BackColor = System.Drawing.Color.White
        Me.btn_Qry.BackgroundImage = CType(resources.GetObject("btn_Qry.BackgroundImage"), System.Drawing.Image)
        Me.btn_Qry.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Qry.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Qry.Location = New System.Drawing.Point(5, 4)
        Me.btn_Qry.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.btn_Qry.Name = "btn_Qry"
        Me.btn_Qry.Size = New System.Drawing.Size(118, 36)
        Me.btn_Qry.TabIndex = 2
        Me.btn_Qry.UseVisualStyleBackColor = False
        '
        'gpb_MtrDef
        '
        Me.gpb_MtrDef.BackColor = System.Drawing.Color.Transparent
        Me.gpb_MtrDef.Controls.Add(Me.grd_TranMas2)
        Me.gpb_MtrDef.Controls.Add(Me.grd_TranMas1)
        Me.gpb_MtrDef.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_MtrDef.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_MtrDef.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gpb_MtrDef.Location = New System.Drawing.Point(42, 88)
        Me.gpb_MtrDef.Margin = New System.Windows.Forms.Padding(2)
        Me.gpb_MtrDef.Name = "gpb_MtrDef"
        Me.gpb_MtrDef.Padding = New System.Windows.Forms.Padding(2)
        Me.gpb_MtrDef.Size = New System.Drawing.Size(931, 537)
        Me.gpb_MtrDef.TabIndex = 226
        Me.gpb_MtrDef.TabStop = False
        Me.gpb_MtrDef.Text = "查詢條件"
        '
        'grd_TranMas2
        '
        Me.grd_TranMas2.AllowUserToAddRows = False
        Me.grd_TranMas2.AllowUserToDeleteRows = False
        Me.grd_TranMas2.AllowUserToOrderColumns = True
        Me.grd_TranMas2.AllowUserToResizeColumns = False
        Me.grd_TranMas2.AllowUserToResizeRows = False
        Me.grd_TranMas2.BackgroundColor = System.Drawing.Color.White
        Me.grd_TranMas2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle121.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle121.BackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle121.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle121.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle121.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle121.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle121.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TranMas2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle121
        Me.grd_TranMas2.ColumnHeadersHeight = 30
        Me.grd_TranMas2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41})
        Me.grd_TranMas2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_TranMas2.GridColor = System.Drawing.SystemColors.ButtonShadow
        Me.grd_TranMas2.Location = New System.Drawing.Point(277, 28)
        Me.grd_TranMas2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.grd_TranMas2.Name = "grd_TranMas2"
        Me.grd_TranMas2.ReadOnly = True
        Me.grd_TranMas2.RowHeadersVisible = False
        Me.grd_TranMas2.RowTemplate.Height = 30
        Me.grd_TranMas2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_TranMas2.Size = New System.Drawing.Size(652, 507)
        Me.grd_TranMas2.TabIndex = 76
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "MACHINE_NO"
        DataGridViewCellStyle122.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle122.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle122
        Me.DataGridViewTextBoxColumn1.HeaderText = "機號"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RCPT_NUMBER"
        DataGridViewCellStyle123.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle123.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle123
        Me.DataGridViewTextBoxColumn2.HeaderText = "發票號碼"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Visible = False
        Me.DataGridViewTextBoxColumn2.Width = 150
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "END_TIME"
        DataGridViewCellStyle124.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle124.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle124.Format = "yyyy/MM/dd HH:mm:ss"
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle124
        Me.DataGridViewTextBoxColumn3.HeaderText = "結帳時間"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Visible = False
        Me.DataGridViewTextBoxColumn3.Width = 180
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle125.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle125.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle125.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle125.Format = "0.#"
        DataGridViewCellStyle125.NullValue = "0"
        Me.DataGridViewTextBoxColumn13.DefaultCellStyle = DataGridViewCellStyle125
        Me.DataGridViewTextBoxColumn13.HeaderText = "總消費"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle126.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle126.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle126.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle126.Format = "0.#"
        DataGridViewCellStyle126.NullValue = "0"
        Me.DataGridViewTextBoxColumn10.DefaultCellStyle = DataGridViewCellStyle126
        Me.DataGridViewTextBoxColumn10.HeaderText = "服務費"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 80
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle127.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle127.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle127.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle127.Format = "0.#"
        DataGridViewCellStyle127.NullValue = "0"
        Me.DataGridViewTextBoxColumn11.DefaultCellStyle = DataGridViewCellStyle127
        Me.DataGridViewTextBoxColumn11.HeaderText = "優惠額"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 80
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle128.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle128.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle128.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle128.Format = "0.#"
        Me.DataGridViewTextBoxColumn14.DefaultCellStyle = DataGridViewCellStyle128
        Me.DataGridViewTextBoxColumn14.HeaderText = "信用卡"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 80
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle129.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle129.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle129.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle129.Format = "0.#"
        DataGridViewCellStyle129.NullValue = "0"
        Me.DataGridViewTextBoxColumn15.DefaultCellStyle = DataGridViewCellStyle129
        Me.DataGridViewTextBoxColumn15.HeaderText = "餐券"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "CREDIT_MON"
        DataGridViewCellStyle130.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle130.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle130.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle130.Format = "0.#"
        Me.DataGridViewTextBoxColumn16.DefaultCellStyle = DataGridViewCellStyle130
        Me.DataGridViewTextBoxColumn16.HeaderText = "簽帳"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "MON1"
        DataGridViewCellStyle131.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle131.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle131.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle131.Format = "0.#"
        DataGridViewCellStyle131.NullValue = "0"
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle131
        Me.DataGridViewTextBoxColumn5.HeaderText = "餐點總額"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle132.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle132.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle132.Format = "0.#"
        DataGridViewCellStyle132.NullValue = "0"
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle132
        Me.DataGridViewTextBoxColumn6.HeaderText = "餐點折扣"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle133.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle133.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle133.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle133.Format = "0.#"
        DataGridViewCellStyle133.NullValue = "0"
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle133
        Me.DataGridViewTextBoxColumn7.HeaderText = "餐點補差額"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 110
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "TOTAL_TAX_MON"
        DataGridViewCellStyle134.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle134.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle134.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle134.Format = "0.#"
        DataGridViewCellStyle134.NullValue = "0"
        Me.DataGridViewTextBoxColumn8.DefaultCellStyle = DataGridViewCellStyle134
        Me.DataGridViewTextBoxColumn8.HeaderText = "餐點稅捐"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        Me.DataGridViewTextBoxColumn8.Width = 150
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "TOTAL_TAX_FREE"
        DataGridViewCellStyle135.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle135.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle135.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle135.Format = "0.#"
        DataGridViewCellStyle135.NullValue = "0"
        Me.DataGridViewTextBoxColumn9.DefaultCellStyle = DataGridViewCellStyle135
        Me.DataGridViewTextBoxColumn9.HeaderText = "餐點免稅"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Visible = False
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DISC_CLASS"
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle91.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle91
        Me.DataGridViewTextBoxColumn12.HeaderText = "優惠類別"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        Me.DataGridViewTextBoxColumn12.Visible = False
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle92.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle92.Format = "0.#"
        DataGridViewCellStyle92.NullValue = "0"
        Me.DataGridViewTextBoxColumn17.DefaultCellStyle = DataGridViewCellStyle92
        Me.DataGridViewTextBoxColumn17.HeaderText = "超收餐券金額"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Visible = False
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "RCPT_ID"
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle93.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle93
        Me.DataGridViewTextBoxColumn18.HeaderText = "統一編號"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        Me.DataGridViewTextBoxColumn18.Visible = False
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "INVALID"
        DataGridViewCellStyle94.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle94.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle94.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle94.NullValue = False
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle94
        Me.DataGridViewTextBoxColumn20.HeaderText = "作廢"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SER_NO"
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle95.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle95
        Me.DataGridViewTextBoxColumn4.HeaderText = "流水號"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 170
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "RCPT_SER_NO"
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle96.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle96.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle96
        Me.DataGridViewTextBoxColumn19.HeaderText = "發票流水號"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        Me.DataGridViewTextBoxColumn19.Width = 150
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "DESCPT"
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle97
        Me.DataGridViewTextBoxColumn22.HeaderText = "外帶別"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "COUNTER_NO"
        DataGridViewCellStyle98.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle98.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle98.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn21.DefaultCellStyle = DataGridViewCellStyle98
        Me.DataGridViewTextBoxColumn21.HeaderText = "收銀機號"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "SHIFT"
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle99.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn23.DefaultCellStyle = DataGridViewCellStyle99
        Me.DataGridViewTextBoxColumn23.HeaderText = "班別名稱"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        Me.DataGridViewTextBoxColumn23.Width = 95
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "SHIFT_TIME"
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle100.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn24.DefaultCellStyle = DataGridViewCellStyle100
        Me.DataGridViewTextBoxColumn24.HeaderText = "交班時間"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        Me.DataGridViewTextBoxColumn24.Visible = False
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "M_TABLE_NO"
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle101.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn25.DefaultCellStyle = DataGridViewCellStyle101
        Me.DataGridViewTextBoxColumn25.HeaderText = "桌號"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Visible = False
        Me.DataGridViewTextBoxColumn25.Width = 80
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "S_TABLE_NO"
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle102.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn26.DefaultCellStyle = DataGridViewCellStyle102
        Me.DataGridViewTextBoxColumn26.HeaderText = "座位"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        Me.DataGridViewTextBoxColumn26.Width = 80
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "CUR_ORDER_TIMES"
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle103.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle103.Format = "0.#"
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle103
        Me.DataGridViewTextBoxColumn27.HeaderText = "加點次數"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "CUSTOMER_MNT"
        DataGridViewCellStyle104.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle104.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle104.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn28.DefaultCellStyle = DataGridViewCellStyle104
        Me.DataGridViewTextBoxColumn28.HeaderText = "人數"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        Me.DataGridViewTextBoxColumn28.Width = 80
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle105.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle105.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle105.Format = "yyyy/MM/dd HH:mm:ss"
        Me.DataGridViewTextBoxColumn29.DefaultCellStyle = DataGridViewCellStyle105
        Me.DataGridViewTextBoxColumn29.HeaderText = "登錄時間"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Visible = False
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "STN_NO"
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle106.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle106.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn30.DefaultCellStyle = DataGridViewCellStyle106
        Me.DataGridViewTextBoxColumn30.HeaderText = "消費店別"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Visible = False
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "PAYMENT_TYPE"
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle107.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle107
        Me.DataGridViewTextBoxColumn31.HeaderText = "付款方式"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "CREDIT_CARD"
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle108.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn32.DefaultCellStyle = DataGridViewCellStyle108
        Me.DataGridViewTextBoxColumn32.HeaderText = "信用卡號"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "COMPANY_ID"
        DataGridViewCellStyle109.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle109.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn33.DefaultCellStyle = DataGridViewCellStyle109
        Me.DataGridViewTextBoxColumn33.HeaderText = "簽帳公司ID"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Visible = False
        Me.DataGridViewTextBoxColumn33.Width = 155
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "PRINT_RCPT"
        DataGridViewCellStyle110.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle110.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle110.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn34.DefaultCellStyle = DataGridViewCellStyle110
        Me.DataGridViewTextBoxColumn34.HeaderText = "發票別"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        Me.DataGridViewTextBoxColumn34.Visible = False
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "FINISHED"
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle111.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle111.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn35.DefaultCellStyle = DataGridViewCellStyle111
        Me.DataGridViewTextBoxColumn35.HeaderText = "是否完成交易"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        Me.DataGridViewTextBoxColumn35.ReadOnly = True
        Me.DataGridViewTextBoxColumn35.Visible = False
        Me.DataGridViewTextBoxColumn35.Width = 150
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "DELIVER_ADDR"
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle112.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle112.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn36.DefaultCellStyle = DataGridViewCellStyle112
        Me.DataGridViewTextBoxColumn36.HeaderText = "外送地址"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        Me.DataGridViewTextBoxColumn36.Visible = False
        Me.DataGridViewTextBoxColumn36.Width = 200
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "REQ_TIME"
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle113.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn37.DefaultCellStyle = DataGridViewCellStyle113
        Me.DataGridViewTextBoxColumn37.HeaderText = "需求時間"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        Me.DataGridViewTextBoxColumn37.Visible = False
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "DELIVER_PHONE"
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle114.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle114.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn38.DefaultCellStyle = DataGridViewCellStyle114
        Me.DataGridViewTextBoxColumn38.HeaderText = "外送聯絡電話"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        Me.DataGridViewTextBoxColumn38.Visible = False
        Me.DataGridViewTextBoxColumn38.Width = 200
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "CUSTOMER"
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle115.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle115.ForeColor = System.Drawing.Color.Black
        Me.DataGridViewTextBoxColumn39.DefaultCellStyle = DataGridViewCellStyle115
        Me.DataGridViewTextBoxColumn39.HeaderText = "客戶名稱"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "REMARKS"
        Me.DataGridViewTextBoxColumn40.HeaderText = "備註"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        Me.DataGridViewTextBoxColumn40.Visible = False
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "VIP_NO"
        Me.DataGridViewTextBoxColumn41.HeaderText = "VIP卡號"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        Me.DataGridViewTextBoxColumn41.Visible = False
        '
        'grd_TranMas1
        '
        Me.grd_TranMas1.AllowUserToAddRows = False
        Me.grd_TranMas1.AllowUserToDeleteRows = False
        Me.grd_TranMas1.AllowUserToOrderColumns = True
        Me.grd_TranMas1.AllowUserToResizeColumns = False
        Me.grd_TranMas1.AllowUserToResizeRows = False
        Me.grd_TranMas1.BackgroundColor = System.Drawing.Color.White
        Me.grd_TranMas1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Blue
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TranMas1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grd_TranMas1.ColumnHeadersHeight = 30
        Me.grd_TranMas1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MACHINE_NO, Me.RCPT_NUMBER, Me.END_TIME, Me.TOTAL_MON, Me.SERVICE_FEE, Me.VIP_DISC_MON, Me.CREDIT_CD_MON, Me.TICKET_MON, Me.CREDIT_MON, Me.MON1, Me.TOTAL_DISC_MON, Me.TOTAL_DIF_MON, Me.TOTAL_TAX_MON, Me.TOTAL_TAX_FREE, Me.DISC_CLASS, Me.EXCEED_TICKET, Me.RCPT_ID, Me.SER_NO, Me.RCPT_SER_NO, Me.INVALID, Me.COUNTER_NO, Me.DESCPT, Me.SHIFT, Me.SHIFT_TIME, Me.M_TABLE_NO, Me.S_TABLE_NO, Me.CUR_ORDER_TIMES, Me.CUSTOMER_MNT, Me.LOGIN_TIME, Me.STN_NO, Me.PAYMENT_TYPE, Me.CREDIT_CARD, Me.COMPANY_ID, Me.PRINT_RCPT, Me.FINISHED, Me.DELIVER_ADDR, Me.REQ_TIME, Me.DELIVER_PHONE, Me.CUSTOMER, Me.REMARKS, Me.VIP_NO})
        Me.grd_TranMas1.Dock = System.Windows.Forms.DockStyle.Left
        Me.grd_TranMas1.GridColor = System.Drawing.SystemColors.ButtonShadow
        Me.grd_TranMas1.Location = New System.Drawing.Point(2, 28)
        Me.grd_TranMas1.Margin = New System.Windows.Forms.Padding(2, 4, 2, 4)
        Me.grd_TranMas1.Name = "grd_TranMas1"
        Me.grd_TranMas1.ReadOnly = True
        Me.grd_TranMas1.RowHeadersVisible = False
        Me.grd_TranMas1.RowTemplate.Height = 30
        Me.grd_TranMas1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grd_TranMas1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_TranMas1.Size = New System.Drawing.Size(275, 507)
        Me.grd_TranMas1.TabIndex = 75
        '
        'MACHINE_NO
        '
        Me.MACHINE_NO.DataPropertyName = "MACHINE_NO"
        DataGridViewCellStyle116.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle116.ForeColor = System.Drawing.Color.Black
        Me.MACHINE_NO.DefaultCellStyle = DataGridViewCellStyle116
        Me.MACHINE_NO.HeaderText = "機號"
        Me.MACHINE_NO.Name = "MACHINE_NO"
        Me.MACHINE_NO.ReadOnly = True
        Me.MACHINE_NO.Visible = False
        Me.MACHINE_NO.Width = 60
        '
        'RCPT_NUMBER
        '
        Me.RCPT_NUMBER.DataPropertyName = "RCPT_NUMBER"
        DataGridViewCellStyle117.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle117.ForeColor = System.Drawing.Color.Black
        Me.RCPT_NUMBER.DefaultCellStyle = DataGridViewCellStyle117
        Me.RCPT_NUMBER.HeaderText = "發票號碼"
        Me.RCPT_NUMBER.Name = "RCPT_NUMBER"
        Me.RCPT_NUMBER.ReadOnly = True
        Me.RCPT_NUMBER.Width = 130
        '
        'END_TIME
        '
        Me.END_TIME.DataPropertyName = "END_TIME"
        DataGridViewCellStyle118.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle118.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle118.Format = "yyyy/MM/dd HH:mm:ss"
        Me.END_TIME.DefaultCellStyle = DataGridViewCellStyle118
        Me.END_TIME.HeaderText = "結帳時間"
        Me.END_TIME.Name = "END_TIME"
        Me.END_TIME.ReadOnly = True
        Me.END_TIME.Width = 200
        '
        'TOTAL_MON
        '
        Me.TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle119.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle119.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle119.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle119.Format = "0.#"
        DataGridViewCellStyle119.NullValue = "0"
        Me.TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle119
        Me.TOTAL_MON.HeaderText = "總消費額"
        Me.TOTAL_MON.Name = "TOTAL_MON"
        Me.TOTAL_MON.ReadOnly = True
        Me.TOTAL_MON.Visible = False
        '
        'SERVICE_FEE
        '
        Me.SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle120.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle120.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle120.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle120.Format = "0.#"
        DataGridViewCellStyle120.NullValue = "0"
        Me.SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle120
        Me.SERVICE_FEE.HeaderText = "服務費"
        Me.SERVICE_FEE.Name = "SERVICE_FEE"
        Me.SERVICE_FEE.ReadOnly = True
        Me.SERVICE_FEE.Visible = False
        '
        'VIP_DISC_MON
        '
        Me.VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Format = "0.#"
        DataGridViewCellStyle4.NullValue = "0"
        Me.VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle4
        Me.VIP_DISC_MON.HeaderText = "優惠額"
        Me.VIP_DISC_MON.Name = "VIP_DISC_MON"
        Me.VIP_DISC_MON.ReadOnly = True
        Me.VIP_DISC_MON.Visible = False
        '
        'CREDIT_CD_MON
        '
        Me.CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "0.#"
        Me.CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle5
        Me.CREDIT_CD_MON.HeaderText = "信用卡"
        Me.CREDIT_CD_MON.Name = "CREDIT_CD_MON"
        Me.CREDIT_CD_MON.ReadOnly = True
        Me.CREDIT_CD_MON.Visible = False
        '
        'TICKET_MON
        '
        Me.TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = "0.#"
        DataGridViewCellStyle6.NullValue = "0"
        Me.TICKET_MON.DefaultCellStyle = DataGridViewCellStyle6
        Me.TICKET_MON.HeaderText = "餐券"
        Me.TICKET_MON.Name = "TICKET_MON"
        Me.TICKET_MON.ReadOnly = True
        Me.TICKET_MON.Visible = False
        '
        'CREDIT_MON
        '
        Me.CREDIT_MON.DataPropertyName = "CREDIT_MON"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "0.#"
        Me.CREDIT_MON.DefaultCellStyle = DataGridViewCellStyle7
        Me.CREDIT_MON.HeaderText = "簽帳"
        Me.CREDIT_MON.Name = "CREDIT_MON"
        Me.CREDIT_MON.ReadOnly = True
        Me.CREDIT_MON.Visible = False
        Me.CREDIT_MON.Width = 80
        '
        'MON1
        '
        Me.MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "0.#"
        DataGridViewCellStyle8.NullValue = "0"
        Me.MON1.DefaultCellStyle = DataGridViewCellStyle8
        Me.MON1.HeaderText = "餐點總額"
        Me.MON1.Name = "MON1"
        Me.MON1.ReadOnly = True
        Me.MON1.Visible = False
        Me.MON1.Width = 80
        '
        'TOTAL_DISC_MON
        '
        Me.TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Format = "0.#"
        DataGridViewCellStyle9.NullValue = "0"
        Me.TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle9
        Me.TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.TOTAL_DISC_MON.Name = "TOTAL_DISC_MON"
        Me.TOTAL_DISC_MON.ReadOnly = True
        Me.TOTAL_DISC_MON.Visible = False
        '
        'TOTAL_DIF_MON
        '
        Me.TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.Format = "0.#"
        DataGridViewCellStyle10.NullValue = "0"
        Me.TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle10
        Me.TOTAL_DIF_MON.HeaderText = "餐點補差額"
        Me.TOTAL_DIF_MON.Name = "TOTAL_DIF_MON"
        Me.TOTAL_DIF_MON.ReadOnly = True
        Me.TOTAL_DIF_MON.Visible = False
        Me.TOTAL_DIF_MON.Width = 120
        '
        'TOTAL_TAX_MON
        '
        Me.TOTAL_TAX_MON.DataPropertyName = "TOTAL_TAX_MON"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.Format = "0.#"
        DataGridViewCellStyle11.NullValue = "0"
        Me.TOTAL_TAX_MON.DefaultCellStyle = DataGridViewCellStyle11
        Me.TOTAL_TAX_MON.HeaderText = "餐點稅捐"
        Me.TOTAL_TAX_MON.Name = "TOTAL_TAX_MON"
        Me.TOTAL_TAX_MON.ReadOnly = True
        Me.TOTAL_TAX_MON.Visible = False
        Me.TOTAL_TAX_MON.Width = 150
        '
        'TOTAL_TAX_FREE
        '
        Me.TOTAL_TAX_FREE.DataPropertyName = "TOTAL_TAX_FREE"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.Format = "0.#"
        DataGridViewCellStyle12.NullValue = "0"
        Me.TOTAL_TAX_FREE.DefaultCellStyle = DataGridViewCellStyle12
        Me.TOTAL_TAX_FREE.HeaderText = "餐點免稅"
        Me.TOTAL_TAX_FREE.Name = "TOTAL_TAX_FREE"
        Me.TOTAL_TAX_FREE.ReadOnly = True
        Me.TOTAL_TAX_FREE.Visible = False
        Me.TOTAL_TAX_FREE.Width = 150
        '
        'DISC_CLASS
        '
        Me.DISC_CLASS.DataPropertyName = "DISC_CLASS"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.DISC_CLASS.DefaultCellStyle = DataGridViewCellStyle13
        Me.DISC_CLASS.HeaderText = "優惠類別"
        Me.DISC_CLASS.Name = "DISC_CLASS"
        Me.DISC_CLASS.ReadOnly = True
        Me.DISC_CLASS.Visible = False
        '
        'EXCEED_TICKET
        '
        Me.EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.Format = "0.#"
        DataGridViewCellStyle14.NullValue = "0"
        Me.EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle14
        Me.EXCEED_TICKET.HeaderText = "超收餐券金額"
        Me.EXCEED_TICKET.Name = "EXCEED_TICKET"
        Me.EXCEED_TICKET.ReadOnly = True
        Me.EXCEED_TICKET.Visible = False
        Me.EXCEED_TICKET.Width = 150
        '
        'RCPT_ID
        '
        Me.RCPT_ID.DataPropertyName = "RCPT_ID"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.RCPT_ID.DefaultCellStyle = DataGridViewCellStyle15
        Me.RCPT_ID.HeaderText = "統一編號"
        Me.RCPT_ID.Name = "RCPT_ID"
        Me.RCPT_ID.ReadOnly = True
        Me.RCPT_ID.Visible = False
        '
        'SER_NO
        '
        Me.SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.SER_NO.DefaultCellStyle = DataGridViewCellStyle16
        Me.SER_NO.HeaderText = "流水號"
        Me.SER_NO.Name = "SER_NO"
        Me.SER_NO.ReadOnly = True
        Me.SER_NO.Visible = False
        Me.SER_NO.Width = 170
        '
        'RCPT_SER_NO
        '
        Me.RCPT_SER_NO.DataPropertyName = "RCPT_SER_NO"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        Me.RCPT_SER_NO.DefaultCellStyle = DataGridViewCellStyle17
        Me.RCPT_SER_NO.HeaderText = "發票流水號"
        Me.RCPT_SER_NO.Name = "RCPT_SER_NO"
        Me.RCPT_SER_NO.ReadOnly = True
        Me.RCPT_SER_NO.Visible = False
        Me.RCPT_SER_NO.Width = 150
        '
        'INVALID
        '
        Me.INVALID.DataPropertyName = "INVALID"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        Me.INVALID.DefaultCellStyle = DataGridViewCellStyle18
        Me.INVALID.HeaderText = "作廢"
        Me.INVALID.Name = "INVALID"
        Me.INVALID.ReadOnly = True
        Me.INVALID.Visible = False
        '
        'COUNTER_NO
        '
        Me.COUNTER_NO.DataPropertyName = "COUNTER_NO"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        Me.COUNTER_NO.DefaultCellStyle = DataGridViewCellStyle19
        Me.COUNTER_NO.HeaderText = "收銀機號"
        Me.COUNTER_NO.Name = "COUNTER_NO"
        Me.COUNTER_NO.ReadOnly = True
        Me.COUNTER_NO.Visible = False
        '
        'DESCPT
        '
        Me.DESCPT.DataPropertyName = "DESCPT"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        Me.DESCPT.DefaultCellStyle = DataGridViewCellStyle20
        Me.DESCPT.HeaderText = "外帶別"
        Me.DESCPT.Name = "DESCPT"
        Me.DESCPT.ReadOnly = True
        Me.DESCPT.Visible = False
        '
        'SHIFT
        '
        Me.SHIFT.DataPropertyName = "SHIFT"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.SHIFT.DefaultCellStyle = DataGridViewCellStyle21
        Me.SHIFT.HeaderText = "班別名稱"
        Me.SHIFT.Name = "SHIFT"
        Me.SHIFT.ReadOnly = True
        Me.SHIFT.Visible = False
        Me.SHIFT.Width = 95
        '
        'SHIFT_TIME
        '
        Me.SHIFT_TIME.DataPropertyName = "SHIFT_TIME"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        Me.SHIFT_TIME.DefaultCellStyle = DataGridViewCellStyle22
        Me.SHIFT_TIME.HeaderText = "交班時間"
        Me.SHIFT_TIME.Name = "SHIFT_TIME"
        Me.SHIFT_TIME.ReadOnly = True
        Me.SHIFT_TIME.Visible = False
        '
        'M_TABLE_NO
        '
        Me.M_TABLE_NO.DataPropertyName = "M_TABLE_NO"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        Me.M_TABLE_NO.DefaultCellStyle = DataGridViewCellStyle23
        Me.M_TABLE_NO.HeaderText = "桌號"
        Me.M_TABLE_NO.Name = "M_TABLE_NO"
        Me.M_TABLE_NO.ReadOnly = True
        Me.M_TABLE_NO.Visible = False
        Me.M_TABLE_NO.Width = 80
        '
        'S_TABLE_NO
        '
        Me.S_TABLE_NO.DataPropertyName = "S_TABLE_NO"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.S_TABLE_NO.DefaultCellStyle = DataGridViewCellStyle24
        Me.S_TABLE_NO.HeaderText = "座位"
        Me.S_TABLE_NO.Name = "S_TABLE_NO"
        Me.S_TABLE_NO.ReadOnly = True
        Me.S_TABLE_NO.Visible = False
        Me.S_TABLE_NO.Width = 80
        '
        'CUR_ORDER_TIMES
        '
        Me.CUR_ORDER_TIMES.DataPropertyName = "CUR_ORDER_TIMES"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.Format = "0.#"
        Me.CUR_ORDER_TIMES.DefaultCellStyle = DataGridViewCellStyle25
        Me.CUR_ORDER_TIMES.HeaderText = "加點次數"
        Me.CUR_ORDER_TIMES.Name = "CUR_ORDER_TIMES"
        Me.CUR_ORDER_TIMES.ReadOnly = True
        Me.CUR_ORDER_TIMES.Visible = False
        '
        'CUSTOMER_MNT
        '
        Me.CUSTOMER_MNT.DataPropertyName = "CUSTOMER_MNT"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        Me.CUSTOMER_MNT.DefaultCellStyle = DataGridViewCellStyle26
        Me.CUSTOMER_MNT.HeaderText = "人數"
        Me.CUSTOMER_MNT.Name = "CUSTOMER_MNT"
        Me.CUSTOMER_MNT.ReadOnly = True
        Me.CUSTOMER_MNT.Visible = False
        Me.CUSTOMER_MNT.Width = 80
        '
        'LOGIN_TIME
        '
        Me.LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.Format = "yyyy/MM/dd HH:mm:ss"
        Me.LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle27
        Me.LOGIN_TIME.HeaderText = "登錄時間"
        Me.LOGIN_TIME.Name = "LOGIN_TIME"
        Me.LOGIN_TIME.ReadOnly = True
        Me.LOGIN_TIME.Visible = False
        '
        'STN_NO
        '
        Me.STN_NO.DataPropertyName = "STN_NO"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        Me.STN_NO.DefaultCellStyle = DataGridViewCellStyle28
        Me.STN_NO.HeaderText = "消費店別"
        Me.STN_NO.Name = "STN_NO"
        Me.STN_NO.ReadOnly = True
        Me.STN_NO.Visible = False
        '
        'PAYMENT_TYPE
        '
        Me.PAYMENT_TYPE.DataPropertyName = "PAYMENT_TYPE"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        Me.PAYMENT_TYPE.DefaultCellStyle = DataGridViewCellStyle29
        Me.PAYMENT_TYPE.HeaderText = "付款方式"
        Me.PAYMENT_TYPE.Name = "PAYMENT_TYPE"
        Me.PAYMENT_TYPE.ReadOnly = True
        Me.PAYMENT_TYPE.Visible = False
        '
        'CREDIT_CARD
        '
        Me.CREDIT_CARD.DataPropertyName = "CREDIT_CARD"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        Me.CREDIT_CARD.DefaultCellStyle = DataGridViewCellStyle30
        Me.CREDIT_CARD.HeaderText = "信用卡號"
        Me.CREDIT_CARD.Name = "CREDIT_CARD"
        Me.CREDIT_CARD.ReadOnly = True
        Me.CREDIT_CARD.Visible = False
        '
        'COMPANY_ID
        '
        Me.COMPANY_ID.DataPropertyName = "COMPANY_ID"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        Me.COMPANY_ID.DefaultCellStyle = DataGridViewCellStyle31
        Me.COMPANY_ID.HeaderText = "簽帳公司ID"
        Me.COMPANY_ID.Name = "COMPANY_ID"
        Me.COMPANY_ID.ReadOnly = True
        Me.COMPANY_ID.Visible = False
        Me.COMPANY_ID.Width = 155
        '
        'PRINT_RCPT
        '
        Me.PRINT_RCPT.DataPropertyName = "PRINT_RCPT"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle32.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        Me.PRINT_RCPT.DefaultCellStyle = DataGridViewCellStyle32
        Me.PRINT_RCPT.HeaderText = "發票別"
        Me.PRINT_RCPT.Name = "PRINT_RCPT"
        Me.PRINT_RCPT.ReadOnly = True
        Me.PRINT_RCPT.Visible = False
        '
        'FINISHED
        '
        Me.FINISHED.DataPropertyName = "FINISHED"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        Me.FINISHED.DefaultCellStyle = DataGridViewCellStyle33
        Me.FINISHED.HeaderText = "是否完成交易"
        Me.FINISHED.Name = "FINISHED"
        Me.FINISHED.ReadOnly = True
        Me.FINISHED.Visible = False
        Me.FINISHED.Width = 150
        '
        'DELIVER_ADDR
        '
        Me.DELIVER_ADDR.DataPropertyName = "DELIVER_ADDR"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        Me.DELIVER_ADDR.DefaultCellStyle = DataGridViewCellStyle34
        Me.DELIVER_ADDR.HeaderText = "外送地址"
        Me.DELIVER_ADDR.Name = "DELIVER_ADDR"
        Me.DELIVER_ADDR.ReadOnly = True
        Me.DELIVER_ADDR.Visible = False
        Me.DELIVER_ADDR.Width = 200
        '
        'REQ_TIME
        '
        Me.REQ_TIME.DataPropertyName = "REQ_TIME"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        Me.REQ_TIME.DefaultCellStyle = DataGridViewCellStyle35
        Me.REQ_TIME.HeaderText = "需求時間"
        Me.REQ_TIME.Name = "REQ_TIME"
        Me.REQ_TIME.ReadOnly = True
        Me.REQ_TIME.Visible = False
        '
        'DELIVER_PHONE
        '
        Me.DELIVER_PHONE.DataPropertyName = "DELIVER_PHONE"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        Me.DELIVER_PHONE.DefaultCellStyle = DataGridViewCellStyle36
        Me.DELIVER_PHONE.HeaderText = "外送聯絡電話"
        Me.DELIVER_PHONE.Name = "DELIVER_PHONE"
        Me.DELIVER_PHONE.ReadOnly = True
        Me.DELIVER_PHONE.Visible = False
        Me.DELIVER_PHONE.Width = 200
        '
        'CUSTOMER
        '
        Me.CUSTOMER.DataPropertyName = "CUSTOMER"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle37.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        Me.CUSTOMER.DefaultCellStyle = DataGridViewCellStyle37
        Me.CUSTOMER.HeaderText = "客戶名稱"
        Me.CUSTOMER.Name = "CUSTOMER"
        Me.CUSTOMER.ReadOnly = True
        Me.CUSTOMER.Visible = False
        '
        'REMARKS
        '
        Me.REMARKS.DataPropertyName = "REMARKS"
        Me.REMARKS.HeaderText = "備註"
        Me.REMARKS.Name = "REMARKS"
        Me.REMARKS.ReadOnly = True
        Me.REMARKS.Visible = False
        '
        'VIP_NO
        '
        Me.VIP_NO.DataPropertyName = "VIP_NO"
        Me.VIP_NO.HeaderText = "VIP卡號"
        Me.VIP_NO.Name = "VIP_NO"
        Me.VIP_NO.ReadOnly = True
        Me.VIP_NO.Visible = False
        '
        'fm_39_002_RCPT_BackFill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpb_MtrDef)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "fm_39_002_RCPT_BackFill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.gpb_MtrDef.ResumeLayout(False)
        CType(Me.grd_TranMas2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_TranMas1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
