<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_39_002_03_PCPT_Comp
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
        Me.lblRecCnt = New System.Windows.Forms.Label
        Me.grd_Comp = New System.Windows.Forms.DataGridView
        Me.btn_End = New System.Windows.Forms.Button
        CType(Me.grd_Comp, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lbl_Title.Text = "發 票 號 碼 檢 核"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRecCnt
        '
        Me.lblRecCnt.AutoSize = True
        Me.lblRecCnt.Location = New System.Drawing.Point(42, 70)
        Me.lblRecCnt.Name = "lblRecCnt"
        Me.lblRecCnt.TabIndex = 1
        Me.lblRecCnt.Text = "共 0 筆"
        '
        'grd_Comp
        '
        Me.grd_Comp.AllowUserToAddRows = False
        Me.grd_Comp.AllowUserToDeleteRows = False
        Me.grd_Comp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_Comp.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.grd_Comp.ReadOnly = True
        Me.grd_Comp.Location = New System.Drawing.Point(42, 120)
        Me.grd_Comp.Name = "grd_Comp"
        Me.grd_Comp.Size = New System.Drawing.Size(931, 420)
        Me.grd_Comp.TabIndex = 2
        '
        'btn_End
        '
        Me.btn_End.Location = New System.Drawing.Point(447, 610)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 3
        Me.btn_End.Text = "離開"
        Me.btn_End.UseVisualStyleBackColor = True
        '
        'fm_39_002_03_PCPT_Comp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_End)
        Me.Controls.Add(Me.lblRecCnt)
        Me.Controls.Add(Me.grd_Comp)
        Me.Controls.Add(Me.lbl_Title)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Name = "fm_39_002_03_PCPT_Comp"
        CType(Me.grd_Comp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents lblRecCnt As System.Windows.Forms.Label
    Friend WithEvents grd_Comp As System.Windows.Forms.DataGridView
    Friend WithEvents btn_End As System.Windows.Forms.Button
End Class
