''' <summary>
''' The help and about window under another name.
''' </summary>
Public Class About
    Inherits AboutHelp
End Class
