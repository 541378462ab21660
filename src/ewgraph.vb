Public Class ewgraph
    Inherits System.Windows.Forms.Form
End Class
