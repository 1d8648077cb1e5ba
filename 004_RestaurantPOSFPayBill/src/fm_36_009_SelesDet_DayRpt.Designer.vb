<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_009_SelesDet_DayRpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_009_SelesDet_DayRpt))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btn_Print = New System.Windows.Forms.Button()
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.dtp_ShiftDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grd_TranMas = New System.Windows.Forms.DataGridView()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grd_TranDet = New System.Windows.Forms.DataGridView()
        Me.TranDet_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_FLAVOR_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_TRAN_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_COMBO_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_M_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_S_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranDet_FLAVOR_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_COUNTER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TransMas_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_CREDIT_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt1_TranMas_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_TAKEOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TranMas_RCPT_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_TranMas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grd_TranDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(931, 35)
        Me.Panel3.TabIndex = 239
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(931, 51)
        Me.Panel4.TabIndex = 240
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 760)
        Me.Panel6.TabIndex = 242
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(43, 760)
        Me.Panel5.TabIndex = 241
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(66, 983)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(55, 70)
        Me.Panel2.TabIndex = 217
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lbl_Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(43, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(931, 43)
        Me.Panel1.TabIndex = 243
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(931, 43)
        Me.lbl_Title.TabIndex = 19
        Me.lbl_Title.Text = "日 銷 售 明 細 表"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.btn_End)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(43, 666)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(931, 43)
        Me.Panel8.TabIndex = 244
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.Transparent
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(809, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_Print)
        Me.Panel7.Controls.Add(Me.btn_Search)
        Me.Panel7.Controls.Add(Me.dtp_ShiftDate)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel7.Location = New System.Drawing.Point(43, 78)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 69)
        Me.Panel7.TabIndex = 245
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.White
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(529, 12)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 169
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.White
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(401, 12)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(122, 43)
        Me.btn_Search.TabIndex = 161
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'dtp_ShiftDate
        '
        Me.dtp_ShiftDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_ShiftDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_ShiftDate.Location = New System.Drawing.Point(150, 15)
        Me.dtp_ShiftDate.Name = "dtp_ShiftDate"
        Me.dtp_ShiftDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_ShiftDate.TabIndex = 154
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " 班別日期："
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_TranMas)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(43, 147)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(931, 272)
        Me.GroupBox1.TabIndex = 246
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "交易單據資料"
        '
        'grd_TranMas
        '
        Me.grd_TranMas.AllowUserToAddRows = False
        Me.grd_TranMas.AllowUserToDeleteRows = False
        Me.grd_TranMas.AllowUserToResizeColumns = False
        Me.grd_TranMas.AllowUserToResizeRows = False
        Me.grd_TranMas.BackgroundColor = System.Drawing.Color.White
        Me.grd_TranMas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TranMas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_TranMas.ColumnHeadersHeight = 30
        Me.grd_TranMas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TranMas_COUNTER_NO, Me.TranMas_LOGIN_TIME, Me.TranMas_SER_NO, Me.TranMas_MON1, Me.TranMas_TOTAL_DISC_MON, Me.TranMas_TOTAL_DIF_MON, Me.TranMas_SERVICE_FEE, Me.TranMas_VIP_DISC_MON, Me.TransMas_BILL_DISC_MON, Me.TranMas_TOTAL_MON, Me.TranMas_CREDIT_CD_MON, Me.TranMas_CREDIT_MON, Me.Rpt1_TranMas_TICKET_MON, Me.TranMas_EXCEED_TICKET, Me.TranMas_TAKEOUT, Me.TranMas_RCPT_NUMBER})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_TranMas.DefaultCellStyle = DataGridViewCellStyle11
        Me.grd_TranMas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_TranMas.Location = New System.Drawing.Point(3, 29)
        Me.grd_TranMas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_TranMas.Name = "grd_TranMas"
        Me.grd_TranMas.ReadOnly = True
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TranMas.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.grd_TranMas.RowHeadersVisible = False
        DataGridViewCellStyle13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_TranMas.RowsDefaultCellStyle = DataGridViewCellStyle13
        Me.grd_TranMas.RowTemplate.Height = 24
        Me.grd_TranMas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_TranMas.Size = New System.Drawing.Size(925, 240)
        Me.grd_TranMas.TabIndex = 222
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.grd_TranDet)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(43, 419)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(931, 247)
        Me.GroupBox2.TabIndex = 247
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "該單餐點資料"
        '
        'grd_TranDet
        '
        Me.grd_TranDet.AllowUserToAddRows = False
        Me.grd_TranDet.AllowUserToDeleteRows = False
        Me.grd_TranDet.AllowUserToResizeColumns = False
        Me.grd_TranDet.AllowUserToResizeRows = False
        Me.grd_TranDet.BackgroundColor = System.Drawing.Color.White
        Me.grd_TranDet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TranDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grd_TranDet.ColumnHeadersHeight = 30
        Me.grd_TranDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TranDet_SER_NO, Me.TranDet_LOGIN_TIME, Me.TranDet_PRD_ID, Me.TranDet_PRD_NAME, Me.TranDet_PRICE, Me.TranDet_AMOUNT, Me.TranDet_FLAVOR_ID, Me.TranDet_DISC_MON, Me.TranDet_DIF_MON, Me.TranDet_TOTAL_MON, Me.TranDet_TRAN_CLASS, Me.TranDet_COMBO_FLAG, Me.TranDet_M_ITEM, Me.TranDet_S_ITEM, Me.TranDet_FLAVOR_ITEM})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_TranDet.DefaultCellStyle = DataGridViewCellStyle4
        Me.grd_TranDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_TranDet.Location = New System.Drawing.Point(3, 29)
        Me.grd_TranDet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_TranDet.Name = "grd_TranDet"
        Me.grd_TranDet.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TranDet.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grd_TranDet.RowHeadersVisible = False
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_TranDet.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.grd_TranDet.RowTemplate.Height = 24
        Me.grd_TranDet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_TranDet.Size = New System.Drawing.Size(925, 215)
        Me.grd_TranDet.TabIndex = 225
        '
        'TranDet_SER_NO
        '
        Me.TranDet_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        Me.TranDet_SER_NO.DefaultCellStyle = DataGridViewCellStyle7
        Me.TranDet_SER_NO.HeaderText = "流水號"
        Me.TranDet_SER_NO.Name = "TranDet_SER_NO"
        Me.TranDet_SER_NO.ReadOnly = True
        Me.TranDet_SER_NO.Width = 170
        '
        'TranDet_LOGIN_TIME
        '
        Me.TranDet_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "0.#"
        Me.TranDet_LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle8
        Me.TranDet_LOGIN_TIME.HeaderText = "登入時間"
        Me.TranDet_LOGIN_TIME.Name = "TranDet_LOGIN_TIME"
        Me.TranDet_LOGIN_TIME.ReadOnly = True
        Me.TranDet_LOGIN_TIME.Visible = False
        Me.TranDet_LOGIN_TIME.Width = 110
        '
        'TranDet_PRD_ID
        '
        Me.TranDet_PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.TranDet_PRD_ID.DefaultCellStyle = DataGridViewCellStyle9
        Me.TranDet_PRD_ID.HeaderText = "餐點編號"
        Me.TranDet_PRD_ID.Name = "TranDet_PRD_ID"
        Me.TranDet_PRD_ID.ReadOnly = True
        Me.TranDet_PRD_ID.Visible = False
        Me.TranDet_PRD_ID.Width = 110
        '
        'TranDet_PRD_NAME
        '
        Me.TranDet_PRD_NAME.DataPropertyName = "PRD_NAME"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.TranDet_PRD_NAME.DefaultCellStyle = DataGridViewCellStyle15
        Me.TranDet_PRD_NAME.HeaderText = "餐點名稱"
        Me.TranDet_PRD_NAME.Name = "TranDet_PRD_NAME"
        Me.TranDet_PRD_NAME.ReadOnly = True
        Me.TranDet_PRD_NAME.Width = 200
        '
        'TranDet_PRICE
        '
        Me.TranDet_PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.Format = "0.#"
        Me.TranDet_PRICE.DefaultCellStyle = DataGridViewCellStyle17
        Me.TranDet_PRICE.HeaderText = "單價"
        Me.TranDet_PRICE.Name = "TranDet_PRICE"
        Me.TranDet_PRICE.ReadOnly = True
        Me.TranDet_PRICE.Width = 80
        '
        'TranDet_AMOUNT
        '
        Me.TranDet_AMOUNT.DataPropertyName = "AMOUNT"
        Me.TranDet_AMOUNT.HeaderText = "數量"
        Me.TranDet_AMOUNT.Name = "TranDet_AMOUNT"
        Me.TranDet_AMOUNT.ReadOnly = True
        Me.TranDet_AMOUNT.Width = 80
        '
        'TranDet_FLAVOR_ID
        '
        Me.TranDet_FLAVOR_ID.DataPropertyName = "FLAVOR_ID"
        DataGridViewCellStyle18.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TranDet_FLAVOR_ID.DefaultCellStyle = DataGridViewCellStyle18
        Me.TranDet_FLAVOR_ID.HeaderText = "調味指示"
        Me.TranDet_FLAVOR_ID.Name = "TranDet_FLAVOR_ID"
        Me.TranDet_FLAVOR_ID.ReadOnly = True
        Me.TranDet_FLAVOR_ID.Width = 110
        '
        'TranDet_DISC_MON
        '
        Me.TranDet_DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.Format = "0.#"
        Me.TranDet_DISC_MON.DefaultCellStyle = DataGridViewCellStyle19
        Me.TranDet_DISC_MON.HeaderText = "餐點折扣"
        Me.TranDet_DISC_MON.Name = "TranDet_DISC_MON"
        Me.TranDet_DISC_MON.ReadOnly = True
        Me.TranDet_DISC_MON.Width = 110
        '
        'TranDet_DIF_MON
        '
        Me.TranDet_DIF_MON.DataPropertyName = "DIF_MON"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.Format = "0.#"
        Me.TranDet_DIF_MON.DefaultCellStyle = DataGridViewCellStyle20
        Me.TranDet_DIF_MON.HeaderText = "餐點補差額"
        Me.TranDet_DIF_MON.Name = "TranDet_DIF_MON"
        Me.TranDet_DIF_MON.ReadOnly = True
        Me.TranDet_DIF_MON.Width = 120
        '
        'TranDet_TOTAL_MON
        '
        Me.TranDet_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle21.Format = "0.#"
        Me.TranDet_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle21
        Me.TranDet_TOTAL_MON.HeaderText = "餐點總額"
        Me.TranDet_TOTAL_MON.Name = "TranDet_TOTAL_MON"
        Me.TranDet_TOTAL_MON.ReadOnly = True
        Me.TranDet_TOTAL_MON.Width = 110
        '
        'TranDet_TRAN_CLASS
        '
        Me.TranDet_TRAN_CLASS.DataPropertyName = "TRAN_CLASS"
        DataGridViewCellStyle22.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TranDet_TRAN_CLASS.DefaultCellStyle = DataGridViewCellStyle22
        Me.TranDet_TRAN_CLASS.HeaderText = "交易別"
        Me.TranDet_TRAN_CLASS.Name = "TranDet_TRAN_CLASS"
        Me.TranDet_TRAN_CLASS.ReadOnly = True
        Me.TranDet_TRAN_CLASS.Width = 80
        '
        'TranDet_COMBO_FLAG
        '
        Me.TranDet_COMBO_FLAG.DataPropertyName = "COMBO_FLAG"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        Me.TranDet_COMBO_FLAG.DefaultCellStyle = DataGridViewCellStyle23
        Me.TranDet_COMBO_FLAG.HeaderText = "套餐別"
        Me.TranDet_COMBO_FLAG.Name = "TranDet_COMBO_FLAG"
        Me.TranDet_COMBO_FLAG.ReadOnly = True
        '
        'TranDet_M_ITEM
        '
        Me.TranDet_M_ITEM.DataPropertyName = "M_ITEM"
        Me.TranDet_M_ITEM.HeaderText = "主項次"
        Me.TranDet_M_ITEM.Name = "TranDet_M_ITEM"
        Me.TranDet_M_ITEM.ReadOnly = True
        Me.TranDet_M_ITEM.Visible = False
        Me.TranDet_M_ITEM.Width = 80
        '
        'TranDet_S_ITEM
        '
        Me.TranDet_S_ITEM.DataPropertyName = "S_ITEM"
        Me.TranDet_S_ITEM.HeaderText = "次項次"
        Me.TranDet_S_ITEM.Name = "TranDet_S_ITEM"
        Me.TranDet_S_ITEM.ReadOnly = True
        Me.TranDet_S_ITEM.Visible = False
        Me.TranDet_S_ITEM.Width = 80
        '
        'TranDet_FLAVOR_ITEM
        '
        Me.TranDet_FLAVOR_ITEM.DataPropertyName = "FLAVOR_ITEM"
        Me.TranDet_FLAVOR_ITEM.HeaderText = "調味項次"
        Me.TranDet_FLAVOR_ITEM.Name = "TranDet_FLAVOR_ITEM"
        Me.TranDet_FLAVOR_ITEM.ReadOnly = True
        Me.TranDet_FLAVOR_ITEM.Visible = False
        Me.TranDet_FLAVOR_ITEM.Width = 80
        '
        'TranMas_COUNTER_NO
        '
        Me.TranMas_COUNTER_NO.DataPropertyName = "COUNTER_NO"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.TranMas_COUNTER_NO.DefaultCellStyle = DataGridViewCellStyle2
        Me.TranMas_COUNTER_NO.HeaderText = "收銀機"
        Me.TranMas_COUNTER_NO.Name = "TranMas_COUNTER_NO"
        Me.TranMas_COUNTER_NO.ReadOnly = True
        Me.TranMas_COUNTER_NO.Width = 80
        '
        'TranMas_LOGIN_TIME
        '
        Me.TranMas_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        Me.TranMas_LOGIN_TIME.HeaderText = "登入時間"
        Me.TranMas_LOGIN_TIME.Name = "TranMas_LOGIN_TIME"
        Me.TranMas_LOGIN_TIME.ReadOnly = True
        Me.TranMas_LOGIN_TIME.Visible = False
        '
        'TranMas_SER_NO
        '
        Me.TranMas_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.TranMas_SER_NO.DefaultCellStyle = DataGridViewCellStyle14
        Me.TranMas_SER_NO.HeaderText = "流水號"
        Me.TranMas_SER_NO.Name = "TranMas_SER_NO"
        Me.TranMas_SER_NO.ReadOnly = True
        Me.TranMas_SER_NO.Width = 170
        '
        'TranMas_MON1
        '
        Me.TranMas_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.Format = "0.#"
        Me.TranMas_MON1.DefaultCellStyle = DataGridViewCellStyle16
        Me.TranMas_MON1.HeaderText = "餐點總額"
        Me.TranMas_MON1.Name = "TranMas_MON1"
        Me.TranMas_MON1.ReadOnly = True
        Me.TranMas_MON1.Width = 110
        '
        'TranMas_TOTAL_DISC_MON
        '
        Me.TranMas_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.Format = "0.#"
        Me.TranMas_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle24
        Me.TranMas_TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.TranMas_TOTAL_DISC_MON.Name = "TranMas_TOTAL_DISC_MON"
        Me.TranMas_TOTAL_DISC_MON.ReadOnly = True
        Me.TranMas_TOTAL_DISC_MON.Width = 110
        '
        'TranMas_TOTAL_DIF_MON
        '
        Me.TranMas_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.Format = "0.#"
        Me.TranMas_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle25
        Me.TranMas_TOTAL_DIF_MON.HeaderText = "補差價"
        Me.TranMas_TOTAL_DIF_MON.Name = "TranMas_TOTAL_DIF_MON"
        Me.TranMas_TOTAL_DIF_MON.ReadOnly = True
        Me.TranMas_TOTAL_DIF_MON.Width = 80
        '
        'TranMas_SERVICE_FEE
        '
        Me.TranMas_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.Format = "0.#"
        Me.TranMas_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle26
        Me.TranMas_SERVICE_FEE.HeaderText = "服務費"
        Me.TranMas_SERVICE_FEE.Name = "TranMas_SERVICE_FEE"
        Me.TranMas_SERVICE_FEE.ReadOnly = True
        Me.TranMas_SERVICE_FEE.Width = 80
        '
        'TranMas_VIP_DISC_MON
        '
        Me.TranMas_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.Format = "0.#"
        Me.TranMas_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle27
        Me.TranMas_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.TranMas_VIP_DISC_MON.Name = "TranMas_VIP_DISC_MON"
        Me.TranMas_VIP_DISC_MON.ReadOnly = True
        '
        'TransMas_BILL_DISC_MON
        '
        Me.TransMas_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.Format = "0.#"
        Me.TransMas_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle10
        Me.TransMas_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.TransMas_BILL_DISC_MON.Name = "TransMas_BILL_DISC_MON"
        Me.TransMas_BILL_DISC_MON.ReadOnly = True
        '
        'TranMas_TOTAL_MON
        '
        Me.TranMas_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle28.Format = "0.#"
        Me.TranMas_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle28
        Me.TranMas_TOTAL_MON.HeaderText = "總消費額"
        Me.TranMas_TOTAL_MON.Name = "TranMas_TOTAL_MON"
        Me.TranMas_TOTAL_MON.ReadOnly = True
        Me.TranMas_TOTAL_MON.Width = 110
        '
        'TranMas_CREDIT_CD_MON
        '
        Me.TranMas_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.Format = "0.#"
        Me.TranMas_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle29
        Me.TranMas_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.TranMas_CREDIT_CD_MON.Name = "TranMas_CREDIT_CD_MON"
        Me.TranMas_CREDIT_CD_MON.ReadOnly = True
        Me.TranMas_CREDIT_CD_MON.Width = 80
        '
        'TranMas_CREDIT_MON
        '
        Me.TranMas_CREDIT_MON.DataPropertyName = "CREDIT_MON"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.Format = "0.#"
        Me.TranMas_CREDIT_MON.DefaultCellStyle = DataGridViewCellStyle30
        Me.TranMas_CREDIT_MON.HeaderText = "簽帳"
        Me.TranMas_CREDIT_MON.Name = "TranMas_CREDIT_MON"
        Me.TranMas_CREDIT_MON.ReadOnly = True
        Me.TranMas_CREDIT_MON.Visible = False
        Me.TranMas_CREDIT_MON.Width = 80
        '
        'Rpt1_TranMas_TICKET_MON
        '
        Me.Rpt1_TranMas_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.Format = "0.#"
        Me.Rpt1_TranMas_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle31
        Me.Rpt1_TranMas_TICKET_MON.HeaderText = "餐券"
        Me.Rpt1_TranMas_TICKET_MON.Name = "Rpt1_TranMas_TICKET_MON"
        Me.Rpt1_TranMas_TICKET_MON.ReadOnly = True
        Me.Rpt1_TranMas_TICKET_MON.Width = 80
        '
        'TranMas_EXCEED_TICKET
        '
        Me.TranMas_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.Format = "0.#"
        Me.TranMas_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle32
        Me.TranMas_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.TranMas_EXCEED_TICKET.Name = "TranMas_EXCEED_TICKET"
        Me.TranMas_EXCEED_TICKET.ReadOnly = True
        Me.TranMas_EXCEED_TICKET.Visible = False
        Me.TranMas_EXCEED_TICKET.Width = 110
        '
        'TranMas_TAKEOUT
        '
        Me.TranMas_TAKEOUT.DataPropertyName = "TAKEOUT"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        Me.TranMas_TAKEOUT.DefaultCellStyle = DataGridViewCellStyle33
        Me.TranMas_TAKEOUT.HeaderText = "外帶別"
        Me.TranMas_TAKEOUT.Name = "TranMas_TAKEOUT"
        Me.TranMas_TAKEOUT.ReadOnly = True
        '
        'TranMas_RCPT_NUMBER
        '
        Me.TranMas_RCPT_NUMBER.DataPropertyName = "RCPT_NUMBER"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle34.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        Me.TranMas_RCPT_NUMBER.DefaultCellStyle = DataGridViewCellStyle34
        Me.TranMas_RCPT_NUMBER.HeaderText = "發票號碼"
        Me.TranMas_RCPT_NUMBER.Name = "TranMas_RCPT_NUMBER"
        Me.TranMas_RCPT_NUMBER.ReadOnly = True
        Me.TranMas_RCPT_NUMBER.Width = 150
        '
        'fm_36_009_SelesDet_DayRpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "fm_36_009_SelesDet_DayRpt"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_TranMas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.grd_TranDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents dtp_ShiftDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_TranMas As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_TranDet As System.Windows.Forms.DataGridView
    Friend WithEvents TranDet_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_FLAVOR_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_TRAN_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_COMBO_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_M_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_S_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranDet_FLAVOR_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents TranMas_COUNTER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TransMas_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_CREDIT_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_TAKEOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TranMas_RCPT_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
