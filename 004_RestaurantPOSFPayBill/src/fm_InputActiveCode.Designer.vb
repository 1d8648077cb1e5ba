<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_InputActiveCode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_InputActiveCode))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lbl_Info = New System.Windows.Forms.Label
        Me.btn_Back = New System.Windows.Forms.Button
        Me.txt_AC1 = New System.Windows.Forms.TextBox
        Me.lbl_UnderLine = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txt_AC2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txt_AC3 = New System.Windows.Forms.TextBox
        Me.txt_AC4 = New System.Windows.Forms.TextBox
        Me.btn_Insert = New System.Windows.Forms.Button
        Me.btn_Clean = New System.Windows.Forms.Button
        Me.pnl_ItemControl2 = New System.Windows.Forms.Panel
        Me.btn_Ignore = New System.Windows.Forms.Button
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_End = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pnl_ItemControl2.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 32)
        Me.Panel1.TabIndex = 221
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(39, 702)
        Me.Panel2.TabIndex = 223
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(39, 686)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(977, 48)
        Me.Panel3.TabIndex = 225
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(975, 32)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(41, 654)
        Me.Panel4.TabIndex = 226
        '
        'lbl_Info
        '
        Me.lbl_Info.AutoSize = True
        Me.lbl_Info.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Info.Location = New System.Drawing.Point(214, 290)
        Me.lbl_Info.Name = "lbl_Info"
        Me.lbl_Info.Size = New System.Drawing.Size(401, 40)
        Me.lbl_Info.TabIndex = 228
        Me.lbl_Info.Text = "Example Co., Ltd."
        '
        'btn_Back
        '
        Me.btn_Back.BackgroundImage = CType(resources.GetObject("btn_Back.BackgroundImage"), System.Drawing.Image)
        Me.btn_Back.Enabled = False
        Me.btn_Back.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_Back.Font = New System.Drawing.Font("標楷體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Back.Location = New System.Drawing.Point(214, 174)
        Me.btn_Back.Name = "btn_Back"
        Me.btn_Back.Size = New System.Drawing.Size(165, 48)
        Me.btn_Back.TabIndex = 227
        Me.btn_Back.UseVisualStyleBackColor = True
        '
        'txt_AC1
        '
        Me.txt_AC1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_AC1.Location = New System.Drawing.Point(214, 442)
        Me.txt_AC1.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_AC1.MaxLength = 4
        Me.txt_AC1.Name = "txt_AC1"
        Me.txt_AC1.Size = New System.Drawing.Size(134, 33)
        Me.txt_AC1.TabIndex = 300
        '
        'lbl_UnderLine
        '
        Me.lbl_UnderLine.BackColor = System.Drawing.Color.Transparent
        Me.lbl_UnderLine.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_UnderLine.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_UnderLine.Location = New System.Drawing.Point(350, 447)
        Me.lbl_UnderLine.Name = "lbl_UnderLine"
        Me.lbl_UnderLine.Size = New System.Drawing.Size(25, 24)
        Me.lbl_UnderLine.TabIndex = 230
        Me.lbl_UnderLine.Text = "－"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(508, 447)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 24)
        Me.Label2.TabIndex = 232
        Me.Label2.Text = "－"
        '
        'txt_AC2
        '
        Me.txt_AC2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_AC2.Location = New System.Drawing.Point(372, 442)
        Me.txt_AC2.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_AC2.MaxLength = 4
        Me.txt_AC2.Name = "txt_AC2"
        Me.txt_AC2.Size = New System.Drawing.Size(134, 33)
        Me.txt_AC2.TabIndex = 301
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(663, 447)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 24)
        Me.Label3.TabIndex = 234
        Me.Label3.Text = "－"
        '
        'txt_AC3
        '
        Me.txt_AC3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_AC3.Location = New System.Drawing.Point(527, 442)
        Me.txt_AC3.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_AC3.MaxLength = 4
        Me.txt_AC3.Name = "txt_AC3"
        Me.txt_AC3.Size = New System.Drawing.Size(134, 33)
        Me.txt_AC3.TabIndex = 302
        '
        'txt_AC4
        '
        Me.txt_AC4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_AC4.Location = New System.Drawing.Point(684, 442)
        Me.txt_AC4.Margin = New System.Windows.Forms.Padding(0)
        Me.txt_AC4.MaxLength = 4
        Me.txt_AC4.Name = "txt_AC4"
        Me.txt_AC4.Size = New System.Drawing.Size(134, 33)
        Me.txt_AC4.TabIndex = 303
        '
        'btn_Insert
        '
        Me.btn_Insert.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Insert.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Insert.Image = CType(resources.GetObject("btn_Insert.Image"), System.Drawing.Image)
        Me.btn_Insert.Location = New System.Drawing.Point(0, 0)
        Me.btn_Insert.Name = "btn_Insert"
        Me.btn_Insert.Size = New System.Drawing.Size(109, 43)
        Me.btn_Insert.TabIndex = 304
        Me.btn_Insert.UseVisualStyleBackColor = True
        '
        'btn_Clean
        '
        Me.btn_Clean.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Clean.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btn_Clean.Image = CType(resources.GetObject("btn_Clean.Image"), System.Drawing.Image)
        Me.btn_Clean.Location = New System.Drawing.Point(109, 0)
        Me.btn_Clean.Name = "btn_Clean"
        Me.btn_Clean.Size = New System.Drawing.Size(109, 43)
        Me.btn_Clean.TabIndex = 305
        Me.btn_Clean.UseVisualStyleBackColor = True
        '
        'pnl_ItemControl2
        '
        Me.pnl_ItemControl2.BackColor = System.Drawing.Color.Transparent
        Me.pnl_ItemControl2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_ItemControl2.Controls.Add(Me.btn_Ignore)
        Me.pnl_ItemControl2.Controls.Add(Me.btn_Clean)
        Me.pnl_ItemControl2.Controls.Add(Me.btn_Insert)
        Me.pnl_ItemControl2.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_ItemControl2.Controls.Add(Me.btn_End)
        Me.pnl_ItemControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_ItemControl2.Location = New System.Drawing.Point(39, 639)
        Me.pnl_ItemControl2.Name = "pnl_ItemControl2"
        Me.pnl_ItemControl2.Size = New System.Drawing.Size(936, 47)
        Me.pnl_ItemControl2.TabIndex = 307
        '
        'btn_Ignore
        '
        Me.btn_Ignore.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Ignore.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btn_Ignore.Image = CType(resources.GetObject("btn_Ignore.Image"), System.Drawing.Image)
        Me.btn_Ignore.Location = New System.Drawing.Point(218, 0)
        Me.btn_Ignore.Name = "btn_Ignore"
        Me.btn_Ignore.Size = New System.Drawing.Size(109, 43)
        Me.btn_Ignore.TabIndex = 308
        Me.btn_Ignore.UseVisualStyleBackColor = True
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(759, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(51, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 69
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
        Me.btn_End.Location = New System.Drawing.Point(810, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(384, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(274, 40)
        Me.Label1.TabIndex = 308
        Me.Label1.Text = "Example 餐飲POS系統"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(214, 401)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(204, 35)
        Me.Label4.TabIndex = 309
        Me.Label4.Text = "請輸入啟用碼："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(214, 250)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(231, 35)
        Me.Label5.TabIndex = 310
        Me.Label5.Text = "請告知下列編號："
        '
        'fm_InputActiveCode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnl_ItemControl2)
        Me.Controls.Add(Me.txt_AC4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txt_AC3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_AC2)
        Me.Controls.Add(Me.lbl_UnderLine)
        Me.Controls.Add(Me.txt_AC1)
        Me.Controls.Add(Me.lbl_Info)
        Me.Controls.Add(Me.btn_Back)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "fm_InputActiveCode"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_ItemControl2.ResumeLayout(False)
        Me.pnl_ItemControl2.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Info As System.Windows.Forms.Label
    Friend WithEvents btn_Back As System.Windows.Forms.Button
    Friend WithEvents txt_AC1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_UnderLine As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_AC2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_AC3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AC4 As System.Windows.Forms.TextBox
    Friend WithEvents btn_Insert As System.Windows.Forms.Button
    Friend WithEvents btn_Clean As System.Windows.Forms.Button
    Friend WithEvents pnl_ItemControl2 As System.Windows.Forms.Panel
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents btn_Ignore As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
