Imports System.Runtime.InteropServices

' The domain jobs against the stand-in domain STANDIN (standin.local, stubs/network/directory):
' WS7, XP1 and OLDPC1 in OU=Workstations, SRV1 and DENIED1 (servers) in OU=Servers; OLDPC1's
' computer object has no operating system.
<Collection("StandIn")>
Public Class DomainTests

    ' Poll > by AD's list, as the form makes it from its inputs.
    Private Shared Function ByAD(ByVal domain As String, ByVal ou As String, ByVal filter As String, ByVal serversOnly As Boolean) As String()
        Using f As New fmPoll_byAD
            Box(Of TextBox)(f, "tbDomain").Text = domain
            Box(Of TextBox)(f, "tbOU").Text = ou
            Box(Of TextBox)(f, "tbFilter").Text = filter
            Box(Of CheckBox)(f, "cbServersOnly").Checked = serversOnly
            Return f.GetPCList()
        End Using
    End Function

    <Fact>
    Public Sub PollByNTDomainListsTheDomainsComputers()
        Using f As New fmPoll_byNT
            Box(Of TextBox)(f, "tbDomain").Text = "STANDIN"
            Box(Of TextBox)(f, "tbFilter").Text = ""
            Assert.Equal({"WS7", "XP1", "OLDPC1", "SRV1", "DENIED1"}, f.GetPCList())
        End Using
    End Sub

    <Fact>
    Public Sub PollByADListsTheComputersOfTheOU()
        Assert.Equal({"OLDPC1", "WS7", "XP1"}, ByAD("standin.local", "OU=Workstations,DC=standin,DC=local", "", False))
    End Sub

    <Fact>
    Public Sub ADNameFilterKeepsTheMatchingNames()
        Assert.Equal({"DENIED1", "OLDPC1", "SRV1", "XP1"}, ByAD("standin.local", "DC=standin,DC=local", "*1", False))
    End Sub

    <Fact>
    Public Sub ADServersOnlyKeepsServerSystems()
        ' a computer with no operating system recorded is no server
        Assert.Equal({"DENIED1", "SRV1"}, ByAD("standin.local", "DC=standin,DC=local", "", True))
    End Sub

    <Fact>
    Public Sub AnUnknownDomainGivesNoList()
        Using f As New fmPoll_byNT
            Box(Of TextBox)(f, "tbDomain").Text = "NODOMAIN"
            Assert.Throws(Of COMException)(Function() f.GetPCList())
        End Using
        Assert.Throws(Of COMException)(Function() ByAD("nodomain.local", "DC=nodomain,DC=local", "", False))
    End Sub

    <Fact>
    Public Sub AccountsOfADomainMemberAreItsUsers()
        Dim ds As New BRAVONODataSet
        Using sp As New Snoop("WS7", ds)
            sp.GetAccounts()
        End Using
        Dim names As New List(Of String)
        For Each a As BRAVONODataSet.AccountsRow In ds.Accounts
            names.Add(a.Account)
        Next
        Assert.Equal({"Administrator", "Guest", "support"}, names.ToArray)
        ' UserFlags 66083: disabled, no password required, password never expires
        Assert.True(ds.Accounts(1).Account_Disabled)
        Assert.False(ds.Accounts(1).Account_PwdRequired)
        Assert.False(ds.Accounts(1).Account_PwdExpires)
    End Sub

    <Fact>
    Public Sub PCOfADomainMemberShowsItsDirectoryNames()
        Dim ds As New BRAVONODataSet
        Using sp As New Snoop("SRV1", ds)
            sp.GetPC()
        End Using
        Assert.Equal("CN=SRV1,OU=Servers,DC=standin,DC=local", ds.PC(0).PC_ADPath)
        Assert.Equal("STANDIN", ds.PC(0).PC_DomainNameNB)
    End Sub

End Class
