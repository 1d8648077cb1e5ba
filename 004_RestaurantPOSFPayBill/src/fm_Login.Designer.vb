<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_Login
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_Login))
        Me.L_Exit = New System.Windows.Forms.Button
        Me.B_Enter = New System.Windows.Forms.Button
        Me.Txt_Name = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Txt_Pwd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.btn_Clear = New System.Windows.Forms.Button
        Me.dgv_MainBtn = New System.Windows.Forms.DataGridView
        Me.grd_View1 = New System.Windows.Forms.DataGridView
        Me.UNAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btn_PrdStoreList_Prev = New System.Windows.Forms.PictureBox
        Me.btn_PrdStoreList_Next = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.dgv_MainBtn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_View1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.btn_PrdStoreList_Prev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btn_PrdStoreList_Next, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L_Exit
        '
        Me.L_Exit.AutoSize = True
        Me.L_Exit.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Exit.Image = CType(resources.GetObject("L_Exit.Image"), System.Drawing.Image)
        Me.L_Exit.Location = New System.Drawing.Point(462, 347)
        Me.L_Exit.Name = "L_Exit"
        Me.L_Exit.Size = New System.Drawing.Size(122, 43)
        Me.L_Exit.TabIndex = 29
        Me.L_Exit.UseVisualStyleBackColor = True
        '
        'B_Enter
        '
        Me.B_Enter.AutoSize = True
        Me.B_Enter.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.B_Enter.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B_Enter.Image = CType(resources.GetObject("B_Enter.Image"), System.Drawing.Image)
        Me.B_Enter.Location = New System.Drawing.Point(334, 347)
        Me.B_Enter.Name = "B_Enter"
        Me.B_Enter.Size = New System.Drawing.Size(122, 43)
        Me.B_Enter.TabIndex = 3
        Me.B_Enter.UseVisualStyleBackColor = True
        '
        'Txt_Name
        '
        Me.Txt_Name.BackColor = System.Drawing.Color.White
        Me.Txt_Name.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_Name.Location = New System.Drawing.Point(528, 263)
        Me.Txt_Name.Name = "Txt_Name"
        Me.Txt_Name.Size = New System.Drawing.Size(259, 33)
        Me.Txt_Name.TabIndex = 1
        Me.Txt_Name.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(602, 64)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "餐飲POS登入"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_Pwd
        '
        Me.Txt_Pwd.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Txt_Pwd.Location = New System.Drawing.Point(334, 311)
        Me.Txt_Pwd.Name = "Txt_Pwd"
        Me.Txt_Pwd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Txt_Pwd.Size = New System.Drawing.Size(259, 33)
        Me.Txt_Pwd.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(334, 284)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 24)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "密碼"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btn_Clear)
        Me.Panel1.Controls.Add(Me.dgv_MainBtn)
        Me.Panel1.Controls.Add(Me.grd_View1)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.L_Exit)
        Me.Panel1.Controls.Add(Me.B_Enter)
        Me.Panel1.Controls.Add(Me.Txt_Pwd)
        Me.Panel1.Controls.Add(Me.Txt_Name)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(602, 403)
        Me.Panel1.TabIndex = 25
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.DimGray
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(307, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(5, 399)
        Me.Label5.TabIndex = 213
        '
        'btn_Clear
        '
        Me.btn_Clear.AutoSize = True
        Me.btn_Clear.BackColor = System.Drawing.Color.White
        Me.btn_Clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Clear.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Clear.Image = CType(resources.GetObject("btn_Clear.Image"), System.Drawing.Image)
        Me.btn_Clear.Location = New System.Drawing.Point(334, 227)
        Me.btn_Clear.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Clear.Name = "btn_Clear"
        Me.btn_Clear.Size = New System.Drawing.Size(122, 43)
        Me.btn_Clear.TabIndex = 33
        Me.btn_Clear.UseVisualStyleBackColor = False
        '
        'dgv_MainBtn
        '
        Me.dgv_MainBtn.AllowUserToAddRows = False
        Me.dgv_MainBtn.AllowUserToDeleteRows = False
        Me.dgv_MainBtn.AllowUserToResizeColumns = False
        Me.dgv_MainBtn.AllowUserToResizeRows = False
        Me.dgv_MainBtn.BackgroundColor = System.Drawing.Color.White
        Me.dgv_MainBtn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_MainBtn.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_MainBtn.ColumnHeadersHeight = 80
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.DefaultCellStyle = DataGridViewCellStyle7
        Me.dgv_MainBtn.Location = New System.Drawing.Point(334, 3)
        Me.dgv_MainBtn.MultiSelect = False
        Me.dgv_MainBtn.Name = "dgv_MainBtn"
        Me.dgv_MainBtn.ReadOnly = True
        Me.dgv_MainBtn.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.dgv_MainBtn.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_MainBtn.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_MainBtn.RowTemplate.DividerHeight = 2
        Me.dgv_MainBtn.RowTemplate.Height = 30
        Me.dgv_MainBtn.RowTemplate.ReadOnly = True
        Me.dgv_MainBtn.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_MainBtn.Size = New System.Drawing.Size(210, 216)
        Me.dgv_MainBtn.TabIndex = 32
        '
        'grd_View1
        '
        Me.grd_View1.AllowUserToAddRows = False
        Me.grd_View1.AllowUserToDeleteRows = False
        Me.grd_View1.AllowUserToResizeColumns = False
        Me.grd_View1.AllowUserToResizeRows = False
        Me.grd_View1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_View1.BackgroundColor = System.Drawing.Color.White
        Me.grd_View1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.grd_View1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.RaisedHorizontal
        Me.grd_View1.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.grd_View1.ColumnHeadersHeight = 40
        Me.grd_View1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grd_View1.ColumnHeadersVisible = False
        Me.grd_View1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UNAME})
        Me.grd_View1.Dock = System.Windows.Forms.DockStyle.Left
        Me.grd_View1.GridColor = System.Drawing.Color.AntiqueWhite
        Me.grd_View1.Location = New System.Drawing.Point(55, 0)
        Me.grd_View1.MultiSelect = False
        Me.grd_View1.Name = "grd_View1"
        Me.grd_View1.ReadOnly = True
        Me.grd_View1.RowHeadersVisible = False
        Me.grd_View1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle9.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        Me.grd_View1.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.grd_View1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_View1.RowTemplate.DividerHeight = 2
        Me.grd_View1.RowTemplate.Height = 80
        Me.grd_View1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grd_View1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_View1.Size = New System.Drawing.Size(252, 399)
        Me.grd_View1.TabIndex = 30
        '
        'UNAME
        '
        Me.UNAME.DataPropertyName = "UNAME"
        Me.UNAME.HeaderText = "UNAME"
        Me.UNAME.Name = "UNAME"
        Me.UNAME.ReadOnly = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.btn_PrdStoreList_Prev)
        Me.Panel2.Controls.Add(Me.btn_PrdStoreList_Next)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(55, 399)
        Me.Panel2.TabIndex = 31
        '
        'btn_PrdStoreList_Prev
        '
        Me.btn_PrdStoreList_Prev.BackColor = System.Drawing.Color.Transparent
        Me.btn_PrdStoreList_Prev.BackgroundImage = CType(resources.GetObject("btn_PrdStoreList_Prev.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdStoreList_Prev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdStoreList_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdStoreList_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdStoreList_Prev.Name = "btn_PrdStoreList_Prev"
        Me.btn_PrdStoreList_Prev.Size = New System.Drawing.Size(55, 71)
        Me.btn_PrdStoreList_Prev.TabIndex = 69
        Me.btn_PrdStoreList_Prev.TabStop = False
        '
        'btn_PrdStoreList_Next
        '
        Me.btn_PrdStoreList_Next.BackColor = System.Drawing.Color.Transparent
        Me.btn_PrdStoreList_Next.BackgroundImage = CType(resources.GetObject("btn_PrdStoreList_Next.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdStoreList_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdStoreList_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdStoreList_Next.Location = New System.Drawing.Point(0, 328)
        Me.btn_PrdStoreList_Next.Name = "btn_PrdStoreList_Next"
        Me.btn_PrdStoreList_Next.Size = New System.Drawing.Size(55, 71)
        Me.btn_PrdStoreList_Next.TabIndex = 66
        Me.btn_PrdStoreList_Next.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(528, 236)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 24)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "使用者帳號"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Visible = False
        '
        'fm_Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(139, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(602, 467)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_Login"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgv_MainBtn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_View1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.btn_PrdStoreList_Prev, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btn_PrdStoreList_Next, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L_Exit As System.Windows.Forms.Button
    Friend WithEvents B_Enter As System.Windows.Forms.Button
    Friend WithEvents Txt_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Txt_Pwd As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents grd_View1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btn_PrdStoreList_Prev As System.Windows.Forms.PictureBox
    Friend WithEvents btn_PrdStoreList_Next As System.Windows.Forms.PictureBox
    Friend WithEvents UNAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_Clear As System.Windows.Forms.Button
    Friend WithEvents dgv_MainBtn As System.Windows.Forms.DataGridView
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
