<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_39_002_05_chang_number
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
        Me.lbl_Old = New System.Windows.Forms.Label
        Me.lbl_OldNumber = New System.Windows.Forms.Label
        Me.lbl_New = New System.Windows.Forms.Label
        Me.txt_NewNumber = New System.Windows.Forms.TextBox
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
        Me.lbl_Title.Text = "更 改 發 票 號 碼"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Old
        '
        Me.lbl_Old.AutoSize = True
        Me.lbl_Old.Location = New System.Drawing.Point(213, 200)
        Me.lbl_Old.Name = "lbl_Old"
        Me.lbl_Old.TabIndex = 1
        Me.lbl_Old.Text = "原發票號碼"
        '
        'lbl_OldNumber
        '
        Me.lbl_OldNumber.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_OldNumber.Location = New System.Drawing.Point(433, 195)
        Me.lbl_OldNumber.Name = "lbl_OldNumber"
        Me.lbl_OldNumber.Size = New System.Drawing.Size(250, 39)
        Me.lbl_OldNumber.TabIndex = 2
        '
        'lbl_New
        '
        Me.lbl_New.AutoSize = True
        Me.lbl_New.Location = New System.Drawing.Point(213, 290)
        Me.lbl_New.Name = "lbl_New"
        Me.lbl_New.TabIndex = 3
        Me.lbl_New.Text = "新發票號碼"
        '
        'txt_NewNumber
        '
        Me.txt_NewNumber.MaxLength = 10
        Me.txt_NewNumber.Location = New System.Drawing.Point(433, 285)
        Me.txt_NewNumber.Name = "txt_NewNumber"
        Me.txt_NewNumber.Size = New System.Drawing.Size(250, 39)
        Me.txt_NewNumber.TabIndex = 4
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
        'fm_39_002_05_chang_number
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_End)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.lbl_Old)
        Me.Controls.Add(Me.lbl_OldNumber)
        Me.Controls.Add(Me.lbl_New)
        Me.Controls.Add(Me.txt_NewNumber)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "fm_39_002_05_chang_number"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents lbl_Old As System.Windows.Forms.Label
    Friend WithEvents lbl_OldNumber As System.Windows.Forms.Label
    Friend WithEvents lbl_New As System.Windows.Forms.Label
    Friend WithEvents txt_NewNumber As System.Windows.Forms.TextBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
