Public Class percent
    Inherits System.Windows.Forms.Form
End Class
