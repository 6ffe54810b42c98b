''' <summary>
''' No logic here; the designer gives how the main window is used.
''' </summary>
Public Class Helpform

End Class
