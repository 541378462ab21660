Partial Class autosettings
    Inherits System.Windows.Forms.Form

End Class
