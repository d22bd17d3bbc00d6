''' <summary>
''' Checks the stopwatch's count by ticking its timer directly, one call for each second, and
''' reading its three labels. Shown joins them in the order hours, minutes, seconds, so the display
''' compares as a single string such as 00:01:00. Each test opens the stopwatch from Main.
''' </summary>
Public Class StopwatchTests
    Inherits UiTest

    Private Function OpenStopwatch() As ReliTimer.Stopwatch
        App.Forms.Main.Show()
        Click(App.Forms.Main.btnStopWatch)
        Return App.Forms.Stopwatch
    End Function

    Private Shared Function Shown(ByVal stopwatch As ReliTimer.Stopwatch) As String
        Return stopwatch.Label4.Text & stopwatch.Label3.Text & stopwatch.Label1.Text
    End Function

    <Fact>
    Public Sub The_stopwatch_counts_seconds_into_minutes_and_pause_keeps_the_count()
        Dim stopwatch = OpenStopwatch()
        Assert.Equal("00:00:00", Shown(stopwatch))
        Click(stopwatch.imgStart)
        ' 7 ticks and then 52 more reach 59, so the 60th tick must carry into the minutes and set
        ' the seconds to zero.
        Tick(stopwatch.Timer1, 7)
        Assert.Equal("00:00:07", Shown(stopwatch))
        Tick(stopwatch.Timer1, 52)
        Assert.Equal("00:00:59", Shown(stopwatch))
        Tick(stopwatch.Timer1)
        Assert.Equal("00:01:00", Shown(stopwatch))

        Click(stopwatch.imgPause)
        Assert.False(stopwatch.Timer1.Enabled)
        Assert.Equal("00:01:00", Shown(stopwatch))
        Click(stopwatch.imgStart)
        Tick(stopwatch.Timer1)
        Assert.Equal("00:01:01", Shown(stopwatch))
    End Sub

    <Fact>
    Public Sub Fifty_nine_minutes_and_fifty_nine_seconds_roll_into_an_hour_and_reset_clears_all_three()
        Dim stopwatch = OpenStopwatch()
        Click(stopwatch.imgStart)
        ' 3599 ticks is 59 minutes 59 seconds, and one more rolls both into an hour.
        Tick(stopwatch.Timer1, 3599)
        Assert.Equal("00:59:59", Shown(stopwatch))
        Tick(stopwatch.Timer1)
        Assert.Equal("01:00:00", Shown(stopwatch))
        ' 61 extra ticks leave the seconds and minutes non-zero, so the reset check covers all
        ' three labels.
        Tick(stopwatch.Timer1, 61)

        ' PictureBox2 is the reset control, and it must also stop the timer.
        Click(stopwatch.PictureBox2)
        Assert.False(stopwatch.Timer1.Enabled)
        Assert.Equal("00:00:00", Shown(stopwatch))
        Click(stopwatch.imgStart)
        Tick(stopwatch.Timer1)
        Assert.Equal("00:00:01", Shown(stopwatch))
    End Sub

End Class
