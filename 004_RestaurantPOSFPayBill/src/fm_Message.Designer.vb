<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_Message
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_Message))
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.btn_Ok = New System.Windows.Forms.Button
        Me.lbl_Msg = New System.Windows.Forms.Label
        Me.pb_n4 = New System.Windows.Forms.PictureBox
        Me.pb_n3 = New System.Windows.Forms.PictureBox
        Me.pb_n2 = New System.Windows.Forms.PictureBox
        Me.pb_n1 = New System.Windows.Forms.PictureBox
        CType(Me.pb_n4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_n3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_n2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_n1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Cancel.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Black
        Me.btn_Cancel.Location = New System.Drawing.Point(173, 71)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(74, 33)
        Me.btn_Cancel.TabIndex = 197
        Me.btn_Cancel.Text = "取消"
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'btn_Ok
        '
        Me.btn_Ok.BackColor = System.Drawing.Color.Transparent
        Me.btn_Ok.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btn_Ok.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Ok.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Ok.ForeColor = System.Drawing.Color.Black
        Me.btn_Ok.Location = New System.Drawing.Point(93, 71)
        Me.btn_Ok.Name = "btn_Ok"
        Me.btn_Ok.Size = New System.Drawing.Size(74, 33)
        Me.btn_Ok.TabIndex = 196
        Me.btn_Ok.Text = "確定"
        Me.btn_Ok.UseVisualStyleBackColor = False
        '
        'lbl_Msg
        '
        Me.lbl_Msg.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Msg.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Msg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Msg.Location = New System.Drawing.Point(55, 9)
        Me.lbl_Msg.Name = "lbl_Msg"
        Me.lbl_Msg.Size = New System.Drawing.Size(259, 57)
        Me.lbl_Msg.TabIndex = 202
        Me.lbl_Msg.Text = "2008/03/31 09:00:00"
        Me.lbl_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pb_n4
        '
        Me.pb_n4.BackColor = System.Drawing.Color.Transparent
        Me.pb_n4.BackgroundImage = CType(resources.GetObject("pb_n4.BackgroundImage"), System.Drawing.Image)
        Me.pb_n4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_n4.Location = New System.Drawing.Point(4, 14)
        Me.pb_n4.Name = "pb_n4"
        Me.pb_n4.Size = New System.Drawing.Size(47, 47)
        Me.pb_n4.TabIndex = 201
        Me.pb_n4.TabStop = False
        '
        'pb_n3
        '
        Me.pb_n3.BackColor = System.Drawing.Color.Transparent
        Me.pb_n3.BackgroundImage = CType(resources.GetObject("pb_n3.BackgroundImage"), System.Drawing.Image)
        Me.pb_n3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_n3.Location = New System.Drawing.Point(4, 14)
        Me.pb_n3.Name = "pb_n3"
        Me.pb_n3.Size = New System.Drawing.Size(47, 47)
        Me.pb_n3.TabIndex = 200
        Me.pb_n3.TabStop = False
        '
        'pb_n2
        '
        Me.pb_n2.BackColor = System.Drawing.Color.Transparent
        Me.pb_n2.BackgroundImage = CType(resources.GetObject("pb_n2.BackgroundImage"), System.Drawing.Image)
        Me.pb_n2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_n2.Location = New System.Drawing.Point(4, 14)
        Me.pb_n2.Name = "pb_n2"
        Me.pb_n2.Size = New System.Drawing.Size(47, 47)
        Me.pb_n2.TabIndex = 199
        Me.pb_n2.TabStop = False
        '
        'pb_n1
        '
        Me.pb_n1.BackColor = System.Drawing.Color.Transparent
        Me.pb_n1.BackgroundImage = CType(resources.GetObject("pb_n1.BackgroundImage"), System.Drawing.Image)
        Me.pb_n1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pb_n1.Location = New System.Drawing.Point(4, 14)
        Me.pb_n1.Name = "pb_n1"
        Me.pb_n1.Size = New System.Drawing.Size(47, 47)
        Me.pb_n1.TabIndex = 198
        Me.pb_n1.TabStop = False
        '
        'fm_Message
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(346, 107)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.btn_Ok)
        Me.Controls.Add(Me.lbl_Msg)
        Me.Controls.Add(Me.pb_n4)
        Me.Controls.Add(Me.pb_n3)
        Me.Controls.Add(Me.pb_n2)
        Me.Controls.Add(Me.pb_n1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_Message"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.pb_n4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_n3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_n2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pb_n1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_Ok As System.Windows.Forms.Button
    Friend WithEvents lbl_Msg As System.Windows.Forms.Label
    Friend WithEvents pb_n4 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_n3 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_n2 As System.Windows.Forms.PictureBox
    Friend WithEvents pb_n1 As System.Windows.Forms.PictureBox
End Class
