Imports System.Reflection
Imports Xunit

' One worker thread: the program's default forms belong to the thread that made them.
<Assembly: CollectionBehavior(MaxParallelThreads:=1)>

Public Class KeyboardTests
    Implements IDisposable

    Private ReadOnly Forms As Global.Keyboard.My.MyProject.MyForms = Global.Keyboard.My.MyProject.Forms

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Setting each default form to Nothing disposes it, so the next test gets new windows from
        ' My.Forms.
        Forms.options_window = Nothing
        Forms.Message_window = Nothing
        Forms.Form1 = Nothing
        Forms.Welcome_screen = Nothing
    End Sub

    Private Shared Sub Raise(target As Control, method As String, e As EventArgs)
        ' Calls Control's protected On method by name. Reflection dispatches to any override, so
        ' the form reacts as it would to a real mouse message.
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    ''' <summary>
    ''' Presses the button captioned caption on the next modal dialog to open.
    ''' </summary>
    Private Shared Sub Answer(caption As String)
        ' ShowDialog blocks the test thread until the dialog closes, so the answer has to be set
        ' up before the click. This timer ticks inside the dialog's modal loop every 20 ms until
        ' it finds a modal form. It then disposes itself so that it answers only that one dialog.
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   ButtonOf(dialog, caption).PerformClick()
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function ButtonOf(parent As Control, caption As String) As Button
        For Each child As Control In parent.Controls
            ' A depth-first search that returns the first Button whose Text equals the caption
            ' exactly. If none matches it returns Nothing, and the PerformClick in the tick then
            ' throws.
            Dim found = If(TypeOf child Is Button AndAlso child.Text = caption, DirectCast(child, Button), ButtonOf(child, caption))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Shared Sub PumpUntil(done As Func(Of Boolean))
        Dim watch = Stopwatch.StartNew()
        While Not done() AndAlso watch.ElapsedMilliseconds < 10000
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        End While
    End Sub

    <Fact>
    Public Sub The_welcome_screen_opens_Form1_with_its_message_window()
        Dim welcome = Forms.Welcome_screen
        ' Shortens the welcome delay so that the first tick comes within the pump's time limit.
        welcome.Timer1.Interval = 10
        welcome.Show()
        ' Form1_Shown opens Message_window, so once that window is visible Form1 has been shown.
        PumpUntil(Function() Forms.Message_window.Visible)
        Assert.True(Forms.Form1.Visible)
        Assert.False(welcome.Visible)
        ' Form1_Shown passes itself to Show, which makes it the owner.
        Assert.Same(Forms.Form1, Forms.Message_window.Owner)
    End Sub

    <Fact>
    Public Sub Closing_Form1_closes_its_message_window_and_the_hidden_welcome_screen()
        Forms.Welcome_screen.Show()
        ' Showing and then hiding the welcome screen leaves it in the state its timer tick leaves
        ' it in.
        Forms.Welcome_screen.Hide()
        Forms.Form1.Show()
        PumpUntil(Function() Forms.Message_window.Visible)
        Forms.Form1.Close()
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Copy_Cut_and_Paste_act_on_the_selection_and_skip_an_empty_one()
        Dim text = Forms.Form1.TextBox1
        Dim options = Forms.options_window
        options.Show()
        text.Text = "hello world"
        Clipboard.SetText("before")
        ' With an empty selection at index 3, both copy and cut must leave the clipboard and the
        ' text as they were.
        text.Select(3, 0)
        options.Button1.PerformClick()
        options.Button3.PerformClick()
        Assert.Equal("before", Clipboard.GetText())
        Assert.Equal("hello world", text.Text)

        text.Select(0, 5)
        options.Button1.PerformClick()
        Assert.Equal("hello", Clipboard.GetText())
        Assert.Equal("hello world", text.Text)

        text.Select(6, 5)
        options.Button3.PerformClick()
        Assert.Equal("world", Clipboard.GetText())
        Assert.Equal("hello ", text.Text)

        text.Select(0, 0)
        options.Button4.PerformClick()
        ' Pasting "world" at index 0 gives "worldhello ". Selecting 6 characters from index 5
        ' covers "hello ", and pasting over it gives "worldworld".
        Assert.Equal("worldhello ", text.Text)
        text.Select(5, 6)
        options.Button4.PerformClick()
        Assert.Equal("worldworld", text.Text)
    End Sub

    <Fact>
    Public Sub The_message_window_stands_at_half_of_Form1s_position()
        ' Worked example: Form1 at (400, 300) should put Message_window at (200, 150).
        Forms.Form1.Location = New Point(400, 300)
        Forms.Message_window.Show()
        Assert.Equal(New Point(200, 150), Forms.Message_window.DesktopLocation)
    End Sub

    <Fact>
    Public Sub The_options_panel_drags_by_the_pointers_travel()
        Dim options = Forms.options_window
        options.Show()
        Dim start = options.Location
        Dim press = New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        Cursor.Position = options.PointToScreen(press.Location)
        Raise(options, "OnMouseDown", press)
        Cursor.Position = Cursor.Position + New Size(25, -15)
        Raise(options, "OnMouseMove", press)
        Raise(options, "OnMouseUp", press)
        ' After MouseUp the pointer moves a further (40, 40), and the panel must stay at start
        ' plus (25, -15).
        Cursor.Position = Cursor.Position + New Size(40, 40)
        Raise(options, "OnMouseMove", press)
        Assert.Equal(start + New Size(25, -15), options.Location)
    End Sub

    <Fact>
    Public Sub Text_colour_and_Text_size_apply_on_OK_and_leave_the_text_on_Cancel()
        Dim text = Forms.Form1.TextBox1
        Dim options = Forms.options_window
        options.Show()
        Dim font = text.Font
        options.ColorDialog1.Color = Color.Red
        options.FontDialog1.Font = New Font(font.FontFamily, 20)
        ' The answers are queued before each click, because the click blocks inside ShowDialog.
        Answer("Cancel")
        options.Button2.PerformClick()
        Answer("Cancel")
        options.Button7.PerformClick()
        Assert.NotEqual(Color.Red, text.ForeColor)
        ' On Cancel the box must keep the very Font object it had before, not just an equal one.
        Assert.Same(font, text.Font)

        Answer("OK")
        options.Button2.PerformClick()
        Answer("OK")
        options.Button7.PerformClick()
        ' The colours are compared by ARGB because Color.Red is a named colour, and Color equality
        ' also compares that name.
        Assert.Equal(Color.Red.ToArgb(), text.ForeColor.ToArgb())
        Assert.Equal(20, text.Font.Size)
    End Sub
End Class
