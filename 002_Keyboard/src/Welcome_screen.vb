''' <summary>
''' Start form. Timer1's first tick, two seconds in, shows Form1 and hides this screen, which stays
''' the main form until Form1 closes it.
''' </summary>
Public Class Welcome_screen
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Form1.Show()
        Me.Hide()
    End Sub
End Class
