Partial Class results
    Inherits System.Windows.Forms.Form

End Class
