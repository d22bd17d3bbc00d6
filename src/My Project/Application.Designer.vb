Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Main is the window the program starts with; the program ends when it closes.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ReliTimer.Main
        End Sub

    End Class

End Namespace
