''' <summary>
''' On load, the form puts its top-left corner at Main's current location, so it opens over Main.
''' </summary>
Public Class Wait

    Private Sub Wait_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Location = Main.Location
    End Sub
End Class
