Public Class autoselectform
    Inherits System.Windows.Forms.Form
End Class
