''' <summary>
''' Plain panel that the forms' designer code uses as a container.
''' </summary>
Public Class NewPanel
    Inherits Panel
End Class
