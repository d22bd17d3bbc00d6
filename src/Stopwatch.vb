' A Windows Forms stopwatch that counts elapsed seconds, minutes and hours and shows them as
' zero-padded text in Label1, Label3 and Label4. Timer1 fires once a second, and its Tick handler
' carries the seconds into minutes and the minutes into hours, using the three counter fields as
' the only running state. Start, pause and reset handlers start, stop or clear that state.
' LoadSkin reads a skin text file into arrlistSkin on form load, and several button handlers call
' it again before acting. The remaining handlers swap hover images or open other forms.
Imports System.IO

Public Class Stopwatch
    ''' <summary>
    ''' Seconds within the current minute, 0 to 59 between ticks; it reaches 60 only briefly inside
    ''' Timer1_Tick before being reset.
    ''' </summary>
    Dim Counter = 0
    Dim mCounter = 0
    Dim hCounter = 0
    ''' <summary>
    ''' When the skin file exists, this list is replaced on each LoadSkin call; when it is missing,
    ''' an empty string is appended each time instead.
    ''' </summary>
    Dim arrlistSkin As New ArrayList
    ''' <summary>
    ''' Holds the index of the last entry in arrlistSkin, set when the skin file is read.
    ''' </summary>
    Dim IndexPointer

    ''' <summary>
    ''' This runs on form load and is also called directly by several button handlers. TextBox1
    ''' always shows the last entry, so a file with lines "a" and "b" displays "b" and sets
    ''' IndexPointer to 1.
    ''' </summary>
    Private Sub LoadSkin(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' input the file path of where the text file will go
        Dim path As String = "C:\Program Files\ReliTimer\Skins\skin.txt"

        ' check if the file exists at the path
        If System.IO.File.Exists(path) = True Then

            ' load the data into the arraylist
            arrlistSkin = LoadArray(path)

        Else

            ' if the file does not exist then add a empty string to the arraylist
            arrlistSkin.Add("")

        End If
        ' show the last string added into the arraylist
        TextBox1.Text = arrlistSkin(arrlistSkin.Count - 1)

        ' assign the last part of the arraylist into a variable for the pointer
        IndexPointer = arrlistSkin.Count - 1

    End Sub


    ' a function to load the arraylist from the file
    Function LoadArray(ByVal path As String)

        ' variables used
        Dim oReader As New StreamReader(path)
        Dim line
        Dim arrlist As New ArrayList

        ' The test comes after the first read, so even an empty file adds one entry and the list
        ' is never empty; Count - 1 in LoadSkin is therefore never -1.
        Do

            ' loop until the end of the file
            line = oReader.ReadLine
            ' StreamReader.ReadLine returns Nothing when the stream is already at its end, so an
            ' empty file yields a single Nothing entry.
            arrlist.Add(line)
        Loop While Not (oReader.EndOfStream)

        ' close file stream
        oReader.Close()

        ' return the arraylist
        Return arrlist

    End Function
    Private Sub Stopwatch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Here 0 & 0 is string concatenation and gives "00", not the number 0.
        Label1.Text = 0 & 0
    End Sub
    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' This reads the skin file again. When the file is absent, each call appends one more
        ' empty entry to arrlistSkin.
        Call LoadSkin(Me, e)
        ' A 1000 ms interval makes each Tick count as one second.
        Timer1.Interval = 1000
        Timer1.Start()
    End Sub
    ''' <summary>
    ''' Worked trace: Counter 7 becomes "7" and is padded to "07". At 60 the label briefly reads
    ''' "60", then the minute is incremented and the seconds are reset to "00". Hours roll over the
    ''' same way when mCounter reaches 60.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Counter += 1
        Label1.Text = Counter
        If Counter < 10 Then
            Label1.Text = 0 & Label1.Text

        End If
        If Counter = 60 Then
            mCounter += 1
            Label3.Text = mCounter & ":"
            ' Padding keeps two digits, so minute 5 shows "05:".
            If mCounter < 10 Then
                Label3.Text = 0 & Label3.Text

            End If
            Counter = 0
            Label1.Text = 0 & 0
            If mCounter = 60 Then
                hCounter += 1
                Label4.Text = hCounter & ":"
                If hCounter < 10 Then
                    Label4.Text = 0 & Label4.Text

                End If

                ' The minute counter and label are reset only after the hour label has been
                ' updated.
                mCounter = 0
                Label3.Text = 0 & 0 & ":"

            End If
        End If

    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Stopping the timer keeps all three counters, so a later start resumes from the same
        ' time.
        Call LoadSkin(Me, e)
        Timer1.Stop()
    End Sub

    Private Sub btnExitStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call LoadSkin(Me, e)
        ' The form is hidden rather than closed, and Timer1 is not stopped, so counting carries on
        ' while Main is shown.
        Me.Hide()
        Main.Show()
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call LoadSkin(Me, e)
        Quit.Show()
    End Sub

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike PictureBox2_Click, this clears only the seconds. mCounter, hCounter and their
        ' labels keep their values, and Label1 reads "0" until the next tick pads it.
        Call LoadSkin(Me, e)
        Counter = 0
        Label1.Text = 0
        Timer1.Stop()
    End Sub

    Private Sub imgClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.Click
        Quit.Show()
    End Sub

    ''' <summary>
    ''' Each MouseEnter/MouseLeave pair swaps a control between its hover and normal resource
    ''' images.
    ''' </summary>
    Private Sub imgClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseEnter
        imgClose.Image = My.Resources.CloseHover
    End Sub

    Private Sub imgClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseLeave
        imgClose.Image = My.Resources.Close
    End Sub

    Private Sub imgMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub imgMinimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.MouseEnter
        imgMinimize.Image = My.Resources.MinimizeHover
    End Sub

    Private Sub imgMinimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.MouseLeave
        imgMinimize.Image = My.Resources.Minimize1
    End Sub

    Private Sub imgStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStart.Click
        ' This starts the timer without calling LoadSkin, unlike btnStart_Click.
        Timer1.Interval = 1000
        Timer1.Start()
    End Sub

    Private Sub imgStart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStart.MouseEnter
        imgStart.Image = My.Resources.PlayStopWatchHover
    End Sub

    Private Sub imgStart_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStart.MouseLeave
        imgStart.Image = My.Resources.PlayStopWatch
    End Sub

    Private Sub imgPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPause.Click
        Timer1.Stop()
    End Sub

    Private Sub imgPause_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPause.MouseEnter
        imgPause.Image = My.Resources.PauseStopWatchHover
    End Sub

    Private Sub imgPause_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPause.MouseLeave
        imgPause.Image = My.Resources.PauseStopWatch
    End Sub

    ''' <summary>
    ''' This is the full reset. It zeroes all three counters, restores each label to its "00" form
    ''' and stops the timer.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Counter = 0
        mCounter = 0
        hCounter = 0
        Label1.Text = 0 & 0
        Label3.Text = 0 & 0 & ":"
        Label4.Text = 0 & 0 & ":"
        Timer1.Stop()
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.Image = My.Resources.ResetStopWatchHover
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.ResetStopWatch
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Timer1 is left running here, so elapsed time keeps accumulating while the form is
        ' hidden.
        Me.Hide()
        Main.Show()
    End Sub

    Private Sub pbxSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.Click
        Sound.Show()
    End Sub

    Private Sub pbxSettings_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.MouseEnter
        pbxSettings.BackgroundImage = My.Resources.SettingsHover
    End Sub

    Private Sub pbxSettings_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.MouseLeave
        pbxSettings.BackgroundImage = My.Resources.Settings
    End Sub

    Private Sub pbxHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.Click
        AboutHelp.Show()
    End Sub


    Private Sub pbxHelp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.MouseEnter
        pbxHelp.BackgroundImage = My.Resources.HelpHover

    End Sub


    Private Sub pbxHelp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.MouseLeave
        pbxHelp.BackgroundImage = My.Resources.Help
    End Sub


    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' This behaves like btnExitStop_Click: it reloads the skin, then hides this form without
        ' stopping Timer1 and shows Main.
        Call LoadSkin(Me, e)
        Me.Hide()
        Main.Show()

    End Sub


    Private Sub PictureBox3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.BackgroundImage = My.Resources.BackHover
    End Sub


    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.BackgroundImage = My.Resources.Back
    End Sub
End Class
