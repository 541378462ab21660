Public Class notes
    Inherits System.Windows.Forms.Form
End Class
