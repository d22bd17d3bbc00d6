''' <summary>
''' The help and about window under another name.
''' </summary>
Public Class Help
    Inherits AboutHelp
End Class
