Imports System.Management
Imports System.Net.Sockets
Imports System.IO
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.DirectoryServices
Imports System.ComponentModel
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.Data

Partial Public Class Snoop
    Implements IDisposable
    ''' <summary>
    ''' Each instance targets one machine. The constructor gathers the shared values below and adds
    ''' one SOS row, and GetAccounts and GetAdmins add rows keyed by ID.
    ''' </summary>
    Private RemotePC As String
    Private ds As BRAVONODataSet
    Private MachineName As String
    Private ID As String
    Private IsWin32 As Boolean
    Private OSVer As Double
    Private DomainRole As Integer
    Private SystemDrive As String
    Private SystemRoot As String
    Private SystemDirectory As String
    Private ProgramFiles As String
    Private ProgramFilesx86 As String
    Private CommonProgramFiles As String
    Private CommonProgramFilesx86 As String
    Private WinDir As String
    Private AllUsersProfile As String
    Private Is64bit As Boolean
    Private wmi As Management.ManagementClass
    Private reg_hklm As RegistryKey
    Private reg_hkcr As RegistryKey
    Private reg_hku As RegistryKey
    Private UID As String
    Private SID As String
    Private Netcard() As Integer = {}
    Private culture As CultureInfo
    Private disposed As Boolean
    Private ProfileList As Specialized.StringDictionary
    Private SystemPathVars As Specialized.StringDictionary

    Sub New(ByVal PC_Name As String, ByVal SOSOSds As BRAVONODataSet)
        If IsNothing(SOSOSds) Then
            ' A null dataset is rejected before any connection is made.
            Throw New ApplicationException("DataSet parameter can not be null")
        Else
            RemotePC = PC_Name
            ds = SOSOSds

            '6/2/08 - initialize variables that are used in multiple sub-routines 
            MachineName = ""
            ID = ""
            IsWin32 = False
            OSVer = 0
            DomainRole = 0
            SystemDrive = "C:"
            SystemRoot = "C:\Windows"
            SystemDirectory = "C:\Windows\System32"
            ProgramFiles = "C:\Program Files"
            ProgramFilesx86 = "C:\Program Files (x86)"
            CommonProgramFiles = "C:\Program Files\Common Files"
            CommonProgramFilesx86 = "C:\Program Files (x86)\Common Files"
            WinDir = "C:\Windows"
            AllUsersProfile = "C:\Documents and Settings\All Users"
            Is64bit = False
            wmi = Nothing
            reg_hkcr = Nothing
            reg_hklm = Nothing
            reg_hku = Nothing
            SID = ""
            UID = ""

            culture = New CultureInfo("en-US", True)
            ' Runs before GetInitialData, so it precedes all WMI and registry access.
            SetPrivileges()
            ProfileList = New Specialized.StringDictionary
            SystemPathVars = New Specialized.StringDictionary

            Try
                GetInitialData()
            Catch
                If RemotePC <> "" Then
                    If Not IsNothing(reg_hklm) Then reg_hklm.Close()
                    If Not IsNothing(reg_hkcr) Then reg_hkcr.Close()
                    If Not IsNothing(reg_hku) Then reg_hku.Close()
                End If
                Throw
            End Try

        End If
    End Sub
    Private Sub GetInitialData()
        Dim idx As Integer
        Dim scope As ManagementScope
        Dim NewSOS As BRAVONODataSet.SOSRow
        Dim SystemStruct As RegistryKey
        Dim dbl As Boolean
        Dim str, SysCreds, wmiPath As String
        Dim mgnObj As ManagementObject
        Dim ver() As String

        'check if remote PC is on network and set scope if it is...
        If RemotePC <> "" Then
            ' Connect fails here, before any registry access or row is written, if the host is
            ' unreachable or access is denied. The exception leaves the constructor.
            scope = New ManagementScope("\\" & RemotePC & "\root\cimv2")
            scope.Options.Authentication = AuthenticationLevel.Packet
            scope.Options.Impersonation = ImpersonationLevel.Impersonate
            scope.Connect()
        End If

        'Registry Connections
        If RemotePC <> "" Then
            reg_hklm = RegistryKey.OpenRemoteBaseKey(RegistryHive.LocalMachine, RemotePC)
            reg_hkcr = RegistryKey.OpenRemoteBaseKey(RegistryHive.ClassesRoot, RemotePC)
            reg_hku = RegistryKey.OpenRemoteBaseKey(RegistryHive.Users, RemotePC)
        Else
            reg_hklm = Registry.LocalMachine
            reg_hkcr = Registry.ClassesRoot
            reg_hku = Registry.Users
        End If

        'get computername and logged on user from Win32_ComputerSystem
        SysCreds = ""
        wmiPath = ""
        If RemotePC <> "" Then
            ' The trailing colon separates namespace from class. An empty path uses the local
            ' default namespace.
            wmiPath = "\\" & RemotePC & "\root\cimv2:"
        End If

        wmi = New Management.ManagementClass(wmiPath & "Win32_ComputerSystem")
        For Each mgnObj In wmi.GetInstances()
            MachineName = mgnObj.Item("Name").ToString

            If Not IsNothing(mgnObj.Item("UserName")) Then SysCreds = mgnObj.Item("UserName").ToString
            If Not IsNothing(mgnObj.Item("DomainRole")) Then DomainRole = Convert.ToInt32(mgnObj.Item("DomainRole"))
            If mgnObj.Item("SystemType").ToString.IndexOf("64") >= 0 Then Is64bit = True
        Next

        'retrieve Operating system versions and drives from Win32_OperatingSystem
        wmi.Path.RelativePath = "Win32_OperatingSystem"
        For Each mgnObj In wmi.GetInstances
            SystemRoot = mgnObj.Item("WindowsDirectory").ToString
            SystemDrive = Microsoft.VisualBasic.Left(SystemRoot, 2)
            If Not IsNothing(mgnObj.Item("SystemDirectory")) Then SystemDirectory = mgnObj.Item("SystemDirectory").ToString

            ver = Split(mgnObj.Item("Version").ToString, ".")
            If ver.GetUpperBound(0) >= 1 Then
                ' Only major.minor is kept. It is parsed with the invariant culture so the dot is
                ' the decimal separator on any locale: "5.1.2600" gives 5.1 and "6.1.7601" gives
                ' 6.1. Without a dot in Version, OSVer stays 0.
                OSVer = Double.Parse(ver(0) & "." & ver(1), System.Globalization.CultureInfo.InvariantCulture)
            End If

            If Not IsNothing(mgnObj.Item("OSType")) Then
                ' OSType 18 is Windows NT in Win32_OperatingSystem, so IsWin32 means the NT
                ' family. It gates the admin-share check, the admin test, GetAccounts and
                ' GetAdmins.
                If Convert.ToInt32(mgnObj.Item("OSType")) = 18 Then IsWin32 = True
            End If
        Next

        Dim ID_eth0 = "", Manufacturer = ""
        'retrieve Manufacturer and address from Win32_NetworkAdapter. VSE Eval and others using filtered net adapters
        'we will use first unfiltered, connected adapter to set ID since MacAddress could be taken.
        wmi.Path.RelativePath = "Win32_NetworkAdapter"
        For Each mgnObj In wmi.GetInstances
            Manufacturer = mgnObj.Item("Manufacturer")
            ' Takes the first adapter that has a MAC, whose name does not start with "WAN" and
            ' whose manufacturer is not Microsoft.
            If (Not IsNothing(mgnObj.Item("MACAddress")) AndAlso Not mgnObj.Item("Name").ToString.StartsWith("WAN")) _
                And Manufacturer <> "Microsoft" Then
                ID_eth0 = mgnObj.Item("MACAddress").ToString
                Exit For
            End If
        Next
        'if no unfiltered, connected netcard - get the info from win32_networkadapterconfiguration
        If ID_eth0 = "" Then
            wmi.Path.RelativePath = "Win32_NetworkAdapterConfiguration"
            For Each mgnObj In wmi.GetInstances
                If Not IsNothing(mgnObj.Item("MACAddress")) Then
                    ID_eth0 = mgnObj.Item("MACAddress").ToString
                    Exit For
                End If
            Next
        End If


        'set ID...
        If ID_eth0 = "" Then ID = MachineName Else ID = MachineName & "(" & ID_eth0 & ")"
        'make sure we can access the admin share - if not and win32 throw error
        Try
            ' Only checks that SystemRoot can be read through its UNC path, and the time is
            ' discarded. A failure is fatal only on NT, where readable registry implies a readable
            ' share.
            Dim dt As DateTime = File.GetLastWriteTime(ConvUNC(RemotePC, SystemRoot))
        Catch ex As Exception
            'if remote pc is win32 and we can read from reg, file should be readable
            If IsWin32 Then Throw New ApplicationException("Can't get read from Administrative share", ex)
        End Try

        'check for remote admin priviliges
        dbl = False
        If RemotePC <> "" Then
            'check for null sysCreds on headless
            If SysCreds = "" Then SysCreds = GetRemoteUser(MachineName, reg_hku)
        Else
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                ' In a remote session the process's own account is used instead of the WMI value.
                If IsRemoteSession() Then
                    SysCreds = Environment.UserDomainName & "\" & Environment.UserName
                End If
            End If
        End If

        'separate userID/UID from userName/UName and begin setting them to lower case.
        If SysCreds <> "" Then
            ' InStr is 1-based. "DOM\bob" gives idx 4, SysCreds "bob" and UID "DOM\bob". Without a
            ' backslash, UID becomes MachineName\bob.
            idx = Microsoft.VisualBasic.InStr(SysCreds, "\")
            If idx > 0 Then
                UID = SysCreds
                SysCreds = Microsoft.VisualBasic.Mid(SysCreds, idx + 1)
            Else
                UID = MachineName & "\" & SysCreds
            End If

            'then check for local admin privileges
            'only check for win32 (win9x will lock up on getdirectoryentry) - checks admin priv locally and via registry for remote
            If IsWin32 Then
                If RemotePC <> "" Then
                    ' Remote admin checks run only on version 5.0 and later.
                    If OSVer > 4 Then 'win2k, xp and higher
                        dbl = IsRemoteAdmin(MachineName, reg_hku, UID)
                    End If
                Else
                    dbl = IsAdmin()
                End If
            End If

            ' Uppercased so GetAdmins can compare it with Admin_UserID.ToUpper on NT4.
            UID = UID.ToUpper
        End If

        ' These two must be present before the ExpandEnv calls below. StringDictionary.Add throws
        ' on a duplicate key, so this setup can run only once per instance.
        SystemPathVars.Add("systemdrive", SystemDrive)
        SystemPathVars.Add("systemroot", SystemRoot)
        'need systemroot and systemdrive in the path variables to expand values read from registry
        SystemStruct = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", False)
        If Not IsNothing(SystemStruct) Then
            'strip (x86) in case the values were redirected for a 32 bit process
            ProgramFiles = SystemStruct.GetValue("ProgramFilesDir", ProgramFiles).ToString.Replace(" (x86)", "")
            'commonprogramfiles on most OS's is driven by this variable. HKLM/Microsoft/Windows/CurrentVersion/CommonFilesDir
            CommonProgramFiles = SystemStruct.GetValue("CommonFilesDir", CommonProgramFiles).ToString.Replace(" (x86)", "")
            ProgramFilesx86 = ProgramFiles & " (x86)"
            'get the 32 bit path by adding (x86) to the program files folder of Common Program Files
            CommonProgramFilesx86 = Path.GetDirectoryName(CommonProgramFiles) & " (x86)\" & Path.GetFileName(CommonProgramFiles)
            SystemStruct.Close()
        End If
        If Not IsWin32 Then AllUsersProfile = SystemRoot & "\All Users"

        SystemStruct = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList", False)
        If Not IsNothing(SystemStruct) Then
            ' Read unexpanded so ExpandEnv resolves variables with the target's values in
            ' SystemPathVars rather than this process's environment.
            str = SystemStruct.GetValue("ProgramData", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
            AllUsersProfile = ExpandEnv(RemotePC, str, SystemPathVars)
            If AllUsersProfile = "" Then AllUsersProfile = SystemStruct.GetValue("AllUsersProfile", "All Users").ToString
            Dim ProfilesDir As String
            ' Below 5 (NT4), profiles live under SystemRoot\Profiles.
            If OSVer < 5 Then
                ProfilesDir = SystemRoot & "\Profiles"
            Else
                str = SystemStruct.GetValue("ProfilesDirectory", "C:\Documents and Settings", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
                ProfilesDir = ExpandEnv(RemotePC, str, SystemPathVars)
            End If
            If AllUsersProfile.Length > 2 Then
                ' A value without a drive letter, such as "All Users", is taken as relative to
                ' ProfilesDir, giving e.g. "C:\Documents and Settings\All Users". Values of two
                ' characters or fewer are left as they are.
                If AllUsersProfile.Substring(1, 1) <> ":" Then AllUsersProfile = ProfilesDir & "\" & AllUsersProfile
            End If
            SystemStruct.Close()
        End If

        ' Added only after AllUsersProfile is final. Both spellings of each x86 name map to the
        ' same path.
        SystemPathVars.Add("programfiles", ProgramFiles)
        SystemPathVars.Add("programfilesx86", ProgramFilesx86)
        SystemPathVars.Add("programfiles(x86)", ProgramFilesx86)
        SystemPathVars.Add("commonprogramfiles", CommonProgramFiles)
        SystemPathVars.Add("commonprogramfilesx86", CommonProgramFilesx86)
        SystemPathVars.Add("commonprogramfiles(x86)", CommonProgramFilesx86)
        SystemPathVars.Add("windir", SystemRoot)
        SystemPathVars.Add("allusersprofile", AllUsersProfile)

        ' One SOS row per instance, with all flags starting False. GetAdmins later writes
        ' ds.SOS(0), which assumes this is the table's first row.
        NewSOS = ds.SOS.NewSOSRow
        NewSOS.ID = ID
        NewSOS.PC_Name = MachineName
        NewSOS.UserName = SysCreds.ToLower
        NewSOS.IsAdmin = dbl
        NewSOS.CurrentDate = Now
        NewSOS.DHCP = False
        NewSOS.Net_Services = False
        NewSOS.CDROM = False
        NewSOS.Modem = False
        NewSOS.SoundCard = False
        NewSOS.PCMCIA = False
        NewSOS.SCSI = False
        NewSOS.SmartCard = False
        NewSOS.USB = False
        NewSOS.AutoUpdate = False
        ds.SOS.AddSOSRow(NewSOS)

    End Sub

    Public Sub GetAccounts()
        Dim NewAccount As BRAVONODataSet.AccountsRow
        Dim de As DirectoryEntry
        Dim net As ManagementObject
        Dim computer As DirectoryEntry
        Dim userprop As Integer
        Dim SidString As String

        If DomainRole < 4 And IsWin32 Then 'DomainRole = 4 and 5 are Win2k domain controllers. You can't view local users on domain controllers.
            ' DomainRole 0 and 2 are standalone workstation and server. 1 and 3 are domain members
            ' and always take the WinNT branch below.
            Try
                'Account Info
                If (DomainRole = 0 Or DomainRole = 2) And OSVer < 6 Then 'server 2008 instances gave exception on getdirectoryentry
                    'The GetDirectoryEntry thows an exception on Win9X
                    wmi.Path.RelativePath = "Win32_UserAccount"
                    For Each net In wmi.GetInstances
                        NewAccount = ds.Accounts.NewAccountsRow
                        NewAccount.ID_Account = ID
                        ' Left trims to the column's MaxLength, since a longer string would make
                        ' the assignment throw.
                        NewAccount.Account = Microsoft.VisualBasic.Left(net.Item("Name").ToString, ds.Accounts.AccountColumn.MaxLength)
                        'Fullname is sometimes zero length string. Adding nonzero length test fixes this
                        If Not IsNothing(net.Item("FullName")) AndAlso net.Item("FullName").ToString.Length > 0 Then _
                            NewAccount.Account_FullName = Microsoft.VisualBasic.Left(net.Item("FullName").ToString, ds.Accounts.Account_FullNameColumn.MaxLength)
                        'Description is sometimes zero length string. Adding nonzero length test fixes this
                        If Not IsNothing(net.Item("Description")) AndAlso net.Item("Description").ToString.Length > 0 Then _
                            NewAccount.Account_Description = Microsoft.VisualBasic.Left(net.Item("Description").ToString, ds.Accounts.Account_DescriptionColumn.MaxLength)
                        NewAccount.Account_Disabled = CType(net.Item("Disabled"), Boolean)
                        NewAccount.Account_LockedOut = CType(net.Item("Lockout"), Boolean)
                        NewAccount.Account_PwdRequired = CType(net.Item("PasswordRequired"), Boolean)
                        NewAccount.Account_PwdChangeable = CType(net.Item("PasswordChangeable"), Boolean)
                        NewAccount.Account_PwdExpires = CType(net.Item("PasswordExpires"), Boolean)
                        'get scid 500 for global security - to be used in checking files
                        If Not IsNothing(net.Item("SID")) AndAlso net.Item("SID").ToString.EndsWith("-500") Then SID = net.Item("SID").ToString.Substring(0, net.Item("SID").ToString.Length - 4)
                        ds.Accounts.AddAccountsRow(NewAccount)
                    Next
                Else
                    'If the OS type is domain member or if we are on a newer OS we need to use active directory to
                    'get a list of users attached to the local machine, not win32_useraccount.
                    computer = New DirectoryEntry("WinNT://" & MachineName & ",Computer")
                    For Each de In computer.Children
                        Try
                            If de.SchemaClassName = "User" Then
                                NewAccount = ds.Accounts.NewAccountsRow
                                NewAccount.ID_Account = ID
                                NewAccount.Account = Microsoft.VisualBasic.Left(de.Name, ds.Accounts.AccountColumn.MaxLength)
                                'Fullname is sometimes zero length string. Adding nonzero length test fixes this
                                If Not IsNothing(de.Properties("FullName")) AndAlso de.Properties("FullName").Value.ToString.Length > 0 Then _
                                    NewAccount.Account_FullName = Microsoft.VisualBasic.Left(de.Properties("FullName").Value.ToString, ds.Accounts.Account_FullNameColumn.MaxLength)
                                'Description is sometimes zero length string. Adding nonzero length test fixes this
                                If Not IsNothing(de.Properties("Description")) AndAlso de.Properties("Description").Value.ToString.Length > 0 Then _
                                    NewAccount.Account_Description = Microsoft.VisualBasic.Left(de.Properties("Description").Value.ToString, ds.Accounts.Account_DescriptionColumn.MaxLength)
                                userprop = CType(de.Properties("UserFlags").Value, Integer)
                                ' UserFlags bits are &H2 disabled, &H10 locked out, &H20 password not
                                ' required, &H40 password can't change and &H10000 password never
                                ' expires, so the last three are inverted. For example &H10202 gives
                                ' Disabled True, PwdRequired True and PwdExpires False.
                                NewAccount.Account_Disabled = (userprop And &H2) <> 0
                                NewAccount.Account_LockedOut = (userprop And &H10) <> 0
                                NewAccount.Account_PwdRequired = Not ((userprop And &H20) <> 0)
                                NewAccount.Account_PwdChangeable = Not ((userprop And &H40) <> 0)
                                NewAccount.Account_PwdExpires = Not ((userprop And &H10000) <> 0)
                                'get scid 500 for global security - to be used in checking files
                                If Not IsNothing(de.Properties("objectSID")) Then
                                    SidString = SIDtoString(CType(de.Properties("objectSID").Value, Byte()))
                                    If SidString.EndsWith("-500") Then SID = SidString.Substring(0, SidString.Length - 4)
                                End If
                                ds.Accounts.AddAccountsRow(NewAccount)
                            End If
                        Finally
                            de.Dispose()
                        End Try
                    Next
                End If
            Catch ex As Exception
                ' Any failure adds one placeholder row whose Account holds the error text. Rows
                ' added before the failure stay.
                NewAccount = ds.Accounts.NewAccountsRow
                NewAccount.ID_Account = ID
                NewAccount.Account_Disabled = False
                NewAccount.Account_LockedOut = False
                NewAccount.Account_PwdRequired = False
                NewAccount.Account_PwdChangeable = False
                NewAccount.Account_PwdExpires = False
                NewAccount.Account = Microsoft.VisualBasic.Left("Error: " & ex.Message, ds.Accounts.AccountColumn.MaxLength)
                ds.Accounts.AddAccountsRow(NewAccount)
                ErrorLog(ex, MachineName, "Account", ErrLogLevel.Errors)
            Finally
                If Not IsNothing(computer) Then computer.Dispose()
            End Try
        End If
    End Sub

    Public Sub GetAdmins()
        Dim NewAdmin As BRAVONODataSet.AdminsRow

        Dim Domain As String
        Dim User As String

        If IsWin32 Then
            'Admin Info
            'A good explanation of Win32_GroupUser queries is in the MS kb article 811659
            Try
                ' Matches the Administrators group under BUILTIN or the machine name. Only the
                ' first hit's Domain is used in the membership query.
                Dim wmiQueryString As String = "SELECT * FROM Win32_Group WHERE (Domain=" & _
                    CHR(39) & "BUILTIN" & CHR(39) & " OR Domain=" & CHR(39) & MachineName & CHR(39) & ")" & _
                    " AND Name=" & chr(39) & "Administrators" & chr(39)
                Dim searcher As ManagementObjectSearcher
                Dim query As ManagementObjectSearcher
                Dim query2 As EnumerationOptions
                Dim timeout As TimeSpan = New TimeSpan(0, 0, 0, 30, 0)
                Dim localmgmtobj As ManagementObject
                'search for BUILTIN group and if found, look for administrators. If not found use the machine's administrators group
                query = New ManagementObjectSearcher(wmi.Scope, New ObjectQuery(wmiQueryString))
                Domain = ""
                For Each localmgmtobj In query.Get
                    Domain = localmgmtobj("Domain").ToString
                    Exit For
                Next

                'EnumerationOptions with a timeout so a hanging query doesn't block the scan
                Dim wmiQueryString2 As String = _
                    "Select PartComponent from Win32_GroupUser where GroupComponent=" & _
                    CHR(34) & "Win32_Group.Domain='" & Domain & "',Name='Administrators'" & CHR(34)

                Dim partPath As String
                ' Arguments are no context, a 30-second timeout, block size 1, not rewindable and
                ' return immediately, with the rest False.
                query2 = New EnumerationOptions(Nothing, timeout, 1, False, True, False, False, False, False, False)
                Try
                    searcher = New ManagementObjectSearcher(wmi.Scope, New ObjectQuery(wmiQueryString2), query2)
                    For Each localmgmtobj In searcher.Get
                        NewAdmin = ds.Admins.NewAdminsRow
                        NewAdmin.ID_Admin = ID
                        partPath = localmgmtobj("PartComponent").ToString
                        ' PartComponent is an object path such as
                        ' \\PC\root\cimv2:Win32_UserAccount.Domain="PC",Name="bob". Splitting on
                        ' double quotes puts the domain at index 1 and the name at index 3.
                        Domain = Split(partPath, CHR(34))(1)
                        User = Split(partPath, CHR(34))(3)
                        NewAdmin.Admin_UserID = Domain & "\" & User
                        'get type . This is in the same query for speed and efficiency
                        If partPath.IndexOf("Win32_Group") >= 0 Then
                            NewAdmin.Admin_AcctType = "Group"
                        Else
                            NewAdmin.Admin_AcctType = "User"
                        End If
                        ds.Admins.AddAdminsRow(NewAdmin)

                        'set admin value in SOS class for bug in NT4 where admin priviledge not an ok. However, remote users id as admin
                        If Not RemotePC = "" And OSVer = 4 And IsWin32 Then If UID = NewAdmin.Admin_UserID.ToUpper And NewAdmin.Admin_AcctType = "User" Then ds.SOS(0).IsAdmin = True
                    Next
                Catch ex As ManagementException
                    ' A timeout keeps the admin rows already added. Any other ManagementException
                    ' goes to the outer handler, which adds an error row.
                    If ex.ErrorCode = ManagementStatus.Timedout Then
                        'Intentionally ignore timeouts - looks like related to Novell client
                    Else
                        Throw
                    End If
                End Try
                'Sort Administrators Table
                DataTableSort(ds.Tables("Admins"), "Admin_UserID")
            Catch ex As Exception
                NewAdmin = ds.Admins.NewAdminsRow
                NewAdmin.ID_Admin = ID
                NewAdmin.Admin_UserID = Microsoft.VisualBasic.Left("Error: " & ex.Message, ds.Admins.Admin_UserIDColumn.MaxLength)
                ds.Admins.AddAdminsRow(NewAdmin)
                ErrorLog(ex, MachineName, "Admins", ErrLogLevel.Errors)

            End Try
        End If

    End Sub

End Class
