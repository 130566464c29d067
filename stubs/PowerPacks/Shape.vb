' Stand-in for the PowerPacks shapes (not to be had here): only the members that the suite's
' designers and handlers use. A shape is drawn by its ShapeContainer, which also hands it the
' mouse events that fall within its bounds.

Public Enum FillStyle
    ''' <summary>
    ''' This stub has only two fill styles, while the PowerPacks FillStyle enum also has many hatch
    ''' patterns.
    ''' </summary>
    Transparent
    Solid
End Enum

Public MustInherit Class Shape
    Private _borderColor As Color = Color.Black
    Private _fillColor As Color = Color.White
    Private _fillStyle As FillStyle = FillStyle.Transparent
    Private _location As Point
    Private _size As Size = New Size(75, 23)
    Private _visible As Boolean = True
    Private _backgroundImage As Image

    Public Property Name As String
    ''' <summary>
    ''' Paint never draws BackColor or FillGradientColor in this stub; they are only stored. In
    ''' PowerPacks an Opaque BackStyle paints the shape in BackColor, and a FillGradientStyle blends
    ''' FillColor with FillGradientColor, but neither property exists here.
    ''' </summary>
    Public Property BackColor As Color
    Public Property FillGradientColor As Color
    Public Property BackgroundImageLayout As ImageLayout = ImageLayout.Tile
    Friend Property Parent As ShapeContainer

    Public Event Click As EventHandler
    Public Event MouseDown As MouseEventHandler
    Public Event MouseMove As MouseEventHandler
    Public Event MouseUp As MouseEventHandler
    Public Event MouseHover As EventHandler
    Public Event MouseLeave As EventHandler
    Public Event LostFocus As EventHandler

    Public Property BorderColor As Color
        Get
            Return _borderColor
        End Get
        Set(value As Color)
            _borderColor = value
            Changed()
        End Set
    End Property

    Public Property FillColor As Color
        Get
            Return _fillColor
        End Get
        Set(value As Color)
            _fillColor = value
            Changed()
        End Set
    End Property

    Public Property FillStyle As FillStyle
        Get
            Return _fillStyle
        End Get
        Set(value As FillStyle)
            _fillStyle = value
            Changed()
        End Set
    End Property

    Public Property Location As Point
        Get
            Return _location
        End Get
        Set(value As Point)
            _location = value
            Changed()
        End Set
    End Property

    Public Property Size As Size
        Get
            Return _size
        End Get
        Set(value As Size)
            _size = value
            Changed()
        End Set
    End Property

    Public Property Visible As Boolean
        Get
            Return _visible
        End Get
        Set(value As Boolean)
            _visible = value
            Changed()
        End Set
    End Property

    Public Property BackgroundImage As Image
        Get
            Return _backgroundImage
        End Get
        Set(value As Image)
            _backgroundImage = value
            Changed()
        End Set
    End Property

    Friend ReadOnly Property Bounds As Rectangle
        Get
            Return New Rectangle(_location, _size)
        End Get
    End Property

    Private Sub Changed()
        If Parent IsNot Nothing Then Parent.Invalidate()
    End Sub

    ''' <summary>Fills the shape only when FillStyle is Solid, then draws its image and its border.</summary>
    Friend Sub Paint(g As Graphics)
        If _fillStyle = FillStyle.Solid Then
            Using brush As New SolidBrush(_fillColor)
                Fill(g, brush)
            End Using
        End If
        If _backgroundImage IsNot Nothing Then
            If BackgroundImageLayout = ImageLayout.None Then
                g.DrawImageUnscaled(_backgroundImage, _location)
            Else
                g.DrawImage(_backgroundImage, Bounds)
            End If
        End If
        Using pen As New Pen(_borderColor)
            Outline(g, pen)
        End Using
    End Sub

    Protected MustOverride Sub Fill(g As Graphics, brush As Brush)
    Protected MustOverride Sub Outline(g As Graphics, pen As Pen)

    Friend Sub OnClick(e As EventArgs)
        RaiseEvent Click(Me, e)
    End Sub

    Friend Sub OnMouseDown(e As MouseEventArgs)
        RaiseEvent MouseDown(Me, e)
    End Sub

    Friend Sub OnMouseMove(e As MouseEventArgs)
        RaiseEvent MouseMove(Me, e)
    End Sub

    Friend Sub OnMouseUp(e As MouseEventArgs)
        RaiseEvent MouseUp(Me, e)
    End Sub

    Friend Sub OnMouseHover(e As EventArgs)
        RaiseEvent MouseHover(Me, e)
    End Sub

    Friend Sub OnMouseLeave(e As EventArgs)
        RaiseEvent MouseLeave(Me, e)
    End Sub

    Friend Sub OnLostFocus(e As EventArgs)
        RaiseEvent LostFocus(Me, e)
    End Sub
End Class

Public Class RectangleShape
    Inherits Shape

    Protected Overrides Sub Fill(g As Graphics, brush As Brush)
        g.FillRectangle(brush, Bounds)
    End Sub

    Protected Overrides Sub Outline(g As Graphics, pen As Pen)
        g.DrawRectangle(pen, Bounds)
    End Sub
End Class

Public Class OvalShape
    Inherits Shape

    Protected Overrides Sub Fill(g As Graphics, brush As Brush)
        g.FillEllipse(brush, Bounds)
    End Sub

    Protected Overrides Sub Outline(g As Graphics, pen As Pen)
        g.DrawEllipse(pen, Bounds)
    End Sub
End Class
