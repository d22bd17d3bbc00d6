''' <summary>
''' Asks whether to quit. Yes ends the program, hidden windows included; No closes this question
''' and leaves everything as it was.
''' </summary>
Public Class Quit
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblQuit As New Label
    Friend WithEvents btnYes As New Button
    Friend WithEvents btnNo As New Button

    Public Sub New()
        lblQuit.AutoSize = True
        lblQuit.Location = New Point(12, 15)
        lblQuit.Text = "Are you sure you want to quit ReliTimer?"
        btnYes.Location = New Point(40, 45)
        btnYes.Text = "Yes"
        btnNo.Location = New Point(125, 45)
        btnNo.Text = "No"
        Me.Controls.AddRange(New Control() {lblQuit, btnYes, btnNo})
        Me.ClientSize = New Size(240, 80)
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Quit"
    End Sub

    Private Sub btnYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYes.Click
        Application.Exit()
    End Sub

    Private Sub btnNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNo.Click
        Me.Close()
    End Sub

End Class
