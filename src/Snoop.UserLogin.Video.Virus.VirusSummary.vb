' Gathers inventory about one machine, possibly remote, into the shared dataset `ds`: the
' logged-in user, the video controllers read through WMI, the detections found in antivirus log
' files, and the antivirus version, definition date and last scan time. Each Get method builds
' rows stamped with the shared `ID`, reads files through `ConvUNC(RemotePC, ...)`, and catches its
' own exceptions. On an exception it records an "Error: ..." value in the data and passes the
' exception to `ErrorLog` under `MachineName`. `GetUserLogin` copies the resource domain only when
' `ds.PC` already holds a row, and `GetVirusSummary` writes into `ds.SOS(0)`, so that row must
' exist first. `Dispose` releases `wmi` and unmounts the hives whose `ProfileList` entries are
' marked with "*".
Imports System.IO
Imports System.Management
Imports Microsoft.Win32

Imports System.ComponentModel

Imports System.DirectoryServices
Imports System.DirectoryServices.ActiveDirectory

Imports System.Security.Cryptography
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Collections.Specialized

Partial Public Class Snoop
    Implements IDisposable

#Region "Private Variables"
#End Region

    Public Sub GetUserLogin()
        ' An empty UID means there is nobody to record, so no row is added, not even an error row.
        If UID = "" Then Exit Sub
        Dim row As BRAVONODataSet.UserLoginRow

        Try
            row = ds.UserLogin.NewUserLoginRow

            row.UserID = UID
            row.LoginTime = Now
            ' UID must have the form "DOMAIN\name". Without a backslash, index 1 does not exist,
            ' so the Catch records an error row instead.
            row.AcctDomain = Split(UID, "\")(0)
            row.AcctName = Split(UID, "\")(1)
            ' The resource domain is copied only when a PC row is already present and its NetBIOS
            ' domain is set; otherwise the column stays null.
            If ds.PC.Count > 0 AndAlso Not ds.PC(0).IsPC_DomainNameNBNull Then row.ResourceDomain = ds.PC(0).PC_DomainNameNB
            row.PCName = MachineName
            row.ID = ID
            ds.UserLogin.AddUserLoginRow(row)


        Catch ex As Exception
            ' A fresh row is built here because the half-filled row from the Try was never added.
            ' The error text goes into AcctDomain, cut to that column's maximum length.
            row = ds.UserLogin.NewUserLoginRow
            row.UserID = UID
            row.LoginTime = Now
            row.AcctDomain = Left("Error: " & ex.Message, ds.UserLogin.AcctDomainColumn.MaxLength)
            ds.UserLogin.AddUserLoginRow(row)
            ErrorLog(ex, MachineName, "UserLogin", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' The explicit layout overlays a 64-bit Long with two Int32 halves at offsets 0 and 4, so
    ''' writing date_lo and date_hi sets the low and high 32 bits of Long64, and the reverse also
    ''' holds.
    ''' </summary>
    <StructLayout(LayoutKind.Explicit)> _
       Private Structure LongDate
        <FieldOffset(0)> _
        Public Long64 As Long
        <FieldOffset(0)> _
        Public date_lo As Int32
        <FieldOffset(4)> _
        Public date_hi As Int32
    End Structure

    ''' <summary>
    ''' Reads Win32_VideoController instances into Video rows, and falls back to
    ''' Win32_VideoConfiguration only when the first query added nothing. A row is kept only when it
    ''' is the first one or it carries a refresh rate.
    ''' </summary>
    Public Sub GetVideo()
        Try
            ' i counts only the rows actually added, so it doubles as Video_ID and as the position
            ' of the previous added row. That holds only if ds.Video was empty when this method
            ' started.
            Dim i As Integer = 0                'counter
            Dim rate As Double
            Dim row As BRAVONODataSet.VideoRow
            Dim obj As ManagementObject
            ' Holds the caption of the last row added, which is used to spot mirror or
            ' remote-control drivers.
            Dim name As String = ""

            wmi.Path.RelativePath = "Win32_VideoController"

            For Each obj In wmi.GetInstances
                row = ds.Video.NewVideoRow
                row.ID_Video = ID
                row.Video_ID = i

                row.Video = Left(obj("Caption").ToString, ds.Video.VideoColumn.MaxLength)
                If Not IsNothing(obj("CurrentRefreshRate")) Then
                    ' rate is reset to 0 before converting, so a value that fails to convert is
                    ' treated as no rate and leaves Video_Frequency null.
                    Try : rate = 0 : rate = Convert.ToDouble(obj("CurrentRefreshRate")) : Catch : End Try
                    ' Only rates from 1 to 499 are stored. Anything else leaves Video_Frequency
                    ' null, which later keeps the row out unless it is the first.
                    If rate > 0 And rate < 500 Then row.Video_Frequency = CInt(rate)
                End If
                ' Choose is 1-based: 1 gives "Other", 2 "Unknown", 3 "Interlaced" and 4
                ' "Non-Interlaced".
                If Not IsNothing(obj("CurrentScanMode")) Then _
                    row.Video_ScanMode = Choose(Convert.ToInt32(obj("CurrentScanMode")), "Other", "Unknown", "Interlaced", "Non-Interlaced").ToString
                If Not IsNothing(obj("DriverVersion")) Then row.Video_Driver = Left(obj("DriverVersion").ToString, ds.Video.Video_DriverColumn.MaxLength)
                ' AdapterRAM in bytes is divided by 1024² to give megabytes; for example,
                ' 268435456 becomes 256.
                If Not IsNothing(obj("AdapterRAM")) Then row.Video_AdapterRAM = CInt(Convert.ToDouble(obj("AdapterRAM")) / (1024 ^ 2))

                ' Only the horizontal value is checked for Nothing before both resolutions are
                ' joined, such as "1280x1024".
                If Not IsNothing(obj("CurrentHorizontalResolution")) Then row.Video_Resolution = obj("CurrentHorizontalResolution").ToString & "x" & obj("CurrentVerticalResolution").ToString

                If Not IsNothing(obj("CurrentBitsPerPixel")) Then row.Video_ColorDepth = Convert.ToInt32(obj("CurrentBitsPerPixel"))

                'only Display if driver is not mirror or remote control
                If i > 0 And (name.EndsWith("Mirror Driver") Or name.EndsWith("Remote Control Driver")) Then
                    'merge info with last entry (last entry is dup but we want its color depth)
                    ds.Video(i - 1).Video = row.Video
                    ' When the last kept row is a mirror or remote-control driver, that earlier
                    ' row keeps its own colour depth and frequency, but takes this instance's
                    ' caption, driver and adapter RAM.
                    If row.IsVideo_DriverNull Then
                        ds.Video(i - 1).SetVideo_DriverNull()
                    Else
                        ds.Video(i - 1).Video_Driver = row.Video_Driver
                    End If
                    ds.Video(i - 1).Video_AdapterRAM = row.Video_AdapterRAM
                End If
                ' The first instance is always kept. Later ones are kept only with a valid refresh
                ' rate, which filters out entries that report no rate.
                If i = 0 Or Not row.IsVideo_FrequencyNull Then
                    ds.Video.AddVideoRow(row)
                    name = row.Video
                    i += 1
                End If
            Next

            'if didn't find anything try Win32_VideoConfiguration
            If ds.Video.Count = 0 Then
                ' The counter and last name are reset so that the fallback query numbers its rows
                ' from 0 and merges only with its own rows.
                i = 0                'counter
                name = ""
                wmi.Path.RelativePath = "Win32_VideoConfiguration"

                For Each obj In wmi.GetInstances
                    row = ds.Video.NewVideoRow
                    row.ID_Video = ID
                    row.Video_ID = i

                    row.Video = Left(obj("AdapterDescription").ToString, ds.Video.VideoColumn.MaxLength)
                    If Not IsNothing(obj("RefreshRate")) Then
                        Try : rate = 0 : rate = Convert.ToDouble(obj("RefreshRate")) : Catch : End Try
                        If rate > 0 And rate < 500 Then row.Video_Frequency = CInt(rate)
                    End If
                    If Not IsNothing(obj("ScanMode")) Then row.Video_ScanMode = Left(obj("ScanMode").ToString, ds.Video.Video_ScanModeColumn.MaxLength)

                    ' Unlike the first query, InstalledDisplayDrivers is used without a Nothing
                    ' check, so a missing value raises an exception and falls into the Catch.
                    row.Video_Driver = Left(obj("InstalledDisplayDrivers").ToString, ds.Video.Video_DriverColumn.MaxLength)

                    If Not IsNothing(obj("AdapterRAM")) Then row.Video_AdapterRAM = CInt(Convert.ToDouble(obj("AdapterRAM")) / (1024 ^ 2))

                    If Not IsNothing(obj("HorizontalResolution")) Then row.Video_Resolution = obj("HorizontalResolution").ToString & "x" & obj("VerticalResolution").ToString

                    If Not IsNothing(obj("BitsPerPixel")) Then row.Video_ColorDepth = Convert.ToInt32(obj("BitsPerPixel"))

                    'only Display if driver is not mirror or remote control
                    If i > 0 And (name.EndsWith("Mirror Driver") Or name.EndsWith("Remote Control Driver")) Then
                        'merge info with last entry (last entry is dup but we want its color depth)
                        ds.Video(i - 1).Video = row.Video
                        If row.IsVideo_DriverNull Then
                            ds.Video(i - 1).SetVideo_DriverNull()
                        Else
                            ds.Video(i - 1).Video_Driver = row.Video_Driver
                        End If
                        ds.Video(i - 1).Video_AdapterRAM = row.Video_AdapterRAM
                    End If
                    If i = 0 Or Not row.IsVideo_FrequencyNull Then
                        ds.Video.AddVideoRow(row)
                        name = row.Video
                        i += 1
                    End If
                Next
            End If

        Catch ex As Exception
            ' A single row with Video_ID -1 marks the failure. Rows added before the exception
            ' stay in the table.
            Dim row As BRAVONODataSet.VideoRow
            row = ds.Video.NewVideoRow
            row.ID_Video = ID
            row.Video_ID = -1
            row.Video = Left("Error: " & ex.Message, ds.Video.VideoColumn.MaxLength)
            ds.Video.AddVideoRow(row)
            ErrorLog(ex, MachineName, "Video", Misc.ErrLogLevel.Errors)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the first existing antivirus log directory, then turns qualifying lines from every
    ''' *.log file in it into Virus rows numbered in order across all files.
    ''' </summary>
    Public Sub GetVirus()

        Dim i As Integer
        Dim Action As String
        Dim sDate As String
        Dim row As BRAVONODataSet.VirusRow
        ' The candidate directories are tried in this order, and the first one that exists wins.
        Dim Dirs() As String = {AllUsersProfile & "\Symantec\Symantec Endpoint Protection\Logs", _
            AllUsersProfile & "\Application Data\Symantec\Symantec Endpoint Protection\Logs", _
            AllUsersProfile & "\Application Data\Symantec\Norton AntiVirus Corporate Edition\7.5\Logs", _
        AllUsersProfile & "\Application Data\Symantec\Symantec AntiVirus Corporate Edition\7.5\Logs", _
            ProgramFiles & "\Symantec AntiVirus\logs", ProgramFiles & "\Norton AntiVirus\logs", ProgramFiles & "\NAVNT\Logs", _
            ProgramFiles & "\NAV\logs"}
        Dim found As Boolean = False
        Dim SubDir As String = ""

        For Each dir As String In Dirs
            SubDir = dir
            Try
                ' An exception while probing a path is ignored, so an unreachable path simply
                ' counts as not found.
                If System.IO.Directory.Exists(ConvUNC(RemotePC, SubDir)) Then
                    found = True
                    Exit For
                End If
            Catch
            End Try
        Next
        ' With no log directory found, one row with Virus_ID -1 is recorded and the method ends.
        If Not found Then
            row = ds.Virus.NewVirusRow
            row.ID_Virus = ID
            row.Virus_ID = -1
            row.Virus_Name = "Error: Can't locate log directory"
            ds.Virus.AddVirusRow(row)
            Exit Sub
        End If
        i = 0
        ' i is not reset per file, so Virus_ID keeps rising across all the log files.
        For Each Filename As String In Directory.GetFiles(ConvUNC(RemotePC, SubDir), "*.log")

            Dim fs As FileStream = Nothing
            Dim sr As StreamReader = Nothing

            Try
                ' Each file is opened on its own. A failure part-way through adds one -1 error row
                ' and moves on to the next file, and rows already read from that file stay in the
                ' table.
                fs = New FileStream(Filename, FileMode.Open, FileAccess.Read)
                sr = New StreamReader(fs)

                Do While sr.Peek > -1
                    ' Lines are split on commas only, so a field that itself holds a comma shifts
                    ' every later index.
                    Dim line() As String = Split(sr.ReadLine, ",")

                    ' A line needs at least 11 fields and event type "5". Type "14" is also
                    ' accepted, but only when it has at least 14 fields and field 13 contains
                    ' "err=" after its first character.
                    If UBound(line) >= 10 AndAlso (line(1) = "5" OrElse (line(1) = "14" AndAlso UBound(line) >= 13 AndAlso line(13).IndexOf("err=") > 0)) Then
                        ' Field 0 is a timestamp written as pairs of hex digits, each read as a
                        ' hex number: year, month, day, hour, minute and second.
                        Dim year As Integer = CInt("&H" & line(0).Substring(0, 2))
                        Dim month As Integer = CInt("&H" & line(0).Substring(2, 2))
                        Dim day As Integer = CInt("&H" & line(0).Substring(4, 2))
                        Dim hour As Integer = CInt("&H" & line(0).Substring(6, 2))
                        Dim min As Integer = CInt("&H" & line(0).Substring(8, 2))
                        Dim sec As Integer = CInt("&H" & line(0).Substring(10, 2))
                        ' The year pair counts from 1970 and the month pair counts from zero, so a
                        ' month pair of 0B (11) becomes month 12.
                        sDate = year + 1970 & "/" & month + 1 & "/" & day & " " & hour & ":" & min & ":" & sec

                        row = ds.Virus.NewVirusRow
                        row.ID_Virus = ID
                        row.Virus_ID = i
                        ' The text is parsed in year/month/day order with the shared `culture`.
                        ' Invalid values throw and end this file's reading through the Catch.
                        row.Virus_Date = DateTime.Parse(sDate, culture)
                        row.Virus_User = Left(line(5), ds.Virus.Virus_UserColumn.MaxLength)
                        Select Case line(1)
                            Case "14"
                                row.Virus_Name = Left(line(13), ds.Virus.Virus_NameColumn.MaxLength)
                            Case "45"
                                row.Virus_Name = Left(line(13), ds.Virus.Virus_NameColumn.MaxLength)
                                row.Virus_Action = "Tamper Attempt"
                            Case Else
                                row.Virus_Name = Left(line(6), ds.Virus.Virus_NameColumn.MaxLength)
                                row.Virus_Location = Left(line(7), ds.Virus.Virus_LocationColumn.MaxLength)
                                ' The first character of field 10 picks the action, starting at 1
                                ' for "Quarantined". A digit of 0 or above 6 makes Choose return
                                ' Nothing, which the next line turns into "Unknown".
                                Action = CStr(Choose(CInt(line(10).Substring(0, 1)), "Quarantined", "Renamed", "Deleted", "Left Alone", "Cleaned", "Cleaned or Macros Deleted"))
                                If IsNothing(Action) Then Action = "Unknown"
                                row.Virus_Action = Action
                        End Select
                        ds.Virus.AddVirusRow(row)
                        i += 1
                    End If
                Loop
                sr.Close()
                fs.Close()

            Catch ex As Exception
                row = ds.Virus.NewVirusRow
                row.ID_Virus = ID
                row.Virus_ID = -1
                row.Virus_Name = Left("Error: " & ex.Message, ds.Virus.Virus_NameColumn.MaxLength)
                ds.Virus.AddVirusRow(row)
                ErrorLog(ex, MachineName, "Virus", Misc.ErrLogLevel.Errors)
            Finally
                ' The Finally closes the reader and the stream whether the read succeeded or
                ' failed.
                If Not IsNothing(sr) Then sr.Close()
                If Not IsNothing(fs) Then fs.Close()
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Fills `ds.SOS(0)` with the antivirus program's file version, the date of the newest
    ''' definitions folder, and the last scan time taken from the registry.
    ''' </summary>
    Public Sub GetVirusSummary()
        ' b receives whatever byte array the registry value holds, replacing this initial buffer.
        Dim b(8) As Byte                            'storage space for binary stuff in registry
        Dim latest As String                        'latest directory seen
        Dim vinfo As System.Diagnostics.FileVersionInfo 'version information of file
        Dim x, y As Integer                         'counters
        Dim q As RegistryKey                        'subkey in registry
        Dim locs() As String
        Dim files() As String
        Dim defloc() As String
        Dim latestdir As String

        Try
            locs = {ProgramFiles & "\Norton Antivirus\", ProgramFiles & "\NAVNT\", _
            ProgramFiles & "\Norton SystemWorks\Norton Antivirus\", _
            ProgramFiles & "\Symantec_Client_Security\Symantec Antivirus\", _
            ProgramFiles & "\Symantec Client Security\Symantec Antivirus\", _
            ProgramFiles & "\Symantec Antivirus\", ProgramFiles & "\Symantec\Symantec Endpoint Protection\", _
            ProgramFilesx86 & "\Symantec Antivirus\", ProgramFilesx86 & "\Symantec\Symantec Endpoint Protection\"}
            files = {"navw32.exe", "navwnt.exe", "vpc32.exe", "SymCorpUI.exe"}

            defloc = {AllUsersProfile & "\Symantec\Definitions\VirusDefs\", CommonProgramFiles & "\Symantec Shared\VirusDefs\", _
                CommonProgramFilesx86 & "\Symantec Shared\VirusDefs\"}

            ' Every install folder is tried against every program file name. The inner Exit For
            ' stops at the first file found, and the check below then ends the outer loop, so the
            ' first match in folder order wins.
            For x = 0 To UBound(locs)
                For y = 0 To UBound(files)
                    Dim filePath As String = ConvUNC(RemotePC, locs(x) & files(y))
                    If File.Exists(filePath) Then
                        vinfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(filePath)
                        ds.SOS(0).Virus_Version = Left(vinfo.FileVersion, ds.SOS.Virus_VersionColumn.MaxLength)
                        Exit For
                    End If
                Next
                If Not ds.SOS(0).IsVirus_VersionNull Then Exit For
            Next
            latest = ""
            ' Only the first definitions location that exists is examined, because both paths
            ' through the loop body end with Exit For.
            For Each loc As String In defloc
                Dim dir As String = ConvUNC(RemotePC, loc)
                If System.IO.Directory.Exists(dir) Then
                    For Each df As String In Directory.GetDirectories(dir)
                        ' A subfolder counts only when its name after the base path is numeric.
                        ' The string comparison keeps the greatest such path, which for names of
                        ' equal length is the highest number.
                        If IsNumeric(df.Substring(dir.Length)) AndAlso df > latest Then latest = df
                    Next
                    ' When no numeric folder was found, latest is "", so latestdir is too short
                    ' and the loop ends without setting Virus_Defs.
                    latestdir = Path.GetFileName(latest)
                    If latestdir.Length < 8 Then Exit For
                    ' The folder name begins with a four-digit year followed by month and day. It
                    ' is rebuilt as month/day/year before parsing, so a name starting "20240315"
                    ' would become "03/15/2024".
                    Dim d As String = latestdir.Substring(4, 2) & "/" & latestdir.Substring(6, 2) & "/" & latestdir.Substring(0, 4)
                    If IsDate(d) Then ds.SOS(0).Virus_Defs = DateTime.Parse(d, culture)

                    Exit For
                End If
            Next
            ' The 32-bit registry view is requested for this key.
            q = reg_hklm.OpenSubKey("SOFTWARE\Intel\LANDesk\VirusProtect6\CurrentVersion", False, RegWow64Options.KEY_WOW64_32KEY)
            If Not IsNothing(q) Then
                If Not IsNothing(q.GetValue("TimeOfLastScan")) Then
                    b = CType(q.GetValue("TimeOfLastScan"), Byte())
                    ' TimeOfLastScan bytes are read as year from 1970, zero-based month, day,
                    ' hour, minute and second. Time parts are padded to two digits, so a byte of 7
                    ' gives "07".
                    latestdir = CStr(b(1) + 1) & "/" & CStr(b(2)) & "/" & CStr(b(0) + 1970) & " " & Format(b(3), "00") & ":" & Format(b(4), "00") & ":" & Format(b(5), "00")
                    If IsDate(latestdir) Then ds.SOS(0).Virus_Scan = DateTime.Parse(latestdir, culture)
                End If
                q.Close()
            End If
            ' The second key is tried only when the first gave no scan time, either because it was
            ' absent or because its bytes did not form a date.
            If ds.SOS(0).IsVirus_ScanNull Then
                q = reg_hklm.OpenSubKey("SOFTWARE\Symantec\Symantec Endpoint Protection\AV", False, RegWow64Options.KEY_WOW64_32KEY)
                If Not IsNothing(q) Then
                    If Not IsNothing(q.GetValue("TimeOfLastScan")) Then
                        b = CType(q.GetValue("TimeOfLastScan"), Byte())
                        latestdir = CStr(b(1) + 1) & "/" & CStr(b(2)) & "/" & CStr(b(0) + 1970) & " " & Format(b(3), "00") & ":" & Format(b(4), "00") & ":" & Format(b(5), "00")
                        If IsDate(latestdir) Then ds.SOS(0).Virus_Scan = DateTime.Parse(latestdir, culture)
                    End If
                    q.Close()
                End If
            End If

        Catch ex As Exception
            ' A failure is recorded in Virus_Version, replacing any version already found. Values
            ' set before the exception remain.
            ds.SOS(0).Virus_Version = Left("Error:" & ex.Message, ds.SOS.Virus_VersionColumn.MaxLength)
            ErrorLog(ex, MachineName, "VirusSummary", Misc.ErrLogLevel.Errors)

        End Try
    End Sub


#Region " IDisposable Support "
    'http://www.ondotnet.com/pub/a/dotnet/2003/09/15/dispose.html


    ' Protected implementation of Dispose pattern. 
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        ' The disposed flag makes repeated calls do nothing beyond setting the flag again.
        If Not (Me.disposed) Then
            If disposing Then
                ' Dispose managed resources. 

                If Not IsNothing(wmi) Then wmi.Dispose()
                ' warn limits logging to the first failed unmount. Later hives are still
                ' attempted, but their errors are dropped.
                Dim key As String, value As String, warn As Boolean = False
                For Each key In ProfileList.Keys
                    value = ProfileList(key)
                    ' A leading "*" marks a profile whose hive is to be unmounted. The marker is
                    ' stripped to get the value passed to UnMountHive.
                    If value.StartsWith("*") Then
                        Try
                            ' A Win32Exception with native error code &H57 is swallowed without
                            ' logging or setting warn.
                            UnMountHive(RemotePC, value.TrimStart("*"c))
                        Catch ex As Win32Exception When ex.NativeErrorCode = &H57
                        Catch ex As Exception
                            If Not warn Then ErrorLog(ex, MachineName, "UnmountHives", Misc.ErrLogLevel.Errors)
                            warn = True
                        End Try
                    End If
                Next

            End If

            ' Release unmanaged resources. If disposing is false, 
            ' only the following code is executed.

        End If
        disposed = True
    End Sub

    ' Do not change or add Overridable to these methods. 
    ' Put cleanup code in Dispose(ByVal disposing As Boolean) above. 
    Overloads Sub Dispose() Implements IDisposable.Dispose
        ' Dispose(True) releases the managed resources, and SuppressFinalize then tells the
        ' garbage collector not to call a finalizer for this object.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

End Class
