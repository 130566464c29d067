Public Class Panel
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Button4 stays hidden; this borrows its designer grey (145, 145, 145).
        Button1.BackColor = Button4.BackColor
    End Sub

    Private Sub Translator_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Smart_pad.Paint

    End Sub
End Class
