''' <summary>
''' For the tests that reach the alarm sound. They run with the sound-card stand-in
''' (stubs/asound.conf), which writes what is played to SoundFile. Each ends with the saved sound
''' back at its default.
''' </summary>
Public MustInherit Class SoundTest
    Inherits UiTest

    Protected Const SoundFile As String = "/tmp/relitimer-sound.raw"
    Protected ReadOnly Wav As String = IO.Path.Combine(IO.Path.GetTempPath(), "relitimer-test.wav")
    Protected Const WavHeader As Integer = 44

    ''' <summary>Empties the stand-in's file and writes Wav: one second of a tone, 16-bit mono at 8000 Hz.</summary>
    Protected Sub New()
        IO.File.Delete(SoundFile)
        Using writer As New IO.BinaryWriter(IO.File.Create(Wav))
            writer.Write("RIFF".ToCharArray())
            writer.Write(36 + 16000)
            writer.Write("WAVEfmt ".ToCharArray())
            writer.Write(16)
            writer.Write(1S)
            writer.Write(1S)
            writer.Write(8000)
            writer.Write(16000)
            writer.Write(2S)
            writer.Write(16S)
            writer.Write("data".ToCharArray())
            writer.Write(16000)
            For frame = 0 To 7999
                writer.Write(CShort(Math.Sin(frame / 3.0) * 8000))
            Next
        End Using
    End Sub

    ''' <summary>How many bytes of sound the stand-in has been sent so far.</summary>
    Protected Shared Function Played() As Long
        Return If(IO.File.Exists(SoundFile), New IO.FileInfo(SoundFile).Length, 0)
    End Function

    Public Overrides Sub Dispose()
        App.Computer.Audio.Stop()
        MyBase.Dispose()
        App.Settings.Reset()
        IO.File.Delete(SoundFile)
        IO.File.Delete(Wav)
    End Sub

End Class
