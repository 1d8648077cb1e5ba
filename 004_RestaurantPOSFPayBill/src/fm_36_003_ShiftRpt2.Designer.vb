<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_003_ShiftRpt2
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_003_ShiftRpt2))
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_Title = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.btn_Print = New System.Windows.Forms.Button
        Me.btn_Remake = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grd_ShiftRpt2 = New System.Windows.Forms.DataGridView
        Me.grp_TranDet = New System.Windows.Forms.GroupBox
        Me.grd_Rpt2_TranDet = New System.Windows.Forms.DataGridView
        Me.Rpt2_TranDet_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_MItm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_SItm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_FLAVOR_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_TRAN_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_COMBO_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TranDet_FLAVOR_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grp_ComboData = New System.Windows.Forms.GroupBox
        Me.grd_Rpt2_ComboData = New System.Windows.Forms.DataGridView
        Me.Rpt2_Combo_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_Combo_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_Combo_MItm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_Combo_SItm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_Combo_PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_Combo_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rtp2_Combo_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_Combo_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_COUNT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt2_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_ShiftRpt2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_TranDet.SuspendLayout()
        CType(Me.grd_Rpt2_TranDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_ComboData.SuspendLayout()
        CType(Me.grd_Rpt2_ComboData, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel3.TabIndex = 215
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
        Me.Panel5.TabIndex = 217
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
        Me.Panel4.TabIndex = 216
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 760)
        Me.Panel6.TabIndex = 218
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
        Me.Panel1.TabIndex = 219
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
        Me.lbl_Title.Text = "餐 點 銷 售 統 計 班 報 表"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Panel7.TabIndex = 220
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.White
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(602, 1)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 220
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
        Me.btn_Remake.TabIndex = 219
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
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_ShiftRpt2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(43, 78)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(931, 211)
        Me.GroupBox1.TabIndex = 226
        Me.GroupBox1.TabStop = False
        '
        'grd_ShiftRpt2
        '
        Me.grd_ShiftRpt2.AllowUserToAddRows = False
        Me.grd_ShiftRpt2.AllowUserToDeleteRows = False
        Me.grd_ShiftRpt2.BackgroundColor = System.Drawing.Color.White
        Me.grd_ShiftRpt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grd_ShiftRpt2.ColumnHeadersHeight = 30
        Me.grd_ShiftRpt2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt2_PRD_ID, Me.Rpt2_PRD_NAME, Me.Rpt2_PRICE, Me.Rpt2_COUNT, Me.Rpt2_TOTAL_MON, Me.Rpt2_DISC_MON, Me.Rpt2_DIF_MON})
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle13.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_ShiftRpt2.DefaultCellStyle = DataGridViewCellStyle13
        Me.grd_ShiftRpt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_ShiftRpt2.Location = New System.Drawing.Point(3, 30)
        Me.grd_ShiftRpt2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_ShiftRpt2.Name = "grd_ShiftRpt2"
        Me.grd_ShiftRpt2.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt2.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grd_ShiftRpt2.RowHeadersVisible = False
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt2.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.grd_ShiftRpt2.RowTemplate.Height = 24
        Me.grd_ShiftRpt2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_ShiftRpt2.Size = New System.Drawing.Size(925, 177)
        Me.grd_ShiftRpt2.TabIndex = 222
        '
        'grp_TranDet
        '
        Me.grp_TranDet.BackColor = System.Drawing.Color.Transparent
        Me.grp_TranDet.Controls.Add(Me.grd_Rpt2_TranDet)
        Me.grp_TranDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp_TranDet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grp_TranDet.Location = New System.Drawing.Point(43, 289)
        Me.grp_TranDet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranDet.Name = "grp_TranDet"
        Me.grp_TranDet.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranDet.Size = New System.Drawing.Size(931, 248)
        Me.grp_TranDet.TabIndex = 227
        Me.grp_TranDet.TabStop = False
        Me.grp_TranDet.Text = "該班該餐點資料"
        '
        'grd_Rpt2_TranDet
        '
        Me.grd_Rpt2_TranDet.AllowUserToAddRows = False
        Me.grd_Rpt2_TranDet.AllowUserToDeleteRows = False
        Me.grd_Rpt2_TranDet.BackgroundColor = System.Drawing.Color.White
        Me.grd_Rpt2_TranDet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt2_TranDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.grd_Rpt2_TranDet.ColumnHeadersHeight = 30
        Me.grd_Rpt2_TranDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt2_TranDet_LOGIN_TIME, Me.Rpt2_TranDet_SER_NO, Me.Rpt2_TranDet_MItm, Me.Rpt2_TranDet_SItm, Me.Rpt2_TranDet_PRD_ID, Me.Rpt2_TranDet_PRD_NAME, Me.Rpt2_TranDet_PRICE, Me.AMOUNT, Me.Rpt2_TranDet_FLAVOR_ID, Me.Rpt2_TranDet_DISC_MON, Me.Rpt2_TranDet_DIF_MON, Me.Rpt2_TranDet_TOTAL_MON, Me.Rpt2_TranDet_TRAN_CLASS, Me.Rpt2_TranDet_COMBO_FLAG, Me.Rpt2_TranDet_FLAVOR_ITEM})
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Rpt2_TranDet.DefaultCellStyle = DataGridViewCellStyle9
        Me.grd_Rpt2_TranDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Rpt2_TranDet.Location = New System.Drawing.Point(3, 30)
        Me.grd_Rpt2_TranDet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_Rpt2_TranDet.Name = "grd_Rpt2_TranDet"
        Me.grd_Rpt2_TranDet.ReadOnly = True
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt2_TranDet.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.grd_Rpt2_TranDet.RowHeadersVisible = False
        DataGridViewCellStyle11.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_Rpt2_TranDet.RowsDefaultCellStyle = DataGridViewCellStyle11
        Me.grd_Rpt2_TranDet.RowTemplate.Height = 24
        Me.grd_Rpt2_TranDet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_Rpt2_TranDet.Size = New System.Drawing.Size(925, 214)
        Me.grd_Rpt2_TranDet.TabIndex = 224
        '
        'Rpt2_TranDet_LOGIN_TIME
        '
        Me.Rpt2_TranDet_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_TranDet_LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle1
        Me.Rpt2_TranDet_LOGIN_TIME.HeaderText = "登入時間"
        Me.Rpt2_TranDet_LOGIN_TIME.Name = "Rpt2_TranDet_LOGIN_TIME"
        Me.Rpt2_TranDet_LOGIN_TIME.ReadOnly = True
        Me.Rpt2_TranDet_LOGIN_TIME.Visible = False
        '
        'Rpt2_TranDet_SER_NO
        '
        Me.Rpt2_TranDet_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_TranDet_SER_NO.DefaultCellStyle = DataGridViewCellStyle2
        Me.Rpt2_TranDet_SER_NO.HeaderText = "流水號"
        Me.Rpt2_TranDet_SER_NO.Name = "Rpt2_TranDet_SER_NO"
        Me.Rpt2_TranDet_SER_NO.ReadOnly = True
        Me.Rpt2_TranDet_SER_NO.Visible = False
        '
        'Rpt2_TranDet_MItm
        '
        Me.Rpt2_TranDet_MItm.DataPropertyName = "M_ITEM"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_TranDet_MItm.DefaultCellStyle = DataGridViewCellStyle3
        Me.Rpt2_TranDet_MItm.HeaderText = "主項次"
        Me.Rpt2_TranDet_MItm.Name = "Rpt2_TranDet_MItm"
        Me.Rpt2_TranDet_MItm.ReadOnly = True
        Me.Rpt2_TranDet_MItm.Visible = False
        '
        'Rpt2_TranDet_SItm
        '
        Me.Rpt2_TranDet_SItm.DataPropertyName = "S_ITEM"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_TranDet_SItm.DefaultCellStyle = DataGridViewCellStyle8
        Me.Rpt2_TranDet_SItm.HeaderText = "次項次"
        Me.Rpt2_TranDet_SItm.Name = "Rpt2_TranDet_SItm"
        Me.Rpt2_TranDet_SItm.ReadOnly = True
        Me.Rpt2_TranDet_SItm.Visible = False
        '
        'Rpt2_TranDet_PRD_ID
        '
        Me.Rpt2_TranDet_PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_TranDet_PRD_ID.DefaultCellStyle = DataGridViewCellStyle12
        Me.Rpt2_TranDet_PRD_ID.HeaderText = "餐點編號"
        Me.Rpt2_TranDet_PRD_ID.Name = "Rpt2_TranDet_PRD_ID"
        Me.Rpt2_TranDet_PRD_ID.ReadOnly = True
        Me.Rpt2_TranDet_PRD_ID.Visible = False
        Me.Rpt2_TranDet_PRD_ID.Width = 110
        '
        'Rpt2_TranDet_PRD_NAME
        '
        Me.Rpt2_TranDet_PRD_NAME.DataPropertyName = "PRD_NAME"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt2_TranDet_PRD_NAME.DefaultCellStyle = DataGridViewCellStyle14
        Me.Rpt2_TranDet_PRD_NAME.HeaderText = "餐點名稱"
        Me.Rpt2_TranDet_PRD_NAME.Name = "Rpt2_TranDet_PRD_NAME"
        Me.Rpt2_TranDet_PRD_NAME.ReadOnly = True
        Me.Rpt2_TranDet_PRD_NAME.Width = 200
        '
        'Rpt2_TranDet_PRICE
        '
        Me.Rpt2_TranDet_PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Format = "0.#"
        Me.Rpt2_TranDet_PRICE.DefaultCellStyle = DataGridViewCellStyle15
        Me.Rpt2_TranDet_PRICE.HeaderText = "單價"
        Me.Rpt2_TranDet_PRICE.Name = "Rpt2_TranDet_PRICE"
        Me.Rpt2_TranDet_PRICE.ReadOnly = True
        Me.Rpt2_TranDet_PRICE.Width = 80
        '
        'AMOUNT
        '
        Me.AMOUNT.DataPropertyName = "AMOUNT"
        DataGridViewCellStyle16.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        Me.AMOUNT.DefaultCellStyle = DataGridViewCellStyle16
        Me.AMOUNT.HeaderText = "數量"
        Me.AMOUNT.Name = "AMOUNT"
        Me.AMOUNT.ReadOnly = True
        Me.AMOUNT.Width = 80
        '
        'Rpt2_TranDet_FLAVOR_ID
        '
        Me.Rpt2_TranDet_FLAVOR_ID.DataPropertyName = "FLAVOR_ID"
        DataGridViewCellStyle17.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Rpt2_TranDet_FLAVOR_ID.DefaultCellStyle = DataGridViewCellStyle17
        Me.Rpt2_TranDet_FLAVOR_ID.HeaderText = "調味指示"
        Me.Rpt2_TranDet_FLAVOR_ID.Name = "Rpt2_TranDet_FLAVOR_ID"
        Me.Rpt2_TranDet_FLAVOR_ID.ReadOnly = True
        '
        'Rpt2_TranDet_DISC_MON
        '
        Me.Rpt2_TranDet_DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.Format = "0.#"
        Me.Rpt2_TranDet_DISC_MON.DefaultCellStyle = DataGridViewCellStyle18
        Me.Rpt2_TranDet_DISC_MON.HeaderText = "餐點折扣"
        Me.Rpt2_TranDet_DISC_MON.Name = "Rpt2_TranDet_DISC_MON"
        Me.Rpt2_TranDet_DISC_MON.ReadOnly = True
        Me.Rpt2_TranDet_DISC_MON.Width = 110
        '
        'Rpt2_TranDet_DIF_MON
        '
        Me.Rpt2_TranDet_DIF_MON.DataPropertyName = "DIF_MON"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.Format = "0.#"
        Me.Rpt2_TranDet_DIF_MON.DefaultCellStyle = DataGridViewCellStyle25
        Me.Rpt2_TranDet_DIF_MON.HeaderText = "餐點補差額"
        Me.Rpt2_TranDet_DIF_MON.Name = "Rpt2_TranDet_DIF_MON"
        Me.Rpt2_TranDet_DIF_MON.ReadOnly = True
        Me.Rpt2_TranDet_DIF_MON.Width = 120
        '
        'Rpt2_TranDet_TOTAL_MON
        '
        Me.Rpt2_TranDet_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.Format = "0.#"
        Me.Rpt2_TranDet_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle19
        Me.Rpt2_TranDet_TOTAL_MON.HeaderText = "餐點總額"
        Me.Rpt2_TranDet_TOTAL_MON.Name = "Rpt2_TranDet_TOTAL_MON"
        Me.Rpt2_TranDet_TOTAL_MON.ReadOnly = True
        Me.Rpt2_TranDet_TOTAL_MON.Width = 110
        '
        'Rpt2_TranDet_TRAN_CLASS
        '
        Me.Rpt2_TranDet_TRAN_CLASS.DataPropertyName = "TRAN_CLASS"
        DataGridViewCellStyle20.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt2_TranDet_TRAN_CLASS.DefaultCellStyle = DataGridViewCellStyle20
        Me.Rpt2_TranDet_TRAN_CLASS.HeaderText = "交易別"
        Me.Rpt2_TranDet_TRAN_CLASS.Name = "Rpt2_TranDet_TRAN_CLASS"
        Me.Rpt2_TranDet_TRAN_CLASS.ReadOnly = True
        Me.Rpt2_TranDet_TRAN_CLASS.Width = 80
        '
        'Rpt2_TranDet_COMBO_FLAG
        '
        Me.Rpt2_TranDet_COMBO_FLAG.DataPropertyName = "COMBO_FLAG"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle21.NullValue = Nothing
        Me.Rpt2_TranDet_COMBO_FLAG.DefaultCellStyle = DataGridViewCellStyle21
        Me.Rpt2_TranDet_COMBO_FLAG.HeaderText = "套餐別"
        Me.Rpt2_TranDet_COMBO_FLAG.Name = "Rpt2_TranDet_COMBO_FLAG"
        Me.Rpt2_TranDet_COMBO_FLAG.ReadOnly = True
        Me.Rpt2_TranDet_COMBO_FLAG.Width = 80
        '
        'Rpt2_TranDet_FLAVOR_ITEM
        '
        Me.Rpt2_TranDet_FLAVOR_ITEM.DataPropertyName = "FLAVOR_ITEM"
        Me.Rpt2_TranDet_FLAVOR_ITEM.HeaderText = "調味項次"
        Me.Rpt2_TranDet_FLAVOR_ITEM.Name = "Rpt2_TranDet_FLAVOR_ITEM"
        Me.Rpt2_TranDet_FLAVOR_ITEM.ReadOnly = True
        Me.Rpt2_TranDet_FLAVOR_ITEM.Visible = False
        '
        'grp_ComboData
        '
        Me.grp_ComboData.BackColor = System.Drawing.Color.Transparent
        Me.grp_ComboData.Controls.Add(Me.grd_Rpt2_ComboData)
        Me.grp_ComboData.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.grp_ComboData.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grp_ComboData.Location = New System.Drawing.Point(43, 537)
        Me.grp_ComboData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_ComboData.Name = "grp_ComboData"
        Me.grp_ComboData.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_ComboData.Size = New System.Drawing.Size(931, 129)
        Me.grp_ComboData.TabIndex = 228
        Me.grp_ComboData.TabStop = False
        Me.grp_ComboData.Text = "該套餐資料"
        '
        'grd_Rpt2_ComboData
        '
        Me.grd_Rpt2_ComboData.AllowUserToAddRows = False
        Me.grd_Rpt2_ComboData.AllowUserToDeleteRows = False
        Me.grd_Rpt2_ComboData.BackgroundColor = System.Drawing.Color.White
        Me.grd_Rpt2_ComboData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle22.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt2_ComboData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle22
        Me.grd_Rpt2_ComboData.ColumnHeadersHeight = 30
        Me.grd_Rpt2_ComboData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt2_Combo_LOGIN_TIME, Me.Rpt2_Combo_SER_NO, Me.Rpt2_Combo_MItm, Me.Rpt2_Combo_SItm, Me.Rpt2_Combo_PRD_ID, Me.Rpt2_Combo_PRD_NAME, Me.Rtp2_Combo_DISC_MON, Me.Rpt2_Combo_DIF_MON})
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Rpt2_ComboData.DefaultCellStyle = DataGridViewCellStyle23
        Me.grd_Rpt2_ComboData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Rpt2_ComboData.Location = New System.Drawing.Point(3, 30)
        Me.grd_Rpt2_ComboData.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_Rpt2_ComboData.Name = "grd_Rpt2_ComboData"
        Me.grd_Rpt2_ComboData.ReadOnly = True
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt2_ComboData.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.grd_Rpt2_ComboData.RowHeadersVisible = False
        DataGridViewCellStyle26.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_Rpt2_ComboData.RowsDefaultCellStyle = DataGridViewCellStyle26
        Me.grd_Rpt2_ComboData.RowTemplate.Height = 24
        Me.grd_Rpt2_ComboData.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_Rpt2_ComboData.Size = New System.Drawing.Size(925, 95)
        Me.grd_Rpt2_ComboData.TabIndex = 226
        '
        'Rpt2_Combo_LOGIN_TIME
        '
        Me.Rpt2_Combo_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_Combo_LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle27
        Me.Rpt2_Combo_LOGIN_TIME.HeaderText = "登入時間"
        Me.Rpt2_Combo_LOGIN_TIME.Name = "Rpt2_Combo_LOGIN_TIME"
        Me.Rpt2_Combo_LOGIN_TIME.ReadOnly = True
        Me.Rpt2_Combo_LOGIN_TIME.Visible = False
        '
        'Rpt2_Combo_SER_NO
        '
        Me.Rpt2_Combo_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_Combo_SER_NO.DefaultCellStyle = DataGridViewCellStyle28
        Me.Rpt2_Combo_SER_NO.HeaderText = "流水號"
        Me.Rpt2_Combo_SER_NO.Name = "Rpt2_Combo_SER_NO"
        Me.Rpt2_Combo_SER_NO.ReadOnly = True
        Me.Rpt2_Combo_SER_NO.Visible = False
        '
        'Rpt2_Combo_MItm
        '
        Me.Rpt2_Combo_MItm.DataPropertyName = "M_ITEM"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_Combo_MItm.DefaultCellStyle = DataGridViewCellStyle29
        Me.Rpt2_Combo_MItm.HeaderText = "主項次"
        Me.Rpt2_Combo_MItm.Name = "Rpt2_Combo_MItm"
        Me.Rpt2_Combo_MItm.ReadOnly = True
        Me.Rpt2_Combo_MItm.Visible = False
        '
        'Rpt2_Combo_SItm
        '
        Me.Rpt2_Combo_SItm.DataPropertyName = "S_ITEM"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle30.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_Combo_SItm.DefaultCellStyle = DataGridViewCellStyle30
        Me.Rpt2_Combo_SItm.HeaderText = "次項次"
        Me.Rpt2_Combo_SItm.Name = "Rpt2_Combo_SItm"
        Me.Rpt2_Combo_SItm.ReadOnly = True
        Me.Rpt2_Combo_SItm.Visible = False
        '
        'Rpt2_Combo_PRD_ID
        '
        Me.Rpt2_Combo_PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_Combo_PRD_ID.DefaultCellStyle = DataGridViewCellStyle31
        Me.Rpt2_Combo_PRD_ID.HeaderText = "餐點編號"
        Me.Rpt2_Combo_PRD_ID.Name = "Rpt2_Combo_PRD_ID"
        Me.Rpt2_Combo_PRD_ID.ReadOnly = True
        Me.Rpt2_Combo_PRD_ID.Visible = False
        Me.Rpt2_Combo_PRD_ID.Width = 120
        '
        'Rpt2_Combo_PRD_NAME
        '
        Me.Rpt2_Combo_PRD_NAME.DataPropertyName = "PRD_NAME"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_Combo_PRD_NAME.DefaultCellStyle = DataGridViewCellStyle32
        Me.Rpt2_Combo_PRD_NAME.HeaderText = "餐點名稱"
        Me.Rpt2_Combo_PRD_NAME.Name = "Rpt2_Combo_PRD_NAME"
        Me.Rpt2_Combo_PRD_NAME.ReadOnly = True
        Me.Rpt2_Combo_PRD_NAME.Width = 200
        '
        'Rtp2_Combo_DISC_MON
        '
        Me.Rtp2_Combo_DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.Format = "0.#"
        Me.Rtp2_Combo_DISC_MON.DefaultCellStyle = DataGridViewCellStyle33
        Me.Rtp2_Combo_DISC_MON.HeaderText = "餐點折扣"
        Me.Rtp2_Combo_DISC_MON.Name = "Rtp2_Combo_DISC_MON"
        Me.Rtp2_Combo_DISC_MON.ReadOnly = True
        Me.Rtp2_Combo_DISC_MON.Width = 110
        '
        'Rpt2_Combo_DIF_MON
        '
        Me.Rpt2_Combo_DIF_MON.DataPropertyName = "DIF_MON"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.Format = "0.#"
        Me.Rpt2_Combo_DIF_MON.DefaultCellStyle = DataGridViewCellStyle34
        Me.Rpt2_Combo_DIF_MON.HeaderText = "餐點補差額"
        Me.Rpt2_Combo_DIF_MON.Name = "Rpt2_Combo_DIF_MON"
        Me.Rpt2_Combo_DIF_MON.ReadOnly = True
        Me.Rpt2_Combo_DIF_MON.Width = 120
        '
        'Rpt2_PRD_ID
        '
        Me.Rpt2_PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        Me.Rpt2_PRD_ID.DefaultCellStyle = DataGridViewCellStyle35
        Me.Rpt2_PRD_ID.HeaderText = "餐點編號"
        Me.Rpt2_PRD_ID.Name = "Rpt2_PRD_ID"
        Me.Rpt2_PRD_ID.ReadOnly = True
        Me.Rpt2_PRD_ID.Visible = False
        Me.Rpt2_PRD_ID.Width = 80
        '
        'Rpt2_PRD_NAME
        '
        Me.Rpt2_PRD_NAME.DataPropertyName = "PRD_NAME"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt2_PRD_NAME.DefaultCellStyle = DataGridViewCellStyle36
        Me.Rpt2_PRD_NAME.HeaderText = "餐點名稱"
        Me.Rpt2_PRD_NAME.Name = "Rpt2_PRD_NAME"
        Me.Rpt2_PRD_NAME.ReadOnly = True
        Me.Rpt2_PRD_NAME.Width = 200
        '
        'Rpt2_PRICE
        '
        Me.Rpt2_PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.Format = "0.#"
        Me.Rpt2_PRICE.DefaultCellStyle = DataGridViewCellStyle37
        Me.Rpt2_PRICE.HeaderText = "單價"
        Me.Rpt2_PRICE.Name = "Rpt2_PRICE"
        Me.Rpt2_PRICE.ReadOnly = True
        Me.Rpt2_PRICE.Width = 80
        '
        'Rpt2_COUNT
        '
        Me.Rpt2_COUNT.DataPropertyName = "COUNT"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.Format = "0.#"
        Me.Rpt2_COUNT.DefaultCellStyle = DataGridViewCellStyle38
        Me.Rpt2_COUNT.HeaderText = "數量"
        Me.Rpt2_COUNT.Name = "Rpt2_COUNT"
        Me.Rpt2_COUNT.ReadOnly = True
        Me.Rpt2_COUNT.Width = 80
        '
        'Rpt2_TOTAL_MON
        '
        Me.Rpt2_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle39.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle39.Format = "0.#"
        Me.Rpt2_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle39
        Me.Rpt2_TOTAL_MON.HeaderText = "餐點總額"
        Me.Rpt2_TOTAL_MON.Name = "Rpt2_TOTAL_MON"
        Me.Rpt2_TOTAL_MON.ReadOnly = True
        Me.Rpt2_TOTAL_MON.Width = 140
        '
        'Rpt2_DISC_MON
        '
        Me.Rpt2_DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.Format = "0.#"
        Me.Rpt2_DISC_MON.DefaultCellStyle = DataGridViewCellStyle40
        Me.Rpt2_DISC_MON.HeaderText = "餐點總折扣"
        Me.Rpt2_DISC_MON.Name = "Rpt2_DISC_MON"
        Me.Rpt2_DISC_MON.ReadOnly = True
        Me.Rpt2_DISC_MON.Width = 140
        '
        'Rpt2_DIF_MON
        '
        Me.Rpt2_DIF_MON.DataPropertyName = "DIF_MON"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.Format = "0.#"
        Me.Rpt2_DIF_MON.DefaultCellStyle = DataGridViewCellStyle41
        Me.Rpt2_DIF_MON.HeaderText = "餐點總補差價"
        Me.Rpt2_DIF_MON.Name = "Rpt2_DIF_MON"
        Me.Rpt2_DIF_MON.ReadOnly = True
        Me.Rpt2_DIF_MON.Width = 150
        '
        'fm_36_003_ShiftRpt2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.grp_TranDet)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.grp_ComboData)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Name = "fm_36_003_ShiftRpt2"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_ShiftRpt2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_TranDet.ResumeLayout(False)
        CType(Me.grd_Rpt2_TranDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_ComboData.ResumeLayout(False)
        CType(Me.grd_Rpt2_ComboData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_ShiftRpt2 As System.Windows.Forms.DataGridView
    Friend WithEvents grp_TranDet As System.Windows.Forms.GroupBox
    Friend WithEvents grd_Rpt2_TranDet As System.Windows.Forms.DataGridView
    Friend WithEvents grp_ComboData As System.Windows.Forms.GroupBox
    Friend WithEvents grd_Rpt2_ComboData As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Remake As System.Windows.Forms.Button
    Friend WithEvents Rpt2_TranDet_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_MItm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_SItm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_FLAVOR_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_TRAN_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_COMBO_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TranDet_FLAVOR_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_Combo_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_Combo_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_Combo_MItm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_Combo_SItm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_Combo_PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_Combo_PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rtp2_Combo_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_Combo_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents Rpt2_PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_COUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt2_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
