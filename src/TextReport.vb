Imports System.Text

''' <summary>
''' Turns the rows of one BRAVONODataSet into an indented plain-text report. The data set is only
''' read: rows are walked in table order and values are fetched by column name.
''' </summary>
Public Class TextReport

    ''' <summary>
    ''' Set once by the constructor. Every call reads the tables as they stand at that moment, so a
    ''' report reflects any rows added or removed since construction.
    ''' </summary>
    Private ds As BRAVONODataSet

    ''' <summary>
    ''' A Nothing argument is stored as it is. It fails only later, with a NullReferenceException,
    ''' the first time ds.SOS is touched in PrepareReport or ReportSection.
    ''' </summary>
    Sub New(ByVal bravono_ds As BRAVONODataSet)
        ' Nothing in this class assigns ds again, so every later PrepareReport or ReportSection
        ' call on this object reads the data set given here.
        ds = bravono_ds
    End Sub

    ''' <summary>
    ''' Returns the whole report, or Nothing when the SOS table has no row, so callers must check
    ''' for Nothing before using the text. When doDetails is False, the detail sections are left out
    ''' even if their own setting is on. The other sections depend only on their own setting.
    ''' </summary>
    Function PrepareReport(ByVal doDetails As Boolean) As String
        ' One builder collects the whole report. ReportSection takes it ByVal, but StringBuilder
        ' is a reference type, so the text each section appends lands in this same builder. When
        ' the SOS check below returns Nothing, the builder is simply left unused.
        Dim sb As New StringBuilder
        ' Make my very own detail report, based on my very own settings.
        If ds.SOS.Count = 0 Then Return Nothing
        ' GetExecutingAssembly returns the assembly that holds this class, so the header names
        ' that assembly even when the call comes from another one.
        Dim myReport = System.Reflection.Assembly.GetExecutingAssembly
        ' The first header line is fixed text and does not depend on the data set or on any
        ' setting.
        sb.AppendLine("Son of Snoop on Steroids (BRAVONO) - Text Report")
        ' Builds one line from the executing assembly: its simple name, then " v" and the version
        ' as Version.ToString prints it, then the runtime version string in parentheses. GetName
        ' is called once for each of the two parts that need it.
        sb.AppendLine(myReport.GetName.Name & " v" & myReport.GetName.Version.ToString & " (" & myReport.ImageRuntimeVersion & ")")
        ' The author, email and home lines are copied from the Text of controls on a new fmAbout
        ' instance, so they change whenever that text changes. The instance is only read here;
        ' nothing calls Show on it.
        Dim about As New fmAbout
        ' The author text is appended bare, with no label, while the two lines below put an Email
        ' or Home prefix before their control text.
        sb.AppendLine(about.lbAuthor.Text)
        ' The link control's Text is taken exactly as the form holds it, and the fixed label is
        ' joined in front of it.
        sb.AppendLine("Email: " & about.llEmail.Text)
        sb.AppendLine("Home: " & about.llHome.Text)
        ' Every string needed from the form has already been appended to sb, so disposing the form
        ' here leaves the report unchanged. A new form is created and released on each
        ' PrepareReport call.
        about.Dispose()
        ' Now is local time. Concatenating it turns it into text with the current culture, so the
        ' date layout differs between machines.
        sb.AppendLine("Report Date: " & Now)
        ' This empty line separates the header block from the SOS section, which follows it
        ' directly with no further spacing.
        sb.AppendLine("")
        ' SOS always comes first and has no setting of its own. Every later section is preceded by
        ' a blank line, so sections stay separated whichever subset is enabled.
        ReportSection("SOS", sb)
        ' The sections below follow a fixed order that is alphabetical by name, ignoring case.
        ' Each string passed must match a Case label in ReportSection exactly; a name with no
        ' match adds only the blank line.
        If My.Settings.DoAccounts Then
            ' Each optional section reads its My.Settings flag at the moment of this call, so
            ' toggling a setting between two PrepareReport calls changes the next report without
            ' building a new TextReport. With every flag True and doDetails False, SOS is followed
            ' by 24 sections; with doDetails True, it is followed by all 42.
            sb.AppendLine("")
            ' The blank line is written before the section, not after it, so the section texts
            ' never end up with two empty lines between them; the single closing blank comes from
            ' the end of the method.
            ReportSection("Accounts", sb)
        End If
        ' Only the flag is checked here, not whether the table holds rows, so an enabled section
        ' whose table is empty still prints its title line and nothing under it.
        If My.Settings.DoAdmins Then
            sb.AppendLine("")
            ReportSection("Admins", sb)
        End If
        If My.Settings.DoAutoUpdate Then
            sb.AppendLine("")
            ReportSection("AutoUpdate", sb)
        End If
        If My.Settings.DoBIOS Then
            sb.AppendLine("")
            ReportSection("BIOS", sb)
        End If
        ' And evaluates both operands, but both are Boolean, so the result is the same as with
        ' AndAlso. A detail section appears only when doDetails and its own setting are both True.
        If doDetails And My.Settings.DoComponents Then
            sb.AppendLine("")
            ' Of the 42 optional sections, 18 carry the doDetails guard like this one. The other
            ' 24, such as CPU just below, ignore doDetails entirely.
            ReportSection("Components", sb)
        End If
        If My.Settings.DoCPU Then
            sb.AppendLine("")
            ReportSection("CPU", sb)
        End If
        If doDetails And My.Settings.DoDesktop Then
            sb.AppendLine("")
            ReportSection("Desktop", sb)
        End If
        If My.Settings.DoDevices Then
            ' Devices is one of four sections whose rows ReportSection groups under header lines,
            ' along with EventLogs, Permissions and Startup. Nothing here sorts their rows first,
            ' so the grouping follows table order.
            sb.AppendLine("")
            ReportSection("Devices", sb)
        End If
        If My.Settings.DoDisks Then
            sb.AppendLine("")
            ReportSection("Disks", sb)
        End If
        If My.Settings.DoDrives Then
            sb.AppendLine("")
            ReportSection("Drives", sb)
        End If
        If doDetails And My.Settings.DoEmail Then
            sb.AppendLine("")
            ReportSection("Email", sb)
        End If
        If doDetails And My.Settings.DoEventLogs Then
            sb.AppendLine("")
            ' EventLogs comes before EventLogSettings under the ordering rule because the shorter
            ' name is a prefix of the longer one.
            ReportSection("EventLogs", sb)
        End If
        If doDetails And My.Settings.DoEventLogSettings Then
            sb.AppendLine("")
            ReportSection("EventLogSettings", sb)
        End If
        If doDetails And My.Settings.DoFileInfo Then
            sb.AppendLine("")
            ReportSection("FileInfo", sb)
        End If
        If doDetails And My.Settings.DoInternet Then
            sb.AppendLine("")
            ReportSection("Internet", sb)
        End If
        If doDetails And My.Settings.DoMapped Then
            sb.AppendLine("")
            ReportSection("Mapped", sb)
        End If
        If My.Settings.DoMemory Then
            sb.AppendLine("")
            ReportSection("Memory", sb)
        End If
        If My.Settings.DoModem Then
            sb.AppendLine("")
            ReportSection("Modem", sb)
        End If
        If My.Settings.DoMonitor Then
            sb.AppendLine("")
            ReportSection("Monitor", sb)
        End If
        If My.Settings.DoMotherboard Then
            sb.AppendLine("")
            ReportSection("Motherboard", sb)
        End If
        If My.Settings.DoMouse Then
            sb.AppendLine("")
            ReportSection("Mouse", sb)
        End If
        If My.Settings.DoNetAdapter Then
            sb.AppendLine("")
            ReportSection("NetAdapter", sb)
        End If
        If My.Settings.DoNetConfig Then
            sb.AppendLine("")
            ReportSection("NetConfig", sb)
        End If
        If My.Settings.DoOS Then
            sb.AppendLine("")
            ReportSection("OS", sb)
        End If
        If My.Settings.DoPC Then
            sb.AppendLine("")
            ReportSection("PC", sb)
        End If
        If doDetails And My.Settings.DoPermissions Then
            sb.AppendLine("")
            ReportSection("Permissions", sb)
        End If
        If My.Settings.DoPorts Then
            sb.AppendLine("")
            ReportSection("Ports", sb)
        End If
        If My.Settings.DoPrinters Then
            sb.AppendLine("")
            ReportSection("Printers", sb)
        End If
        If doDetails And My.Settings.DoProcesses Then
            sb.AppendLine("")
            ReportSection("Processes", sb)
        End If
        If doDetails And My.Settings.DoProfiles Then
            sb.AppendLine("")
            ReportSection("Profiles", sb)
        End If
        If doDetails And My.Settings.DoQFE Then
            sb.AppendLine("")
            ReportSection("QFE", sb)
        End If
        If doDetails And My.Settings.DoRegistry Then
            sb.AppendLine("")
            ReportSection("Registry", sb)
        End If
        If doDetails And My.Settings.DoServices Then
            sb.AppendLine("")
            ReportSection("Services", sb)
        End If
        If My.Settings.DoShares Then
            sb.AppendLine("")
            ReportSection("Shares", sb)
        End If
        If doDetails And My.Settings.DoSoftware Then
            sb.AppendLine("")
            ReportSection("Software", sb)
        End If
        If doDetails And My.Settings.DoStartup Then
            sb.AppendLine("")
            ReportSection("Startup", sb)
        End If
        If doDetails And My.Settings.DoSystemDrivers Then
            sb.AppendLine("")
            ReportSection("SystemDrivers", sb)
        End If
        If My.Settings.DoSystemInfo Then
            sb.AppendLine("")
            ReportSection("SystemInfo", sb)
        End If
        If My.Settings.DoTasks Then
            sb.AppendLine("")
            ReportSection("Tasks", sb)
        End If
        If My.Settings.DoUserLogin Then
            sb.AppendLine("")
            ReportSection("UserLogin", sb)
        End If
        If My.Settings.DoVideo Then
            sb.AppendLine("")
            ReportSection("Video", sb)
        End If
        If doDetails And My.Settings.DoVirus Then
            sb.AppendLine("")
            ' Virus is the last optional section, so when it is written the closing empty line
            ' below follows its final row directly.
            ReportSection("Virus", sb)
        End If
        ' Ends the report with an empty line after the last section, or after SOS when no other
        ' section is enabled.
        sb.AppendLine("")
        ' With only DoCPU True and one CPU row, the result is the title line, the version line,
        ' the author, Email and Home lines, the Report Date line, an empty line, the SOS title and
        ' its 38 fields, an empty line, the CPU title and its six fields, and a final empty line.
        ' AppendLine ends every line with a newline.
        Return sb.ToString

    End Function

    ''' <summary>
    ''' Appends one section to sb: a title line, then one block per row of the matching table. Each
    ''' row's first field gets one tab and the fields under it get more. A name with no matching
    ''' Case appends nothing. No blank line is added here, so callers handle spacing. Columns are
    ''' read by name, so a column missing from its table throws ArgumentException, and a DBNull
    ''' value prints as an empty string after its label.
    ''' </summary>
    Sub ReportSection(ByVal SectionName As String, ByVal sb As StringBuilder)

        ' Declared once as DataRow and reused by every Case, so fields are read through the name
        ' indexer, which returns Object. Each value then goes through ToString before it is joined
        ' to its label. In the SOS case it is assigned directly rather than by a loop.
        Dim currRow As DataRow
        ' Holds the group key of the previous row in the grouped sections. It is local, so
        ' grouping starts over on every call. It starts as an empty string, so if the first row's
        ' key is empty or DBNull, no group header is printed and those rows appear directly under
        ' the section title.
        Dim testid As String = ""

        ' The SOS case reads ds.SOS(0), which would fail on an empty table. This check also keeps
        ' every other section out of a report that has no SOS row.
        If ds.SOS.Count = 0 Then Exit Sub

        ' Exactly one branch runs per call. The order of the Case labels has no effect on the
        ' report, because PrepareReport alone decides the order in which sections appear.
        Select Case SectionName
            Case "Accounts"
                ' Section titles are written with no leading tab and are free text. Only the Case
                ' label has to match the name the caller passes, so a title such as this one can
                ' differ from it.
                sb.AppendLine("Accounts (Local Accounts)")
                ' Rows are printed in the table's own order, with no sorting or filtering. An
                ' empty table leaves just the title line.
                For Each currRow In ds.Accounts
                    ' Nested layout: the row's key field sits at one tab and its details at two,
                    ' so each account forms a visible block. One account row gives nine lines in
                    ' this section, the title plus eight, and two rows give seventeen.
                    sb.AppendLine(vbTab & "Name: " & currRow("Account").ToString)
                    sb.AppendLine(vbTab & vbTab & "FullName: " & currRow("Account_FullName").ToString)
                    sb.AppendLine(vbTab & vbTab & "Description: " & currRow("Account_Description").ToString)
                    sb.AppendLine(vbTab & vbTab & "Disabled: " & currRow("Account_Disabled").ToString)
                    sb.AppendLine(vbTab & vbTab & "LockedOut: " & currRow("Account_LockedOut").ToString)
                    sb.AppendLine(vbTab & vbTab & "PwdRequired: " & currRow("Account_PwdRequired").ToString)
                    sb.AppendLine(vbTab & vbTab & "PwdChangeable: " & currRow("Account_PwdChangeable").ToString)
                    sb.AppendLine(vbTab & vbTab & "PwdExpires: " & currRow("Account_PwdExpires").ToString)
                Next
            Case "Admins"
                sb.AppendLine("Admins (Administrators)")
                For Each currRow In ds.Admins
                    ' Two lines per row: the user ID at one tab and its account type beneath it at
                    ' two tabs.
                    sb.AppendLine(vbTab & "UserID: " & currRow("Admin_UserID").ToString)
                    sb.AppendLine(vbTab & vbTab & "AcctType: " & currRow("Admin_AcctType").ToString)
                Next
            Case "AutoUpdate"
                sb.AppendLine("AutoUpdate")
                For Each currRow In ds.AutoUpdate
                    ' Flat layout: every field sits at one tab, so rows carry no nesting. With two
                    ' rows, the second LastQFE line follows the first row's NextRun line directly,
                    ' and only the field order shows where one row ends.
                    sb.AppendLine(vbTab & "LastQFE: " & currRow("AutoUpdate_LastQFE").ToString)
                    sb.AppendLine(vbTab & "LastQFEDate: " & currRow("AutoUpdate_LastQFEDate").ToString)
                    sb.AppendLine(vbTab & "Enabled: " & currRow("AutoUpdate_Enabled").ToString)
                    sb.AppendLine(vbTab & "UseSUS: " & currRow("AutoUpdate_UseSUS").ToString)
                    sb.AppendLine(vbTab & "Options: " & currRow("AutoUpdate_Options").ToString)
                    sb.AppendLine(vbTab & "Server: " & currRow("AutoUpdate_Server").ToString)
                    sb.AppendLine(vbTab & "State: " & currRow("AutoUpdate_State").ToString)
                    sb.AppendLine(vbTab & "NextRun: " & currRow("AutoUpdate_NextRun").ToString)
                Next
            Case "BIOS"
                sb.AppendLine("BIOS")
                For Each currRow In ds.BIOS
                    ' Same flat layout as AutoUpdate. Each row adds three lines, so two BIOS rows
                    ' give the title plus six lines.
                    sb.AppendLine(vbTab & "BIOS: " & currRow("BIOS").ToString)
                    sb.AppendLine(vbTab & "Version: " & currRow("BIOS_Version").ToString)
                    sb.AppendLine(vbTab & "Date: " & currRow("BIOS_Date").ToString)
                Next
            Case "Components"
                sb.AppendLine("Components (Windows)")
                For Each currRow In ds.Components
                    ' The Component column is the key line at one tab, and Name and Version sit
                    ' under it at two tabs.
                    sb.AppendLine(vbTab & "Component: " & currRow("Component").ToString)
                    sb.AppendLine(vbTab & vbTab & "Name: " & currRow("Component_Name").ToString)
                    sb.AppendLine(vbTab & vbTab & "Version: " & currRow("Component_Version").ToString)
                Next
            Case "CPU"
                sb.AppendLine("CPU")
                For Each currRow In ds.CPU
                    ' Flat layout again, with six one-tab lines per row; the first line shows the
                    ' CPU column under the label CPU.
                    sb.AppendLine(vbTab & "CPU: " & currRow("CPU").ToString)
                    sb.AppendLine(vbTab & "Name: " & currRow("CPU_Name").ToString)
                    sb.AppendLine(vbTab & "Socket: " & currRow("CPU_Socket").ToString)
                    sb.AppendLine(vbTab & "Speed: " & currRow("CPU_Speed").ToString)
                    sb.AppendLine(vbTab & "ExtSpeed: " & currRow("CPU_ExtSpeed").ToString)
                    sb.AppendLine(vbTab & "Count: " & currRow("CPU_Count").ToString)
                Next
            Case "Desktop"
                sb.AppendLine("Desktop Settings")
                For Each currRow In ds.Desktop
                    ' Each row opens with its profile ID. Several profiles can therefore follow
                    ' one another in this section and in Email, Internet and Mapped without any
                    ' group header.
                    sb.AppendLine(vbTab & "Profile: " & currRow("ID_Profile").ToString)
                    ' The Profile line is repeated for every row, so consecutive rows with the
                    ' same profile each print it again, and every row reads as its own block with
                    ' its details at two tabs.
                    sb.AppendLine(vbTab & vbTab & "Wallpaper: " & currRow("Desktop_Wallpaper").ToString)
                    sb.AppendLine(vbTab & vbTab & "ScreenSaver: " & currRow("Desktop_ScreenSaver").ToString)
                    sb.AppendLine(vbTab & vbTab & "SS_Active: " & currRow("Desktop_SS_Active").ToString)
                    sb.AppendLine(vbTab & vbTab & "SS_Timeout: " & currRow("Desktop_SS_Timeout").ToString)
                    sb.AppendLine(vbTab & vbTab & "SS_IsSecure: " & currRow("Desktop_SS_IsSecure").ToString)
                Next
            Case "Devices"
                sb.AppendLine("Devices")
                For Each currRow In ds.Devices
                    ' A category header is printed only when the value differs from the previous
                    ' row's, so rows must already be grouped by category in table order. With
                    ' categories A, B, A the header A appears twice, and each run lists only its
                    ' own devices.
                    If testid <> currRow("Device_Category").ToString Then
                        ' The cell is read again rather than kept from the comparison. Both reads
                        ' return the same value, so testid now holds exactly the text that
                        ' differed, and the next row is compared against it.
                        testid = currRow("Device_Category").ToString
                        ' Grouped sections nest one level deeper than plain ones: the group header
                        ' at one tab, each item at two, and its details at three. Categories A, A,
                        ' B give header A with two device blocks, then header B with one device
                        ' block.
                        sb.AppendLine(vbTab & testid)
                    End If
                    ' A device line is written for every row even when all rows share one
                    ' category; only the header line is left out for repeats.
                    sb.AppendLine(vbTab & vbTab & "Device: " & currRow("Device").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Driver: " & currRow("Device_Driver").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Status: " & currRow("Device_Status").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "PnPDeviceID: " & currRow("Device_PnPDeviceID").ToString)
                Next
            Case "Disks"
                sb.AppendLine("Disks (Physical Disks)")
                For Each currRow In ds.Disks
                    ' The label Disk is printed for the Disk_Desc column. Labels and column names
                    ' are separate strings, so renaming a column means changing only the quoted
                    ' column name, not the label.
                    sb.AppendLine(vbTab & "Disk: " & currRow("Disk_Desc").ToString)
                    sb.AppendLine(vbTab & vbTab & "Interface: " & currRow("Disk_Interface").ToString)
                    sb.AppendLine(vbTab & vbTab & "Partitions: " & currRow("Disk_Partitions").ToString)
                    sb.AppendLine(vbTab & vbTab & "SerialNumber: " & currRow("Disk_SerialNumber").ToString)
                Next
            Case "Drives"
                sb.AppendLine("Drives (Drive Letters)")
                ' Size and FreeSpace are printed as stored, with no unit added and no conversion
                ' done.
                For Each currRow In ds.Drives
                    ' Drive is the key line, and its six details follow at two tabs, so each drive
                    ' row adds seven lines.
                    sb.AppendLine(vbTab & "Drive: " & currRow("Drive").ToString)
                    sb.AppendLine(vbTab & vbTab & "Size: " & currRow("Drive_Size").ToString)
                    sb.AppendLine(vbTab & vbTab & "FreeSpace: " & currRow("Drive_FreeSpace").ToString)
                    sb.AppendLine(vbTab & vbTab & "Type: " & currRow("Drive_Type").ToString)
                    sb.AppendLine(vbTab & vbTab & "FileSystem: " & currRow("Drive_FileSystem").ToString)
                    sb.AppendLine(vbTab & vbTab & "MediaType: " & currRow("Drive_MediaType").ToString)
                    sb.AppendLine(vbTab & vbTab & "VolumeName: " & currRow("Drive_VolumeName").ToString)
                Next
            Case "Email"
                sb.AppendLine("Email Settings")
                For Each currRow In ds.Email
                    ' Same per-row Profile line as Desktop, so a profile with several email rows
                    ' repeats its Profile line for each of them.
                    sb.AppendLine(vbTab & "Profile: " & currRow("ID_Profile").ToString)
                    sb.AppendLine(vbTab & vbTab & "ProfileName: " & currRow("Email_ProfileName").ToString)
                    sb.AppendLine(vbTab & vbTab & "PST_Path: " & currRow("Email_PST_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "PST_Size: " & currRow("Email_PST_Size").ToString)
                    sb.AppendLine(vbTab & vbTab & "CachedMode: " & currRow("Email_CachedMode").ToString)
                    sb.AppendLine(vbTab & vbTab & "ExchangeServer: " & currRow("Email_ExchangeServer").ToString)
                Next
            Case "EventLogs"
                sb.AppendLine("EventLogs")
                For Each currRow In ds.EventLogs
                    ' Grouped by log file name in the same way as Devices. Rows from one log that
                    ' are not adjacent get a second header line.
                    If testid <> currRow("Event_Logfile").ToString Then
                        ' Same reassignment as in Devices. testid belongs to the whole call, but
                        ' only one Case runs per call, so a value left by another section can
                        ' never reach this one.
                        testid = currRow("Event_Logfile").ToString
                        sb.AppendLine(vbTab & testid)
                    End If
                    ' Each event adds seven lines: the ID at two tabs and six details at three.
                    sb.AppendLine(vbTab & vbTab & "ID: " & currRow("Event_ID").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Type: " & currRow("Event_Type").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Date: " & currRow("Event_Date").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Source: " & currRow("Event_Source").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Code: " & currRow("Event_Code").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "User: " & currRow("Event_User").ToString)
                    ' A message that holds its own line breaks is appended unchanged, so its later
                    ' lines start at the left margin instead of under the three tabs.
                    sb.AppendLine(vbTab & vbTab & vbTab & "Message: " & currRow("Event_Message").ToString)
                Next
            Case "EventLogSettings"
                sb.AppendLine("EventLogSettings")
                For Each currRow In ds.EventLogSettings
                    ' Plain nested layout keyed by log file name. Unlike EventLogs there is no
                    ' grouping here, so each row prints its own Logfile line.
                    sb.AppendLine(vbTab & "Logfile: " & currRow("EventSettings_Logfile").ToString)
                    sb.AppendLine(vbTab & vbTab & "CurrentSize: " & currRow("EventSettings_CurrentSize").ToString)
                    sb.AppendLine(vbTab & vbTab & "MaxSize: " & currRow("EventSettings_MaxSize").ToString)
                    sb.AppendLine(vbTab & vbTab & "Retension: " & currRow("EventSettings_Retension").ToString)
                    sb.AppendLine(vbTab & vbTab & "NumEntries: " & currRow("EventSettings_NumEntries").ToString)
                    sb.AppendLine(vbTab & vbTab & "OldestEntry: " & currRow("EventSettings_OldestEntry").ToString)
                Next
            Case "FileInfo"
                sb.AppendLine("FileInfo")
                For Each currRow In ds.FileInfo
                    ' Keyed by path, with version, size and modification date at two tabs. Size is
                    ' printed as stored, with no unit.
                    sb.AppendLine(vbTab & "Path: " & currRow("FileInfo_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "Version: " & currRow("FileInfo_Version").ToString)
                    sb.AppendLine(vbTab & vbTab & "Size: " & currRow("FileInfo_Size").ToString)
                    sb.AppendLine(vbTab & vbTab & "ModDate: " & currRow("FileInfo_ModDate").ToString)
                Next
            Case "Internet"
                sb.AppendLine("Internet Settings")
                For Each currRow In ds.Internet
                    ' Same per-row Profile line as Desktop and Email, followed by the cache and
                    ' proxy fields at two tabs.
                    sb.AppendLine(vbTab & "Profile: " & currRow("ID_Profile").ToString)
                    sb.AppendLine(vbTab & vbTab & "CacheSize: " & currRow("Internet_CacheSize").ToString)
                    sb.AppendLine(vbTab & vbTab & "ProxyEnabled: " & currRow("Internet_ProxyEnabled").ToString)
                    sb.AppendLine(vbTab & vbTab & "ProxyServers: " & currRow("Internet_ProxyServers").ToString)
                    sb.AppendLine(vbTab & vbTab & "ProxyExceptions: " & currRow("Internet_ProxyExceptions").ToString)
                    sb.AppendLine(vbTab & vbTab & "ProxyBypassLocal: " & currRow("Internet_ProxyBypassLocal").ToString)
                Next
            Case "Mapped"
                sb.AppendLine("Mapped (Network Drives)")
                For Each currRow In ds.Mapped
                    sb.AppendLine(vbTab & "Profile: " & currRow("ID_Profile").ToString)
                    ' The row key is the profile. The Mapped column follows as a detail at two
                    ' tabs, together with the path, type and provider.
                    sb.AppendLine(vbTab & vbTab & "Mapped: " & currRow("Mapped").ToString)
                    sb.AppendLine(vbTab & vbTab & "Path: " & currRow("Mapped_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "Type: " & currRow("Mapped_Type").ToString)
                    sb.AppendLine(vbTab & vbTab & "Provider: " & currRow("Mapped_Provider").ToString)
                Next
            Case "Memory"
                sb.AppendLine("Memory (RAM)")
                For Each currRow In ds.Memory
                    ' Flat layout with six one-tab lines per row, as in CPU.
                    sb.AppendLine(vbTab & "Memory: " & currRow("Memory").ToString)
                    sb.AppendLine(vbTab & "Type: " & currRow("Memory_Type").ToString)
                    sb.AppendLine(vbTab & "Form: " & currRow("Memory_Form").ToString)
                    sb.AppendLine(vbTab & "Count: " & currRow("Memory_Count").ToString)
                    sb.AppendLine(vbTab & "Width: " & currRow("Memory_Width").ToString)
                    sb.AppendLine(vbTab & "Speed: " & currRow("Memory_Speed").ToString)
                Next
            Case "Modem"
                sb.AppendLine("Modem")
                For Each currRow In ds.Modem
                    ' The ID line leads and the Modem column is a detail beneath it, the reverse
                    ' of sections such as Printers, where the named column is the key line.
                    sb.AppendLine(vbTab & "ID: " & currRow("Modem_ID").ToString)
                    sb.AppendLine(vbTab & vbTab & "Modem: " & currRow("Modem").ToString)
                    sb.AppendLine(vbTab & vbTab & "Port: " & currRow("Modem_Port").ToString)
                    sb.AppendLine(vbTab & vbTab & "Type: " & currRow("Modem_Type").ToString)
                Next
            Case "Monitor"
                sb.AppendLine("Monitor (Video)")
                For Each currRow In ds.Monitor
                    ' Two lines per row: the monitor at one tab and its size at two, printed as
                    ' stored.
                    sb.AppendLine(vbTab & "Monitor: " & currRow("Monitor").ToString)
                    sb.AppendLine(vbTab & vbTab & "Size: " & currRow("Monitor_Size").ToString)
                Next
            Case "Motherboard"
                sb.AppendLine("Motherboard")
                For Each currRow In ds.Motherboard
                    ' Flat layout, four one-tab lines per row.
                    sb.AppendLine(vbTab & "Motherboard: " & currRow("Motherboard").ToString)
                    sb.AppendLine(vbTab & "Model: " & currRow("Motherboard_Model").ToString)
                    sb.AppendLine(vbTab & "SerialNumber: " & currRow("Motherboard_SerialNumber").ToString)
                    sb.AppendLine(vbTab & "Version: " & currRow("Motherboard_Version").ToString)
                Next
            Case "Mouse"
                sb.AppendLine("Mouse")
                For Each currRow In ds.Mouse
                    ' Nested layout: the mouse at one tab, then type, buttons and port at two.
                    sb.AppendLine(vbTab & "Mouse: " & currRow("Mouse").ToString)
                    sb.AppendLine(vbTab & vbTab & "Type: " & currRow("Mouse_Type").ToString)
                    sb.AppendLine(vbTab & vbTab & "Buttons: " & currRow("Mouse_Buttons").ToString)
                    sb.AppendLine(vbTab & vbTab & "Port: " & currRow("Mouse_Port").ToString)
                Next
            Case "NetAdapter"
                sb.AppendLine("NetAdapter (Network Card)")
                For Each currRow In ds.NetAdapter
                    sb.AppendLine(vbTab & "NetAdapter: " & currRow("NetAdapter").ToString)
                    sb.AppendLine(vbTab & vbTab & "Manufacturer: " & currRow("NetAdapter_Manufacturer").ToString)
                    ' The label MAC_Address differs from the column name NetAdapter_MAC; only the
                    ' quoted column name has to match the table.
                    sb.AppendLine(vbTab & vbTab & "MAC_Address: " & currRow("NetAdapter_MAC").ToString)
                Next
            Case "NetConfig"
                sb.AppendLine("NetConfig (IP Configuration)")
                For Each currRow In ds.NetConfig
                    ' The Adapter label reads the NetConfig column. Each row adds eleven lines:
                    ' the adapter, then ten address and name-server details at two tabs.
                    sb.AppendLine(vbTab & "Adapter: " & currRow("NetConfig").ToString)
                    sb.AppendLine(vbTab & vbTab & "DHCP: " & currRow("NetConfig_DHCP").ToString)
                    sb.AppendLine(vbTab & vbTab & "IP: " & currRow("NetConfig_IP").ToString)
                    sb.AppendLine(vbTab & vbTab & "Subnet: " & currRow("NetConfig_Subnet").ToString)
                    sb.AppendLine(vbTab & vbTab & "Router: " & currRow("NetConfig_Router").ToString)
                    sb.AppendLine(vbTab & vbTab & "DNSName: " & currRow("NetConfig_DNSName").ToString)
                    sb.AppendLine(vbTab & vbTab & "DNSDomain: " & currRow("NetConfig_DNSDomain").ToString)
                    sb.AppendLine(vbTab & vbTab & "DNS1: " & currRow("NetConfig_DNS1").ToString)
                    sb.AppendLine(vbTab & vbTab & "DNS2: " & currRow("NetConfig_DNS2").ToString)
                    sb.AppendLine(vbTab & vbTab & "WINS1: " & currRow("NetConfig_WINS1").ToString)
                    sb.AppendLine(vbTab & vbTab & "WINS2: " & currRow("NetConfig_WINS2").ToString)
                Next
            Case "OS"
                sb.AppendLine("OS")
                For Each currRow In ds.OS
                    ' Flat layout, six one-tab lines per row.
                    sb.AppendLine(vbTab & "OS: " & currRow("OS").ToString)
                    sb.AppendLine(vbTab & "Version: " & currRow("OS_Version").ToString)
                    sb.AppendLine(vbTab & "InstallDate: " & currRow("OS_InstallDate").ToString)
                    sb.AppendLine(vbTab & "RegUser: " & currRow("OS_RegUser").ToString)
                    sb.AppendLine(vbTab & "Organization: " & currRow("OS_Organization").ToString)
                    sb.AppendLine(vbTab & "SerialNumber: " & currRow("OS_SerialNumber").ToString)
                Next
            Case "PC"
                sb.AppendLine("PC (Configuration)")
                For Each currRow In ds.PC
                    ' Flat layout with seventeen one-tab lines per row, the longest per-row block
                    ' outside SOS. Several labels are shorter than their columns, for example
                    ' Domain for PC_DomainName and Path for PC_ADPath.
                    sb.AppendLine(vbTab & "PC: " & currRow("PC").ToString)
                    sb.AppendLine(vbTab & "Comment: " & currRow("PC_Comment").ToString)
                    sb.AppendLine(vbTab & "ChassisType: " & currRow("PC_ChassisType").ToString)
                    sb.AppendLine(vbTab & "Domain: " & currRow("PC_DomainName").ToString)
                    sb.AppendLine(vbTab & "NetBIOS Domain: " & currRow("PC_DomainNameNB").ToString)
                    sb.AppendLine(vbTab & "Path: " & currRow("PC_ADPath").ToString)
                    sb.AppendLine(vbTab & "SID: " & currRow("PC_SID").ToString)
                    sb.AppendLine(vbTab & "Role: " & currRow("PC_DomainRole").ToString)
                    sb.AppendLine(vbTab & "NumUsers: " & currRow("PC_NumUsers").ToString)
                    sb.AppendLine(vbTab & "Timezone: " & currRow("PC_Timezone").ToString)
                    sb.AppendLine(vbTab & "DST: " & currRow("PC_DSTEnabled").ToString)
                    sb.AppendLine(vbTab & "LastBoot: " & currRow("PC_LastBoot").ToString)
                    sb.AppendLine(vbTab & "LastLogin: " & currRow("PC_LastLogin").ToString)
                    sb.AppendLine(vbTab & "NetServices: " & currRow("PC_NetServices").ToString)
                    sb.AppendLine(vbTab & "HAL: " & currRow("PC_HAL").ToString)
                    sb.AppendLine(vbTab & "JoinedDomain: " & currRow("PC_JoinedDomain").ToString)
                    sb.AppendLine(vbTab & "SystemType: " & currRow("PC_SystemType").ToString)
                Next
            Case "Permissions"
                sb.AppendLine("Permissions")
                For Each currRow In ds.Permissions
                    ' Grouped by target in the same way. Adjacent rows with one target share a
                    ' single header line.
                    If testid <> currRow("Perm_Target").ToString Then
                        testid = currRow("Perm_Target").ToString
                        sb.AppendLine(vbTab & testid)
                    End If
                    ' Each permission entry adds four lines under its target header: the ID at two
                    ' tabs, then type, name and permission at three.
                    sb.AppendLine(vbTab & vbTab & "ID: " & currRow("Perm_ID").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Type: " & currRow("Perm_Type").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Name: " & currRow("Perm_Name").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Permission: " & currRow("Perm_Permission").ToString)
                Next
            Case "Ports"
                sb.AppendLine("Ports (Serial, Parallel, etc)")
                For Each currRow In ds.Ports
                    ' Flat layout: each of the six port kinds prints one one-tab line per row.
                    sb.AppendLine(vbTab & "Serial: " & currRow("Ports_Serial").ToString)
                    sb.AppendLine(vbTab & "Parallel: " & currRow("Ports_Parallel").ToString)
                    sb.AppendLine(vbTab & "IR: " & currRow("Ports_IR").ToString)
                    sb.AppendLine(vbTab & "PCMCIA: " & currRow("Ports_PCMCIA").ToString)
                    sb.AppendLine(vbTab & "USB: " & currRow("Ports_USB").ToString)
                    sb.AppendLine(vbTab & "Firewire: " & currRow("Ports_Firewire").ToString)
                Next
            Case "Printers"
                sb.AppendLine("Printers")
                For Each currRow In ds.Printers
                    ' Keyed by printer name, with port and share name at two tabs. The SharedAs
                    ' line is written for every printer, whatever the column holds.
                    sb.AppendLine(vbTab & "Printer: " & currRow("Printer").ToString)
                    sb.AppendLine(vbTab & vbTab & "Port: " & currRow("Printer_Port").ToString)
                    sb.AppendLine(vbTab & vbTab & "SharedAs: " & currRow("Printer_SharedAs").ToString)
                Next
            Case "Processes"
                sb.AppendLine("Processes")
                For Each currRow In ds.Processes
                    ' Keyed by the process ID rather than the name. The Process column is a detail
                    ' at two tabs, together with path, owner and memory.
                    sb.AppendLine(vbTab & "ProcessID: " & currRow("ProcessID").ToString)
                    sb.AppendLine(vbTab & vbTab & "Process: " & currRow("Process").ToString)
                    sb.AppendLine(vbTab & vbTab & "Path: " & currRow("Process_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "Owner: " & currRow("Process_Owner").ToString)
                    sb.AppendLine(vbTab & vbTab & "Memory: " & currRow("Process_Memory").ToString)
                Next
            Case "Profiles"
                sb.AppendLine("User Profiles")
                For Each currRow In ds.Profiles
                    ' Keyed by profile, with path, owner, admin flag and last load time at two
                    ' tabs.
                    sb.AppendLine(vbTab & "Profile: " & currRow("Profile").ToString)
                    sb.AppendLine(vbTab & vbTab & "Path: " & currRow("Profile_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "Owner: " & currRow("Profile_Owner").ToString)
                    sb.AppendLine(vbTab & vbTab & "IsAdmin: " & currRow("Profile_IsAdmin").ToString)
                    sb.AppendLine(vbTab & vbTab & "LastLoad: " & currRow("Profile_LastLoad").ToString)
                Next
            Case "QFE"
                sb.AppendLine("QFE (Updates)")
                For Each currRow In ds.QFE
                    ' Keyed by the QFE column, with category, description and install date at two
                    ' tabs.
                    sb.AppendLine(vbTab & "QFE: " & currRow("QFE").ToString)
                    sb.AppendLine(vbTab & vbTab & "Category: " & currRow("QFE_Category").ToString)
                    sb.AppendLine(vbTab & vbTab & "Description: " & currRow("QFE_Description").ToString)
                    sb.AppendLine(vbTab & vbTab & "InstallDate: " & currRow("QFE_InstallDate").ToString)
                Next
            Case "Registry"
                sb.AppendLine("Registry Values")
                For Each currRow In ds.Registry
                    ' Two lines per row: the key at one tab and its value at two. Rows are not
                    ' merged, so the same key on two rows prints twice.
                    sb.AppendLine(vbTab & "Key: " & currRow("Registry_Key").ToString)
                    sb.AppendLine(vbTab & vbTab & "Value: " & currRow("Registry_Value").ToString)
                Next
            Case "Services"
                sb.AppendLine("Services")
                For Each currRow In ds.Services
                    ' Keyed by service name, with four details at two tabs, so each service adds
                    ' five lines.
                    sb.AppendLine(vbTab & "Service: " & currRow("Service").ToString)
                    sb.AppendLine(vbTab & vbTab & "Path: " & currRow("Service_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "Status: " & currRow("Service_Status").ToString)
                    sb.AppendLine(vbTab & vbTab & "StartType: " & currRow("Service_StartType").ToString)
                    sb.AppendLine(vbTab & vbTab & "AcctName: " & currRow("Service_AcctName").ToString)
                Next
            Case "Shares"
                sb.AppendLine("Shares")
                For Each currRow In ds.Shares
                    ' The Share label reads the Share_Desc column, and path and type follow at two
                    ' tabs.
                    sb.AppendLine(vbTab & "Share: " & currRow("Share_Desc").ToString)
                    sb.AppendLine(vbTab & vbTab & "Path: " & currRow("Share_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "Type: " & currRow("Share_Type").ToString)
                Next
            Case "Software"
                sb.AppendLine("Software (Installed Software)")
                For Each currRow In ds.Software
                    ' Keyed by product name, with vendor, version, install date and source at two
                    ' tabs.
                    sb.AppendLine(vbTab & "Software: " & currRow("Software").ToString)
                    sb.AppendLine(vbTab & vbTab & "Vendor: " & currRow("Software_Vendor").ToString)
                    sb.AppendLine(vbTab & vbTab & "Version: " & currRow("Software_Version").ToString)
                    sb.AppendLine(vbTab & vbTab & "InstallDate: " & currRow("Software_InstallDate").ToString)
                    sb.AppendLine(vbTab & vbTab & "InstallSrc: " & currRow("Software_InstallSrc").ToString)
                Next
            Case "SOS"
                ' Only the first SOS row is printed and any further rows are ignored. With no
                ' loop, this block always writes exactly one title and one set of fields, each at
                ' a single tab.
                currRow = ds.SOS(0)
                sb.AppendLine("SOS")
                ' The SOS block prints 38 one-tab lines under its title, all from the one row, so
                ' a single call for this section appends 39 lines.
                sb.AppendLine(vbTab & "Name: " & currRow("PC_Name").ToString)
                sb.AppendLine(vbTab & "Domain: " & currRow("PC_Domain").ToString)
                sb.AppendLine(vbTab & "Model: " & currRow("PC_Model").ToString)
                sb.AppendLine(vbTab & "User: " & currRow("UserName").ToString)
                sb.AppendLine(vbTab & "IsAdmin: " & currRow("IsAdmin").ToString)
                sb.AppendLine(vbTab & "RecordType: " & currRow("RecordType").ToString)
                ' The PC section reads a column of this name from its own table; here the value
                ' comes from the SOS row.
                sb.AppendLine(vbTab & "Comment: " & currRow("PC_Comment").ToString)
                ' The Date label reads the CurrentDate column. Its text comes from the stored
                ' value's ToString and is separate from the Report Date in the header, which is
                ' taken from Now.
                sb.AppendLine(vbTab & "Date: " & currRow("CurrentDate").ToString)
                sb.AppendLine(vbTab & "IP_Address: " & currRow("IP_Address").ToString)
                sb.AppendLine(vbTab & "MAC_Address: " & currRow("MAC_Address").ToString)
                sb.AppendLine(vbTab & "NetCard: " & currRow("NetCard").ToString)
                sb.AppendLine(vbTab & "DHCP: " & currRow("DHCP").ToString)
                sb.AppendLine(vbTab & "Net_Services: " & currRow("Net_Services").ToString)
                sb.AppendLine(vbTab & "OS: " & currRow("OS").ToString)
                sb.AppendLine(vbTab & "OS_Build: " & currRow("OS_Build").ToString)
                sb.AppendLine(vbTab & "CPU_Type: " & currRow("CPU_Type").ToString)
                sb.AppendLine(vbTab & "CPU_Speed: " & currRow("CPU_Speed").ToString)
                sb.AppendLine(vbTab & "CPU_Count: " & currRow("CPU_Count").ToString)
                sb.AppendLine(vbTab & "Memory: " & currRow("Memory").ToString)
                sb.AppendLine(vbTab & "Disk_Size: " & currRow("Disk_Size").ToString)
                sb.AppendLine(vbTab & "Disk_Free: " & currRow("Disk_Free").ToString)
                sb.AppendLine(vbTab & "Disk_Count: " & currRow("Disk_Count").ToString)
                sb.AppendLine(vbTab & "CDROM: " & currRow("CDROM").ToString)
                sb.AppendLine(vbTab & "SoundCard: " & currRow("SoundCard").ToString)
                sb.AppendLine(vbTab & "Modem: " & currRow("Modem").ToString)
                sb.AppendLine(vbTab & "PCMCIA: " & currRow("PCMCIA").ToString)
                sb.AppendLine(vbTab & "SCSI: " & currRow("SCSI").ToString)
                sb.AppendLine(vbTab & "USB: " & currRow("USB").ToString)
                sb.AppendLine(vbTab & "SmartCard: " & currRow("SmartCard").ToString)
                sb.AppendLine(vbTab & "Printer: " & currRow("Printer").ToString)
                sb.AppendLine(vbTab & "Install_Rev: " & currRow("Install_Rev").ToString)
                sb.AppendLine(vbTab & "Install_Date: " & currRow("Install_Date").ToString)
                sb.AppendLine(vbTab & "MSOffice_Version: " & currRow("MSOffice_Version").ToString)
                sb.AppendLine(vbTab & "IE_Version: " & currRow("IE_Version").ToString)
                sb.AppendLine(vbTab & "Virus_Version: " & currRow("Virus_Version").ToString)
                sb.AppendLine(vbTab & "Virus_Defs: " & currRow("Virus_Defs").ToString)
                sb.AppendLine(vbTab & "Virus_Scan: " & currRow("Virus_Scan").ToString)
                ' AutoUpdate here is a single SOS column, separate from the AutoUpdate section and
                ' its own table.
                sb.AppendLine(vbTab & "AutoUpdate: " & currRow("AutoUpdate").ToString)
            Case "Startup"
                sb.AppendLine("Startup")
                For Each currRow In ds.Startup
                    ' Grouped by profile in the same way, with "Profile: " before the header
                    ' value. Because testid starts empty, a first row with an empty profile gets
                    ' no header line.
                    If testid <> currRow("ID_Profile").ToString Then
                        testid = currRow("ID_Profile").ToString
                        ' Unlike the other grouped sections, this header puts a Profile label
                        ' before the value.
                        sb.AppendLine(vbTab & "Profile: " & testid)
                    End If
                    ' Each startup entry adds three lines: its name at two tabs, then location and
                    ' path at three.
                    sb.AppendLine(vbTab & vbTab & "Name: " & currRow("Startup_Name").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Location: " & currRow("Startup_Location").ToString)
                    sb.AppendLine(vbTab & vbTab & vbTab & "Path: " & currRow("Startup_Path").ToString)
                Next
            Case "SystemDrivers"
                sb.AppendLine("System Drivers")
                For Each currRow In ds.SystemDrivers
                    ' Keyed by driver name, with description, path, type and start mode at two
                    ' tabs.
                    sb.AppendLine(vbTab & "Name: " & currRow("Driver_Name").ToString)
                    sb.AppendLine(vbTab & vbTab & "Description: " & currRow("Driver_Description").ToString)
                    sb.AppendLine(vbTab & vbTab & "Path: " & currRow("Driver_Path").ToString)
                    sb.AppendLine(vbTab & vbTab & "Type: " & currRow("Driver_Type").ToString)
                    sb.AppendLine(vbTab & vbTab & "StartMode: " & currRow("Driver_StartMode").ToString)
                Next
            Case "SystemInfo"
                sb.AppendLine("System (Hardware)")
                For Each currRow In ds.SystemInfo
                    ' Flat layout, four one-tab lines per row.
                    sb.AppendLine(vbTab & "Manufacturer: " & currRow("System_Manufacturer").ToString)
                    sb.AppendLine(vbTab & "Model: " & currRow("System_Model").ToString)
                    sb.AppendLine(vbTab & "SerialNumber: " & currRow("System_SerialNumber").ToString)
                    sb.AppendLine(vbTab & "UUID: " & currRow("System_UUID").ToString)
                Next
            Case "Tasks"
                sb.AppendLine("Scheduled Tasks")
                For Each currRow In ds.Tasks
                    ' Keyed by job name, with eight details at two tabs, so each task adds nine
                    ' lines.
                    sb.AppendLine(vbTab & "JobName: " & currRow("Task_JobName").ToString)
                    sb.AppendLine(vbTab & vbTab & "State: " & currRow("Task_State").ToString)
                    sb.AppendLine(vbTab & vbTab & "Comment: " & currRow("Task_Comment").ToString)
                    sb.AppendLine(vbTab & vbTab & "Command: " & currRow("Task_Command").ToString)
                    sb.AppendLine(vbTab & vbTab & "Schedule: " & currRow("Task_Schedule").ToString)
                    sb.AppendLine(vbTab & vbTab & "LastRun: " & currRow("Task_LastRun").ToString)
                    sb.AppendLine(vbTab & vbTab & "Status: " & currRow("Task_Status").ToString)
                    sb.AppendLine(vbTab & vbTab & "LastResult: " & currRow("Task_LastResult").ToString)
                    sb.AppendLine(vbTab & vbTab & "Account: " & currRow("Task_Account").ToString)
                Next
            Case "UserLogin"
                sb.AppendLine("UserLogin")
                For Each currRow In ds.UserLogin
                    ' Flat layout. These column names have no UserLogin_ prefix, and the quoted
                    ' text is exactly what the lookup uses.
                    sb.AppendLine(vbTab & "UserID: " & currRow("UserID").ToString)
                    sb.AppendLine(vbTab & "LoginTime: " & currRow("LoginTime").ToString)
                    sb.AppendLine(vbTab & "AcctDomain: " & currRow("AcctDomain").ToString)
                    sb.AppendLine(vbTab & "AcctName: " & currRow("AcctName").ToString)
                    sb.AppendLine(vbTab & "ResourceDomain: " & currRow("ResourceDomain").ToString)
                    sb.AppendLine(vbTab & "PCName: " & currRow("PCName").ToString)
                Next
            Case "Video"
                sb.AppendLine("Video (Video Card)")
                For Each currRow In ds.Video
                    ' Keyed by the Video column, with six display details at two tabs.
                    sb.AppendLine(vbTab & "Video: " & currRow("Video").ToString)
                    sb.AppendLine(vbTab & vbTab & "Frequency: " & currRow("Video_Frequency").ToString)
                    sb.AppendLine(vbTab & vbTab & "ScanMode: " & currRow("Video_ScanMode").ToString)
                    sb.AppendLine(vbTab & vbTab & "Driver: " & currRow("Video_Driver").ToString)
                    sb.AppendLine(vbTab & vbTab & "AdapterRAM: " & currRow("Video_AdapterRAM").ToString)
                    sb.AppendLine(vbTab & vbTab & "Resolution: " & currRow("Video_Resolution").ToString)
                    sb.AppendLine(vbTab & vbTab & "ColorDepth: " & currRow("Video_ColorDepth").ToString)
                Next
            Case "Virus"
                sb.AppendLine("Virus (Virus Activity)")
                For Each currRow In ds.Virus
                    ' Keyed by the Virus_ID column, with name, date, user, location and action at
                    ' two tabs, so each entry adds six lines.
                    sb.AppendLine(vbTab & "ID: " & currRow("Virus_ID").ToString)
                    sb.AppendLine(vbTab & vbTab & "Name: " & currRow("Virus_Name").ToString)
                    sb.AppendLine(vbTab & vbTab & "Date: " & currRow("Virus_Date").ToString)
                    sb.AppendLine(vbTab & vbTab & "User: " & currRow("Virus_User").ToString)
                    sb.AppendLine(vbTab & vbTab & "Location: " & currRow("Virus_Location").ToString)
                    sb.AppendLine(vbTab & vbTab & "Action: " & currRow("Virus_Action").ToString)
                Next
        End Select

    End Sub

End Class
