<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_007_SalesmanRpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_007_SalesmanRpt))
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.cmbx_SettleID = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.cmbx_EndHour = New System.Windows.Forms.ComboBox()
        Me.cmbx_StartHour = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtp_EndDate = New System.Windows.Forms.DateTimePicker()
        Me.dtp_StartDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.grd_TranMas = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grd_SalesmanRpt = New System.Windows.Forms.DataGridView()
        Me.Sales_SETTLE_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_CREDIT_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_NUMBER_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sales_AR_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rtp3_TranMas_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rtp3_TranMas_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_CREDIT_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMAs_TAKEOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rpt3_TranMas_RCPT_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grd_TranMas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_SalesmanRpt, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel3.TabIndex = 231
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(931, 51)
        Me.Panel4.TabIndex = 232
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 760)
        Me.Panel6.TabIndex = 234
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
        Me.Panel5.TabIndex = 233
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
        Me.Panel1.TabIndex = 235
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
        Me.lbl_Title.Text = "收 銀 員 銷 售 統 計 表"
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
        Me.Panel8.TabIndex = 236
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
        Me.Panel7.Controls.Add(Me.cmbx_SettleID)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.btn_Search)
        Me.Panel7.Controls.Add(Me.cmbx_EndHour)
        Me.Panel7.Controls.Add(Me.cmbx_StartHour)
        Me.Panel7.Controls.Add(Me.Label4)
        Me.Panel7.Controls.Add(Me.Label3)
        Me.Panel7.Controls.Add(Me.dtp_EndDate)
        Me.Panel7.Controls.Add(Me.dtp_StartDate)
        Me.Panel7.Controls.Add(Me.Label2)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel7.Location = New System.Drawing.Point(43, 78)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 153)
        Me.Panel7.TabIndex = 237
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.White
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(732, 98)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 171
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'cmbx_SettleID
        '
        Me.cmbx_SettleID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_SettleID.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_SettleID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbx_SettleID.FormattingEnabled = True
        Me.cmbx_SettleID.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "20", "21", "22", "23"})
        Me.cmbx_SettleID.Location = New System.Drawing.Point(137, 101)
        Me.cmbx_SettleID.MaxDropDownItems = 24
        Me.cmbx_SettleID.Name = "cmbx_SettleID"
        Me.cmbx_SettleID.Size = New System.Drawing.Size(198, 39)
        Me.cmbx_SettleID.TabIndex = 165
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(30, 106)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 28)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "收銀員："
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.White
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(604, 98)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(122, 43)
        Me.btn_Search.TabIndex = 161
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'cmbx_EndHour
        '
        Me.cmbx_EndHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_EndHour.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_EndHour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbx_EndHour.FormattingEnabled = True
        Me.cmbx_EndHour.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmbx_EndHour.Location = New System.Drawing.Point(492, 58)
        Me.cmbx_EndHour.MaxDropDownItems = 24
        Me.cmbx_EndHour.Name = "cmbx_EndHour"
        Me.cmbx_EndHour.Size = New System.Drawing.Size(66, 39)
        Me.cmbx_EndHour.TabIndex = 160
        '
        'cmbx_StartHour
        '
        Me.cmbx_StartHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_StartHour.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_StartHour.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbx_StartHour.FormattingEnabled = True
        Me.cmbx_StartHour.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23"})
        Me.cmbx_StartHour.Location = New System.Drawing.Point(492, 14)
        Me.cmbx_StartHour.MaxDropDownItems = 24
        Me.cmbx_StartHour.Name = "cmbx_StartHour"
        Me.cmbx_StartHour.Size = New System.Drawing.Size(66, 39)
        Me.cmbx_StartHour.TabIndex = 159
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(363, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 28)
        Me.Label4.TabIndex = 157
        Me.Label4.Text = "結束時間："
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(363, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 28)
        Me.Label3.TabIndex = 156
        Me.Label3.Text = "起始時間："
        '
        'dtp_EndDate
        '
        Me.dtp_EndDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_EndDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_EndDate.Location = New System.Drawing.Point(137, 58)
        Me.dtp_EndDate.Name = "dtp_EndDate"
        Me.dtp_EndDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_EndDate.TabIndex = 155
        '
        'dtp_StartDate
        '
        Me.dtp_StartDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_StartDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_StartDate.Location = New System.Drawing.Point(137, 14)
        Me.dtp_StartDate.Name = "dtp_StartDate"
        Me.dtp_StartDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_StartDate.TabIndex = 154
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(9, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 28)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "結束日期："
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "起始日期："
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.grd_TranMas)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(43, 424)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(931, 242)
        Me.GroupBox2.TabIndex = 239
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "該收銀員銷售單據資料"
        '
        'grd_TranMas
        '
        Me.grd_TranMas.AllowUserToAddRows = False
        Me.grd_TranMas.AllowUserToDeleteRows = False
        Me.grd_TranMas.AllowUserToResizeColumns = False
        Me.grd_TranMas.AllowUserToResizeRows = False
        Me.grd_TranMas.BackgroundColor = System.Drawing.Color.White
        Me.grd_TranMas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle30.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TranMas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.grd_TranMas.ColumnHeadersHeight = 30
        Me.grd_TranMas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt3_TranMas_SER_NO, Me.Rtp3_TranMas_LOGIN_TIME, Me.Rpt3_TranMas_MON1, Me.Rtp3_TranMas_TOTAL_DISC_MON, Me.Rpt3_TranMas_TOTAL_DIF_MON, Me.Rpt3_TranMas_VIP_DISC_MON, Me.Rpt3_TranMas_BILL_DISC_MON, Me.Rpt3_TranMas_SERVICE_FEE, Me.Rpt3_TranMas_TOTAL_MON, Me.Rpt3_TranMas_CREDIT_CD_MON, Me.Rpt3_TranMas_CREDIT_MON, Me.Rpt3_TranMas_TICKET_MON, Me.Rpt3_TranMas_EXCEED_TICKET, Me.Rpt3_TranMAs_TAKEOUT, Me.Rpt3_TranMas_RCPT_NUMBER})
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
        Me.grd_TranMas.Size = New System.Drawing.Size(925, 210)
        Me.grd_TranMas.TabIndex = 229
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_SalesmanRpt)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(43, 231)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(931, 193)
        Me.GroupBox1.TabIndex = 238
        Me.GroupBox1.TabStop = False
        '
        'grd_SalesmanRpt
        '
        Me.grd_SalesmanRpt.AllowUserToAddRows = False
        Me.grd_SalesmanRpt.AllowUserToDeleteRows = False
        Me.grd_SalesmanRpt.AllowUserToResizeColumns = False
        Me.grd_SalesmanRpt.AllowUserToResizeRows = False
        Me.grd_SalesmanRpt.BackgroundColor = System.Drawing.Color.White
        Me.grd_SalesmanRpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_SalesmanRpt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.grd_SalesmanRpt.ColumnHeadersHeight = 30
        Me.grd_SalesmanRpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Sales_SETTLE_ID, Me.Sales_MON1, Me.Sales_TOTAL_DISC_MON, Me.Sales_TOTAL_DIF_MON, Me.Sales_SERVICE_FEE, Me.Sales_VIP_DISC_MON, Me.Sales_BILL_DISC_MON, Me.Sales_TOTAL_MON, Me.Sales_CREDIT_CD_MON, Me.Sales_CREDIT_MON, Me.Sales_TICKET_MON, Me.Sales_EXCEED_TICKET, Me.Sales_NUMBER_MON, Me.Sales_AR_MON})
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_SalesmanRpt.DefaultCellStyle = DataGridViewCellStyle17
        Me.grd_SalesmanRpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_SalesmanRpt.Location = New System.Drawing.Point(3, 29)
        Me.grd_SalesmanRpt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_SalesmanRpt.Name = "grd_SalesmanRpt"
        Me.grd_SalesmanRpt.ReadOnly = True
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle18.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_SalesmanRpt.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.grd_SalesmanRpt.RowHeadersVisible = False
        DataGridViewCellStyle19.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_SalesmanRpt.RowsDefaultCellStyle = DataGridViewCellStyle19
        Me.grd_SalesmanRpt.RowTemplate.Height = 24
        Me.grd_SalesmanRpt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_SalesmanRpt.Size = New System.Drawing.Size(925, 161)
        Me.grd_SalesmanRpt.TabIndex = 221
        '
        'Sales_SETTLE_ID
        '
        Me.Sales_SETTLE_ID.DataPropertyName = "SETTLE_ID"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Sales_SETTLE_ID.DefaultCellStyle = DataGridViewCellStyle3
        Me.Sales_SETTLE_ID.HeaderText = "收銀員"
        Me.Sales_SETTLE_ID.Name = "Sales_SETTLE_ID"
        Me.Sales_SETTLE_ID.ReadOnly = True
        '
        'Sales_MON1
        '
        Me.Sales_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Format = "0.#"
        Me.Sales_MON1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Sales_MON1.HeaderText = "餐點總額"
        Me.Sales_MON1.Name = "Sales_MON1"
        Me.Sales_MON1.ReadOnly = True
        Me.Sales_MON1.Width = 110
        '
        'Sales_TOTAL_DISC_MON
        '
        Me.Sales_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "0.#"
        Me.Sales_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle5
        Me.Sales_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.Sales_TOTAL_DISC_MON.Name = "Sales_TOTAL_DISC_MON"
        Me.Sales_TOTAL_DISC_MON.ReadOnly = True
        Me.Sales_TOTAL_DISC_MON.Width = 130
        '
        'Sales_TOTAL_DIF_MON
        '
        Me.Sales_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = "0.#"
        Me.Sales_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle6
        Me.Sales_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.Sales_TOTAL_DIF_MON.Name = "Sales_TOTAL_DIF_MON"
        Me.Sales_TOTAL_DIF_MON.ReadOnly = True
        Me.Sales_TOTAL_DIF_MON.Width = 150
        '
        'Sales_SERVICE_FEE
        '
        Me.Sales_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "0.#"
        Me.Sales_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle7
        Me.Sales_SERVICE_FEE.HeaderText = "服務費"
        Me.Sales_SERVICE_FEE.Name = "Sales_SERVICE_FEE"
        Me.Sales_SERVICE_FEE.ReadOnly = True
        Me.Sales_SERVICE_FEE.Width = 90
        '
        'Sales_VIP_DISC_MON
        '
        Me.Sales_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "0.#"
        Me.Sales_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle8
        Me.Sales_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.Sales_VIP_DISC_MON.Name = "Sales_VIP_DISC_MON"
        Me.Sales_VIP_DISC_MON.ReadOnly = True
        '
        'Sales_BILL_DISC_MON
        '
        Me.Sales_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Format = "0.#"
        Me.Sales_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle9
        Me.Sales_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Sales_BILL_DISC_MON.Name = "Sales_BILL_DISC_MON"
        Me.Sales_BILL_DISC_MON.ReadOnly = True
        '
        'Sales_TOTAL_MON
        '
        Me.Sales_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle10.Format = "0.#"
        Me.Sales_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle10
        Me.Sales_TOTAL_MON.HeaderText = "總消費額"
        Me.Sales_TOTAL_MON.Name = "Sales_TOTAL_MON"
        Me.Sales_TOTAL_MON.ReadOnly = True
        Me.Sales_TOTAL_MON.Width = 120
        '
        'Sales_CREDIT_CD_MON
        '
        Me.Sales_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.Format = "0.#"
        Me.Sales_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle20
        Me.Sales_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.Sales_CREDIT_CD_MON.Name = "Sales_CREDIT_CD_MON"
        Me.Sales_CREDIT_CD_MON.ReadOnly = True
        Me.Sales_CREDIT_CD_MON.Width = 80
        '
        'Sales_CREDIT_MON
        '
        Me.Sales_CREDIT_MON.DataPropertyName = "CREDIT_MON"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.Format = "0.#"
        Me.Sales_CREDIT_MON.DefaultCellStyle = DataGridViewCellStyle21
        Me.Sales_CREDIT_MON.HeaderText = "簽帳"
        Me.Sales_CREDIT_MON.Name = "Sales_CREDIT_MON"
        Me.Sales_CREDIT_MON.ReadOnly = True
        Me.Sales_CREDIT_MON.Visible = False
        '
        'Sales_TICKET_MON
        '
        Me.Sales_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.Format = "0.#"
        Me.Sales_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle22
        Me.Sales_TICKET_MON.HeaderText = "餐券"
        Me.Sales_TICKET_MON.Name = "Sales_TICKET_MON"
        Me.Sales_TICKET_MON.ReadOnly = True
        Me.Sales_TICKET_MON.Width = 80
        '
        'Sales_EXCEED_TICKET
        '
        Me.Sales_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Format = "0.#"
        Me.Sales_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle2
        Me.Sales_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.Sales_EXCEED_TICKET.Name = "Sales_EXCEED_TICKET"
        Me.Sales_EXCEED_TICKET.ReadOnly = True
        Me.Sales_EXCEED_TICKET.Visible = False
        '
        'Sales_NUMBER_MON
        '
        Me.Sales_NUMBER_MON.DataPropertyName = "NUMBER_MON"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.Format = "0.#"
        Me.Sales_NUMBER_MON.DefaultCellStyle = DataGridViewCellStyle23
        Me.Sales_NUMBER_MON.HeaderText = "發票金額"
        Me.Sales_NUMBER_MON.Name = "Sales_NUMBER_MON"
        Me.Sales_NUMBER_MON.ReadOnly = True
        Me.Sales_NUMBER_MON.Visible = False
        '
        'Sales_AR_MON
        '
        Me.Sales_AR_MON.DataPropertyName = "AR_MON"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.Format = "0.#"
        Me.Sales_AR_MON.DefaultCellStyle = DataGridViewCellStyle24
        Me.Sales_AR_MON.HeaderText = "應收現金"
        Me.Sales_AR_MON.Name = "Sales_AR_MON"
        Me.Sales_AR_MON.ReadOnly = True
        '
        'Rpt3_TranMas_SER_NO
        '
        Me.Rpt3_TranMas_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranMas_SER_NO.DefaultCellStyle = DataGridViewCellStyle25
        Me.Rpt3_TranMas_SER_NO.HeaderText = "流水號"
        Me.Rpt3_TranMas_SER_NO.Name = "Rpt3_TranMas_SER_NO"
        Me.Rpt3_TranMas_SER_NO.ReadOnly = True
        Me.Rpt3_TranMas_SER_NO.Width = 170
        '
        'Rtp3_TranMas_LOGIN_TIME
        '
        Me.Rtp3_TranMas_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        Me.Rtp3_TranMas_LOGIN_TIME.HeaderText = "登入時間"
        Me.Rtp3_TranMas_LOGIN_TIME.Name = "Rtp3_TranMas_LOGIN_TIME"
        Me.Rtp3_TranMas_LOGIN_TIME.ReadOnly = True
        Me.Rtp3_TranMas_LOGIN_TIME.Visible = False
        '
        'Rpt3_TranMas_MON1
        '
        Me.Rpt3_TranMas_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.Format = "0.#"
        Me.Rpt3_TranMas_MON1.DefaultCellStyle = DataGridViewCellStyle26
        Me.Rpt3_TranMas_MON1.HeaderText = "餐點總額"
        Me.Rpt3_TranMas_MON1.Name = "Rpt3_TranMas_MON1"
        Me.Rpt3_TranMas_MON1.ReadOnly = True
        Me.Rpt3_TranMas_MON1.Width = 110
        '
        'Rtp3_TranMas_TOTAL_DISC_MON
        '
        Me.Rtp3_TranMas_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.Format = "0.#"
        Me.Rtp3_TranMas_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle27
        Me.Rtp3_TranMas_TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.Rtp3_TranMas_TOTAL_DISC_MON.Name = "Rtp3_TranMas_TOTAL_DISC_MON"
        Me.Rtp3_TranMas_TOTAL_DISC_MON.ReadOnly = True
        Me.Rtp3_TranMas_TOTAL_DISC_MON.Width = 110
        '
        'Rpt3_TranMas_TOTAL_DIF_MON
        '
        Me.Rpt3_TranMas_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.Format = "0.#"
        Me.Rpt3_TranMas_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle28
        Me.Rpt3_TranMas_TOTAL_DIF_MON.HeaderText = "餐點補價差"
        Me.Rpt3_TranMas_TOTAL_DIF_MON.Name = "Rpt3_TranMas_TOTAL_DIF_MON"
        Me.Rpt3_TranMas_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt3_TranMas_TOTAL_DIF_MON.Width = 130
        '
        'Rpt3_TranMas_VIP_DISC_MON
        '
        Me.Rpt3_TranMas_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.Format = "0.#"
        Me.Rpt3_TranMas_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle29
        Me.Rpt3_TranMas_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.Rpt3_TranMas_VIP_DISC_MON.Name = "Rpt3_TranMas_VIP_DISC_MON"
        Me.Rpt3_TranMas_VIP_DISC_MON.ReadOnly = True
        Me.Rpt3_TranMas_VIP_DISC_MON.Width = 110
        '
        'Rpt3_TranMas_BILL_DISC_MON
        '
        Me.Rpt3_TranMas_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "0.#"
        Me.Rpt3_TranMas_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle1
        Me.Rpt3_TranMas_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt3_TranMas_BILL_DISC_MON.Name = "Rpt3_TranMas_BILL_DISC_MON"
        Me.Rpt3_TranMas_BILL_DISC_MON.ReadOnly = True
        '
        'Rpt3_TranMas_SERVICE_FEE
        '
        Me.Rpt3_TranMas_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.Format = "0.#"
        Me.Rpt3_TranMas_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle31
        Me.Rpt3_TranMas_SERVICE_FEE.HeaderText = "服務費"
        Me.Rpt3_TranMas_SERVICE_FEE.Name = "Rpt3_TranMas_SERVICE_FEE"
        Me.Rpt3_TranMas_SERVICE_FEE.ReadOnly = True
        Me.Rpt3_TranMas_SERVICE_FEE.Width = 80
        '
        'Rpt3_TranMas_TOTAL_MON
        '
        Me.Rpt3_TranMas_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle32.Format = "0.#"
        Me.Rpt3_TranMas_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle32
        Me.Rpt3_TranMas_TOTAL_MON.HeaderText = "總消費額"
        Me.Rpt3_TranMas_TOTAL_MON.Name = "Rpt3_TranMas_TOTAL_MON"
        Me.Rpt3_TranMas_TOTAL_MON.ReadOnly = True
        Me.Rpt3_TranMas_TOTAL_MON.Width = 110
        '
        'Rpt3_TranMas_CREDIT_CD_MON
        '
        Me.Rpt3_TranMas_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.Format = "0.#"
        Me.Rpt3_TranMas_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle33
        Me.Rpt3_TranMas_CREDIT_CD_MON.HeaderText = "刷卡金額"
        Me.Rpt3_TranMas_CREDIT_CD_MON.Name = "Rpt3_TranMas_CREDIT_CD_MON"
        Me.Rpt3_TranMas_CREDIT_CD_MON.ReadOnly = True
        Me.Rpt3_TranMas_CREDIT_CD_MON.Width = 110
        '
        'Rpt3_TranMas_CREDIT_MON
        '
        Me.Rpt3_TranMas_CREDIT_MON.DataPropertyName = "CREDIT_MON"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.Format = "0.#"
        Me.Rpt3_TranMas_CREDIT_MON.DefaultCellStyle = DataGridViewCellStyle34
        Me.Rpt3_TranMas_CREDIT_MON.HeaderText = "簽帳"
        Me.Rpt3_TranMas_CREDIT_MON.Name = "Rpt3_TranMas_CREDIT_MON"
        Me.Rpt3_TranMas_CREDIT_MON.ReadOnly = True
        Me.Rpt3_TranMas_CREDIT_MON.Visible = False
        '
        'Rpt3_TranMas_TICKET_MON
        '
        Me.Rpt3_TranMas_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.Format = "0.#"
        Me.Rpt3_TranMas_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle35
        Me.Rpt3_TranMas_TICKET_MON.HeaderText = "餐券金額"
        Me.Rpt3_TranMas_TICKET_MON.Name = "Rpt3_TranMas_TICKET_MON"
        Me.Rpt3_TranMas_TICKET_MON.ReadOnly = True
        Me.Rpt3_TranMas_TICKET_MON.Width = 110
        '
        'Rpt3_TranMas_EXCEED_TICKET
        '
        Me.Rpt3_TranMas_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.Format = "0.#"
        Me.Rpt3_TranMas_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle36
        Me.Rpt3_TranMas_EXCEED_TICKET.HeaderText = "餐券超收額"
        Me.Rpt3_TranMas_EXCEED_TICKET.Name = "Rpt3_TranMas_EXCEED_TICKET"
        Me.Rpt3_TranMas_EXCEED_TICKET.ReadOnly = True
        Me.Rpt3_TranMas_EXCEED_TICKET.Width = 110
        '
        'Rpt3_TranMAs_TAKEOUT
        '
        Me.Rpt3_TranMAs_TAKEOUT.DataPropertyName = "TAKEOUT"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranMAs_TAKEOUT.DefaultCellStyle = DataGridViewCellStyle37
        Me.Rpt3_TranMAs_TAKEOUT.HeaderText = "外帶別"
        Me.Rpt3_TranMAs_TAKEOUT.Name = "Rpt3_TranMAs_TAKEOUT"
        Me.Rpt3_TranMAs_TAKEOUT.ReadOnly = True
        '
        'Rpt3_TranMas_RCPT_NUMBER
        '
        Me.Rpt3_TranMas_RCPT_NUMBER.DataPropertyName = "RCPT_NUMBER"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle38.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranMas_RCPT_NUMBER.DefaultCellStyle = DataGridViewCellStyle38
        Me.Rpt3_TranMas_RCPT_NUMBER.HeaderText = "發票號碼"
        Me.Rpt3_TranMas_RCPT_NUMBER.Name = "Rpt3_TranMas_RCPT_NUMBER"
        Me.Rpt3_TranMas_RCPT_NUMBER.ReadOnly = True
        Me.Rpt3_TranMas_RCPT_NUMBER.Width = 170
        '
        'fm_36_007_SalesmanRpt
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
        Me.Name = "fm_36_007_SalesmanRpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.grd_TranMas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_SalesmanRpt, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cmbx_SettleID As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents cmbx_EndHour As System.Windows.Forms.ComboBox
    Friend WithEvents cmbx_StartHour As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtp_EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_SalesmanRpt As System.Windows.Forms.DataGridView
    Friend WithEvents grd_TranMas As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents Rpt3_TranMas_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rtp3_TranMas_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rtp3_TranMas_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_CREDIT_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMAs_TAKEOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_RCPT_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_SETTLE_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_CREDIT_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_NUMBER_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sales_AR_MON As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
