' A startup form that shows the local machine's name, colours its border from a saved theme and
' can be dragged by its Border control. After Timer1 has ticked 100 times, it shows the Main form
' and hides itself. The saved theme is the first line of theme.css in the application's startup
' folder, holding a key "t1" through "t20". Each key selects one of Main's swatch controls T1 to
' T20, whose BackColor supplies the colour. theme_form1 applies that colour only to this form,
' while theme applies it here and across Main's controls and then calls Main's theme_setter and
' changer. The three Border mouse handlers share the drag flag and the two offset fields.
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' Tick counter for Timer1; it starts at 0 as a field default and nothing here resets it, so
    ''' the hand-off to Main happens once per form instance.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' True only between a mouse press and its release on Border; Border_MouseMove moves the form
    ''' only while this is set.
    ''' </summary>
    Dim drag As Boolean
    ''' <summary>
    ''' Horizontal distance, in screen pixels, from the form's left edge to the cursor at the moment
    ''' of the press; it stays constant during the drag so the grabbed point stays under the cursor.
    ''' </summary>
    Dim mousex As Integer
    ''' <summary>
    ''' The same offset for the vertical axis, measured from the form's top edge.
    ''' </summary>
    Dim mousey As Integer
    ''' <summary>
    ''' Load order: show the machine name, take focus, then colour the border so the form appears
    ''' already themed.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strComputer As String
        ' My.Computer.Name gives the local computer's name.
        strComputer = My.Computer.Name
        ' Pc_name is set once here and not refreshed afterwards.
        Pc_name.Text = strComputer
        ' Activates this form so it has focus while it is on screen.
        Me.Select()
        ' Reads theme.css at load; if the file is missing from the startup folder, the exception
        ' from opening it surfaces here.
        theme_form1()
    End Sub


    Private Sub Border_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Border.Click

    End Sub

    ''' <summary>
    ''' Each tick adds one, so the delay before Main appears is 100 times Timer1's Interval; for
    ''' example, a 50 ms interval would give 5 seconds.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        i += 1
        ' An equality test is enough because the timer is stopped in the same branch, so i never
        ' counts past 100 while ticking.
        If i = 100 Then
            ' Main is reached through its default form instance and is shown before this form is
            ' hidden.
            Main.Show()

            Timer1.Stop()
            ' Hide keeps this form alive rather than closing it, so its fields and its public
            ' theme method stay usable afterwards.
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Offsets use Cursor.Position, in screen coordinates, rather than e.X and e.Y, which are
    ''' relative to Border and would shift as the form moves under the cursor.
    ''' </summary>
    Private Sub Border_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Border.MouseDown
        drag = True
        ' Example: with the form's Left at 200 and the cursor at screen X 250, mousex becomes 50.
        mousex = Windows.Forms.Cursor.Position.X - Me.Left
        mousey = Windows.Forms.Cursor.Position.Y - Me.Top
    End Sub

    ''' <summary>
    ''' This fires on every move over Border; without the drag check, hovering alone would move the
    ''' window.
    ''' </summary>
    Private Sub Border_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Border.MouseMove
        If drag Then
            Me.Top = Windows.Forms.Cursor.Position.Y - mousey
            ' Subtracting the stored offset keeps the grab point fixed: continuing the example,
            ' cursor X 300 minus 50 puts Left at 250, a 50-pixel move matching the cursor's.
            Me.Left = Windows.Forms.Cursor.Position.X - mousex
        End If
    End Sub

    ''' <summary>
    ''' Clearing the flag ends the drag; a release outside Border still arrives here because
    ''' WinForms gives mouse capture to the control that received the press.
    ''' </summary>
    Private Sub Border_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Border.MouseUp
        drag = False
    End Sub

    ''' <summary>
    ''' Applies the saved theme to this form and to Main in one pass. The first line of theme.css is
    ''' compared against "t1" to "t20" in twenty separate If blocks. They are not chained with
    ''' ElseIf, so every comparison runs, but since the keys differ, at most one block executes. An
    ''' empty file (ReadLine returns Nothing) or any other text matches no block and leaves every
    ''' colour unchanged. The blocks differ only in the swatch Tn they read, so a change to what a
    ''' theme touches has to be made in all twenty and mirrored in theme_form1.
    ''' </summary>
    Public Sub theme()
        Dim path As String = Application.StartupPath
        ' The reader stays open for the whole method and is closed only after the matched block,
        ' if any, has finished.
        Dim oREader As System.IO.StreamReader
        'theme'
        oREader = New System.IO.StreamReader(path & "/theme.css")
        Dim theme_s As String
        ' Only the first line is read; anything after it in theme.css is ignored.
        theme_s = oREader.ReadLine
        ' Example: a first line of "t3" skips this block and the next, runs the t3 block, then
        ' tests and skips the remaining seventeen.
        If theme_s = "t1" Then
            ' This form's border is coloured first because the lines below copy
            ' Border.BorderColor, not T1.BackColor, onto Main's controls; moving this line later
            ' would paint them with the previous theme's colour.
            Border.BorderColor = Main.T1.BackColor
            ' Called before the colour assignments below, so any of these same properties it sets
            ' on Main are then overwritten with the selected swatch's colour.
            Main.theme_setter()
            Main.Button1.BackColor = Main.T1.BackColor
            Main.Border.BorderColor = Main.T1.BackColor
            ' The six fill colours p1 to p6 on Main's Horizondal1 all receive the same colour.
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            ' Only the hover background of these three flat buttons is themed; their normal back
            ' colour is left alone, unlike Button1's.
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            ' Moves focus to the chosen swatch on Main, so changer runs with that swatch focused.
            Main.T1.Select()
            ' The last step of the branch, run after every colour has been assigned.
            Main.changer()
        End If
        'theme2'
        If theme_s = "t2" Then
            ' The same sequence as the t1 block, reading swatch T2; the order of steps matters
            ' here for the same reasons.
            Border.BorderColor = Main.T2.BackColor
            Main.theme_setter()

            Main.Button1.BackColor = Main.T2.BackColor
            Main.Border.BorderColor = Main.T2.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T2.Select()
            Main.changer()


        End If
        'theme3'
        If theme_s = "t3" Then
            Border.BorderColor = Main.T3.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T3.BackColor
            Main.Border.BorderColor = Main.T3.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T3.Select()
            Main.changer()
        End If

        'theme4'
        If theme_s = "t4" Then
            Border.BorderColor = Main.T4.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T4.BackColor
            Main.Border.BorderColor = Main.T4.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T4.Select()
            Main.changer()
        End If
        'theme5'
        If theme_s = "t5" Then
            Border.BorderColor = Main.T5.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T5.BackColor
            Main.Border.BorderColor = Main.T5.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T5.Select()
            Main.changer()
        End If
        'theme6'
        If theme_s = "t6" Then
            Border.BorderColor = Main.T6.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T6.BackColor
            Main.Border.BorderColor = Main.T6.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T6.Select()
            Main.changer()
        End If
        'theme7'
        If theme_s = "t7" Then
            Border.BorderColor = Main.T7.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T7.BackColor
            Main.Border.BorderColor = Main.T7.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T7.Select()
            Main.changer()
        End If
        'theme8'
        If theme_s = "t8" Then
            Border.BorderColor = Main.T8.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T8.BackColor
            Main.Border.BorderColor = Main.T8.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T8.Select()
            Main.changer()
        End If
        'theme9'
        If theme_s = "t9" Then
            Border.BorderColor = Main.T9.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T9.BackColor
            Main.Border.BorderColor = Main.T9.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T9.Select()
            Main.changer()
        End If
        'theme10'
        If theme_s = "t10" Then
            Border.BorderColor = Main.T10.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T10.BackColor
            Main.Border.BorderColor = Main.T10.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T10.Select()
            Main.changer()
        End If
        'theme11'
        If theme_s = "t11" Then
            Border.BorderColor = Main.T11.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T11.BackColor
            Main.Border.BorderColor = Main.T11.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T11.Select()
            Main.changer()
        End If
        'theme12'
        If theme_s = "t12" Then
            Border.BorderColor = Main.T12.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T12.BackColor
            Main.Border.BorderColor = Main.T12.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T12.Select()
            Main.changer()
        End If
        'theme13'
        If theme_s = "t13" Then
            Border.BorderColor = Main.T13.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T13.BackColor
            Main.Border.BorderColor = Main.T13.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T13.Select()
            Main.changer()
        End If
        'theme14'
        If theme_s = "t14" Then
            Border.BorderColor = Main.T14.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T14.BackColor
            Main.Border.BorderColor = Main.T14.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T14.Select()
            Main.changer()
        End If
        'theme15'
        If theme_s = "t15" Then
            Border.BorderColor = Main.T15.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T15.BackColor
            Main.Border.BorderColor = Main.T15.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T15.Select()
            Main.changer()
        End If
        'theme16'
        If theme_s = "t16" Then
            Border.BorderColor = Main.T16.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T16.BackColor
            Main.Border.BorderColor = Main.T16.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T16.Select()
            Main.changer()
        End If
        'theme17'
        If theme_s = "t17" Then
            Border.BorderColor = Main.T17.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T17.BackColor
            Main.Border.BorderColor = Main.T17.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T17.Select()
            Main.changer()
        End If
        'theme18'
        If theme_s = "t18" Then
            Border.BorderColor = Main.T18.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T18.BackColor
            Main.Border.BorderColor = Main.T18.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T18.Select()
            Main.changer()
        End If
        'theme19'
        If theme_s = "t19" Then
            Border.BorderColor = Main.T19.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T19.BackColor
            Main.Border.BorderColor = Main.T19.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T19.Select()
            Main.changer()
        End If
        'theme20'
        If theme_s = "t20" Then
            ' The highest key handled; a key such as t21 would need its own block here, a matching
            ' T21 swatch on Main, and a line in theme_form1.
            Border.BorderColor = Main.T20.BackColor
            Main.theme_setter()
            Main.Button1.BackColor = Main.T20.BackColor
            Main.Border.BorderColor = Main.T20.BackColor
            Main.Horizondal1.p1.FillColor = Border.BorderColor
            Main.Horizondal1.p2.FillColor = Border.BorderColor
            Main.Horizondal1.p3.FillColor = Border.BorderColor
            Main.Horizondal1.p4.FillColor = Border.BorderColor
            Main.Horizondal1.p5.FillColor = Border.BorderColor
            Main.Horizondal1.p6.FillColor = Border.BorderColor
            Main.Button5.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button3.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.Button2.FlatAppearance.MouseOverBackColor = Border.BorderColor
            Main.T20.Select()
            Main.changer()
        End If
        ' Closing after all blocks releases theme.css so the file is not left open by this method.
        oREader.Close()

    End Sub
    ''' <summary>
    ''' Colours only this form's Border from the saved key. Apart from reading swatch colours, it
    ''' touches nothing on Main and calls neither theme_setter nor changer, which is why Load uses
    ''' it when only this form needs its look.
    ''' </summary>
    Public Sub theme_form1()
        Dim objread As System.IO.StreamReader
        ' Same file and path as theme, theme.css under Application.StartupPath; a missing file
        ' makes this constructor throw.
        objread = New System.IO.StreamReader(Application.StartupPath & "/theme.css")
        Dim Mytheme As String
        Mytheme = objread.ReadLine
        ' Closed straight after the single read, since only the key is needed; the comparisons
        ' below work on the string alone.
        objread.Close()

        ' Reading Main.Tn goes through Main's default instance, which is created on first access
        ' if it does not already exist, so the swatch colours are available before Main is shown.
        If Mytheme = "t1" Then
            Border.BorderColor = Main.T1.BackColor
        End If
        If Mytheme = "t2" Then
            Border.BorderColor = Main.T2.BackColor
        End If
        If Mytheme = "t3" Then
            Border.BorderColor = Main.T3.BackColor
        End If
        If Mytheme = "t4" Then
            Border.BorderColor = Main.T4.BackColor
        End If
        If Mytheme = "t5" Then
            Border.BorderColor = Main.T5.BackColor
        End If
        If Mytheme = "t6" Then
            Border.BorderColor = Main.T6.BackColor
        End If
        If Mytheme = "t7" Then
            Border.BorderColor = Main.T7.BackColor
        End If
        If Mytheme = "t8" Then
            Border.BorderColor = Main.T8.BackColor
        End If
        If Mytheme = "t9" Then
            Border.BorderColor = Main.T9.BackColor
        End If
        If Mytheme = "t10" Then
            Border.BorderColor = Main.T10.BackColor
        End If

        ' Keys t1 to t20 map one-to-one onto swatches T1 to T20; an unknown key or an empty file
        ' leaves Border at the colour it already had.
        If Mytheme = "t11" Then
            Border.BorderColor = Main.T11.BackColor
        End If
        If Mytheme = "t12" Then
            Border.BorderColor = Main.T12.BackColor
        End If
        If Mytheme = "t13" Then
            Border.BorderColor = Main.T13.BackColor
        End If
        If Mytheme = "t14" Then
            Border.BorderColor = Main.T14.BackColor
        End If
        If Mytheme = "t15" Then
            Border.BorderColor = Main.T15.BackColor
        End If
        If Mytheme = "t16" Then
            Border.BorderColor = Main.T16.BackColor
        End If
        If Mytheme = "t17" Then
            Border.BorderColor = Main.T17.BackColor
        End If
        If Mytheme = "t18" Then
            Border.BorderColor = Main.T18.BackColor
        End If
        If Mytheme = "t19" Then
            Border.BorderColor = Main.T19.BackColor
        End If
        ' t20 is the last key recognised; this mapping has to stay in step with the blocks in
        ' theme, or the two methods would colour this form differently.
        If Mytheme = "t20" Then
            Border.BorderColor = Main.T20.BackColor
        End If

    End Sub


    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub
End Class
