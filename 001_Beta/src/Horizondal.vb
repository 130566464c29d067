''' <summary>
''' Runs a repeating, timer-driven animation in which six controls slide right across the form along
''' p6's row. On each tick, the field i selects a phase. First p6 moves 4 pixels per tick until it
''' reaches x 250. Then p5 through p1 appear one at a time, and each advances until it is within 12
''' pixels of the one ahead. Next, p6 through p1 move on in turn, and each is hidden and returned to
''' its matching Label's location as it passes thresholds from 450 down to 400.
''' </summary>
Public Class Horizondal
    ''' <summary>
    ''' Animation phase, 0 to 11, starting at 0 by default.
    ''' </summary>
    Dim i As Integer
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If (i = 0) Then
            p6.Location = New Point(p6.Location.X + 4, p6.Location.Y)
            p6.Visible = True
            If (p6.Location.X >= 250) Then
                i = 1
                p5.Visible = True
            End If
        End If
        ' The checks are separate Ifs, not ElseIf, so a phase set above is acted on within the
        ' same tick.
        If (i = 1) Then
            ' Every move reuses p6's Y so the chain stays on one row.
            p5.Location = New Point(p5.Location.X + 4, p6.Location.Y)
            ' For example, with p6 at 252, p5 stops once it reaches 240.
            If (p5.Location.X >= p6.Location.X - 12) Then
                i = 2
                p4.Visible = True
            End If
        End If
        If (i = 2) Then
            p4.Location = New Point(p4.Location.X + 4, p6.Location.Y)
            If (p4.Location.X >= p5.Location.X - 12) Then
                i = 3
                p3.Visible = True
            End If
        End If
        If (i = 3) Then
            p3.Location = New Point(p3.Location.X + 4, p6.Location.Y)
            If (p3.Location.X >= p4.Location.X - 12) Then
                i = 4
                p2.Visible = True
            End If
        End If
        If (i = 4) Then
            p2.Location = New Point(p2.Location.X + 4, p6.Location.Y)
            If (p2.Location.X >= p3.Location.X - 12) Then
                i = 5
                p1.Visible = True
            End If
        End If
        If (i = 5) Then
            p1.Location = New Point(p1.Location.X + 4, p6.Location.Y)
            If (p1.Location.X >= p2.Location.X - 12) Then
                i = 6
            End If
        End If
        If (i = 6) Then
            p6.Location = New Point(p6.Location.X + 4, p6.Location.Y)
            If (p6.Location.X >= 450) Then
                p6.Visible = False
                ' The control stays hidden at its start point until phase 0 shows it again.
                p6.Location = Label6.Location
                i = 7
            End If
        End If
        If (i = 7) Then
            p5.Location = New Point(p5.Location.X + 4, p6.Location.Y)
            If (p5.Location.X >= 440) Then
                p5.Visible = False
                p5.Location = Label5.Location
                i = 8
            End If
        End If
        If (i = 8) Then
            p4.Location = New Point(p4.Location.X + 4, p6.Location.Y)
            If (p4.Location.X >= 430) Then
                p4.Visible = False
                p4.Location = Label4.Location
                i = 9
            End If
        End If
        If (i = 9) Then
            p3.Location = New Point(p3.Location.X + 4, p6.Location.Y)
            If (p3.Location.X >= 420) Then
                p3.Visible = False
                p3.Location = Label3.Location
                i = 10
            End If
        End If
        If (i = 10) Then
            p2.Location = New Point(p2.Location.X + 4, p6.Location.Y)
            If (p2.Location.X >= 410) Then
                p2.Visible = False
                p2.Location = Label2.Location
                i = 11
            End If
        End If
        If (i = 11) Then
            p1.Location = New Point(p1.Location.X + 4, p6.Location.Y)
            If (p1.Location.X >= 400) Then
                p1.Visible = False
                p1.Location = Label1.Location
                ' Phase 0 sits above this block, so the next cycle starts on the following tick.
                i = 0
            End If
        End If
    End Sub
End Class
