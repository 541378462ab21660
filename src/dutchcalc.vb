Public Class dutchcalc
    Inherits System.Windows.Forms.Form
End Class
