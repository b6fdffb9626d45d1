' Gathers a software inventory of a Windows machine, which may be remote, into the shared dataset
' ds, and stamps every row with the same ID. It records installed programs from the registry
' uninstall keys, the Office and Internet Explorer versions, hotfix rows taken from component and
' software names, startup entries from Run keys and Startup folders, non-disabled system drivers
' from WMI, and scheduled tasks. Each public method catches its own exceptions, writes an error
' row into its own table, and calls ErrorLog, so one failing section does not stop the others.
' GetSoftwareSummary builds QFE rows from whatever ds.Components and ds.Software already hold, and
' writes into ds.SOS(0), so that row must exist first. GetStartup depends on ProfileList and on a
' matching ds.Profiles row for each listed profile.
Imports System.Globalization
Imports System.IO
Imports System.Management
Imports System.Text.RegularExpressions
Imports System.Collections.Specialized
Imports Microsoft.Win32

Partial Public Class Snoop
    Implements IDisposable

    ''' <summary>
    ''' Reads every uninstall subkey from the 32-bit registry view and, on 64-bit systems, from the
    ''' 64-bit view as well. It adds one Software row per distinct display name and then sorts the
    ''' table. Both passes use the same per-subkey logic, so a change to one loop must be copied to
    ''' the other.
    ''' </summary>
    Public Sub GetSoftware()

        Try
            Dim sSubkeyName As String
            Dim sSubKey As RegistryKey
            Dim regKey As RegistryKey
            Dim drSoftware As BRAVONODataSet.SoftwareRow
            Dim sInstallDate, sFixedInstallDate As String

            'get installed software from HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Uninstall

            regKey = reg_hklm.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", False, RegWow64Options.KEY_WOW64_32KEY)
            If Not IsNothing(regKey) Then
                For Each sSubkeyName In regKey.GetSubKeyNames()
                    sSubKey = regKey.OpenSubKey(sSubkeyName, False, RegWow64Options.KEY_WOW64_32KEY)
                    ' Subkeys without a DisplayName value are skipped entirely and produce no row.
                    If Not IsNothing(sSubKey.GetValue("DisplayName")) Then
                        drSoftware = ds.Software.NewSoftwareRow
                        drSoftware.ID_Software = ID
                        drSoftware.Software = Left(sSubKey.GetValue("DisplayName").ToString, ds.Software.SoftwareColumn.MaxLength)
                        ' With VersionMajor 5 and VersionMinor 2 this gives "5.2", but a
                        ' DisplayVersion value on the next step overwrites it, so DisplayVersion
                        ' wins when both are present. And evaluates both sides, so both values are
                        ' always read.
                        If Not IsNothing(sSubKey.GetValue("VersionMajor")) And Not IsNothing(sSubKey.GetValue("VersionMinor")) Then
                            drSoftware.Software_Version = Left(sSubKey.GetValue("VersionMajor").ToString & "." & sSubKey.GetValue("VersionMinor").ToString, ds.Software.Software_VersionColumn.MaxLength)
                        End If
                        If Not IsNothing(sSubKey.GetValue("DisplayVersion")) Then
                            drSoftware.Software_Version = Left(sSubKey.GetValue("DisplayVersion").ToString, ds.Software.Software_VersionColumn.MaxLength)
                        End If
                        If Not IsNothing(sSubKey.GetValue("Publisher")) Then
                            drSoftware.Software_Vendor = Left(sSubKey.GetValue("Publisher").ToString, ds.Software.Software_VendorColumn.MaxLength)
                        End If
                        If Not IsNothing(sSubKey.GetValue("InstallDate")) Then
                            sInstallDate = sSubKey.GetValue("InstallDate").ToString
                            ' IsDate checks against the current culture, while Date.Parse uses the
                            ' class's culture field. If the raw value does not parse, an
                            ' 8-character yyyyMMdd form is rearranged: "20150317" becomes
                            ' "03/17/2015". If neither form parses, Software_InstallDate stays
                            ' null.
                            If IsDate(sInstallDate) Then
                                drSoftware.Software_InstallDate = Date.Parse(sInstallDate, culture)
                            Else
                                If sInstallDate.Length = 8 Then
                                    sFixedInstallDate = sInstallDate.Substring(4, 2) & "/" & sInstallDate.Substring(6, 2) & "/" & sInstallDate.Substring(0, 4)
                                    If IsDate(sFixedInstallDate) Then
                                        drSoftware.Software_InstallDate = Date.Parse(sFixedInstallDate, culture)
                                    End If
                                End If
                            End If
                        End If
                        If Not IsNothing(sSubKey.GetValue("InstallSource")) Then
                            drSoftware.Software_InstallSrc = Left(sSubKey.GetValue("InstallSource").ToString, ds.Software.Software_InstallSrcColumn.MaxLength)
                        End If
                        ' Rows are keyed by (ID_Software, Software), so a second subkey with the
                        ' same display name is dropped instead of raising a constraint error.
                        ' Because the 32-bit view is read first, its entry is kept when both views
                        ' list the same name.
                        If IsNothing(ds.Software.FindByID_SoftwareSoftware(drSoftware.ID_Software, drSoftware.Software)) Then
                            ds.Software.AddSoftwareRow(drSoftware)
                        End If
                    End If
                    sSubKey.Close()

                Next
                regKey.Close()
            End If

            ' The second pass runs only on 64-bit machines and reads the native 64-bit uninstall
            ' view with exactly the same field rules as the first pass.
            If Is64bit Then
                regKey = reg_hklm.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Uninstall", False, RegWow64Options.KEY_WOW64_64KEY)
                If Not IsNothing(regKey) Then
                    For Each sSubkeyName In regKey.GetSubKeyNames()
                        sSubKey = regKey.OpenSubKey(sSubkeyName, False, RegWow64Options.KEY_WOW64_64KEY)
                        If Not IsNothing(sSubKey.GetValue("DisplayName")) Then
                            drSoftware = ds.Software.NewSoftwareRow
                            drSoftware.ID_Software = ID
                            drSoftware.Software = Left(sSubKey.GetValue("DisplayName").ToString, ds.Software.SoftwareColumn.MaxLength)
                            If Not IsNothing(sSubKey.GetValue("VersionMajor")) And Not IsNothing(sSubKey.GetValue("VersionMinor")) Then
                                drSoftware.Software_Version = Left(sSubKey.GetValue("VersionMajor").ToString & "." & sSubKey.GetValue("VersionMinor").ToString, ds.Software.Software_VersionColumn.MaxLength)
                            End If
                            If Not IsNothing(sSubKey.GetValue("DisplayVersion")) Then
                                drSoftware.Software_Version = Left(sSubKey.GetValue("DisplayVersion").ToString, ds.Software.Software_VersionColumn.MaxLength)
                            End If
                            If Not IsNothing(sSubKey.GetValue("Publisher")) Then
                                drSoftware.Software_Vendor = Left(sSubKey.GetValue("Publisher").ToString, ds.Software.Software_VendorColumn.MaxLength)
                            End If
                            If Not IsNothing(sSubKey.GetValue("InstallDate")) Then
                                sInstallDate = sSubKey.GetValue("InstallDate").ToString
                                If IsDate(sInstallDate) Then
                                    drSoftware.Software_InstallDate = Date.Parse(sInstallDate, culture)
                                Else
                                    If sInstallDate.Length = 8 Then
                                        sFixedInstallDate = sInstallDate.Substring(4, 2) & "/" & sInstallDate.Substring(6, 2) & "/" & sInstallDate.Substring(0, 4)
                                        If IsDate(sFixedInstallDate) Then
                                            drSoftware.Software_InstallDate = Date.Parse(sFixedInstallDate, culture)
                                        End If
                                    End If
                                End If
                            End If
                            If Not IsNothing(sSubKey.GetValue("InstallSource")) Then
                                drSoftware.Software_InstallSrc = Left(sSubKey.GetValue("InstallSource").ToString, ds.Software.Software_InstallSrcColumn.MaxLength)
                            End If
                            If IsNothing(ds.Software.FindByID_SoftwareSoftware(drSoftware.ID_Software, drSoftware.Software)) Then
                                ds.Software.AddSoftwareRow(drSoftware)
                            End If
                        End If
                        sSubKey.Close()

                    Next

                    regKey.Close()
                End If

            End If

            ' The rows are sorted by the Software column only after both passes have finished
            ' adding them.
            DataTableSort(ds.Tables("Software"), "Software")

        Catch ex As Exception
            ' Rows added before the failure stay in the table, and the exception message is
            ' recorded as a software name, trimmed to the column width.
            Dim dr As BRAVONODataSet.SoftwareRow
            dr = ds.Software.NewSoftwareRow
            dr.ID_Software = ID
            dr.Software = Left("Error: " & ex.Message, ds.Software.SoftwareColumn.MaxLength)
            ds.Software.AddSoftwareRow(dr)
            ErrorLog(ex, MachineName, "Software", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Fills ds.SOS(0) with the Office version, taken from the file behind Word's DefaultIcon class
    ''' entry and refined by major version, and with the Internet Explorer version. It then derives
    ''' hotfix rows for ds.QFE from component names and software names.
    ''' </summary>
    Public Sub GetSoftwareSummary()

        Try
            Dim sFileVer, sKeyVal, sFile, sVerSplit() As String
            Dim drSoftware As BRAVONODataSet.SoftwareRow
            Dim pos As Integer
            Dim olKey As RegistryKey
            Dim str As String
            Dim sMajor As String
            Dim iMSOffVer0 As Integer
            Dim drComponent As BRAVONODataSet.ComponentsRow
            Dim drQFE As BRAVONODataSet.QFERow
            sFileVer = ""
            sKeyVal = ""

            ' The DefaultIcon default value has the form "path,iconIndex", so only the text before
            ' the comma is kept. Environment variables are read unexpanded and then expanded
            ' through ExpandEnv for RemotePC. ConvUNC turns the result into the path that
            ' File.Exists and GetVersion then use.
            olKey = reg_hkcr.OpenSubKey("CLSID\{00020900-0000-0000-C000-000000000046}\DefaultIcon", False, RegWow64Options.KEY_WOW64_32KEY)
            If Not IsNothing(olKey) Then
                'this won't detect O2003 in Compatibility Mode installed with O2K3
                sKeyVal = olKey.GetValue("", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
                sFile = sKeyVal.Split(","c)(0)
                sFile = ExpandEnv(RemotePC, sFile, SystemPathVars)
                sFileVer = ConvUNC(RemotePC, sFile)
                If File.Exists(sFileVer) Then
                    ds.SOS(0).MSOffice_Version = GetVersion(sFileVer)
                End If
                olKey.Close()
            End If
            ' Refinement needs a recorded version and a Word path of more than two characters.
            ' sFileVer starts as "", so a missing class key skips this whole block.
            If Not ds.SOS(0).IsMSOffice_VersionNull And sFileVer.Length > 2 Then
                sVerSplit = ds.SOS(0).MSOffice_Version.Split("."c)
                If UBound(sVerSplit) >= 2 Then
                    'Version format is n1.n2.n3
                    sMajor = sVerSplit(0)
                    ' A major part that is not numeric makes CType throw, and the catch then
                    ' overwrites MSOffice_Version with the error text.
                    iMSOffVer0 = CType(sMajor, Integer)
                    ' For version 12 and up, the path is lowercased and winword.exe is swapped for
                    ' wwlib.dll, and that file's last two parts are kept. For example, Word
                    ' 15.0.4420.1017 with wwlib 15.0.4569.1506 gives "15.0.4569.1506". If the path
                    ' does not contain winword.exe, the same file is read again.
                    If iMSOffVer0 >= 12 Then
                        'Office 2007 and higher
                        'to get the correct version, read the version from wwlib.dll and use that for the version
                        sFileVer = sFileVer.ToLower.Replace("winword.exe", "wwlib.dll")
                        str = GetVersion(sFileVer)
                        If str <> "" Then
                            Dim sM() As String = str.Split("."c)
                            If UBound(sM) >= 3 Then
                                ds.SOS(0).MSOffice_Version = sVerSplit(0) & "." & sVerSplit(1) & "." & sM(2) & "." & sM(3)
                            End If
                        End If

                    ElseIf iMSOffVer0 = 10 Or iMSOffVer0 = 11 Then
                        'Get the build number of the odcnewfile.dll and append to the version
                        sFileVer = ""
                        ' For versions 10 and 11, the result is Word's major part, then Word's
                        ' third part, then the third part of odcnewfile's version. For example,
                        ' Word 11.0.5604 with odcnewfile 11.0.6361 gives "11.5604.6361". Word's
                        ' second part is not used.
                        olKey = reg_hkcr.OpenSubKey("odcnewfile\DefaultIcon", False)
                        If Not IsNothing(olKey) Then
                            sKeyVal = olKey.GetValue("", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString.ToString
                            sFile = sKeyVal.Split(","c)(0)
                            sFile = ExpandEnv(RemotePC, sFile, SystemPathVars)
                            sFileVer = ConvUNC(RemotePC, sFile)
                            olKey.Close()
                        End If
                        If sFileVer <> "" AndAlso File.Exists(sFileVer) Then
                            str = GetVersion(sFileVer)
                            If str <> "" Then
                                Dim sM() As String = str.Split("."c)
                                ' The odcnewfile version needs at least three dot-separated parts,
                                ' otherwise the Word version is left unchanged.
                                If UBound(sM) >= 2 Then
                                    ds.SOS(0).MSOffice_Version = sVerSplit(0) & "." & sVerSplit(2) & "." & sM(2)
                                End If
                            End If
                        End If

                    ElseIf iMSOffVer0 < 10 Then
                        'append the build # of the mso**.dll file
                        sFileVer = sFileVer.ToLower.Replace("winword.exe", "mso") & sVerSplit(0) & ".dll"
                        ' For versions below 10, the path becomes the mso DLL named after the
                        ' major number. For example, "c:\office\winword.exe" with major 9 becomes
                        ' "c:\office\mso9.dll", and that file's full version replaces the Office
                        ' version.
                        str = GetVersion(sFileVer)
                        If str <> "" Then
                            ds.SOS(0).MSOffice_Version = str
                        End If
                    End If
                End If

            End If

            olKey = reg_hkcr.OpenSubKey("CLSID\{25336920-03F9-11CF-8FD0-00AA00686F13}\DefaultIcon", False)
            If Not IsNothing(olKey) Then
                sKeyVal = olKey.GetValue("", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
                sFile = sKeyVal.Split(","c)(0)
                sFile = ExpandEnv(RemotePC, sFile, SystemPathVars)
                sFileVer = ConvUNC(RemotePC, sFile)
                If File.Exists(sFileVer) Then
                    sFileVer = GetVersion(sFileVer)
                    pos = InStr(sFileVer, " ")
                    If pos > 0 Then
                        ds.SOS(0).IE_Version = Strings.Left(sFileVer, (pos - 1))
                    Else
                        ds.SOS(0).IE_Version = sFileVer
                    End If
                End If
                olKey.Close()
            End If

            'insert qfe's into the QFE dataset
            For Each drComponent In ds.Components
                sFileVer = drComponent.Component_Name
                ' In Like, # matches one digit and * matches any run of characters, so any name
                ' holding KB, Q or S followed by at least six digits qualifies. The whole
                ' component name becomes the QFE key.
                If sFileVer Like "*KB######*" Or sFileVer Like "*Q######*" Or sFileVer Like "*S######*" Then
                    drQFE = ds.QFE.NewQFERow
                    drQFE.ID_QFE = ID
                    drQFE.QFE = Left(sFileVer, ds.QFE.QFEColumn.MaxLength)
                    drQFE.QFE_Description = Left(drComponent.Component, ds.QFE.QFE_DescriptionColumn.MaxLength)
                    drQFE.QFE_Category = "HotFix"
                    ' QFE rows are keyed by (ID_QFE, QFE). Component rows are added first, so a
                    ' software entry with the same key is later dropped in favour of the component
                    ' row.
                    If IsNothing(ds.QFE.FindByID_QFEQFE(drQFE.ID_QFE, drQFE.QFE)) Then
                        ds.QFE.AddQFERow(drQFE)
                    End If
                End If
            Next
            For Each drSoftware In ds.Software
                sFileVer = drSoftware.Software
                sKeyVal = ""
                ' Eight characters are taken from the first "KB" in the name. For example,
                ' "Security Update for Windows XP (KB950760)" gives "KB950760".
                If sFileVer Like "*KB######*" Then
                    sKeyVal = sFileVer.Substring(sFileVer.IndexOf("KB"), 8)
                End If
                ' This check runs after the KB check, so when a name matches both patterns the Q
                ' number replaces the KB number. The regex returns the first Q followed by six
                ' digits.
                If sFileVer Like "*Q######*" Then
                    sKeyVal = Regex.Match(sFileVer, "Q[0-9]{6}").Value
                End If
                If sKeyVal <> "" Then
                    drQFE = ds.QFE.NewQFERow
                    drQFE.ID_QFE = ID
                    drQFE.QFE = sKeyVal
                    drQFE.QFE_Description = Left(sFileVer, ds.QFE.QFE_DescriptionColumn.MaxLength)
                    drQFE.QFE_Category = "HotFix"
                    ' Only the software-derived rows carry an install date, copied from the
                    ' Software row when it is set. Component-derived rows get no date.
                    If Not drSoftware.IsSoftware_InstallDateNull Then
                        drQFE.QFE_InstallDate = drSoftware.Software_InstallDate
                    End If
                    If IsNothing(ds.QFE.FindByID_QFEQFE(drQFE.ID_QFE, drQFE.QFE)) Then
                        ds.QFE.AddQFERow(drQFE)
                    End If
                End If
            Next
            DataTableSort(ds.QFE, "QFE")
        Catch ex As Exception
            ' Any failure anywhere in the method replaces the Office version with the error text.
            ' QFE rows added before the failure are kept.
            ds.SOS(0).MSOffice_Version = Strings.Left("Error:" & ex.Message, ds.SOS.MSOffice_VersionColumn.MaxLength)
            ErrorLog(ex, MachineName, "SoftwareSummary", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Adds startup entries in two groups. The first group is tagged "Default User" and holds the
    ''' machine Run key (32-bit view) and the All Users Startup folder. The second group covers each
    ''' other profile in ProfileList, with that user's Run key under HKU and their own Startup
    ''' folder. Startup_ID counts up from 0 across the Default User entries and restarts at 0 for
    ''' each profile.
    ''' </summary>
    Public Sub GetStartup()

        Dim sProfile As String = ""
        Dim dr As BRAVONODataSet.StartupRow
        Dim drProf As BRAVONODataSet.ProfilesRow

        Try
            'This code is mostly to filter out startup files from the Common Start Menu in All Users.
            'It will be called again to import startup files for each subsequent User Profile

            'create default profile name (needed because sort orders require that a static value be inserted as the ID_Profile)
            If IsNothing(ds.Profiles.FindByID_ProfileProfile(ID, "Default User")) Then
                drProf = ds.Profiles.NewProfilesRow
                drProf.ID_Profile = ID
                drProf.Profile = "Default User"
                drProf.Profile_IsAdmin = False
                ds.Profiles.AddProfilesRow(drProf)
            End If

            ' The shell object's CreateShortcut is used only to open existing .lnk files and read
            ' their TargetPath.
            Dim wshshell As New IWshRuntimeLibrary.IWshShell_Class
            Dim wshShortcut As IWshRuntimeLibrary.IWshShortcut_Class
            Dim i As Integer = 0

            'get startup entries from HKEY_LOCAL_MACHINE\Software\Microsoft\Windows\CurrentVersion\Run
            Dim regKey As RegistryKey = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", False, RegWow64Options.KEY_WOW64_32KEY)
            Dim sRegKey As String
            If Not IsNothing(regKey) Then
                For Each sRegKey In regKey.GetValueNames
                    ' The unnamed default value is skipped. A value whose data is empty still
                    ' produces a row, with Startup_Path left null.
                    If sRegKey <> "" Then
                        dr = ds.Startup.NewStartupRow
                        dr.ID_Startup = ID
                        dr.ID_Profile = "Default User"
                        dr.Startup_ID = i
                        dr.Startup_Location = "HKLM Run"
                        dr.Startup_Name = Left(sRegKey, ds.Startup.Startup_NameColumn.MaxLength)
                        Dim keyvalue As String = regKey.GetValue(sRegKey, "").ToString
                        If keyvalue <> "" Then
                            dr.Startup_Path = Left(keyvalue, ds.Startup.Startup_PathColumn.MaxLength)
                        End If
                        ds.Startup.AddStartupRow(dr)
                        i += 1
                    End If
                Next
                regKey.Close()
            End If

            Dim sDir As String
            If Directory.Exists(ConvUNC(RemotePC, AllUsersProfile & "\Start Menu\Programs\Startup")) Then
                For Each sDir In Directory.GetFiles(ConvUNC(RemotePC, AllUsersProfile & "\Start Menu\Programs\Startup"))
                    ' Files ending in ".ini" are skipped. This test is case-sensitive, as is the
                    ' ".lnk" test below, while the ".bat" test lowercases the name first.
                    If Not sDir.EndsWith(".ini") Then
                        dr = ds.Startup.NewStartupRow
                        dr.ID_Startup = ID
                        dr.ID_Profile = "Default User"
                        dr.Startup_ID = i
                        dr.Startup_Location = "Common Startup"
                        dr.Startup_Name = Left(Path.GetFileNameWithoutExtension(sDir), ds.Startup.Startup_NameColumn.MaxLength)
                        'if the file is a shortcut, get the target path
                        If Not sDir.EndsWith(".lnk") Then
                            If sDir.ToLower.EndsWith(".bat") Then
                                Dim file1 As FileInfo = New FileInfo(sDir)
                                Dim s As String
                                s = IO.Path.GetFileName(sDir)
                                s = s & ", Size=" & file1.Length
                                s &= ", ModDate=" & file1.LastWriteTime
                                dr.Startup_Path = Left(s, ds.Startup.Startup_PathColumn.MaxLength)
                            Else
                                dr.Startup_Path = Left(Path.GetFileName(sDir), ds.Startup.Startup_PathColumn.MaxLength)
                            End If
                        Else
                            wshShortcut = wshshell.CreateShortcut(sDir)
                            dr.Startup_Path = Left(wshShortcut.TargetPath, ds.Startup.Startup_PathColumn.MaxLength)
                            wshShortcut = Nothing
                        End If
                        ds.Startup.AddStartupRow(dr)
                        i += 1
                    End If
                Next
            End If

            Dim sProfStr As String
            Dim sRegCurUser As String
            ' Each ProfileList entry maps a profile name to its subkey under HKU, with any leading
            ' asterisks trimmed off. The profile name is cut to the ID_Profile column width before
            ' it is used in rows.
            For Each sProfStr In ProfileList.Keys
                sProfile = Strings.Left(sProfStr, ds.Startup.ID_ProfileColumn.MaxLength)
                sRegCurUser = ProfileList(sProfStr).TrimStart("*"c)
                i = 0
                ' The profile named "Default User" is skipped, compared without regard to case,
                ' because its entries were already taken from the machine Run key and the All
                ' Users folder above.
                If String.Compare(sProfStr, "Default User", True) <> 0 Then
                    'get startup entries from HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Run
                    regKey = reg_hku.OpenSubKey(sRegCurUser & "\SOFTWARE\Microsoft\Windows\CurrentVersion\Run", False)
                    If Not IsNothing(regKey) Then
                        For Each sRegKey In regKey.GetValueNames
                            If sRegKey <> "" Then
                                dr = ds.Startup.NewStartupRow
                                dr.ID_Startup = ID
                                dr.ID_Profile = sProfile
                                dr.Startup_ID = i
                                dr.Startup_Location = "HKCU Run"
                                dr.Startup_Name = Left(sRegKey, ds.Startup.Startup_NameColumn.MaxLength)
                                Dim keyvalue As String = regKey.GetValue(sRegKey, "").ToString
                                If keyvalue <> "" Then
                                    dr.Startup_Path = Left(keyvalue, ds.Startup.Startup_PathColumn.MaxLength)
                                End If
                                ds.Startup.AddStartupRow(dr)
                                i += 1
                            End If
                        Next
                        regKey.Close()
                    End If

                    ' Every non-default profile in ProfileList must have a ds.Profiles row with
                    ' the same name. Otherwise drProf is Nothing, reading Profile_Path throws, and
                    ' the catch ends the whole method.
                    drProf = ds.Profiles.FindByID_ProfileProfile(ID, sProfStr)
                    Dim sStartupPath As String = drProf.Profile_Path & "\Start Menu\Programs\Startup"

                    If Directory.Exists(ConvUNC(RemotePC, sStartupPath)) Then
                        For Each sDir In Directory.GetFiles(ConvUNC(RemotePC, sStartupPath))
                            If Not sDir.EndsWith(".ini") Then
                                dr = ds.Startup.NewStartupRow
                                dr.ID_Startup = ID
                                dr.ID_Profile = sProfile
                                dr.Startup_ID = i
                                dr.Startup_Location = "Users Startup"
                                dr.Startup_Name = Left(Path.GetFileNameWithoutExtension(sDir), ds.Startup.Startup_NameColumn.MaxLength)
                                'if the file is a shortcut, get the target path
                                If Not sDir.EndsWith(".lnk") Then
                                    If sDir.ToLower.EndsWith(".bat") Then
                                        Dim file1 As FileInfo = New FileInfo(sDir)
                                        Dim s As String
                                        s = IO.Path.GetFileName(sDir)
                                        s = s & ", Size=" & file1.Length
                                        s &= ", ModDate=" & file1.LastWriteTime
                                        dr.Startup_Path = Left(s, ds.Startup.Startup_PathColumn.MaxLength)
                                    Else
                                        dr.Startup_Path = Left(Path.GetFileName(sDir), ds.Startup.Startup_PathColumn.MaxLength)
                                    End If
                                Else
                                    wshShortcut = wshshell.CreateShortcut(sDir)
                                    dr.Startup_Path = Left(wshShortcut.TargetPath, ds.Startup.Startup_PathColumn.MaxLength)
                                    wshShortcut = Nothing
                                End If
                                ds.Startup.AddStartupRow(dr)
                                i += 1
                            End If
                        Next
                    End If
                End If

            Next
            wshshell = Nothing

        Catch ex As Exception
            ' The error row uses Startup_ID -1 and puts the message in Startup_Location. It is
            ' filed under the profile that was being processed, or under the first Profiles row if
            ' the failure came before the profile loop.
            dr = ds.Startup.NewStartupRow
            dr.ID_Startup = ID
            If sProfile = "" Then
                sProfile = ds.Profiles(0).Profile
            End If
            dr.ID_Profile = sProfile
            dr.Startup_ID = -1
            dr.Startup_Location = Strings.Left("Error: " & ex.Message, ds.Startup.Startup_LocationColumn.MaxLength)
            ds.Startup.AddStartupRow(dr)
            ErrorLog(ex, MachineName, "Startup", ErrLogLevel.Errors)
        End Try

    End Sub

    ''' <summary>
    ''' Runs only when IsWin32 is set. It lists Win32_SystemDriver instances through the shared wmi
    ''' object and adds a row for each driver whose StartMode is not exactly "Disabled".
    ''' </summary>
    Public Sub GetSystemDrivers()
        If IsWin32 Then
            Try
                Dim drSysDrv As BRAVONODataSet.SystemDriversRow
                ' The shared wmi object keeps this class path after the method returns, so other
                ' code that uses wmi must set its own path.
                wmi.Path.RelativePath = "Win32_SystemDriver"
                For Each oReturn As ManagementObject In wmi.GetInstances
                    If oReturn("StartMode").ToString <> "Disabled" Then
                        drSysDrv = ds.SystemDrivers.NewSystemDriversRow
                        drSysDrv.ID_Driver = ID
                        drSysDrv.Driver_Name = Left(oReturn("Name").ToString, ds.SystemDrivers.Driver_NameColumn.MaxLength)
                        drSysDrv.Driver_Description = Left(oReturn("Description").ToString, ds.SystemDrivers.Driver_DescriptionColumn.MaxLength)
                        ' PathName is copied only when WMI returns a value for it, so the column
                        ' can stay null. The other properties are converted with ToString without
                        ' that check.
                        If Not IsNothing(oReturn("PathName")) Then
                            drSysDrv.Driver_Path = Left(oReturn("PathName").ToString, ds.SystemDrivers.Driver_PathColumn.MaxLength)
                        End If
                        drSysDrv.Driver_Type = Left(oReturn("ServiceType").ToString, ds.SystemDrivers.Driver_TypeColumn.MaxLength)
                        drSysDrv.Driver_StartMode = Left(oReturn("StartMode").ToString, ds.SystemDrivers.Driver_StartModeColumn.MaxLength)
                        ds.SystemDrivers.AddSystemDriversRow(drSysDrv)
                    End If
                Next
            Catch ex As Exception
                Dim drSysDrv As BRAVONODataSet.SystemDriversRow = ds.SystemDrivers.NewSystemDriversRow
                drSysDrv.ID_Driver = ID
                drSysDrv.Driver_Name = Left("Error: " & ex.Message, ds.SystemDrivers.Driver_NameColumn.MaxLength)
                ds.SystemDrivers.AddSystemDriversRow(drSysDrv)
                ErrorLog(ex, MachineName, "SystemDrivers", ErrLogLevel.Errors)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the newer task reader only when both the local OS and the target's OSVer are version 6
    ''' or higher. In every other case it falls back to the SystemRoot-based reader.
    ''' </summary>
    Public Sub GetTasks()

        Try
            Dim ts As New ScheduledTasks
            If Environment.OSVersion.Version.Major >= 6 And OSVer >= 6 Then
                ts.GetTaskInfoVista(MachineName, ID, ds.Tasks)
            Else
                ts.GetTaskInfo(MachineName, ID, SystemRoot, ds.Tasks)
            End If

        Catch ex As Exception
            Dim drTasks As BRAVONODataSet.TasksRow
            drTasks = ds.Tasks.NewTasksRow()
            drTasks.ID_Tasks = ID
            ' The error row uses Task_ID -1 and puts the message in the job name column.
            drTasks.Task_ID = -1
            drTasks.Task_JobName = Left(ex.Message, ds.Tasks.Task_JobNameColumn.MaxLength)
            ds.Tasks.AddTasksRow(drTasks)
            ' Only an exception of exactly the UnauthorizedAccessException type goes unlogged,
            ' since the types are compared directly. Subclasses of it, and all other exceptions,
            ' are still passed to ErrorLog.
            If ex.GetType IsNot GetType(UnauthorizedAccessException) Then
                ErrorLog(ex, MachineName, "Tasks", ErrLogLevel.Errors)
            End If
        End Try

    End Sub

End Class
