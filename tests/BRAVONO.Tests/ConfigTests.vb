Imports System.Configuration
Imports System.Reflection

' Setup > Configure and the settings: the dialog's Save (ConfigXML) writes the config file, the level
' names it offers are the ones the error log and the poll forms read, the connection string it
' encrypts is the one Database opens, and what fmMain changes comes back on the next start. Each test
' puts the config file back as it found it.
<Collection("StandIn")>
Public Class ConfigTests
    Implements IDisposable

    Private ReadOnly configFile As String = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).FilePath
    Private ReadOnly saved As String = File.ReadAllText(configFile)

    Public Sub Dispose() Implements IDisposable.Dispose
        File.WriteAllText(configFile, saved)
        Settings.Reload()
    End Sub

    ' My.Settings of the program (BRAVONO.My.MySettings.Default)
    Private Shared ReadOnly Property Settings() As ApplicationSettingsBase
        Get
            Return CType(GetType(Misc).Assembly.GetType("BRAVONO.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        End Get
    End Property

    ' The settings the next start reads: a new instance of the program's settings class
    Private Shared Function NextStart() As ApplicationSettingsBase
        Return CType(Activator.CreateInstance(GetType(Misc).Assembly.GetType("BRAVONO.My.MySettings"), True), ApplicationSettingsBase)
    End Function

    Private Shared Function LoadedDialog() As fmConfigure
        ' as Setup > Configure opens it: the other programs' tab disabled, then LoadDefaults
        Dim f As New fmConfigure
        For Each c As Control In Box(Of TabPage)(f, "tpOther").Controls
            c.Enabled = False
        Next
        f.LoadDefaults()
        Return f
    End Function

    <Fact>
    Public Sub SaveWritesTheChangedValuesIntoTheConfigFile()
        Dim cfg As New ConfigXML
        cfg.SetValue(ConfigXML.Section.Application, "DoAccounts", "False")
        ' list lines as the dialog's box gives them (a line typed here ends in LF alone), plus its CR
        cfg.SetValue(ConfigXML.Section.Application, "FileInfoList", "C:\a.dll" & vbCrLf & "C:\b.sys" & vbLf & "C:\c.ini" & vbCr)
        cfg.SetValue(ConfigXML.Section.User, "DefaultView", "Report")
        ' a box emptied in the dialog, and a path with a character XML escapes
        cfg.SetValue(ConfigXML.Section.Application, "NameFilter", "")
        cfg.SetValue(ConfigXML.Section.Application, "ErrorLog", "C:\R&D\errors.txt")
        cfg.SaveSettings()

        Using f As fmConfigure = LoadedDialog()
            Assert.False(Box(Of CheckBox)(f, "cbAccounts").Checked)
            Assert.Equal("C:\a.dll" & vbCrLf & "C:\b.sys" & vbCrLf & "C:\c.ini", Box(Of TextBox)(f, "tbFileInfoList").Text)
            Assert.Equal("Report", Box(Of ComboBox)(f, "cmbDefaultView").Text)
        End Using
        Dim restarted As ApplicationSettingsBase = NextStart()
        Assert.False(CBool(restarted("DoAccounts")))
        Assert.Equal("", restarted("NameFilter"))
        Assert.Equal("C:\R&D\errors.txt", restarted("ErrorLog"))
        Assert.Equal({"C:\a.dll", "C:\b.sys", "C:\c.ini"}, CType(restarted("FileInfoList"), Specialized.StringCollection).Cast(Of String))
    End Sub

    <Fact>
    Public Sub EveryLevelTheDialogOffersIsOneTheLogsRead()
        Using f As fmConfigure = LoadedDialog()
            Dim log As String = Path.Combine(Path.GetTempPath, "BRAVONO_config_test.txt")
            Settings("ErrorLog") = log
            For Each level As String In Box(Of ComboBox)(f, "cmbErrLogLevel").Items
                File.Delete(log)
                Settings("ErrorLogLevel") = level
                Misc.ErrorLog(New ApplicationException("logged"), "", "ConfigTests", Misc.ErrLogLevel.Errors)
                Assert.Equal(level <> "None", File.Exists(log))
            Next
            File.Delete(log)
            Dim levels As ComboBox = Box(Of ComboBox)(f, "cmbPollLogLevel")
            For i As Integer = 0 To levels.Items.Count - 1
                Settings("PollLogLevel") = levels.Items(i)
                Using p As New fmPoll_byList
                    Assert.Equal(i, Box(Of ComboBox)(p, "cmbLogLevel").SelectedIndex)
                End Using
            Next
        End Using
    End Sub

    <Fact>
    Public Sub EncryptedConnectionStringIsTheOneDatabaseOpens()
        Dim plain As String = "Driver={PostgreSQL Unicode};Server=127.0.0.1;Database=bravono;Uid=postgres;BoolsAsChar=0"
        Using f As fmConfigure = LoadedDialog()
            f.Show()
            Box(Of ComboBox)(f, "cmbProvider").Text = "System.Data.Odbc"
            Box(Of CheckBox)(f, "cbEncrypt").Checked = True
            Dim tb As TextBox = Box(Of TextBox)(f, "tbConnect")
            tb.Focus()
            tb.Text = plain
            ' leaving each box stores its value, as a user's Tab does
            Box(Of ComboBox)(f, "cmbProvider").Focus()
            Box(Of Button)(f, "bnSave").Focus()
            Dim cfg As ConfigXML = CType(GetType(fmConfigure).GetField("cfg", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), ConfigXML)
            cfg.SaveSettings()
        End Using
        Dim stored As String = New ConfigXML().GetValue(ConfigXML.Section.Application, "ConnectionString")
        Assert.Matches("^[0-9A-F]+$", stored)

        Settings.Reload()
        Using db As New Database
            Dim con As System.Data.Common.DbConnection = CType(GetType(Database).GetField("con", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(db), System.Data.Common.DbConnection)
            Assert.IsType(Of System.Data.Odbc.OdbcConnection)(con)
            Assert.Equal(plain, con.ConnectionString)
        End Using
    End Sub

    <Fact>
    Public Sub ViewFontAndDetailsComeBackOnTheNextStart()
        Using f As New fmMain
            f.Show()
            Application.DoEvents()
            For Each menu As ToolStripMenuItem In f.MainMenuStrip.Items
                For Each item As ToolStripItem In menu.DropDownItems
                    If item.Name = "tsmiViewGrid" Or item.Name = "tsmiDetails" Then item.PerformClick()
                Next
            Next
            Settings("DefaultFont") = "DejaVu Sans, 12pt"
        End Using
        Settings.Save()   ' as My.Application does when the program ends

        ' in the config file's userSettings, where the next start and the dialog's User tab read them
        Assert.Equal("Grid", New ConfigXML().GetValue(ConfigXML.Section.User, "DefaultView"))
        Dim restarted As ApplicationSettingsBase = NextStart()
        Assert.Equal("Grid", restarted("DefaultView"))
        Assert.Equal("DejaVu Sans, 12pt", restarted("DefaultFont"))
        Assert.False(CBool(restarted("DefaultDoDetails")))
    End Sub

End Class
