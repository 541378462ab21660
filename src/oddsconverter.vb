Public Class oddsconverter
    Inherits System.Windows.Forms.Form
End Class
