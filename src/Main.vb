' Runs the main clock window: Label1 shows the current time, refreshed once a second by Timer1,
' and the last line of a skin text file is loaded into TextBox1. The value "Skin2" in TextBox1
' selects the short time format. Buttons and picture boxes open the other forms (timer, stopwatch,
' settings, help, quit). Most of them call LoadSkin first, which re-reads the skin file into
' arrlistSkin, TextBox1 and IndexPointer. Hover handlers swap each picture box's image.
Imports System.IO

Public Class Main

    ''' <summary>
    ''' Lines of the skin file, in file order; its last element is taken as the active skin name.
    ''' </summary>
    Dim arrlistSkin As New ArrayList
    ''' <summary>
    ''' Set to the index of the last element of arrlistSkin each time the skin file is read.
    ''' </summary>
    Dim IndexPointer
    Dim Counter
    ''' <summary>
    ''' Refreshed from Now on load and on every Timer1 tick before Label1 is formatted from it.
    ''' </summary>
    Public dteDate As Date

    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        LoadSkin(Me, e)
        Help.Show()

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        LoadSkin(Me, e)
        Quit.Show()

    End Sub

    Private Sub btnTimer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimer.Click

        LoadSkin(Me, e)
        ' Hides this form rather than closing it, so it can be shown again later.
        Me.Hide()
        Form1.Show()

    End Sub

    Private Sub btnStopWatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStopWatch.Click

        LoadSkin(Me, e)
        Me.Hide()
        Stopwatch.Show()

    End Sub

    Private Sub SoundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        LoadSkin(Me, e)
        Sound.Show()

    End Sub

    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dteDate = Now
        Dim strSkin As String
        strSkin = "C:\Program Files\ReliTimer\Skins\skin.txt"

        ' When the file is missing, an empty string is appended so Count - 1 is a valid index:
        ' from an empty list, Count is 1, the index is 0 and TextBox1 becomes "".
        If File.Exists(strSkin) = True Then
            arrlistSkin = LoadArray(strSkin)
        Else
            arrlistSkin.Add("")
        End If

        TextBox1.Text = arrlistSkin(arrlistSkin.Count - 1)
        IndexPointer = arrlistSkin.Count - 1

        ' Only "Skin2" gets the short time format; Timer1_Tick keeps to it.
        If TextBox1.Text = "Skin2" Then
            Label1.Text = dteDate.ToShortTimeString
        Else
            Label1.Text = dteDate.ToLongTimeString
        End If

        ' Closes the default instance of each other form.
        Skin.Close()
        Stopwatch.Close()
        Form1.Close()
        Sound.Close()
        Help.Close()
        About.Close()
        Quit.Close()

        ' A 1000 ms interval makes Timer1_Tick redraw the time once a second.
        Timer1.Interval = 1000
        Timer1.Start()

    End Sub

    Private Sub SkinsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        LoadSkin(Me, e)
        Skin.Show()

    End Sub

    ''' <summary>
    ''' Also handles MyBase.Load, so the skin file is read here as well as in Main_Load. Click
    ''' handlers call it before opening a form so TextBox1 holds the file's current last line.
    ''' </summary>
    Private Sub LoadSkin(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strSkin As String
        strSkin = "C:\Program Files\ReliTimer\Skins\skin.txt"

        If File.Exists(strSkin) = True Then
            arrlistSkin = LoadArray(strSkin)
        Else
            ' Unlike the file branch, this appends to the existing list, so repeated calls leave
            ' the last element as "".
            arrlistSkin.Add("")
        End If

        TextBox1.Text = arrlistSkin(arrlistSkin.Count - 1)
        IndexPointer = arrlistSkin.Count - 1

    End Sub

    ''' <summary>
    ''' Reads the whole file line by line into a new ArrayList. The end-of-stream test runs after
    ''' each read, so an empty file yields one element, the Nothing returned by ReadLine.
    ''' </summary>
    Public Function LoadArray(ByVal path As String)

        Dim input As New StreamReader(path)
        Dim temp
        Dim arrlist As New ArrayList

        Do
            temp = input.ReadLine()
            arrlist.Add(temp)
        Loop Until input.EndOfStream

        input.Close()

        Return arrlist

    End Function

    ''' <summary>
    ''' Opens Quit without first re-reading the skin file.
    ''' </summary>
    Private Sub imgClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.Click

        Quit.Show()

    End Sub

    Private Sub imgClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseEnter

        imgClose.Image = My.Resources.CloseHover

    End Sub

    Private Sub imgClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseLeave

        imgClose.Image = My.Resources.Close

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        LoadSkin(Me, e)
        About.Show()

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

    ''' <summary>
    ''' TextBox1 is re-checked on every tick, so a changed skin name affects the format within a
    ''' second.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Counter += 1
        dteDate = Now
        If TextBox1.Text = "Skin2" Then
            Label1.Text = dteDate.ToShortTimeString
        Else
            Label1.Text = dteDate.ToLongTimeString
        End If

    End Sub

    Private Sub pbxHelp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.MouseEnter

        pbxHelp.BackgroundImage = My.Resources.HelpHover

    End Sub

    Private Sub pbxHelp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.MouseLeave

        pbxHelp.BackgroundImage = My.Resources.Help

    End Sub

    Private Sub pbxSettings_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.MouseEnter

        pbxSettings.BackgroundImage = My.Resources.SettingsHover

    End Sub

    Private Sub pbxSettings_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.MouseLeave

        pbxSettings.BackgroundImage = My.Resources.Settings

    End Sub

    ''' <summary>
    ''' The settings icon opens the Sound form.
    ''' </summary>
    Private Sub pbxSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.Click

        LoadSkin(Me, e)
        Sound.Show()

    End Sub

    ''' <summary>
    ''' The help icon opens AboutHelp.
    ''' </summary>
    Private Sub pbxHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.Click

        LoadSkin(Me, e)
        AboutHelp.Show()


    End Sub

End Class
