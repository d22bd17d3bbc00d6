''' <summary>
''' Checks the main window and the ways out of it, driving the forms with UiTest's Click, Tick and
''' Raise instead of real input. Each test reaches the program's default forms through App.Forms and
''' shows Main first. From there it follows buttons to the timer (Form1), the stopwatch, help and
''' the quit question, asserting visibility and text. UiTest's Dispose clears every default instance
''' and the skin file, so each test starts with a new Main.
''' </summary>
Public Class MainTests
    Inherits UiTest

    <Fact>
    Public Sub Main_shows_the_time_and_takes_the_skin_from_the_last_line_of_the_skin_file()
        ' Two lines are written so that the assertion can tell the last line apart from the first.
        IO.File.WriteAllText(SkinFile, "Skin1" & vbCrLf & "Skin2")
        Dim main = App.Forms.Main
        main.Show()

        Assert.Equal("Skin2", main.TextBox1.Text)
        ' With a skin set, the clock uses the short time format, and a tick must keep that format.
        Assert.Equal(Date.Now.ToShortTimeString(), main.Label1.Text)
        Tick(main.Timer1)
        Assert.Equal(Date.Now.ToShortTimeString(), main.Label1.Text)
    End Sub

    <Fact>
    Public Sub An_absent_or_empty_skin_file_gives_a_blank_skin_and_the_long_time()
        ' Nothing means no skin file at all, since Dispose deleted it; the empty string writes an
        ' empty file.
        For Each skin In {Nothing, ""}
            If skin IsNot Nothing Then IO.File.WriteAllText(SkinFile, skin)
            Dim main = App.Forms.Main
            main.Show()
            Assert.Equal("", main.TextBox1.Text)
            ' Parsing the label and formatting it again with ToLongTimeString matches only when
            ' the label is in long format, whatever the time is.
            Assert.Equal(Date.Parse(main.Label1.Text).ToLongTimeString(), main.Label1.Text)
            Tick(main.Timer1)
            ' The two-second range allows for the clock moving between the tick and this check.
            Assert.InRange(Date.Parse(main.Label1.Text), Date.Now.AddSeconds(-2), Date.Now)
            Assert.Equal(Date.Parse(main.Label1.Text).ToLongTimeString(), main.Label1.Text)
            ' Disposing lets the second pass get a new default Main, which reads the skin file
            ' again.
            main.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub The_right_button_opens_the_timer()
        Dim main = App.Forms.Main
        main.Show()
        Click(main.btnTimer)
        Assert.False(main.Visible)
        Assert.True(App.Forms.Form1.Visible)
    End Sub

    <Fact>
    Public Sub The_left_button_opens_the_stopwatch()
        Dim main = App.Forms.Main
        main.Show()
        Click(main.btnStopWatch)
        Assert.False(main.Visible)
        Assert.True(App.Forms.Stopwatch.Visible)
    End Sub

    <Fact>
    Public Sub Back_shows_main_again_while_the_count_goes_on()
        Dim main = App.Forms.Main
        main.Show()
        Click(main.btnTimer)
        Dim timer = App.Forms.Form1
        timer.NumericUpDown1.Value = 1
        Click(timer.imgStart)
        ' PictureBox3 is the back control, and the count must keep running while the timer window
        ' is hidden.
        Click(timer.PictureBox3)
        Assert.False(timer.Visible)
        Assert.True(main.Visible)
        Assert.True(timer.Timer1.Enabled)

        Click(main.btnStopWatch)
        Dim stopwatch = App.Forms.Stopwatch
        Click(stopwatch.imgStart)
        Click(stopwatch.PictureBox3)
        Assert.False(stopwatch.Visible)
        Assert.True(main.Visible)
        Assert.True(stopwatch.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub Help_opens_the_help_window_from_each_window()
        App.Forms.Main.Show()
        For Each window As Form In {App.Forms.Main, App.Forms.Form1, App.Forms.Stopwatch}
            window.Show()
            ' Controls("pbxHelp") finds a direct child by name, so each of the three windows needs
            ' a help control with exactly that name.
            Click(window.Controls("pbxHelp"))
            Dim help = App.Forms.AboutHelp
            Assert.True(help.Visible)
            Click(help.btnOK)
            Assert.False(help.Visible)
        Next
    End Sub

    <Fact>
    Public Sub Close_asks_first_and_No_keeps_the_program_running()
        App.Forms.Main.Show()
        For Each window As Form In {App.Forms.Main, App.Forms.Form1, App.Forms.Stopwatch}
            window.Show()
            ' Each window also needs a direct child named imgClose, and after No it must still be
            ' visible.
            Click(window.Controls("imgClose"))
            Dim quit = App.Forms.Quit
            Assert.True(quit.Visible)
            Click(quit.btnNo)
            Assert.False(quit.Visible)
            Assert.True(window.Visible)
        Next
    End Sub

    <Fact>
    Public Sub Yes_on_the_quit_question_ends_the_program_hidden_windows_included()
        Dim main = App.Forms.Main
        main.Show()
        Click(main.btnTimer)
        ' The quit starts from the timer while Main is hidden, so Yes must end the program without
        ' Main being visible.
        Click(App.Forms.Form1.imgClose)
        Click(App.Forms.Quit.btnYes)
        Assert.True(main.IsDisposed)
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Public Sub Minimize_minimizes_each_window()
        ' The windows stay off screen: without a window manager, X keeps a shown window Normal.
        For Each window As Form In {App.Forms.Main, App.Forms.Form1, App.Forms.Stopwatch, App.Forms.Sound}
            ' Sound is in the list, so it too needs a direct child named imgMinimize.
            Click(window.Controls("imgMinimize"))
            Assert.Equal(FormWindowState.Minimized, window.WindowState)
        Next
    End Sub

    <Fact>
    Public Sub Hovering_swaps_the_picture_and_leaving_swaps_it_back()
        Dim main = App.Forms.Main
        main.Show()
        Dim normal = main.imgMinimize.Image
        ' Raise calls the protected OnMouseEnter directly, because no pointer moves over the
        ' control.
        Raise(main.imgMinimize, "OnMouseEnter")
        Dim hover = main.imgMinimize.Image
        Assert.NotSame(normal, hover)
        Raise(main.imgMinimize, "OnMouseLeave")
        ' NotSame only checks that a different Image object is set back, not that it equals the
        ' first one.
        Assert.NotSame(hover, main.imgMinimize.Image)
    End Sub

End Class
