Imports System.Data
Imports System.Linq

' The target PC's files, read through the paths Misc.ConvUNC builds (C:\... for this PC, the stand-in
' WS7; \\PC\C$\... for a remote one) in the admin-share working folder that stubs/share.sh makes
' from stubs/network/<PC>/files. Each collection runs the Snoop methods in fmMain's order.
<Collection("StandIn")>
Public Class FilesTests

    Friend Shared Function Collect(ByVal pc As String, ByVal ParamArray jobs() As Action(Of Snoop)) As BRAVONODataSet
        Dim ds As New BRAVONODataSet
        Using sp As New Snoop(pc, ds)
            For Each job As Action(Of Snoop) In jobs
                job(sp)
            Next
        End Using
        Return ds
    End Function

    Private Shared Function Startup(ByVal ds As BRAVONODataSet, ByVal name As String) As BRAVONODataSet.StartupRow
        Return Rows(Of BRAVONODataSet.StartupRow)(ds.Startup).Single(Function(r) r.Startup_Name = name)
    End Function

    <Fact>
    Public Sub LocalProfilesStartupFoldersAndPSTs()
        Dim ds As BRAVONODataSet = Collect("", Sub(sp) sp.GetAdmins(), Sub(sp) sp.GetProfiles(), Sub(sp) sp.GetEmail(), Sub(sp) sp.GetStartup())
        ' Path.GetFileName does not split a Windows path here, so a profile is named by its path
        Dim jsmith As BRAVONODataSet.ProfilesRow = ds.Profiles.FindByID_ProfileProfile(ds.SOS(0).ID, "C:\Users\jsmith")
        Assert.Equal("C:\Users\jsmith", jsmith.Profile_Path)
        Assert.False(jsmith.IsProfile_LastLoadNull)
        Assert.Equal("C:\Program Files\Backup\remind.exe", Startup(ds, "Backup Reminder").Startup_Path)
        Assert.Equal("Common Startup", Startup(ds, "Backup Reminder").Startup_Location)
        Dim outlook As BRAVONODataSet.StartupRow = Startup(ds, "Outlook")
        ' rows of a profile name it in small letters (the key of Snoop's profile list)
        Assert.Equal("c:\users\jsmith", outlook.ID_Profile)
        Assert.Equal("C:\Program Files (x86)\Microsoft Office\Office15\OUTLOOK.EXE", outlook.Startup_Path)
        ' a batch file is shown with its size; desktop.ini is left out
        Assert.StartsWith("mapdrives.bat, Size=46, ModDate=", Startup(ds, "mapdrives").Startup_Path)
        Assert.DoesNotContain(Rows(Of BRAVONODataSet.StartupRow)(ds.Startup), Function(r) r.Startup_Name = "desktop")
        ' the PST's size in KB
        Assert.Equal(3.0, Rows(Of BRAVONODataSet.EmailRow)(ds.Email).Single().Email_PST_Size)
    End Sub

    <Fact>
    Public Sub RemoteProfilesAndStartupFoldersThroughTheAdminShare()
        Dim ds As BRAVONODataSet = Collect("SRV1", Sub(sp) sp.GetAdmins(), Sub(sp) sp.GetProfiles(), Sub(sp) sp.GetStartup())
        Assert.False(ds.Profiles.FindByID_ProfileProfile(ds.SOS(0).ID, "C:\Users\admin1").IsProfile_LastLoadNull)
        ' \\SRV1\C$\Users\admin1\Start Menu\Programs\Startup\Server Tools.lnk
        Dim tools As BRAVONODataSet.StartupRow = Startup(ds, "Server Tools")
        Assert.Equal("C:\Windows\system32\ServerManager.msc", tools.Startup_Path)
        Assert.Equal("c:\users\admin1", tools.ID_Profile)
        Assert.Equal("Users Startup", tools.Startup_Location)
        Assert.DoesNotContain(Rows(Of BRAVONODataSet.StartupRow)(ds.Startup), Function(r) r.Startup_Location = "Common Startup")
    End Sub

    <Fact>
    Public Sub AutoUpdateStateComesFromTheLastReportedEvent()
        ' lines with event 148 or no update id are passed over
        Dim ds As BRAVONODataSet = Collect("", Sub(sp) sp.GetAutoUpdate())
        Assert.Equal("AutomaticUpdates, Failure, Content Install", ds.AutoUpdate(0).AutoUpdate_State)
    End Sub

    <Fact>
    Public Sub QFEListsServicingPackagesFromVersion6On()
        Dim ds As BRAVONODataSet = Collect("", Sub(sp) sp.GetQFE())
        Assert.Equal("Component Update", ds.QFE.FindByID_QFEQFE(ds.SOS(0).ID, "KB2533552").QFE_Category)
        Assert.Equal("Driver Update", ds.QFE.FindByID_QFEQFE(ds.SOS(0).ID, "KB2685811").QFE_Category)
        Assert.Equal("2685811-Kernel_Mode_Driver_Framework", ds.QFE.FindByID_QFEQFE(ds.SOS(0).ID, "KB2685811").QFE_Description)
        ' an XP-era PC has no servicing store: its update rows come from the registry alone
        ds = Collect("XP1", Sub(sp) sp.GetQFE())
        Assert.DoesNotContain(Rows(Of BRAVONODataSet.QFERow)(ds.QFE), Function(r) r.QFE_Category = "Component Update" Or r.QFE_Category = "Driver Update")
    End Sub

    <Fact>
    Public Sub FileVersionsOfComponentsOfficeAndAntiVirus()
        Dim ds As BRAVONODataSet = Collect("", Sub(sp) sp.GetComponents(), Sub(sp) sp.GetSoftware(), Sub(sp) sp.GetSoftwareSummary(), Sub(sp) sp.GetVirusSummary())
        ' the version resource's text before the first space
        Assert.Equal("6.1.7601.17514", Rows(Of BRAVONODataSet.ComponentsRow)(ds.Components).Single(Function(r) r.Component_Name = "MDAC").Component_Version)
        Assert.Equal("11.0.9600.16428", ds.SOS(0).IE_Version)
        Assert.Equal("11.0.6300.803", ds.SOS(0).Virus_Version)
        ' Office 2003: major, WINWORD.EXE's build, then ONFILTER.DLL's build
        ds = Collect("XP1", Sub(sp) sp.GetComponents(), Sub(sp) sp.GetSoftware(), Sub(sp) sp.GetSoftwareSummary())
        Assert.Equal("2.81.3002.0", Rows(Of BRAVONODataSet.ComponentsRow)(ds.Components).Single(Function(r) r.Component_Name = "MDAC").Component_Version)
        Assert.Equal("11.5604.6361", ds.SOS(0).MSOffice_Version)
        ' no msadco.dll on SRV1: no MDAC row
        ds = Collect("SRV1", Sub(sp) sp.GetComponents())
        Assert.DoesNotContain(Rows(Of BRAVONODataSet.ComponentsRow)(ds.Components), Function(r) r.Component_Name = "MDAC")
    End Sub

    <Fact>
    Public Sub VirusListsTheLoggedDetections()
        Dim ds As BRAVONODataSet = Collect("", Sub(sp) sp.GetVirus())
        ' detections (type 5) and scan errors (type 14 with err=); the scan start is left out
        Assert.Equal({"EICAR Test String", "Trojan.Gen", "Scan could not open file C:\pagefile.sys err=32"}, Rows(Of BRAVONODataSet.VirusRow)(ds.Virus).Select(Function(r) r.Virus_Name).ToArray())
        Dim eicar As BRAVONODataSet.VirusRow = ds.Virus(0)
        Assert.Equal(New DateTime(2026, 12, 2, 10, 30, 5), eicar.Virus_Date)
        Assert.Equal("Quarantined", eicar.Virus_Action)
        Assert.Equal("jsmith", eicar.Virus_User)
        Assert.Equal("Left Alone", ds.Virus(1).Virus_Action)
        ' SRV1 has no anti-virus log folder
        ds = Collect("SRV1", Sub(sp) sp.GetVirus())
        Assert.Equal("Error: Can't locate log directory", Rows(Of BRAVONODataSet.VirusRow)(ds.Virus).Single().Virus_Name)
    End Sub

End Class
