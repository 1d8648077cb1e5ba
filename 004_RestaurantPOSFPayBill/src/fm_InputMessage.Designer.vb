<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_InputMessage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_InputMessage))
        Me.pnl_Control = New System.Windows.Forms.Panel
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_Ok = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.txt_input = New System.Windows.Forms.TextBox
        Me.lbl_Msg = New System.Windows.Forms.Label
        Me.pb_n1 = New System.Windows.Forms.PictureBox
        Me.pnl_Control.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_n1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnl_Control
        '
        Me.pnl_Control.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Control.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_Control.Controls.Add(Me.btn_Ok)
        Me.pnl_Control.Controls.Add(Me.btn_Cancel)
        Me.pnl_Control.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Control.Location = New System.Drawing.Point(0, 108)
        Me.pnl_Control.Name = "pnl_Control"
        Me.pnl_Control.Size = New System.Drawing.Size(346, 38)
        Me.pnl_Control.TabIndex = 204
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(290, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 38)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 69
        Me.pbx_Keyboard.TabStop = False
        '
        'btn_Ok
        '
        Me.btn_Ok.BackColor = System.Drawing.Color.Transparent
        Me.btn_Ok.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Ok.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Ok.ForeColor = System.Drawing.Color.Black
        Me.btn_Ok.Location = New System.Drawing.Point(88, 3)
        Me.btn_Ok.Name = "btn_Ok"
        Me.btn_Ok.Size = New System.Drawing.Size(74, 33)
        Me.btn_Ok.TabIndex = 1
        Me.btn_Ok.Text = "確定"
        Me.btn_Ok.UseVisualStyleBackColor = False
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Cancel.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Location = New System.Drawing.Point(168, 3)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(74, 33)
        Me.btn_Cancel.TabIndex = 2
        Me.btn_Cancel.Text = "取消"
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'txt_input
        '
        Me.txt_input.BackColor = System.Drawing.Color.White
        Me.txt_input.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_input.Location = New System.Drawing.Point(54, 64)
        Me.txt_input.Name = "txt_input"
        Me.txt_input.Size = New System.Drawing.Size(259, 33)
        Me.txt_input.TabIndex = 205
        '
        'lbl_Msg
        '
        Me.lbl_Msg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Msg.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Msg.Location = New System.Drawing.Point(54, 7)
        Me.lbl_Msg.Name = "lbl_Msg"
        Me.lbl_Msg.Size = New System.Drawing.Size(259, 57)
        Me.lbl_Msg.TabIndex = 206
        Me.lbl_Msg.Text = "2008/03/31 09:00:00"
        Me.lbl_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pb_n1
        '
        Me.pb_n1.BackColor = System.Drawing.Color.Transparent
        Me.pb_n1.BackgroundImage = CType(resources.GetObject("pb_n1.BackgroundImage"), System.Drawing.Image)
        Me.pb_n1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_n1.Location = New System.Drawing.Point(3, 12)
        Me.pb_n1.Name = "pb_n1"
        Me.pb_n1.Size = New System.Drawing.Size(47, 47)
        Me.pb_n1.TabIndex = 207
        Me.pb_n1.TabStop = False
        '
        'fm_InputMessage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(346, 146)
        Me.ControlBox = False
        Me.Controls.Add(Me.pb_n1)
        Me.Controls.Add(Me.txt_input)
        Me.Controls.Add(Me.lbl_Msg)
        Me.Controls.Add(Me.pnl_Control)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_InputMessage"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.pnl_Control.ResumeLayout(False)
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_n1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl_Control As System.Windows.Forms.Panel
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Ok As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents txt_input As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Msg As System.Windows.Forms.Label
    Friend WithEvents pb_n1 As System.Windows.Forms.PictureBox
End Class
