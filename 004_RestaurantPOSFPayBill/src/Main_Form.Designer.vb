<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Form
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
       Me.Panel2 = New System.Windows.Forms.Panel
       Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
       Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
       Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
       Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
       Me.Get_Time = New System.Windows.Forms.Timer(Me.components)
       Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
       Me.SplitContainer1.Panel1.SuspendLayout()
       Me.SplitContainer1.SuspendLayout()
       Me.SuspendLayout()
       '
       'Panel2
       '
       Me.Panel2.BackColor = System.Drawing.Color.White
       Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
       Me.Panel2.Location = New System.Drawing.Point(0, 0)
       Me.Panel2.Name = "Panel2"
       Me.Panel2.Size = New System.Drawing.Size(518, 756)
       Me.Panel2.TabIndex = 2
       '
       'Timer2
       '
       Me.Timer2.Enabled = True
       Me.Timer2.Interval = 5000
       '
       'SplitContainer1
       '
       Me.SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
       Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
       Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
       Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
       Me.SplitContainer1.IsSplitterFixed = True
       Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
       Me.SplitContainer1.Name = "SplitContainer1"
       '
       'SplitContainer1.Panel1
       '
       Me.SplitContainer1.Panel1.AutoScrollMargin = New System.Drawing.Size(100, 0)
       Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.White
       Me.SplitContainer1.Panel1.Controls.Add(Me.Panel2)
       '
       'SplitContainer1.Panel2
       '
       Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
       Me.SplitContainer1.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
       Me.SplitContainer1.Size = New System.Drawing.Size(1014, 758)
       Me.SplitContainer1.SplitterDistance = 520
       Me.SplitContainer1.SplitterWidth = 3
       Me.SplitContainer1.TabIndex = 3
       Me.SplitContainer1.TabStop = False
       '
       'Timer1
       '
       Me.Timer1.Enabled = True
       Me.Timer1.Interval = 1000
       '
       'Timer3
       '
       Me.Timer3.Enabled = True
       Me.Timer3.Interval = 3000
       '
       'Get_Time
       '
       Me.Get_Time.Enabled = True
       Me.Get_Time.Interval = 60000
       '
       'Timer4
       '
       Me.Timer4.Interval = 3000
       '
       'Main_Form
       '
       Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
       Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
       Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
       Me.ClientSize = New System.Drawing.Size(1014, 758)
       Me.ControlBox = False
       Me.Controls.Add(Me.SplitContainer1)
       Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
       Me.Margin = New System.Windows.Forms.Padding(5)
       Me.MaximizeBox = False
       Me.MinimizeBox = False
       Me.Name = "Main_Form"
       Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
       Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
       Me.SplitContainer1.Panel1.ResumeLayout(False)
       Me.SplitContainer1.ResumeLayout(False)
       Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Get_Time As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
End Class
