<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_37_001_HistoryData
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

    '注意: 以下為 Windows Form 設計工具的必要程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_37_001_HistoryData))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pel_Control1 = New System.Windows.Forms.Panel
        Me.btn_OK = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.img_RadioBtn = New System.Windows.Forms.ImageList(Me.components)
        Me.dgv_TableList = New System.Windows.Forms.DataGridView
        Me.Check = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CHECK_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TABLE_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pel_Control2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtp_Date = New System.Windows.Forms.DateTimePicker
        Me.lbl_Qry_PresID = New System.Windows.Forms.Label
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.pel_Control1.SuspendLayout()
        CType(Me.dgv_TableList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pel_Control2.SuspendLayout()
        Me.pnl_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1129, 32)
        Me.Panel3.TabIndex = 230
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 32)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(44, 728)
        Me.Panel5.TabIndex = 231
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(1083, 32)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(46, 728)
        Me.Panel6.TabIndex = 232
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(44, 711)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1039, 49)
        Me.Panel4.TabIndex = 233
        '
        'pel_Control1
        '
        Me.pel_Control1.BackColor = System.Drawing.Color.Transparent
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control1.Controls.Add(Me.btn_OK)
        Me.pel_Control1.Controls.Add(Me.btn_End)
        Me.pel_Control1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control1.Location = New System.Drawing.Point(44, 668)
        Me.pel_Control1.Name = "pel_Control1"
        Me.pel_Control1.Size = New System.Drawing.Size(1039, 43)
        Me.pel_Control1.TabIndex = 236
        '
        'btn_OK
        '
        Me.btn_OK.AutoSize = True
        Me.btn_OK.BackColor = System.Drawing.Color.White
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(0, 0)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(122, 39)
        Me.btn_OK.TabIndex = 69
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(913, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 39)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'img_RadioBtn
        '
        Me.img_RadioBtn.ImageStream = CType(resources.GetObject("img_RadioBtn.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.img_RadioBtn.TransparentColor = System.Drawing.Color.Transparent
        Me.img_RadioBtn.Images.SetKeyName(0, "button_120_60.gif")
        Me.img_RadioBtn.Images.SetKeyName(1, "鍵盤87x50(淺紫).gif")
        Me.img_RadioBtn.Images.SetKeyName(2, "Error.png")
        Me.img_RadioBtn.Images.SetKeyName(3, "Tips.png")
        '
        'dgv_TableList
        '
        Me.dgv_TableList.AllowUserToAddRows = False
        Me.dgv_TableList.AllowUserToDeleteRows = False
        Me.dgv_TableList.AllowUserToResizeColumns = False
        Me.dgv_TableList.AllowUserToResizeRows = False
        Me.dgv_TableList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv_TableList.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgv_TableList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv_TableList.ColumnHeadersHeight = 30
        Me.dgv_TableList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_TableList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check, Me.CHECK_FLAG, Me.TABLE_NAME})
        Me.dgv_TableList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_TableList.Location = New System.Drawing.Point(0, 0)
        Me.dgv_TableList.Name = "dgv_TableList"
        Me.dgv_TableList.ReadOnly = True
        Me.dgv_TableList.RowHeadersVisible = False
        Me.dgv_TableList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        Me.dgv_TableList.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgv_TableList.RowTemplate.Height = 24
        Me.dgv_TableList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_TableList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_TableList.Size = New System.Drawing.Size(1039, 586)
        Me.dgv_TableList.TabIndex = 239
        '
        'Check
        '
        Me.Check.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Check.DataPropertyName = "CHECK"
        Me.Check.HeaderText = ""
        Me.Check.Name = "Check"
        Me.Check.ReadOnly = True
        Me.Check.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Check.Width = 24
        '
        'CHECK_FLAG
        '
        Me.CHECK_FLAG.DataPropertyName = "CHECK_FLAG"
        Me.CHECK_FLAG.HeaderText = "CHECK_FLAG"
        Me.CHECK_FLAG.Name = "CHECK_FLAG"
        Me.CHECK_FLAG.ReadOnly = True
        Me.CHECK_FLAG.Visible = False
        Me.CHECK_FLAG.Width = 104
        '
        'TABLE_NAME
        '
        Me.TABLE_NAME.DataPropertyName = "TABLE_NAME"
        Me.TABLE_NAME.HeaderText = "資料表名稱"
        Me.TABLE_NAME.Name = "TABLE_NAME"
        Me.TABLE_NAME.ReadOnly = True
        Me.TABLE_NAME.Width = 130
        '
        'pel_Control2
        '
        Me.pel_Control2.BackColor = System.Drawing.Color.Transparent
        Me.pel_Control2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control2.Controls.Add(Me.Label2)
        Me.pel_Control2.Controls.Add(Me.dtp_Date)
        Me.pel_Control2.Controls.Add(Me.lbl_Qry_PresID)
        Me.pel_Control2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control2.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control2.Location = New System.Drawing.Point(44, 618)
        Me.pel_Control2.Name = "pel_Control2"
        Me.pel_Control2.Size = New System.Drawing.Size(1039, 50)
        Me.pel_Control2.TabIndex = 237
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(2, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(510, 31)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "請輸入日期(該日期以前資料會被刪除)："
        '
        'dtp_Date
        '
        Me.dtp_Date.CustomFormat = ""
        Me.dtp_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_Date.Location = New System.Drawing.Point(578, 1)
        Me.dtp_Date.Margin = New System.Windows.Forms.Padding(7, 5, 7, 5)
        Me.dtp_Date.Name = "dtp_Date"
        Me.dtp_Date.Size = New System.Drawing.Size(326, 44)
        Me.dtp_Date.TabIndex = 93
        Me.dtp_Date.Value = New Date(2009, 2, 1, 0, 0, 0, 0)
        '
        'lbl_Qry_PresID
        '
        Me.lbl_Qry_PresID.AutoSize = True
        Me.lbl_Qry_PresID.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_Qry_PresID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Qry_PresID.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Qry_PresID.Location = New System.Drawing.Point(341, 8)
        Me.lbl_Qry_PresID.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.lbl_Qry_PresID.Name = "lbl_Qry_PresID"
        Me.lbl_Qry_PresID.Size = New System.Drawing.Size(65, 31)
        Me.lbl_Qry_PresID.TabIndex = 94
        Me.lbl_Qry_PresID.Text = "日期"
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.dgv_TableList)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pnl_Main.Location = New System.Drawing.Point(44, 32)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(1039, 586)
        Me.pnl_Main.TabIndex = 240
        '
        'fm_37_001_HistoryData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1129, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.pel_Control2)
        Me.Controls.Add(Me.pel_Control1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Name = "fm_37_001_HistoryData"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        CType(Me.dgv_TableList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pel_Control2.ResumeLayout(False)
        Me.pel_Control2.PerformLayout()
        Me.pnl_Main.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pel_Control1 As System.Windows.Forms.Panel
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents img_RadioBtn As System.Windows.Forms.ImageList
    Friend WithEvents dgv_TableList As System.Windows.Forms.DataGridView
    Friend WithEvents Check As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CHECK_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLE_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pel_Control2 As System.Windows.Forms.Panel
    Friend WithEvents dtp_Date As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_Qry_PresID As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
End Class
