<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_39_001_RCPT_BackFill_SelCnt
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_39_001_RCPT_BackFill_SelCnt))
        Me.btn_ok = New System.Windows.Forms.Button
        Me.btn_end = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmbx_Month = New System.Windows.Forms.ComboBox
        Me.cmbx_Year = New System.Windows.Forms.ComboBox
        Me.lbl_EmpBrthDay = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rb_machine4 = New System.Windows.Forms.RadioButton
        Me.rb_machine3 = New System.Windows.Forms.RadioButton
        Me.rb_machine2 = New System.Windows.Forms.RadioButton
        Me.rb_machine1 = New System.Windows.Forms.RadioButton
        Me.rb_machine5 = New System.Windows.Forms.RadioButton
        Me.rb_machine0 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rb_rcpt3 = New System.Windows.Forms.RadioButton
        Me.rb_rcpt2 = New System.Windows.Forms.RadioButton
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_ok
        '
        Me.btn_ok.BackColor = System.Drawing.Color.Transparent
        Me.btn_ok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_ok.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_ok.Image = CType(resources.GetObject("btn_ok.Image"), System.Drawing.Image)
        Me.btn_ok.Location = New System.Drawing.Point(347, 483)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(122, 43)
        Me.btn_ok.TabIndex = 157
        Me.btn_ok.UseVisualStyleBackColor = False
        '
        'btn_end
        '
        Me.btn_end.AutoSize = True
        Me.btn_end.BackColor = System.Drawing.Color.Transparent
        Me.btn_end.Image = CType(resources.GetObject("btn_end.Image"), System.Drawing.Image)
        Me.btn_end.Location = New System.Drawing.Point(541, 483)
        Me.btn_end.Name = "btn_end"
        Me.btn_end.Size = New System.Drawing.Size(122, 43)
        Me.btn_end.TabIndex = 154
        Me.btn_end.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.cmbx_Month)
        Me.GroupBox3.Controls.Add(Me.cmbx_Year)
        Me.GroupBox3.Controls.Add(Me.lbl_EmpBrthDay)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(243, 109)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(518, 80)
        Me.GroupBox3.TabIndex = 161
        Me.GroupBox3.TabStop = False
        '
        'cmbx_Month
        '
        Me.cmbx_Month.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_Month.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_Month.FormattingEnabled = True
        Me.cmbx_Month.Location = New System.Drawing.Point(341, 21)
        Me.cmbx_Month.MaxDropDownItems = 12
        Me.cmbx_Month.Name = "cmbx_Month"
        Me.cmbx_Month.Size = New System.Drawing.Size(62, 48)
        Me.cmbx_Month.TabIndex = 87
        '
        'cmbx_Year
        '
        Me.cmbx_Year.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_Year.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_Year.FormattingEnabled = True
        Me.cmbx_Year.Location = New System.Drawing.Point(137, 21)
        Me.cmbx_Year.Name = "cmbx_Year"
        Me.cmbx_Year.Size = New System.Drawing.Size(114, 48)
        Me.cmbx_Year.TabIndex = 86
        '
        'lbl_EmpBrthDay
        '
        Me.lbl_EmpBrthDay.AutoSize = True
        Me.lbl_EmpBrthDay.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_EmpBrthDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_EmpBrthDay.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_EmpBrthDay.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_EmpBrthDay.Location = New System.Drawing.Point(23, 29)
        Me.lbl_EmpBrthDay.Name = "lbl_EmpBrthDay"
        Me.lbl_EmpBrthDay.Size = New System.Drawing.Size(88, 33)
        Me.lbl_EmpBrthDay.TabIndex = 81
        Me.lbl_EmpBrthDay.Text = "日　期"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(276, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 33)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "年"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(428, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 33)
        Me.Label2.TabIndex = 85
        Me.Label2.Text = "月"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.rb_machine4)
        Me.GroupBox2.Controls.Add(Me.rb_machine3)
        Me.GroupBox2.Controls.Add(Me.rb_machine2)
        Me.GroupBox2.Controls.Add(Me.rb_machine1)
        Me.GroupBox2.Controls.Add(Me.rb_machine5)
        Me.GroupBox2.Controls.Add(Me.rb_machine0)
        Me.GroupBox2.Location = New System.Drawing.Point(328, 269)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(335, 163)
        Me.GroupBox2.TabIndex = 160
        Me.GroupBox2.TabStop = False
        '
        'rb_machine4
        '
        Me.rb_machine4.AutoSize = True
        Me.rb_machine4.Font = New System.Drawing.Font("標楷體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_machine4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_machine4.Location = New System.Drawing.Point(210, 72)
        Me.rb_machine4.Name = "rb_machine4"
        Me.rb_machine4.Size = New System.Drawing.Size(50, 36)
        Me.rb_machine4.TabIndex = 8
        Me.rb_machine4.Text = "5"
        Me.rb_machine4.UseVisualStyleBackColor = True
        '
        'rb_machine3
        '
        Me.rb_machine3.AutoSize = True
        Me.rb_machine3.Font = New System.Drawing.Font("標楷體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_machine3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_machine3.Location = New System.Drawing.Point(210, 19)
        Me.rb_machine3.Name = "rb_machine3"
        Me.rb_machine3.Size = New System.Drawing.Size(50, 36)
        Me.rb_machine3.TabIndex = 6
        Me.rb_machine3.Text = "4"
        Me.rb_machine3.UseVisualStyleBackColor = True
        '
        'rb_machine2
        '
        Me.rb_machine2.AutoSize = True
        Me.rb_machine2.Font = New System.Drawing.Font("標楷體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_machine2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_machine2.Location = New System.Drawing.Point(69, 125)
        Me.rb_machine2.Name = "rb_machine2"
        Me.rb_machine2.Size = New System.Drawing.Size(50, 36)
        Me.rb_machine2.TabIndex = 4
        Me.rb_machine2.Text = "3"
        Me.rb_machine2.UseVisualStyleBackColor = True
        '
        'rb_machine1
        '
        Me.rb_machine1.AutoSize = True
        Me.rb_machine1.Font = New System.Drawing.Font("標楷體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_machine1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_machine1.Location = New System.Drawing.Point(69, 72)
        Me.rb_machine1.Name = "rb_machine1"
        Me.rb_machine1.Size = New System.Drawing.Size(50, 36)
        Me.rb_machine1.TabIndex = 2
        Me.rb_machine1.Text = "2"
        Me.rb_machine1.UseVisualStyleBackColor = True
        '
        'rb_machine5
        '
        Me.rb_machine5.AutoSize = True
        Me.rb_machine5.Font = New System.Drawing.Font("標楷體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_machine5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_machine5.Location = New System.Drawing.Point(210, 125)
        Me.rb_machine5.Name = "rb_machine5"
        Me.rb_machine5.Size = New System.Drawing.Size(50, 36)
        Me.rb_machine5.TabIndex = 1
        Me.rb_machine5.Text = "6"
        Me.rb_machine5.UseVisualStyleBackColor = True
        '
        'rb_machine0
        '
        Me.rb_machine0.AutoSize = True
        Me.rb_machine0.Checked = True
        Me.rb_machine0.Font = New System.Drawing.Font("標楷體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_machine0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_machine0.Location = New System.Drawing.Point(69, 19)
        Me.rb_machine0.Name = "rb_machine0"
        Me.rb_machine0.Size = New System.Drawing.Size(50, 36)
        Me.rb_machine0.TabIndex = 0
        Me.rb_machine0.TabStop = True
        Me.rb_machine0.Text = "1"
        Me.rb_machine0.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rb_rcpt3)
        Me.GroupBox1.Controls.Add(Me.rb_rcpt2)
        Me.GroupBox1.Location = New System.Drawing.Point(328, 213)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(335, 51)
        Me.GroupBox1.TabIndex = 159
        Me.GroupBox1.TabStop = False
        '
        'rb_rcpt3
        '
        Me.rb_rcpt3.AutoSize = True
        Me.rb_rcpt3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_rcpt3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_rcpt3.Location = New System.Drawing.Point(180, 11)
        Me.rb_rcpt3.Name = "rb_rcpt3"
        Me.rb_rcpt3.Size = New System.Drawing.Size(104, 35)
        Me.rb_rcpt3.TabIndex = 1
        Me.rb_rcpt3.Text = "三聯式"
        Me.rb_rcpt3.UseVisualStyleBackColor = True
        '
        'rb_rcpt2
        '
        Me.rb_rcpt2.AutoSize = True
        Me.rb_rcpt2.Checked = True
        Me.rb_rcpt2.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rb_rcpt2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rb_rcpt2.Location = New System.Drawing.Point(19, 13)
        Me.rb_rcpt2.Name = "rb_rcpt2"
        Me.rb_rcpt2.Size = New System.Drawing.Size(104, 35)
        Me.rb_rcpt2.TabIndex = 0
        Me.rb_rcpt2.TabStop = True
        Me.rb_rcpt2.Text = "二聯式"
        Me.rb_rcpt2.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1016, 32)
        Me.Panel3.TabIndex = 216
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 32)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(40, 728)
        Me.Panel5.TabIndex = 218
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(40, 711)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(976, 49)
        Me.Panel4.TabIndex = 219
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(976, 32)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(40, 679)
        Me.Panel6.TabIndex = 220
        '
        'fm_39_001_RCPT_BackFill_SelCnt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.btn_end)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6)
        Me.Name = "fm_39_001_RCPT_BackFill_SelCnt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_end As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_EmpBrthDay As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_machine4 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_machine3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_machine2 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_machine1 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_machine5 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_machine0 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rb_rcpt3 As System.Windows.Forms.RadioButton
    Friend WithEvents rb_rcpt2 As System.Windows.Forms.RadioButton
    Friend WithEvents cmbx_Month As System.Windows.Forms.ComboBox
    Friend WithEvents cmbx_Year As System.Windows.Forms.ComboBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
End Class
