' Stand-in for Microsoft.VisualBasic.PowerPacks, which this machine can't have: the control that
' paints Code Breaker's shapes and hands mouse clicks on to them.

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As ShapeCollection

    Public Sub New()
        Shapes = New ShapeCollection(Me)
        DoubleBuffered = True
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
        'The first shape lies on top, so the shapes are painted from the last to the first
        For i As Integer = Shapes.Count - 1 To 0 Step -1
            Shapes(i).Draw(e.Graphics)
        Next
    End Sub

    'When the form scales to its font the shapes scale with the container
    Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
        MyBase.ScaleControl(factor, specified)
        For Each s As Shape In Shapes
            s.Scale(factor)
        Next
    End Sub

    'The topmost enabled shape under the point, or Nothing
    Private Function ShapeAt(ByVal p As Point) As Shape
        For Each s As Shape In Shapes
            If s.Enabled AndAlso s.Contains(p) Then Return s
        Next
        Return Nothing
    End Function

    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim s As Shape = ShapeAt(e.Location)
        If s IsNot Nothing Then s.OnClick(e)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim s As Shape = ShapeAt(e.Location)
        Cursor = If(s Is Nothing, Cursors.Default, s.Cursor)
    End Sub

End Class

Public Class ShapeCollection
    Inherits Collection(Of Shape)

    Private ReadOnly Owner As ShapeContainer

    Friend Sub New(ByVal owner As ShapeContainer)
        Me.Owner = owner
    End Sub

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
        item.Parent = Owner
        MyBase.InsertItem(index, item)
        Owner.Invalidate()
    End Sub

    Public Sub AddRange(ByVal shapes As Shape())
        For Each s As Shape In shapes
            Add(s)
        Next
    End Sub

End Class
