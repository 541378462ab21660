Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that has not been read yet as an empty value,
        ''' which then fails to read back. Reading every setting first makes Save write each one's
        ''' current value (its default on a first start).
        ''' </summary>
        Public Overrides Sub Save()
            For Each p As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
            MyBase.Save()
        End Sub

    End Class

End Namespace
