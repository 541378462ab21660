Public Class conf
    Inherits System.Windows.Forms.Form
End Class
