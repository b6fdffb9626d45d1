Imports System.Management
Imports System.Runtime.InteropServices

' A collection's WMI side: Snoop's WMI-fed tables for the local stand-in PC (WS7), the server (SRV1)
' and the XP PC (XP1), joined as fmMain joins them, over the System.Management stand-in and the
' stand-in PCs' WMI data; then the rules it rests on.
<Collection("StandIn")>
Public Class WmiTests

    <Fact>
    Public Sub LocalCollectionFillsTheWmiTablesUnderThisMachinesName()
        Dim ds As New BRAVONODataSet
        ' The empty name collects this PC. Each Get call fills its own table and may also set
        ' fields of the single SOS summary row.
        Using sp As New Snoop("", ds)
            sp.GetAdmins()
            sp.GetBIOS()
            sp.GetCPU()
            sp.GetDevices()
            sp.GetDisks()
            sp.GetDrives()
            sp.GetEventLogSettings()
            sp.GetEventLogs()
            sp.GetMemory()
            sp.GetMonitor()
            sp.GetSystemInfo()
            sp.GetMotherboard()
            sp.GetMouse()
            sp.GetNetAdapter()
            sp.GetNetConfig()
            sp.GetOS()
            sp.GetPC()
            sp.GetPorts()
            sp.GetPrinters()
            sp.GetProcesses()
            sp.GetServices()
            sp.GetSystemDrivers()
            sp.GetVideo()
        End Using

        Dim name As String = Environment.MachineName
        ' The ID joins the PC name with a MAC address in parentheses.
        Assert.Equal(name & "(00:1E:C9:4A:10:07)", ds.SOS(0).ID)
        Assert.Equal("jsmith", ds.SOS(0).UserName)
        ' Has passes each row as Object, so members such as Admin_UserID are resolved late-bound
        ' at run time.
        Assert.True(Has(ds.Admins, Function(r) r.Admin_UserID = name & "\Administrator" AndAlso r.Admin_AcctType = "User"))
        Assert.True(Has(ds.Admins, Function(r) r.Admin_UserID = "STANDIN\Domain Admins" AndAlso r.Admin_AcctType = "Group"))
        Assert.Equal(3, ds.Admins.Count)
        ' The expected BIOS date is a UTC time converted to local time, so the assertion holds in
        ' any time zone.
        Assert.Equal(New Date(2011, 9, 27, 0, 0, 0, DateTimeKind.Utc).ToLocalTime, ds.BIOS(0).BIOS_Date)
        Assert.Equal(4, ds.CPU(0).CPU_Count)
        Assert.True(Has(ds.Devices, Function(r) r.Device = "HID-compliant mouse" AndAlso r.Device_Driver = "C:\Windows\system32\drivers\mouhid.sys"))
        ' And evaluates both flags, so each of them must be True.
        Assert.True(ds.SOS(0).SmartCard And ds.SOS(0).SoundCard)
        Assert.True(Has(ds.Disks, Function(r) r.Disk_Desc = "ST3500418AS ATA Device" AndAlso r.Disk_SerialNumber = "9VMQ4ZKT"))
        Assert.Equal(476814, ds.SOS(0).Disk_Size)
        Assert.Equal(2, ds.Drives.Count)
        Assert.True(Has(ds.EventLogSettings, Function(r) r.EventSettings_Logfile = "System" AndAlso r.EventSettings_Retension = 7 AndAlso r.EventSettings_OldestEntry = New Date(2026, 12, 14, 7, 30, 5)))
        Assert.Equal(4096, ds.Memory(0).Memory)
        Assert.Equal(21.5, ds.Monitor(0).Monitor_Size)
        Assert.Equal("Dell OptiPlex 790", ds.SOS(0).PC_Model)
        Assert.Equal("Mouse", ds.Mouse(0).Mouse_Type)
        Assert.Equal("127.000.010.007", ds.SOS(0).IP_Address)
        ' The DNS name is compared in lower case with this machine's name.
        Assert.Equal(name.ToLower, ds.NetConfig(0).NetConfig_DNSName)
        ' The OS text is compared exactly, including the double space before SP.
        Assert.Equal("Windows 7 Professional  SP 1", ds.SOS(0).OS)
        Assert.Equal("Mini Tower", ds.PC(0).PC_ChassisType)
        Assert.Equal(3, ds.PC(0).PC_NumUsers)
        Assert.Equal(2, ds.Ports(0).Ports_USB)
        Assert.Equal("HP Deskjet 6940 series", ds.SOS(0).Printer)
        Assert.True(Has(ds.Processes, Function(r) r.Process = "explorer.exe" AndAlso r.Process_Owner = "jsmith"))
        Assert.True(Has(ds.Services, Function(r) r.Service = "Spooler" AndAlso r.Service_Status = "Running"))
        ' No system driver with a Disabled start mode is listed.
        Assert.False(Has(ds.SystemDrivers, Function(r) r.Driver_StartMode = "Disabled"))
        Assert.Equal("1920x1080", ds.Video(0).Video_Resolution)
    End Sub

    <Fact>
    Public Sub RemoteCollectionOfTheServerReadsItsSharesAndTheirPermissions()
        Dim ds As New BRAVONODataSet
        Using sp As New Snoop("SRV1", ds)
            sp.GetShares()
            sp.GetPermissions()
        End Using

        ' A remote PC's ID has the same form as the local one, name followed by MAC.
        Assert.Equal("SRV1(00:50:56:8A:10:08)", ds.SOS(0).ID)
        ' The descriptions are compared as an ordered sequence, so the order of the shares
        ' matters.
        Assert.Equal({"Public", "Data", "HPLaserJ"}, ds.Shares.Rows.Cast(Of BRAVONODataSet.SharesRow).Select(Function(r) r.Share_Desc))
        Assert.True(Has(ds.Permissions, Function(r) r.Perm_Target = "Data" AndAlso r.Perm_Name = "STANDIN\Domain Users" AndAlso r.Perm_Permission = "Change & Read"))
        Assert.True(Has(ds.Permissions, Function(r) r.Perm_Target = "Public" AndAlso r.Perm_Name = "Everyone" AndAlso r.Perm_Permission = "Read"))
        ' a printer share has no share security setting: Everyone, Full Control
        Assert.True(Has(ds.Permissions, Function(r) r.Perm_Target = "HPLaserJ" AndAlso r.Perm_Name = "Everyone" AndAlso r.Perm_Permission = "Full Control"))
    End Sub

    <Fact>
    Public Sub XPCollectionTakesTheOlderWindowsBranches()
        Dim ds As New BRAVONODataSet
        Using sp As New Snoop("XP1", ds)
            sp.GetBIOS()
            sp.GetCPU()
            sp.GetDisks()
            sp.GetEventLogSettings()
            sp.GetInstallVer()
            sp.GetModem()
            sp.GetMouse()
            sp.GetVideo()
        End Using

        ' The BIOS version expected here is the one the XP branch produces for XP1.
        Assert.Equal("Nvidia - 42302e31", ds.BIOS(0).BIOS_Version)
        ' no NumberOfCores: the processors are counted
        Assert.Equal(2, ds.CPU(0).CPU_Count)
        Assert.Equal("WD-WMAM9213041", ds.Disks(0).Disk_SerialNumber)
        ' 4294967295, never overwrite
        Assert.True(Has(ds.EventLogSettings, Function(r) r.EventSettings_Logfile = "Security" AndAlso r.EventSettings_Retension = -1))
        ' no WMI InstallDate: the Windows folder's date
        Assert.False(ds.SOS(0).IsInstall_DateNull)
        ' XP1 has exactly one modem row.
        Assert.Equal(1, ds.Modem.Count)
        Assert.Equal("Optical Sensor", ds.Mouse(0).Mouse_Type)
        Assert.Equal("nv4_disp.dll", ds.Video(0).Video_Driver)
    End Sub

    <Fact>
    Public Sub PCsAreFoundByNameOrAddressAndTheOthersFailAsTheCallersExpect()
        Dim ds As New BRAVONODataSet
        ' Constructing and disposing the Snoop, with no Get call, is enough to fill the SOS row.
        ' The address resolves to XP1.
        Using sp As New Snoop("127.0.10.9", ds)
        End Using
        Assert.Equal("XP1", ds.SOS(0).PC_Name)
        ' The constructor itself throws, so Dispose is never reached.
        Dim ex As COMException = Assert.Throws(Of COMException)(Sub() Call New Snoop("OLDPC1", New BRAVONODataSet).Dispose())
        ' VB reads the 8-digit hex literal as a negative Integer, which matches the Integer
        ' ErrorCode.
        Assert.Equal(&H800706BA, ex.ErrorCode)
        Assert.Throws(Of COMException)(Sub() Call New Snoop("127.0.99.99", New BRAVONODataSet).Dispose())
        Dim denied As ManagementException = Assert.Throws(Of ManagementException)(Sub() Call New Snoop("DENIED1", New BRAVONODataSet).Dispose())
        ' A PC that refuses the connection gives a ManagementException with AccessDenied rather
        ' than a COMException.
        Assert.Equal(ManagementStatus.AccessDenied, denied.ErrorCode)
    End Sub

End Class
