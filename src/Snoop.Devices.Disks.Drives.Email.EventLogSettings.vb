' Collects hardware, disk, volume, mail-profile and event-log details for one machine through WMI
' and the registry, turning each result into rows of the shared data set ds under the current ID.
' Each method points the shared wmi object's RelativePath at a WMI class before enumerating it, so
' no method relies on the path another left behind. Summary flags and totals go into ds.SOS(0),
' and GetDisks reads the SCSI flag that GetDevices sets, so its result depends on GetDevices
' having run first. Each method catches its own failure, adds one row whose text starts with
' "Error: " and logs through Misc.ErrorLog. Rows added before the failure are kept.
Option Explicit On
Option Strict On

Imports System.IO
Imports System.Management
Imports System.Runtime.InteropServices
Imports System.ComponentModel
Imports System.Globalization
Imports System.Text
Imports System.DirectoryServices
Imports Microsoft.Win32

Partial Public Class Snoop
  Implements IDisposable

  ''' <summary>
  ''' Adds one Devices row per Plug and Play entity, skipping one excluded class GUID, then sorts
  ''' and renumbers the rows and raises the smart card, SCSI and sound flags in ds.SOS(0).
  ''' </summary>
  Public Sub GetDevices()
    ' Error rows get Device_ID -1, which the renumbering loop skips because it only touches
    ' positive IDs.
    Dim ErrCount As Integer = -1
    Dim drow_dev As BRAVONODataSet.DevicesRow
    Try
      ' Temporary IDs start at 10000 and are replaced after sorting, so the final Device_ID order
      ' follows the sorted order rather than WMI enumeration order.
      Dim DeviceID As Integer = 10000
      Dim cl_guid As String, cl_desc As String, name As String
      Dim wmiHW As ManagementObject

      wmi.Path.RelativePath = "Win32_PnPEntity"
      For Each wmiHW In wmi.GetInstances
        cl_guid = ""
        ' A missing ClassGUID leaves cl_guid empty, which skips the registry lookup below and ends
        ' in the category "Other".
        If Not (IsNothing(wmiHW("ClassGUID"))) Then
          cl_guid = wmiHW("ClassGUID").ToString
        End If

        'PCMCIA reader identified as a camera is picked up
        'Being exlude the guid here should avoid this issue
        If cl_guid <> "{8ECC055D-047F-11D1-A537-0000F8753ED1}" Then
          drow_dev = ds.Devices.NewDevicesRow
          drow_dev.ID_Device = ID
          drow_dev.Device_ID = DeviceID
          ' Text columns are cut with Left to the column's MaxLength so each value fits its
          ' column.
          drow_dev.Device_PnPDeviceID = Left(wmiHW("DeviceID").ToString, ds.Devices.Device_PnPDeviceIDColumn.MaxLength)
          ' Falls back to the PnP device ID when WMI gives no friendly name.
          If IsNothing(wmiHW("Name")) Then
            name = wmiHW("DeviceID").ToString
          Else
            name = wmiHW("Name").ToString
          End If
          drow_dev.Device = Left(name, ds.Devices.DeviceColumn.MaxLength)

          cl_desc = ""
          If cl_guid <> "" Then
            Dim reg_dev As RegistryKey
            ' The class description is read from a different registry branch depending on IsWin32;
            ' a missing key leaves cl_desc empty.
            If IsWin32 Then
              reg_dev = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Control\Class\" & cl_guid, False)
            Else
              reg_dev = reg_hklm.OpenSubKey("SYSTEM\CurrentControlSet\Services\Class\" & cl_guid, False)
            End If
            If Not (IsNothing(reg_dev)) Then
              cl_desc = CStr(reg_dev.GetValue("", ""))
              ' A default value that is empty or starts with "@" is replaced by the Class value;
              ' for example a default of "@something" with Class "Ports" gives the category
              ' "Ports".
              If cl_desc = "" Or cl_desc.StartsWith("@") Then
                cl_desc = CStr(reg_dev.GetValue("Class", ""))
              End If
              reg_dev.Close()
            End If
          End If
          If cl_desc = "" Then
            cl_desc = "Other"
          End If
          drow_dev.Device_Category = Left(cl_desc, ds.Devices.Device_CategoryColumn.MaxLength)

          ' When several drivers are related, each one overwrites Device_Driver, so the last with
          ' a PathName wins; only a NotFound error is swallowed, and any other error aborts the
          ' whole enumeration through the outer handler.
          Try
            Dim wmiRelDriver As ManagementObject
            For Each wmiRelDriver In wmiHW.GetRelated("Win32_SystemDriver")
              If Not (IsNothing(wmiRelDriver("PathName"))) Then
                drow_dev.Device_Driver = Left(wmiRelDriver("PathName").ToString, ds.Devices.Device_DriverColumn.MaxLength)
              End If
            Next

          Catch excpt As ManagementException When excpt.ErrorCode = ManagementStatus.NotFound
            'Do nothing
          End Try

          ' An empty Status string leaves the column null rather than storing "".
          If Not (IsNothing(wmiHW("Status"))) Then
            If wmiHW("Status").ToString <> "" Then
              drow_dev.Device_Status = Left(wmiHW("Status").ToString, ds.Devices.Device_StatusColumn.MaxLength)
            End If
          End If
          ' DeviceID only advances for added rows, so the excluded class leaves no gap in the
          ' temporary numbers.
          ds.Devices.AddDevicesRow(drow_dev)
          DeviceID += 1
        End If
      Next
      ' Rows are sorted by category, then device name, before renumbering so that the new IDs
      ' follow that order.
      Misc.DataTableSort(ds.Devices, "Device_Category, Device")

      'Reset ID and check for special hardware
      DeviceID = 0
      For Each drow_dev In ds.Devices
        ' Example: after sorting, rows with temporary IDs 10003, 10000 and 10001 become 0, 1 and 2
        ' in table order.
        If drow_dev.Device_ID > 0 Then
          drow_dev.Device_ID = DeviceID  'Reset ID
          DeviceID += 1
          'Check for special hardware
          If drow_dev.Device.ToUpper Like "*SMARTCARD*" Or drow_dev.Device.ToUpper Like "*SMART CARD*" Then
            ds.SOS(0).SmartCard = True
          End If
          If drow_dev.Device.ToUpper Like "*SCSI*" Then
            ds.SOS(0).SCSI = True
          End If
        End If
      Next

      'Detect sound cards
      Dim wmiSound As ManagementObject
      ' Only existence is tested: the first sound device sets SoundCard and the loop exits.
      wmi.Path.RelativePath = "Win32_SoundDevice"
      For Each wmiSound In wmi.GetInstances
        ds.SOS(0).SoundCard = True
        Exit For
      Next

    Catch ex As Exception
      ' Rows already added before the exception remain; this row records the message in the
      ' category column.
      drow_dev = ds.Devices.NewDevicesRow
      drow_dev.ID_Device = ID
      drow_dev.Device_ID = ErrCount
      drow_dev.Device_Category = Left("Error: " & ex.Message, ds.Devices.Device_CategoryColumn.MaxLength)
      ds.Devices.AddDevicesRow(drow_dev)
      Misc.ErrorLog(ex, MachineName, "Devices", Misc.ErrLogLevel.Errors)
    End Try
  End Sub

  ''' <summary>
  ''' Adds one Disks row per physical disk, then one per optical drive, sharing one DiskID counter
  ''' so IDs run on without gaps from the first list into the second.
  ''' </summary>
  Public Sub GetDisks()
    Dim drow_dsk As BRAVONODataSet.DisksRow
    Try
      Dim wmiSystem As ManagementObject
      Dim DiskID As Integer = 0
      Dim index As Integer
      Dim IDE_Desc As String
      wmi.Path.RelativePath = "Win32_DiskDrive"
      For Each wmiSystem In wmi.GetInstances
        drow_dsk = ds.Disks.NewDisksRow
        drow_dsk.ID_Disk = ID
        drow_dsk.Disk_ID = DiskID
        If Not (IsNothing(wmiSystem("Manufacturer"))) Then
          drow_dsk.Disk_Desc = Left(wmiSystem("Manufacturer").ToString, ds.Disks.Disk_DescColumn.MaxLength)
        End If
        ' Model, when present, overwrites the Manufacturer text, so Manufacturer only shows when
        ' Model is missing.
        If Not (IsNothing(wmiSystem("Model"))) Then
          drow_dsk.Disk_Desc = Left(wmiSystem("Model").ToString, ds.Disks.Disk_DescColumn.MaxLength)
        End If

        ' Name is the last fallback when neither Manufacturer nor Model was present.
        If drow_dsk.IsDisk_DescNull Then
          drow_dsk.Disk_Desc = Left(wmiSystem("Name").ToString, ds.Disks.Disk_DescColumn.MaxLength)
        End If

        If Not (IsNothing(wmiSystem("InterfaceType"))) Then
          drow_dsk.Disk_Interface = Left(wmiSystem("InterfaceType").ToString, ds.Disks.Disk_InterfaceColumn.MaxLength)
        End If
        If Not (IsNothing(wmiSystem("Partitions"))) Then
          drow_dsk.Disk_Partitions = Convert.ToInt32(wmiSystem("Partitions"))
        End If
        ' Path.GetFileName keeps what follows the last backslash, so an ID "A\B\C" stores "C"; a
        ' serial number from the physical media below replaces it.
        If Not (IsNothing(wmiSystem("PnPDeviceID"))) Then
          'Take just the base filename, strip path
          drow_dsk.Disk_SerialNumber = Left(Path.GetFileName(wmiSystem("PnPDeviceID").ToString), ds.Disks.Disk_SerialNumberColumn.MaxLength)
        End If
        Dim wmiDisk As ManagementObject
        Dim SerialNumber As String, c As Char, validChars As String
        Dim parsed As StringBuilder, bIsBinary As Boolean
        ' A serial made only of hex digits is decoded two digits per character; any other
        ' character marks it as plain text that is stored trimmed.
        For Each wmiDisk In wmiSystem.GetRelated("Win32_PhysicalMedia")
          validChars = "0123456789abcdefABCDEF"
          If Not (IsNothing(wmiDisk("SerialNumber"))) Then
            SerialNumber = wmiDisk("SerialNumber").ToString
            ' An empty serial jumps straight to adding the row, leaving the remaining related
            ' media unread and the PnP-based value in place.
            If SerialNumber = "" Then GoTo nextPhysMD
            bIsBinary = False
            For Each c In SerialNumber.ToCharArray
              If validChars.IndexOf(c) < 0 Then
                bIsBinary = True
                Exit For
              End If
            Next
            If Not bIsBinary Then
              parsed = New StringBuilder
              ' Example: "41423132" decodes to "AB12"; if any decoded pair is a control character,
              ' parsing stops and the raw hex string is stored instead.
              For index = 0 To SerialNumber.Length - 1 Step 2
                c = Chr(Integer.Parse(SerialNumber.Substring(index, 2), NumberStyles.AllowHexSpecifier))
                If Char.IsControl(c) Then
                  parsed.Length = 0   ' ignore nonprintable string
                  parsed.Append(SerialNumber)
                  Exit For
                End If
                parsed.Append(c)
              Next
              drow_dsk.Disk_SerialNumber = Left(Trim(parsed.ToString), ds.Disks.Disk_SerialNumberColumn.MaxLength)
            Else
              drow_dsk.Disk_SerialNumber = Left(Trim(SerialNumber), ds.Disks.Disk_SerialNumberColumn.MaxLength)
            End If
          End If
        Next
' Reached both after the media loop and from the jump for an empty serial.
nextPhysMD:
        ds.Disks.AddDisksRow(drow_dsk)
        DiskID += 1
      Next


      'Check for optical drives reported as diskdrive (CDROM via USB etc)
      wmi.Path.RelativePath = "Win32_CDROMDrive"
      ' Optical drives continue the same DiskID sequence.
      For Each wmiSystem In wmi.GetInstances
        drow_dsk = ds.Disks.NewDisksRow
        drow_dsk.ID_Disk = ID
        drow_dsk.Disk_ID = DiskID
        If Not (IsNothing(wmiSystem("Name"))) Then
          ' A name shorter than three characters, such as a bare drive letter "E:", is swapped for
          ' the Description when one exists.
          If wmiSystem("Name").ToString.Length < 3 And Not (IsNothing(wmiSystem("Description"))) Then
            drow_dsk.Disk_Desc = Left(wmiSystem("Description").ToString, ds.Disks.Disk_DescColumn.MaxLength)
          Else
            drow_dsk.Disk_Desc = Left(wmiSystem("Name").ToString, ds.Disks.Disk_DescColumn.MaxLength)
          End If
        Else
          drow_dsk.Disk_Desc = wmiSystem("DeviceID").ToString
        End If
        If Not (IsNothing(wmiSystem("PnPDeviceID"))) Then
          'Take just the base filename, strip path
          drow_dsk.Disk_SerialNumber = Left(Path.GetFileName(wmiSystem("PnPDeviceID").ToString), ds.Disks.Disk_SerialNumberColumn.MaxLength)
        End If
        IDE_Desc = wmiSystem("DeviceID").ToString
        ' InStr is 1-based, so for "SCSI\CDROM&X" it returns 5 and index becomes 4, giving the
        ' interface "SCSI"; with no backslash index is -1 and the interface stays null.
        index = InStr(IDE_Desc, "\") - 1
        If index > 0 Then
          drow_dsk.Disk_Interface = Left(IDE_Desc, index)
          ' Uses ds.SOS(0).SCSI as set by GetDevices; when no SCSI device was seen, a "SCSI"
          ' prefix is reported as "IDE".
          If Not (ds.SOS(0).SCSI) And drow_dsk.Disk_Interface = "SCSI" Then
            drow_dsk.Disk_Interface = "IDE"
          End If
        End If
        ds.Disks.AddDisksRow(drow_dsk)
        DiskID += 1
      Next
    Catch ex As Exception
      ' The error row takes Disk_ID -1 and carries the message in Disk_Desc.
      drow_dsk = ds.Disks.NewDisksRow
      drow_dsk.ID_Disk = ID
      drow_dsk.Disk_ID = -1
      drow_dsk.Disk_Desc = Left("Error: " & ex.Message, ds.Disks.Disk_DescColumn.MaxLength)
      ds.Disks.AddDisksRow(drow_dsk)
      ' The type check is exact, so only a ManagementException itself with ProviderFailure is
      ' logged at the Full level; everything else uses Errors.
      If ex.GetType Is GetType(ManagementException) _
              AndAlso (CType(ex, ManagementException).ErrorCode = ManagementStatus.ProviderFailure) Then
        'Likely raid box with physical access denied
        Misc.ErrorLog(ex, MachineName, "Disks", Misc.ErrLogLevel.Full)
      Else
        Misc.ErrorLog(ex, MachineName, "Disks", Misc.ErrLogLevel.Errors)
      End If
    End Try
  End Sub

  ''' <summary>
  ''' Adds one Drives row per logical disk except drive type 4, and totals size, free space and
  ''' count of type 3 drives into ds.SOS(0) in megabytes.
  ''' </summary>
  Public Sub GetDrives()
    Dim drow_drive As BRAVONODataSet.DrivesRow
    Try
      Dim wmiDisk As ManagementObject
      ' Totals are reset first so a repeated call does not add onto earlier sums.
      ds.SOS(0).Disk_Size = 0
      ds.SOS(0).Disk_Free = 0
      ds.SOS(0).Disk_Count = 0
      wmi.Path.RelativePath = "Win32_LogicalDisk"
      For Each wmiDisk In wmi.GetInstances
        If Convert.ToInt32(wmiDisk("drivetype")) <> 4 Then 'Skip mapped drives
          drow_drive = ds.Drives.NewDrivesRow
          drow_drive.ID_Drive = ID
          drow_drive.Drive = Left(wmiDisk("DeviceID").ToString, ds.Drives.DriveColumn.MaxLength)
          If Not (IsNothing(wmiDisk("Size"))) Then
            ' Size is only converted when its text has fewer than 20 characters; longer values
            ' store 0.
            If wmiDisk("size").ToString.Length < 20 Then
              ' Bytes are divided by 1048576 (1024 × 1024) and rounded to whole megabytes, e.g.
              ' 500107862016 bytes gives 476940.
              drow_drive.Drive_Size = CType(Math.Round(Convert.ToDouble(wmiDisk("Size")) / 1048576), Integer)
            Else
              drow_drive.Drive_Size = 0
            End If
          Else
            drow_drive.Drive_Size = 0
          End If
          If Not (IsNothing(wmiDisk("FreeSpace"))) Then
            drow_drive.Drive_FreeSpace = CType(Math.Round(Convert.ToDouble(wmiDisk("FreeSpace")) / 1048576), Integer)
          Else
            drow_drive.Drive_FreeSpace = 0
          End If
          ' Choose is 1-based, hence the +1: DriveType 3 picks the fourth entry, "Local".
          drow_drive.Drive_Type = Choose(Convert.ToInt32(wmiDisk("DriveType")) + 1, "Unknown", "NoRoot", "Removable", "Local", "Network", "CDROM", "RAM").ToString
          If Not (IsNothing(wmiDisk("FileSystem"))) Then
            drow_drive.Drive_FileSystem = Left(wmiDisk("FileSystem").ToString, ds.Drives.Drive_FileSystemColumn.MaxLength)
          End If
          If Not (IsNothing(wmiDisk("MediaType"))) Then
            ' Same +1 offset: MediaType 12 picks the thirteenth entry, "Fixed".
            drow_drive.Drive_MediaType = Choose(Convert.ToInt32(wmiDisk("mediatype")) + 1, "Unknown", "5.25 1.2m", "3.5 1.44m", "3.5 2.88m", "3.5 20.8m", "3.5 720k", "5.25 360k", "5.25 320k", "5.25 320k", "5.25 180k", "5.25 160k", "Other", "Fixed", "LS120", "3.5 640k", "5.25 640k", "5.25 720k", "3.5 1.2m", "3.5 1.23m", "5.25 1.23m", "3.25 128m", "3.25 230m", "8 256k").ToString
          End If
          If Not (IsNothing(wmiDisk("VolumeName"))) Then
            drow_drive.Drive_VolumeName = Left(wmiDisk("VolumeName").ToString, ds.Drives.Drive_VolumeNameColumn.MaxLength)
          End If
          ' Only type 3 drives enter the totals; removable, CD and RAM drives are listed but not
          ' summed.
          If Convert.ToInt32(wmiDisk("drivetype")) = 3 Then  'Only SUM up physicial hard drives 
            ds.SOS(0).Disk_Size += drow_drive.Drive_Size
            ds.SOS(0).Disk_Free += drow_drive.Drive_FreeSpace
            ds.SOS(0).Disk_Count += 1
          End If
          If Convert.ToInt32(wmiDisk("drivetype")) = 5 Then  'CDRom
            ds.SOS(0).CDROM = True
          End If
          ds.Drives.AddDrivesRow(drow_drive)
        End If
      Next

    Catch ex As Exception
      drow_drive = ds.Drives.NewDrivesRow
      drow_drive.ID_Drive = ID
      drow_drive.Drive = Left("Error: " & ex.Message, ds.Drives.DriveColumn.MaxLength)
      ds.Drives.AddDrivesRow(drow_drive)
      Misc.ErrorLog(ex, MachineName, "Drives", Misc.ErrLogLevel.Errors)
    End Try
  End Sub



  ''' <summary>
  ''' Adds Email rows for each entry in ProfileList: for every mail profile under that user's
  ''' registry hive, one row per data file path found, or one row without a path when none is found.
  ''' </summary>
  Public Sub GetEmail()
    Dim isCached As Boolean
    Dim indx As Integer
    Dim drow_mail As BRAVONODataSet.EmailRow
    Dim ExchangeServer As String
    Dim fi As FileInfo
    Dim regKey As RegistryKey, regPST As RegistryKey, regSubKey As RegistryKey
    Dim name As String, value As String, ProfileRoot As String, ProfileName As String
    Dim pstPath As String, pstSize As Double
    Dim bin() As Byte

    ' With an empty ProfileList the method adds no rows, not even an error row.
    If ProfileList.Count > 0 Then
      ProfileName = ""
      Try
        For Each MSProfile As String In ProfileList.Keys
          ProfileName = Left(MSProfile, ds.Email.ID_ProfileColumn.MaxLength)
          ' Leading "*" characters are stripped from the stored hive path before it is used under
          ' reg_hku.
          ProfileRoot = ProfileList.Item(MSProfile).TrimStart("*"c)

          ' indx numbers Email_ID per user profile and counts every row added, including the
          ' no-path row.
          indx = 0
          'First try XP style
          regKey = reg_hku.OpenSubKey(ProfileRoot & "\Software\Microsoft\Windows NT\CurrentVersion\Windows Messaging Subsystem\Profiles", False)
          If IsNothing(regKey) Then
            'Then try Office 2013 style
            regKey = reg_hku.OpenSubKey(ProfileRoot & "\Software\Microsoft\Office\15.0\Outlook\Profiles", False)
          End If
          If Not (IsNothing(regKey)) Then
            ' Each subkey is one mail profile; isCached, ExchangeServer and pstPath are reset per
            ' profile so values do not carry over.
            For Each strProf As String In regKey.GetSubKeyNames
              name = strProf
              isCached = False
              ExchangeServer = ""
              ' Cached mode and server name come from one fixed subkey; a first byte of &H84 in
              ' its binary value sets isCached, and missing values leave the defaults.
              regPST = regKey.OpenSubKey(strProf & "\13dbb0c8aa05101a9bb000aa002fc45a", False)
              If Not (IsNothing(regPST)) Then
                bin = CType(regPST.GetValue("00036601"), Byte())
                If Not (IsNothing(bin)) Then
                  If bin(0) = &H84 Then
                    'This profile is using cached mode (in Win 7/Office 2010)...
                    isCached = True
                  End If
                End If
                ExchangeServer = regPST.GetValue("001e6608", "").ToString
                regPST.Close()
              End If
              pstPath = ""

              ' regPST is reused: the fixed subkey was closed above, and now the whole profile key
              ' is opened to scan every subkey.
              regPST = regKey.OpenSubKey(strProf, False)
              For Each sckey As String In regPST.GetSubKeyNames
                regSubKey = regPST.OpenSubKey(sckey, False)
                'ExpandEnvironmentVariables does not seem to work for HKEY_USERS hive
                'Get the unexpanded value instead then expand
                value = regSubKey.GetValue("001e6700", "", RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
                ' The value was read unexpanded and is expanded here with Misc.ExpandEnv for
                ' RemotePC using SystemPathVars.
                value = Misc.ExpandEnv(RemotePC, value, SystemPathVars)
                If value <> "" Then
                  pstPath = value
                  pstSize = 0
                  ' The size is only read when the path, converted by Misc.ConvUNC for RemotePC,
                  ' exists; otherwise it stays 0. It is kilobytes as a Double, e.g. 2621440 bytes
                  ' gives 2560.
                  If IO.File.Exists(Misc.ConvUNC(RemotePC, pstPath)) Then
                    fi = New FileInfo(Misc.ConvUNC(RemotePC, pstPath))
                    pstSize = fi.Length / 1024
                  End If
                  drow_mail = ds.Email.NewEmailRow
                  drow_mail.ID_Email = ID
                  drow_mail.ID_Profile = ProfileName
                  drow_mail.Email_ProfileName = Left(name, ds.Email.Email_ProfileNameColumn.MaxLength)
                  drow_mail.Email_ID = indx
                  drow_mail.Email_CachedMode = isCached
                  drow_mail.Email_PST_Path = Left(pstPath, ds.Email.Email_PST_PathColumn.MaxLength)
                  drow_mail.Email_PST_Size = pstSize
                  If ExchangeServer <> "" Then drow_mail.Email_ExchangeServer = Left(ExchangeServer, ds.Email.Email_ExchangeServerColumn.MaxLength)
                  ds.Email.AddEmailRow(drow_mail)
                  indx += 1
                End If
                ' A subkey may hold both values, in which case it produces two rows.
                bin = CType(regSubKey.GetValue("001f6700"), Byte())
                If Not (IsNothing(bin)) Then
                  ' UBound is the last index, so the count passed is the array length minus two;
                  ' for a 10-byte array 8 bytes are decoded, dropping the final UTF-16 character.
                  pstPath = System.Text.Encoding.Unicode.GetString(bin, 0, UBound(bin) - 1)
                  pstSize = 0
                  If IO.File.Exists(Misc.ConvUNC(RemotePC, pstPath)) Then
                    fi = New FileInfo(Misc.ConvUNC(RemotePC, pstPath))
                    pstSize = fi.Length / 1024
                  End If
                  drow_mail = ds.Email.NewEmailRow
                  drow_mail.ID_Email = ID
                  drow_mail.ID_Profile = ProfileName
                  drow_mail.Email_ProfileName = Left(name, ds.Email.Email_ProfileNameColumn.MaxLength)
                  drow_mail.Email_ID = indx
                  drow_mail.Email_CachedMode = isCached
                  drow_mail.Email_PST_Path = Left(pstPath, ds.Email.Email_PST_PathColumn.MaxLength)
                  drow_mail.Email_PST_Size = pstSize
                  If ExchangeServer <> "" Then drow_mail.Email_ExchangeServer = Left(ExchangeServer, ds.Email.Email_ExchangeServerColumn.MaxLength)
                  ds.Email.AddEmailRow(drow_mail)
                  indx += 1
                End If
                regSubKey.Close()
              Next

              'If no PST found
              If pstPath = "" Then
                ' pstPath is non-empty once either value was found, so this row is only added for
                ' a profile with no file path.
                drow_mail = ds.Email.NewEmailRow
                drow_mail.ID_Email = ID
                drow_mail.ID_Profile = ProfileName
                drow_mail.Email_ProfileName = Left(name, ds.Email.Email_ProfileNameColumn.MaxLength)
                drow_mail.Email_ID = indx
                drow_mail.Email_CachedMode = isCached
                drow_mail.Email_PST_Size = 0
                If ExchangeServer <> "" Then drow_mail.Email_ExchangeServer = Left(ExchangeServer, ds.Email.Email_ExchangeServerColumn.MaxLength)
                ds.Email.AddEmailRow(drow_mail)
                indx += 1
              End If
              regPST.Close()
            Next
            regKey.Close()
          End If

        Next

      Catch ex As Exception
        drow_mail = ds.Email.NewEmailRow
        drow_mail.ID_Email = ID
        ' If the failure came before any profile was read, the first entry of ds.Profiles supplies
        ' the profile key for the error row.
        If ProfileName = "" Then ProfileName = ds.Profiles(0).Profile
        drow_mail.ID_Profile = ProfileName
        drow_mail.Email_ID = -1
        drow_mail.Email_CachedMode = False
        drow_mail.Email_ProfileName = Left("Error: " & ex.Message, ds.Email.Email_ProfileNameColumn.MaxLength)
        ds.Email.AddEmailRow(drow_mail)
        Misc.ErrorLog(ex, MachineName, "Email", Misc.ErrLogLevel.Errors)
      End Try
    End If
  End Sub


  ''' <summary>
  ''' Adds one EventLogSettings row per event log file reported by WMI, with sizes in kilobytes and
  ''' the retention setting normalised.
  ''' </summary>
  Public Sub GetEventLogSettings()
    ' Returns without rows or an error entry when IsWin32 is false.
    If Not IsWin32 Then Exit Sub
    Dim drow_EventSettings As BRAVONODataSet.EventLogSettingsRow
    Try
      Dim EventSettingsID As Integer
      Dim wmiEvent As ManagementObject

      'Check the Event Log settings
      'Needs WMI 951108
      wmi.Path.RelativePath = "Win32_NTEventlogFile"
      For Each wmiEvent In wmi.GetInstances
        drow_EventSettings = ds.EventLogSettings.NewEventLogSettingsRow
        drow_EventSettings.ID_EventSettings = ID
        drow_EventSettings.EventSettings_Logfile = Left(wmiEvent("LogfileName").ToString, ds.EventLogSettings.EventSettings_LogfileColumn.MaxLength)
        ' FileSize is read as Int64 and MaxFileSize as Int32, both divided by 1024 and rounded,
        ' e.g. 20971520 bytes becomes 20480.
        drow_EventSettings.EventSettings_CurrentSize = CType(Math.Round(Convert.ToInt64(wmiEvent("FileSize")) / 1024), Integer)
        drow_EventSettings.EventSettings_MaxSize = CType(Math.Round(Convert.ToInt32(wmiEvent("MaxFileSize")) / 1024), Integer)
        If Not (IsNothing(wmiEvent("NumberOfRecords"))) Then
          drow_EventSettings.EventSettings_NumEntries = Convert.ToInt32(wmiEvent("NumberOfRecords"))
        End If

        ' Math.Min caps the value at Integer.MaxValue before CInt, so large unsigned values cannot
        ' overflow the conversion.
        EventSettingsID = CInt(Math.Min(Convert.ToInt64(wmiEvent("OverwriteOutDated")), Integer.MaxValue))
        ' Values outside 0 to 365 become -1: 7 stays 7, 400 becomes -1.
        If EventSettingsID < 0 Or EventSettingsID > 365 Then
          EventSettingsID = -1  'Including NT 4.0 intial vaue of 4294967295
        End If
        drow_EventSettings.EventSettings_Retension = EventSettingsID


        ds.EventLogSettings.AddEventLogSettingsRow(drow_EventSettings)
      Next
    Catch ex As Exception
      drow_EventSettings = ds.EventLogSettings.NewEventLogSettingsRow
      drow_EventSettings.ID_EventSettings = ID
      drow_EventSettings.EventSettings_Logfile = Left("Error: " & ex.Message, ds.EventLogSettings.EventSettings_LogfileColumn.MaxLength)
      ds.EventLogSettings.AddEventLogSettingsRow(drow_EventSettings)
      Misc.ErrorLog(ex, MachineName, "EventLogSettings", Misc.ErrLogLevel.Errors)
    End Try

  End Sub
End Class
