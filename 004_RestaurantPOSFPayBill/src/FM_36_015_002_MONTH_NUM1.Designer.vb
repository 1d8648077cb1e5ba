<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FM_36_015_002_MONTH_NUM1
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FM_36_015_002_MONTH_NUM1))
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.grd_MONTH_PRT1 = New System.Windows.Forms.DataGridView
        Me.REC_DATE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NUMBER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SALE_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TAXFREE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.btn_Print = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.lbl_Title = New System.Windows.Forms.Label
        Me.pnl_Title = New System.Windows.Forms.Panel
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.Panel5.SuspendLayout()
        CType(Me.grd_MONTH_PRT1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.pnl_Title.SuspendLayout()
        Me.pnl_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(53, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1178, 36)
        Me.Panel3.TabIndex = 256
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(53, 752)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1178, 52)
        Me.Panel4.TabIndex = 257
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(1231, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(53, 804)
        Me.Panel6.TabIndex = 259
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(53, 804)
        Me.Panel5.TabIndex = 258
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(110, 1638)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(10, 8, 10, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(92, 117)
        Me.Panel2.TabIndex = 217
        '
        'grd_MONTH_PRT1
        '
        Me.grd_MONTH_PRT1.AllowUserToAddRows = False
        Me.grd_MONTH_PRT1.AllowUserToDeleteRows = False
        Me.grd_MONTH_PRT1.BackgroundColor = System.Drawing.Color.White
        Me.grd_MONTH_PRT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_MONTH_PRT1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_MONTH_PRT1.ColumnHeadersHeight = 30
        Me.grd_MONTH_PRT1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.REC_DATE, Me.NUMBER_NO, Me.TOTAL, Me.SALE_MON, Me.TAX, Me.TAXFREE})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_MONTH_PRT1.DefaultCellStyle = DataGridViewCellStyle12
        Me.grd_MONTH_PRT1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_MONTH_PRT1.Location = New System.Drawing.Point(0, 0)
        Me.grd_MONTH_PRT1.Margin = New System.Windows.Forms.Padding(5)
        Me.grd_MONTH_PRT1.Name = "grd_MONTH_PRT1"
        Me.grd_MONTH_PRT1.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_MONTH_PRT1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd_MONTH_PRT1.RowHeadersVisible = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_MONTH_PRT1.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.grd_MONTH_PRT1.RowTemplate.Height = 24
        Me.grd_MONTH_PRT1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_MONTH_PRT1.Size = New System.Drawing.Size(1178, 611)
        Me.grd_MONTH_PRT1.TabIndex = 260
        '
        'REC_DATE
        '
        Me.REC_DATE.DataPropertyName = "REC_DATE"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.REC_DATE.DefaultCellStyle = DataGridViewCellStyle3
        Me.REC_DATE.HeaderText = "日期"
        Me.REC_DATE.Name = "REC_DATE"
        Me.REC_DATE.ReadOnly = True
        Me.REC_DATE.Width = 220
        '
        'NUMBER_NO
        '
        Me.NUMBER_NO.DataPropertyName = "NUMBER_NO"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        Me.NUMBER_NO.DefaultCellStyle = DataGridViewCellStyle4
        Me.NUMBER_NO.HeaderText = "發票區間"
        Me.NUMBER_NO.Name = "NUMBER_NO"
        Me.NUMBER_NO.ReadOnly = True
        Me.NUMBER_NO.Width = 170
        '
        'TOTAL
        '
        Me.TOTAL.DataPropertyName = "TOTAL"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = "0"
        Me.TOTAL.DefaultCellStyle = DataGridViewCellStyle5
        Me.TOTAL.HeaderText = "總計"
        Me.TOTAL.Name = "TOTAL"
        Me.TOTAL.ReadOnly = True
        '
        'SALE_MON
        '
        Me.SALE_MON.DataPropertyName = "SALE_MON"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = "0"
        Me.SALE_MON.DefaultCellStyle = DataGridViewCellStyle6
        Me.SALE_MON.HeaderText = "應稅銷售額"
        Me.SALE_MON.Name = "SALE_MON"
        Me.SALE_MON.ReadOnly = True
        Me.SALE_MON.Width = 120
        '
        'TAX
        '
        Me.TAX.DataPropertyName = "TAX"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "N0"
        DataGridViewCellStyle8.NullValue = "0"
        Me.TAX.DefaultCellStyle = DataGridViewCellStyle8
        Me.TAX.HeaderText = "稅額"
        Me.TAX.Name = "TAX"
        Me.TAX.ReadOnly = True
        Me.TAX.Width = 80
        '
        'TAXFREE
        '
        Me.TAXFREE.DataPropertyName = "TAXFREE"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.Format = "N0"
        DataGridViewCellStyle9.NullValue = "0"
        Me.TAXFREE.DefaultCellStyle = DataGridViewCellStyle9
        Me.TAXFREE.HeaderText = "免稅銷售額"
        Me.TAXFREE.Name = "TAXFREE"
        Me.TAXFREE.ReadOnly = True
        Me.TAXFREE.Width = 120
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Transparent
        Me.Panel10.Controls.Add(Me.btn_Print)
        Me.Panel10.Controls.Add(Me.btn_End)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel10.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel10.Location = New System.Drawing.Point(53, 709)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(5)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1178, 43)
        Me.Panel10.TabIndex = 261
        '
        'btn_Print
        '
        Me.btn_Print.BackColor = System.Drawing.Color.Transparent
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(575, 0)
        Me.btn_Print.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 218
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(1056, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(10, 13, 10, 13)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(1178, 62)
        Me.lbl_Title.TabIndex = 262
        Me.lbl_Title.Text = "發票月報表"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_Title
        '
        Me.pnl_Title.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Title.Controls.Add(Me.lbl_Title)
        Me.pnl_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Title.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.pnl_Title.Location = New System.Drawing.Point(53, 36)
        Me.pnl_Title.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_Title.Name = "pnl_Title"
        Me.pnl_Title.Size = New System.Drawing.Size(1178, 62)
        Me.pnl_Title.TabIndex = 263
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.grd_MONTH_PRT1)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pnl_Main.Location = New System.Drawing.Point(53, 98)
        Me.pnl_Main.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(1178, 611)
        Me.pnl_Main.TabIndex = 264
        '
        'FM_36_015_002_MONTH_NUM1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1284, 804)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.pnl_Title)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "FM_36_015_002_MONTH_NUM1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        CType(Me.grd_MONTH_PRT1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.pnl_Title.ResumeLayout(False)
        Me.pnl_Main.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents grd_MONTH_PRT1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents pnl_Title As System.Windows.Forms.Panel
    Friend WithEvents REC_DATE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NUMBER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SALE_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAXFREE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
End Class
