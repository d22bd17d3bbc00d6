' A settings window for choosing a .wav file, previewing it and saving its path. rtbAddress holds
' the path currently being chosen: Load fills it from My.Settings.Sound, Change replaces it, and
' Play reads it. Apply writes it back to the settings and to Form1, while Cancel and Close reload
' the saved value and discard the choice. LoadArray and SaveArray are separate helpers that read
' and write a file as a list of lines.
Imports System.IO

Public Class Sound
    Dim arrlistSkin As New ArrayList
    Dim IndexPointer

    ''' <summary>
    ''' Only an OK result changes the text box, so cancelling the dialog keeps the previous path.
    ''' </summary>
    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        Dim OpenFileDialog1 As OpenFileDialog = New OpenFileDialog
        OpenFileDialog1.Filter = "Wave Files (.wav;)|*.wav"
        OpenFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        Dim dr As DialogResult = OpenFileDialog1.ShowDialog()

        If (dr = Windows.Forms.DialogResult.OK) Then
            rtbAddress.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub btnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.Click
        ' File.Exists returns False for an empty or malformed path, so a blank box shows the
        ' message instead of throwing. Background mode returns at once, and the sound keeps
        ' playing until Audio.Stop runs.
        If File.Exists(rtbAddress.Text) Then
            My.Computer.Audio.Play(rtbAddress.Text, AudioPlayMode.Background)
        Else
            MsgBox("The sound file could not be found!")
        End If
    End Sub

    Private Sub Sound_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cancel and Close call this handler again to throw away any path that was picked but not
        ' applied.
        rtbAddress.Text = My.Settings.Sound
    End Sub

    ''' <summary>
    ''' The loop tests EndOfStream only after the first read, so an empty file gives a one-item list
    ''' whose item is Nothing. A file with lines "a" and "b" gives two items.
    ''' </summary>
    Public Function LoadArray(ByVal path As String)
        Dim SR As New StreamReader(path)
        Dim arrlist As New ArrayList
        Dim s As Object
        Do
            s = SR.ReadLine
            arrlist.Add(s)
        Loop While SR.EndOfStream = False
        SR.Close()

        Return arrlist
    End Function

    Private Sub btnApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.Click
        ' The setting is saved before hiding, so the next Load shows the applied path.
        My.Settings.Sound = rtbAddress.Text
        My.Settings.Save()

        ' This stops a running preview so it does not keep playing after the window is hidden.
        My.Computer.Audio.Stop()
        Form1.TextBox1.Text = rtbAddress.Text
        ' Hide keeps this form instance alive so it can be shown again with its state intact.
        Me.Hide()
    End Sub

    Public Sub SaveArray(ByVal path, ByVal arrayList)
        ' False overwrites the file instead of appending. Each element goes on its own line, so a
        ' list saved here reads back the same through LoadArray.
        Dim SW As New StreamWriter(path, False)

        For Each s In arrayList
            SW.WriteLine(s)
        Next
        SW.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        My.Computer.Audio.Stop()
        Sound_Load(Me, e)
        Me.Hide()
    End Sub

    Private Sub btnChange_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.MouseEnter
        ' The hover colour is red (224, 24, 24) and it reverts to white on leave. Apply and Cancel
        ' use the same pair.
        btnChange.ForeColor = Color.FromArgb(224, 24, 24)
    End Sub

    Private Sub btnChange_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.MouseLeave
        btnChange.ForeColor = Color.White
    End Sub

    Private Sub btnPlay_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.MouseEnter
        ' The Play button shows hover by swapping its background image instead of changing the
        ' text colour.
        btnPlay.BackgroundImage = My.Resources.PlayHover
    End Sub

    Private Sub btnPlay_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlay.MouseLeave
        btnPlay.BackgroundImage = My.Resources.Play
    End Sub

    Private Sub btnApply_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.MouseEnter
        btnApply.ForeColor = Color.FromArgb(224, 24, 24)
    End Sub

    Private Sub btnApply_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApply.MouseLeave
        btnApply.ForeColor = Color.White
    End Sub

    Private Sub btnCancel_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.MouseEnter
        btnCancel.ForeColor = Color.FromArgb(224, 24, 24)
    End Sub

    Private Sub btnCancel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.MouseLeave
        btnCancel.ForeColor = Color.White
    End Sub

    Private Sub imgMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub imgClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.Click
        ' Closing stops the preview and reverts to the saved sound, like Cancel.
        My.Computer.Audio.Stop()
        Sound_Load(Me, e)
        Me.Hide()
    End Sub

    Private Sub imgMinimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.MouseEnter
        ' The title-bar images swap between a hover image and a normal image the same way.
        imgMinimize.Image = My.Resources.MinimizeHover
    End Sub

    Private Sub imgMinimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.MouseLeave
        imgMinimize.Image = My.Resources.Minimize1
    End Sub

    Private Sub imgClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseEnter
        imgClose.Image = My.Resources.CloseHover
    End Sub

    Private Sub imgClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseLeave
        imgClose.Image = My.Resources.Close
    End Sub

End Class
