<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_004_ShiftRpt3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_004_ShiftRpt3))
        Dim DataGridViewCellStyle87 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle88 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle89 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle90 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle91 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle92 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle93 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle94 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle95 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle96 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle97 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle98 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle99 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle100 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle101 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle102 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle103 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle104 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle105 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle106 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle107 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle108 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle109 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle110 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle111 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle112 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle113 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle114 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle115 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle116 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle117 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle118 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle119 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle120 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle121 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle122 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle123 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle124 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle125 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle126 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle127 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle128 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle129 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle130 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle131 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle132 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle133 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle134 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle135 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.btn_Print = New System.Windows.Forms.Button
        Me.btn_Remake = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_Title = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grd_ShiftRpt3 = New System.Windows.Forms.DataGridView
        Me.grp_TranMas = New System.Windows.Forms.GroupBox
        Me.grd_Rpt3_TranMas = New System.Windows.Forms.DataGridView
        Me.grp_TranDet = New System.Windows.Forms.GroupBox
        Me.grd_Rpt3_TranDet = New System.Windows.Forms.DataGridView
        Me.Rpt3_TranDet_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_M_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_S_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Prt3_TranDet_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_FLAVOR_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Prt3_TranDet_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_TRAN_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_COMBO_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranDet_FLAVOR_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TAKEOUT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TAKEOUT_DESC = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rtp3_TranMas_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rtp3_TranMas_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TransMas_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMas_RCPT_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt3_TranMAs_TAKEOUT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_ShiftRpt3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_TranMas.SuspendLayout()
        CType(Me.grd_Rpt3_TranMas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_TranDet.SuspendLayout()
        CType(Me.grd_Rpt3_TranDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(931, 35)
        Me.Panel3.TabIndex = 219
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(43, 760)
        Me.Panel5.TabIndex = 221
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(72, 1242)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(60, 88)
        Me.Panel2.TabIndex = 217
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(931, 51)
        Me.Panel4.TabIndex = 220
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 760)
        Me.Panel6.TabIndex = 222
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_Print)
        Me.Panel7.Controls.Add(Me.btn_Remake)
        Me.Panel7.Controls.Add(Me.btn_End)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(43, 666)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 43)
        Me.Panel7.TabIndex = 223
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.White
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(603, 0)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 221
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'btn_Remake
        '
        Me.btn_Remake.AutoSize = True
        Me.btn_Remake.Image = CType(resources.GetObject("btn_Remake.Image"), System.Drawing.Image)
        Me.btn_Remake.Location = New System.Drawing.Point(414, 1)
        Me.btn_Remake.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Remake.Name = "btn_Remake"
        Me.btn_Remake.Size = New System.Drawing.Size(122, 42)
        Me.btn_Remake.TabIndex = 220
        Me.btn_Remake.UseVisualStyleBackColor = True
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(809, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(7, 10, 7, 10)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lbl_Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(43, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(931, 43)
        Me.Panel1.TabIndex = 224
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(931, 43)
        Me.lbl_Title.TabIndex = 19
        Me.lbl_Title.Text = "各銷售別統計班報表"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_ShiftRpt3)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(43, 78)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(931, 179)
        Me.GroupBox1.TabIndex = 230
        Me.GroupBox1.TabStop = False
        '
        'grd_ShiftRpt3
        '
        Me.grd_ShiftRpt3.AllowUserToAddRows = False
        Me.grd_ShiftRpt3.AllowUserToDeleteRows = False
        Me.grd_ShiftRpt3.BackgroundColor = System.Drawing.Color.White
        Me.grd_ShiftRpt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle87.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle87.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle87.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle87.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle87.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle87.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle87.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle87
        Me.grd_ShiftRpt3.ColumnHeadersHeight = 30
        Me.grd_ShiftRpt3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt3_TAKEOUT, Me.Rpt3_TAKEOUT_DESC, Me.Rpt3_MON1, Me.Rpt3_TOTAL_DISC_MON, Me.Rpt3_TOTAL_DIF_MON, Me.Rpt3_SERVICE_FEE, Me.Rpt3_VIP_DISC_MON, Me.Rpt3_BILL_DISC_MON, Me.Rpt3_TOTAL_MON, Me.Rpt3_CREDIT_CD_MON, Me.Rpt3_TICKET_MON, Me.Rpt3_EXCEED_TICKET})
        DataGridViewCellStyle88.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle88.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle88.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle88.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle88.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle88.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_ShiftRpt3.DefaultCellStyle = DataGridViewCellStyle88
        Me.grd_ShiftRpt3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_ShiftRpt3.Location = New System.Drawing.Point(3, 30)
        Me.grd_ShiftRpt3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_ShiftRpt3.Name = "grd_ShiftRpt3"
        Me.grd_ShiftRpt3.ReadOnly = True
        DataGridViewCellStyle89.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle89.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle89.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle89.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle89.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle89.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle89.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt3.RowHeadersDefaultCellStyle = DataGridViewCellStyle89
        Me.grd_ShiftRpt3.RowHeadersVisible = False
        DataGridViewCellStyle90.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt3.RowsDefaultCellStyle = DataGridViewCellStyle90
        Me.grd_ShiftRpt3.RowTemplate.Height = 24
        Me.grd_ShiftRpt3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_ShiftRpt3.Size = New System.Drawing.Size(925, 145)
        Me.grd_ShiftRpt3.TabIndex = 226
        '
        'grp_TranMas
        '
        Me.grp_TranMas.BackColor = System.Drawing.Color.Transparent
        Me.grp_TranMas.Controls.Add(Me.grd_Rpt3_TranMas)
        Me.grp_TranMas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp_TranMas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grp_TranMas.Location = New System.Drawing.Point(43, 257)
        Me.grp_TranMas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranMas.Name = "grp_TranMas"
        Me.grp_TranMas.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranMas.Size = New System.Drawing.Size(931, 213)
        Me.grp_TranMas.TabIndex = 231
        Me.grp_TranMas.TabStop = False
        Me.grp_TranMas.Text = "該類所有單據資料"
        '
        'grd_Rpt3_TranMas
        '
        Me.grd_Rpt3_TranMas.AllowUserToAddRows = False
        Me.grd_Rpt3_TranMas.AllowUserToDeleteRows = False
        Me.grd_Rpt3_TranMas.BackgroundColor = System.Drawing.Color.White
        Me.grd_Rpt3_TranMas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle91.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle91.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle91.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle91.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle91.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle91.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle91.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt3_TranMas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle91
        Me.grd_Rpt3_TranMas.ColumnHeadersHeight = 30
        Me.grd_Rpt3_TranMas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt3_TranMas_SER_NO, Me.Rtp3_TranMas_LOGIN_TIME, Me.Rpt3_TranMas_MON1, Me.Rtp3_TranMas_TOTAL_DISC_MON, Me.Rpt3_TranMas_TOTAL_DIF_MON, Me.Rpt3_TranMas_SERVICE_FEE, Me.Rpt3_TranMas_VIP_DISC_MON, Me.Rpt3_TransMas_BILL_DISC_MON, Me.Rpt3_TranMas_TOTAL_MON, Me.Rpt3_TranMas_CREDIT_CD_MON, Me.Rpt3_TranMas_TICKET_MON, Me.Rpt3_TranMas_EXCEED_TICKET, Me.Rpt3_TranMas_RCPT_NUMBER, Me.Rpt3_TranMAs_TAKEOUT})
        DataGridViewCellStyle92.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle92.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle92.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle92.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle92.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle92.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Rpt3_TranMas.DefaultCellStyle = DataGridViewCellStyle92
        Me.grd_Rpt3_TranMas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Rpt3_TranMas.Location = New System.Drawing.Point(3, 30)
        Me.grd_Rpt3_TranMas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_Rpt3_TranMas.Name = "grd_Rpt3_TranMas"
        Me.grd_Rpt3_TranMas.ReadOnly = True
        DataGridViewCellStyle93.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle93.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle93.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle93.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle93.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle93.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle93.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt3_TranMas.RowHeadersDefaultCellStyle = DataGridViewCellStyle93
        Me.grd_Rpt3_TranMas.RowHeadersVisible = False
        DataGridViewCellStyle94.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_Rpt3_TranMas.RowsDefaultCellStyle = DataGridViewCellStyle94
        Me.grd_Rpt3_TranMas.RowTemplate.Height = 24
        Me.grd_Rpt3_TranMas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_Rpt3_TranMas.Size = New System.Drawing.Size(925, 179)
        Me.grd_Rpt3_TranMas.TabIndex = 228
        '
        'grp_TranDet
        '
        Me.grp_TranDet.BackColor = System.Drawing.Color.Transparent
        Me.grp_TranDet.Controls.Add(Me.grd_Rpt3_TranDet)
        Me.grp_TranDet.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grp_TranDet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grp_TranDet.Location = New System.Drawing.Point(43, 470)
        Me.grp_TranDet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranDet.Name = "grp_TranDet"
        Me.grp_TranDet.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranDet.Size = New System.Drawing.Size(931, 196)
        Me.grp_TranDet.TabIndex = 232
        Me.grp_TranDet.TabStop = False
        Me.grp_TranDet.Text = "該單餐點資料"
        '
        'grd_Rpt3_TranDet
        '
        Me.grd_Rpt3_TranDet.AllowUserToAddRows = False
        Me.grd_Rpt3_TranDet.AllowUserToDeleteRows = False
        Me.grd_Rpt3_TranDet.BackgroundColor = System.Drawing.Color.White
        Me.grd_Rpt3_TranDet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle95.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle95.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle95.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle95.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle95.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle95.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle95.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt3_TranDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle95
        Me.grd_Rpt3_TranDet.ColumnHeadersHeight = 30
        Me.grd_Rpt3_TranDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt3_TranDet_SER_NO, Me.Rpt3_TranDet_LOGIN_TIME, Me.Rpt3_TranDet_M_ITEM, Me.Rpt3_TranDet_S_ITEM, Me.Rpt3_TranDet_PRD_ID, Me.Prt3_TranDet_PRD_NAME, Me.Rpt3_TranDet_PRICE, Me.Rpt3_TranDet_AMOUNT, Me.Rpt3_TranDet_FLAVOR_ID, Me.Prt3_TranDet_DISC_MON, Me.Rpt3_TranDet_DIF_MON, Me.Rpt3_TranDet_TOTAL_MON, Me.Rpt3_TranDet_TRAN_CLASS, Me.Rpt3_TranDet_COMBO_FLAG, Me.Rpt3_TranDet_FLAVOR_ITEM})
        DataGridViewCellStyle96.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle96.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle96.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle96.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle96.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle96.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle96.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Rpt3_TranDet.DefaultCellStyle = DataGridViewCellStyle96
        Me.grd_Rpt3_TranDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Rpt3_TranDet.Location = New System.Drawing.Point(3, 30)
        Me.grd_Rpt3_TranDet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_Rpt3_TranDet.Name = "grd_Rpt3_TranDet"
        Me.grd_Rpt3_TranDet.ReadOnly = True
        DataGridViewCellStyle97.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle97.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle97.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle97.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle97.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle97.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle97.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt3_TranDet.RowHeadersDefaultCellStyle = DataGridViewCellStyle97
        Me.grd_Rpt3_TranDet.RowHeadersVisible = False
        DataGridViewCellStyle98.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_Rpt3_TranDet.RowsDefaultCellStyle = DataGridViewCellStyle98
        Me.grd_Rpt3_TranDet.RowTemplate.Height = 24
        Me.grd_Rpt3_TranDet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_Rpt3_TranDet.Size = New System.Drawing.Size(925, 162)
        Me.grd_Rpt3_TranDet.TabIndex = 230
        '
        'Rpt3_TranDet_SER_NO
        '
        Me.Rpt3_TranDet_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle99.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle99.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle99.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranDet_SER_NO.DefaultCellStyle = DataGridViewCellStyle99
        Me.Rpt3_TranDet_SER_NO.HeaderText = "流水號"
        Me.Rpt3_TranDet_SER_NO.Name = "Rpt3_TranDet_SER_NO"
        Me.Rpt3_TranDet_SER_NO.ReadOnly = True
        Me.Rpt3_TranDet_SER_NO.Width = 170
        '
        'Rpt3_TranDet_LOGIN_TIME
        '
        Me.Rpt3_TranDet_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle100.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle100.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle100.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle100.Format = "0.#"
        Me.Rpt3_TranDet_LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle100
        Me.Rpt3_TranDet_LOGIN_TIME.HeaderText = "登入時間"
        Me.Rpt3_TranDet_LOGIN_TIME.Name = "Rpt3_TranDet_LOGIN_TIME"
        Me.Rpt3_TranDet_LOGIN_TIME.ReadOnly = True
        Me.Rpt3_TranDet_LOGIN_TIME.Visible = False
        Me.Rpt3_TranDet_LOGIN_TIME.Width = 110
        '
        'Rpt3_TranDet_M_ITEM
        '
        Me.Rpt3_TranDet_M_ITEM.DataPropertyName = "M_ITEM"
        Me.Rpt3_TranDet_M_ITEM.HeaderText = "主項次"
        Me.Rpt3_TranDet_M_ITEM.Name = "Rpt3_TranDet_M_ITEM"
        Me.Rpt3_TranDet_M_ITEM.ReadOnly = True
        Me.Rpt3_TranDet_M_ITEM.Visible = False
        '
        'Rpt3_TranDet_S_ITEM
        '
        Me.Rpt3_TranDet_S_ITEM.DataPropertyName = "S_ITEM"
        Me.Rpt3_TranDet_S_ITEM.HeaderText = "次項次"
        Me.Rpt3_TranDet_S_ITEM.Name = "Rpt3_TranDet_S_ITEM"
        Me.Rpt3_TranDet_S_ITEM.ReadOnly = True
        Me.Rpt3_TranDet_S_ITEM.Visible = False
        '
        'Rpt3_TranDet_PRD_ID
        '
        Me.Rpt3_TranDet_PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle101.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle101.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle101.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranDet_PRD_ID.DefaultCellStyle = DataGridViewCellStyle101
        Me.Rpt3_TranDet_PRD_ID.HeaderText = "餐點編號"
        Me.Rpt3_TranDet_PRD_ID.Name = "Rpt3_TranDet_PRD_ID"
        Me.Rpt3_TranDet_PRD_ID.ReadOnly = True
        Me.Rpt3_TranDet_PRD_ID.Visible = False
        Me.Rpt3_TranDet_PRD_ID.Width = 110
        '
        'Prt3_TranDet_PRD_NAME
        '
        Me.Prt3_TranDet_PRD_NAME.DataPropertyName = "PRD_NAME"
        DataGridViewCellStyle102.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle102.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle102.ForeColor = System.Drawing.Color.Black
        Me.Prt3_TranDet_PRD_NAME.DefaultCellStyle = DataGridViewCellStyle102
        Me.Prt3_TranDet_PRD_NAME.HeaderText = "餐點名稱"
        Me.Prt3_TranDet_PRD_NAME.Name = "Prt3_TranDet_PRD_NAME"
        Me.Prt3_TranDet_PRD_NAME.ReadOnly = True
        Me.Prt3_TranDet_PRD_NAME.Width = 200
        '
        'Rpt3_TranDet_PRICE
        '
        Me.Rpt3_TranDet_PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle103.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle103.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle103.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle103.Format = "0.#"
        Me.Rpt3_TranDet_PRICE.DefaultCellStyle = DataGridViewCellStyle103
        Me.Rpt3_TranDet_PRICE.HeaderText = "單價"
        Me.Rpt3_TranDet_PRICE.Name = "Rpt3_TranDet_PRICE"
        Me.Rpt3_TranDet_PRICE.ReadOnly = True
        Me.Rpt3_TranDet_PRICE.Width = 80
        '
        'Rpt3_TranDet_AMOUNT
        '
        Me.Rpt3_TranDet_AMOUNT.DataPropertyName = "AMOUNT"
        DataGridViewCellStyle104.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle104.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranDet_AMOUNT.DefaultCellStyle = DataGridViewCellStyle104
        Me.Rpt3_TranDet_AMOUNT.HeaderText = "數量"
        Me.Rpt3_TranDet_AMOUNT.Name = "Rpt3_TranDet_AMOUNT"
        Me.Rpt3_TranDet_AMOUNT.ReadOnly = True
        Me.Rpt3_TranDet_AMOUNT.Width = 80
        '
        'Rpt3_TranDet_FLAVOR_ID
        '
        Me.Rpt3_TranDet_FLAVOR_ID.DataPropertyName = "FLAVOR_ID"
        DataGridViewCellStyle105.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt3_TranDet_FLAVOR_ID.DefaultCellStyle = DataGridViewCellStyle105
        Me.Rpt3_TranDet_FLAVOR_ID.HeaderText = "調味指示"
        Me.Rpt3_TranDet_FLAVOR_ID.Name = "Rpt3_TranDet_FLAVOR_ID"
        Me.Rpt3_TranDet_FLAVOR_ID.ReadOnly = True
        Me.Rpt3_TranDet_FLAVOR_ID.Width = 110
        '
        'Prt3_TranDet_DISC_MON
        '
        Me.Prt3_TranDet_DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle106.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle106.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle106.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle106.Format = "0.#"
        Me.Prt3_TranDet_DISC_MON.DefaultCellStyle = DataGridViewCellStyle106
        Me.Prt3_TranDet_DISC_MON.HeaderText = "餐點折扣"
        Me.Prt3_TranDet_DISC_MON.Name = "Prt3_TranDet_DISC_MON"
        Me.Prt3_TranDet_DISC_MON.ReadOnly = True
        Me.Prt3_TranDet_DISC_MON.Width = 110
        '
        'Rpt3_TranDet_DIF_MON
        '
        Me.Rpt3_TranDet_DIF_MON.DataPropertyName = "DIF_MON"
        DataGridViewCellStyle107.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle107.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle107.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle107.Format = "0.#"
        Me.Rpt3_TranDet_DIF_MON.DefaultCellStyle = DataGridViewCellStyle107
        Me.Rpt3_TranDet_DIF_MON.HeaderText = "餐點補差額"
        Me.Rpt3_TranDet_DIF_MON.Name = "Rpt3_TranDet_DIF_MON"
        Me.Rpt3_TranDet_DIF_MON.ReadOnly = True
        Me.Rpt3_TranDet_DIF_MON.Width = 120
        '
        'Rpt3_TranDet_TOTAL_MON
        '
        Me.Rpt3_TranDet_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle108.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle108.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle108.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle108.Format = "0.#"
        Me.Rpt3_TranDet_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle108
        Me.Rpt3_TranDet_TOTAL_MON.HeaderText = "餐點總額"
        Me.Rpt3_TranDet_TOTAL_MON.Name = "Rpt3_TranDet_TOTAL_MON"
        Me.Rpt3_TranDet_TOTAL_MON.ReadOnly = True
        Me.Rpt3_TranDet_TOTAL_MON.Width = 110
        '
        'Rpt3_TranDet_TRAN_CLASS
        '
        Me.Rpt3_TranDet_TRAN_CLASS.DataPropertyName = "TRAN_CLASS"
        DataGridViewCellStyle109.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle109.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt3_TranDet_TRAN_CLASS.DefaultCellStyle = DataGridViewCellStyle109
        Me.Rpt3_TranDet_TRAN_CLASS.HeaderText = "交易別"
        Me.Rpt3_TranDet_TRAN_CLASS.Name = "Rpt3_TranDet_TRAN_CLASS"
        Me.Rpt3_TranDet_TRAN_CLASS.ReadOnly = True
        '
        'Rpt3_TranDet_COMBO_FLAG
        '
        Me.Rpt3_TranDet_COMBO_FLAG.DataPropertyName = "COMBO_FLAG"
        DataGridViewCellStyle110.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt3_TranDet_COMBO_FLAG.DefaultCellStyle = DataGridViewCellStyle110
        Me.Rpt3_TranDet_COMBO_FLAG.HeaderText = "套餐別"
        Me.Rpt3_TranDet_COMBO_FLAG.Name = "Rpt3_TranDet_COMBO_FLAG"
        Me.Rpt3_TranDet_COMBO_FLAG.ReadOnly = True
        Me.Rpt3_TranDet_COMBO_FLAG.Width = 80
        '
        'Rpt3_TranDet_FLAVOR_ITEM
        '
        Me.Rpt3_TranDet_FLAVOR_ITEM.DataPropertyName = "FLAVOR_ITEM"
        Me.Rpt3_TranDet_FLAVOR_ITEM.HeaderText = "調味項次"
        Me.Rpt3_TranDet_FLAVOR_ITEM.Name = "Rpt3_TranDet_FLAVOR_ITEM"
        Me.Rpt3_TranDet_FLAVOR_ITEM.ReadOnly = True
        Me.Rpt3_TranDet_FLAVOR_ITEM.Visible = False
        '
        'Rpt3_TAKEOUT
        '
        Me.Rpt3_TAKEOUT.DataPropertyName = "TAKEOUT"
        DataGridViewCellStyle111.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle111.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle111.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TAKEOUT.DefaultCellStyle = DataGridViewCellStyle111
        Me.Rpt3_TAKEOUT.HeaderText = "外帶別"
        Me.Rpt3_TAKEOUT.Name = "Rpt3_TAKEOUT"
        Me.Rpt3_TAKEOUT.ReadOnly = True
        Me.Rpt3_TAKEOUT.Visible = False
        Me.Rpt3_TAKEOUT.Width = 80
        '
        'Rpt3_TAKEOUT_DESC
        '
        Me.Rpt3_TAKEOUT_DESC.DataPropertyName = "TAKEOUT_DESC"
        DataGridViewCellStyle112.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle112.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt3_TAKEOUT_DESC.DefaultCellStyle = DataGridViewCellStyle112
        Me.Rpt3_TAKEOUT_DESC.HeaderText = "外帶別"
        Me.Rpt3_TAKEOUT_DESC.Name = "Rpt3_TAKEOUT_DESC"
        Me.Rpt3_TAKEOUT_DESC.ReadOnly = True
        Me.Rpt3_TAKEOUT_DESC.Width = 80
        '
        'Rpt3_MON1
        '
        Me.Rpt3_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle113.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle113.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle113.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle113.Format = "0.#"
        Me.Rpt3_MON1.DefaultCellStyle = DataGridViewCellStyle113
        Me.Rpt3_MON1.HeaderText = "餐點總額"
        Me.Rpt3_MON1.Name = "Rpt3_MON1"
        Me.Rpt3_MON1.ReadOnly = True
        Me.Rpt3_MON1.Width = 120
        '
        'Rpt3_TOTAL_DISC_MON
        '
        Me.Rpt3_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle114.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle114.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle114.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle114.Format = "0.#"
        Me.Rpt3_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle114
        Me.Rpt3_TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.Rpt3_TOTAL_DISC_MON.Name = "Rpt3_TOTAL_DISC_MON"
        Me.Rpt3_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt3_TOTAL_DISC_MON.Width = 110
        '
        'Rpt3_TOTAL_DIF_MON
        '
        Me.Rpt3_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle115.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle115.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle115.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle115.Format = "0.#"
        Me.Rpt3_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle115
        Me.Rpt3_TOTAL_DIF_MON.HeaderText = "餐點補差價"
        Me.Rpt3_TOTAL_DIF_MON.Name = "Rpt3_TOTAL_DIF_MON"
        Me.Rpt3_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt3_TOTAL_DIF_MON.Width = 120
        '
        'Rpt3_SERVICE_FEE
        '
        Me.Rpt3_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle116.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle116.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle116.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle116.Format = "0.#"
        Me.Rpt3_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle116
        Me.Rpt3_SERVICE_FEE.HeaderText = "服務費"
        Me.Rpt3_SERVICE_FEE.Name = "Rpt3_SERVICE_FEE"
        Me.Rpt3_SERVICE_FEE.ReadOnly = True
        Me.Rpt3_SERVICE_FEE.Width = 80
        '
        'Rpt3_VIP_DISC_MON
        '
        Me.Rpt3_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle117.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle117.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle117.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle117.Format = "0.#"
        Me.Rpt3_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle117
        Me.Rpt3_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.Rpt3_VIP_DISC_MON.Name = "Rpt3_VIP_DISC_MON"
        Me.Rpt3_VIP_DISC_MON.ReadOnly = True
        '
        'Rpt3_BILL_DISC_MON
        '
        Me.Rpt3_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle118.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle118.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle118.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle118.Format = "0.#"
        Me.Rpt3_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle118
        Me.Rpt3_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt3_BILL_DISC_MON.Name = "Rpt3_BILL_DISC_MON"
        Me.Rpt3_BILL_DISC_MON.ReadOnly = True
        '
        'Rpt3_TOTAL_MON
        '
        Me.Rpt3_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle119.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle119.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle119.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle119.Format = "0.#"
        Me.Rpt3_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle119
        Me.Rpt3_TOTAL_MON.HeaderText = "總消費額"
        Me.Rpt3_TOTAL_MON.Name = "Rpt3_TOTAL_MON"
        Me.Rpt3_TOTAL_MON.ReadOnly = True
        '
        'Rpt3_CREDIT_CD_MON
        '
        Me.Rpt3_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle120.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle120.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle120.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle120.Format = "0.#"
        Me.Rpt3_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle120
        Me.Rpt3_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.Rpt3_CREDIT_CD_MON.Name = "Rpt3_CREDIT_CD_MON"
        Me.Rpt3_CREDIT_CD_MON.ReadOnly = True
        Me.Rpt3_CREDIT_CD_MON.Width = 80
        '
        'Rpt3_TICKET_MON
        '
        Me.Rpt3_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle121.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle121.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle121.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle121.Format = "0.#"
        Me.Rpt3_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle121
        Me.Rpt3_TICKET_MON.HeaderText = "餐券"
        Me.Rpt3_TICKET_MON.Name = "Rpt3_TICKET_MON"
        Me.Rpt3_TICKET_MON.ReadOnly = True
        Me.Rpt3_TICKET_MON.Width = 80
        '
        'Rpt3_EXCEED_TICKET
        '
        Me.Rpt3_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle122.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle122.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle122.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle122.Format = "0.#"
        Me.Rpt3_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle122
        Me.Rpt3_EXCEED_TICKET.HeaderText = "餐券超收額"
        Me.Rpt3_EXCEED_TICKET.Name = "Rpt3_EXCEED_TICKET"
        Me.Rpt3_EXCEED_TICKET.ReadOnly = True
        Me.Rpt3_EXCEED_TICKET.Width = 120
        '
        'Rpt3_TranMas_SER_NO
        '
        Me.Rpt3_TranMas_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle123.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle123.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle123.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranMas_SER_NO.DefaultCellStyle = DataGridViewCellStyle123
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
        DataGridViewCellStyle124.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle124.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle124.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle124.Format = "0.#"
        Me.Rpt3_TranMas_MON1.DefaultCellStyle = DataGridViewCellStyle124
        Me.Rpt3_TranMas_MON1.HeaderText = "餐點總額"
        Me.Rpt3_TranMas_MON1.Name = "Rpt3_TranMas_MON1"
        Me.Rpt3_TranMas_MON1.ReadOnly = True
        Me.Rpt3_TranMas_MON1.Width = 110
        '
        'Rtp3_TranMas_TOTAL_DISC_MON
        '
        Me.Rtp3_TranMas_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle125.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle125.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle125.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle125.Format = "0.#"
        Me.Rtp3_TranMas_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle125
        Me.Rtp3_TranMas_TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.Rtp3_TranMas_TOTAL_DISC_MON.Name = "Rtp3_TranMas_TOTAL_DISC_MON"
        Me.Rtp3_TranMas_TOTAL_DISC_MON.ReadOnly = True
        Me.Rtp3_TranMas_TOTAL_DISC_MON.Width = 110
        '
        'Rpt3_TranMas_TOTAL_DIF_MON
        '
        Me.Rpt3_TranMas_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle126.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle126.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle126.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle126.Format = "0.#"
        Me.Rpt3_TranMas_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle126
        Me.Rpt3_TranMas_TOTAL_DIF_MON.HeaderText = "餐點補價差"
        Me.Rpt3_TranMas_TOTAL_DIF_MON.Name = "Rpt3_TranMas_TOTAL_DIF_MON"
        Me.Rpt3_TranMas_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt3_TranMas_TOTAL_DIF_MON.Width = 120
        '
        'Rpt3_TranMas_SERVICE_FEE
        '
        Me.Rpt3_TranMas_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle127.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle127.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle127.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle127.Format = "0.#"
        Me.Rpt3_TranMas_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle127
        Me.Rpt3_TranMas_SERVICE_FEE.HeaderText = "服務費"
        Me.Rpt3_TranMas_SERVICE_FEE.Name = "Rpt3_TranMas_SERVICE_FEE"
        Me.Rpt3_TranMas_SERVICE_FEE.ReadOnly = True
        Me.Rpt3_TranMas_SERVICE_FEE.Width = 80
        '
        'Rpt3_TranMas_VIP_DISC_MON
        '
        Me.Rpt3_TranMas_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle128.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle128.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle128.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle128.Format = "0.#"
        Me.Rpt3_TranMas_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle128
        Me.Rpt3_TranMas_VIP_DISC_MON.HeaderText = "優惠折扣"
        Me.Rpt3_TranMas_VIP_DISC_MON.Name = "Rpt3_TranMas_VIP_DISC_MON"
        Me.Rpt3_TranMas_VIP_DISC_MON.ReadOnly = True
        Me.Rpt3_TranMas_VIP_DISC_MON.Width = 110
        '
        'Rpt3_TransMas_BILL_DISC_MON
        '
        Me.Rpt3_TransMas_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle129.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle129.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle129.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle129.Format = "0.#"
        Me.Rpt3_TransMas_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle129
        Me.Rpt3_TransMas_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt3_TransMas_BILL_DISC_MON.Name = "Rpt3_TransMas_BILL_DISC_MON"
        Me.Rpt3_TransMas_BILL_DISC_MON.ReadOnly = True
        '
        'Rpt3_TranMas_TOTAL_MON
        '
        Me.Rpt3_TranMas_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle130.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle130.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle130.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle130.Format = "0.#"
        Me.Rpt3_TranMas_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle130
        Me.Rpt3_TranMas_TOTAL_MON.HeaderText = "總消費額"
        Me.Rpt3_TranMas_TOTAL_MON.Name = "Rpt3_TranMas_TOTAL_MON"
        Me.Rpt3_TranMas_TOTAL_MON.ReadOnly = True
        Me.Rpt3_TranMas_TOTAL_MON.Width = 110
        '
        'Rpt3_TranMas_CREDIT_CD_MON
        '
        Me.Rpt3_TranMas_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle131.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle131.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle131.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle131.Format = "0.#"
        Me.Rpt3_TranMas_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle131
        Me.Rpt3_TranMas_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.Rpt3_TranMas_CREDIT_CD_MON.Name = "Rpt3_TranMas_CREDIT_CD_MON"
        Me.Rpt3_TranMas_CREDIT_CD_MON.ReadOnly = True
        Me.Rpt3_TranMas_CREDIT_CD_MON.Width = 80
        '
        'Rpt3_TranMas_TICKET_MON
        '
        Me.Rpt3_TranMas_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle132.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle132.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle132.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle132.Format = "0.#"
        Me.Rpt3_TranMas_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle132
        Me.Rpt3_TranMas_TICKET_MON.HeaderText = "餐券"
        Me.Rpt3_TranMas_TICKET_MON.Name = "Rpt3_TranMas_TICKET_MON"
        Me.Rpt3_TranMas_TICKET_MON.ReadOnly = True
        Me.Rpt3_TranMas_TICKET_MON.Width = 80
        '
        'Rpt3_TranMas_EXCEED_TICKET
        '
        Me.Rpt3_TranMas_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle133.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle133.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle133.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle133.Format = "0.#"
        Me.Rpt3_TranMas_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle133
        Me.Rpt3_TranMas_EXCEED_TICKET.HeaderText = "餐券超收額"
        Me.Rpt3_TranMas_EXCEED_TICKET.Name = "Rpt3_TranMas_EXCEED_TICKET"
        Me.Rpt3_TranMas_EXCEED_TICKET.ReadOnly = True
        Me.Rpt3_TranMas_EXCEED_TICKET.Width = 110
        '
        'Rpt3_TranMas_RCPT_NUMBER
        '
        Me.Rpt3_TranMas_RCPT_NUMBER.DataPropertyName = "RCPT_NUMBER"
        DataGridViewCellStyle134.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle134.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle134.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranMas_RCPT_NUMBER.DefaultCellStyle = DataGridViewCellStyle134
        Me.Rpt3_TranMas_RCPT_NUMBER.HeaderText = "發票號碼"
        Me.Rpt3_TranMas_RCPT_NUMBER.Name = "Rpt3_TranMas_RCPT_NUMBER"
        Me.Rpt3_TranMas_RCPT_NUMBER.ReadOnly = True
        Me.Rpt3_TranMas_RCPT_NUMBER.Width = 170
        '
        'Rpt3_TranMAs_TAKEOUT
        '
        Me.Rpt3_TranMAs_TAKEOUT.DataPropertyName = "TAKEOUT"
        DataGridViewCellStyle135.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle135.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle135.ForeColor = System.Drawing.Color.Black
        Me.Rpt3_TranMAs_TAKEOUT.DefaultCellStyle = DataGridViewCellStyle135
        Me.Rpt3_TranMAs_TAKEOUT.HeaderText = "外帶別"
        Me.Rpt3_TranMAs_TAKEOUT.Name = "Rpt3_TranMAs_TAKEOUT"
        Me.Rpt3_TranMAs_TAKEOUT.ReadOnly = True
        Me.Rpt3_TranMAs_TAKEOUT.Visible = False
        '
        'fm_36_004_ShiftRpt3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.grp_TranMas)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.grp_TranDet)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Name = "fm_36_004_ShiftRpt3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_ShiftRpt3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_TranMas.ResumeLayout(False)
        CType(Me.grd_Rpt3_TranMas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_TranDet.ResumeLayout(False)
        CType(Me.grd_Rpt3_TranDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_ShiftRpt3 As System.Windows.Forms.DataGridView
    Friend WithEvents grp_TranMas As System.Windows.Forms.GroupBox
    Friend WithEvents grd_Rpt3_TranMas As System.Windows.Forms.DataGridView
    Friend WithEvents grp_TranDet As System.Windows.Forms.GroupBox
    Friend WithEvents grd_Rpt3_TranDet As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Remake As System.Windows.Forms.Button
    Friend WithEvents Rpt3_TranDet_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_M_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_S_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prt3_TranDet_PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_FLAVOR_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prt3_TranDet_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_TRAN_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_COMBO_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranDet_FLAVOR_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents Rpt3_TAKEOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TAKEOUT_DESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rtp3_TranMas_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rtp3_TranMas_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TransMas_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMas_RCPT_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt3_TranMAs_TAKEOUT As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
