''' <summary>
''' Declares a form class that adds no members or handlers here.
''' </summary>
Public Class Form2

    
End Class
