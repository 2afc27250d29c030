' Stand-in for Microsoft.VisualBasic.PowerPacks, which this machine can't have: the shapes that
' Code Breaker's form lays on its ShapeContainer, with only the members that the form uses.

Public Enum FillGradientStyle
    ''' <summary>
    ''' PowerPacks' FillGradientStyle also has Horizontal, Vertical and ForwardDiagonal; this stub
    ''' keeps only three values.
    ''' </summary>
    None
    Central
    BackwardDiagonal
End Enum

Public Enum FillStyle
    ''' <summary>
    ''' PowerPacks' FillStyle also has Transparent, its default, and hatch patterns; this stub has
    ''' Solid alone.
    ''' </summary>
    Solid
End Enum

Public Enum BackStyle
    ''' <summary>
    ''' PowerPacks' BackStyle also has Transparent, its default; this stub has Opaque alone.
    ''' </summary>
    Opaque
End Enum

Public MustInherit Class Shape

    Public Property Name As String
    Public Property Enabled As Boolean = True
    Public Property Cursor As Cursor = Cursors.Default
    Public Property BorderColor As Color = Color.Black

    Public Event Click As EventHandler

    'The container whose Shapes hold this shape
    Friend Parent As ShapeContainer

    Public Sub Focus()
        If Parent IsNot Nothing Then Parent.Focus()
    End Sub

    Friend Sub OnClick(ByVal e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub

    Friend MustOverride Sub Draw(ByVal g As Graphics)

    Friend MustOverride Sub Scale(ByVal factor As SizeF)

    'True when the point, in the container's coordinates, lies on the shape
    Friend MustOverride Function Contains(ByVal p As Point) As Boolean

End Class

'An oval or rectangle: filled with FillColor, or a gradient of FillColor and FillGradientColor
Public MustInherit Class FilledShape
    Inherits Shape

    Private _FillColor As Color = Color.Transparent
    Private _FillGradientStyle As FillGradientStyle = FillGradientStyle.None

    Public Property Location As Point
    Public Property Size As Size
    Public Property FillGradientColor As Color
    ''' <summary>
    ''' FillStyle and BackStyle are only stored here, and Draw fills with FillColor whatever they
    ''' hold, while in PowerPacks a Transparent FillStyle leaves the fill unpainted.
    ''' </summary>
    Public Property FillStyle As FillStyle
    Public Property BackStyle As BackStyle

    Public Property FillColor As Color
        Get
            Return _FillColor
        End Get
        Set(ByVal value As Color)
            _FillColor = value
            Repaint()
        End Set
    End Property

    Public Property FillGradientStyle As FillGradientStyle
        Get
            Return _FillGradientStyle
        End Get
        Set(ByVal value As FillGradientStyle)
            _FillGradientStyle = value
            Repaint()
        End Set
    End Property

    Protected ReadOnly Property Bounds As Rectangle
        Get
            Return New Rectangle(Location, Size)
        End Get
    End Property

    Private Sub Repaint()
        If Parent IsNot Nothing Then Parent.Invalidate(Rectangle.Inflate(Bounds, 1, 1))
    End Sub

    Friend Overrides Sub Scale(ByVal factor As SizeF)
        Location = New Point(CInt(Location.X * factor.Width), CInt(Location.Y * factor.Height))
        Size = New Size(CInt(Size.Width * factor.Width), CInt(Size.Height * factor.Height))
    End Sub

    Protected MustOverride Function Outline() As GraphicsPath

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using path As GraphicsPath = Outline()
            Using brush As Brush = FillBrush(path)
                g.FillPath(brush, path)
            End Using
            Using pen As New Pen(BorderColor)
                g.DrawPath(pen, path)
            End Using
        End Using
    End Sub

    Private Function FillBrush(ByVal path As GraphicsPath) As Brush
        Select Case FillGradientStyle
            Case FillGradientStyle.Central
                'FillColor at the centre, FillGradientColor at the edge
                Dim central As New PathGradientBrush(path)
                central.CenterColor = FillColor
                central.SurroundColors = New Color() {FillGradientColor}
                Return central
            Case FillGradientStyle.BackwardDiagonal
                Return New LinearGradientBrush(Bounds, FillColor, FillGradientColor, LinearGradientMode.BackwardDiagonal)
            Case Else
                Return New SolidBrush(FillColor)
        End Select
    End Function

End Class

Public Class OvalShape
    Inherits FilledShape

    Protected Overrides Function Outline() As GraphicsPath
        Dim path As New GraphicsPath
        path.AddEllipse(Bounds)
        Return path
    End Function

    Friend Overrides Function Contains(ByVal p As Point) As Boolean
        Dim rx As Double = Size.Width / 2
        Dim ry As Double = Size.Height / 2
        Dim dx As Double = (p.X - Location.X - rx) / rx
        Dim dy As Double = (p.Y - Location.Y - ry) / ry
        Return dx * dx + dy * dy <= 1
    End Function

End Class

Public Class RectangleShape
    Inherits FilledShape

    Public Property CornerRadius As Integer

    Protected Overrides Function Outline() As GraphicsPath
        Dim path As New GraphicsPath
        Dim r As Rectangle = Bounds
        Dim d As Integer = CornerRadius * 2
        path.AddArc(r.X, r.Y, d, d, 180, 90)
        path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
        path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
        path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
        path.CloseFigure()
        Return path
    End Function

    Friend Overrides Function Contains(ByVal p As Point) As Boolean
        Return Bounds.Contains(p)
    End Function

End Class

Public Class LineShape
    Inherits Shape

    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer

    Friend Overrides Sub Draw(ByVal g As Graphics)
        Using pen As New Pen(BorderColor)
            g.DrawLine(pen, X1, Y1, X2, Y2)
        End Using
    End Sub

    Friend Overrides Sub Scale(ByVal factor As SizeF)
        X1 = CInt(X1 * factor.Width)
        X2 = CInt(X2 * factor.Width)
        Y1 = CInt(Y1 * factor.Height)
        Y2 = CInt(Y2 * factor.Height)
    End Sub

    'A line has no area to take a click
    Friend Overrides Function Contains(ByVal p As Point) As Boolean
        ' In PowerPacks a LineShape takes clicks on its line; in this stub it never does.
        Return False
    End Function

End Class
