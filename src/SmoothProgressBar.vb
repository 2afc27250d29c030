Namespace SmoothProgressBar

    ''' <summary>
    ''' The countdown bar: it fills the share Value / Maximum of its width from the left, with a
    ''' gradient from ProgressBarTopColor at its top edge to ProgressBarBottomColor at its bottom.
    ''' </summary>
    Public Class SmoothProgressBar
        Inherits System.Windows.Forms.UserControl

        ''' <summary>
        ''' Stays within Minimum to Maximum through the Value setter, so OnPaint never draws a bar
        ''' wider than the control.
        ''' </summary>
        Private _Value As Integer = 0
        Private _ProgressBarTopColor As System.Drawing.Color = Color.Lime
        Private _ProgressBarBottomColor As System.Drawing.Color = Color.Green

        Public Property Minimum As Integer = 0
        Public Property Maximum As Integer = 100

        Public Sub New()
            ' Each change of Value invalidates and repaints the whole bar; drawing to an
            ' off-screen buffer first keeps these frequent repaints from flickering.
            Me.DoubleBuffered = True
        End Sub

        Public Property Value() As Integer
            Get
                Return _Value
            End Get
            Set(ByVal value As Integer)
                'Kept within Minimum and Maximum
                _Value = Math.Min(Math.Max(value, Minimum), Maximum)
                ' Raises a repaint, so the bar's width follows each new value.
                Me.Invalidate()
            End Set
        End Property

        Public Property ProgressBarTopColor() As System.Drawing.Color
            Get
                Return _ProgressBarTopColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                _ProgressBarTopColor = value
                Me.Invalidate()
            End Set
        End Property

        Public Property ProgressBarBottomColor() As System.Drawing.Color
            Get
                Return _ProgressBarBottomColor
            End Get
            Set(ByVal value As System.Drawing.Color)
                _ProgressBarBottomColor = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            ' The filled width is Value's share of Maximum, rounded by CInt: a client width of 200
            ' with Value 50 and Maximum 100 gives 200 * 50 / 100 = 100 pixels.
            Dim Filled As New Rectangle(0, 0, CInt(Me.ClientSize.Width * _Value / Maximum), Me.ClientSize.Height)
            ' LinearGradientBrush throws on a rectangle of zero width or height, so an empty bar
            ' paints nothing.
            If Filled.Width > 0 AndAlso Filled.Height > 0 Then
                Using Brush As New LinearGradientBrush(Filled, _ProgressBarTopColor, _ProgressBarBottomColor, LinearGradientMode.Vertical)
                    e.Graphics.FillRectangle(Brush, Filled)
                End Using
            End If
        End Sub

    End Class

End Namespace
