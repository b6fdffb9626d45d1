' Collects inventory data from the local machine, or from the machine named in RemotePC, and
' appends it as rows to tables of the BRAVONODataSet. It covers event log entries, selected files
' with their versions, the installed revision and install date, per-profile proxy and cache
' settings, mapped drives, physical memory and modems. Each Get method records its failures as an
' "Error: ..." row in its own table and also calls ErrorLog. The WMI-based methods share the wmi
' object, so each must set RelativePath to its class before enumerating, because the previous
' method left its own class there. Profile-based methods walk ProfileList and read each user's
' hive under reg_hku.
Imports System.IO
Imports System.Collections.Specialized
Imports Microsoft.Win32
Imports System.Management
Imports System.Diagnostics
Imports Microsoft.Data.ConnectionUI
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.Data.OracleClient

Partial Public Class Snoop
  Implements IDisposable

#Region "Variable Declarations"
#End Region

#Region "Component"
  ''' <summary>
  ''' Copies the entries of each event log into the EventLogs table, newest first, limited by the
  ''' EventsByDay and EventsByLine settings. A log that fails gets its own error row, and the loop
  ''' moves on to the next log.
  ''' </summary>
  Public Sub GetEventLogs()
    Dim defaultDays As Integer
    Const MaxNewEntries As Integer = 10
    Dim c As Integer
    Dim maxLines As Integer
    Dim CleanDate As DateTime
    Dim arEntries(0) As EventLogEntry
    Dim erow As BRAVONODataSet.EventLogsRow
    Dim eventrow As EventLogEntry
    Dim Counter As Integer = Nothing

    Dim settingsRow As BRAVONODataSet.EventLogSettingsRow

    If Not IsWin32 Then Exit Sub

    Dim logs() As EventLog
    Try
      Counter = -1

      'set maximum daycount for events
      defaultDays = Convert.ToInt32(My.Settings.EventsByDay)

      'set maximum linecount for event log
      maxLines = Convert.ToInt32(My.Settings.EventsByLine)

      'set date to clean array
      CleanDate = DateTime.MinValue
      If defaultDays > 0 Then
        ' Entries generated before this moment are dropped; with EventsByDay at 7 it is one week
        ' before now, and with 0 or less the date check is skipped.
        CleanDate = DateAdd(DateInterval.Day, -defaultDays, Now)
      End If

      If RemotePC = "" Then
        logs = EventLog.GetEventLogs()
      Else
        logs = EventLog.GetEventLogs(RemotePC)
      End If

      'get eventlogs
      For Each MyLog As EventLog In logs
        Try
          If MyLog.Entries.Count > 0 Then
            'get all entries
            Dim i As Integer = 0
            While i <= 4
              ' The copy is tried up to five times (i from 0 to 4); an InvalidOperationException
              ' on the last try is rethrown to the per-log catch.
              Try
                ' The array holds Count + MaxNewEntries + 1 slots, leaving room for entries
                ' written to the log between reading Count and CopyTo; unused trailing slots stay
                ' Nothing and are skipped below.
                ReDim arEntries(MyLog.Entries.Count + MaxNewEntries)
                Array.Clear(arEntries, 0, arEntries.Length)
                MyLog.Entries.CopyTo(arEntries, 0)
                Exit While
              Catch e As InvalidOperationException
                If i = 4 Then Throw
              End Try
              i += 1
            End While

            'get newest entries
            If maxLines > 0 And maxLines < arEntries.Length Then
              ' c is the lowest array index read, so the loop covers the last maxLines slots; with
              ' 111 slots and EventsByLine at 50, c is 61 and indices 110 down to 61 are visited.
              c = arEntries.Length - maxLines
            Else
              c = 0
            End If

            settingsRow = ds.EventLogSettings.FindByID_EventSettingsEventSettings_Logfile(ID, MyLog.Log)
            ' Slot 0 holds the first entry the log returned, and its time is stored as the log's
            ' oldest entry when a settings row exists for this log.
            If Not IsNothing(settingsRow) And Not IsNothing(arEntries(0)) Then
              settingsRow.EventSettings_OldestEntry = arEntries(0).TimeGenerated
            End If

            ' Counter numbers the saved rows from 0 for each log, so Event_ID restarts with every
            ' log.
            Counter = 0
            ' Walking downward visits newer entries first, so the first entry older than CleanDate
            ' ends the loop for this log.
            For i = arEntries.Length - 1 To c Step -1
              eventrow = arEntries(i)

              If Not IsNothing(eventrow) Then
                'check date
                If defaultDays > 0 And eventrow.TimeGenerated < CleanDate Then
                  Exit For
                End If

                'don't save specified events
                If eventrow.EntryType = EventLogEntryType.SuccessAudit And eventrow.CategoryNumber = 4 Then
                  Continue For
                End If

                erow = ds.EventLogs.NewEventLogsRow
                erow.ID_Event = ID
                erow.Event_ID = Counter
                erow.Event_Logfile = Left(MyLog.Log, ds.EventLogs.Event_LogfileColumn.MaxLength)
                erow.Event_Type = Left(eventrow.EntryType.ToString, ds.EventLogs.Event_TypeColumn.MaxLength)
                erow.Event_Date = eventrow.TimeGenerated
                erow.Event_Source = Left(eventrow.Source, ds.EventLogs.Event_SourceColumn.MaxLength)
                ' Only the low 16 bits of InstanceId are kept; for example &H40000403 becomes
                ' &H403, which is 1027.
                erow.Event_Code = CInt(eventrow.InstanceId And &HFFFFL)
                If Not IsNothing(eventrow.UserName) Then erow.Event_User = Left(eventrow.UserName, ds.EventLogs.Event_UserColumn.MaxLength)
                If Not IsNothing(eventrow.Message) Then
                  ' Tabs and line breaks become spaces and each double space becomes one, so the
                  ' message sits on one line before it is cut to the column length.
                  Dim sWord As String = eventrow.Message
                  sWord = sWord.Replace(Chr(9), " ")
                  sWord = sWord.Replace(Chr(13) & Chr(10), " ")
                  sWord = sWord.Replace(Chr(13), " ")
                  sWord = sWord.Replace(Chr(10), " ")
                  sWord = sWord.Replace("  ", " ")
                  erow.Event_Message = Left(sWord.Trim, ds.EventLogs.Event_MessageColumn.MaxLength)
                End If
                ds.EventLogs.AddEventLogsRow(erow)
                Counter += 1
              End If
            Next
          End If
        Catch ex As Exception
          ' The error row carries the log name when it is known, or "Unknown" otherwise, and puts
          ' the error text in Event_Source.
          erow = ds.EventLogs.NewEventLogsRow
          erow.ID_Event = ID
          erow.Event_ID = Counter
          If Not IsNothing(MyLog) AndAlso MyLog.Log <> "" Then
            erow.Event_Logfile = Left(MyLog.Log, ds.EventLogs.Event_LogfileColumn.MaxLength)
          Else
            erow.Event_Logfile = "Unknown"
          End If
          erow.Event_Source = Left("Error: " & ex.Message, ds.EventLogs.Event_SourceColumn.MaxLength)
          ds.EventLogs.AddEventLogsRow(erow)
          Counter -= 1
          ' A SecurityException still produces the error row but is not passed to ErrorLog.
          If ex.GetType IsNot GetType(System.Security.SecurityException) Then ErrorLog(ex, MachineName, "EventLogs", Misc.ErrLogLevel.Errors)
        End Try
      Next
    Catch ex As Exception
      ' Reached when reading the settings or listing the logs fails; a single error row is written
      ' for the whole machine.
      erow = ds.EventLogs.NewEventLogsRow
      erow.ID_Event = ID
      erow.Event_ID = Counter
      erow.Event_Logfile = "Unknown"
      erow.Event_Source = Left("Error: " & ex.Message, ds.EventLogs.Event_SourceColumn.MaxLength)
      ds.EventLogs.AddEventLogsRow(erow)
      ErrorLog(ex, MachineName, "EventLogs", Misc.ErrLogLevel.Errors)
    End Try

  End Sub

  'convert machine and filename in network path
  Public Sub GetFileInfo()
    ' For each entry of the FileInfoList setting, finds the matching files and records path,
    ' version, size and last write time in the FileInfo table.
    Dim arFiles() As String
    Dim localFilename As String
    Dim uncFilename As String
    Dim fi As System.IO.FileInfo
    Dim frow As BRAVONODataSet.FileInfoRow
    Dim vi As FileVersionInfo
    Dim FileVersion As String
    Try
      For Each fileEntry As String In My.Settings.FileInfoList
        If fileEntry = "" Then Continue For
        'sometimes the file lies in the root of the harddrive
        If fileEntry.ToUpper.StartsWith("\") Then
          ' An entry beginning with a backslash, such as "\boot.ini", is prefixed with SystemDrive
          ' before environment variables are expanded.
          fileEntry = SystemDrive & fileEntry
        End If

        localFilename = ExpandEnv(RemotePC, fileEntry, SystemPathVars)
        ' ExpandEnv gives the machine-local path that is stored, while ConvUNC gives the path used
        ' for the actual file access.
        uncFilename = ConvUNC(RemotePC, localFilename)
        If Directory.Exists(Path.GetDirectoryName(uncFilename)) Then
          ' The file name part is passed as the search pattern, so an entry ending in "*.dll"
          ' returns every matching file in that directory.
          arFiles = Directory.GetFiles(Path.GetDirectoryName(uncFilename), Path.GetFileName(uncFilename))
          For Each f As String In arFiles
            If File.Exists(f) Then

              vi = FileVersionInfo.GetVersionInfo(f)
              If Not vi.FileVersion = "" Then
                ' Commas are turned into dots, so "6,1,7600" is stored as "6.1.7600"; without a
                ' version string, the major, minor and build parts are joined instead.
                FileVersion = vi.FileVersion.Replace(",", ".")
              Else
                FileVersion = vi.FileMajorPart & "." & vi.FileMinorPart & "." & vi.FileBuildPart
              End If
              fi = New FileInfo(f)
              frow = ds.FileInfo.NewFileInfoRow
              frow.ID_FileInfo = ID
              ' The stored path is the local directory of the entry joined with the found file
              ' name, not the UNC form used for reading.
              frow.FileInfo_Path = Left(System.IO.Path.Combine(Path.GetDirectoryName(localFilename), Path.GetFileName(f)), ds.FileInfo.FileInfo_PathColumn.MaxLength)
              frow.FileInfo_Version = Left(FileVersion, ds.FileInfo.FileInfo_VersionColumn.MaxLength)
              frow.FileInfo_Size = CInt(fi.Length)
              frow.FileInfo_ModDate = fi.LastWriteTime

              'primary key is ID_FileInfo and FileInfo_Path, so unique
              If IsNothing(ds.FileInfo.FindByID_FileInfoFileInfo_Path(ID, frow.FileInfo_Path)) Then
                ds.FileInfo.AddFileInfoRow(frow)
              End If
            End If
          Next
        End If
      Next
    Catch ex As Exception
      ' Any failure ends the whole list and writes one row whose path holds the error text.
      frow = ds.FileInfo.NewFileInfoRow
      frow.ID_FileInfo = ID
      frow.FileInfo_Path = Left("Error: " & ex.Message, ds.FileInfo.FileInfo_PathColumn.MaxLength)
      ds.FileInfo.AddFileInfoRow(frow)
      ErrorLog(ex, MachineName, "FileInfo", Misc.ErrLogLevel.Errors)
    End Try

  End Sub


  ''' <summary>
  ''' Fills Install_Rev and Install_Date of the first SOS row from the version file, WMI, and the
  ''' SystemRoot directory times.
  ''' </summary>
  Public Sub GetInstallVer()
    Dim VersionFile As String
    Dim VersionFileUnc As String
    Try

      'get installed version information
      VersionFile = My.Settings.VersionFile
      If VersionFile <> "" Then
        If VersionFile.StartsWith("\") Then
          VersionFile = SystemDrive & VersionFile
        End If
        VersionFile = ExpandEnv(RemotePC, VersionFile, SystemPathVars)
        VersionFileUnc = ConvUNC(RemotePC, VersionFile)
        If File.Exists(VersionFileUnc) Then
          Dim line As String
          Dim fs As StreamReader
          fs = File.OpenText(VersionFileUnc) 'filepath must not be an empty string
          ' Each line that is not empty and does not start with a space or tab overwrites
          ' Install_Rev, so the last such line in the file wins.
          Do While fs.Peek() > -1
            line = fs.ReadLine
            If line <> "" And Not line.StartsWith(" ") And Not line.StartsWith(ChrW(9)) Then
              ' A leading "V" is lowered and tabs become " - ", so "V2.1<tab>final" is stored as
              ' "v2.1 - final".
              If line.StartsWith("V") Then
                line = "v" & line.Substring(1)
              End If
              ds.SOS(0).Install_Rev = Left(Replace(line, ChrW(9), " - "), ds.SOS.Install_RevColumn.MaxLength)
            End If
          Loop
          fs.Close()
        End If
      End If

      wmi.Path.RelativePath = "Win32_OperatingSystem"
      For Each wmiItem As ManagementObject In wmi.GetInstances
        If Not IsNothing(wmiItem("InstallDate")) Then
          ' WMI gives the install date as a DMTF string, which the converter turns into a
          ' DateTime.
          ds.SOS(0).Install_Date = ManagementDateTimeConverter.ToDateTime(wmiItem("InstallDate").ToString)
        End If
      Next
      ' When WMI gave no date, the creation time of the SystemRoot directory is used, and when
      ' that lies before 1980, its last write time is used instead.
      If ds.SOS(0).IsInstall_DateNull AndAlso Directory.Exists(ConvUNC(RemotePC, SystemRoot)) Then
        ds.SOS(0).Install_Date = File.GetCreationTime(ConvUNC(RemotePC, SystemRoot))
        If ds.SOS(0).Install_Date < Date.Parse("01/01/1980", culture) Then
          ds.SOS(0).Install_Date = File.GetLastWriteTime(ConvUNC(RemotePC, SystemRoot))
        End If
      End If
    Catch ex As Exception
      ' Errors go into Install_Rev, while Install_Date keeps whatever was set before the failure.
      ds.SOS(0).Install_Rev = Left("Error:" & ex.Message, ds.SOS.Install_RevColumn.MaxLength)
      ErrorLog(ex, MachineName, "InstallVer", Misc.ErrLogLevel.Errors)
    End Try

  End Sub

  ''' <summary>
  ''' Adds one Internet row per profile in ProfileList, holding the cache limit and proxy settings
  ''' read from that user's hive under reg_hku.
  ''' </summary>
  Public Sub GetInternet()
    Dim irow As BRAVONODataSet.InternetRow
    Dim profilename As String
    Dim pbt As RegistryKey
    Dim sUsername As String
    Dim profileOK As Boolean
    If ProfileList.Count > 0 Then
      profilename = ""
      Try
        For Each key As String In ProfileList.Keys
          profilename = Left(key, ds.Internet.ID_ProfileColumn.MaxLength)
          ' Leading asterisks are stripped from the stored value to get the subkey name under
          ' reg_hku.
          sUsername = ProfileList.Item(key).TrimStart("*"c)

          irow = ds.Internet.NewInternetRow
          irow.ID_Internet = ID
          irow.ID_Profile = profilename

          'Cache
          profileOK = False
          pbt = reg_hku.OpenSubKey(sUsername & "\Software\Microsoft\Windows\CurrentVersion\Internet Settings\5.0\Cache\Content", False)
          If Not IsNothing(pbt) Then
            ' A missing CacheLimit value gives 0.
            irow.Internet_CacheSize = CInt(pbt.GetValue("CacheLimit", "0"))
            profileOK = True
            pbt.Close()
          End If

          irow.Internet_ProxyEnabled = False
          irow.Internet_ProxyBypassLocal = False
          pbt = reg_hku.OpenSubKey(sUsername & "\Software\Microsoft\Windows\CurrentVersion\Internet Settings", False)
          If Not IsNothing(pbt) Then
            irow.Internet_ProxyEnabled = CBool(pbt.GetValue("ProxyEnable", 0))
            irow.Internet_ProxyServers = Left(pbt.GetValue("ProxyServer", "").ToString, ds.Internet.Internet_ProxyServersColumn.MaxLength)
            Dim s As String = pbt.GetValue("ProxyOverride", "").ToString 'local;<-- this was an error in a regfile
            ' "<local>" is removed from the exception list and turns on ProxyBypassLocal, so
            ' "*.corp;<local>" gives exceptions "*.corp" and bypass True.
            irow.Internet_ProxyExceptions = Left(s.Replace("<local>", "").Trim(";"c), ds.Internet.Internet_ProxyExceptionsColumn.MaxLength)  '<local> is option 'bypass for local address
            irow.Internet_ProxyBypassLocal = s.IndexOf("<local>") >= 0
            profileOK = True
            pbt.Close()
          End If
          ' The row is added only if at least one of the two keys could be opened, so profiles
          ' without these settings produce no row.
          If profileOK Then
            ds.Internet.AddInternetRow(irow)
          End If
        Next
      Catch ex As Exception
        ' An exception ends the loop for the remaining profiles; the error row uses the profile
        ' being read, or the first Profiles row if none was reached, and keeps the message in
        ' ProxyServers.
        irow = ds.Internet.NewInternetRow
        irow.ID_Internet = ID
        If profilename = "" Then profilename = ds.Profiles(0).Profile
        irow.ID_Profile = profilename
        irow.Internet_ProxyEnabled = False
        irow.Internet_ProxyBypassLocal = False
        irow.Internet_ProxyServers = Left("Error: " & ex.Message, ds.Internet.Internet_ProxyServersColumn.MaxLength)
        ds.Internet.AddInternetRow(irow)
        ErrorLog(ex, MachineName, "Internet", Misc.ErrLogLevel.Errors)
      End Try


    End If
  End Sub

  ''' <summary>
  ''' Adds a Mapped row for each subkey under a profile's Network key, taking the subkey name in
  ''' upper case as the drive letter.
  ''' </summary>
  Public Sub GetMapped()
    'the current user is logged into default profile, not his own specific which is not loaded at the time.
    Dim profilename As String
    Dim sUsername As String
    Dim pbt As RegistryKey
    Dim newAddress As BRAVONODataSet.MappedRow
    Dim ConnectionType As Integer
    Dim ConnectionKey As RegistryKey
    If ProfileList.Count > 0 Then
      profilename = ""
      Try
        For Each key As String In ProfileList.Keys
          profilename = Left(key, ds.Mapped.ID_ProfileColumn.MaxLength)
          sUsername = ProfileList.Item(key).TrimStart("*"c)

          pbt = reg_hku.OpenSubKey(sUsername & "\Network", False)
          If Not IsNothing(pbt) Then
            For Each drive As String In pbt.GetSubKeyNames
              ConnectionKey = pbt.OpenSubKey(drive, False)

              newAddress = ds.Mapped.NewMappedRow()
              newAddress.ID_Mapped = ID
              newAddress.ID_Profile = profilename
              newAddress.Mapped = drive.ToUpper
              newAddress.Mapped_Path = Left(ConnectionKey.GetValue("RemotePath", "").ToString, ds.Mapped.Mapped_PathColumn.MaxLength)
              newAddress.Mapped_Provider = Left(ConnectionKey.GetValue("ProviderName", "").ToString, ds.Mapped.Mapped_ProviderColumn.MaxLength)
              ConnectionType = CInt(ConnectionKey.GetValue("ConnectionType", 0))
              ' Choose is 1-based, so ConnectionType 1 gives "Disk" and 2 gives "Printer".
              newAddress.Mapped_Type = Choose(ConnectionType, "Disk", "Printer").ToString
              ds.Mapped.AddMappedRow(newAddress)
              ConnectionKey.Close()
            Next
            pbt.Close()
          End If
        Next
      Catch ex As Exception
        ' An exception ends the loop for the remaining profiles; the error row uses the current
        ' profile, or the first Profiles row if none was reached.
        newAddress = ds.Mapped.NewMappedRow
        newAddress.ID_Mapped = ID
        If profilename = "" Then profilename = ds.Profiles(0).Profile
        newAddress.ID_Profile = profilename
        newAddress.Mapped = Left("Error: " & ex.Message, ds.Mapped.MappedColumn.MaxLength)
        ds.Mapped.AddMappedRow(newAddress)
        ErrorLog(ex, MachineName, "Mapped", Misc.ErrLogLevel.Errors)
      End Try


    End If
  End Sub

  ''' <summary>
  ''' Sums the capacity of all Win32_PhysicalMemory modules into one Memory row and SOS(0).Memory,
  ''' then lets Win32_ComputerSystem raise the total when it reports more.
  ''' </summary>
  Public Sub GetMemory()
    Dim typedetail As Integer
    Dim memory As Integer
    Dim memory_count As Integer
    Dim memory_type As String
    Dim newmemory As BRAVONODataSet.MemoryRow
    Dim capacity As Integer
    Try
      capacity = 0
      memory_count = 0
      memory_type = ""
      newmemory = ds.Memory.NewMemoryRow
      newmemory.ID_Memory = ID
      wmi.Path.RelativePath = "Win32_PhysicalMemory"
      For Each wmiItem As ManagementObject In wmi.GetInstances
        memory_count += 1

        ' Bytes become megabytes, so a module of 8589934592 bytes adds 8192.
        capacity += CInt(Convert.ToInt64(wmiItem("capacity")) / 1024 ^ 2) 'geheugen in Mb

        'typedetail
        typedetail = Convert.ToInt32(wmiItem("typedetail"))
        ' TypeDetail values are single WMI bit flags, and only these exact values are matched; any
        ' other value leaves memory_type as the previous module set it.
        Select Case typedetail
          Case 1 : memory_type = "Reserved"
          Case 2 : memory_type = "Other"
          Case 4 : memory_type = "Unknown"
          Case 8 : memory_type = "Fast Page Mode"
          Case 16 : memory_type = "Static Column"
          Case 32 : memory_type = "Pseudo Static"
          Case 64 : memory_type = "RAMBUS"
          Case 128 : memory_type = "SDRAM"
          Case 256 : memory_type = "CMOS"
          Case 512 : memory_type = "EDO"
          Case 1024 : memory_type = "Windows DRAM"
          Case 2048 : memory_type = "Cache DRAM"
          Case 4096 : memory_type = "Non Volatile"
        End Select
        ' The single row is overwritten for each module, so it ends with the running total, the
        ' module count, and the form factor, width and speed of the last module.
        newmemory.Memory = capacity
        newmemory.Memory_Type = memory_type

        If Not IsNothing(wmiItem("FormFactor")) Then
          ' FormFactor is 0-based while Choose is 1-based, hence the +1; FormFactor 8 selects
          ' "DIMM".
          newmemory.Memory_Form = Choose(Convert.ToInt32(wmiItem("FormFactor")) + 1, "Unknown", "Other", "SIP", "DIP", "ZIP", "SOJ", "Proprietry", "SIMM", "DIMM", "TSOP", "PGA", "RIMM", "SODIMM", "SRIMM", "SMD", "SSMP", "QFP", "TQFP", "SOIC", "LLC", "PLCC", "BGA", "FPBGA", "LGA").ToString '"Flatpack" doesn't exist any more
        End If

        newmemory.Memory_Count = memory_count
        If Not IsNothing(wmiItem("TotalWidth")) Then
          newmemory.Memory_Width = Convert.ToInt32(wmiItem("TotalWidth")) '= bus-width?
        End If
        If Not IsNothing(wmiItem("speed")) Then
          newmemory.Memory_Speed = Convert.ToInt32(wmiItem("speed"))
        End If
      Next

      'alle ram bij elkaar optellen (bv 128 + 256 + 64) en in Memory bewaren. 
      ds.SOS(0).Memory = CInt(IIf(capacity Mod 2 = 0, capacity, capacity + 1))

      wmi.Path.RelativePath = "Win32_ComputerSystem"
      For Each wmiItem As ManagementObject In wmi.GetInstances
        If Not IsNothing(wmiItem("TotalPhysicalMemory")) Then
          memory = CInt(Convert.ToInt64(wmiItem("TotalPhysicalMemory")) / 1024 ^ 2)  'total physical memory (BIOS gives highest value)
          ' Odd totals are raised by one, the same rounding applied to the module sum, so 8191
          ' becomes 8192.
          memory = CInt(IIf(memory Mod 2 = 0, memory, memory + 1))

          ' The reported total replaces the module sum when no module was found or when it is
          ' larger; the row is still added only when capacity is not 0.
          If capacity = 0 Or memory > capacity Then
            ds.SOS(0).Memory = memory 'necessary for deleting unwanted rows
            newmemory.Memory = memory 'totalmemory beinvloedt sos(0).memory negatief
          End If
        End If
      Next

      'Ex zonder geheugeninfo is zinloos
      If capacity <> 0 Then ds.Memory.AddMemoryRow(newmemory)
    Catch ex As Exception
      newmemory = ds.Memory.NewMemoryRow
      newmemory.ID_Memory = ID

      ' Memory -1 marks this as the error row.
      newmemory.Memory = -1
      newmemory.Memory_Type = Left("Error: " & ex.Message, ds.Memory.Memory_TypeColumn.MaxLength)
      ds.Memory.AddMemoryRow(newmemory)
      ErrorLog(ex, MachineName, "Memory", Misc.ErrLogLevel.Errors)
    End Try
  End Sub

  ''' <summary>
  ''' Adds a Modem row for each Win32_POTSModem instance other than a null modem, and sets
  ''' SOS(0).Modem to True once any modem is added.
  ''' </summary>
  Public Sub GetModem()
    Dim newModem As BRAVONODataSet.ModemRow
    Try
      wmi.Path.RelativePath = "Win32_POTSModem"
      For Each wmiItem As ManagementObject In wmi.GetInstances
        If wmiItem("DeviceType").ToString = "Null Modem" Then Continue For
        newModem = ds.Modem.NewModemRow
        newModem.ID_Modem = ID
        newModem.Modem_ID = Convert.ToInt32(wmiItem("index"))
        newModem.Modem = Left(wmiItem("Description").ToString, ds.Modem.ModemColumn.MaxLength)
        newModem.Modem_Port = Left(wmiItem("AttachedTo").ToString, ds.Modem.Modem_PortColumn.MaxLength)

        ' A DeviceID starting with "USB" is recorded as type "USB" in place of the WMI device
        ' type.
        If wmiItem("DeviceID").ToString.StartsWith("USB") Then
          newModem.Modem_Type = "USB"
        Else
          newModem.Modem_Type = Left(wmiItem("DeviceType").ToString, ds.Modem.Modem_TypeColumn.MaxLength)
        End If
        ds.Modem.AddModemRow(newModem)
        ds.SOS(0).Modem = True
      Next
    Catch ex As Exception
      newModem = ds.Modem.NewModemRow
      newModem.ID_Modem = ID
      ' Modem_ID -1 marks this as the error row.
      newModem.Modem_ID = -1
      newModem.Modem = Left("Error: " & ex.Message, ds.Modem.ModemColumn.MaxLength)
      ds.Modem.AddModemRow(newModem)
      ErrorLog(ex, MachineName, "Modem", Misc.ErrLogLevel.Errors)
    End Try
  End Sub
#End Region

End Class
