''' <summary>
''' The text window that options_window acts on.
''' </summary>
Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        options_window.Show()
    End Sub

    ''' <summary>
    ''' Message_window places itself from this form's position, so it is shown once this form is
    ''' placed. Owned by this form, it stays above it.
    ''' </summary>
    Private Sub Form1_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Message_window.Show(Me)
    End Sub

    ''' <summary>
    ''' Closing the hidden main form ends the program. Mono keeps owned forms open when their
    ''' owner closes, so Message_window is closed here too.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Message_window.Close()
        Welcome_screen.Close()
    End Sub
End Class
