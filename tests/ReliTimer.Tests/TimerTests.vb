''' <summary>
''' Checks the countdown: the minutes to run, the bar filling one step per tick, the alarm when the
''' bar is full, pause, reset and the warning for zero minutes. As a SoundTest it has a real test
''' sound to point the saved setting at, and Answering answers the boxes the timer opens. Each test
''' opens the timer from Main.
''' </summary>
Public Class TimerTests
    Inherits SoundTest

    Private Function OpenTimer() As ReliTimer.Form1
        App.Forms.Main.Show()
        Click(App.Forms.Main.btnTimer)
        Return App.Forms.Form1
    End Function

    <Fact>
    Public Sub The_bar_fills_a_step_a_second_and_the_alarm_loops_on_the_next_tick_until_OK()
        ' The setting is made before OpenTimer, so the test sound is already saved when the timer
        ' window is created.
        App.Settings.Sound = Wav
        Dim timer = OpenTimer()
        timer.NumericUpDown1.Value = 1
        Click(timer.imgStart)
        ' One minute gives 60 ticks, and none of them may open a box; the alarm only comes on the
        ' tick after the bar is full.
        Assert.Empty(Answering(Sub() Tick(timer.Timer1, 60)))
        Assert.Equal(60, timer.ProgressBar1.Value)
        ' Here the bar's maximum is 60, one step for each second of the chosen minute.
        Assert.Equal(timer.ProgressBar1.Maximum, timer.ProgressBar1.Value)

        ' More than the sound's 16000 bytes reach the card while the box is open: the sound loops.
        Dim boxes = Answering(Sub() Tick(timer.Timer1), ready:=Function() Played() > 16000)
        Assert.Equal({"Time is up!"}, boxes)
        Assert.True(Played() > 16000)
        ' After OK the timer is stopped, and the bar and the minutes are back at zero.
        Assert.False(timer.Timer1.Enabled)
        Assert.Equal(0, timer.ProgressBar1.Value)
        Assert.Equal(0, timer.NumericUpDown1.Value)
    End Sub

    <Fact>
    Public Sub Pause_keeps_the_count_Start_resumes_and_reset_clears_count_bar_and_minutes()
        Dim timer = OpenTimer()
        timer.NumericUpDown1.Value = 1
        Click(timer.imgStart)
        Tick(timer.Timer1, 5)
        Click(timer.imgPause)
        Assert.False(timer.Timer1.Enabled)
        Assert.Equal(5, timer.ProgressBar1.Value)
        Click(timer.imgStart)
        Tick(timer.Timer1)
        Assert.Equal(6, timer.ProgressBar1.Value)

        ' PictureBox2 is reset, which also clears the minutes, so they must be set again before
        ' Start.
        Click(timer.PictureBox2)
        Assert.False(timer.Timer1.Enabled)
        Assert.Equal(0, timer.ProgressBar1.Value)
        Assert.Equal(0, timer.NumericUpDown1.Value)
        timer.NumericUpDown1.Value = 1
        Click(timer.imgStart)
        Tick(timer.Timer1)
        Assert.Equal(1, timer.ProgressBar1.Value)
    End Sub

    <Fact>
    Public Sub Start_with_zero_minutes_warns_and_starts_nothing()
        Dim timer = OpenTimer()
        ' With the default of zero minutes, Start only shows this warning.
        Dim boxes = Answering(Sub() Click(timer.imgStart))
        Assert.Equal({"You must enter a value in the 'Minutes to Run' numeric up-down box!"}, boxes)
        Assert.False(timer.Timer1.Enabled)
    End Sub

End Class
