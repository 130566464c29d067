Public Class Main
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Button4 stays hidden; this borrows its designer grey (145, 145, 145).
        Button1.BackColor = Button4.BackColor
    End Sub

    Private Sub Smart_pad_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Smart_pad.Paint

    End Sub

    Private Sub Main_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Form1.theme()
    End Sub

    ''' <summary>
    ''' Swatch TN saves tN as the first line of theme.css and applies it. The dots run and Wait
    ''' covers the window until Timer1 ends both.
    ''' </summary>
    Private Sub T_Click(sender As System.Object, e As System.EventArgs) Handles T1.Click, T2.Click, T3.Click, T4.Click, T5.Click, T6.Click, T7.Click, T8.Click, T9.Click, T10.Click, T11.Click, T12.Click, T13.Click, T14.Click, T15.Click, T16.Click, T17.Click, T18.Click, T19.Click, T20.Click
        Horizondal1.Timer1.Start()
        Wait.Show()
        System.IO.File.WriteAllText(Application.StartupPath & "/theme.css", CType(sender, Button).Name.ToLower())
        Form1.theme()
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Horizondal1.Timer1.Stop()
        Wait.Close()
    End Sub

    ''' <summary>
    ''' Returns every swatch to its plain border before a theme marks the chosen one.
    ''' </summary>
    Public Sub theme_setter()
        For Each swatch As Button In Panel3.Controls
            swatch.FlatAppearance.BorderSize = 1
            swatch.FlatAppearance.BorderColor = Color.Empty
        Next
    End Sub

    ''' <summary>
    ''' Marks the swatch that has focus, the one theme() selected, as the chosen one.
    ''' </summary>
    Public Sub changer()
        With CType(ActiveControl, Button).FlatAppearance
            .BorderSize = 4
            .BorderColor = Color.White
        End With
    End Sub
End Class
