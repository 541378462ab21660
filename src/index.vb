Public Class index
    Inherits System.Windows.Forms.Form
End Class
