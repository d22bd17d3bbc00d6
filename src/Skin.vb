''' <summary>
''' The skin window: only opened by a handler that no control raises, and closed in Main_Load.
''' </summary>
Public Class Skin
    Inherits System.Windows.Forms.Form
End Class
