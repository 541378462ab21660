Public Class calc
    Inherits System.Windows.Forms.Form
End Class
