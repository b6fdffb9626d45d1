' Collects several kinds of inventory from a local or remote Windows machine: printers, processes,
' user profiles, installed updates, configured registry values, services and shares. Each method
' appends rows keyed by ID to its own table in the shared dataset ds. The WMI-based methods share
' the single wmi object and each switches its RelativePath to the class it needs before
' enumerating, while the others read through reg_hklm, reg_hku and reg_hkcr. Every method catches
' its own exceptions, adds a row whose text starts with "Error: " and logs through Misc.ErrorLog,
' so a failure ends only that method. GetProfiles also fills ProfileList, mapping profile names to
' SIDs, with "*" marking hives it mounted itself, and then drops entries whose hive cannot be
' opened.
Imports System.Management
Imports System.Collections.Specialized
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Snoop
    Implements IDisposable

    Public Sub GetPrinters()
        Try
            ' Zero-based sequence number given to every printer enumerated, including those the
            ' filter below skips.
            Dim Printer_ID As Integer = 0
            Dim row As BRAVONODataSet.PrintersRow
            Dim obj As ManagementObject
            Dim port As String
            wmi.Path.RelativePath = "Win32_Printer"
            For Each obj In wmi.GetInstances
                row = ds.Printers.NewPrintersRow
                row.ID_Printer = ID
                row.Printer_ID = Printer_ID
                row.Printer = Strings.Left(obj("Caption").ToString, ds.Printers.PrinterColumn.MaxLength)
                row.Printer_Port = Strings.Left(obj("PortName").ToString, ds.Printers.Printer_PortColumn.MaxLength)
                ' The first three characters of the port name decide locality, e.g. "USB001" gives
                ' "USB".
                port = Strings.Left(row.Printer_Port, 3)
                ' Only printers on local-style ports whose names don't start with the listed
                ' prefixes or "\\" get a share name and become the SOS printer. Because each match
                ' overwrites SOS, the last matching printer wins.
                If (port = "LPT" Or port = "COM" Or port = "USB" Or port = "DOT") _
                 And Not row.Printer.StartsWith("Acrobat") _
                 And Not row.Printer.StartsWith("Adobe") _
                 And Not row.Printer.StartsWith("Generic") _
                 And Not row.Printer.StartsWith("\\") Then
                    If Not IsNothing(obj("ShareName")) Then row.Printer_SharedAs = Strings.Left(obj("ShareName").ToString, ds.Printers.Printer_SharedAsColumn.MaxLength)
                    ' Needs ds.SOS to already hold a row; otherwise the exception ends the loop
                    ' and goes to the Catch.
                    ds.SOS.Item(0).Printer = row.Printer
                End If
                ' Every printer is added, whether or not it passed the filter.
                ds.Printers.AddPrintersRow(row)
                Printer_ID += 1
            Next
        Catch ex As Exception
            Dim row As BRAVONODataSet.PrintersRow
            row = ds.Printers.NewPrintersRow
            row.ID_Printer = ID
            ' Printer_ID -1 marks the error row; rows added before the failure stay in the table.
            row.Printer_ID = -1
            row.Printer = Strings.Left("Error: " & ex.Message, ds.Printers.PrinterColumn.MaxLength)
            ds.Printers.AddPrintersRow(row)
            ' The type check is exact, so subclasses of ManagementException take the general path.
            ' A Failed status is logged at Full level and returns early, while anything else is
            ' logged at Errors level.
            If ex.[GetType] Is GetType(System.Management.ManagementException) Then
                Dim exp As System.Management.ManagementException = CType(ex, System.Management.ManagementException)
                If exp.ErrorCode = ManagementStatus.Failed Then
                    Misc.ErrorLog(ex, MachineName, "Printers", Misc.ErrLogLevel.Full)
                    Exit Sub
                End If
            End If
            Misc.ErrorLog(ex, MachineName, "Printers", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

    Public Sub GetProcesses()
        If IsWin32 Then
            ' Buffer reused for every process. InvokeMethod writes GetOwner's first output
            ' parameter, the user name, into element 0.
            Dim ownerInfo(0) As String
            Try
                Const METHODNAME_OWNER As String = "GetOwner"
                wmi.Path.RelativePath = "Win32_Process"
                For Each obj As ManagementObject In wmi.GetInstances
                    Dim row As BRAVONODataSet.ProcessesRow
                    row = ds.Processes.NewProcessesRow
                    row.ID_Process = ID
                    row.ProcessID = Convert.ToInt32(obj("ProcessID"))
                    row.Process = Strings.Left(obj("Description").ToString, ds.Processes.ProcessColumn.MaxLength)
                    If Not IsNothing(obj("ExecutablePath")) Then row.Process_Path = Strings.Left(obj("ExecutablePath").ToString, ds.Processes.Process_PathColumn.MaxLength)
                    Try
                        ' A return value of 0 means GetOwner succeeded; on any other value the
                        ' buffer is ignored and Process_Owner stays null.
                        Dim returnValue As Integer = Convert.ToInt32(obj.InvokeMethod(METHODNAME_OWNER, ownerInfo))
                        If (returnValue = 0) Then
                            row.Process_Owner = Strings.Left(ownerInfo(0), ds.Processes.Process_OwnerColumn.MaxLength)
                        End If
                    Catch exp As ManagementException When exp.ErrorCode = ManagementStatus.NotFound
                        ' The owner is not available for some processes. Ignore it.
                    End Try
                    ' Converts bytes to KB. The division yields a Double and CInt rounds half to
                    ' even, so 1536 bytes gives 2 and 2560 bytes also gives 2.
                    row.Process_Memory = CInt(Convert.ToInt64(obj("WorkingSetSize")) / 1024)
                    ds.Processes.AddProcessesRow(row)
                Next
                ' Runs once, after every row has been added.
                Misc.DataTableSort(ds.Processes, "ProcessID")
            Catch ex As Exception
                Dim row As BRAVONODataSet.ProcessesRow
                row = ds.Processes.NewProcessesRow()
                row.ID_Process = ID
                row.ProcessID = -1
                row.Process = Strings.Left("Error: " & ex.Message, ds.Processes.ProcessColumn.MaxLength)
                ds.Processes.AddProcessesRow(row)
                Misc.ErrorLog(ex, MachineName, "Processes", Misc.ErrLogLevel.Errors)
            End Try
        End If
    End Sub 'GetProcesses

    Public Sub GetProfiles()
        If IsWin32 Then
            Dim DefaultUserProfile As String
            Dim sidUserFullPath As String = ""
            Dim sid As String = ""
            Try
                ' Read once. It governs both hive mounting and how Profile_IsAdmin is worked out.
                Dim isAdmin As Boolean = Misc.IsAdmin
                ' Snapshot taken before any mounting, so hives mounted during this call are not in
                ' it.
                Dim mountedSubKeys() As String = reg_hku.GetSubKeyNames
                Dim profileList_key As RegistryKey = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows NT\CurrentVersion\ProfileList", False)
                If Not IsNothing(profileList_key) Then
                    Dim userProfileCount As Integer = 0			'Start a counter for Number of users
                    Try
                        For Each sid In profileList_key.GetSubKeyNames				'Look at all subkeys
                            Dim Flags As Integer				'"Flags" value indicates what the UP is
                            Dim sid_key As RegistryKey = profileList_key.OpenSubKey(sid, False)	'Open subkey
                            Try
                                ' A missing Flags value becomes -1, which excludes the entry
                                ' unless OSVer is 4.
                                Flags = CInt(sid_key.GetValue("Flags", -1))
                                Dim sidBytes As Byte() = CType(sid_key.GetValue("SID", Nothing), Byte())
                                ' On OSVer 6 and later, a subkey without a binary SID value is
                                ' treated like a flagged entry and skipped.
                                If OSVer >= 6 And IsNothing(sidBytes) Then Flags = -1
                                If (Flags = 0) Or (OSVer = 4) Then 'If "Flags" is zero or if NT, it's a real user
                                    ' The count includes entries whose profile directory turns out
                                    ' to be missing, so PC_NumUsers can exceed the number of rows.
                                    userProfileCount += 1				'Increment the number of user profiles
                                    ' Left unexpanded so that Misc.ExpandEnv can resolve the
                                    ' variables against the target's SystemPathVars rather than
                                    ' the local environment.
                                    Dim Profile_Path As String = sid_key.GetValue("ProfileImagePath", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString		'Get location of UP
                                    sidUserFullPath = Misc.ExpandEnv(RemotePC, Profile_Path, SystemPathVars)
                                    ' Profiles whose directory doesn't exist get no row and no
                                    ' ProfileList entry.
                                    If Directory.Exists(Misc.ConvUNC(RemotePC, sidUserFullPath)) Then
                                        Dim dt As LongDate
                                        ' The two registry DWORDs are the high and low halves of
                                        ' the last load time. LongDate.Long64 combines them for
                                        ' the file-time conversion further down.
                                        dt.date_hi = CInt(sid_key.GetValue("ProfileLoadTimeHigh", 0))	'Get time of UP
                                        dt.date_lo = CInt(sid_key.GetValue("ProfileLoadTimeLow", 0))	'Get time of UP
                                        Dim profileName As String = Path.GetFileName(sidUserFullPath)			'Get userid off of the user's directory
                                        ' An existing row with the same ID and truncated name is
                                        ' removed, so a repeated name leaves only the row seen
                                        ' last.
                                        Dim row As BRAVONODataSet.ProfilesRow = ds.Profiles.FindByID_ProfileProfile(ID, Strings.Left(profileName, ds.Profiles.ProfileColumn.MaxLength))
                                        If Not IsNothing(row) Then ds.Profiles.RemoveProfilesRow(row)
                                        Dim ProfileOwner As String
                                        ' The binary SID is preferred; the subkey name is used
                                        ' only when that value is absent.
                                        If Not IsNothing(sidBytes) Then
                                            ProfileOwner = Misc.SidToName(RemotePC, sidBytes)	'Convert sid to users' name
                                        Else
                                            ProfileOwner = Misc.SidToName(RemotePC, sid)	'Convert sid to users' name
                                        End If
                                        ' The hive is mounted only by an admin, and only when it
                                        ' isn't already loaded under HKU. It is mounted under the
                                        ' SID name and recorded with a "*" prefix. A failed mount,
                                        ' or a duplicate name making Add throw, is swallowed here.
                                        If isAdmin AndAlso Array.IndexOf(mountedSubKeys, sid) < 0 Then
                                            Try
                                                Misc.MountHive(RemotePC, sid, sidUserFullPath & "\NTUSER.DAT")	'Get remote registry
                                                ProfileList.Add(profileName, "*" & sid)
                                            Catch ex As Exception
                                                ' we can ignore this exception
                                            End Try
                                        End If
                                        ' Reached for hives that were already loaded or failed to
                                        ' mount; these are recorded with the bare SID.
                                        If Not ProfileList.ContainsKey(profileName) Then ProfileList.Add(profileName, sid)
                                        row = ds.Profiles.NewProfilesRow
                                        row.ID_Profile = ID
                                        row.Profile = Strings.Left(profileName, ds.Profiles.ProfileColumn.MaxLength)
                                        row.Profile_Path = Strings.Left(sidUserFullPath, ds.Profiles.Profile_PathColumn.MaxLength)
                                        If ProfileOwner <> "" Then row.Profile_Owner = Strings.Left(ProfileOwner, ds.Profiles.Profile_OwnerColumn.MaxLength)
                                        ' Without admin rights, or on OSVer 4, the flag is true
                                        ' only if ds.Admins already holds a row for this ID and
                                        ' owner name.
                                        If OSVer = 4 Or Not (isAdmin) Then
                                            row.Profile_IsAdmin = False
                                            If Not IsNothing(ds.Admins.FindByID_AdminAdmin_UserID(ID, ProfileOwner)) Then row.Profile_IsAdmin = True
                                        Else
                                            row.Profile_IsAdmin = Misc.IsRemoteAdmin(MachineName, reg_hku, ProfileOwner)
                                        End If
                                        ' Falls back to the NTUSER.DAT write time when no load
                                        ' time is stored. If neither source is available,
                                        ' Profile_LastLoad stays null.
                                        If dt.Long64 > 0 Then
                                            row.Profile_LastLoad = DateTime.FromFileTime(dt.Long64)
                                        ElseIf File.Exists(Misc.ConvUNC(RemotePC, sidUserFullPath & "\NTUSER.DAT")) Then
                                            row.Profile_LastLoad = File.GetLastWriteTime(Misc.ConvUNC(RemotePC, sidUserFullPath & "\NTUSER.DAT"))
                                        End If
                                        ds.Profiles.AddProfilesRow(row)	'Add record to the Profiles dataset
                                    End If
                                End If
                            Finally
                                sid_key.Close()
                            End Try
                        Next sid
                        ' Read after the loop and defaults to "Default User". It is used both as a
                        ' folder name and as a hive name below.
                        DefaultUserProfile = profileList_key.GetValue("DefaultUserProfile", "Default User").ToString
                    Finally
                        profileList_key.Close()          'Close open registry keys.
                    End Try
                    If ds.PC.Count > 0 Then ds.PC(0).PC_NumUsers = userProfileCount
                    ' The Default User row is built only when the table has a row, because its
                    ' path is derived from the first row's path.
                    If ds.Profiles.Count > 0 Then
                        Dim row As BRAVONODataSet.ProfilesRow
                        row = ds.Profiles.NewProfilesRow
                        row.ID_Profile = ID
                        row.Profile = "Default User"
                        sidUserFullPath = ds.Profiles(0).Profile_Path
                        Dim sidUserFullPathArray() As String = sidUserFullPath.Split("\"c)
                        sidUserFullPathArray(sidUserFullPathArray.Length - 1) = DefaultUserProfile
                        sidUserFullPath = Join(sidUserFullPathArray, "\")
                        row.Profile_Path = Strings.Left(sidUserFullPath, ds.Profiles.Profile_PathColumn.MaxLength)
                        row.Profile_IsAdmin = False
                        ds.Profiles.AddProfilesRow(row)
                        ' The Default User hive is mounted under the folder name rather than a
                        ' SID. Whether it is already loaded is checked against the same snapshot.
                        If isAdmin AndAlso Array.IndexOf(mountedSubKeys, DefaultUserProfile) < 0 Then
                            Try
                                Misc.MountHive(RemotePC, DefaultUserProfile, sidUserFullPath & "\NTUSER.DAT")		'Get remote registry
                                ProfileList.Add("Default User", "*" & DefaultUserProfile)
                            Catch ex As Exception
                                ' we can ignore this exception
                            End Try
                        End If
                        If Not ProfileList.ContainsKey("Default User") Then ProfileList.Add("Default User", DefaultUserProfile)
                    End If
                End If

                'Now remove users who don't have a hive (e.g. skip logon users)
                Dim removedProfiles As New StringCollection
                Dim profileName2 As String
                ' Each entry counts as usable only if HKU\<sid>\Control Panel opens; the "*"
                ' marker is stripped first. Names are collected and removed after the loop,
                ' because removing keys while enumerating ProfileList.Keys would throw.
                For Each profileName2 In ProfileList.Keys
                    Dim sid2 As String = ProfileList(profileName2).TrimStart("*"c)
                    Dim hkcu_key As RegistryKey
                    Try
                        hkcu_key = reg_hku.OpenSubKey(sid2 & "\Control Panel", False)	'Try to open a user's hive
                        If IsNothing(hkcu_key) Then
                            removedProfiles.Add(profileName2)				'Unless we succeed, mark them for removal
                        Else
                            hkcu_key.Close()
                        End If
                    Catch
                        removedProfiles.Add(profileName2)
                    End Try
                Next
                Dim profileName3 As String
                For Each profileName3 In removedProfiles
                    ProfileList.Remove(profileName3)
                Next
            Catch ex As Exception
                ' The error row carries "Error" as its name and the message in Profile_Path. Rows
                ' and ProfileList entries added before the failure remain.
                Dim row As BRAVONODataSet.ProfilesRow

                row = ds.Profiles.NewProfilesRow()
                row.ID_Profile = ID
                row.Profile = "Error"
                row.Profile_IsAdmin = False
                row.Profile_Path = Strings.Left("Error: " & ex.Message, ds.Profiles.Profile_PathColumn.MaxLength)
                ds.Profiles.AddProfilesRow(row)
                Misc.ErrorLog(ex, MachineName, "Profiles", Misc.ErrLogLevel.Errors)
            End Try
        End If
    End Sub 'GetProfiles

    Public Sub GetQFE()
        Try
            ' On 64-bit targets the 32-bit and 64-bit registry views are read separately, so both
            ' sets of updates are captured.
            Misc.GetQFE_2k(ds, reg_hklm, "SOFTWARE\Microsoft\Updates", RegWow64Options.KEY_WOW64_32KEY)
            If Is64bit Then Misc.GetQFE_2k(ds, reg_hklm, "SOFTWARE\Microsoft\Updates", RegWow64Options.KEY_WOW64_64KEY)
            Misc.GetQFE_9x(ds, reg_hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Setup\Updates")
            Misc.GetQFE_NT(ds, reg_hklm, "SOFTWARE\Microsoft\Windows NT\CurrentVersion\HotFix")
            Misc.GetQFE_Office(ds, reg_hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products", RegWow64Options.KEY_WOW64_32KEY)
            If Is64bit Then Misc.GetQFE_Office(ds, reg_hklm, "SOFTWARE\Microsoft\Windows\CurrentVersion\Installer\UserData\S-1-5-18\Products", RegWow64Options.KEY_WOW64_64KEY)
            ' The package folder is read through its UNC form so the same call works on remote
            ' machines.
            If OSVer >= 6 Then Misc.GetQFE_Vista(ds, Misc.ConvUNC(RemotePC, SystemRoot & "\Servicing\Packages"))
            If OSVer >= 5 Then
                Dim qfe_lastinstall As String = ""
                Dim qfe_lastinstall_date As Date = Date.MinValue
                Dim row As BRAVONODataSet.QFERow

                ' Scans every QFE row, including rows added before this call. The comparison is
                ' strict, so on equal dates the first row found is kept.
                For Each row In ds.QFE			'Find the most recently installed update:
                    If Not row.IsQFE_InstallDateNull AndAlso Date.Compare(qfe_lastinstall_date, row.QFE_InstallDate) < 0 Then	'if it's later than what is recorded, then record
                        qfe_lastinstall = row.QFE                                                                                   'the most recent ID with
                        qfe_lastinstall_date = row.QFE_InstallDate																	'the most recent date
                    End If
                Next
                ' The values are written only when an AutoUpdate row exists and LastQFE is still
                ' null, so a value set earlier is never overwritten.
                If Not qfe_lastinstall = "" And ds.AutoUpdate.Count > 0 Then
                    If ds.AutoUpdate(0).IsAutoUpdate_LastQFENull Then
                        ds.AutoUpdate(0).AutoUpdate_LastQFE = qfe_lastinstall
                        ds.AutoUpdate(0).AutoUpdate_LastQFEDate = qfe_lastinstall_date						'then enter LastQFE info into DataSet
                    End If
                End If

            End If
        Catch ex As Exception
            ' Rows added by the Misc helpers before the failure stay alongside the error row.
            Dim row As BRAVONODataSet.QFERow
            row = ds.QFE.NewQFERow
            row.ID_QFE = ID
            row.QFE = Strings.Left("Error: " & ex.Message, ds.QFE.QFEColumn.MaxLength)
            ds.QFE.AddQFERow(row)
            Misc.ErrorLog(ex, MachineName, "QFE", Misc.ErrLogLevel.Errors)
        End Try
    End Sub 'GetQFE

    Public Sub GetRegistry()
        Try
            Dim regkey As String
            ' Each entry has the form Hive\SubKey\ValueName, and empty entries are skipped.
            For Each regkey In My.Settings.RegistryList
                If regkey <> "" Then
                    Dim subkeys() As String = Strings.Split(regkey, "\")
                    Dim Hive As String = subkeys(0)
                    Dim RegParam As String = subkeys(UBound(subkeys))
                    ' Requires at least one subkey segment. For "HKLM\SOFTWARE\Foo\Bar", 21-4-3-2
                    ' is 12, so SubKey is Substring(5, 12), which is "SOFTWARE\Foo". An entry like
                    ' "HKLM\Bar" gives -1 and is skipped silently.
                    If regkey.Length - Hive.Length - RegParam.Length - 2 > 0 Then
                        Dim SubKey As String = regkey.Substring(Hive.Length + 1, regkey.Length - RegParam.Length - Hive.Length - 2)
                        Dim RootKey As RegistryKey = reg_hklm
                        Select Case Hive.ToUpper
                            Case "HKEY_LOCAL_MACHINE", "HKLM"
                                RootKey = reg_hklm
                            Case "HKEY_CLASSES_ROOT", "HKCR"
                                RootKey = reg_hkcr
                            Case "HKEY_CURRENT_USER", "HKCU"
                                ' Remote HKCU and HKCC keys are opened for each entry and closed
                                ' after use. The local Registry keys are not closed, because the
                                ' close below only applies when RemotePC is set.
                                If RemotePC <> "" Then
                                    RootKey = RegistryKey.OpenRemoteBaseKey(RegistryHive.CurrentUser, RemotePC)
                                Else
                                    RootKey = Registry.CurrentUser
                                End If
                            Case "HKEY_USERS", "HKU"
                                RootKey = reg_hku
                            Case "HKEY_CURRENT_CONFIG", "HKCC"
                                If RemotePC <> "" Then
                                    RootKey = RegistryKey.OpenRemoteBaseKey(RegistryHive.CurrentConfig, RemotePC)
                                Else
                                    RootKey = Registry.CurrentConfig
                                End If
                            ' An unknown hive name records an error row and moves on to the next
                            ' entry.
                            Case Else
                                Dim row As BRAVONODataSet.RegistryRow
                                row = ds.Registry.NewRegistryRow
                                row.ID_Registry = ID
                                row.Registry_Key = Strings.Left("Error: Badly formatted key '" & regkey & "'", ds.Registry.Registry_KeyColumn.MaxLength)
                                ds.Registry.AddRegistryRow(row)
                                Continue For
                        End Select
                        Dim value As String = ""
                        Dim regkey2 As RegistryKey = RootKey.OpenSubKey(SubKey, False)
                        If Not IsNothing(regkey2) Then
                            Dim regval As Object = regkey2.GetValue(RegParam)
                            If Not IsNothing(regval) Then
                                value = regval.ToString
                            End If
                            ' A binary value is recognised by its ToString text. It is then
                            ' re-read and converted through Misc.ByteArrayToString.
                            If value = "System.Byte[]" Then
                                value = Misc.ByteArrayToString(CType(regkey2.GetValue(RegParam), Byte()))
                            End If
                            regkey2.Close()
                        End If
                        ' On 64-bit targets an empty result triggers a retry in the 32-bit view,
                        ' which also happens when the value exists but is empty.
                        If value = "" And Is64bit Then
                            regkey2 = RootKey.OpenSubKey(SubKey, False, RegWow64Options.KEY_WOW64_32KEY)
                            If Not IsNothing(regkey2) Then
                                Dim regval As Object = regkey2.GetValue(RegParam)
                                If Not IsNothing(regval) Then
                                    value = regval.ToString
                                End If
                                If value = "System.Byte[]" Then
                                    value = Misc.ByteArrayToString(CType(regkey2.GetValue(RegParam), Byte()))
                                End If
                                regkey2.Close()
                            End If
                        End If
                        ' Only keys opened for this entry are closed; the shared roots stay open
                        ' for later calls.
                        If RemotePC <> "" AndAlso RootKey IsNot reg_hklm AndAlso RootKey IsNot reg_hkcr AndAlso RootKey IsNot reg_hku Then RootKey.Close()
                        ' Missing or empty values produce no row at all.
                        If value <> "" Then
                            Dim row As BRAVONODataSet.RegistryRow
                            row = ds.Registry.NewRegistryRow
                            row.ID_Registry = ID
                            row.Registry_Key = Strings.Left(regkey, ds.Registry.Registry_KeyColumn.MaxLength)
                            row.Registry_Value = Strings.Left(value, ds.Registry.Registry_ValueColumn.MaxLength)
                            ds.Registry.AddRegistryRow(row)
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            Dim row As BRAVONODataSet.RegistryRow
            row = ds.Registry.NewRegistryRow
            row.ID_Registry = ID
            row.Registry_Key = Strings.Left("Error: " & ex.Message, ds.Registry.Registry_KeyColumn.MaxLength)
            ds.Registry.AddRegistryRow(row)
            Misc.ErrorLog(ex, MachineName, "Registry", Misc.ErrLogLevel.Errors)
        End Try
    End Sub 'GetRegistry

    Public Sub GetServices()
        If IsWin32 Then
            Try
                wmi.Path.RelativePath = "Win32_Service"
                For Each obj As ManagementObject In wmi.GetInstances
                    Dim row As BRAVONODataSet.ServicesRow
                    row = ds.Services.NewServicesRow
                    row.ID_Service = ID
                    ' Name, State and StartMode are read without a null check. PathName and
                    ' StartName are optional and left null when absent.
                    row.Service = Strings.Left(obj("Name").ToString, ds.Services.ServiceColumn.MaxLength)
                    If Not IsNothing(obj("PathName")) Then row.Service_Path = Strings.Left(obj("PathName").ToString, ds.Services.Service_PathColumn.MaxLength)
                    row.Service_Status = Strings.Left(obj("State").ToString, ds.Services.Service_StatusColumn.MaxLength)
                    row.Service_StartType = Strings.Left(obj("StartMode").ToString, ds.Services.Service_StartTypeColumn.MaxLength)
                    If Not IsNothing(obj("StartName")) Then row.Service_AcctName = Strings.Left(obj("StartName").ToString, ds.Services.Service_AcctNameColumn.MaxLength)
                    ds.Services.AddServicesRow(row)
                Next
            Catch ex As Exception
                Dim row As BRAVONODataSet.ServicesRow
                row = ds.Services.NewServicesRow
                row.ID_Service = ID
                row.Service = Strings.Left("Error: " & ex.Message, ds.Services.ServiceColumn.MaxLength)
                ds.Services.AddServicesRow(row)
                Misc.ErrorLog(ex, MachineName, "Services", Misc.ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    Public Sub GetShares()
        Try
            wmi.Path.RelativePath = "Win32_Share"
            For Each obj As ManagementObject In wmi.GetInstances
                ' Share names ending in "$", the hidden shares, are skipped.
                If Not obj("Name").ToString.EndsWith("$") Then
                    Dim row As BRAVONODataSet.SharesRow
                    row = ds.Shares.NewSharesRow
                    row.ID_Share = ID
                    row.Share_Desc = Strings.Left(obj("Name").ToString, ds.Shares.Share_DescColumn.MaxLength)
                    If Not IsNothing(obj("Path")) Then row.Share_Path = Strings.Left(obj("Path").ToString, ds.Shares.Share_PathColumn.MaxLength)
                    ' Only the low byte of Type selects the label, offset by one for Choose. For
                    ' example, 3 gives index 4, which is "IPC".
                    If Not IsNothing(obj("Type")) Then row.Share_Type = Choose((Convert.ToInt32(obj("Type")) And 255) + 1, "Disk", "Printer", "Device", "IPC").ToString
                    ds.Shares.AddSharesRow(row)
                End If
            Next
        Catch ex As Exception
            Dim row As BRAVONODataSet.SharesRow
            row = ds.Shares.NewSharesRow
            row.ID_Share = ID
            row.Share_Desc = Strings.Left("Error: " & ex.Message, ds.Shares.Share_DescColumn.MaxLength)
            ds.Shares.AddSharesRow(row)
            Misc.ErrorLog(ex, MachineName, "Shares", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

End Class
