Imports System.Configuration

Namespace My

    <SettingsProvider(GetType(ExeConfigSettingsProvider))> _
    Partial Friend NotInheritable Class MySettings
    End Class

    ''' <summary>
    ''' Reads the settings from the exe's config file, the file fmConfigure edits, and writes the
    ''' user-scoped ones (DefaultView, DefaultFont, DefaultDoDetails, changed by fmMain) back into its
    ''' userSettings section, so that they come back on the next start. Mono's
    ''' LocalFileSettingsProvider ignores the values in that section and saves none of them.
    ''' </summary>
    Friend Class ExeConfigSettingsProvider
        Inherits SettingsProvider

        Public Overrides Property ApplicationName() As String
            Get
                Return Reflection.Assembly.GetExecutingAssembly.GetName.Name
            End Get
            Set(ByVal value As String)
            End Set
        End Property

        Public Overrides Sub Initialize(ByVal name As String, ByVal config As Specialized.NameValueCollection)
            MyBase.Initialize("ExeConfigSettingsProvider", config)
        End Sub

        Private Shared Function Section(ByVal cfg As Configuration, ByVal group As String) As ClientSettingsSection
            Return CType(cfg.GetSection(group & "/" & GetType(MySettings).FullName), ClientSettingsSection)
        End Function

        Public Overrides Function GetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyCollection) As SettingsPropertyValueCollection
            Dim cfg As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            Dim values As New SettingsPropertyValueCollection
            For Each p As SettingsProperty In collection
                Dim value As New SettingsPropertyValue(p)
                Dim cs As ClientSettingsSection = Section(cfg, If(p.Attributes.Contains(GetType(UserScopedSettingAttribute)), "userSettings", "applicationSettings"))
                ' A setting missing from the file keeps its DefaultSettingValue.
                If Not IsNothing(cs) AndAlso Not IsNothing(cs.Settings.Get(p.Name)) Then
                    Dim node As Xml.XmlNode = cs.Settings.Get(p.Name).Value.ValueXml
                    value.SerializedValue = If(p.SerializeAs = SettingsSerializeAs.Xml, node.InnerXml, node.InnerText)
                End If
                values.Add(value)
            Next
            Return values
        End Function

        Public Overrides Sub SetPropertyValues(ByVal context As SettingsContext, ByVal collection As SettingsPropertyValueCollection)
            Dim cfg As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            Dim cs As ClientSettingsSection = Section(cfg, "userSettings")
            Dim changed As Boolean = False
            For Each value As SettingsPropertyValue In collection
                If value.IsDirty AndAlso value.Property.Attributes.Contains(GetType(UserScopedSettingAttribute)) Then
                    cs.Settings.Get(value.Name).Value.ValueXml.InnerText = CStr(value.SerializedValue)
                    changed = True
                End If
            Next
            If changed Then
                cs.SectionInformation.ForceSave = True
                cfg.Save()
            End If
        End Sub
    End Class

End Namespace
