<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_014_Store_RPT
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_014_Store_RPT))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btn_Print = New System.Windows.Forms.Button()
        Me.cmb_PrdClass = New System.Windows.Forms.ComboBox()
        Me.btn_Search = New System.Windows.Forms.Button()
        Me.grd_Store = New System.Windows.Forms.DataGridView()
        Me.PRD_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CLASS_DESC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SAFE_QTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUR_QTY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHELF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        CType(Me.grd_Store, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(110, 1638)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(92, 117)
        Me.Panel2.TabIndex = 217
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(931, 35)
        Me.Panel3.TabIndex = 252
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(43, 709)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(931, 51)
        Me.Panel4.TabIndex = 253
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(974, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 760)
        Me.Panel6.TabIndex = 255
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.White
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(809, 0)
        Me.btn_Print.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 166
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'cmb_PrdClass
        '
        Me.cmb_PrdClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmb_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmb_PrdClass.FormattingEnabled = True
        Me.cmb_PrdClass.Items.AddRange(New Object() {"00", "01", "02", "03", "04", "05", "06", "07", "08", "09", "20", "21", "22", "23"})
        Me.cmb_PrdClass.Location = New System.Drawing.Point(132, 3)
        Me.cmb_PrdClass.MaxDropDownItems = 24
        Me.cmb_PrdClass.Name = "cmb_PrdClass"
        Me.cmb_PrdClass.Size = New System.Drawing.Size(213, 39)
        Me.cmb_PrdClass.TabIndex = 163
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.White
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(687, 0)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(122, 43)
        Me.btn_Search.TabIndex = 161
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'grd_Store
        '
        Me.grd_Store.AllowUserToAddRows = False
        Me.grd_Store.AllowUserToDeleteRows = False
        Me.grd_Store.AllowUserToResizeColumns = False
        Me.grd_Store.AllowUserToResizeRows = False
        Me.grd_Store.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_Store.BackgroundColor = System.Drawing.Color.White
        Me.grd_Store.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Store.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd_Store.ColumnHeadersHeight = 30
        Me.grd_Store.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRD_CLASS, Me.CLASS_DESC, Me.PRD_ID, Me.PRD_NAME, Me.SAFE_QTY, Me.CUR_QTY, Me.SHELF})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Store.DefaultCellStyle = DataGridViewCellStyle1
        Me.grd_Store.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Store.Location = New System.Drawing.Point(3, 31)
        Me.grd_Store.Margin = New System.Windows.Forms.Padding(5)
        Me.grd_Store.Name = "grd_Store"
        Me.grd_Store.ReadOnly = True
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Store.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.grd_Store.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_Store.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.grd_Store.RowTemplate.Height = 24
        Me.grd_Store.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_Store.Size = New System.Drawing.Size(925, 554)
        Me.grd_Store.TabIndex = 227
        '
        'PRD_CLASS
        '
        Me.PRD_CLASS.DataPropertyName = "PRD_CLASS"
        Me.PRD_CLASS.HeaderText = "PRD_CLASS"
        Me.PRD_CLASS.Name = "PRD_CLASS"
        Me.PRD_CLASS.ReadOnly = True
        Me.PRD_CLASS.Visible = False
        '
        'CLASS_DESC
        '
        Me.CLASS_DESC.DataPropertyName = "CLASS_DESC"
        Me.CLASS_DESC.HeaderText = "產品類別"
        Me.CLASS_DESC.Name = "CLASS_DESC"
        Me.CLASS_DESC.ReadOnly = True
        '
        'PRD_ID
        '
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        Me.PRD_ID.HeaderText = "PRD_ID"
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        Me.PRD_ID.Visible = False
        '
        'PRD_NAME
        '
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.HeaderText = "產品名稱"
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        '
        'SAFE_QTY
        '
        Me.SAFE_QTY.DataPropertyName = "SAFE_QTY"
        Me.SAFE_QTY.HeaderText = "安全庫存量"
        Me.SAFE_QTY.Name = "SAFE_QTY"
        Me.SAFE_QTY.ReadOnly = True
        '
        'CUR_QTY
        '
        Me.CUR_QTY.DataPropertyName = "CUR_QTY"
        Me.CUR_QTY.HeaderText = "目前庫存量"
        Me.CUR_QTY.Name = "CUR_QTY"
        Me.CUR_QTY.ReadOnly = True
        '
        'SHELF
        '
        Me.SHELF.DataPropertyName = "SHELF"
        Me.SHELF.HeaderText = "上下架"
        Me.SHELF.Name = "SHELF"
        Me.SHELF.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(5, 8)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(135, 28)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "產品類別："
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_Search)
        Me.Panel7.Controls.Add(Me.btn_Print)
        Me.Panel7.Controls.Add(Me.cmb_PrdClass)
        Me.Panel7.Controls.Add(Me.Label5)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel7.Location = New System.Drawing.Point(43, 35)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(931, 43)
        Me.Panel7.TabIndex = 256
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_Store)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(43, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(931, 588)
        Me.GroupBox1.TabIndex = 257
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "交易狀態表"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.btn_End)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Location = New System.Drawing.Point(43, 666)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(931, 43)
        Me.Panel10.TabIndex = 258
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
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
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
        Me.Panel5.TabIndex = 254
        '
        'fm_36_014_Store_RPT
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
        Me.Name = "fm_36_014_Store_RPT"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.grd_Store, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents cmb_PrdClass As System.Windows.Forms.ComboBox
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents grd_Store As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents PRD_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CLASS_DESC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SAFE_QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUR_QTY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SHELF As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
