<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_38_001_RCPT_Intvl_Set
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工作所需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_38_001_RCPT_Intvl_Set))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Mnu1 = New System.Windows.Forms.MenuStrip()
        Me.CmdWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.查詢資料ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdQryTerms = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdQryThisMonth = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmdDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.gpb1 = New System.Windows.Forms.GroupBox()
        Me.cmbx_Year = New System.Windows.Forms.ComboBox()
        Me.btnQry = New System.Windows.Forms.Button()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.txtNoEnd = New System.Windows.Forms.TextBox()
        Me.txtNoStart = New System.Windows.Forms.TextBox()
        Me.cmbMonth = New System.Windows.Forms.ComboBox()
        Me.cmbCode = New System.Windows.Forms.ComboBox()
        Me.lblNoEnd = New System.Windows.Forms.Label()
        Me.lblNoStart = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_nowshiftcapture = New System.Windows.Forms.Label()
        Me.grdData = New System.Windows.Forms.DataGridView()
        Me.RCPT_DATE_REC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RCPT_TYPE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERIAL_START = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SERIAL_END = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_Delete = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Mnu1.SuspendLayout()
        Me.gpb1.SuspendLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(929, 33)
        Me.Panel3.TabIndex = 215
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(43, 709)
        Me.Panel5.TabIndex = 217
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(972, 51)
        Me.Panel4.TabIndex = 216
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(972, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(44, 760)
        Me.Panel6.TabIndex = 218
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lbl_Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(43, 33)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(929, 43)
        Me.Panel1.TabIndex = 219
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(929, 43)
        Me.lbl_Title.TabIndex = 19
        Me.lbl_Title.Text = "發 票 可 用 號 碼 區 間 設 定"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.pbx_Keyboard)
        Me.Panel2.Controls.Add(Me.btn_End)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(43, 666)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(929, 43)
        Me.Panel2.TabIndex = 221
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(756, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(51, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 221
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
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 220
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.Mnu1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Location = New System.Drawing.Point(43, 76)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(929, 43)
        Me.Panel7.TabIndex = 222
        '
        'Mnu1
        '
        Me.Mnu1.BackColor = System.Drawing.Color.AliceBlue
        Me.Mnu1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Mnu1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Mnu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdWrite, Me.查詢資料ToolStripMenuItem, Me.CmdDel})
        Me.Mnu1.Location = New System.Drawing.Point(0, 0)
        Me.Mnu1.Name = "Mnu1"
        Me.Mnu1.Size = New System.Drawing.Size(929, 43)
        Me.Mnu1.TabIndex = 147
        Me.Mnu1.Text = "MenuStrip1"
        '
        'CmdWrite
        '
        Me.CmdWrite.Name = "CmdWrite"
        Me.CmdWrite.Size = New System.Drawing.Size(102, 39)
        Me.CmdWrite.Text = "寫入資料"
        '
        '查詢資料ToolStripMenuItem
        '
        Me.查詢資料ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdQryTerms, Me.CmdQryThisMonth})
        Me.查詢資料ToolStripMenuItem.Name = "查詢資料ToolStripMenuItem"
        Me.查詢資料ToolStripMenuItem.Size = New System.Drawing.Size(102, 39)
        Me.查詢資料ToolStripMenuItem.Text = "查詢資料"
        '
        'CmdQryTerms
        '
        Me.CmdQryTerms.Name = "CmdQryTerms"
        Me.CmdQryTerms.Size = New System.Drawing.Size(160, 28)
        Me.CmdQryTerms.Text = "條件查詢"
        '
        'CmdQryThisMonth
        '
        Me.CmdQryThisMonth.Name = "CmdQryThisMonth"
        Me.CmdQryThisMonth.Size = New System.Drawing.Size(160, 28)
        Me.CmdQryThisMonth.Text = "本月一覽"
        '
        'CmdDel
        '
        Me.CmdDel.Name = "CmdDel"
        Me.CmdDel.Size = New System.Drawing.Size(62, 39)
        Me.CmdDel.Text = "刪除"
        Me.CmdDel.Visible = False
        '
        'gpb1
        '
        Me.gpb1.BackColor = System.Drawing.Color.Transparent
        Me.gpb1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gpb1.Controls.Add(Me.btn_Delete)
        Me.gpb1.Controls.Add(Me.cmbx_Year)
        Me.gpb1.Controls.Add(Me.btnQry)
        Me.gpb1.Controls.Add(Me.btnInsert)
        Me.gpb1.Controls.Add(Me.txtNoEnd)
        Me.gpb1.Controls.Add(Me.txtNoStart)
        Me.gpb1.Controls.Add(Me.cmbMonth)
        Me.gpb1.Controls.Add(Me.cmbCode)
        Me.gpb1.Controls.Add(Me.lblNoEnd)
        Me.gpb1.Controls.Add(Me.lblNoStart)
        Me.gpb1.Controls.Add(Me.Label2)
        Me.gpb1.Controls.Add(Me.Label1)
        Me.gpb1.Controls.Add(Me.lbl_nowshiftcapture)
        Me.gpb1.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpb1.ForeColor = System.Drawing.Color.White
        Me.gpb1.Location = New System.Drawing.Point(43, 119)
        Me.gpb1.Name = "gpb1"
        Me.gpb1.Size = New System.Drawing.Size(929, 194)
        Me.gpb1.TabIndex = 223
        Me.gpb1.TabStop = False
        Me.gpb1.Tag = ""
        '
        'cmbx_Year
        '
        Me.cmbx_Year.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_Year.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_Year.FormattingEnabled = True
        Me.cmbx_Year.Location = New System.Drawing.Point(139, 79)
        Me.cmbx_Year.Name = "cmbx_Year"
        Me.cmbx_Year.Size = New System.Drawing.Size(158, 45)
        Me.cmbx_Year.TabIndex = 144
        '
        'btnQry
        '
        Me.btnQry.AutoSize = True
        Me.btnQry.Image = CType(resources.GetObject("btnQry.Image"), System.Drawing.Image)
        Me.btnQry.Location = New System.Drawing.Point(786, 140)
        Me.btnQry.Name = "btnQry"
        Me.btnQry.Size = New System.Drawing.Size(122, 43)
        Me.btnQry.TabIndex = 143
        Me.btnQry.UseVisualStyleBackColor = True
        '
        'btnInsert
        '
        Me.btnInsert.AutoSize = True
        Me.btnInsert.Image = CType(resources.GetObject("btnInsert.Image"), System.Drawing.Image)
        Me.btnInsert.Location = New System.Drawing.Point(530, 140)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(122, 43)
        Me.btnInsert.TabIndex = 142
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'txtNoEnd
        '
        Me.txtNoEnd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNoEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtNoEnd.Location = New System.Drawing.Point(514, 79)
        Me.txtNoEnd.MaxLength = 10
        Me.txtNoEnd.Name = "txtNoEnd"
        Me.txtNoEnd.Size = New System.Drawing.Size(206, 44)
        Me.txtNoEnd.TabIndex = 141
        '
        'txtNoStart
        '
        Me.txtNoStart.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtNoStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txtNoStart.Location = New System.Drawing.Point(514, 27)
        Me.txtNoStart.MaxLength = 10
        Me.txtNoStart.Name = "txtNoStart"
        Me.txtNoStart.Size = New System.Drawing.Size(206, 44)
        Me.txtNoStart.TabIndex = 140
        '
        'cmbMonth
        '
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbMonth.FormattingEnabled = True
        Me.cmbMonth.Items.AddRange(New Object() {"1-2月份", "3-4月份", "5-6月份", "7-8月份", "9-10月份", "11-12月份"})
        Me.cmbMonth.Location = New System.Drawing.Point(139, 133)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(158, 45)
        Me.cmbMonth.TabIndex = 139
        '
        'cmbCode
        '
        Me.cmbCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbCode.FormattingEnabled = True
        Me.cmbCode.Items.AddRange(New Object() {"二聯式發票", "三聯式發票"})
        Me.cmbCode.Location = New System.Drawing.Point(139, 28)
        Me.cmbCode.Name = "cmbCode"
        Me.cmbCode.Size = New System.Drawing.Size(212, 45)
        Me.cmbCode.TabIndex = 137
        '
        'lblNoEnd
        '
        Me.lblNoEnd.AutoSize = True
        Me.lblNoEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblNoEnd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblNoEnd.Location = New System.Drawing.Point(374, 92)
        Me.lblNoEnd.Name = "lblNoEnd"
        Me.lblNoEnd.Size = New System.Drawing.Size(142, 24)
        Me.lblNoEnd.TabIndex = 136
        Me.lblNoEnd.Text = "結束發票號碼 :"
        '
        'lblNoStart
        '
        Me.lblNoStart.AutoSize = True
        Me.lblNoStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblNoStart.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblNoStart.Location = New System.Drawing.Point(374, 40)
        Me.lblNoStart.Name = "lblNoStart"
        Me.lblNoStart.Size = New System.Drawing.Size(142, 24)
        Me.lblNoStart.TabIndex = 135
        Me.lblNoStart.Text = "開始發票號碼 :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(75, 149)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 24)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "月份 :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(29, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 24)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "年份-西元 :"
        '
        'lbl_nowshiftcapture
        '
        Me.lbl_nowshiftcapture.AutoSize = True
        Me.lbl_nowshiftcapture.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_nowshiftcapture.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_nowshiftcapture.Location = New System.Drawing.Point(29, 40)
        Me.lbl_nowshiftcapture.Name = "lbl_nowshiftcapture"
        Me.lbl_nowshiftcapture.Size = New System.Drawing.Size(114, 24)
        Me.lbl_nowshiftcapture.TabIndex = 132
        Me.lbl_nowshiftcapture.Text = "發票型式   :"
        '
        'grdData
        '
        Me.grdData.AllowUserToAddRows = False
        Me.grdData.AllowUserToDeleteRows = False
        Me.grdData.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdData.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdData.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RCPT_DATE_REC, Me.RCPT_TYPE, Me.SERIAL_START, Me.SERIAL_END})
        Me.grdData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdData.Location = New System.Drawing.Point(43, 313)
        Me.grdData.Name = "grdData"
        Me.grdData.RowTemplate.Height = 24
        Me.grdData.Size = New System.Drawing.Size(929, 353)
        Me.grdData.TabIndex = 224
        '
        'RCPT_DATE_REC
        '
        Me.RCPT_DATE_REC.DataPropertyName = "RCPT_DATE_REC"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.RCPT_DATE_REC.DefaultCellStyle = DataGridViewCellStyle12
        Me.RCPT_DATE_REC.HeaderText = "年月份"
        Me.RCPT_DATE_REC.Name = "RCPT_DATE_REC"
        Me.RCPT_DATE_REC.Width = 150
        '
        'RCPT_TYPE
        '
        Me.RCPT_TYPE.DataPropertyName = "RCPT_TYPE"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        Me.RCPT_TYPE.DefaultCellStyle = DataGridViewCellStyle13
        Me.RCPT_TYPE.HeaderText = "二/三聯"
        Me.RCPT_TYPE.Name = "RCPT_TYPE"
        Me.RCPT_TYPE.Width = 150
        '
        'SERIAL_START
        '
        Me.SERIAL_START.DataPropertyName = "SERIAL_START"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        Me.SERIAL_START.DefaultCellStyle = DataGridViewCellStyle14
        Me.SERIAL_START.HeaderText = "開始號碼"
        Me.SERIAL_START.Name = "SERIAL_START"
        Me.SERIAL_START.Width = 180
        '
        'SERIAL_END
        '
        Me.SERIAL_END.DataPropertyName = "SERIAL_END"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        Me.SERIAL_END.DefaultCellStyle = DataGridViewCellStyle15
        Me.SERIAL_END.HeaderText = "結束號碼"
        Me.SERIAL_END.Name = "SERIAL_END"
        Me.SERIAL_END.Width = 180
        '
        'btn_Delete
        '
        Me.btn_Delete.AutoSize = True
        Me.btn_Delete.Image = CType(resources.GetObject("btn_Delete.Image"), System.Drawing.Image)
        Me.btn_Delete.Location = New System.Drawing.Point(658, 140)
        Me.btn_Delete.Name = "btn_Delete"
        Me.btn_Delete.Size = New System.Drawing.Size(122, 43)
        Me.btn_Delete.TabIndex = 145
        Me.btn_Delete.UseVisualStyleBackColor = True
        '
        'fm_38_001_RCPT_Intvl_Set
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.grdData)
        Me.Controls.Add(Me.gpb1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "fm_38_001_RCPT_Intvl_Set"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Mnu1.ResumeLayout(False)
        Me.Mnu1.PerformLayout()
        Me.gpb1.ResumeLayout(False)
        Me.gpb1.PerformLayout()
        CType(Me.grdData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Mnu1 As System.Windows.Forms.MenuStrip
    Friend WithEvents CmdWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 查詢資料ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmdQryTerms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmdQryThisMonth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gpb1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnQry As System.Windows.Forms.Button
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents txtNoEnd As System.Windows.Forms.TextBox
    Friend WithEvents txtNoStart As System.Windows.Forms.TextBox
    Friend WithEvents cmbMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCode As System.Windows.Forms.ComboBox
    Friend WithEvents lblNoEnd As System.Windows.Forms.Label
    Friend WithEvents lblNoStart As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_nowshiftcapture As System.Windows.Forms.Label
    Friend WithEvents grdData As System.Windows.Forms.DataGridView
    Friend WithEvents RCPT_DATE_REC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RCPT_TYPE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERIAL_START As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERIAL_END As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmbx_Year As System.Windows.Forms.ComboBox
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents CmdDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn_Delete As System.Windows.Forms.Button
End Class
