Public Class random
    Inherits System.Windows.Forms.Form
End Class
