''' <summary>
''' Checks the sound settings window: picking a .wav through the file dialog, playing it, saving it
''' with Apply, and dropping an unsaved pick with Cancel or close. SoundTest gives each test a new
''' one-second test sound and resets the saved setting afterwards. Answering fills in the file
''' dialog and closes message boxes.
''' </summary>
Public Class SoundTests
    Inherits SoundTest

    ''' <summary>
    ''' Opens settings through Main's pbxSettings and returns the default Sound instance.
    ''' </summary>
    Private Function OpenSettings() As ReliTimer.Sound
        App.Forms.Main.Show()
        Click(App.Forms.Main.pbxSettings)
        Return App.Forms.Sound
    End Function

    <Fact>
    Public Sub A_picked_sound_plays_and_Apply_saves_it_and_hands_it_to_the_timer()
        Dim sound = OpenSettings()
        Assert.Equal("C:\WINDOWS\Media\tada.wav", sound.rtbAddress.Text)
        Answering(Sub() Click(sound.btnChange), pick:=Wav)
        Assert.Equal(Wav, sound.rtbAddress.Text)

        Click(sound.btnPlay)
        Dim giveUp = Date.Now.AddSeconds(10)
        ' Playback runs in the background, so the test waits up to ten seconds for bytes to reach
        ' the sound file.
        Do While Played() = 0 AndAlso Date.Now < giveUp
            Threading.Thread.Sleep(100)
        Loop
        Dim samples = IO.File.ReadAllBytes(SoundFile)
        Assert.NotEmpty(samples)
        ' After the 44-byte header is skipped, the played bytes must match the start of the sample
        ' data in order.
        Assert.Equal(IO.File.ReadAllBytes(Wav).Skip(WavHeader).Take(samples.Length), samples)

        Click(sound.btnApply)
        Assert.False(sound.Visible)
        Assert.Equal(Wav, App.Forms.Form1.TextBox1.Text)
        ' Reload reads the stored settings again, so the check sees what was saved, not the value
        ' in memory.
        App.Settings.Reload()
        Assert.Equal(Wav, App.Settings.Sound)
    End Sub

    <Fact>
    Public Sub Play_with_a_missing_sound_says_it_could_not_be_found()
        Dim sound = OpenSettings()
        sound.rtbAddress.Text = Wav & ".missing"
        Assert.Equal({"The sound file could not be found!"}, Answering(Sub() Click(sound.btnPlay)))
    End Sub

    <Fact>
    Public Sub Cancel_and_close_drop_an_unsaved_pick()
        Dim sound = OpenSettings()
        ' The same pick-then-drop steps run for both Cancel and the close control, and the window
        ' is reopened after each.
        For Each drop As Control In {sound.btnCancel, sound.imgClose}
            Answering(Sub() Click(sound.btnChange), pick:=Wav)
            Assert.Equal(Wav, sound.rtbAddress.Text)
            Click(drop)
            Assert.False(sound.Visible)
            Assert.Equal("C:\WINDOWS\Media\tada.wav", sound.rtbAddress.Text)
            Click(App.Forms.Main.pbxSettings)
        Next
        App.Settings.Reload()
        Assert.Equal("C:\WINDOWS\Media\tada.wav", App.Settings.Sound)
    End Sub

End Class
