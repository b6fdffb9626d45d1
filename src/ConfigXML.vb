Imports System.Configuration
Imports System.Xml
Imports System.Reflection
Imports System.Xml.Serialization
Imports System.IO
Imports System.Text

''' <summary>
''' Keeps the raw XML of the applicationSettings and userSettings sections named
''' "&lt;AssemblyName&gt;.My.MySettings" in memory as XmlDocuments. Reads and edits go against those
''' documents, and nothing reaches the file until SaveSettings runs.
''' </summary>
Public Class ConfigXML
    'Handler for Appname.exe.config file
    Private cfg As System.Configuration.Configuration
    ''' <summary>
    ''' Stays Nothing when the config has no matching section. In that case GetValue returns
    ''' Nothing, SetValue does nothing and SaveSettings skips that section.
    ''' </summary>
    Private xd_app As XmlDocument
    Private xd_user As XmlDocument
    ''' <summary>
    ''' Builds both section paths, so it must match the prefix of the MySettings section names in
    ''' the file.
    ''' </summary>
    Private AssemblyName As String

    Public Sub New()
        ' For configuration stored on the project
        cfg = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        ' Uses the name of the assembly that contains this class, not necessarily the one that
        ' started the process.
        AssemblyName = Reflection.Assembly.GetExecutingAssembly.GetName.Name
        LoadSections()
    End Sub

    Public Sub New(ByVal ConfigPath As String, ByVal ExpectedAssemblyName As String)
        'For configuration stored in a config file like <driver>.dll.config
        Dim mymap As ExeConfigurationFileMap = New ExeConfigurationFileMap
        'set path of config file to the default location
        If File.Exists(ConfigPath) Then
            mymap.ExeConfigFilename = ConfigPath
            'adjust path to read from the path in config settings if available
            cfg = ConfigurationManager.OpenMappedExeConfiguration( _
                mymap, ConfigurationUserLevel.None)
            'check Configuration for correct assembly name
            Dim sg As ConfigurationSectionGroup = cfg.SectionGroups("applicationSettings")
            If IsNothing(sg) Then Throw New ApplicationException("Configuration file missing, corrupt, or not the correct version")
            ' Takes the text before the first dot of the group's first section name, so
            ' "MyDriver.My.MySettings" gives "MyDriver".
            Me.AssemblyName = sg.Sections(0).SectionInformation.Name.Split(".")(0)
            If AssemblyName <> ExpectedAssemblyName Then
                Throw New ApplicationException("Incorrect Configuration file" & vbCr & _
                    "Expecting configuration for " & ExpectedAssemblyName & _
                    ", however the configuration file is for " & AssemblyName)
            End If
        Else
            Throw New IO.FileNotFoundException
        End If
        ' Runs only after the file exists and the assembly name has matched.
        LoadSections()
    End Sub

    ''' <summary>
    ''' Copies every edited value element back into its section's SettingElement, then writes the
    ''' config file once for both sections.
    ''' </summary>
    Public Sub SaveSettings()
        Dim settings As New XmlWriterSettings
        Dim sb As StringBuilder
        Dim w As XmlWriter
        Dim cs As ConfigurationSection

        settings.Indent = True
        settings.IndentChars = "    "
        settings.OmitXmlDeclaration = True

        sb = New StringBuilder
        w = XmlWriter.Create(sb, settings)
        If Not IsNothing(xd_app) Then
            xd_app.Save(w)
            ' The returned section is handed to SetSectionValues, which treats it as a
            ' ClientSettingsSection.
            cs = cfg.GetSection("applicationSettings/" & AssemblyName & ".My.MySettings")
            SetSectionValues(cs, xd_app)
        End If

        sb = New StringBuilder
        w = XmlWriter.Create(sb, settings)
        If Not IsNothing(xd_user) Then
            xd_user.Save(w)
            cs = cfg.GetSection("userSettings/" & AssemblyName & ".My.MySettings")
            SetSectionValues(cs, xd_user)
        End If
        ' A single save covers both sections, because each was marked for forced saving
        ' beforehand.
        cfg.Save()
    End Sub

    Public Enum Section
        Application
        User
    End Enum
    ''' <summary>
    ''' Looks up the setting element by its name attribute. The key sits inside double quotes in the
    ''' XPath, so it must not contain a double quote.
    ''' </summary>
    Public Function GetValue(ByVal Sec As Section, ByVal Key As String) As String
        Dim xd As XmlDocument
        Dim node As XmlNode = Nothing
        Select Case Sec
            Case Section.Application
                If IsNothing(xd_app) Then Return Nothing
                xd = xd_app
                node = xd.SelectSingleNode("//setting[@name=""" & Key & """]")
            Case Section.User
                If IsNothing(xd_user) Then Return Nothing
                xd = xd_user
                node = xd.SelectSingleNode("//setting[@name=""" & Key & """]")
        End Select
        If Not IsNothing(node) Then
            ' String-array values are unwrapped first. Substring(7, Length - 15) cuts the 7
            ' characters of "<value>" and the 8 of "</value>", leaving only the ArrayOfString XML.
            If node.InnerXml.StartsWith("<value><ArrayOfString") Then
                Return XMLStringArraytoString(node.InnerXml.Substring(7, node.InnerXml.Length - (7 + 8)))
            Else
                ' InnerText gives the text with XML entities already decoded.
                Return node.InnerText
            End If
        Else
            ' Reached for an unknown key. Callers cannot tell this apart from a section that was
            ' never loaded.
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Unknown keys are ignored, so this only changes settings that already exist in the file.
    ''' </summary>
    Public Sub SetValue(ByVal Sec As Section, ByVal key As String, ByVal value As String)
        Dim xd As XmlDocument
        Dim node As XmlNode = Nothing
        Select Case Sec
            Case Section.Application
                If IsNothing(xd_app) Then Exit Sub
                xd = xd_app
                node = xd.SelectSingleNode("//setting[@name=""" & key & """]")
            Case Section.User
                If IsNothing(xd_user) Then Exit Sub
                xd = xd_user
                node = xd.SelectSingleNode("//setting[@name=""" & key & """]")
        End Select
        If Not IsNothing(node) Then
            ' Text containing a carriage return is stored as a string array with one element per
            ' line. Other text is entity-escaped so that characters such as < and & stay valid
            ' inside the value element.
            If value.Contains(vbCr) Then
                ' The eight spaces before the closing tag line it up with the element's
                ' indentation in the file.
                node.InnerXml = "<value>" & vbCr & _
                    String2XMLStringArray(value) & _
                    vbCr & "        </value>"
            Else
                node.InnerXml = "<value>" & System.Security.SecurityElement.Escape(value) & "</value>"
            End If
        End If
    End Sub

    'Utility Functions
    Private Shared Sub SetSectionValues(ByVal cs As ClientSettingsSection, ByVal xd As XmlDocument)
        'Puts each value into the section's own setting, which Save writes out (raw XML is not saved by every runtime)
        For Each node As XmlElement In xd.SelectNodes("//setting")
            Dim se As SettingElement = cs.Settings.Get(node.GetAttribute("name"))
            Dim v As XmlElement = node.SelectSingleNode("value")
            ' Mono workaround: Mono saves an empty <value></value> indented, as a line break and spaces
            If v.InnerXml = "" Then v.IsEmpty = True
            If Not IsNothing(se) Then se.Value.ValueXml = v
        Next
        ' Makes cfg.Save write this section even when the configuration system detects no change.
        cs.SectionInformation.ForceSave = True
    End Sub

    ''' <summary>
    ''' Loads each section's raw XML into its own document. Setting XmlResolver to Nothing stops the
    ''' document from resolving external resources while loading.
    ''' </summary>
    Private Sub LoadSections()
        Dim cs As ConfigurationSection
        cs = cfg.GetSection("applicationSettings/" & AssemblyName & ".My.MySettings")
        If Not IsNothing(cs) Then
            xd_app = New XmlDocument
            xd_app.XmlResolver = Nothing
            xd_app.LoadXml(cs.SectionInformation.GetRawXml)
        End If
        cs = cfg.GetSection("userSettings/" & AssemblyName & ".My.MySettings")
        If Not IsNothing(cs) Then
            xd_user = New XmlDocument
            xd_user.XmlResolver = Nothing
            xd_user.LoadXml(cs.SectionInformation.GetRawXml)
        End If
    End Sub

    ''' <summary>
    ''' Deserializes ArrayOfString XML and joins the elements with CrLf, so strings "a" and "b"
    ''' become "a", CrLf, "b".
    ''' </summary>
    Private Shared Function XMLStringArraytoString(ByVal buf As String) As String
        'Converts XMLstring Array type to a String for text box editing
        Dim serializer As New XmlSerializer(GetType(String()))
        Dim reader As New StringReader(buf)
        Dim s() As String = serializer.Deserialize(reader)
        If s.Length = 0 Then Return ""
        Return Join(s, vbCrLf)
    End Function

    Private Shared Function String2XMLStringArray(ByVal buf As String) As String
        'Converts string to XMLstring Array type to store in configuration file
        Dim s() As String = buf.TrimEnd(vbCrLf.ToCharArray).Replace(vbCrLf, vbCr).Split(vbCrLf.ToCharArray)
        For i As Integer = 0 To UBound(s)
            s(i) = s(i).Trim(vbLf.ToCharArray)
        Next
        Dim settings As New XmlWriterSettings
        Dim sb As StringBuilder
        Dim w As XmlWriter
        Dim serializer As XmlSerializer

        settings.Indent = True
        settings.IndentChars = "    "
        settings.OmitXmlDeclaration = True

        sb = New StringBuilder
        w = XmlWriter.Create(sb, settings)
        serializer = New XmlSerializer(GetType(String()))
        serializer.Serialize(w, s)
        ' The indented serializer output is split into lines at each carriage return. Any line
        ' feed left at the start of a line is trimmed in the next loop.
        s = sb.ToString.Split(vbCr.ToCharArray)
        For i As Integer = 0 To UBound(s)
            ' Twelve spaces nest each array line beneath the value element.
            s(i) = "            " & s(i).Trim(vbLf.ToCharArray)
        Next

        Return Join(s, vbCr)
    End Function

End Class
