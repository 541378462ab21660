Public Class layconf
    Inherits System.Windows.Forms.Form
End Class
