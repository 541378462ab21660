Partial Class basset
    Inherits System.Windows.Forms.Form

End Class
