Imports System.IO
Imports System.Reflection
Imports Xunit

' One worker thread: the program's default forms belong to the thread that made them.
<Assembly: CollectionBehavior(MaxParallelThreads:=1)>

Public Class BetaTests
    Implements IDisposable

    ''' <summary>
    ''' The default-instance collection of Visual Basic's My.Forms. Reading a property such as
    ''' Forms.Main builds that form the first time, and builds it again after it has been disposed,
    ''' so every test gets a new form once Dispose has cleared the old ones.
    ''' </summary>
    Private ReadOnly Forms As Global.Beta.My.MyProject.MyForms = Global.Beta.My.MyProject.Forms
    Private ReadOnly ThemeFile As String = Application.StartupPath & "/theme.css"

    ''' <summary>
    ''' xUnit makes a new class instance for each test and disposes it afterwards. Setting a default
    ''' form to Nothing disposes that form, so no theme, position or timer state carries over into
    ''' the next test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Wait = Nothing
        Forms.Main = Nothing
        Forms.Form1 = Nothing
    End Sub

    ''' <summary>
    ''' Calls a private instance handler by name, as the designer's Handles wiring would. The target
    ''' is passed as the sender, and EventArgs.Empty is used when no arguments are given. A wrong
    ''' name makes GetMethod return Nothing, and the Invoke then throws.
    ''' </summary>
    Private Shared Sub Handle(target As Object, handler As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {target, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Pumps the message loop so that form timers can tick while the test waits. It gives up
    ''' silently after ten seconds and leaves the following asserts to report the failure.
    ''' </summary>
    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim watch = Stopwatch.StartNew()
        While Not done() AndAlso watch.ElapsedMilliseconds < 10000
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    ''' <summary>
    ''' Names of the swatches whose border is not the plain width of 1 that theme_setter restores.
    ''' After a theme is applied, exactly the chosen swatch should be in this list.
    ''' </summary>
    Private Function Marked() As String()
        Return Forms.Main.Panel3.Controls.Cast(Of Button)().Where(Function(b) b.FlatAppearance.BorderSize <> 1).Select(Function(b) b.Name).ToArray()
    End Function

    ''' <summary>
    ''' Each place that takes the theme colour: Main's Button1, the Border shape on both Main and
    ''' Form1, the six dots, and the hover colour of three buttons.
    ''' </summary>
    Private Sub AssertAccent(colour As Color)
        Dim main = Forms.Main
        Assert.Equal(colour, main.Button1.BackColor)
        Assert.Equal(colour, main.Border.BorderColor)
        Assert.Equal(colour, Forms.Form1.Border.BorderColor)
        For Each dot In {main.Horizondal1.p1, main.Horizondal1.p2, main.Horizondal1.p3, main.Horizondal1.p4, main.Horizondal1.p5, main.Horizondal1.p6}
            Assert.Equal(colour, dot.FillColor)
        Next
        For Each b In {main.Button2, main.Button3, main.Button5}
            Assert.Equal(colour, b.FlatAppearance.MouseOverBackColor)
        Next
    End Sub

    <Fact>
    Public Sub Splash_names_the_machine_takes_the_saved_border_and_opens_Main_on_its_hundredth_tick()
        ' The trailing line feed checks that only the first line of the file counts as the theme
        ' name.
        File.WriteAllText(ThemeFile, "t5" & vbLf)
        Dim splash = Forms.Form1
        splash.Show()
        ' Stops the real timer so that only the hand-made ticks below advance the splash. After 99
        ' ticks Main must still be hidden, and the hundredth tick must show Main and hide the
        ' splash.
        splash.Timer1.Stop()
        Assert.Equal(Environment.MachineName, splash.Pc_name.Text)
        Assert.Equal(Forms.Main.T5.BackColor, splash.Border.BorderColor)
        For tick = 1 To 99
            Handle(splash, "Timer1_Tick")
        Next
        Assert.False(Forms.Main.Visible)
        Handle(splash, "Timer1_Tick")
        Assert.True(Forms.Main.Visible)
        Assert.False(splash.Visible)
    End Sub

    <Fact>
    Public Sub Splash_drags_by_the_pointer_travel_from_its_border()
        File.WriteAllText(ThemeFile, "t1")
        Dim splash = Forms.Form1
        splash.Show()
        Dim start = splash.Location
        Dim container = splash.ShapeContainer1
        Dim press = New MouseEventArgs(MouseButtons.Left, 1, 300, 60, 0)
        ' Drag handlers can read Cursor.Position, so the pointer is placed on the press point in
        ' screen coordinates before the press. Moving it by (30, 20) should move the form by the
        ' same amount.
        Cursor.Position = container.PointToScreen(press.Location)
        Handle(splash, "Border_MouseDown", press)
        Cursor.Position = Cursor.Position + New Size(30, 20)
        Handle(splash, "Border_MouseMove", press)
        Handle(splash, "Border_MouseUp", press)
        ' A move that comes after MouseUp must leave the form where the drag put it.
        Handle(splash, "Border_MouseMove", press)
        Assert.Equal(start + New Size(30, 20), splash.Location)
    End Sub

    <Fact>
    Public Sub Main_applies_the_saved_theme_when_it_opens()
        File.WriteAllText(ThemeFile, "t7")
        Forms.Main.Show()
        ' Showing Main runs Main_Load, which calls Form1.theme() with the t7 saved just before.
        AssertAccent(Forms.Main.T7.BackColor)
        Assert.Equal({"T7"}, Marked())
    End Sub

    <Fact>
    Public Sub A_swatch_click_saves_and_applies_its_theme_while_Wait_and_the_dots_run()
        File.WriteAllText(ThemeFile, "t1")
        Dim main = Forms.Main
        main.Show()
        ' Runs T_Click. It writes the lower-cased button name, "t12", to the file and starts both
        ' timers.
        main.T12.PerformClick()
        Assert.Equal("t12", File.ReadAllLines(ThemeFile)(0))
        AssertAccent(main.T12.BackColor)
        Assert.Equal({"T12"}, Marked())
        Assert.True(main.Horizondal1.Timer1.Enabled)
        Assert.True(Forms.Wait.Visible)
        ' Waits for Main.Timer1's first tick, which stops the dots and closes Wait.
        PumpUntil(Function() Not main.Timer1.Enabled)
        Assert.False(main.Horizondal1.Timer1.Enabled)
        ' This checks the open forms rather than Forms.Wait, because reading the default instance
        ' after it closed would build a new, hidden Wait.
        Assert.False(Application.OpenForms.OfType(Of Global.Beta.Wait)().Any())
    End Sub

    <Fact>
    Public Sub A_theme_line_outside_t1_to_t20_or_an_empty_file_leaves_the_colours()
        File.WriteAllText(ThemeFile, "t3")
        Forms.Main.Show()
        Dim colour = Forms.Main.T3.BackColor
        ' Covers a number above the range, an upper-case name and an empty file. Each must keep
        ' the t3 colours applied just before.
        For Each content In {"t21", "T3", ""}
            File.WriteAllText(ThemeFile, content)
            Forms.Form1.theme_form1()
            Forms.Form1.theme()
            AssertAccent(colour)
        Next
    End Sub

    <Fact>
    Public Sub Min_minimises_Main_and_min_and_close_light_up_in_the_theme_colour()
        File.WriteAllText(ThemeFile, "t14")
        Dim main = Forms.Main
        Forms.Form1.theme()
        For Each control As UserControl In {main.Min1, main.Close1}
            ' Min1 and Close1 keep their border shape in the private _border field, which is
            ' reached here by reflection.
            Dim border = CType(control.GetType().GetField("_border", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(control), Microsoft.VisualBasic.PowerPacks.RectangleShape)
            Handle(control, "Label1_MouseHover")
            Assert.Equal(main.T14.BackColor, border.BorderColor)
            Assert.Equal(Color.Gray, control.BackColor)
            Handle(control, "Label1_MouseLeave")
            Assert.Equal(main.BackColor, border.BorderColor)
            Assert.Equal(main.BackColor, control.BackColor)
        Next
        Handle(main.Min1, "Label1_Click")
        Assert.Equal(FormWindowState.Minimized, main.WindowState)
    End Sub

    <Fact>
    Public Sub The_dots_complete_a_cycle_and_return_hidden_to_their_marks()
        ' The control is built but never shown, so only the ticks invoked by hand move it. The
        ' loop ends once stage 0 comes back after stage 11 has been seen, or after 5000 ticks.
        Dim dots As New Global.Beta.Horizondal()
        Dim stage = GetType(Global.Beta.Horizondal).GetField("i", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim seen As New HashSet(Of Integer)
        For tick = 1 To 5000
            Handle(dots, "Timer1_Tick")
            seen.Add(CInt(stage.GetValue(dots)))
            If seen.Contains(11) AndAlso CInt(stage.GetValue(dots)) = 0 Then Exit For
        Next
        ' All twelve stages, 0 through 11, must have occurred, and no others.
        Assert.Equal(Enumerable.Range(0, 12), seen.OrderBy(Function(n) n))
        Dim marks = {dots.Label1, dots.Label2, dots.Label3, dots.Label4, dots.Label5, dots.Label6}
        Dim shapes = {dots.p1, dots.p2, dots.p3, dots.p4, dots.p5, dots.p6}
        For n = 0 To 5
            Assert.False(shapes(n).Visible)
            Assert.Equal(marks(n).Location, shapes(n).Location)
        Next
    End Sub

    <Fact>
    Public Sub Wait_takes_Mains_position()
        File.WriteAllText(ThemeFile, "t1")
        Forms.Main.Show()
        Forms.Main.Location = New Point(40, 30)
        ' Main is moved to (40, 30) first, so Wait must open at that same point.
        Forms.Wait.Show()
        Assert.Equal(New Point(40, 30), Forms.Wait.Location)
    End Sub
End Class
