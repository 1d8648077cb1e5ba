<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_39_002_02_RCPT_NumSearch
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
        Me.lbl_Title = New System.Windows.Forms.Label
        Me.lbl_Number1 = New System.Windows.Forms.Label
        Me.txt_Number1 = New System.Windows.Forms.TextBox
        Me.lbl_Number2 = New System.Windows.Forms.Label
        Me.txt_Number2 = New System.Windows.Forms.TextBox
        Me.btn_ok = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lbl_Title
        '
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(1016, 53)
        Me.lbl_Title.TabIndex = 0
        Me.lbl_Title.Text = "發 票 號 碼 區 間 查 詢"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Number1
        '
        Me.lbl_Number1.AutoSize = True
        Me.lbl_Number1.Location = New System.Drawing.Point(213, 200)
        Me.lbl_Number1.Name = "lbl_Number1"
        Me.lbl_Number1.TabIndex = 1
        Me.lbl_Number1.Text = "起始發票號碼"
        '
        'txt_Number1
        '
        Me.txt_Number1.MaxLength = 10
        Me.txt_Number1.Location = New System.Drawing.Point(433, 195)
        Me.txt_Number1.Name = "txt_Number1"
        Me.txt_Number1.Size = New System.Drawing.Size(250, 39)
        Me.txt_Number1.TabIndex = 2
        '
        'lbl_Number2
        '
        Me.lbl_Number2.AutoSize = True
        Me.lbl_Number2.Location = New System.Drawing.Point(213, 290)
        Me.lbl_Number2.Name = "lbl_Number2"
        Me.lbl_Number2.TabIndex = 3
        Me.lbl_Number2.Text = "結束發票號碼"
        '
        'txt_Number2
        '
        Me.txt_Number2.MaxLength = 10
        Me.txt_Number2.Location = New System.Drawing.Point(433, 285)
        Me.txt_Number2.Name = "txt_Number2"
        Me.txt_Number2.Size = New System.Drawing.Size(250, 39)
        Me.txt_Number2.TabIndex = 4
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(347, 610)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(122, 43)
        Me.btn_ok.TabIndex = 5
        Me.btn_ok.Text = "確定"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_End
        '
        Me.btn_End.Location = New System.Drawing.Point(541, 610)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 6
        Me.btn_End.Text = "離開"
        Me.btn_End.UseVisualStyleBackColor = True
        '
        'fm_39_002_02_RCPT_NumSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_End)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.lbl_Number1)
        Me.Controls.Add(Me.txt_Number1)
        Me.Controls.Add(Me.lbl_Number2)
        Me.Controls.Add(Me.txt_Number2)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "fm_39_002_02_RCPT_NumSearch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents lbl_Number1 As System.Windows.Forms.Label
    Friend WithEvents txt_Number1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Number2 As System.Windows.Forms.Label
    Friend WithEvents txt_Number2 As System.Windows.Forms.TextBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
