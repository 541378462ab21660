Public Class graph
    Inherits System.Windows.Forms.Form
End Class
