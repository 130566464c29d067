' Acts as a close button: clicking its label ends the whole application, and moving the pointer
' over it toggles a highlight. Hovering copies the border color from Main.Border and turns the
' background gray. Leaving the control, border or Label1 resets both the border and the background
' to Form1's background color.
Imports Microsoft.VisualBasic.PowerPacks

Public Class close
    ''' <summary>
    ''' End stops the whole program at once, not just the form holding this control.
    ''' </summary>
    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        End
    End Sub

    Private Sub close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseHover
        border.BorderColor = Main.Border.BorderColor
        Me.BackColor = Color.Gray
    End Sub

    Private Sub close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        ' Form1's color is read on every leave, so a later change to it is picked up here.
        Dim defaultColor As Color = Form1.BackColor
        border.BorderColor = defaultColor
        Me.BackColor = defaultColor
    End Sub

    Private Sub border_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles border.LostFocus
       
    End Sub

    Private Sub border_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles border.MouseHover
        
    End Sub

    ''' <summary>
    ''' Mirrors the control's own leave handler, so exiting over border also clears the highlight.
    ''' </summary>
    Private Sub border_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles border.MouseLeave
        Dim defaultColor As Color = Form1.BackColor
        border.BorderColor = defaultColor
        Me.BackColor = defaultColor
    End Sub

    ''' <summary>
    ''' When the pointer is over a child label, the label raises the hover event instead of the
    ''' control, so the same highlight is repeated here.
    ''' </summary>
    Private Sub Label1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseHover
        border.BorderColor = Main.Border.BorderColor
        Me.BackColor = Color.Gray
    End Sub

    Private Sub Label1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseLeave
        Dim defaultColor As Color = Form1.BackColor
        border.BorderColor = defaultColor
        Me.BackColor = defaultColor
    End Sub
End Class
