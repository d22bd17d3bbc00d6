''' <summary>
''' Says what ReliTimer is and how to use the timer, the stopwatch and the sound settings.
''' </summary>
Public Class AboutHelp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The label has a fixed size of 336 by 190, so text longer than the area is clipped and the
    ''' window does not grow.
    ''' </summary>
    Friend WithEvents lblHelp As New Label
    Friend WithEvents btnOK As New Button

    Public Sub New()
        lblHelp.Location = New Point(12, 12)
        lblHelp.Size = New Size(336, 190)
        ' The blank lines between paragraphs come from doubled vbCrLf, and the wording must match
        ' what the other windows really do.
        lblHelp.Text = "ReliTimer shows the time, and has a countdown timer and a stopwatch." & vbCrLf & vbCrLf & _
            "Timer: enter the minutes to run and press Start. The bar fills once a second; when it is full the alarm sound plays until you press OK. Pause keeps the count, Reset clears it." & vbCrLf & vbCrLf & _
            "Stopwatch: Start counts seconds, minutes and hours. Pause keeps the count, Reset clears it." & vbCrLf & vbCrLf & _
            "Settings: Change picks a .wav file for the alarm, Play tries it, Apply saves it and Cancel keeps the saved one."
        ' At x 273, the button's default width of 75 ends at 348, leaving the same 12-pixel margin
        ' as the label's left edge.
        btnOK.Location = New Point(273, 208)
        btnOK.Text = "OK"
        Me.Controls.AddRange(New Control() {lblHelp, btnOK})
        Me.ClientSize = New Size(360, 240)
        ' FixedDialog stops resizing, so the fixed layout above never has to reflow.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "About ReliTimer"
    End Sub

    ''' <summary>
    ''' Closing hides the window, which the help test checks after clicking OK.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
