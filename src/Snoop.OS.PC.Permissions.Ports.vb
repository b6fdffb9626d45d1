' Gathers an inventory of one machine's operating system, computer settings, share permissions and
' port counts, and writes it into the typed DataSet ds. The data comes from WMI through the shared
' wmi object, whose Path.RelativePath is reassigned before every GetInstances or InvokeMethod
' call, and also from the registry through reg_hklm, from Active Directory over LDAP, and from
' files reached through ConvUNC. Each method adds rows keyed by ID to its own table, and GetOS,
' GetPC and GetPorts also copy summary values into ds.SOS(0), so that row must already exist.
' GetPermissions reads ds.Shares, so shares must be collected before it runs. Each method's catch
' block adds one row whose text starts with "Error: " and then calls ErrorLog.
Imports System.DirectoryServices
Imports System.Management
Imports System.Net
Imports System.Net.NetworkInformation
Imports Microsoft.Win32
Imports System.IO
Partial Public Class Snoop
    Implements IDisposable

    ''' <summary>
    ''' Adds one OS row per Win32_OperatingSystem instance and overwrites ds.SOS(0).OS and OS_Build
    ''' each time, so with several instances the last one wins. If anything throws, the row being
    ''' built is dropped and an error row is added instead; rows already added by earlier iterations
    ''' remain.
    ''' </summary>
    Public Sub GetOS()

        Try
            ' Every WMI query in this class goes through the one shared wmi object, so the class
            ' to enumerate must be set right before each GetInstances.
            wmi.Path.RelativePath = "Win32_OperatingSystem"
            For Each wmiOS As ManagementObject In wmi.GetInstances()
                Dim rowOS As BRAVONODataSet.OSRow
                rowOS = ds.OS.NewOSRow
                rowOS.ID_OS = ID

                ' Operating System
                Dim nPos As Integer
                ' The Name property holds the OS name followed by "|" and path details. InStr is
                ' 1-based, so "Windows X|C:\WINDOWS|..." gives nPos 10, and Left(..., 9) yields
                ' "Windows X". If there is no "|", Caption is used instead.
                nPos = InStr(wmiOS("Name").ToString, "|")
                Dim OSName As String
                If nPos > 0 Then
                    OSName = Microsoft.VisualBasic.Left(wmiOS("Name").ToString, nPos - 1)
                Else
                    OSName = wmiOS("Caption").ToString
                End If

                'Service Pack
                Dim OSSP As String = ""
                ' When csdversion is missing, OSSP stays empty and the Trim on the next assignment
                ' removes the trailing space.
                If Not IsNothing(wmiOS("csdversion")) Then
                    OSSP = wmiOS("csdversion").ToString
                End If

                ' Every text value is cut with Left to its column's MaxLength, so it cannot exceed
                ' the column's length limit.
                rowOS.OS = Left(Trim(OSName & " " & OSSP), ds.OS.OSColumn.MaxLength)
                rowOS.OS_Version = Left(wmiOS("Version").ToString, ds.OS.OS_VersionColumn.MaxLength)

                'Install Date
                If Not IsNothing(wmiOS("installdate")) Then
                    ' WMI dates use the CIM datetime string format; ManagementDateTimeConverter
                    ' turns them into a DateTime.
                    rowOS.OS_InstallDate = ManagementDateTimeConverter.ToDateTime(wmiOS("installdate").ToString)
                End If

                rowOS.OS_RegUser = Left(wmiOS("registereduser").ToString, ds.OS.OS_RegUserColumn.MaxLength)
                If Not IsNothing(wmiOS("organization")) Then
                    rowOS.OS_Organization = Left(wmiOS("organization").ToString, ds.OS.OS_OrganizationColumn.MaxLength)
                End If
                rowOS.OS_SerialNumber = Left(wmiOS("SerialNumber").ToString, ds.OS.OS_SerialNumberColumn.MaxLength)

                ' For NT the class-level OSVer is inserted with one decimal place. For example,
                ' "Microsoft Windows NT Workstation" with OSVer 4 and "Service Pack 6" becomes
                ' "Windows NT Workstation 4.0 SP 6".
                If OSName.StartsWith("Microsoft Windows NT") Then
                    ' hacks for NT 4.0 etc.
                    ds.SOS(0).OS = Left(Replace(OSName, "Microsoft ", "") & " " & Format(OSVer, "0.0") & " " & Trim(Replace(OSSP, "Service Pack", "SP")), ds.OS.OSColumn.MaxLength)
                Else
                    ' For example, "Microsoft Windows XP Professional" with "Service Pack 3"
                    ' becomes "Windows XP Professional SP 3". The text is truncated to the OS
                    ' table's column length, not to the SOS column's length.
                    ds.SOS(0).OS = Left(Replace(OSName, "Microsoft ", "") & " " & Trim(Replace(OSSP, "Service Pack", "SP")), ds.OS.OSColumn.MaxLength)
                End If
                ' OS_Build takes the version string already truncated for the OS table.
                ds.SOS(0).OS_Build = rowOS.OS_Version

                ' The row is added only after every field is set, so a failure partway through
                ' never leaves a half-filled OS row in the table.
                ds.OS.AddOSRow(rowOS)

            Next
        Catch ex As Exception
            Dim rowOS As BRAVONODataSet.OSRow
            rowOS = ds.OS.NewOSRow
            rowOS.ID_OS = ID
            rowOS.OS = Left("Error: " & ex.Message, ds.OS.OSColumn.MaxLength)
            ds.OS.AddOSRow(rowOS)
            ErrorLog(ex, MachineName, "OS", ErrLogLevel.Errors)

        End Try

    End Sub

    ''' <summary>
    ''' Builds one PC row from Win32_ComputerSystem, the registry, Active Directory and file
    ''' timestamps, and copies the domain, comment and network-services flag to ds.SOS(0). Any
    ''' exception not caught locally discards the row and adds a row whose PC column holds the error
    ''' text.
    ''' </summary>
    Public Sub GetPC()

        Try
            Dim rowPC As BRAVONODataSet.PCRow
            rowPC = ds.PC.NewPCRow()
            rowPC.ID_PC = ID
            Dim Domain As String = ""

            wmi.Path.RelativePath = "Win32_ComputerSystem"
            ' Each instance overwrites rowPC's fields and Domain, so if there are several
            ' instances the last one decides.
            For Each wmiCS As ManagementObject In wmi.GetInstances
                rowPC.PC = Left(wmiCS("Name").ToString, ds.PC.PCColumn.MaxLength)
                ' CurrentTimeZone is the UTC offset in minutes.
                rowPC.PC_Timezone = CType(wmiCS("CurrentTimeZone"), Integer)
                ' A missing DomainRole property is treated as a pre-NT system, and the workgroup
                ' name is then read, uppercased, from the VNETSUP registry key.
                If IsNothing(wmiCS("DomainRole")) Then
                    ' Win98 and other non Win32
                    Dim regkey As RegistryKey = reg_hklm.OpenSubKey("System\CurrentControlSet\Services\VxD\VNETSUP", False)
                    If Not IsNothing(regkey) Then
                        If Not IsNothing(regkey.GetValue("Workgroup")) Then
                            Domain = regkey.GetValue("Workgroup").ToString.ToUpper()
                        End If
                        regkey.Close()
                    End If
                Else
                    Domain = wmiCS("Domain").ToString
                    ' The test uses the class-level DomainRole, not wmiCS("DomainRole"). If the
                    ' domain has no dot and the role is neither 0 nor 2, a non-empty Tcpip
                    ' Parameters Domain value replaces the WMI domain name.
                    If (Domain.IndexOf(".") < 0) And (DomainRole <> 0) And (DomainRole <> 2) Then
                        ' Not in a Domain and not a WorkGroup server, we should have some registry entries
                        Dim regkey As RegistryKey = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Services\Tcpip\Parameters", False)
                        If Not IsNothing(regkey) Then
                            If Not IsNothing(regkey.GetValue("Domain")) Then
                                Dim rkDomain As String = regkey.GetValue("Domain").ToString
                                If rkDomain <> "" Then
                                    Domain = rkDomain
                                End If
                            End If
                            regkey.Close()
                        End If
                    End If
                End If
                rowPC.PC_DomainName = Left(Domain, ds.PC.PC_DomainNameColumn.MaxLength)
                ' Choose is 1-based, hence DomainRole + 1; for example, role 1 gives "Domain
                ' Member" and role 5 gives "PDC". A role outside 0 to 5 makes Choose return
                ' Nothing, so ToString throws and control goes to the error row.
                rowPC.PC_DomainRole = Choose(DomainRole + 1, "WorkGroup", "Domain Member", "WorkGroup Server", "Domain Server", "BDC", "PDC").ToString
                rowPC.PC_NetServices = CType(wmiCS("NetworkServerModeEnabled"), Boolean)
                rowPC.PC_SystemType = Left(wmiCS("SystemType").ToString, ds.PC.PC_SystemTypeColumn.MaxLength)
            Next

            ' DaylightBias may be REG_BINARY, which arrives as a Byte() and is judged by its first
            ' byte, or a DWORD converted directly, where any nonzero value such as -60 gives True.
            ' A missing value falls back to 0, giving False.
            rowPC.PC_DSTEnabled = False
            Dim regkey2 As RegistryKey = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Control\TimeZoneInformation", False)
            If Not IsNothing(regkey2) Then
                Dim val As Object = regkey2.GetValue("DaylightBias", 0)
                If val.GetType() Is GetType(Byte()) Then
                    rowPC.PC_DSTEnabled = CBool(CType(val, Byte())(0))
                Else
                    rowPC.PC_DSTEnabled = CBool(val)
                End If
                regkey2.Close()
            End If


            Dim onDomain As Boolean = False
            ' Active Directory lookups run only for domain roles with a dotted domain name whose
            ' first character is not a dot, for example "corp.example.com".
            If (DomainRole <> 0) And (DomainRole <> 2) And (Domain.IndexOf(".") > 0) Then
                ' on a Domain
                Dim PartitionEntry As New DirectoryEntry
                Dim shortdomain As String = ""
                Try
                    Dim query() As String = Domain.Split(".")
                    Dim dn As String = "DC=" & Join(query, ",DC=")
                    PartitionEntry.Path = "LDAP://CN=Partitions,CN=Configuration," & dn
                    For Each deChild As DirectoryEntry In PartitionEntry.Children
                        ' The partition whose nCName matches the domain DN, compared
                        ' case-insensitively, supplies the NetBIOS domain name.
                        If deChild.Properties("nCName").Value.ToString.ToLower = dn.ToLower Then
                            shortdomain = deChild.Properties("nETBIOSName").Value.ToString()
                            onDomain = True
                            Exit For
                        End If
                    Next
                Catch ex As System.Runtime.InteropServices.COMException
                    ' domain is something like DNS.nett, which prevents it from working
                    shortdomain = Left(Domain.Split(".")(0).ToUpper, 14) ' makes a best guess of what the short name is
                    ' onDomain is set even for the guessed name, so the AD path lookup below still
                    ' runs. Only COMException is handled here; any other exception reaches the
                    ' outer catch.
                    onDomain = True
                End Try

                ' If no partition matched, PC_DomainNameNB stays null.
                If shortdomain <> "" Then rowPC.PC_DomainNameNB = shortdomain

            End If

            ' Win32_OperatingSystem is queried again only to read LastBootUpTime.
            wmi.Path.RelativePath = "Win32_OperatingSystem"
            For Each wmiOS As ManagementObject In wmi.GetInstances
                If Not IsNothing(wmiOS("LastBootUpTime")) Then
                    rowPC.PC_LastBoot = ManagementDateTimeConverter.ToDateTime(wmiOS("LastBootUpTime").ToString)
                End If
            Next

            ' A setting starting with "\" is prefixed with SystemDrive, so "\logon.log" becomes
            ' "C:\logon.log" when SystemDrive is "C:". The path then goes through ExpandEnv and
            ' ConvUNC, and the file's last write time is recorded as the last login.
            Dim lastloginFile As String = My.Settings.LastLoginFile
            If lastloginFile <> "" Then
                If lastloginFile.ToUpper.StartsWith("\") Then
                    lastloginFile = SystemDrive & lastloginFile
                End If
                Dim lastLoginPath As String = ExpandEnv(RemotePC, lastloginFile, SystemPathVars)
                If System.IO.File.Exists(ConvUNC(RemotePC, lastLoginPath)) Then
                    rowPC.PC_LastLogin = System.IO.File.GetLastWriteTime(ConvUNC(RemotePC, lastLoginPath))
                End If
            End If

            ' The number of Win32_Desktop instances is stored as the user count.
            Dim users As Integer = 0
            wmi.Path.RelativePath = "Win32_Desktop"
            For Each objD As ManagementObject In wmi.GetInstances
                users = users + 1
            Next
            rowPC.PC_NumUsers = users

            Dim strChassis = ""
            wmi.Path.RelativePath = "Win32_SystemEnclosure"
            For Each objSE As ManagementObject In wmi.GetInstances
                ' ChassisTypes is an array of numeric codes. Choose maps code 1 to "Other", 3 to
                ' "Desktop" and 10 to "Notebook". Code 0 or any code above 24 makes Choose return
                ' Nothing, and the raw number is written instead. Codes from all enclosures are
                ' joined with ", ", for example "Desktop, Notebook".
                Dim chassis As UInt16() = objSE("ChassisTypes")
                If IsNothing(chassis) Then Continue For
                For Each chas As UShort In chassis
                    If strChassis <> "" Then strChassis = strChassis & ", "
                    Dim chasName As Object = Choose(Convert.ToInt32(chas), "Other", "Unknown", "Desktop", "Low Profile", "Pizza Box", "Mini Tower", "Tower", "Portable", "Laptop", "Notebook", "Hand Held", "Docking Station", "All in One", "Sub Notebook", "Space Saving", "Lunch Box", "Main System", "Expansion", "SubChassis", "Bus Expansion", "Peripheral", "Storage", "Rank Mount", "Sealed")
                    If IsNothing(chasName) Then chasName = chas
                    strChassis = strChassis & chasName.ToString()
                Next
            Next
            rowPC.PC_ChassisType = Left(strChassis, ds.PC.PC_ChassisTypeColumn.MaxLength)

            ' The AD distinguished name is first taken from the Group Policy machine state in the
            ' registry. Only if that leaves PC_ADPath null is an LDAP search by cn made, and a
            ' COMException from that search leaves the path null.
            If onDomain Then

                Dim regkey3 As RegistryKey = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Group Policy\State\Machine", False)
                If Not IsNothing(regkey3) Then
                    If Not IsNothing(regkey3.GetValue("Distinguished-Name")) Then
                        rowPC.PC_ADPath = Left(regkey3.GetValue("Distinguished-Name").ToString, ds.PC.PC_ADPathColumn.MaxLength)
                    End If
                    regkey3.Close()
                End If

                If rowPC.IsPC_ADPathNull Then
                    Try
                        Using rootEntry As New DirectoryEntry("LDAP://" & Domain)
                            Dim compSearcher As DirectorySearcher
                            Dim compSearchResult As SearchResult = Nothing
                            compSearcher = New DirectorySearcher(rootEntry, "(&(objectclass=computer)(cn=" & MachineName & "))")
                            Using compSearcher
                                compSearchResult = compSearcher.FindOne

                                If Not IsNothing(compSearchResult) Then
                                    rowPC.PC_ADPath = Left(compSearchResult.Properties("distinguishedName")(0).ToString, ds.PC.PC_ADPathColumn.MaxLength)
                                End If
                            End Using
                        End Using
                    Catch ex As System.Runtime.InteropServices.COMException
                    End Try
                End If

            End If

            ' A non-empty class-level SID is used as is. Otherwise, for roles 4 and 5 with a known
            ' AD path, the computer's objectSid string is split on "-" and its last part dropped,
            ' so "S-1-5-21-a-b-c-1000" becomes "S-1-5-21-a-b-c".
            If Not (SID = "") Then
                rowPC.PC_SID = SID
            ElseIf (DomainRole > 3) And Not (rowPC.IsPC_ADPathNull) Then
                Try
                    Dim pc As DirectoryEntry
                    pc = New DirectoryEntry("LDAP://" & rowPC.PC_ADPath)
                    Dim sid2 As Byte() = CType(pc.Properties("objectSid").Value, Byte())
                    Dim aSID As String = SIDtoString(sid2)
                    Dim arSID() As String = aSID.Split("-")
                    ReDim Preserve arSID(UBound(arSID) - 1)
                    rowPC.PC_SID = Join(arSID, "-")
                Catch ex As System.Runtime.InteropServices.COMException

                End Try
            End If

            ' When the lanmanserver key exists, srvcomment supplies the comment; otherwise the
            ' VNETSUP comment value is used.
            Dim regkey4 As RegistryKey = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Services\lanmanserver\parameters", False)
            If IsNothing(regkey4) Then
                ' Win9x
                regkey4 = reg_hklm.OpenSubKey("System\CurrentControlSet\Services\VxD\VNETSUP", False)
                If Not IsNothing(regkey4) Then
                    If Not IsNothing(regkey4.GetValue("comment")) Then
                        rowPC.PC_Comment = Left(regkey4.GetValue("comment").ToString, ds.PC.PC_CommentColumn.MaxLength)
                    End If
                    regkey4.Close()
                End If
            Else
                ' NT etc
                If Not IsNothing(regkey4.GetValue("srvcomment")) Then
                    rowPC.PC_Comment = Left(regkey4.GetValue("srvcomment").ToString, ds.PC.PC_CommentColumn.MaxLength)
                End If
                regkey4.Close()
            End If

            Dim regkey5 As RegistryKey = reg_hklm.OpenSubKey("HARDWARE\RESOURCEMAP\Hardware Abstraction Layer", False)
            If Not IsNothing(regkey5) Then
                ' The first subkey name under the HAL resource map is recorded as the HAL. An
                ' empty subkey list makes the index throw, which leads to the error row.
                rowPC.PC_HAL = Left(regkey5.GetSubKeyNames()(0), ds.PC.PC_HALColumn.MaxLength)
                regkey5.Close()
            End If

            ' Check for Joined date on Poor Man's Domains
            Dim IDfcache As String = ConvUNC(RemotePC, SystemRoot & "\system32\config\netlogon.ftl")
            ' The creation time of netlogon.ftl is recorded as the join date. A SYSVOL directory
            ' found below then overwrites it, so SYSVOL takes precedence.
            If File.Exists(IDfcache) Then
                rowPC.PC_JoinedDomain = File.GetCreationTime(IDfcache)
            End If
            Dim regkey6 As RegistryKey = reg_hklm.OpenSubKey("System\CurrentControlSet\Services\Netlogon\Parameters", False)
            If Not IsNothing(regkey6) Then
                Dim sysvol As String = regkey6.GetValue("SYSVOL", "").ToString
                If sysvol <> "" Then
                    sysvol = ConvUNC(RemotePC, sysvol)
                    If Directory.Exists(sysvol) Then
                        rowPC.PC_JoinedDomain = Directory.GetCreationTime(sysvol)
                    End If
                End If
                regkey6.Close()
            End If

            ds.SOS(0).PC_Domain = rowPC.PC_DomainName
            ' Reading a null typed column throws, so the comment is copied only when it was set.
            If Not rowPC.IsPC_CommentNull Then
                ds.SOS(0).PC_Comment = rowPC.PC_Comment
            End If
            ds.SOS(0).Net_Services = rowPC.PC_NetServices

            ds.PC.AddPCRow(rowPC)

        Catch ex As Exception
            Dim rowPC As BRAVONODataSet.PCRow
            ' Values filled in before the failure stay on the discarded row; only this new row
            ' carries the error text and the two Boolean defaults.
            rowPC = ds.PC.NewPCRow()
            rowPC.ID_PC = ID
            rowPC.PC_DSTEnabled = False
            rowPC.PC_NetServices = False
            rowPC.PC = Left("Error: " & ex.Message, ds.PC.PCColumn.MaxLength)
            ds.PC.AddPCRow(rowPC)
            ErrorLog(ex, MachineName, "PC", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' For Win32 hosts that have share rows, adds one Permissions row per ACE of each share's
    ''' security descriptor. Counter starts at 0 and numbers rows across all shares. An exception in
    ''' the outer Try ends processing of the remaining shares and adds one row with Perm_ID -1.
    ''' </summary>
    Public Sub GetPermissions()

        If (ds.Shares.Count > 0) And (IsWin32) Then
            Dim tName As String = ""
            Dim Counter As Integer
            Try
                For Each rowz As BRAVONODataSet.SharesRow In ds.Shares
                    tName = rowz.Share_Desc
                    ' Share rows that are themselves error rows, or that have no path, are
                    ' skipped.
                    If Not (tName.StartsWith("Error:")) And Not (rowz.IsShare_PathNull) Then

                        Dim skip As Boolean = False
                        Dim tObj As ManagementBaseObject = Nothing

                        Try
                            ' Targets the share's Win32_LogicalShareSecuritySetting instance by
                            ' its Name key, and InvokeMethod waits at most five seconds.
                            wmi.Path.RelativePath = "Win32_LogicalShareSecuritySetting.Name=""" & tName & """"
                            Dim tTO As TimeSpan = New TimeSpan(0, 0, 0, 5)
                            Dim tIO As InvokeMethodOptions = New InvokeMethodOptions(Nothing, tTO)
                            tObj = wmi.InvokeMethod("GetSecurityDescriptor", Nothing, tIO)
                        Catch ex As ManagementException
                            ' NotFound adds a single "Everyone / Full Control" row and skips ACE
                            ' parsing. Any other ManagementException is rethrown to the outer
                            ' catch, which stops the loop.
                            If ex.ErrorCode = ManagementStatus.NotFound Then
                                ' Set to everyone full control, per Microsoft knowbase article Q317351
                                Dim rowPerm As BRAVONODataSet.PermissionsRow
                                rowPerm = ds.Permissions.NewPermissionsRow
                                rowPerm.ID_Perm = ID
                                rowPerm.Perm_ID = Counter
                                rowPerm.Perm_Target = tName
                                rowPerm.Perm_Type = "Allow"
                                rowPerm.Perm_Name = "Everyone"
                                rowPerm.Perm_Permission = "Full Control"
                                ds.Permissions.AddPermissionsRow(rowPerm)

                                skip = True
                                Counter = Counter + 1
                            Else
                                Throw
                            End If
                        End Try

                        If Not skip Then
                            ' Descriptor is the method's output security descriptor, and its DACL
                            ' is an array of ACE objects.
                            Dim tSD As ManagementBaseObject = tObj("Descriptor") ' Win32_SecurityDescriptor
                            Dim tD() As ManagementBaseObject = tSD("DACL") ' Win32_ACE
                            If IsNothing(tD) Then
                                ' A null DACL grants everyone full control
                                Dim rowNull As BRAVONODataSet.PermissionsRow = ds.Permissions.NewPermissionsRow
                                rowNull.ID_Perm = ID
                                rowNull.Perm_ID = Counter
                                rowNull.Perm_Target = tName
                                rowNull.Perm_Type = "Allow"
                                rowNull.Perm_Name = "Everyone"
                                rowNull.Perm_Permission = "Full Control"
                                ds.Permissions.AddPermissionsRow(rowNull)
                                Counter = Counter + 1
                                ' After the single null-DACL row, an empty array makes the ACE
                                ' loop below run zero times.
                                tD = New ManagementBaseObject() {}
                            End If

                            Dim i As ManagementBaseObject ' Win32_ACE

                            For Each i In tD

                                Dim rowPerm As BRAVONODataSet.PermissionsRow
                                rowPerm = ds.Permissions.NewPermissionsRow
                                rowPerm.ID_Perm = ID
                                rowPerm.Perm_ID = Counter
                                rowPerm.Perm_Target = tName
                                ' AceType 0, 1 and 2 map to "Allow", "Deny" and "Audit". Any other
                                ' value makes Choose return Nothing, and ToString throws into the
                                ' outer catch.
                                rowPerm.Perm_Type = Choose(Convert.ToInt64(i("AceType")) + 1, "Allow", "Deny", "Audit").ToString

                                Dim Tr As ManagementBaseObject

                                Tr = CType(i("Trustee"), ManagementBaseObject)

                                ' A trustee with a domain is written as "DOMAIN\Name". Without a
                                ' domain only Name is used, and with neither, Perm_Name stays
                                ' unset.
                                If Not IsNothing(Tr("Domain")) Then
                                    rowPerm.Perm_Name = Left(Tr("Domain").ToString & "\" & Tr("Name").ToString, ds.Permissions.Perm_NameColumn.MaxLength)
                                ElseIf Not IsNothing(Tr("Name")) Then
                                    rowPerm.Perm_Name = Left(Tr("Name").ToString, ds.Permissions.Perm_NameColumn.MaxLength)
                                End If

                                ' MaskToString turns the numeric access mask into the permission
                                ' text.
                                rowPerm.Perm_Permission = Left(MaskToString(Convert.ToInt32(i("AccessMask"))), ds.Permissions.Perm_PermissionColumn.MaxLength)
                                ds.Permissions.AddPermissionsRow(rowPerm)
                                Counter = Counter + 1
                            Next
                        End If
                    End If
                Next
            Catch ex As Exception
                Dim rowPerm As BRAVONODataSet.PermissionsRow
                rowPerm = ds.Permissions.NewPermissionsRow
                rowPerm.ID_Perm = ID
                rowPerm.Perm_ID = -1
                ' tName is still empty only if the first share row failed before its description
                ' was read, so the first share's description is used instead.
                If tName = "" Then tName = ds.Shares(0).Share_Desc ' if we actually failed on the first share (IE we are empty)
                rowPerm.Perm_Target = tName
                rowPerm.Perm_Type = Left("Error: " & ex.Message, ds.Permissions.Perm_TypeColumn.MaxLength)
                ds.Permissions.AddPermissionsRow(rowPerm)
                Counter = Counter + 1

                ErrorLog(ex, MachineName, "Permissions", ErrLogLevel.Errors)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Counts the WMI instances of six port and controller classes into one Ports row. Nonzero
    ''' PCMCIA or USB counts set flags on ds.SOS(0). On failure the counts are lost with the unadded
    ''' row, and a row carrying only the error message is added.
    ''' </summary>
    Public Sub GetPorts()

        Dim rowPort As BRAVONODataSet.PortsRow
        Dim portcount As Integer

        Try
            rowPort = ds.Ports.NewPortsRow
            rowPort.ID_Ports = ID

            portcount = 0
            wmi.Path.RelativePath = "Win32_SerialPort"
            For Each objPort As ManagementObject In wmi.GetInstances
                portcount = portcount + 1
            Next
            rowPort.Ports_Serial = portcount

            portcount = 0
            wmi.Path.RelativePath = "Win32_ParallelPort"
            For Each objPort As ManagementObject In wmi.GetInstances
                portcount = portcount + 1
            Next
            rowPort.Ports_Parallel = portcount

            portcount = 0
            wmi.Path.RelativePath = "Win32_InfraredDevice"
            For Each objPort As ManagementObject In wmi.GetInstances
                portcount = portcount + 1
            Next
            rowPort.Ports_IR = portcount

            portcount = 0
            wmi.Path.RelativePath = "Win32_PCMCIAController"
            For Each objPort As ManagementObject In wmi.GetInstances
                portcount = portcount + 1
            Next
            rowPort.Ports_PCMCIA = portcount
            ' The SOS flags are only ever set to True here; a zero count leaves any earlier value
            ' in place.
            If portcount > 0 Then
                ds.SOS(0).PCMCIA = True
            End If

            portcount = 0
            wmi.Path.RelativePath = "Win32_USBController"
            For Each objPort As ManagementObject In wmi.GetInstances
                portcount = portcount + 1
            Next
            rowPort.Ports_USB = portcount
            If portcount > 0 Then
                ds.SOS(0).USB = True
            End If

            portcount = 0
            wmi.Path.RelativePath = "Win32_1394Controller"
            For Each objPort As ManagementObject In wmi.GetInstances
                portcount = portcount + 1
            Next
            rowPort.Ports_Firewire = portcount

            ds.Ports.AddPortsRow(rowPort)

        Catch ex As Exception
            rowPort = ds.Ports.NewPortsRow
            rowPort.ID_Ports = ID
            rowPort.Ports_Message = Left("Error: " & ex.Message, ds.Ports.Ports_MessageColumn.MaxLength)
            ds.Ports.AddPortsRow(rowPort)
            ErrorLog(ex, MachineName, "Ports", ErrLogLevel.Errors)
        End Try

    End Sub


End Class
