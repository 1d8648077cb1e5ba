<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_008_SalesSum_DayRpt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_008_SalesSum_DayRpt))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.gpbx_PrdSum = New System.Windows.Forms.GroupBox()
        Me.grd_PrdSumRpt = New System.Windows.Forms.DataGridView()
        Me.PrdSum_PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrdSum_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrdSum_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrdSum_COUNT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrdSum_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrdSum_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrdSum_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gpbx_TakeOutSum = New System.Windows.Forms.GroupBox()
        Me.grd_TakeoutSumRpt = New System.Windows.Forms.DataGridView()
        Me.TakeoutSum_TAKEOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_TAKEOUT_DESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TakeoutSum_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.gpbx_PrdSum.SuspendLayout()
        CType(Me.grd_PrdSumRpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbx_TakeOutSum.SuspendLayout()
        CType(Me.grd_TakeoutSumRpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(930, 35)
        Me.Panel3.TabIndex = 239
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(930, 51)
        Me.Panel4.TabIndex = 240
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(973, 0)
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
        Me.Panel1.Size = New System.Drawing.Size(930, 43)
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
        Me.lbl_Title.Size = New System.Drawing.Size(930, 43)
        Me.lbl_Title.TabIndex = 19
        Me.lbl_Title.Text = "日 銷 售 總 表"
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
        Me.Panel8.Size = New System.Drawing.Size(930, 43)
        Me.Panel8.TabIndex = 244
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(808, 0)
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
        Me.Panel7.Size = New System.Drawing.Size(930, 69)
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
        Me.btn_Print.TabIndex = 170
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
        'gpbx_PrdSum
        '
        Me.gpbx_PrdSum.BackColor = System.Drawing.Color.Transparent
        Me.gpbx_PrdSum.Controls.Add(Me.grd_PrdSumRpt)
        Me.gpbx_PrdSum.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpbx_PrdSum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gpbx_PrdSum.Location = New System.Drawing.Point(43, 147)
        Me.gpbx_PrdSum.Name = "gpbx_PrdSum"
        Me.gpbx_PrdSum.Size = New System.Drawing.Size(930, 353)
        Me.gpbx_PrdSum.TabIndex = 246
        Me.gpbx_PrdSum.TabStop = False
        Me.gpbx_PrdSum.Text = "餐點銷售統計"
        '
        'grd_PrdSumRpt
        '
        Me.grd_PrdSumRpt.AllowUserToAddRows = False
        Me.grd_PrdSumRpt.AllowUserToDeleteRows = False
        Me.grd_PrdSumRpt.AllowUserToResizeColumns = False
        Me.grd_PrdSumRpt.AllowUserToResizeRows = False
        Me.grd_PrdSumRpt.BackgroundColor = System.Drawing.Color.White
        Me.grd_PrdSumRpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdSumRpt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grd_PrdSumRpt.ColumnHeadersHeight = 30
        Me.grd_PrdSumRpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PrdSum_PRD_ID, Me.PrdSum_PRD_NAME, Me.PrdSum_PRICE, Me.PrdSum_COUNT, Me.PrdSum_TOTAL_MON, Me.PrdSum_DISC_MON, Me.PrdSum_DIF_MON})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_PrdSumRpt.DefaultCellStyle = DataGridViewCellStyle9
        Me.grd_PrdSumRpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_PrdSumRpt.Location = New System.Drawing.Point(3, 29)
        Me.grd_PrdSumRpt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_PrdSumRpt.Name = "grd_PrdSumRpt"
        Me.grd_PrdSumRpt.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_PrdSumRpt.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grd_PrdSumRpt.RowHeadersVisible = False
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_PrdSumRpt.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.grd_PrdSumRpt.RowTemplate.Height = 24
        Me.grd_PrdSumRpt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_PrdSumRpt.Size = New System.Drawing.Size(924, 321)
        Me.grd_PrdSumRpt.TabIndex = 223
        '
        'PrdSum_PRD_ID
        '
        Me.PrdSum_PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.PrdSum_PRD_ID.DefaultCellStyle = DataGridViewCellStyle16
        Me.PrdSum_PRD_ID.HeaderText = "餐點編號"
        Me.PrdSum_PRD_ID.Name = "PrdSum_PRD_ID"
        Me.PrdSum_PRD_ID.ReadOnly = True
        Me.PrdSum_PRD_ID.Visible = False
        Me.PrdSum_PRD_ID.Width = 80
        '
        'PrdSum_PRD_NAME
        '
        Me.PrdSum_PRD_NAME.DataPropertyName = "PRD_NAME"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PrdSum_PRD_NAME.DefaultCellStyle = DataGridViewCellStyle20
        Me.PrdSum_PRD_NAME.HeaderText = "餐點名稱"
        Me.PrdSum_PRD_NAME.Name = "PrdSum_PRD_NAME"
        Me.PrdSum_PRD_NAME.ReadOnly = True
        Me.PrdSum_PRD_NAME.Width = 200
        '
        'PrdSum_PRICE
        '
        Me.PrdSum_PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle21.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.Format = "0.#"
        Me.PrdSum_PRICE.DefaultCellStyle = DataGridViewCellStyle21
        Me.PrdSum_PRICE.HeaderText = "單價"
        Me.PrdSum_PRICE.Name = "PrdSum_PRICE"
        Me.PrdSum_PRICE.ReadOnly = True
        Me.PrdSum_PRICE.Width = 80
        '
        'PrdSum_COUNT
        '
        Me.PrdSum_COUNT.DataPropertyName = "COUNT"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle22.Format = "0.#"
        Me.PrdSum_COUNT.DefaultCellStyle = DataGridViewCellStyle22
        Me.PrdSum_COUNT.HeaderText = "數量"
        Me.PrdSum_COUNT.Name = "PrdSum_COUNT"
        Me.PrdSum_COUNT.ReadOnly = True
        Me.PrdSum_COUNT.Width = 80
        '
        'PrdSum_TOTAL_MON
        '
        Me.PrdSum_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.Format = "0.#"
        Me.PrdSum_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle23
        Me.PrdSum_TOTAL_MON.HeaderText = "餐點總銷售額"
        Me.PrdSum_TOTAL_MON.Name = "PrdSum_TOTAL_MON"
        Me.PrdSum_TOTAL_MON.ReadOnly = True
        Me.PrdSum_TOTAL_MON.Width = 140
        '
        'PrdSum_DISC_MON
        '
        Me.PrdSum_DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle24.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle24.Format = "0.#"
        Me.PrdSum_DISC_MON.DefaultCellStyle = DataGridViewCellStyle24
        Me.PrdSum_DISC_MON.HeaderText = "餐點總折扣"
        Me.PrdSum_DISC_MON.Name = "PrdSum_DISC_MON"
        Me.PrdSum_DISC_MON.ReadOnly = True
        Me.PrdSum_DISC_MON.Width = 140
        '
        'PrdSum_DIF_MON
        '
        Me.PrdSum_DIF_MON.DataPropertyName = "DIF_MON"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "0.#"
        Me.PrdSum_DIF_MON.DefaultCellStyle = DataGridViewCellStyle7
        Me.PrdSum_DIF_MON.HeaderText = "餐點總補差價"
        Me.PrdSum_DIF_MON.Name = "PrdSum_DIF_MON"
        Me.PrdSum_DIF_MON.ReadOnly = True
        Me.PrdSum_DIF_MON.Width = 150
        '
        'gpbx_TakeOutSum
        '
        Me.gpbx_TakeOutSum.BackColor = System.Drawing.Color.Transparent
        Me.gpbx_TakeOutSum.Controls.Add(Me.grd_TakeoutSumRpt)
        Me.gpbx_TakeOutSum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpbx_TakeOutSum.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.gpbx_TakeOutSum.Location = New System.Drawing.Point(43, 500)
        Me.gpbx_TakeOutSum.Name = "gpbx_TakeOutSum"
        Me.gpbx_TakeOutSum.Size = New System.Drawing.Size(930, 166)
        Me.gpbx_TakeOutSum.TabIndex = 247
        Me.gpbx_TakeOutSum.TabStop = False
        Me.gpbx_TakeOutSum.Text = "各類銷售別統計"
        '
        'grd_TakeoutSumRpt
        '
        Me.grd_TakeoutSumRpt.AllowUserToAddRows = False
        Me.grd_TakeoutSumRpt.AllowUserToDeleteRows = False
        Me.grd_TakeoutSumRpt.AllowUserToResizeColumns = False
        Me.grd_TakeoutSumRpt.AllowUserToResizeRows = False
        Me.grd_TakeoutSumRpt.BackgroundColor = System.Drawing.Color.White
        Me.grd_TakeoutSumRpt.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TakeoutSumRpt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grd_TakeoutSumRpt.ColumnHeadersHeight = 30
        Me.grd_TakeoutSumRpt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TakeoutSum_TAKEOUT, Me.TakeoutSum_TAKEOUT_DESC, Me.TakeoutSum_MON1, Me.TakeoutSum_TOTAL_DISC_MON, Me.TakeoutSum_TOTAL_DIF_MON, Me.TakeoutSum_SERVICE_FEE, Me.TakeoutSum_VIP_DISC_MON, Me.TakeoutSum_BILL_DISC_MON, Me.TakeoutSum_TOTAL_MON, Me.TakeoutSum_CREDIT_CD_MON, Me.TakeoutSum_TICKET_MON, Me.TakeoutSum_EXCEED_TICKET})
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_TakeoutSumRpt.DefaultCellStyle = DataGridViewCellStyle10
        Me.grd_TakeoutSumRpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_TakeoutSumRpt.Location = New System.Drawing.Point(3, 29)
        Me.grd_TakeoutSumRpt.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_TakeoutSumRpt.Name = "grd_TakeoutSumRpt"
        Me.grd_TakeoutSumRpt.ReadOnly = True
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_TakeoutSumRpt.RowHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grd_TakeoutSumRpt.RowHeadersVisible = False
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_TakeoutSumRpt.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.grd_TakeoutSumRpt.RowTemplate.Height = 24
        Me.grd_TakeoutSumRpt.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_TakeoutSumRpt.Size = New System.Drawing.Size(924, 134)
        Me.grd_TakeoutSumRpt.TabIndex = 227
        '
        'TakeoutSum_TAKEOUT
        '
        Me.TakeoutSum_TAKEOUT.DataPropertyName = "TAKEOUT"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.TakeoutSum_TAKEOUT.DefaultCellStyle = DataGridViewCellStyle13
        Me.TakeoutSum_TAKEOUT.HeaderText = "外帶別"
        Me.TakeoutSum_TAKEOUT.Name = "TakeoutSum_TAKEOUT"
        Me.TakeoutSum_TAKEOUT.ReadOnly = True
        Me.TakeoutSum_TAKEOUT.Visible = False
        Me.TakeoutSum_TAKEOUT.Width = 80
        '
        'TakeoutSum_TAKEOUT_DESC
        '
        Me.TakeoutSum_TAKEOUT_DESC.DataPropertyName = "TAKEOUT_DESC"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TakeoutSum_TAKEOUT_DESC.DefaultCellStyle = DataGridViewCellStyle14
        Me.TakeoutSum_TAKEOUT_DESC.HeaderText = "外帶別"
        Me.TakeoutSum_TAKEOUT_DESC.Name = "TakeoutSum_TAKEOUT_DESC"
        Me.TakeoutSum_TAKEOUT_DESC.ReadOnly = True
        Me.TakeoutSum_TAKEOUT_DESC.Width = 80
        '
        'TakeoutSum_MON1
        '
        Me.TakeoutSum_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Format = "0.#"
        Me.TakeoutSum_MON1.DefaultCellStyle = DataGridViewCellStyle15
        Me.TakeoutSum_MON1.HeaderText = "餐點總額"
        Me.TakeoutSum_MON1.Name = "TakeoutSum_MON1"
        Me.TakeoutSum_MON1.ReadOnly = True
        Me.TakeoutSum_MON1.Width = 120
        '
        'TakeoutSum_TOTAL_DISC_MON
        '
        Me.TakeoutSum_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.Format = "0.#"
        Me.TakeoutSum_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle17
        Me.TakeoutSum_TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.TakeoutSum_TOTAL_DISC_MON.Name = "TakeoutSum_TOTAL_DISC_MON"
        Me.TakeoutSum_TOTAL_DISC_MON.ReadOnly = True
        Me.TakeoutSum_TOTAL_DISC_MON.Width = 110
        '
        'TakeoutSum_TOTAL_DIF_MON
        '
        Me.TakeoutSum_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.Format = "0.#"
        Me.TakeoutSum_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle25
        Me.TakeoutSum_TOTAL_DIF_MON.HeaderText = "餐點補差價"
        Me.TakeoutSum_TOTAL_DIF_MON.Name = "TakeoutSum_TOTAL_DIF_MON"
        Me.TakeoutSum_TOTAL_DIF_MON.ReadOnly = True
        Me.TakeoutSum_TOTAL_DIF_MON.Width = 120
        '
        'TakeoutSum_SERVICE_FEE
        '
        Me.TakeoutSum_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.Format = "0.#"
        Me.TakeoutSum_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle26
        Me.TakeoutSum_SERVICE_FEE.HeaderText = "服務費"
        Me.TakeoutSum_SERVICE_FEE.Name = "TakeoutSum_SERVICE_FEE"
        Me.TakeoutSum_SERVICE_FEE.ReadOnly = True
        Me.TakeoutSum_SERVICE_FEE.Width = 80
        '
        'TakeoutSum_VIP_DISC_MON
        '
        Me.TakeoutSum_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.Format = "0.#"
        Me.TakeoutSum_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle2
        Me.TakeoutSum_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.TakeoutSum_VIP_DISC_MON.Name = "TakeoutSum_VIP_DISC_MON"
        Me.TakeoutSum_VIP_DISC_MON.ReadOnly = True
        '
        'TakeoutSum_BILL_DISC_MON
        '
        Me.TakeoutSum_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.Format = "0.#"
        Me.TakeoutSum_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle3
        Me.TakeoutSum_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.TakeoutSum_BILL_DISC_MON.Name = "TakeoutSum_BILL_DISC_MON"
        Me.TakeoutSum_BILL_DISC_MON.ReadOnly = True
        '
        'TakeoutSum_TOTAL_MON
        '
        Me.TakeoutSum_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle18.Format = "0.#"
        Me.TakeoutSum_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle18
        Me.TakeoutSum_TOTAL_MON.HeaderText = "總消費額"
        Me.TakeoutSum_TOTAL_MON.Name = "TakeoutSum_TOTAL_MON"
        Me.TakeoutSum_TOTAL_MON.ReadOnly = True
        '
        'TakeoutSum_CREDIT_CD_MON
        '
        Me.TakeoutSum_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.Format = "0.#"
        Me.TakeoutSum_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle19
        Me.TakeoutSum_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.TakeoutSum_CREDIT_CD_MON.Name = "TakeoutSum_CREDIT_CD_MON"
        Me.TakeoutSum_CREDIT_CD_MON.ReadOnly = True
        Me.TakeoutSum_CREDIT_CD_MON.Width = 80
        '
        'TakeoutSum_TICKET_MON
        '
        Me.TakeoutSum_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "0.#"
        Me.TakeoutSum_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle1
        Me.TakeoutSum_TICKET_MON.HeaderText = "餐券"
        Me.TakeoutSum_TICKET_MON.Name = "TakeoutSum_TICKET_MON"
        Me.TakeoutSum_TICKET_MON.ReadOnly = True
        Me.TakeoutSum_TICKET_MON.Width = 80
        '
        'TakeoutSum_EXCEED_TICKET
        '
        Me.TakeoutSum_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.Format = "0.#"
        Me.TakeoutSum_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle27
        Me.TakeoutSum_EXCEED_TICKET.HeaderText = "餐券超收額"
        Me.TakeoutSum_EXCEED_TICKET.Name = "TakeoutSum_EXCEED_TICKET"
        Me.TakeoutSum_EXCEED_TICKET.ReadOnly = True
        Me.TakeoutSum_EXCEED_TICKET.Width = 120
        '
        'fm_36_008_SalesSum_DayRpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1015, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.gpbx_TakeOutSum)
        Me.Controls.Add(Me.gpbx_PrdSum)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "fm_36_008_SalesSum_DayRpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.gpbx_PrdSum.ResumeLayout(False)
        CType(Me.grd_PrdSumRpt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbx_TakeOutSum.ResumeLayout(False)
        CType(Me.grd_TakeoutSumRpt, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents gpbx_PrdSum As System.Windows.Forms.GroupBox
    Friend WithEvents grd_PrdSumRpt As System.Windows.Forms.DataGridView
    Friend WithEvents gpbx_TakeOutSum As System.Windows.Forms.GroupBox
    Friend WithEvents grd_TakeoutSumRpt As System.Windows.Forms.DataGridView
    Friend WithEvents PrdSum_PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrdSum_PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrdSum_PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrdSum_COUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrdSum_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrdSum_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrdSum_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents TakeoutSum_TAKEOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_TAKEOUT_DESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TakeoutSum_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
