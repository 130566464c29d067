''' <summary>
''' Draws a solid sea-green, one-pixel border around the form's display area, and places the window
''' at half of Form1's screen coordinates on load. Resize keeps the stored rectangle current for
''' Paint.
''' </summary>
Public Class Message_window

    Private borderColor As Color = Color.SeaGreen
    Private borderWidth As Integer = 1
    Private clientRect As Rectangle

    Private Sub Message_window_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Halves Form1's position. For example, Form1 at (800, 600) places this window at (400,
        ' 300), and CInt rounds an odd half such as 200.5 to 200.
        Me.SetDesktopLocation(CInt(Form1.Location.X / 2), CInt(Form1.Location.Y / 2))
    End Sub

    Private Sub CustomBorderColorForm_Resize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Resize
        clientRect = New Rectangle(Me.DisplayRectangle.Left, Me.DisplayRectangle.Top, Me.DisplayRectangle.Width, Me.DisplayRectangle.Height)
    End Sub

    Private Sub CustomBorderColorForm_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        Call ControlPaint.DrawBorder(e.Graphics, clientRect, borderColor, borderWidth, ButtonBorderStyle.Solid, borderColor, borderWidth, ButtonBorderStyle.Solid, borderColor, borderWidth, ButtonBorderStyle.Solid, borderColor, borderWidth, ButtonBorderStyle.Solid)
    End Sub


End Class
