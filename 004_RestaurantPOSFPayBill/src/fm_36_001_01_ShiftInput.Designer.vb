<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_001_01_ShiftInput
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
        Me.lbl_Title = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtp_ShiftDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbo_Shift = New System.Windows.Forms.ComboBox()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_Title
        '
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(1014, 60)
        Me.lbl_Title.TabIndex = 0
        Me.lbl_Title.Text = "班 別 報 表 查 詢"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(250, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = " 班別日期："
        '
        'dtp_ShiftDate
        '
        Me.dtp_ShiftDate.CustomFormat = "yyyy/MM/dd"
        Me.dtp_ShiftDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_ShiftDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp_ShiftDate.Location = New System.Drawing.Point(400, 146)
        Me.dtp_ShiftDate.Name = "dtp_ShiftDate"
        Me.dtp_ShiftDate.Size = New System.Drawing.Size(300, 39)
        Me.dtp_ShiftDate.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(250, 220)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 40)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = " 班　　別："
        '
        'cbo_Shift
        '
        Me.cbo_Shift.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_Shift.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cbo_Shift.Location = New System.Drawing.Point(400, 216)
        Me.cbo_Shift.Name = "cbo_Shift"
        Me.cbo_Shift.Size = New System.Drawing.Size(300, 39)
        Me.cbo_Shift.TabIndex = 4
        '
        'btn_ok
        '
        Me.btn_ok.BackColor = System.Drawing.Color.White
        Me.btn_ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_ok.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_ok.Location = New System.Drawing.Point(400, 300)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(140, 50)
        Me.btn_ok.TabIndex = 5
        Me.btn_ok.Text = "確  定"
        Me.btn_ok.UseVisualStyleBackColor = False
        '
        'btn_End
        '
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Location = New System.Drawing.Point(560, 300)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(140, 50)
        Me.btn_End.TabIndex = 6
        Me.btn_End.Text = "離  開"
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'fm_36_001_01_ShiftInput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_End)
        Me.Controls.Add(Me.btn_ok)
        Me.Controls.Add(Me.cbo_Shift)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtp_ShiftDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "fm_36_001_01_ShiftInput"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtp_ShiftDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbo_Shift As System.Windows.Forms.ComboBox
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
