<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_012_BillStatus_RPT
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
    '可以使用 Windows Form 設計工具進行修改
    '請不要使用程式碼編輯器進行修改
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_012_BillStatus_RPT))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btn_Print = New System.Windows.Forms.Button()
        Me.cmb_Status = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmb_SettleID = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.cmbx_EndHour = New System.Windows.Forms.ComboBox()
        Me.cmbx_StartHour = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtp_EndDate = New System.Windows.Forms.DateTimePicker()
        Me.dtp_StartDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grd_BillStatus = New System.Windows.Forms.DataGridView()
        Me.COUNTER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SETTLE_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCPT_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SUM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_TAX_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FINISHED = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MANUAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.INVALID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel7.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_BillStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_Print)
        Me.Panel7.Controls.Add(Me.cmb_Status)
        Me.Panel7.Controls.Add(Me.Label6)
        Me.Panel7.Controls.Add(Me.cmb_SettleID)
        Me.Panel7.Controls.Add(Me.Label5)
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
        Me.Panel7.Location = New System.Drawing.Point(43, 35)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 168)
        Me.Panel7.TabIndex = 247
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.Transparent
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(773, 61)
        Me.btn_Print.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 166
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'cmb_Status
        '
        Me.cmb_Status.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Status.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmb_Status.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_Status.FormattingEnabled = True
        Me.cmb_Status.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "20", "21", "22", "23"})
        Me.cmb_Status.Location = New System.Drawing.Point(504, 120)
        Me.cmb_Status.Margin = New System.Windows.Forms.Padding(5)
        Me.cmb_Status.MaxDropDownItems = 24
        Me.cmb_Status.Name = "cmb_Status"
        Me.cmb_Status.Size = New System.Drawing.Size(213, 39)
        Me.cmb_Status.TabIndex = 165
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(376, 122)
        Me.Label6.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(135, 28)
        Me.Label6.TabIndex = 164
        Me.Label6.Text = "交易狀態："
        '
        'cmb_SettleID
        '
        Me.cmb_SettleID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_SettleID.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmb_SettleID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_SettleID.FormattingEnabled = True
        Me.cmb_SettleID.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "20", "21", "22", "23"})
        Me.cmb_SettleID.Location = New System.Drawing.Point(140, 120)
        Me.cmb_SettleID.Margin = New System.Windows.Forms.Padding(5)
        Me.cmb_SettleID.MaxDropDownItems = 24
        Me.cmb_SettleID.Name = "cmb_SettleID"
        Me.cmb_SettleID.Size = New System.Drawing.Size(213, 39)
        Me.cmb_SettleID.TabIndex = 163
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(13, 122)
        Me.Label5.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 28)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "結帳人員："
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.Transparent
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(641, 61)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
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
        Me.cmbx_EndHour.Location = New System.Drawing.Point(504, 65)
        Me.cmbx_EndHour.Margin = New System.Windows.Forms.Padding(5)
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
        Me.cmbx_StartHour.Location = New System.Drawing.Point(504, 11)
        Me.cmbx_StartHour.Margin = New System.Windows.Forms.Padding(5)
        Me.cmbx_StartHour.MaxDropDownItems = 24
        Me.cmbx_StartHour.Name = "cmbx_StartHour"
        Me.cmbx_StartHour.Size = New System.Drawing.Size(66, 39)
        Me.cmbx_StartHour.TabIndex = 159
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(376, 68)
        Me.Label4.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 28)
        Me.Label4.TabIndex = 157
        Me.Label4.Text = "結束時間："
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(376, 13)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(135, 28)
        Me.Label3.TabIndex = 156
        Me.Label3.Text = "起始時間："
        '
        'dtp_EndDate
        '
        Me.dtp_EndDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_EndDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_EndDate.Location = New System.Drawing.Point(140, 65)
        Me.dtp_EndDate.Margin = New System.Windows.Forms.Padding(5)
        Me.dtp_EndDate.Name = "dtp_EndDate"
        Me.dtp_EndDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_EndDate.TabIndex = 155
        '
        'dtp_StartDate
        '
        Me.dtp_StartDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_StartDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_StartDate.Location = New System.Drawing.Point(140, 11)
        Me.dtp_StartDate.Margin = New System.Windows.Forms.Padding(5)
        Me.dtp_StartDate.Name = "dtp_StartDate"
        Me.dtp_StartDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_StartDate.TabIndex = 154
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(13, 68)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(135, 28)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "結束日期："
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "起始日期："
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.btn_End)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(43, 666)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(931, 43)
        Me.Panel10.TabIndex = 251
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
        Me.btn_End.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_BillStatus)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(43, 203)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(5)
        Me.GroupBox1.Size = New System.Drawing.Size(931, 463)
        Me.GroupBox1.TabIndex = 248
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "交易狀態表"
        '
        'grd_BillStatus
        '
        Me.grd_BillStatus.AllowUserToAddRows = False
        Me.grd_BillStatus.AllowUserToDeleteRows = False
        Me.grd_BillStatus.AllowUserToResizeColumns = False
        Me.grd_BillStatus.AllowUserToResizeRows = False
        Me.grd_BillStatus.BackgroundColor = System.Drawing.Color.White
        Me.grd_BillStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_BillStatus.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_BillStatus.ColumnHeadersHeight = 30
        Me.grd_BillStatus.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COUNTER_NO, Me.SETTLE_ID, Me.STATUS, Me.LOGIN_TIME, Me.SER_NO, Me.RCPT_SER_NO, Me.SUM, Me.TOTAL_TAX_MON, Me.TOTAL_DIF_MON, Me.TOTAL_DISC_MON, Me.TOTAL_MON, Me.FINISHED, Me.MANUAL, Me.INVALID})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_BillStatus.DefaultCellStyle = DataGridViewCellStyle10
        Me.grd_BillStatus.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_BillStatus.Location = New System.Drawing.Point(5, 33)
        Me.grd_BillStatus.Margin = New System.Windows.Forms.Padding(5)
        Me.grd_BillStatus.Name = "grd_BillStatus"
        Me.grd_BillStatus.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_BillStatus.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grd_BillStatus.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_BillStatus.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.grd_BillStatus.RowTemplate.Height = 24
        Me.grd_BillStatus.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_BillStatus.Size = New System.Drawing.Size(921, 425)
        Me.grd_BillStatus.TabIndex = 227
        '
        'COUNTER_NO
        '
        Me.COUNTER_NO.DataPropertyName = "COUNTER_NO"
        Me.COUNTER_NO.HeaderText = "收銀機號"
        Me.COUNTER_NO.Name = "COUNTER_NO"
        Me.COUNTER_NO.ReadOnly = True
        Me.COUNTER_NO.Width = 105
        '
        'SETTLE_ID
        '
        Me.SETTLE_ID.DataPropertyName = "SETTLE_ID"
        Me.SETTLE_ID.HeaderText = "結帳人員"
        Me.SETTLE_ID.Name = "SETTLE_ID"
        Me.SETTLE_ID.ReadOnly = True
        Me.SETTLE_ID.Width = 105
        '
        'STATUS
        '
        Me.STATUS.DataPropertyName = "STATUS"
        Me.STATUS.HeaderText = "狀態"
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        Me.STATUS.Width = 85
        '
        'LOGIN_TIME
        '
        Me.LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle2.Format = "yyyy/MM/dd HH:mm:ss"
        Me.LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle2
        Me.LOGIN_TIME.HeaderText = "時間"
        Me.LOGIN_TIME.Name = "LOGIN_TIME"
        Me.LOGIN_TIME.ReadOnly = True
        Me.LOGIN_TIME.Width = 120
        '
        'SER_NO
        '
        Me.SER_NO.DataPropertyName = "SER_NO"
        Me.SER_NO.HeaderText = "流水號"
        Me.SER_NO.Name = "SER_NO"
        Me.SER_NO.ReadOnly = True
        Me.SER_NO.Width = 160
        '
        'RCPT_SER_NO
        '
        Me.RCPT_SER_NO.DataPropertyName = "RCPT_SER_NO"
        Me.RCPT_SER_NO.HeaderText = "發票號碼"
        Me.RCPT_SER_NO.Name = "RCPT_SER_NO"
        Me.RCPT_SER_NO.ReadOnly = True
        Me.RCPT_SER_NO.Width = 105
        '
        'SUM
        '
        Me.SUM.DataPropertyName = "SUM"
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.SUM.DefaultCellStyle = DataGridViewCellStyle3
        Me.SUM.HeaderText = "總金額"
        Me.SUM.Name = "SUM"
        Me.SUM.ReadOnly = True
        Me.SUM.Width = 85
        '
        'TOTAL_TAX_MON
        '
        Me.TOTAL_TAX_MON.DataPropertyName = "TOTAL_TAX_MON"
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.TOTAL_TAX_MON.DefaultCellStyle = DataGridViewCellStyle4
        Me.TOTAL_TAX_MON.HeaderText = "稅捐$"
        Me.TOTAL_TAX_MON.Name = "TOTAL_TAX_MON"
        Me.TOTAL_TAX_MON.ReadOnly = True
        Me.TOTAL_TAX_MON.Width = 85
        '
        'TOTAL_DIF_MON
        '
        Me.TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle5
        Me.TOTAL_DIF_MON.HeaderText = "補差$"
        Me.TOTAL_DIF_MON.Name = "TOTAL_DIF_MON"
        Me.TOTAL_DIF_MON.ReadOnly = True
        Me.TOTAL_DIF_MON.Width = 85
        '
        'TOTAL_DISC_MON
        '
        Me.TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle6
        Me.TOTAL_DISC_MON.HeaderText = "折扣$"
        Me.TOTAL_DISC_MON.Name = "TOTAL_DISC_MON"
        Me.TOTAL_DISC_MON.ReadOnly = True
        Me.TOTAL_DISC_MON.Width = 85
        '
        'TOTAL_MON
        '
        Me.TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle7
        Me.TOTAL_MON.HeaderText = "付款$"
        Me.TOTAL_MON.Name = "TOTAL_MON"
        Me.TOTAL_MON.ReadOnly = True
        Me.TOTAL_MON.Width = 85
        '
        'FINISHED
        '
        Me.FINISHED.DataPropertyName = "FINISHED"
        Me.FINISHED.HeaderText = "FINISHED"
        Me.FINISHED.Name = "FINISHED"
        Me.FINISHED.ReadOnly = True
        Me.FINISHED.Visible = False
        '
        'MANUAL
        '
        Me.MANUAL.DataPropertyName = "MANUAL"
        Me.MANUAL.HeaderText = "MANUAL"
        Me.MANUAL.Name = "MANUAL"
        Me.MANUAL.ReadOnly = True
        Me.MANUAL.Visible = False
        '
        'INVALID
        '
        Me.INVALID.DataPropertyName = "INVALID"
        Me.INVALID.HeaderText = "INVALID"
        Me.INVALID.Name = "INVALID"
        Me.INVALID.ReadOnly = True
        Me.INVALID.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(931, 35)
        Me.Panel3.TabIndex = 243
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(110, 1638)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(92, 117)
        Me.Panel2.TabIndex = 217
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(931, 51)
        Me.Panel4.TabIndex = 244
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 760)
        Me.Panel6.TabIndex = 246
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(43, 760)
        Me.Panel5.TabIndex = 245
        '
        'fm_36_012_BillStatus_RPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_36_012_BillStatus_RPT"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_BillStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents cmbx_EndHour As System.Windows.Forms.ComboBox
    Friend WithEvents cmbx_StartHour As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtp_EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_BillStatus As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents cmb_SettleID As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmb_Status As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents COUNTER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SETTLE_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCPT_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SUM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_TAX_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FINISHED As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MANUAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents INVALID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Print As System.Windows.Forms.Button
End Class
