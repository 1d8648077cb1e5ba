<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_Rcpt
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_Rcpt))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pnl_Control = New System.Windows.Forms.Panel
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_ok = New System.Windows.Forms.Button
        Me.btn_end = New System.Windows.Forms.Button
        Me.pel_Title = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_RCPT_NUMBER = New System.Windows.Forms.TextBox
        Me.pnl_Control.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pel_Title.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(572, 19)
        Me.Panel1.TabIndex = 221
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(549, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(23, 372)
        Me.Panel4.TabIndex = 228
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(23, 391)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(549, 28)
        Me.Panel3.TabIndex = 227
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(23, 400)
        Me.Panel2.TabIndex = 226
        '
        'pnl_Control
        '
        Me.pnl_Control.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Control.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Control.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_Control.Controls.Add(Me.btn_ok)
        Me.pnl_Control.Controls.Add(Me.btn_end)
        Me.pnl_Control.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Control.Location = New System.Drawing.Point(23, 347)
        Me.pnl_Control.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_Control.Name = "pnl_Control"
        Me.pnl_Control.Size = New System.Drawing.Size(526, 44)
        Me.pnl_Control.TabIndex = 229
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(344, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 40)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 147
        Me.pbx_Keyboard.TabStop = False
        '
        'btn_ok
        '
        Me.btn_ok.AutoSize = True
        Me.btn_ok.BackColor = System.Drawing.Color.Transparent
        Me.btn_ok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_ok.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_ok.Image = CType(resources.GetObject("btn_ok.Image"), System.Drawing.Image)
        Me.btn_ok.Location = New System.Drawing.Point(97, 0)
        Me.btn_ok.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(122, 43)
        Me.btn_ok.TabIndex = 145
        Me.btn_ok.UseVisualStyleBackColor = False
        '
        'btn_end
        '
        Me.btn_end.AutoSize = True
        Me.btn_end.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_end.Image = CType(resources.GetObject("btn_end.Image"), System.Drawing.Image)
        Me.btn_end.Location = New System.Drawing.Point(400, 0)
        Me.btn_end.Name = "btn_end"
        Me.btn_end.Size = New System.Drawing.Size(122, 40)
        Me.btn_end.TabIndex = 144
        Me.btn_end.UseVisualStyleBackColor = True
        '
        'pel_Title
        '
        Me.pel_Title.BackColor = System.Drawing.Color.Transparent
        Me.pel_Title.Controls.Add(Me.lblTitle)
        Me.pel_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.pel_Title.Location = New System.Drawing.Point(23, 19)
        Me.pel_Title.Name = "pel_Title"
        Me.pel_Title.Size = New System.Drawing.Size(526, 45)
        Me.pel_Title.TabIndex = 230
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(526, 45)
        Me.lblTitle.TabIndex = 144
        Me.lblTitle.Text = "發票對執"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(90, 182)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 26)
        Me.Label2.TabIndex = 231
        Me.Label2.Text = "發票號碼 :"
        '
        'txt_RCPT_NUMBER
        '
        Me.txt_RCPT_NUMBER.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_RCPT_NUMBER.Location = New System.Drawing.Point(202, 176)
        Me.txt_RCPT_NUMBER.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_RCPT_NUMBER.MaxLength = 10
        Me.txt_RCPT_NUMBER.Name = "txt_RCPT_NUMBER"
        Me.txt_RCPT_NUMBER.Size = New System.Drawing.Size(274, 39)
        Me.txt_RCPT_NUMBER.TabIndex = 232
        '
        'fm_Rcpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 21.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(572, 419)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt_RCPT_NUMBER)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pel_Title)
        Me.Controls.Add(Me.pnl_Control)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_Rcpt"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.pnl_Control.ResumeLayout(False)
        Me.pnl_Control.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pel_Title.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Control As System.Windows.Forms.Panel
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_end As System.Windows.Forms.Button
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents pel_Title As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_RCPT_NUMBER As System.Windows.Forms.TextBox
End Class
