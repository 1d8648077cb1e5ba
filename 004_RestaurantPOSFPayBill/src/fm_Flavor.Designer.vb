<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_Flavor
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            If disposing AndAlso cellBackImage1 IsNot Nothing Then
                cellBackImage1.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意:  以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_Flavor))
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.gpb_PrdClass = New System.Windows.Forms.GroupBox
        Me.dgv_PrdClass = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btn_PrdClass_Next = New System.Windows.Forms.Button
        Me.btn_PrdClass_Prev = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.btn_Add = New System.Windows.Forms.Button
        Me.Panel6.SuspendLayout()
        Me.gpb_PrdClass.SuspendLayout()
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1016, 32)
        Me.Panel3.TabIndex = 218
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(42, 728)
        Me.Panel5.TabIndex = 220
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(42, 711)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(974, 49)
        Me.Panel4.TabIndex = 221
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(973, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(43, 679)
        Me.Panel2.TabIndex = 222
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.Controls.Add(Me.gpb_PrdClass)
        Me.Panel6.Controls.Add(Me.btn_End)
        Me.Panel6.Controls.Add(Me.btn_Add)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel6.Location = New System.Drawing.Point(42, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(931, 679)
        Me.Panel6.TabIndex = 223
        '
        'gpb_PrdClass
        '
        Me.gpb_PrdClass.BackColor = System.Drawing.Color.Transparent
        Me.gpb_PrdClass.Controls.Add(Me.dgv_PrdClass)
        Me.gpb_PrdClass.Controls.Add(Me.Panel1)
        Me.gpb_PrdClass.Dock = System.Windows.Forms.DockStyle.Top
        Me.gpb_PrdClass.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_PrdClass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_PrdClass.Location = New System.Drawing.Point(0, 0)
        Me.gpb_PrdClass.Name = "gpb_PrdClass"
        Me.gpb_PrdClass.Size = New System.Drawing.Size(931, 588)
        Me.gpb_PrdClass.TabIndex = 187
        Me.gpb_PrdClass.TabStop = False
        Me.gpb_PrdClass.Text = "調味"
        '
        'dgv_PrdClass
        '
        Me.dgv_PrdClass.AllowUserToAddRows = False
        Me.dgv_PrdClass.AllowUserToDeleteRows = False
        Me.dgv_PrdClass.AllowUserToResizeColumns = False
        Me.dgv_PrdClass.AllowUserToResizeRows = False
        Me.dgv_PrdClass.BackgroundColor = System.Drawing.Color.White
        Me.dgv_PrdClass.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgv_PrdClass.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Sunken
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle19.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle19
        Me.dgv_PrdClass.ColumnHeadersHeight = 80
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.DefaultCellStyle = DataGridViewCellStyle20
        Me.dgv_PrdClass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_PrdClass.Location = New System.Drawing.Point(3, 29)
        Me.dgv_PrdClass.MultiSelect = False
        Me.dgv_PrdClass.Name = "dgv_PrdClass"
        Me.dgv_PrdClass.ReadOnly = True
        Me.dgv_PrdClass.RowHeadersVisible = False
        DataGridViewCellStyle21.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Blue
        Me.dgv_PrdClass.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dgv_PrdClass.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_PrdClass.RowTemplate.DividerHeight = 3
        Me.dgv_PrdClass.RowTemplate.Height = 30
        Me.dgv_PrdClass.RowTemplate.ReadOnly = True
        Me.dgv_PrdClass.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgv_PrdClass.Size = New System.Drawing.Size(855, 556)
        Me.dgv_PrdClass.TabIndex = 62
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btn_PrdClass_Next)
        Me.Panel1.Controls.Add(Me.btn_PrdClass_Prev)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel1.Location = New System.Drawing.Point(858, 29)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(70, 556)
        Me.Panel1.TabIndex = 59
        '
        'btn_PrdClass_Next
        '
        Me.btn_PrdClass_Next.BackgroundImage = CType(resources.GetObject("btn_PrdClass_Next.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdClass_Next.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_PrdClass_Next.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_PrdClass_Next.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Next.Location = New System.Drawing.Point(0, 486)
        Me.btn_PrdClass_Next.Name = "btn_PrdClass_Next"
        Me.btn_PrdClass_Next.Size = New System.Drawing.Size(70, 70)
        Me.btn_PrdClass_Next.TabIndex = 17
        Me.btn_PrdClass_Next.UseVisualStyleBackColor = True
        '
        'btn_PrdClass_Prev
        '
        Me.btn_PrdClass_Prev.BackgroundImage = CType(resources.GetObject("btn_PrdClass_Prev.BackgroundImage"), System.Drawing.Image)
        Me.btn_PrdClass_Prev.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_PrdClass_Prev.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_PrdClass_Prev.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_PrdClass_Prev.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrdClass_Prev.Name = "btn_PrdClass_Prev"
        Me.btn_PrdClass_Prev.Size = New System.Drawing.Size(70, 70)
        Me.btn_PrdClass_Prev.TabIndex = 16
        Me.btn_PrdClass_Prev.UseVisualStyleBackColor = True
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(555, 612)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 188
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'btn_Add
        '
        Me.btn_Add.AutoSize = True
        Me.btn_Add.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Add.Image = CType(resources.GetObject("btn_Add.Image"), System.Drawing.Image)
        Me.btn_Add.Location = New System.Drawing.Point(351, 612)
        Me.btn_Add.Name = "btn_Add"
        Me.btn_Add.Size = New System.Drawing.Size(122, 46)
        Me.btn_Add.TabIndex = 186
        Me.btn_Add.UseVisualStyleBackColor = True
        '
        'fm_Flavor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_Flavor"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.gpb_PrdClass.ResumeLayout(False)
        CType(Me.dgv_PrdClass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents gpb_PrdClass As System.Windows.Forms.GroupBox
    Friend WithEvents dgv_PrdClass As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btn_PrdClass_Next As System.Windows.Forms.Button
    Friend WithEvents btn_PrdClass_Prev As System.Windows.Forms.Button
    Friend WithEvents btn_Add As System.Windows.Forms.Button
End Class
