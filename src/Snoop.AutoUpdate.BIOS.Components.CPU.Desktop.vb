' Gathers Windows Update policy and state, BIOS details, installed components, processor facts and
' per-user desktop settings for one machine, which may be remote, into rows of the shared data set
' ds. Each Get method runs on its own and reads through shared members: the registry roots
' reg_hklm and reg_hku, the WMI searcher wmi, and file paths built with Misc.ConvUNC from
' RemotePC. Every row it adds carries the machine's ID. If any step throws, the method adds a
' single row whose text column holds "Error: " and the message, and logs it through Misc.ErrorLog.
' GetAutoUpdate and GetCPU also write summary values into ds.SOS(0), so that row must already
' exist.
Imports System.IO
Imports System.Management
Imports Microsoft.Win32

Partial Public Class Snoop
    Implements IDisposable

    ''' <summary>
    ''' Builds one AutoUpdate row in three registry passes: the policy key, then the WindowsUpdate
    ''' policy key for the server, then the 64-bit view of the machine's Auto Update key, which is
    ''' used only when policy has not already enabled updates.
    ''' </summary>
    Public Sub GetAutoUpdate()
        Dim drAutoUpdate As BRAVONODataSet.AutoUpdateRow
        Try
            drAutoUpdate = ds.AutoUpdate.NewAutoUpdateRow
            drAutoUpdate.ID_AutoUpdate = ID
            drAutoUpdate.AutoUpdate_Enabled = False
            drAutoUpdate.AutoUpdate_UseSUS = False
            Dim regKey As RegistryKey
            Dim regValue As Integer
            regKey = reg_hklm.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate\AU", False)
            If Not IsNothing(regKey) Then
                ' With no NoAutoUpdate value the default 0 counts as enabled, so an existing
                ' policy key with no values still reports updates as enabled.
                regValue = regKey.GetValue("NoAutoUpdate", 0)
                drAutoUpdate.AutoUpdate_Enabled = (regValue = 0)
                regValue = regKey.GetValue("UseWUServer", 0)
                drAutoUpdate.AutoUpdate_UseSUS = (regValue <> 0)
                regValue = regKey.GetValue("AUOptions", 0)
                ' Choose returns Nothing when the index is out of range, and the If() fallback
                ' then gives "Unknown". For example, AUOptions 4 becomes index 5, "Auto Install",
                ' while 7 falls back to "Unknown".
                drAutoUpdate.AutoUpdate_Options = If(Choose(regValue + 1, "Unknown", "Disabled", "Notify Only", "Download", "Auto Install"), "Unknown").ToString
                regKey.Close()
            End If
            regKey = reg_hklm.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows\WindowsUpdate", False)
            If Not IsNothing(regKey) Then
                drAutoUpdate.AutoUpdate_Server = Strings.Left(CStr(regKey.GetValue("WUServer", "")), ds.AutoUpdate.AutoUpdate_ServerColumn.MaxLength)
                regKey.Close()
            End If
            regKey = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\WindowsUpdate\Auto Update", False, RegWow64Options.KEY_WOW64_64KEY)
            If Not IsNothing(regKey) Then
                ' Values from the machine key apply only when policy has not enabled updates. An
                ' AUOptions value of 2 or more (Notify Only and above) counts as enabled.
                If Not drAutoUpdate.AutoUpdate_Enabled Then
                    regValue = regKey.GetValue("AUOptions", 0)
                    If regValue > 1 Then drAutoUpdate.AutoUpdate_Enabled = True
                    drAutoUpdate.AutoUpdate_Options = Choose(regValue + 1, "Unknown", "Disabled", "Notify Only", "Download", "Auto Install")
                End If
                ' When AUState is missing, the default 9 becomes index 10, "Error". That in turn
                ' triggers the log scan further down.
                regValue = regKey.GetValue("AUState", 9)
                drAutoUpdate.AutoUpdate_State = Choose(regValue + 1, "Initializing", "Wizard", "Detect Pending", "Download Pending", "Download in Progress", "Install Pending", "Install in Progress", "Disabled", "Reboot Pending", "Error")
                Dim dateText As String
                dateText = regKey.GetValue("LastWaitTimeout", "").ToString
                ' LastWaitTimeout takes precedence; NextDetectionTime is tried only when the first
                ' value is not a date. If neither parses, AutoUpdate_NextRun stays null.
                If IsDate(dateText) Then
                    drAutoUpdate.AutoUpdate_NextRun = Date.Parse(dateText, culture)
                Else
                    dateText = regKey.GetValue("NextDetectionTime", "").ToString
                    If IsDate(dateText) Then
                        drAutoUpdate.AutoUpdate_NextRun = Date.Parse(dateText, culture)
                    End If
                End If
                regKey.Close()
            End If
            ' The log is scanned only when no state was read or the state is "Error". A state of
            ' "Error" is always replaced whenever a line qualifies.
            If drAutoUpdate.IsAutoUpdate_StateNull OrElse drAutoUpdate.AutoUpdate_State = "Error" Then
                Dim SearchStr As String

                SearchStr = Misc.ConvUNC(RemotePC, SystemRoot & "\SoftwareDistribution\ReportingEvents.log")

                ' Look into ReportingEvents.log to find the last failed update
                If File.Exists(SearchStr) Then
                    ' FileShare.ReadWrite lets the log be opened even while another process still
                    ' has it open for writing.
                    Dim fs As Stream = File.Open(SearchStr, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    Dim sr As StreamReader = New StreamReader(fs, True)
                    Dim strRawLine As String
                    Dim strCookedLine() As String
                    Do While sr.Peek() >= 0
                        strRawLine = sr.ReadLine()
                        strCookedLine = strRawLine.Split(vbTab.ToCharArray)
                        ' Log lines come in two tab-separated layouts. The 13-field layout has one
                        ' extra leading field, so each index is one higher than in the 12-field
                        ' layout. Lines with any other field count are ignored. Every qualifying
                        ' line overwrites the state, so the last one in the file wins.
                        Select Case strCookedLine.Length
                            Case 12
                                If strCookedLine(3) <> "148" And Not strCookedLine(5) = "{00000000-0000-0000-0000-000000000000}" Then
                                    drAutoUpdate.AutoUpdate_State = Strings.Left(strCookedLine(8) & ", " & strCookedLine(9) & ", " & strCookedLine(10), ds.AutoUpdate.AutoUpdate_StateColumn.MaxLength)
                                End If
                            Case 13
                                If strCookedLine(4) <> "148" And Not strCookedLine(6) = "{00000000-0000-0000-0000-000000000000}" Then
                                    drAutoUpdate.AutoUpdate_State = Strings.Left(strCookedLine(9) & ", " & strCookedLine(10) & ", " & strCookedLine(11), ds.AutoUpdate.AutoUpdate_StateColumn.MaxLength)
                                End If
                        End Select
                    Loop
                    sr.Close()
                End If
            End If
            ' The SUS flag is set only when updates are enabled, a WSUS server is in use, and the
            ' server matches My.Settings.SUS_Server, either exactly ignoring case or as an
            ' uppercased Like pattern, so the setting may hold wildcards such as "*".
            If Not drAutoUpdate.IsAutoUpdate_ServerNull AndAlso _
              ((String.Compare(drAutoUpdate.AutoUpdate_Server, My.Settings.SUS_Server, True) = 0 Or _
                drAutoUpdate.AutoUpdate_Server.ToUpper Like My.Settings.SUS_Server.ToUpper) And _
              (drAutoUpdate.AutoUpdate_Enabled And drAutoUpdate.AutoUpdate_UseSUS)) Then
                ds.SOS(0).AutoUpdate = True
            End If
            ds.AutoUpdate.AddAutoUpdateRow(drAutoUpdate)
        Catch ex As Exception
            drAutoUpdate = ds.AutoUpdate.NewAutoUpdateRow
            drAutoUpdate.ID_AutoUpdate = ID
            drAutoUpdate.AutoUpdate_Enabled = False
            drAutoUpdate.AutoUpdate_UseSUS = False
            drAutoUpdate.AutoUpdate_LastQFE = Strings.Left("Error: " & ex.Message, ds.AutoUpdate.AutoUpdate_LastQFEColumn.MaxLength)
            ds.AutoUpdate.AddAutoUpdateRow(drAutoUpdate)
            Misc.ErrorLog(ex, MachineName, "AutoUpdate", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one BIOS row for each Win32_BIOS instance. An exception partway through adds an error
    ''' row after any rows that were already added.
    ''' </summary>
    Public Sub GetBIOS()
        Dim drBIOS As BRAVONODataSet.BIOSRow
        Dim drInstance As ManagementObject
        Try
            wmi.Path.RelativePath = "Win32_BIOS"
            For Each drInstance In wmi.GetInstances()
                drBIOS = ds.BIOS.NewBIOSRow
                drBIOS.ID_BIOS = ID
                If Not IsNothing(drInstance("Manufacturer")) Then
                    drBIOS.BIOS = Strings.Left(drInstance("Manufacturer").ToString, ds.BIOS.BIOSColumn.MaxLength)
                End If
                ' When SMBIOS is present, SMBIOSBIOSVersion is preferred over the generic Version
                ' property.
                If CBool(drInstance("SMBIOSPresent")) Then
                    drBIOS.BIOS_Version = Strings.Left(drInstance("SMBIOSBIOSVersion").ToString, ds.BIOS.BIOS_VersionColumn.MaxLength)
                Else
                    drBIOS.BIOS_Version = Strings.Left(drInstance("Version").ToString, ds.BIOS.BIOS_VersionColumn.MaxLength)
                End If
                ' WMI reports releasedate as a DMTF datetime string, which
                ' ManagementDateTimeConverter turns into a DateTime.
                drBIOS.BIOS_Date = ManagementDateTimeConverter.ToDateTime(drInstance("releasedate").ToString)
                ds.BIOS.AddBIOSRow(drBIOS)
            Next
        Catch ex As Exception
            drBIOS = ds.BIOS.NewBIOSRow
            drBIOS.ID_BIOS = ID
            drBIOS.BIOS = Strings.Left("Error: " & ex.Message, ds.BIOS.BIOSColumn.MaxLength)
            ds.BIOS.AddBIOSRow(drBIOS)
            Misc.ErrorLog(ex, MachineName, "BIOS", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Lists Active Setup components from the registry plus MDAC if its DLL exists. The table is
    ''' then sorted and Component_ID is renumbered from zero.
    ''' </summary>
    Public Sub GetComponents()
        Try
            Dim counter As Integer
            ' IDs begin at 10000 and serve only as placeholders until the renumbering at the end
            ' of the method.
            counter = 10000
            Dim regKey As RegistryKey = reg_hklm.OpenSubKey("SOFTWARE\Microsoft\Active Setup\Installed Components", False)
            If Not IsNothing(regKey) Then
                Dim component As String
                For Each component In regKey.GetSubKeyNames
                    Dim compkey As String = component
                    Dim subregKey As RegistryKey = regKey.OpenSubKey(compkey, False)

                    ' Subkeys without values are skipped. A component is kept when either its
                    ' default value or its ComponentID is non-empty, and the ComponentID then also
                    ' serves as the display name when the default value is blank.
                    If subregKey.ValueCount > 0 Then
                        Dim name As String = ""
                        Dim desc As String = ""
                        Dim drComp As BRAVONODataSet.ComponentsRow

                        If Not IsNothing(subregKey.GetValue("")) Then
                            name = Strings.Left(subregKey.GetValue("").ToString, ds.Components.ComponentColumn.MaxLength)
                        End If
                        If Not IsNothing(subregKey.GetValue("ComponentID")) Then
                            desc = Strings.Left(subregKey.GetValue("ComponentID").ToString, ds.Components.Component_NameColumn.MaxLength)
                        End If
                        If name <> "" Or desc <> "" Then
                            drComp = ds.Components.NewComponentsRow
                            drComp.ID_Component = ID
                            drComp.Component_ID = counter
                            drComp.Component = name
                            drComp.Component_Name = desc
                            drComp.Component_Version = ""
                            If Not IsNothing(subregKey.GetValue("Version")) Then
                                ' Comma-separated versions become dotted, so "6,0,2900,5512"
                                ' becomes "6.0.2900.5512". A binary value's ToString yields the
                                ' text "System.Byte[]", which is how the check below spots it and
                                ' converts the bytes instead.
                                drComp.Component_Version = Strings.Left(Strings.Replace(subregKey.GetValue("Version").ToString, ",", "."), ds.Components.Component_VersionColumn.MaxLength)
                                If drComp.Component_Version = "System.Byte[]" Then
                                    Dim rawdata() As Byte = CType(subregKey.GetValue("Version"), Byte())
                                    Dim temp As String = Misc.ByteArrayToString(rawdata)
                                    drComp.Component_Version = Strings.Left(temp, ds.Components.Component_VersionColumn.MaxLength)
                                End If
                            End If
                            If name = "" And desc <> "" Then drComp.Component = desc
                            ds.Components.AddComponentsRow(drComp)
                            counter = counter + 1
                        End If
                    End If
                    subregKey.Close()
                Next
                regKey.Close()
            End If

            Dim tempstring As String = Misc.ConvUNC(RemotePC, CommonProgramFiles & "\System\msadc\msadco.dll")
            If File.Exists(tempstring) Then
                Dim drComp As BRAVONODataSet.ComponentsRow = ds.Components.NewComponentsRow
                drComp.ID_Component = ID
                drComp.Component_ID = counter
                drComp.Component = "Microsoft Data Access Components"
                drComp.Component_Name = "MDAC"
                ' Only the text before the first space in the file's version string is kept.
                drComp.Component_Version = Strings.Left(Strings.Split(Misc.GetVersion(tempstring), " ")(0), ds.Components.Component_VersionColumn.MaxLength)
                ds.Components.AddComponentsRow(drComp)
            End If

            ' Renumbering walks every row in ds.Components in its current order after the sort,
            ' giving IDs 0, 1, 2 and so on.
            Misc.DataTableSort(ds.Tables("Components"), "Component")
            counter = 0
            Dim drComp2 As BRAVONODataSet.ComponentsRow
            For Each drComp2 In ds.Components
                drComp2.Component_ID = counter
                counter = counter + 1
            Next
        Catch ex As Exception
            Dim drComponents As BRAVONODataSet.ComponentsRow
            drComponents = ds.Components.NewComponentsRow
            drComponents.ID_Component = ID
            drComponents.Component_ID = -1
            drComponents.Component = Strings.Left("Error: " & ex.Message, ds.Components.ComponentColumn.MaxLength)
            ds.Components.AddComponentsRow(drComponents)
            Misc.ErrorLog(ex, MachineName, "Components", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a single CPU row for all processors. Each Win32_Processor instance overwrites the
    ''' same fields, so the last counted instance supplies the name, socket and speed.
    ''' </summary>
    Public Sub GetCPU()
        Try
            Dim counter As Integer = 0
            Dim drCPU As BRAVONODataSet.CPURow
            drCPU = ds.CPU.NewCPURow

            drCPU.ID_CPU = ID
            Dim drInstance As ManagementObject
            wmi.Path.RelativePath = "Win32_Processor"
            For Each drInstance In wmi.GetInstances()
                ' The first instance is always counted. A later one whose ProcessorID equals that
                ' literal ends the loop and is not counted.
                If counter > 0 And Not IsNothing(drInstance("ProcessorID")) Then
                    If drInstance("ProcessorID").ToString = "0000000000000000" Then Exit For
                End If
                counter += 1
                If IsNothing(drInstance("Name")) Then
                    drCPU.CPU = Strings.Left(drInstance("Caption").ToString.Trim, ds.CPU.CPUColumn.MaxLength)
                    drCPU.CPU_Name = Strings.Left(drInstance("Caption").ToString.Trim, ds.CPU.CPU_NameColumn.MaxLength)
                Else : drCPU.CPU = Strings.Left(drInstance("Name").ToString.Trim, ds.CPU.CPUColumn.MaxLength)
                    drCPU.CPU_Name = Strings.Left(drInstance("Name").ToString.Trim, ds.CPU.CPU_NameColumn.MaxLength)
                End If
                If Not IsNothing(drInstance("SocketDesignation")) Then
                    drCPU.CPU_Socket = Strings.Left(drInstance("SocketDesignation").ToString, ds.CPU.CPU_SocketColumn.MaxLength)
                End If
                ' Convert.ToInt32 returns 0 for Nothing. MaxClockSpeed replaces the current speed
                ' whenever it is present.
                Dim CPU_Speed As Integer = Convert.ToInt32(drInstance("CurrentClockSpeed"))
                If Not IsNothing(drInstance("MaxClockSpeed")) Then
                    CPU_Speed = Convert.ToInt32(drInstance("MaxClockSpeed"))
                End If
                drCPU.CPU_ExtSpeed = 0
                If Not IsNothing(drInstance("ExtClock")) Then
                    drCPU.CPU_ExtSpeed = Convert.ToInt32(drInstance("ExtClock"))
                End If
                drCPU.CPU_Speed = Misc.RoundCPUSpeed(CPU_Speed, drCPU.CPU_ExtSpeed)
                drCPU.CPU_Count = counter
                If Not IsNothing(drInstance("Manufacturer")) And Not IsNothing(drInstance("ProcessorID")) Then
                    If drInstance("ProcessorID").ToString.Length = 16 Then
                        ' A 16-character ProcessorID lets Misc.GetCPUType replace the WMI name in
                        ' CPU, while CPU_Name keeps the WMI text.
                        drCPU.CPU = Misc.GetCPUType(drInstance("Manufacturer").ToString, drInstance("ProcessorID").ToString)
                    End If
                End If
            Next

            ' Look for multi-core processors; NumberOfCores is not present on every Windows version
            Dim numcores As Integer = 0
            Dim numsockets As Integer = 0
            ' This loop still queries Win32_Processor, because the path is unchanged. It reads
            ' NumberOfCores from the first instance only, and only after finding it in Properties,
            ' since indexing a property that is missing throws.
            For Each drInstance In wmi.GetInstances()
                Dim propdat As PropertyData
                For Each propdat In drInstance.Properties
                    If propdat.Name = "NumberOfCores" Then
                        numcores = Convert.ToInt32(drInstance("NumberOfCores"))
                        Exit For
                    End If
                Next
                Exit For
            Next
            wmi.Path.RelativePath = "Win32_ComputerSystem"
            ' If there are several Win32_ComputerSystem instances, the last one's
            ' NumberOfProcessors wins.
            For Each drInstance In wmi.GetInstances()
                numsockets = Convert.ToInt32(drInstance("NumberOfProcessors"))
            Next
            ' With 4 cores and 2 processors, CPU_Count becomes 8. If either figure is 0, the
            ' instance count from the first loop stays.
            If numcores > 0 And numsockets > 0 Then
                drCPU.CPU_Count = numcores * numsockets
            End If

            ' "Intel " is removed unless the name contains "Family", so "Intel Pentium 4
            ' processor" becomes "Pentium 4" once " processor" is also removed.
            Dim tempCPU As String = drCPU.CPU
            If tempCPU.IndexOf("Family") < 0 Then
                tempCPU = Strings.Replace(tempCPU, "Intel ", "")
            End If

            tempCPU = Strings.Replace(tempCPU, " processor", "")
            ds.SOS(0).CPU_Type = tempCPU
            ds.SOS(0).CPU_Speed = drCPU.CPU_Speed
            ds.SOS(0).CPU_Count = drCPU.CPU_Count
            ds.CPU.AddCPURow(drCPU)
        Catch ex As Exception
            Dim drCPU As BRAVONODataSet.CPURow
            drCPU = ds.CPU.NewCPURow
            drCPU.ID_CPU = ID
            drCPU.CPU = Strings.Left("Error: " & ex.Message, ds.CPU.CPUColumn.MaxLength)
            ds.CPU.AddCPURow(drCPU)
            Misc.ErrorLog(ex, MachineName, "CPU", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Adds one Desktop row for each profile whose Control Panel\Desktop key can be opened under
    ''' reg_hku. The method does nothing when ProfileList is empty.
    ''' </summary>
    Public Sub GetDesktop()
        If ProfileList.Count > 0 Then
            Dim drDesktop As BRAVONODataSet.DesktopRow
            Dim lastProfile As String = ""
            Try
                Dim regKey As RegistryKey
                Dim keyID As String
                Dim bossID As String
                Dim searchString As String
                For Each keyID In ProfileList.Keys
                    lastProfile = Strings.Left(keyID, ds.Desktop.ID_ProfileColumn.MaxLength)
                    ' ProfileList maps a profile name to its hive subkey name. Any leading
                    ' asterisks are trimmed before that name is used as a key path.
                    bossID = ProfileList(keyID).TrimStart("*"c)
                    regKey = reg_hku.OpenSubKey(bossID & "\Control Panel\Desktop", False)
                    If Not IsNothing(regKey) Then
                        drDesktop = ds.Desktop.NewDesktopRow
                        drDesktop.ID_Desktop = ID
                        drDesktop.ID_Profile = lastProfile
                        ' DoNotExpandEnvironmentNames keeps %VAR% references raw, so
                        ' Misc.ExpandEnv expands them with RemotePC and SystemPathVars rather than
                        ' with this process's environment.
                        searchString = regKey.GetValue("Wallpaper", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
                        drDesktop.Desktop_Wallpaper = Strings.Left(Misc.ExpandEnv(RemotePC, searchString, SystemPathVars), ds.Desktop.Desktop_WallpaperColumn.MaxLength)
                        searchString = regKey.GetValue("SCRNSAVE.EXE", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
                        drDesktop.Desktop_ScreenSaver = Strings.Left(Misc.ExpandEnv(RemotePC, searchString, SystemPathVars), ds.Desktop.Desktop_ScreenSaverColumn.MaxLength)
                        ' These values are stored as strings. CBool treats numeric text as a
                        ' number, so "1" becomes True and "0" becomes False, and a missing value
                        ' falls back to "false" or "0".
                        drDesktop.Desktop_SS_Active = CBool(regKey.GetValue("ScreenSaveActive", "false"))
                        drDesktop.Desktop_SS_Timeout = CInt(regKey.GetValue("ScreenSaveTimeOut", "0"))
                        drDesktop.Desktop_SS_IsSecure = CBool(regKey.GetValue("ScreenSaverIsSecure", "false"))
                        ds.Desktop.AddDesktopRow(drDesktop)
                        regKey.Close()
                    End If
                Next
            Catch ex As Exception
                ' The first failure ends the loop, leaving rows already added in place. The error
                ' row is tied to the profile being processed, or to the first entry in ds.Profiles
                ' if the failure came before any profile was read.
                drDesktop = ds.Desktop.NewDesktopRow
                drDesktop.ID_Desktop = ID
                If lastProfile = "" Then lastProfile = ds.Profiles(0).Profile
                drDesktop.ID_Profile = lastProfile
                drDesktop.Desktop_SS_Active = False
                drDesktop.Desktop_SS_IsSecure = False
                drDesktop.Desktop_Wallpaper = Strings.Left("Error: " & ex.Message, ds.Desktop.Desktop_WallpaperColumn.MaxLength)
                ds.Desktop.AddDesktopRow(drDesktop)
                Misc.ErrorLog(ex, MachineName, "Desktop", Misc.ErrLogLevel.Errors)
            End Try
        End If
    End Sub

End Class
