Imports System.Threading.Tasks

' The poll jobs against the stand-in network: each form's list of PCs, and fmPoll_Base's run over
' a list (ping, Snoop, the database, the poll log at its level). WS7 answers ping on 127.0.10.7;
' OLDPC1 is a name that resolves to nothing and has no stand-in PC.
<Collection("StandIn")>
Public Class PollTests

    ' Polls the names as a user does with Poll > by List and returns the poll log (Nothing when
    ' none was written). The run is over when a message box gives the totals, on the form's own
    ' thread like all that the poll threads do to the form (Mono's drawing breaks when a poll thread
    ' draws); the box is closed as the user closes it. A later run of the same day appends to the log.
    Private Shared Function Poll(ByVal names As String, ByVal level As Integer, ByVal ping As Boolean, Optional ByVal sameDay As Boolean = False) As String
        Dim log As String = Path.Combine(Path.GetTempPath, "BRAVONO_poll_test.txt")
        If Not sameDay Then File.Delete(log)
        Using f As New fmPoll_byList
            f.Show()
            Box(Of TextBox)(f, "tbList").Text = names
            Box(Of TextBox)(f, "tbLogfile").Text = log
            Box(Of ComboBox)(f, "cmbLogLevel").SelectedIndex = level
            Box(Of CheckBox)(f, "cbPing").Checked = ping
            Dim totals As Form = Nothing, onPollThread As Boolean
            Dim t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   totals = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x IsNot f)
                                   If totals Is Nothing Then Return
                                   t.Stop()
                                   onPollThread = totals.InvokeRequired
                                   totals.BeginInvoke(New MethodInvoker(AddressOf totals.Close))
                               End Sub
            t.Start()
            Box(Of Button)(f, "bnStart").PerformClick()
            Dim timeout As Date = Now.AddMinutes(5)
            Do Until totals IsNot Nothing OrElse Now > timeout
                Application.DoEvents()
                Threading.Thread.Sleep(100)
            Loop
            t.Dispose()
            Assert.NotNull(totals)
            Assert.False(onPollThread, "the totals box was shown from a poll thread")
            Assert.Equal("Close", Box(Of Button)(f, "bnClose").Text)
        End Using
        If Not File.Exists(log) Then Return Nothing
        Return File.ReadAllText(log)
    End Function

    <Fact>
    Public Sub PollByListPollsThePCsThatAnswer()
        Dim log As String = Poll("WS7" & vbCrLf & "OLDPC1", 3, True)
        Assert.Matches("(?m) WS7$", log)
        Assert.Contains(" OLDPC1 Didn't answer a ping", log)
        Assert.Contains("Successfully scanned 1 out of 2 PCs", log)
        ' the saved choice not to ping is the one the form shows
        DatabaseTests.Settings("UsePingValidation") = False
        Using f As New fmPoll_byList
            Assert.False(Box(Of CheckBox)(f, "cbPing").Checked)
        End Using
        DatabaseTests.Settings.Reload()
    End Sub

    <Fact>
    Public Sub PollLogHoldsWhatItsLevelAsksFor()
        Assert.Null(Poll("OLDPC1", 0, False))
        Dim summary As String = Poll("OLDPC1", 1, False)
        Assert.Contains("Successfully scanned 0 out of 1 PCs", summary)
        Assert.DoesNotContain("OLDPC1", summary)
        Assert.Matches("(?m)^OLDPC1 Initialize Error: ", Poll("OLDPC1", 2, False))
        Dim earlier As String = Poll("OLDPC1", 3, False)
        Assert.Matches("(?m)^\S.* OLDPC1 Initialize Error: ", earlier)
        ' a later run that finds no PCs keeps the earlier runs' entries
        Assert.StartsWith(earlier, Poll("", 3, False, True))
        ' a canceled run polls no PC after its log counts them (192.0.2.x answers no ping, in a second)
        Dim log As String = Path.Combine(Path.GetTempPath, "BRAVONO_poll_test.txt")
        Using f As New fmPoll_byList
            f.Show()
            Box(Of TextBox)(f, "tbList").Text = String.Join(vbCrLf, Enumerable.Range(1, 40).Select(Function(n) "192.0.2." & n))
            Box(Of TextBox)(f, "tbLogfile").Text = log
            Box(Of ComboBox)(f, "cmbLogLevel").SelectedIndex = 1
            Box(Of CheckBox)(f, "cbPing").Checked = True
            Box(Of Button)(f, "bnStart").PerformClick()
            Threading.Thread.Sleep(2000)
            Box(Of Button)(f, "bnClose").PerformClick()
            Dim until As Date = Now.AddSeconds(4)
            Do While Now < until OrElse Box(Of Button)(f, "bnClose").Text <> "Close"
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            Loop
            Assert.EndsWith("Successfully scanned 0 out of " & Box(Of ProgressBar)(f, "pbCompleted").Value & " PCs" & vbCr & Environment.NewLine, File.ReadAllText(log))
        End Using
    End Sub

    <Fact>
    Public Sub PollByFileListsTheFilesNames()
        Dim list As String = Path.GetTempFileName
        File.WriteAllLines(list, {"; the stand-in PCs", "WS7", "", "OLDPC1"})
        Using f As New fmPoll_byFile
            Box(Of TextBox)(f, "tbFile").Text = list
            Assert.Equal({"WS7", "OLDPC1"}, f.GetPCList())
        End Using
        File.Delete(list)
    End Sub

    <Fact>
    Public Sub PollByIPListsTheRangeLessItsExclusions()
        Using f As New fmPoll_byIP
            Box(Of TextBox)(f, "tbInclude").Text = "127.0.10.7-127.0.10.10"
            Box(Of TextBox)(f, "tbExclude").Text = "127.0.10.9"
            ' made on another thread, so that a range grown to billions fails instead of hanging
            Dim list As Task(Of String()) = Task.Run(Function() f.GetPCList())
            Assert.True(list.Wait(10000), "the range did not expand to a few addresses")
            Assert.Equal({"127.0.10.7", "127.0.10.8", "127.0.10.10"}, list.Result)
            ' a PC polled by its address reaches its files as by name (\\127.0.10.8\C$\...)
            Dim ds As BRAVONODataSet = FilesTests.Collect(list.Result(1), Sub(sp) sp.GetAdmins(), Sub(sp) sp.GetProfiles())
            Assert.False(ds.Profiles.FindByID_ProfileProfile(ds.SOS(0).ID, "C:\Users\admin1").IsProfile_LastLoadNull)
        End Using
    End Sub

    <Fact>
    Public Sub PollByBrowseListsTheDomainsPCs()
        Using f As New fmPoll_byBrowse
            f.Show()
            Dim domain As ComboBox = Box(Of ComboBox)(f, "cmbDomain")
            Assert.Contains("STANDIN", domain.Items.Cast(Of String))
            domain.Text = "STANDIN"
            Box(Of TextBox)(f, "tbFilter").Text = ""
            Assert.Equal({"WS7", "XP1", "OLDPC1", "SRV1", "DENIED1"}, f.GetPCList())
        End Using
    End Sub

End Class
