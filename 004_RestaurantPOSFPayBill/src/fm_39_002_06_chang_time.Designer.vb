<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_39_002_06_chang_time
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
        Me.lbl_OldTime = New System.Windows.Forms.Label
        Me.lbl_New = New System.Windows.Forms.Label
        Me.dtp_EndTime = New System.Windows.Forms.DateTimePicker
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
        Me.lbl_Title.Text = "更 改 開 立 時 間"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Old
        '
        Me.lbl_Old.AutoSize = True
        Me.lbl_Old.Location = New System.Drawing.Point(213, 200)
        Me.lbl_Old.Name = "lbl_Old"
        Me.lbl_Old.TabIndex = 1
        Me.lbl_Old.Text = "原開立時間"
        '
        'lbl_OldTime
        '
        Me.lbl_OldTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_OldTime.Location = New System.Drawing.Point(433, 195)
        Me.lbl_OldTime.Name = "lbl_OldTime"
        Me.lbl_OldTime.Size = New System.Drawing.Size(330, 39)
        Me.lbl_OldTime.TabIndex = 2
        '
        'lbl_New
        '
        Me.lbl_New.AutoSize = True
        Me.lbl_New.Location = New System.Drawing.Point(213, 290)
        Me.lbl_New.Name = "lbl_New"
        Me.lbl_New.TabIndex = 3
        Me.lbl_New.Text = "新開立時間"
        '
        'dtp_EndTime
        '
        Me.dtp_EndTime.CustomFormat = "yyyy/MM/dd HH:mm:ss"
        Me.dtp_EndTime.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp_EndTime.Location = New System.Drawing.Point(433, 285)
        Me.dtp_EndTime.Name = "dtp_EndTime"
        Me.dtp_EndTime.Size = New System.Drawing.Size(330, 39)
        Me.dtp_EndTime.TabIndex = 4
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
        'fm_39_002_06_chang_time
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_End)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.lbl_Old)
        Me.Controls.Add(Me.lbl_OldTime)
        Me.Controls.Add(Me.lbl_New)
        Me.Controls.Add(Me.dtp_EndTime)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "fm_39_002_06_chang_time"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents lbl_Old As System.Windows.Forms.Label
    Friend WithEvents lbl_OldTime As System.Windows.Forms.Label
    Friend WithEvents lbl_New As System.Windows.Forms.Label
    Friend WithEvents dtp_EndTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
