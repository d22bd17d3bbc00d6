''' <summary>
''' The help and about window under another name.
''' </summary>
Public Class AboutBox1
    Inherits AboutHelp
End Class
