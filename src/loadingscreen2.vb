''' <summary>
''' Declares a form class that adds no members or handlers of its own here.
''' </summary>
Public Class loadingscreen2

End Class
