<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_08_001_ImmediateShift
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_08_001_ImmediateShift))
        Me.Label2 = New System.Windows.Forms.Label
        Me.gpb1 = New System.Windows.Forms.GroupBox
        Me.rdb_Shift10 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift9 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift8 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift7 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift6 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift5 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift4 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift3 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift2 = New System.Windows.Forms.RadioButton
        Me.rdb_Shift1 = New System.Windows.Forms.RadioButton
        Me.gpb2 = New System.Windows.Forms.GroupBox
        Me.lbl_nowshift = New System.Windows.Forms.Label
        Me.lbl_nowtime = New System.Windows.Forms.Label
        Me.lbl_nowshiftcapture = New System.Windows.Forms.Label
        Me.dtp_shifttime = New System.Windows.Forms.DateTimePicker
        Me.Timerclose = New System.Windows.Forms.Timer(Me.components)
        Me.pel_Title = New System.Windows.Forms.Panel
        Me.lblTitle = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.pnl_Control = New System.Windows.Forms.Panel
        Me.btn_ok = New System.Windows.Forms.Button
        Me.btn_end = New System.Windows.Forms.Button
        Me.gpb1.SuspendLayout()
        Me.gpb2.SuspendLayout()
        Me.pel_Title.SuspendLayout()
        Me.pnl_Main.SuspendLayout()
        Me.pnl_Control.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(41, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 26)
        Me.Label2.TabIndex = 127
        Me.Label2.Text = "時間區間 :"
        '
        'gpb1
        '
        Me.gpb1.BackColor = System.Drawing.Color.Transparent
        Me.gpb1.Controls.Add(Me.rdb_Shift10)
        Me.gpb1.Controls.Add(Me.rdb_Shift9)
        Me.gpb1.Controls.Add(Me.rdb_Shift8)
        Me.gpb1.Controls.Add(Me.rdb_Shift7)
        Me.gpb1.Controls.Add(Me.rdb_Shift6)
        Me.gpb1.Controls.Add(Me.rdb_Shift5)
        Me.gpb1.Controls.Add(Me.rdb_Shift4)
        Me.gpb1.Controls.Add(Me.rdb_Shift3)
        Me.gpb1.Controls.Add(Me.rdb_Shift2)
        Me.gpb1.Controls.Add(Me.rdb_Shift1)
        Me.gpb1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb1.Location = New System.Drawing.Point(9, 90)
        Me.gpb1.Name = "gpb1"
        Me.gpb1.Size = New System.Drawing.Size(475, 224)
        Me.gpb1.TabIndex = 130
        Me.gpb1.TabStop = False
        Me.gpb1.Text = "班別"
        '
        'rdb_Shift10
        '
        Me.rdb_Shift10.AutoSize = True
        Me.rdb_Shift10.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift10.Location = New System.Drawing.Point(249, 177)
        Me.rdb_Shift10.Name = "rdb_Shift10"
        Me.rdb_Shift10.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift10.TabIndex = 137
        Me.rdb_Shift10.TabStop = True
        Me.rdb_Shift10.Text = "大夜班　2200-1200"
        Me.rdb_Shift10.UseVisualStyleBackColor = True
        '
        'rdb_Shift9
        '
        Me.rdb_Shift9.AutoSize = True
        Me.rdb_Shift9.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift9.Location = New System.Drawing.Point(249, 140)
        Me.rdb_Shift9.Name = "rdb_Shift9"
        Me.rdb_Shift9.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift9.TabIndex = 136
        Me.rdb_Shift9.TabStop = True
        Me.rdb_Shift9.Text = "夜班　　1800-2200"
        Me.rdb_Shift9.UseVisualStyleBackColor = True
        '
        'rdb_Shift8
        '
        Me.rdb_Shift8.AutoSize = True
        Me.rdb_Shift8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift8.Location = New System.Drawing.Point(249, 103)
        Me.rdb_Shift8.Name = "rdb_Shift8"
        Me.rdb_Shift8.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift8.TabIndex = 135
        Me.rdb_Shift8.TabStop = True
        Me.rdb_Shift8.Text = "晚班　　1400-1800"
        Me.rdb_Shift8.UseVisualStyleBackColor = True
        '
        'rdb_Shift7
        '
        Me.rdb_Shift7.AutoSize = True
        Me.rdb_Shift7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift7.Location = New System.Drawing.Point(249, 66)
        Me.rdb_Shift7.Name = "rdb_Shift7"
        Me.rdb_Shift7.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift7.TabIndex = 134
        Me.rdb_Shift7.TabStop = True
        Me.rdb_Shift7.Text = "午班　　1200-1400"
        Me.rdb_Shift7.UseVisualStyleBackColor = True
        '
        'rdb_Shift6
        '
        Me.rdb_Shift6.AutoSize = True
        Me.rdb_Shift6.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift6.Location = New System.Drawing.Point(249, 29)
        Me.rdb_Shift6.Name = "rdb_Shift6"
        Me.rdb_Shift6.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift6.TabIndex = 133
        Me.rdb_Shift6.TabStop = True
        Me.rdb_Shift6.Text = "早班　　0800-1200"
        Me.rdb_Shift6.UseVisualStyleBackColor = True
        '
        'rdb_Shift5
        '
        Me.rdb_Shift5.AutoSize = True
        Me.rdb_Shift5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift5.Location = New System.Drawing.Point(12, 177)
        Me.rdb_Shift5.Name = "rdb_Shift5"
        Me.rdb_Shift5.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift5.TabIndex = 132
        Me.rdb_Shift5.TabStop = True
        Me.rdb_Shift5.Text = "大夜班　2200-1200"
        Me.rdb_Shift5.UseVisualStyleBackColor = True
        '
        'rdb_Shift4
        '
        Me.rdb_Shift4.AutoSize = True
        Me.rdb_Shift4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift4.Location = New System.Drawing.Point(12, 140)
        Me.rdb_Shift4.Name = "rdb_Shift4"
        Me.rdb_Shift4.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift4.TabIndex = 131
        Me.rdb_Shift4.TabStop = True
        Me.rdb_Shift4.Text = "夜班　　1800-2200"
        Me.rdb_Shift4.UseVisualStyleBackColor = True
        '
        'rdb_Shift3
        '
        Me.rdb_Shift3.AutoSize = True
        Me.rdb_Shift3.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift3.Location = New System.Drawing.Point(12, 103)
        Me.rdb_Shift3.Name = "rdb_Shift3"
        Me.rdb_Shift3.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift3.TabIndex = 130
        Me.rdb_Shift3.TabStop = True
        Me.rdb_Shift3.Text = "晚班　　1400-1800"
        Me.rdb_Shift3.UseVisualStyleBackColor = True
        '
        'rdb_Shift2
        '
        Me.rdb_Shift2.AutoSize = True
        Me.rdb_Shift2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift2.Location = New System.Drawing.Point(12, 66)
        Me.rdb_Shift2.Name = "rdb_Shift2"
        Me.rdb_Shift2.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift2.TabIndex = 129
        Me.rdb_Shift2.TabStop = True
        Me.rdb_Shift2.Text = "午班　　1200-1400"
        Me.rdb_Shift2.UseVisualStyleBackColor = True
        '
        'rdb_Shift1
        '
        Me.rdb_Shift1.AutoSize = True
        Me.rdb_Shift1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.rdb_Shift1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.rdb_Shift1.Location = New System.Drawing.Point(12, 29)
        Me.rdb_Shift1.Name = "rdb_Shift1"
        Me.rdb_Shift1.Size = New System.Drawing.Size(227, 30)
        Me.rdb_Shift1.TabIndex = 128
        Me.rdb_Shift1.TabStop = True
        Me.rdb_Shift1.Text = "早班　　0800-1200"
        Me.rdb_Shift1.UseVisualStyleBackColor = True
        '
        'gpb2
        '
        Me.gpb2.BackColor = System.Drawing.Color.Transparent
        Me.gpb2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gpb2.Controls.Add(Me.lbl_nowshift)
        Me.gpb2.Controls.Add(Me.lbl_nowtime)
        Me.gpb2.Controls.Add(Me.lbl_nowshiftcapture)
        Me.gpb2.Location = New System.Drawing.Point(8, 51)
        Me.gpb2.Name = "gpb2"
        Me.gpb2.Size = New System.Drawing.Size(494, 275)
        Me.gpb2.TabIndex = 134
        Me.gpb2.TabStop = False
        '
        'lbl_nowshift
        '
        Me.lbl_nowshift.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_nowshift.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_nowshift.Location = New System.Drawing.Point(52, 181)
        Me.lbl_nowshift.Name = "lbl_nowshift"
        Me.lbl_nowshift.Size = New System.Drawing.Size(415, 45)
        Me.lbl_nowshift.TabIndex = 138
        Me.lbl_nowshift.Text = "早班　　0800-1200"
        Me.lbl_nowshift.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_nowtime
        '
        Me.lbl_nowtime.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_nowtime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_nowtime.Location = New System.Drawing.Point(52, 107)
        Me.lbl_nowtime.Name = "lbl_nowtime"
        Me.lbl_nowtime.Size = New System.Drawing.Size(415, 45)
        Me.lbl_nowtime.TabIndex = 137
        Me.lbl_nowtime.Text = "2009年01月15日"
        Me.lbl_nowtime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_nowshiftcapture
        '
        Me.lbl_nowshiftcapture.AutoSize = True
        Me.lbl_nowshiftcapture.Font = New System.Drawing.Font("微軟正黑體", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_nowshiftcapture.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_nowshiftcapture.Location = New System.Drawing.Point(153, 36)
        Me.lbl_nowshiftcapture.Name = "lbl_nowshiftcapture"
        Me.lbl_nowshiftcapture.Size = New System.Drawing.Size(209, 40)
        Me.lbl_nowshiftcapture.TabIndex = 132
        Me.lbl_nowshiftcapture.Text = "目前交班班別"
        '
        'dtp_shifttime
        '
        Me.dtp_shifttime.CalendarFont = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.dtp_shifttime.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.dtp_shifttime.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_shifttime.Location = New System.Drawing.Point(162, 58)
        Me.dtp_shifttime.Name = "dtp_shifttime"
        Me.dtp_shifttime.Size = New System.Drawing.Size(177, 33)
        Me.dtp_shifttime.TabIndex = 135
        '
        'Timerclose
        '
        Me.Timerclose.Interval = 500
        '
        'pel_Title
        '
        Me.pel_Title.BackColor = System.Drawing.Color.Transparent
        Me.pel_Title.Controls.Add(Me.lblTitle)
        Me.pel_Title.Dock = System.Windows.Forms.DockStyle.Top
        Me.pel_Title.Location = New System.Drawing.Point(0, 0)
        Me.pel_Title.Name = "pel_Title"
        Me.pel_Title.Size = New System.Drawing.Size(526, 45)
        Me.pel_Title.TabIndex = 138
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(526, 45)
        Me.lblTitle.TabIndex = 144
        Me.lblTitle.Text = "當班交班"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(572, 19)
        Me.Panel1.TabIndex = 220
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(23, 426)
        Me.Panel2.TabIndex = 222
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(23, 417)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(549, 28)
        Me.Panel3.TabIndex = 224
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(549, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(23, 398)
        Me.Panel4.TabIndex = 225
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.gpb2)
        Me.pnl_Main.Controls.Add(Me.pnl_Control)
        Me.pnl_Main.Controls.Add(Me.gpb1)
        Me.pnl_Main.Controls.Add(Me.pel_Title)
        Me.pnl_Main.Controls.Add(Me.dtp_shifttime)
        Me.pnl_Main.Controls.Add(Me.Label2)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(23, 19)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(526, 398)
        Me.pnl_Main.TabIndex = 226
        '
        'pnl_Control
        '
        Me.pnl_Control.Controls.Add(Me.btn_ok)
        Me.pnl_Control.Controls.Add(Me.btn_end)
        Me.pnl_Control.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Control.Location = New System.Drawing.Point(0, 354)
        Me.pnl_Control.Margin = New System.Windows.Forms.Padding(5)
        Me.pnl_Control.Name = "pnl_Control"
        Me.pnl_Control.Size = New System.Drawing.Size(526, 44)
        Me.pnl_Control.TabIndex = 139
        '
        'btn_ok
        '
        Me.btn_ok.AutoSize = True
        Me.btn_ok.BackColor = System.Drawing.Color.Transparent
        Me.btn_ok.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_ok.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn_ok.Image = CType(resources.GetObject("btn_ok.Image"), System.Drawing.Image)
        Me.btn_ok.Location = New System.Drawing.Point(97, 0)
        Me.btn_ok.Margin = New System.Windows.Forms.Padding(5)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(122, 43)
        Me.btn_ok.TabIndex = 145
        Me.btn_ok.UseVisualStyleBackColor = False
        '
        'btn_end
        '
        Me.btn_end.AutoSize = True
        Me.btn_end.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_end.Image = CType(resources.GetObject("btn_end.Image"), System.Drawing.Image)
        Me.btn_end.Location = New System.Drawing.Point(404, 0)
        Me.btn_end.Name = "btn_end"
        Me.btn_end.Size = New System.Drawing.Size(122, 44)
        Me.btn_end.TabIndex = 144
        Me.btn_end.UseVisualStyleBackColor = True
        '
        'fm_08_001_ImmediateShift
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(572, 445)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_08_001_ImmediateShift"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.gpb1.ResumeLayout(False)
        Me.gpb1.PerformLayout()
        Me.gpb2.ResumeLayout(False)
        Me.gpb2.PerformLayout()
        Me.pel_Title.ResumeLayout(False)
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_Main.PerformLayout()
        Me.pnl_Control.ResumeLayout(False)
        Me.pnl_Control.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents gpb1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdb_Shift10 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift9 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift8 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift7 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift6 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdb_Shift1 As System.Windows.Forms.RadioButton
    Friend WithEvents gpb2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_nowshiftcapture As System.Windows.Forms.Label
    Friend WithEvents dtp_shifttime As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_nowtime As System.Windows.Forms.Label
    Friend WithEvents lbl_nowshift As System.Windows.Forms.Label
    Friend WithEvents Timerclose As System.Windows.Forms.Timer
    Friend WithEvents pel_Title As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents pnl_Control As System.Windows.Forms.Panel
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_end As System.Windows.Forms.Button
End Class
