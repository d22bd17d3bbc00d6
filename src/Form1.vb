Imports System.IO    'Import the System.IO namespace

Public Class Form1
    Private Counter 'Declaration of the variable Counter
    Private TotalSeconds 'Delcaration of the variable TotalSeconds
    Dim arrlistSkin As New ArrayList() 'Declare a new Array List
    Dim IndexPointer

    ''' <summary>
    ''' This copies the saved sound path into the hidden TextBox1, which the alarm plays from. The
    ''' other handlers call this sub again so that a sound picked in the settings form is used.
    ''' </summary>
    Public Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox1.Text = My.Settings.Sound 'Set the textbox to the setting 'Sound'
    End Sub

    ''' <summary>
    ''' Reads a text file into an ArrayList with one entry per line. The loop body runs before the
    ''' end check, so an empty file gives one entry holding Nothing.
    ''' </summary>
    Function LoadArray(ByVal path As String)
        Dim sr As New StreamReader(path) 'Create a new streamreader
        Dim ln
        Dim arr As New ArrayList 'Set arr to a new ArrayList

        Do
            ln = sr.ReadLine()
            arr.Add(ln)
        Loop Until sr.EndOfStream 'When the Stream ends, exit the loop
        sr.Close()

        Return arr 'Return the value of the array
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call to the Form1_Load sub
        Timer1.Interval = 1000 'Set the timer interval to one second = 1000ms
        ' Multiplies minutes by 60. For example, 3 minutes gives 180 seconds.
        TotalSeconds = NumericUpDown1.Value * 60 'Time the value of the numeric up down control by 60 to convert the value to minutes
        ProgressBar1.Maximum = TotalSeconds 'Define the set total time as the progress bar's maximum 
        If TotalSeconds = 0 Then
            MsgBox("You must enter a value in the 'Minutes to Run' numeric up-down box!") 'Output a message box to warn the user that they must enter a value into the numeric up-down control
        Else
            Timer1.Start() 'Start the timer
        End If
    End Sub

    ''' <summary>
    ''' Runs once a second while counting. Counter reaches TotalSeconds on one tick and the alarm
    ''' fires on the next one. For 2 minutes (120 seconds), the bar fills on tick 120 and the sound
    ''' starts on tick 121.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If TotalSeconds <= Counter Then 'If the specified time has elapsed
            ' BackgroundLoop repeats the sound until Audio.Stop is called, so the sound keeps
            ' playing for as long as the message box is open.
            ' A sound file that is not there is skipped, so the box still shows.
            If File.Exists(TextBox1.Text) Then My.Computer.Audio.Play(TextBox1.Text, AudioPlayMode.BackgroundLoop) 'Play the sound that user has specified 
            ' The timer is stopped before the message box opens. The box is modal but still pumps
            ' messages, so a running timer would keep raising Tick and open more boxes.
            Timer1.Stop() 'Stop the timer
            If MsgBox("Time is up!") = MsgBoxResult.Ok Then 'If the ok button is pressed
                ' Clearing Counter and setting the minutes box to 0 means the next Start shows the
                ' warning until a new value is entered.
                My.Computer.Audio.Stop() 'Stop playing the sound
                Counter = 0 'Set the counter to zero
                Timer1.Stop() 'Stop the timer
                ProgressBar1.Value = Counter 'Set the progress bar to the vale of the counter
                NumericUpDown1.Value = 0 'Set the numeric up-down box to zero
            End If

        Else
            ' Counter is declared without a type, so it starts as Nothing. Nothing counts as 0 in
            ' the comparison above and in this addition, so the first tick gives 1.
            Counter = Counter + 1 'Increment the value of the counter by one every second
            ' This branch only runs while Counter is below TotalSeconds, which is also the bar's
            ' Maximum. After the increment Counter is at most Maximum, so the value stays in
            ' range.
            ProgressBar1.Value = Counter 'Set the value of the progress bar to the value of the counter
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call to the Form1_Load sub
        Timer1.Stop() 'Pause the timer
    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call to the Form1_Load sub
        Quit.Show() 'Show Me the quit form 
    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call to the Form1_Load sub
        About.Show() 'Show Me the about form
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call to the Form1_Load sub
        Help.Show() 'Show Me the help form
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call to the Form1_Load sub
        Me.Hide() 'Hide this form
        Main.Show() 'Show Me the main form
    End Sub

    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call to the Form1_Load sub
        Counter = 0 'Set the value of the counter to zero
        Timer1.Stop() 'Pause the timer
        ProgressBar1.Value = Counter 'Set the value of the progress bar to the value of the counter
        NumericUpDown1.Value = 0 'Set the value of the numeric up_down control to zero
    End Sub

    Private Sub btnMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized 'Set the form's 'WindowState' propety to 'Minimized', thus this code allows for a minimize button to be implemented into this application
    End Sub

    Private Sub imgClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.Click
        Quit.Show() 'Show Me the quit form
    End Sub

    Private Sub imgClose_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseEnter
        imgClose.Image = My.Resources.CloseHover 'Set the imgClose image to another image - this is for a hover effect
    End Sub

    Private Sub imgClose_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgClose.MouseLeave
        imgClose.Image = My.Resources.Close 'Set the imgClose image to another image - this is for a hover effect
    End Sub

    Private Sub imgMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.Click
        ' The form has no border, which means it has no title bar buttons. This picture box stands
        ' in for the minimize button.
        Me.WindowState = FormWindowState.Minimized 'Set the form's 'WindowState' propety to 'Minimized', thus this code allows for a minimize button to be implemented into this application
    End Sub

    Private Sub imgMinimize_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.MouseEnter
        imgMinimize.Image = My.Resources.MinimizeHover 'Set the imgMinimize image to another image - this is for a hover effect
    End Sub

    Private Sub imgMinimize_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgMinimize.MouseLeave
        imgMinimize.Image = My.Resources.Minimize1 'Set the imgMinimize image to another image - this is for a hover effect
    End Sub

    Private Sub tlstrpBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1_Load(Me, e) 'Call the Form1_Load sub
        Me.Hide() 'Hide this form
        Main.Show() 'Show Me the menu form
    End Sub

    Private Sub SoundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Sound.Show() 'Show the 'Sound' form
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AboutBox1.Show() 'Show the 'AboutBox1' form
    End Sub

    Private Sub TimerHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.Show() 'Show the 'Help' form
    End Sub

    Private Sub imgStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStart.Click
        Timer1.Interval = 1000 'Set the interval to to one second = 1000ms
        ' The result is a Decimal: 1.5 minutes gives 90 seconds. Counter is not cleared here, so
        ' Start after Pause carries on from the paused count.
        TotalSeconds = NumericUpDown1.Value * 60 'Multiply the numeric up box's value by 60 to convert minutes to seconds
        ' Maximum is set before the zero check, so a zero entry leaves the bar with a Maximum of
        ' 0.
        ProgressBar1.Maximum = TotalSeconds 'Set the value of the maximum proptery of the progress bar to the value of totalseconds'
        If TotalSeconds = 0 Then
            MsgBox("You must enter a value in the 'Minutes to Run' numeric up-down box!") 'Output a message box informing the user that they need to eneter a value in the numeric up-down control
        Else
            Timer1.Start()  'If the condtion above is not satisfied, the timer starts
        End If
    End Sub

    Private Sub imgStart_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStart.MouseEnter
        imgStart.Image = My.Resources.PlayHover 'Set the image of the imgStart picture box to another image - this creates a hover effect
    End Sub

    Private Sub imgStart_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgStart.MouseLeave
        imgStart.Image = My.Resources.Play 'Set the image of the imgStart picture box to another image - this creates a hover effect
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

    End Sub

    Private Sub imgPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPause.Click
        ' Counter and the bar are kept, so Start resumes from the same point.
        Timer1.Stop() 'Pause the timer
    End Sub

    Private Sub imgPause_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPause.MouseEnter
        imgPause.Image = My.Resources.PauseHover 'Set the image of the imgPause picture box to another image - this creates a hover effect
    End Sub

    Private Sub imgPause_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imgPause.MouseLeave
        imgPause.Image = My.Resources.Pause 'Set the image of the imgPause picture box to another image - this creates a hover effect
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Counter has to be cleared before it is copied to the bar, so that the bar shows empty.
        Counter = 0 'Set the value of the counter to zero
        Timer1.Stop() 'Puase the timer
        ProgressBar1.Value = Counter 'Set the value of the progress bar to the value of the counter
        NumericUpDown1.Value = 0 'Set the value of the numeric up_down control to zero
    End Sub

    Private Sub PictureBox2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseEnter
        PictureBox2.Image = My.Resources.ResetPause 'Set the image of the imgReset picture box to another image - this creates a hover effect
    End Sub

    Private Sub PictureBox2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseLeave
        PictureBox2.Image = My.Resources.Reset 'Set the image of the imgReset picture box to another image - this creates a hover effect
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        Form1_Load(Me, e) 'Call the Form1_Load sub
        ' Hiding does not stop Timer1. A running countdown carries on and the alarm still fires
        ' while this form is hidden.
        Me.Hide() 'Hide this form
        Main.Show() 'Show the menu screen
    End Sub

    Private Sub PictureBox3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseEnter
        PictureBox3.BackgroundImage = My.Resources.BackHover 'Set the Backgroung Image of this picture box to another image - this creates a hover effect
    End Sub

    Private Sub PictureBox3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.MouseLeave
        PictureBox3.BackgroundImage = My.Resources.Back 'Set the Backgroung Image of this picture box to another image - this creates a hover effect
    End Sub

    Private Sub pbxSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.Click
        Sound.Show() 'Show me the sound form
    End Sub

    Private Sub pbxSettings_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.MouseEnter
        pbxSettings.BackgroundImage = My.Resources.SettingsHover 'When the mouse pointer hovers over this picture box, change the backgroud image (this changes the alpha and backcolor properties to create a hover effect)
    End Sub

    Private Sub pbxSettings_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxSettings.MouseLeave
        pbxSettings.BackgroundImage = My.Resources.Settings 'When the mouse pointer leaves this picture box, change the backgroud image (this changes the alpha and backcolor properties to define the hover effect)
    End Sub

    Private Sub pbxHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.Click
        AboutHelp.Show() 'Show the AboutHelp form
    End Sub

    Private Sub pbxHelp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.MouseEnter
        pbxHelp.BackgroundImage = My.Resources.HelpHover 'When the mouse pointer hovers over this picture box, change the backgroud image (this changes the alpha and backcolor properties to define the hover effect)
    End Sub

    Private Sub pbxHelp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbxHelp.MouseLeave
        pbxHelp.BackgroundImage = My.Resources.Help 'When the mouse pointer leaves this picture box, change the backgroud image (this changes the alpha and backcolor properties to define the hover effect)
    End Sub
End Class
