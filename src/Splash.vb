''' <summary>
''' An empty class body; Splash adds no fields, methods or event handlers here.
''' </summary>
Public Class Splash

End Class
