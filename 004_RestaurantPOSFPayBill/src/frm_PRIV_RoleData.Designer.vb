<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_PRIV_RoleData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_PRIV_RoleData))
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.B_AddOne = New System.Windows.Forms.Button
        Me.B_AddAll = New System.Windows.Forms.Button
        Me.B_DelOne = New System.Windows.Forms.Button
        Me.B_DelAll = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CB8 = New System.Windows.Forms.CheckBox
        Me.CB7 = New System.Windows.Forms.CheckBox
        Me.CB6 = New System.Windows.Forms.CheckBox
        Me.CB5 = New System.Windows.Forms.CheckBox
        Me.CB4 = New System.Windows.Forms.CheckBox
        Me.CB3 = New System.Windows.Forms.CheckBox
        Me.CB2 = New System.Windows.Forms.CheckBox
        Me.CB1 = New System.Windows.Forms.CheckBox
        Me.B_SetPriv = New System.Windows.Forms.Button
        Me.DGV1 = New System.Windows.Forms.DataGridView
        Me.PCODE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PNAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.P_QUERY = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.P_INSERT = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.P_EDIT = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.P_DELETE = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.P_EXEC = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.P_PRINT = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.P_TRANS = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.P_EMAIL = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.B_OK = New System.Windows.Forms.Button
        Me.B_Cancel = New System.Windows.Forms.Button
        Me.lbl_role = New System.Windows.Forms.Label
        Me.B_SetPriv_Original = New System.Windows.Forms.Button
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.pnl_grid = New System.Windows.Forms.Panel
        Me.GroupBox1.SuspendLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_grid.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 24
        Me.ListBox1.Location = New System.Drawing.Point(58, 89)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(350, 148)
        Me.ListBox1.TabIndex = 0
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 24
        Me.ListBox2.Location = New System.Drawing.Point(532, 93)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(350, 148)
        Me.ListBox2.TabIndex = 1
        '
        'B_AddOne
        '
        Me.B_AddOne.BackColor = System.Drawing.Color.Silver
        Me.B_AddOne.BackgroundImage = CType(resources.GetObject("B_AddOne.BackgroundImage"), System.Drawing.Image)
        Me.B_AddOne.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_AddOne.Location = New System.Drawing.Point(448, 89)
        Me.B_AddOne.Name = "B_AddOne"
        Me.B_AddOne.Size = New System.Drawing.Size(50, 30)
        Me.B_AddOne.TabIndex = 2
        Me.B_AddOne.Text = "＞"
        Me.B_AddOne.UseVisualStyleBackColor = False
        '
        'B_AddAll
        '
        Me.B_AddAll.BackColor = System.Drawing.Color.Silver
        Me.B_AddAll.BackgroundImage = CType(resources.GetObject("B_AddAll.BackgroundImage"), System.Drawing.Image)
        Me.B_AddAll.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_AddAll.Location = New System.Drawing.Point(448, 125)
        Me.B_AddAll.Name = "B_AddAll"
        Me.B_AddAll.Size = New System.Drawing.Size(50, 30)
        Me.B_AddAll.TabIndex = 3
        Me.B_AddAll.Text = ">>"
        Me.B_AddAll.UseVisualStyleBackColor = False
        '
        'B_DelOne
        '
        Me.B_DelOne.BackColor = System.Drawing.Color.Silver
        Me.B_DelOne.BackgroundImage = CType(resources.GetObject("B_DelOne.BackgroundImage"), System.Drawing.Image)
        Me.B_DelOne.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_DelOne.Location = New System.Drawing.Point(448, 161)
        Me.B_DelOne.Name = "B_DelOne"
        Me.B_DelOne.Size = New System.Drawing.Size(50, 30)
        Me.B_DelOne.TabIndex = 4
        Me.B_DelOne.Text = "＜"
        Me.B_DelOne.UseVisualStyleBackColor = False
        '
        'B_DelAll
        '
        Me.B_DelAll.BackColor = System.Drawing.Color.Silver
        Me.B_DelAll.BackgroundImage = CType(resources.GetObject("B_DelAll.BackgroundImage"), System.Drawing.Image)
        Me.B_DelAll.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_DelAll.Location = New System.Drawing.Point(448, 197)
        Me.B_DelAll.Name = "B_DelAll"
        Me.B_DelAll.Size = New System.Drawing.Size(50, 30)
        Me.B_DelAll.TabIndex = 5
        Me.B_DelAll.Text = "<<"
        Me.B_DelAll.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.CB8)
        Me.GroupBox1.Controls.Add(Me.CB7)
        Me.GroupBox1.Controls.Add(Me.CB6)
        Me.GroupBox1.Controls.Add(Me.CB5)
        Me.GroupBox1.Controls.Add(Me.CB4)
        Me.GroupBox1.Controls.Add(Me.CB3)
        Me.GroupBox1.Controls.Add(Me.CB2)
        Me.GroupBox1.Controls.Add(Me.CB1)
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(58, 274)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(678, 54)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "使用權限"
        '
        'CB8
        '
        Me.CB8.AutoSize = True
        Me.CB8.Checked = True
        Me.CB8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB8.Location = New System.Drawing.Point(541, 24)
        Me.CB8.Name = "CB8"
        Me.CB8.Size = New System.Drawing.Size(67, 28)
        Me.CB8.TabIndex = 7
        Me.CB8.Text = "電郵"
        Me.CB8.UseVisualStyleBackColor = True
        '
        'CB7
        '
        Me.CB7.AutoSize = True
        Me.CB7.Checked = True
        Me.CB7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB7.Location = New System.Drawing.Point(460, 24)
        Me.CB7.Name = "CB7"
        Me.CB7.Size = New System.Drawing.Size(67, 28)
        Me.CB7.TabIndex = 6
        Me.CB7.Text = "轉檔"
        Me.CB7.UseVisualStyleBackColor = True
        '
        'CB6
        '
        Me.CB6.AutoSize = True
        Me.CB6.Checked = True
        Me.CB6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB6.Location = New System.Drawing.Point(390, 24)
        Me.CB6.Name = "CB6"
        Me.CB6.Size = New System.Drawing.Size(67, 28)
        Me.CB6.TabIndex = 5
        Me.CB6.Text = "列印"
        Me.CB6.UseVisualStyleBackColor = True
        '
        'CB5
        '
        Me.CB5.AutoSize = True
        Me.CB5.Checked = True
        Me.CB5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB5.Location = New System.Drawing.Point(319, 24)
        Me.CB5.Name = "CB5"
        Me.CB5.Size = New System.Drawing.Size(67, 28)
        Me.CB5.TabIndex = 4
        Me.CB5.Text = "執行"
        Me.CB5.UseVisualStyleBackColor = True
        '
        'CB4
        '
        Me.CB4.AutoSize = True
        Me.CB4.Checked = True
        Me.CB4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB4.Location = New System.Drawing.Point(247, 24)
        Me.CB4.Name = "CB4"
        Me.CB4.Size = New System.Drawing.Size(67, 28)
        Me.CB4.TabIndex = 3
        Me.CB4.Text = "刪除"
        Me.CB4.UseVisualStyleBackColor = True
        '
        'CB3
        '
        Me.CB3.AutoSize = True
        Me.CB3.Checked = True
        Me.CB3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB3.Location = New System.Drawing.Point(172, 24)
        Me.CB3.Name = "CB3"
        Me.CB3.Size = New System.Drawing.Size(67, 28)
        Me.CB3.TabIndex = 2
        Me.CB3.Text = "修改"
        Me.CB3.UseVisualStyleBackColor = True
        '
        'CB2
        '
        Me.CB2.AutoSize = True
        Me.CB2.Checked = True
        Me.CB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB2.Location = New System.Drawing.Point(96, 24)
        Me.CB2.Name = "CB2"
        Me.CB2.Size = New System.Drawing.Size(67, 28)
        Me.CB2.TabIndex = 1
        Me.CB2.Text = "新增"
        Me.CB2.UseVisualStyleBackColor = True
        '
        'CB1
        '
        Me.CB1.AutoSize = True
        Me.CB1.Checked = True
        Me.CB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CB1.Location = New System.Drawing.Point(19, 24)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(67, 28)
        Me.CB1.TabIndex = 0
        Me.CB1.Text = "查詢"
        Me.CB1.UseVisualStyleBackColor = True
        '
        'B_SetPriv
        '
        Me.B_SetPriv.BackColor = System.Drawing.Color.Transparent
        Me.B_SetPriv.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_SetPriv.Image = CType(resources.GetObject("B_SetPriv.Image"), System.Drawing.Image)
        Me.B_SetPriv.Location = New System.Drawing.Point(792, 261)
        Me.B_SetPriv.Name = "B_SetPriv"
        Me.B_SetPriv.Size = New System.Drawing.Size(122, 43)
        Me.B_SetPriv.TabIndex = 7
        Me.B_SetPriv.UseVisualStyleBackColor = False
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DGV1.ColumnHeadersHeight = 30
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PCODE, Me.PNAME, Me.P_QUERY, Me.P_INSERT, Me.P_EDIT, Me.P_DELETE, Me.P_EXEC, Me.P_PRINT, Me.P_TRANS, Me.P_EMAIL})
        Me.DGV1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGV1.Location = New System.Drawing.Point(0, 0)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.DGV1.RowTemplate.Height = 24
        Me.DGV1.Size = New System.Drawing.Size(856, 277)
        Me.DGV1.TabIndex = 16
        '
        'PCODE
        '
        Me.PCODE.DataPropertyName = "PCODE"
        Me.PCODE.HeaderText = "功能代號"
        Me.PCODE.Name = "PCODE"
        Me.PCODE.Width = 114
        '
        'PNAME
        '
        Me.PNAME.DataPropertyName = "PNAME"
        Me.PNAME.HeaderText = "功能說明"
        Me.PNAME.Name = "PNAME"
        '
        'P_QUERY
        '
        Me.P_QUERY.DataPropertyName = "P_QUERY"
        Me.P_QUERY.FalseValue = "N"
        Me.P_QUERY.HeaderText = "查詢"
        Me.P_QUERY.Name = "P_QUERY"
        Me.P_QUERY.TrueValue = "Y"
        Me.P_QUERY.Width = 75
        '
        'P_INSERT
        '
        Me.P_INSERT.DataPropertyName = "P_INSERT"
        Me.P_INSERT.FalseValue = "N"
        Me.P_INSERT.HeaderText = "新增"
        Me.P_INSERT.Name = "P_INSERT"
        Me.P_INSERT.TrueValue = "Y"
        Me.P_INSERT.Width = 75
        '
        'P_EDIT
        '
        Me.P_EDIT.DataPropertyName = "P_EDIT"
        Me.P_EDIT.FalseValue = "N"
        Me.P_EDIT.HeaderText = "修改"
        Me.P_EDIT.Name = "P_EDIT"
        Me.P_EDIT.TrueValue = "Y"
        Me.P_EDIT.Width = 75
        '
        'P_DELETE
        '
        Me.P_DELETE.DataPropertyName = "P_DELETE"
        Me.P_DELETE.FalseValue = "N"
        Me.P_DELETE.HeaderText = "刪除"
        Me.P_DELETE.Name = "P_DELETE"
        Me.P_DELETE.TrueValue = "Y"
        Me.P_DELETE.Width = 75
        '
        'P_EXEC
        '
        Me.P_EXEC.DataPropertyName = "P_EXEC"
        Me.P_EXEC.FalseValue = "N"
        Me.P_EXEC.HeaderText = "執行"
        Me.P_EXEC.Name = "P_EXEC"
        Me.P_EXEC.TrueValue = "Y"
        Me.P_EXEC.Width = 75
        '
        'P_PRINT
        '
        Me.P_PRINT.DataPropertyName = "P_PRINT"
        Me.P_PRINT.FalseValue = "N"
        Me.P_PRINT.HeaderText = "列印"
        Me.P_PRINT.Name = "P_PRINT"
        Me.P_PRINT.TrueValue = "Y"
        Me.P_PRINT.Width = 75
        '
        'P_TRANS
        '
        Me.P_TRANS.DataPropertyName = "P_TRANS"
        Me.P_TRANS.FalseValue = "N"
        Me.P_TRANS.HeaderText = "轉檔"
        Me.P_TRANS.Name = "P_TRANS"
        Me.P_TRANS.TrueValue = "Y"
        Me.P_TRANS.Width = 75
        '
        'P_EMAIL
        '
        Me.P_EMAIL.DataPropertyName = "P_EMAIL"
        Me.P_EMAIL.FalseValue = "N"
        Me.P_EMAIL.HeaderText = "電郵"
        Me.P_EMAIL.Name = "P_EMAIL"
        Me.P_EMAIL.TrueValue = "Y"
        Me.P_EMAIL.Width = 75
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(47, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 26)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "角色"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(68, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 24)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "系統程式功能"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(528, 66)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "欲加入之系統程式功能"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B_OK
        '
        Me.B_OK.BackColor = System.Drawing.Color.Transparent
        Me.B_OK.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_OK.Image = CType(resources.GetObject("B_OK.Image"), System.Drawing.Image)
        Me.B_OK.Location = New System.Drawing.Point(230, 653)
        Me.B_OK.Name = "B_OK"
        Me.B_OK.Size = New System.Drawing.Size(122, 43)
        Me.B_OK.TabIndex = 17
        Me.B_OK.UseVisualStyleBackColor = False
        '
        'B_Cancel
        '
        Me.B_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.B_Cancel.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_Cancel.Image = CType(resources.GetObject("B_Cancel.Image"), System.Drawing.Image)
        Me.B_Cancel.Location = New System.Drawing.Point(557, 653)
        Me.B_Cancel.Name = "B_Cancel"
        Me.B_Cancel.Size = New System.Drawing.Size(122, 43)
        Me.B_Cancel.TabIndex = 18
        Me.B_Cancel.UseVisualStyleBackColor = False
        '
        'lbl_role
        '
        Me.lbl_role.AutoSize = True
        Me.lbl_role.BackColor = System.Drawing.Color.Transparent
        Me.lbl_role.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_role.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_role.Location = New System.Drawing.Point(147, 45)
        Me.lbl_role.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_role.Name = "lbl_role"
        Me.lbl_role.Size = New System.Drawing.Size(0, 26)
        Me.lbl_role.TabIndex = 19
        '
        'B_SetPriv_Original
        '
        Me.B_SetPriv_Original.BackColor = System.Drawing.Color.Transparent
        Me.B_SetPriv_Original.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.B_SetPriv_Original.Image = CType(resources.GetObject("B_SetPriv_Original.Image"), System.Drawing.Image)
        Me.B_SetPriv_Original.Location = New System.Drawing.Point(792, 305)
        Me.B_SetPriv_Original.Name = "B_SetPriv_Original"
        Me.B_SetPriv_Original.Size = New System.Drawing.Size(122, 43)
        Me.B_SetPriv_Original.TabIndex = 20
        Me.B_SetPriv_Original.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1022, 26)
        Me.Panel3.TabIndex = 230
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 26)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(35, 740)
        Me.Panel5.TabIndex = 231
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(35, 726)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(987, 40)
        Me.Panel4.TabIndex = 233
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(987, 26)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(35, 700)
        Me.Panel6.TabIndex = 234
        '
        'pnl_grid
        '
        Me.pnl_grid.BackColor = System.Drawing.Color.Transparent
        Me.pnl_grid.Controls.Add(Me.DGV1)
        Me.pnl_grid.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pnl_grid.Location = New System.Drawing.Point(58, 373)
        Me.pnl_grid.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_grid.Name = "pnl_grid"
        Me.pnl_grid.Size = New System.Drawing.Size(856, 277)
        Me.pnl_grid.TabIndex = 235
        '
        'frm_PRIV_RoleData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1022, 766)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_grid)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.lbl_role)
        Me.Controls.Add(Me.B_SetPriv_Original)
        Me.Controls.Add(Me.B_Cancel)
        Me.Controls.Add(Me.B_OK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.B_SetPriv)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.B_DelAll)
        Me.Controls.Add(Me.B_DelOne)
        Me.Controls.Add(Me.B_AddAll)
        Me.Controls.Add(Me.B_AddOne)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_PRIV_RoleData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_grid.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents B_AddOne As System.Windows.Forms.Button
    Friend WithEvents B_AddAll As System.Windows.Forms.Button
    Friend WithEvents B_DelOne As System.Windows.Forms.Button
    Friend WithEvents B_DelAll As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CB1 As System.Windows.Forms.CheckBox
    Friend WithEvents CB6 As System.Windows.Forms.CheckBox
    Friend WithEvents CB5 As System.Windows.Forms.CheckBox
    Friend WithEvents CB4 As System.Windows.Forms.CheckBox
    Friend WithEvents CB3 As System.Windows.Forms.CheckBox
    Friend WithEvents CB2 As System.Windows.Forms.CheckBox
    Friend WithEvents CB7 As System.Windows.Forms.CheckBox
    Friend WithEvents CB8 As System.Windows.Forms.CheckBox
    Friend WithEvents B_SetPriv As System.Windows.Forms.Button
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents B_OK As System.Windows.Forms.Button
    Friend WithEvents B_Cancel As System.Windows.Forms.Button
    Friend WithEvents lbl_role As System.Windows.Forms.Label
    Friend WithEvents PCODE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PNAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_QUERY As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents P_INSERT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents P_EDIT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents P_DELETE As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents P_EXEC As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents P_PRINT As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents P_TRANS As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents P_EMAIL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents B_SetPriv_Original As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents pnl_grid As System.Windows.Forms.Panel
End Class
