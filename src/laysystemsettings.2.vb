' Form part whose save method persists changed user-scoped My.Settings values.
Partial Public Class laysystemsettings
    Inherits System.Windows.Forms.Form

    Public Sub save()
        My.Settings.Save()
    End Sub
End Class
