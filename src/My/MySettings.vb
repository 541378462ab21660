Namespace My

    <Global.System.Configuration.SettingsProvider(GetType(ProfileSettingsProvider))> _
    Partial Friend NotInheritable Class MySettings

        ' Mono does not pass the profile (SettingsKey) on to the provider, so each read, write and
        ' save hands it on in the settings context first. As on Windows, a value read that could
        ' be changed in place (a list, a colour) counts as changed, so the next Save writes it.
        Default Public Overrides Property Item(ByVal propertyName As String) As Object
            Get
                Context("SettingsKey") = SettingsKey
                Dim value As Object = MyBase.Item(propertyName)
                If value IsNot Nothing AndAlso Not (value.GetType().IsPrimitive OrElse TypeOf value Is String OrElse TypeOf value Is Date) Then PropertyValues(propertyName).PropertyValue = value
                Return value
            End Get
            Set(ByVal value As Object)
                Context("SettingsKey") = SettingsKey
                MyBase.Item(propertyName) = value
            End Set
        End Property

        Public Overrides Sub Save()
            Context("SettingsKey") = SettingsKey
            MyBase.Save()
        End Sub

    End Class

    ''' <summary>
    ''' Keeps the user settings in one XML file, one section per profile (SettingsKey; the empty key
    ''' is the default profile), and writes only the settings that were changed, as the provider on
    ''' Windows does. Mono's own provider keeps one set for every profile and writes a setting that
    ''' was never read as an empty value, which then fails to read back.
    ''' </summary>
    Friend Class ProfileSettingsProvider
        Inherits Global.System.Configuration.SettingsProvider

        Public Overrides Property ApplicationName As String = "RENTELIO"

        Public Overrides Sub Initialize(ByVal name As String, ByVal config As Global.System.Collections.Specialized.NameValueCollection)
            MyBase.Initialize("ProfileSettingsProvider", config)
        End Sub

        Private Shared ReadOnly FileName As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "RENTELIO", "settings.xml")

        ''' <summary>The profile's section of the file, made when asked for and missing.</summary>
        Private Shared Function Section(ByVal root As Xml.Linq.XElement, ByVal context As Global.System.Configuration.SettingsContext, ByVal make As Boolean) As Xml.Linq.XElement
            Dim key As String = If(CStr(context("SettingsKey")), "")
            Dim found As Xml.Linq.XElement = root.Elements("profile").FirstOrDefault(Function(p) p.@key = key)
            If found Is Nothing AndAlso make Then
                found = New Xml.Linq.XElement("profile", New Xml.Linq.XAttribute("key", key))
                root.Add(found)
            End If
            Return found
        End Function

        Private Shared Function Load() As Xml.Linq.XElement
            If IO.File.Exists(FileName) Then Return Xml.Linq.XElement.Load(FileName)
            Return New Xml.Linq.XElement("settings")
        End Function

        Public Overrides Function GetPropertyValues(ByVal context As Global.System.Configuration.SettingsContext, ByVal properties As Global.System.Configuration.SettingsPropertyCollection) As Global.System.Configuration.SettingsPropertyValueCollection
            Dim profile As Xml.Linq.XElement = Section(Load(), context, False)
            Dim values As New Global.System.Configuration.SettingsPropertyValueCollection
            For Each p As Global.System.Configuration.SettingsProperty In properties
                Dim value As New Global.System.Configuration.SettingsPropertyValue(p)
                Dim stored As Xml.Linq.XElement = If(profile Is Nothing, Nothing, profile.Elements("setting").FirstOrDefault(Function(s) s.@name = p.Name))
                If stored IsNot Nothing Then value.SerializedValue = stored.Value
                value.IsDirty = False
                values.Add(value)
            Next
            Return values
        End Function

        Public Overrides Sub SetPropertyValues(ByVal context As Global.System.Configuration.SettingsContext, ByVal values As Global.System.Configuration.SettingsPropertyValueCollection)
            Dim root As Xml.Linq.XElement = Load()
            Dim profile As Xml.Linq.XElement = Section(root, context, True)
            For Each value As Global.System.Configuration.SettingsPropertyValue In values
                If Not value.IsDirty Then Continue For
                profile.Elements("setting").Where(Function(s) s.@name = value.Name).Remove()
                If value.SerializedValue IsNot Nothing Then profile.Add(New Xml.Linq.XElement("setting", New Xml.Linq.XAttribute("name", value.Name), CStr(value.SerializedValue)))
                value.IsDirty = False
            Next
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(FileName))
            root.Save(FileName)
        End Sub

    End Class

End Namespace
