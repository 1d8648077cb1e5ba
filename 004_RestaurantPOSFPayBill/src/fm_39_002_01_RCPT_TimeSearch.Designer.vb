<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_39_002_01_RCPT_TimeSearch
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
        Me.lbl_Start = New System.Windows.Forms.Label
        Me.lbl_End = New System.Windows.Forms.Label
        Me.dtp_Start = New System.Windows.Forms.DateTimePicker
        Me.dtp_End = New System.Windows.Forms.DateTimePicker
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
        Me.lbl_Title.Text = "發 票 開 立 時 間 查 詢"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Start
        '
        Me.lbl_Start.AutoSize = True
        Me.lbl_Start.Location = New System.Drawing.Point(243, 200)
        Me.lbl_Start.Name = "lbl_Start"
        Me.lbl_Start.Size = New System.Drawing.Size(130, 31)
        Me.lbl_Start.TabIndex = 1
        Me.lbl_Start.Text = "開始時間"
        '
        'dtp_Start
        '
        Me.dtp_Start.CustomFormat = "yyyy/MM/dd HH:mm"
        Me.dtp_Start.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp_Start.Location = New System.Drawing.Point(403, 195)
        Me.dtp_Start.Name = "dtp_Start"
        Me.dtp_Start.Size = New System.Drawing.Size(330, 39)
        Me.dtp_Start.TabIndex = 2
        '
        'lbl_End
        '
        Me.lbl_End.AutoSize = True
        Me.lbl_End.Location = New System.Drawing.Point(243, 290)
        Me.lbl_End.Name = "lbl_End"
        Me.lbl_End.Size = New System.Drawing.Size(130, 31)
        Me.lbl_End.TabIndex = 3
        Me.lbl_End.Text = "結束時間"
        '
        'dtp_End
        '
        Me.dtp_End.CustomFormat = "yyyy/MM/dd HH:mm"
        Me.dtp_End.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp_End.Location = New System.Drawing.Point(403, 285)
        Me.dtp_End.Name = "dtp_End"
        Me.dtp_End.Size = New System.Drawing.Size(330, 39)
        Me.dtp_End.TabIndex = 4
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
        'fm_39_002_01_RCPT_TimeSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_End)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.dtp_End)
        Me.Controls.Add(Me.lbl_End)
        Me.Controls.Add(Me.dtp_Start)
        Me.Controls.Add(Me.lbl_Start)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "fm_39_002_01_RCPT_TimeSearch"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents lbl_Start As System.Windows.Forms.Label
    Friend WithEvents lbl_End As System.Windows.Forms.Label
    Friend WithEvents dtp_Start As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_End As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
