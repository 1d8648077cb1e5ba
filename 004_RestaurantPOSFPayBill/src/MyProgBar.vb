Namespace Global.WindowsControlLibrary1
    ''' <summary>
    ''' 進度列: 依 Value 在 Min 與 Max 之間的比例以 ForeColor 畫出長條, 並以 Font 在中間寫出百分比.
    ''' </summary>
    Public Class MyProgBar
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Min, Max and Value keep whatever they are given; OnPaint only guards the case where Max
        ''' is not above Min.
        ''' </summary>
        Private mMin As Integer = 0
        Private mMax As Integer = 100
        Private mValue As Integer = 0

        Public Sub New()
            ' Double buffering avoids flicker when a setter invalidates often, and ResizeRedraw
            ' repaints the whole bar when the control changes size.
            Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Min() As Integer
            Get
                Return mMin
            End Get
            Set(ByVal value As Integer)
                mMin = value
                ' Invalidate makes every setter repaint the bar with the new ratio.
                Me.Invalidate()
            End Set
        End Property

        Public Property Max() As Integer
            Get
                Return mMax
            End Get
            Set(ByVal value As Integer)
                mMax = value
                Me.Invalidate()
            End Set
        End Property

        Public Property Value() As Integer
            Get
                Return mValue
            End Get
            Set(ByVal value As Integer)
                mValue = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim dRate As Double = 0
            ' For example, Min 0, Max 200 and Value 50 give 50/200 = 0.25. With Max equal to or
            ' below Min, the rate stays 0, so nothing is filled and the text reads 0%.
            If mMax > mMin Then dRate = (mValue - mMin) / (mMax - mMin)
            Using br As New SolidBrush(Me.ForeColor)
                ' On a 200-pixel-wide client area, a rate of 0.25 fills 50 pixels from the left
                ' edge.
                e.Graphics.FillRectangle(br, 0, 0, CInt(Me.ClientSize.Width * dRate), Me.ClientSize.Height)
            End Using
            ' The percentage is always drawn in black and centred on the whole client area, not on
            ' the filled part.
            TextRenderer.DrawText(e.Graphics, CInt(dRate * 100) & "%", Me.Font, Me.ClientRectangle, Color.Black, _
                TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class
End Namespace
