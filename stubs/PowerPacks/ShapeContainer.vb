' Stand-in for the PowerPacks ShapeContainer (not to be had here): a control that paints its
' shapes and hands each mouse event to the visible shape under the pointer, hit by its bounds.
' While a button is held, the shape it went down on keeps the events, so a drag can leave it.

Public Class ShapeCollection
    Inherits Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly owner As ShapeContainer

    Friend Sub New(owner As ShapeContainer)
        Me.owner = owner
    End Sub

    Public Sub AddRange(shapes As Shape())
        For Each s As Shape In shapes
            s.Parent = owner
            Add(s)
        Next
        owner.Invalidate()
    End Sub
End Class

Public Class ShapeContainer
    Inherits Control

    Private pressed As Shape
    Private under As Shape
    Private focusedShape As Shape

    Public ReadOnly Property Shapes As ShapeCollection

    Public Sub New()
        Shapes = New ShapeCollection(Me)
        DoubleBuffered = True
    End Sub

    ''' <summary>The last visible shape whose bounds hold the point, as the last one is drawn on top.</summary>
    Private Function ShapeAt(p As Point) As Shape
        ShapeAt = Nothing
        For Each s As Shape In Shapes
            If s.Visible AndAlso s.Bounds.Contains(p) Then ShapeAt = s
        Next
    End Function

    ''' <summary>Shapes scale with their container when the form scales to the screen's font.</summary>
    Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
        MyBase.ScaleControl(factor, specified)
        For Each s As Shape In Shapes
            s.Location = New Point(CInt(s.Location.X * factor.Width), CInt(s.Location.Y * factor.Height))
            s.Size = New Size(CInt(s.Size.Width * factor.Width), CInt(s.Size.Height * factor.Height))
        Next
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each s As Shape In Shapes
            If s.Visible Then s.Paint(e.Graphics)
        Next
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        pressed = ShapeAt(e.Location)
        If pressed IsNot Nothing Then
            focusedShape = pressed
            pressed.OnMouseDown(e)
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim hit As Shape = ShapeAt(e.Location)
        If hit IsNot under Then
            If under IsNot Nothing Then under.OnMouseLeave(EventArgs.Empty)
            under = hit
            ResetMouseEventArgs()
        End If
        Dim target As Shape = If(pressed, hit)
        If target IsNot Nothing Then target.OnMouseMove(e)
    End Sub

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        If pressed IsNot Nothing AndAlso pressed Is under Then pressed.OnClick(e)
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        Dim target As Shape = pressed
        pressed = Nothing
        If target IsNot Nothing Then target.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnMouseHover(e As EventArgs)
        MyBase.OnMouseHover(e)
        If under IsNot Nothing Then under.OnMouseHover(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)
        If under IsNot Nothing Then under.OnMouseLeave(e)
        under = Nothing
    End Sub

    Protected Overrides Sub OnLostFocus(e As EventArgs)
        MyBase.OnLostFocus(e)
        If focusedShape IsNot Nothing Then focusedShape.OnLostFocus(e)
    End Sub
End Class
