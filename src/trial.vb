Public Class trial
    Inherits System.Windows.Forms.Form
End Class
