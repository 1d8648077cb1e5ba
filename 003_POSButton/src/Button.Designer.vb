<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Button
    Inherits System.Windows.Forms.UserControl

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Type3 = New System.Windows.Forms.Label
        Me.Type2 = New System.Windows.Forms.Label
        Me.Type1 = New System.Windows.Forms.Label
        Me.Base = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Type3
        '
        Me.Type3.BackColor = System.Drawing.Color.Red
        Me.Type3.Location = New System.Drawing.Point(8, 4)
        Me.Type3.Name = "Type3"
        Me.Type3.Size = New System.Drawing.Size(18, 28)
        Me.Type3.TabIndex = 7
        '
        'Type2
        '
        Me.Type2.Location = New System.Drawing.Point(8, 8)
        Me.Type2.Name = "Type2"
        Me.Type2.Size = New System.Drawing.Size(18, 20)
        Me.Type2.TabIndex = 6
        '
        'Type1
        '
        Me.Type1.Location = New System.Drawing.Point(8, 8)
        Me.Type1.Name = "Type1"
        Me.Type1.Size = New System.Drawing.Size(18, 6)
        Me.Type1.TabIndex = 5
        '
        'Base
        '
        Me.Base.Location = New System.Drawing.Point(0, 0)
        Me.Base.Name = "Base"
        Me.Base.Size = New System.Drawing.Size(34, 36)
        Me.Base.TabIndex = 4
        Me.Base.UseVisualStyleBackColor = True
        '
        'Button
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.Type3)
        Me.Controls.Add(Me.Type2)
        Me.Controls.Add(Me.Type1)
        Me.Controls.Add(Me.Base)
        Me.Name = "Button"
        Me.Size = New System.Drawing.Size(35, 36)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Type3 As System.Windows.Forms.Label
    Friend WithEvents Type2 As System.Windows.Forms.Label
    Friend WithEvents Type1 As System.Windows.Forms.Label
    Friend WithEvents Base As System.Windows.Forms.Button

End Class
