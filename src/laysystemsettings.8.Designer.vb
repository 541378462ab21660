Partial Class laysystemsettings
    Inherits System.Windows.Forms.Form

End Class
