Imports System.ComponentModel

' The registry a collection reads: Snoop's registry-fed tables for the local stand-in PC (WS7) and a
' remote one (XP1), and the rules the reading rests on, through the program's own RegistryKey and
' Misc over the advapi32 stand-in and the stand-in PCs' registry data.
<Collection("StandIn")>
Public Class RegistryTests

    ''' <summary>
    ''' The SID of a domain user whose profile and binary Sid value the tests read. It ends in five
    ''' sub-authorities.
    ''' </summary>
    Private Const jsmith As String = "S-1-5-21-400000000-500000000-600000000-1105"
    ''' <summary>
    ''' The SID ending in relative ID 500, the built-in Administrator. Collection mounts this
    ''' account's hive under HKEY_USERS.
    ''' </summary>
    Private Const WS7Admin As String = "S-1-5-21-100000001-100000002-100000003-500"

    <Fact>
    Public Sub LocalCollectionFillsTheRegistryTablesAndUnmountsTheHivesItMounted()
        Dim ds As New BRAVONODataSet
        ' An empty PC name makes Snoop collect from this PC. Using is avoided so the hive can be
        ' checked between collection and Dispose.
        Dim sp As New Snoop("", ds)
        sp.GetAutoUpdate()
        sp.GetComponents()
        sp.GetProfiles()
        sp.GetDesktop()
        sp.GetInternet()
        sp.GetMapped()
        sp.GetEmail()
        sp.GetRegistry()
        sp.GetSoftware()
        sp.GetQFE()
        Assert.Contains(WS7Admin, Registry.Users.GetSubKeyNames)
        sp.Dispose()

        ' Dispose unmounts the hive that the collection mounted, so its SID is gone from
        ' HKEY_USERS.
        Assert.DoesNotContain(WS7Admin, Registry.Users.GetSubKeyNames)
        Assert.Equal("http://SRV1:8530", ds.AutoUpdate(0).AutoUpdate_Server)
        Assert.True(Has(ds.Components, Function(r) r.Component = "Internet Explorer" And r.Component_Version = "11.0.9600.0"))
        Assert.True(Has(ds.Profiles, Function(r) r.Profile_Owner = "STANDIN\jsmith" And r.Profile_IsAdmin))
        ' the logged-on user's hive is loaded; the local Administrator's is mounted from its NTUSER.DAT
        Assert.True(Has(ds.Desktop, Function(r) r.Desktop_ScreenSaver = "C:\Windows\system32\Bubbles.scr" And r.Desktop_SS_Timeout = 600))
        ' The second screen-saver row comes from the hive mounted from the Administrator's
        ' NTUSER.DAT.
        Assert.True(Has(ds.Desktop, Function(r) r.Desktop_ScreenSaver = "C:\Windows\system32\scrnsave.scr" And r.Desktop_SS_Timeout = 900))
        Assert.True(Has(ds.Internet, Function(r) r.Internet_ProxyServers = "SRV1:8080" And r.Internet_ProxyBypassLocal And r.Internet_CacheSize = 256000))
        Assert.True(Has(ds.Mapped, Function(r) r.Mapped = "H" And r.Mapped_Path = "\\SRV1\Home\jsmith" And r.Mapped_Type = "Disk"))
        Assert.True(Has(ds.Email, Function(r) r.Email_CachedMode And r.Email_ExchangeServer = "SRV1" And r.Email_PST_Path = "C:\Users\jsmith\AppData\Local\Microsoft\Outlook\jsmith.pst"))
        Assert.True(Has(ds.Registry, Function(r) r.Registry_Value = "Windows 7 Professional"))
        ' both views of a 64-bit PC
        Assert.True(Has(ds.Software, Function(r) r.Software = "Microsoft Office Professional Plus 2013" And r.Software_InstallDate = New Date(2013, 3, 12)))
        ' The name is matched with its two spaces as stored.
        Assert.True(Has(ds.Software, Function(r) r.Software.StartsWith("Microsoft Visual C++ 2010  x64")))
        Assert.True(Has(ds.QFE, Function(r) r.QFE = "KB2468871" And r.QFE_Category = "Microsoft .NET Framework 4 Client Profile"))
        Assert.True(Has(ds.QFE, Function(r) r.QFE = "KB2604111"))
        Assert.True(Has(ds.QFE, Function(r) r.QFE = "KB973123" And r.QFE_Category = "Microsoft Office Professional Plus 2013"))
    End Sub

    <Fact>
    Public Sub RemoteCollectionReadsTheXPPCsRegistry()
        Dim ds As New BRAVONODataSet
        ' A named PC is read through the remote registry instead of the local one.
        Dim sp As New Snoop("XP1", ds)
        sp.GetDevices()
        sp.GetPC()
        sp.GetProfiles()
        sp.GetEmail()
        sp.GetStartup()
        sp.GetQFE()
        sp.GetVirusSummary()
        sp.Dispose()

        Assert.True(Has(ds.Devices, Function(r) r.Device_Category = "Modems"))
        Assert.Equal("ACPI Multiprocessor PC", ds.PC(0).PC_HAL)
        Assert.Equal("Betty Jones", ds.PC(0).PC_Comment)
        Assert.True(ds.PC(0).PC_DSTEnabled)
        Assert.True(Has(ds.Profiles, Function(r) r.Profile_Owner = "STANDIN\bjones" And Not r.Profile_IsAdmin))
        Assert.True(Has(ds.Profiles, Function(r) r.Profile_Owner = "XP1\Administrator" And r.Profile_IsAdmin))
        Assert.True(Has(ds.Email, Function(r) Not r.Email_CachedMode And r.Email_PST_Path.EndsWith("\bjones\Local Settings\Application Data\Microsoft\Outlook\Outlook.pst") And r.Email_PST_Size > 0))
        Assert.True(Has(ds.Startup, Function(r) r.Startup_Location = "HKLM Run" And r.Startup_Name = "vptray"))
        Assert.True(Has(ds.Startup, Function(r) r.Startup_Location = "HKCU Run" And r.Startup_Name = "ctfmon.exe"))
        Assert.True(Has(ds.QFE, Function(r) r.QFE = "KB958644" And r.QFE_Category = "Windows XP"))
        Assert.True(Has(ds.QFE, Function(r) r.QFE = "Q147222" And r.QFE_Category = "HotFix"))
        Assert.Equal(New Date(2026, 12, 12, 12, 45, 16), ds.SOS(0).Virus_Scan)
    End Sub

    <Fact>
    Public Sub ValuesComeBackAsTheirTypes()
        Dim hklm As RegistryKey = Registry.LocalMachine
        Dim tz As RegistryKey = hklm.OpenSubKey("SYSTEM\CurrentControlSet\Control\TimeZoneInformation")
        ' A DWORD comes back as Integer, sign kept.
        Assert.Equal(-60, tz.GetValue("DaylightBias"))
        Assert.Equal("Eastern Standard Time", tz.GetValue("StandardName"))
        Dim disks As RegistryKey = hklm.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\{4d36e967-e325-11ce-bfc1-08002be10318}")
        ' A multi-string value comes back as a String array.
        Assert.Equal(New String() {"PartMgr"}, CType(disks.GetValue("UpperFilters"), String()))
        Dim profiles As RegistryKey = hklm.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList")
        ' Expandable strings are expanded unless DoNotExpandEnvironmentNames is passed. The
        ' expanded form uses this process's SystemDrive variable.
        Assert.Equal("%SystemDrive%\Users", profiles.GetValue("ProfilesDirectory", "", RegistryValueOptions.DoNotExpandEnvironmentNames))
        Assert.Equal(Environment.GetEnvironmentVariable("SystemDrive") & "\Users", profiles.GetValue("ProfilesDirectory"))
        ' a binary SID: its string form is the profile's key name, and the account behind it is found
        Dim sid As Byte() = profiles.OpenSubKey(jsmith).GetValue("Sid")
        ' A revision byte, a count byte, a 6-byte authority and five 4-byte sub-authorities give 1
        ' + 1 + 6 + 5 × 4 = 28 bytes.
        Assert.Equal(28, sid.Length)
        Assert.Equal(jsmith, Misc.SIDtoString(sid))
        ' SidToName takes either the binary form or the string form. A local account is named with
        ' the upper-cased machine name, and a remote one is looked up on that PC.
        Assert.Equal("STANDIN\jsmith", Misc.SidToName("", sid))
        Assert.Equal("STANDIN\admin1", Misc.SidToName("SRV1", "S-1-5-21-400000000-500000000-600000000-1107"))
        Assert.Equal(Environment.MachineName.ToUpper & "\Administrator", Misc.SidToName("", WS7Admin))
        ' an unknown account keeps its SID, after the round trip through the binary form
        Assert.Equal("S-1-5-21-9-8-7-1000", Misc.SidToName("", "S-1-5-21-9-8-7-1000"))
        ' Text that is not a SID comes back unchanged.
        Assert.Equal("not a sid", Misc.SidToName("", "not a sid"))
    End Sub

    <Fact>
    Public Sub The32BitViewIsWow6432NodeOnA64BitPCAndTheSameKeyOnA32BitOne()
        Const Uninstall As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall"
        Dim hklm As RegistryKey = Registry.LocalMachine
        Dim view32 As String() = hklm.OpenSubKey(Uninstall, False, RegWow64Options.KEY_WOW64_32KEY).GetSubKeyNames
        Dim view64 As String() = hklm.OpenSubKey(Uninstall, False, RegWow64Options.KEY_WOW64_64KEY).GetSubKeyNames
        Assert.Contains("{90150000-0011-0000-0000-0000000FF1CE}", view32)
        Assert.DoesNotContain("{90150000-0011-0000-0000-0000000FF1CE}", view64)
        ' With no view option, the key lists the same subkeys as the 64-bit view.
        Assert.Equal(view64, hklm.OpenSubKey(Uninstall).GetSubKeyNames)
        ' HKEY_CLASSES_ROOT has the two views as well
        Assert.NotNull(Registry.ClassesRoot.OpenSubKey("CLSID\{00020900-0000-0000-C000-000000000046}", False, RegWow64Options.KEY_WOW64_32KEY))
        ' This class is registered only in the 32-bit view, so the default view finds nothing.
        Assert.Null(Registry.ClassesRoot.OpenSubKey("CLSID\{00020900-0000-0000-C000-000000000046}"))

        Dim xp As RegistryKey = RegistryKey.OpenRemoteBaseKey(RegistryHive.LocalMachine, "XP1")
        ' On XP1 both view options give the same subkey list.
        Assert.Equal(xp.OpenSubKey(Uninstall, False, RegWow64Options.KEY_WOW64_64KEY).GetSubKeyNames, xp.OpenSubKey(Uninstall, False, RegWow64Options.KEY_WOW64_32KEY).GetSubKeyNames)
        xp.Close()
    End Sub

    <Fact>
    Public Sub MissingKeysValuesAndPCsFailAsOnWindows()
        Dim hklm As RegistryKey = Registry.LocalMachine
        Assert.Null(hklm.OpenSubKey("SOFTWARE\No Such Vendor"))
        Dim cv As RegistryKey = hklm.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion")
        ' A missing value returns the given default, or Nothing when no default is given.
        Assert.Equal("none", cv.GetValue("No Such Value", "none"))
        Assert.Null(cv.GetValue("No Such Value"))
        ' The Win32 codes are access denied (5) for DENIED1 and network path not found (53) for a
        ' name with no PC behind it.
        Assert.Equal(5, Assert.Throws(Of Win32Exception)(Function() RegistryKey.OpenRemoteBaseKey(RegistryHive.LocalMachine, "DENIED1")).NativeErrorCode)
        Assert.Equal(53, Assert.Throws(Of Win32Exception)(Function() RegistryKey.OpenRemoteBaseKey(RegistryHive.LocalMachine, "OLDPC1")).NativeErrorCode)
        ' a hive that is not mounted: the error Snoop.Dispose passes over
        Assert.Equal(87, Assert.Throws(Of Win32Exception)(Sub() Misc.UnMountHive("SRV1", "S-1-5-21-9-8-7-1000")).NativeErrorCode)
    End Sub

    <Fact>
    Public Sub AWriteIsSeenByLaterReadsOnEveryConnection()
        ' The write goes through the PC's address and the read goes through the name SRV1. The
        ' check therefore passes only if both reach the same stored data.
        Dim hku As RegistryKey = RegistryKey.OpenRemoteBaseKey(RegistryHive.Users, "127.0.10.8")
        Dim desktop As RegistryKey = hku.OpenSubKey("S-1-5-21-400000000-500000000-600000000-1107\Control Panel\Desktop", True)
        ' One value of each of three types: a DWORD from an Integer, a QWORD from a Long above
        ' Integer's range, and binary from a byte array.
        desktop.SetValue("RegistryTestsDWord", 42)
        desktop.SetValue("RegistryTestsQWord", 5000000000L)
        desktop.SetValue("RegistryTestsBinary", New Byte() {1, 2, 255})
        ' The keys are closed before the values are read back on a new connection.
        desktop.Close()
        hku.Close()

        ' SRV1's logged-on user is its HKEY_CURRENT_USER
        Dim again As RegistryKey = RegistryKey.OpenRemoteBaseKey(RegistryHive.CurrentUser, "SRV1").OpenSubKey("Control Panel\Desktop")
        Assert.Equal(42, again.GetValue("RegistryTestsDWord"))
        ' A value too large for Integer was stored as a QWORD and comes back as Long, not
        ' truncated.
        Assert.Equal(5000000000L, again.GetValue("RegistryTestsQWord"))
        Assert.Equal(New Byte() {1, 2, 255}, CType(again.GetValue("RegistryTestsBinary"), Byte()))
        ' Values that have been written are listed by GetValueNames as well as returned by
        ' GetValue.
        Assert.Contains("RegistryTestsQWord", again.GetValueNames)
    End Sub

End Class
