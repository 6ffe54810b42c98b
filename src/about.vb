''' <summary>
''' No logic here; the designer gives the program's name, version and credits.
''' </summary>
Public Class about

End Class
