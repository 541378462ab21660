Partial Class results
    Inherits System.Windows.Forms.Form

    Public WithEvents SuperTabControl2 As DevComponents.DotNetBar.SuperTabControl
End Class
