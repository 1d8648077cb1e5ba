<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_39_002_04_BackFill_SetNum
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
        Me.lbl_RcptNumber = New System.Windows.Forms.Label
        Me.txt_RcptNumber = New System.Windows.Forms.TextBox
        Me.lbl_Num = New System.Windows.Forms.Label
        Me.txt_Num = New System.Windows.Forms.TextBox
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
        Me.lbl_Title.Text = "發 票 回 填"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_RcptNumber
        '
        Me.lbl_RcptNumber.AutoSize = True
        Me.lbl_RcptNumber.Location = New System.Drawing.Point(213, 200)
        Me.lbl_RcptNumber.Name = "lbl_RcptNumber"
        Me.lbl_RcptNumber.TabIndex = 1
        Me.lbl_RcptNumber.Text = "起始發票號碼"
        '
        'txt_RcptNumber
        '
        Me.txt_RcptNumber.MaxLength = 10
        Me.txt_RcptNumber.Location = New System.Drawing.Point(433, 195)
        Me.txt_RcptNumber.Name = "txt_RcptNumber"
        Me.txt_RcptNumber.Size = New System.Drawing.Size(250, 39)
        Me.txt_RcptNumber.TabIndex = 2
        '
        'lbl_Num
        '
        Me.lbl_Num.AutoSize = True
        Me.lbl_Num.Location = New System.Drawing.Point(213, 290)
        Me.lbl_Num.Name = "lbl_Num"
        Me.lbl_Num.TabIndex = 3
        Me.lbl_Num.Text = "回填張數"
        '
        'txt_Num
        '
        Me.txt_Num.MaxLength = 4
        Me.txt_Num.Location = New System.Drawing.Point(433, 285)
        Me.txt_Num.Name = "txt_Num"
        Me.txt_Num.Size = New System.Drawing.Size(120, 39)
        Me.txt_Num.TabIndex = 4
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
        'fm_39_002_04_BackFill_SetNum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_End)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.lbl_RcptNumber)
        Me.Controls.Add(Me.txt_RcptNumber)
        Me.Controls.Add(Me.lbl_Num)
        Me.Controls.Add(Me.txt_Num)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "fm_39_002_04_BackFill_SetNum"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents lbl_RcptNumber As System.Windows.Forms.Label
    Friend WithEvents txt_RcptNumber As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Num As System.Windows.Forms.Label
    Friend WithEvents txt_Num As System.Windows.Forms.TextBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
