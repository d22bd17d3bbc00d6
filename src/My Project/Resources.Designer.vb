Namespace My.Resources

    ''' <summary>
    ''' The images in Resources.resx. A module, so that both My.Resources.Close and
    ''' My.Resources.Resources.Close name the same image.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("ReliTimer.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Private Function GetBitmap(ByVal name As String) As System.Drawing.Bitmap
            Return CType(ResourceManager.GetObject(name), System.Drawing.Bitmap)
        End Function

        Friend ReadOnly Property Back() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Back")
            End Get
        End Property

        Friend ReadOnly Property BackHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("BackHover")
            End Get
        End Property

        Friend ReadOnly Property Background() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Background")
            End Get
        End Property

        Friend ReadOnly Property Close() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Close")
            End Get
        End Property

        Friend ReadOnly Property CloseHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("CloseHover")
            End Get
        End Property

        Friend ReadOnly Property Help() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Help")
            End Get
        End Property

        Friend ReadOnly Property HelpHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("HelpHover")
            End Get
        End Property

        Friend ReadOnly Property HourGlass1() As System.Drawing.Bitmap
            Get
                Return GetBitmap("HourGlass1")
            End Get
        End Property

        Friend ReadOnly Property Minimize1() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Minimize1")
            End Get
        End Property

        Friend ReadOnly Property MinimizeHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("MinimizeHover")
            End Get
        End Property

        Friend ReadOnly Property Pause() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Pause")
            End Get
        End Property

        Friend ReadOnly Property PauseHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("PauseHover")
            End Get
        End Property

        Friend ReadOnly Property PauseStopWatch() As System.Drawing.Bitmap
            Get
                Return GetBitmap("PauseStopWatch")
            End Get
        End Property

        Friend ReadOnly Property PauseStopWatchHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("PauseStopWatchHover")
            End Get
        End Property

        Friend ReadOnly Property Play() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Play")
            End Get
        End Property

        Friend ReadOnly Property PlayHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("PlayHover")
            End Get
        End Property

        Friend ReadOnly Property PlayStopWatch() As System.Drawing.Bitmap
            Get
                Return GetBitmap("PlayStopWatch")
            End Get
        End Property

        Friend ReadOnly Property PlayStopWatchHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("PlayStopWatchHover")
            End Get
        End Property

        Friend ReadOnly Property Reset() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Reset")
            End Get
        End Property

        Friend ReadOnly Property ResetPause() As System.Drawing.Bitmap
            Get
                Return GetBitmap("ResetPause")
            End Get
        End Property

        Friend ReadOnly Property ResetStopWatch() As System.Drawing.Bitmap
            Get
                Return GetBitmap("ResetStopWatch")
            End Get
        End Property

        Friend ReadOnly Property ResetStopWatchHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("ResetStopWatchHover")
            End Get
        End Property

        Friend ReadOnly Property Settings() As System.Drawing.Bitmap
            Get
                Return GetBitmap("Settings")
            End Get
        End Property

        Friend ReadOnly Property SettingsHover() As System.Drawing.Bitmap
            Get
                Return GetBitmap("SettingsHover")
            End Get
        End Property

    End Module

End Namespace
