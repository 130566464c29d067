''' <summary>
''' Acts as a minimize button for the Main form: clicking Label1 minimizes Main, hovering over
''' Label1 highlights this control, and leaving it restores Main's colours.
''' </summary>
Public Class min
    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        Main.WindowState = FormWindowState.Minimized
    End Sub


    Private Sub border_MouseLeave(sender As System.Object, e As System.EventArgs) Handles border.MouseLeave

    End Sub

    Private Sub border_MouseHover(sender As System.Object, e As System.EventArgs) Handles border.MouseHover

    End Sub

    Private Sub border_LostFocus(sender As System.Object, e As System.EventArgs) Handles border.LostFocus

    End Sub

    Private Sub Label1_MouseHover(sender As System.Object, e As System.EventArgs) Handles Label1.MouseHover
        ' Uses Main's own border colour so the highlight matches the window frame.
        border.BorderColor = Main.Border.BorderColor
        Me.BackColor = Color.Gray

    End Sub

    Private Sub Label1_MouseLeave(sender As System.Object, e As System.EventArgs) Handles Label1.MouseLeave
        ' Giving the border Main's background colour makes the outline blend into the window, so
        ' it disappears.
        border.BorderColor = Main.BackColor
        Me.BackColor = Main.BackColor
    End Sub



End Class
