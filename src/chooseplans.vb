Public Class chooseplans
    Inherits System.Windows.Forms.Form
End Class
