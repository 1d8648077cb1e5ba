<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_011_HourSale_Rpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_011_HourSale_Rpt))
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle74 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle75 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle76 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle77 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_Title = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btn_End = New System.Windows.Forms.Button
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.btn_Print = New System.Windows.Forms.Button
        Me.btn_Search = New System.Windows.Forms.Button
        Me.cmbx_EndHour = New System.Windows.Forms.ComboBox
        Me.cmbx_StartHour = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtp_EndDate = New System.Windows.Forms.DateTimePicker
        Me.dtp_StartDate = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grd_SalesHourRpt = New System.Windows.Forms.DataGridView
        Me.SalesHour_Timestamp = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_CREDIT_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesHour_AR_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.grd_SalesSumRpt = New System.Windows.Forms.DataGridView
        Me.SalesSum_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSumSERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_CREDIT_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SalesSum_AR_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_SalesHourRpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grd_SalesSumRpt, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel3.TabIndex = 243
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(931, 51)
        Me.Panel4.TabIndex = 244
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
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
        Me.Panel5.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(43, 760)
        Me.Panel5.TabIndex = 245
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
        Me.Panel1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel1.Location = New System.Drawing.Point(43, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(931, 43)
        Me.Panel1.TabIndex = 247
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
        Me.lbl_Title.Text = "時 段 銷 售 統 計 表"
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
        Me.Panel8.TabIndex = 248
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
        Me.Panel7.Size = New System.Drawing.Size(931, 104)
        Me.Panel7.TabIndex = 249
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.Transparent
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(733, 55)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 167
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.Transparent
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(605, 55)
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
        Me.cmbx_EndHour.Location = New System.Drawing.Point(492, 57)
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
        Me.Label4.Location = New System.Drawing.Point(363, 62)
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
        Me.dtp_EndDate.Location = New System.Drawing.Point(137, 57)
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
        Me.Label2.Location = New System.Drawing.Point(9, 62)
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_SalesHourRpt)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(43, 182)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(931, 381)
        Me.GroupBox1.TabIndex = 250
        Me.GroupBox1.TabStop = False
        '
        'grd_SalesHourRpt
        '
        Me.grd_SalesHourRpt.AllowUserToAddRows = False
        Me.grd_SalesHourRpt.AllowUserToDeleteRows = False
        Me.grd_SalesHourRpt.AllowUserToResizeColumns = False
        Me.grd_SalesHourRpt.AllowUserToResizeRows = False
        Me.grd_SalesHourRpt.BackgroundColor = System.Drawing.Color.White
        Me.grd_SalesHourRpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_SalesHourRpt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.grd_SalesHourRpt.ColumnHeadersHeight = 30
        Me.grd_SalesHourRpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SalesHour_Timestamp, Me.SalesHour_MON1, Me.SalesHour_TOTAL_DISC_MON, Me.SalesHour_TOTAL_DIF_MON, Me.SalesHour_SERVICE_FEE, Me.SalesHour_VIP_DISC_MON, Me.SalesHour_BILL_DISC_MON, Me.SalesHour_TOTAL_MON, Me.SalesHour_CREDIT_CD_MON, Me.SalesHour_CREDIT_MON, Me.SalesHour_TICKET_MON, Me.SalesHour_EXCEED_TICKET, Me.SalesHour_AR_MON})
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle27.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle27.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_SalesHourRpt.DefaultCellStyle = DataGridViewCellStyle27
        Me.grd_SalesHourRpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_SalesHourRpt.Location = New System.Drawing.Point(3, 29)
        Me.grd_SalesHourRpt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_SalesHourRpt.Name = "grd_SalesHourRpt"
        Me.grd_SalesHourRpt.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle28.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_SalesHourRpt.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        Me.grd_SalesHourRpt.RowHeadersVisible = False
        DataGridViewCellStyle29.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_SalesHourRpt.RowsDefaultCellStyle = DataGridViewCellStyle29
        Me.grd_SalesHourRpt.RowTemplate.Height = 24
        Me.grd_SalesHourRpt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_SalesHourRpt.Size = New System.Drawing.Size(925, 349)
        Me.grd_SalesHourRpt.TabIndex = 222
        '
        'SalesHour_Timestamp
        '
        Me.SalesHour_Timestamp.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SalesHour_Timestamp.DefaultCellStyle = DataGridViewCellStyle32
        Me.SalesHour_Timestamp.HeaderText = "時間區段"
        Me.SalesHour_Timestamp.Name = "SalesHour_Timestamp"
        Me.SalesHour_Timestamp.ReadOnly = True
        Me.SalesHour_Timestamp.Width = 170
        '
        'SalesHour_MON1
        '
        Me.SalesHour_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle68.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle68.Format = "0.#"
        Me.SalesHour_MON1.DefaultCellStyle = DataGridViewCellStyle68
        Me.SalesHour_MON1.HeaderText = "餐點總額"
        Me.SalesHour_MON1.Name = "SalesHour_MON1"
        Me.SalesHour_MON1.ReadOnly = True
        Me.SalesHour_MON1.Width = 110
        '
        'SalesHour_TOTAL_DISC_MON
        '
        Me.SalesHour_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle69.Format = "0.#"
        Me.SalesHour_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle69
        Me.SalesHour_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.SalesHour_TOTAL_DISC_MON.Name = "SalesHour_TOTAL_DISC_MON"
        Me.SalesHour_TOTAL_DISC_MON.ReadOnly = True
        Me.SalesHour_TOTAL_DISC_MON.Width = 130
        '
        'SalesHour_TOTAL_DIF_MON
        '
        Me.SalesHour_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle70.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle70.Format = "0.#"
        Me.SalesHour_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle70
        Me.SalesHour_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.SalesHour_TOTAL_DIF_MON.Name = "SalesHour_TOTAL_DIF_MON"
        Me.SalesHour_TOTAL_DIF_MON.ReadOnly = True
        Me.SalesHour_TOTAL_DIF_MON.Width = 150
        '
        'SalesHour_SERVICE_FEE
        '
        Me.SalesHour_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle71.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle71.Format = "0.#"
        Me.SalesHour_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle71
        Me.SalesHour_SERVICE_FEE.HeaderText = "服務費"
        Me.SalesHour_SERVICE_FEE.Name = "SalesHour_SERVICE_FEE"
        Me.SalesHour_SERVICE_FEE.ReadOnly = True
        Me.SalesHour_SERVICE_FEE.Width = 90
        '
        'SalesHour_VIP_DISC_MON
        '
        Me.SalesHour_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle72.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle72.Format = "0.#"
        Me.SalesHour_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle72
        Me.SalesHour_VIP_DISC_MON.HeaderText = "總VIP折扣"
        Me.SalesHour_VIP_DISC_MON.Name = "SalesHour_VIP_DISC_MON"
        Me.SalesHour_VIP_DISC_MON.ReadOnly = True
        Me.SalesHour_VIP_DISC_MON.Width = 120
        '
        'SalesHour_BILL_DISC_MON
        '
        Me.SalesHour_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle73.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle73.Format = "0.#"
        Me.SalesHour_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle73
        Me.SalesHour_BILL_DISC_MON.HeaderText = "總一般折扣"
        Me.SalesHour_BILL_DISC_MON.Name = "SalesHour_BILL_DISC_MON"
        Me.SalesHour_BILL_DISC_MON.ReadOnly = True
        Me.SalesHour_BILL_DISC_MON.Width = 120
        '
        'SalesHour_TOTAL_MON
        '
        Me.SalesHour_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle18.Format = "0.#"
        Me.SalesHour_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle18
        Me.SalesHour_TOTAL_MON.HeaderText = "總消費額"
        Me.SalesHour_TOTAL_MON.Name = "SalesHour_TOTAL_MON"
        Me.SalesHour_TOTAL_MON.ReadOnly = True
        Me.SalesHour_TOTAL_MON.Width = 120
        '
        'SalesHour_CREDIT_CD_MON
        '
        Me.SalesHour_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.Format = "0.#"
        Me.SalesHour_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle19
        Me.SalesHour_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.SalesHour_CREDIT_CD_MON.Name = "SalesHour_CREDIT_CD_MON"
        Me.SalesHour_CREDIT_CD_MON.ReadOnly = True
        Me.SalesHour_CREDIT_CD_MON.Width = 80
        '
        'SalesHour_CREDIT_MON
        '
        Me.SalesHour_CREDIT_MON.DataPropertyName = "CREDIT_MON"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle20.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle20.Format = "0.#"
        Me.SalesHour_CREDIT_MON.DefaultCellStyle = DataGridViewCellStyle20
        Me.SalesHour_CREDIT_MON.HeaderText = "簽帳"
        Me.SalesHour_CREDIT_MON.Name = "SalesHour_CREDIT_MON"
        Me.SalesHour_CREDIT_MON.ReadOnly = True
        Me.SalesHour_CREDIT_MON.Visible = False
        '
        'SalesHour_TICKET_MON
        '
        Me.SalesHour_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.Format = "0.#"
        Me.SalesHour_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle21
        Me.SalesHour_TICKET_MON.HeaderText = "餐券"
        Me.SalesHour_TICKET_MON.Name = "SalesHour_TICKET_MON"
        Me.SalesHour_TICKET_MON.ReadOnly = True
        Me.SalesHour_TICKET_MON.Width = 80
        '
        'SalesHour_EXCEED_TICKET
        '
        Me.SalesHour_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.Format = "0.#"
        Me.SalesHour_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle22
        Me.SalesHour_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.SalesHour_EXCEED_TICKET.Name = "SalesHour_EXCEED_TICKET"
        Me.SalesHour_EXCEED_TICKET.ReadOnly = True
        Me.SalesHour_EXCEED_TICKET.Visible = False
        '
        'SalesHour_AR_MON
        '
        Me.SalesHour_AR_MON.DataPropertyName = "AR_MON"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle37.Format = "0.#"
        Me.SalesHour_AR_MON.DefaultCellStyle = DataGridViewCellStyle37
        Me.SalesHour_AR_MON.HeaderText = "應收現金"
        Me.SalesHour_AR_MON.Name = "SalesHour_AR_MON"
        Me.SalesHour_AR_MON.ReadOnly = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.grd_SalesSumRpt)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(43, 563)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(931, 103)
        Me.GroupBox2.TabIndex = 251
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "總計"
        '
        'grd_SalesSumRpt
        '
        Me.grd_SalesSumRpt.AllowUserToAddRows = False
        Me.grd_SalesSumRpt.AllowUserToDeleteRows = False
        Me.grd_SalesSumRpt.AllowUserToResizeColumns = False
        Me.grd_SalesSumRpt.AllowUserToResizeRows = False
        Me.grd_SalesSumRpt.BackgroundColor = System.Drawing.Color.White
        Me.grd_SalesSumRpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_SalesSumRpt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.grd_SalesSumRpt.ColumnHeadersHeight = 30
        Me.grd_SalesSumRpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SalesSum_MON1, Me.SalesSum_TOTAL_DISC_MON, Me.SalesSum_TOTAL_DIF_MON, Me.SalesSumSERVICE_FEE, Me.SalesSum_VIP_DISC_MON, Me.SalesSum_BILL_DISC_MON, Me.SalesSum_TOTAL_MON, Me.SalesSum_CREDIT_CD_MON, Me.SalesSum_CREDIT_MON, Me.SalesSum_TICKET_MON, Me.SalesSum_EXCEED_TICKET, Me.SalesSum_AR_MON})
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle63.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle63.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle63.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle63.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle63.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_SalesSumRpt.DefaultCellStyle = DataGridViewCellStyle63
        Me.grd_SalesSumRpt.Location = New System.Drawing.Point(3, 25)
        Me.grd_SalesSumRpt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_SalesSumRpt.Name = "grd_SalesSumRpt"
        Me.grd_SalesSumRpt.ReadOnly = True
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle65.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle65.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle65.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle65.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle65.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_SalesSumRpt.RowHeadersDefaultCellStyle = DataGridViewCellStyle65
        Me.grd_SalesSumRpt.RowHeadersVisible = False
        DataGridViewCellStyle66.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_SalesSumRpt.RowsDefaultCellStyle = DataGridViewCellStyle66
        Me.grd_SalesSumRpt.RowTemplate.Height = 24
        Me.grd_SalesSumRpt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_SalesSumRpt.Size = New System.Drawing.Size(930, 71)
        Me.grd_SalesSumRpt.TabIndex = 223
        '
        'SalesSum_MON1
        '
        Me.SalesSum_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle67.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle67.Format = "0.#"
        Me.SalesSum_MON1.DefaultCellStyle = DataGridViewCellStyle67
        Me.SalesSum_MON1.HeaderText = "餐點總額"
        Me.SalesSum_MON1.Name = "SalesSum_MON1"
        Me.SalesSum_MON1.ReadOnly = True
        '
        'SalesSum_TOTAL_DISC_MON
        '
        Me.SalesSum_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle74.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle74.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle74.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle74.Format = "0.#"
        Me.SalesSum_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle74
        Me.SalesSum_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.SalesSum_TOTAL_DISC_MON.Name = "SalesSum_TOTAL_DISC_MON"
        Me.SalesSum_TOTAL_DISC_MON.ReadOnly = True
        Me.SalesSum_TOTAL_DISC_MON.Width = 120
        '
        'SalesSum_TOTAL_DIF_MON
        '
        Me.SalesSum_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle75.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle75.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle75.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle75.Format = "0.#"
        Me.SalesSum_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle75
        Me.SalesSum_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.SalesSum_TOTAL_DIF_MON.Name = "SalesSum_TOTAL_DIF_MON"
        Me.SalesSum_TOTAL_DIF_MON.ReadOnly = True
        Me.SalesSum_TOTAL_DIF_MON.Width = 140
        '
        'SalesSumSERVICE_FEE
        '
        Me.SalesSumSERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle76.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle76.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle76.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle76.Format = "0.#"
        Me.SalesSumSERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle76
        Me.SalesSumSERVICE_FEE.HeaderText = "服務費"
        Me.SalesSumSERVICE_FEE.Name = "SalesSumSERVICE_FEE"
        Me.SalesSumSERVICE_FEE.ReadOnly = True
        '
        'SalesSum_VIP_DISC_MON
        '
        Me.SalesSum_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle77.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle77.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle77.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle77.Format = "0.#"
        Me.SalesSum_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle77
        Me.SalesSum_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.SalesSum_VIP_DISC_MON.Name = "SalesSum_VIP_DISC_MON"
        Me.SalesSum_VIP_DISC_MON.ReadOnly = True
        '
        'SalesSum_BILL_DISC_MON
        '
        Me.SalesSum_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.Format = "0.#"
        Me.SalesSum_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle24
        Me.SalesSum_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.SalesSum_BILL_DISC_MON.Name = "SalesSum_BILL_DISC_MON"
        Me.SalesSum_BILL_DISC_MON.ReadOnly = True
        '
        'SalesSum_TOTAL_MON
        '
        Me.SalesSum_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle30.Format = "0.#"
        Me.SalesSum_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle30
        Me.SalesSum_TOTAL_MON.HeaderText = "總消費額"
        Me.SalesSum_TOTAL_MON.Name = "SalesSum_TOTAL_MON"
        Me.SalesSum_TOTAL_MON.ReadOnly = True
        '
        'SalesSum_CREDIT_CD_MON
        '
        Me.SalesSum_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.Format = "0.#"
        Me.SalesSum_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle31
        Me.SalesSum_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.SalesSum_CREDIT_CD_MON.Name = "SalesSum_CREDIT_CD_MON"
        Me.SalesSum_CREDIT_CD_MON.ReadOnly = True
        Me.SalesSum_CREDIT_CD_MON.Width = 80
        '
        'SalesSum_CREDIT_MON
        '
        Me.SalesSum_CREDIT_MON.DataPropertyName = "CREDIT_MON"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle64.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle64.Format = "0.#"
        Me.SalesSum_CREDIT_MON.DefaultCellStyle = DataGridViewCellStyle64
        Me.SalesSum_CREDIT_MON.HeaderText = "簽帳"
        Me.SalesSum_CREDIT_MON.Name = "SalesSum_CREDIT_MON"
        Me.SalesSum_CREDIT_MON.ReadOnly = True
        Me.SalesSum_CREDIT_MON.Visible = False
        Me.SalesSum_CREDIT_MON.Width = 80
        '
        'SalesSum_TICKET_MON
        '
        Me.SalesSum_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "0.#"
        Me.SalesSum_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle1
        Me.SalesSum_TICKET_MON.HeaderText = "餐券"
        Me.SalesSum_TICKET_MON.Name = "SalesSum_TICKET_MON"
        Me.SalesSum_TICKET_MON.ReadOnly = True
        Me.SalesSum_TICKET_MON.Width = 80
        '
        'SalesSum_EXCEED_TICKET
        '
        Me.SalesSum_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Format = "0.#"
        Me.SalesSum_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle2
        Me.SalesSum_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.SalesSum_EXCEED_TICKET.Name = "SalesSum_EXCEED_TICKET"
        Me.SalesSum_EXCEED_TICKET.ReadOnly = True
        Me.SalesSum_EXCEED_TICKET.Visible = False
        '
        'SalesSum_AR_MON
        '
        Me.SalesSum_AR_MON.DataPropertyName = "AR_MON"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Format = "0.#"
        Me.SalesSum_AR_MON.DefaultCellStyle = DataGridViewCellStyle3
        Me.SalesSum_AR_MON.HeaderText = "應收現金"
        Me.SalesSum_AR_MON.Name = "SalesSum_AR_MON"
        Me.SalesSum_AR_MON.ReadOnly = True
        '
        'fm_36_011_HourSale_Rpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "fm_36_011_HourSale_Rpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_SalesHourRpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.grd_SalesSumRpt, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cmbx_EndHour As System.Windows.Forms.ComboBox
    Friend WithEvents cmbx_StartHour As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtp_EndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_StartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_SalesHourRpt As System.Windows.Forms.DataGridView
    Friend WithEvents grd_SalesSumRpt As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents SalesSum_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSumSERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_CREDIT_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesSum_AR_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_Timestamp As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_CREDIT_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SalesHour_AR_MON As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
