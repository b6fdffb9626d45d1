Imports System.ComponentModel
Imports System.Data
Imports System.Linq
Imports System.Windows.Forms

' Scheduled tasks (Snoop.GetTasks: the task service of a version 6 PC, the legacy job interface of
' an older one) and the logged-on user, as fmMain collects them. The stand-in task service serves
' stubs/network/<PC>/tasks; its record of runs is tasks/runs.
<Collection("StandIn")>
Public Class TasksTests

    ''' <summary>
    ''' A new dataset for each call means a test sees only the rows that one GetTasks call adds. The
    ''' Snoop is disposed before the table is returned, and the rows stay usable after that. An
    ''' empty PC name collects this PC.
    ''' </summary>
    Private Shared Function Tasks(ByVal pc As String) As BRAVONODataSet.TasksDataTable
        Dim ds As New BRAVONODataSet
        Using sp As New Snoop(pc, ds)
            sp.GetTasks()
        End Using
        Return ds.Tasks
    End Function

    Private Shared Function Task(ByVal dt As BRAVONODataSet.TasksDataTable, ByVal name As String) As BRAVONODataSet.TasksRow
        ' Single throws when no row has the name or more than one does, so every lookup also
        ' checks that the task is listed exactly once.
        Return Rows(Of BRAVONODataSet.TasksRow)(dt).Single(Function(r) r.Task_JobName = name)
    End Function

    Private Shared Function At(ByVal iso As String) As String
        ' The expected start time is formatted with the current culture's short time pattern, so
        ' the assertions hold under any culture. For example, 19:00 becomes "At 7:00 PM" under
        ' en-US.
        Return "At " & CDate(iso).ToShortTimeString
    End Function

    <Fact>
    Public Sub TasksOfThisPCAndOfARemotePC()
        Dim dt As BRAVONODataSet.TasksDataTable = Tasks("")
        Dim backup As BRAVONODataSet.TasksRow = Task(dt, "\Backup Documents")
        Assert.Equal("Scheduled", backup.Task_State)
        ' The last run is compared as a local DateTime, seconds included.
        Assert.Equal(New DateTime(2026, 12, 14, 19, 0, 5), backup.Task_LastRun)
        Assert.Equal(0, backup.Task_LastResult)
        Assert.Equal("C:\Windows\System32\robocopy.exe ""C:\Users\jsmith\Documents"" \\SRV1\Home\jsmith /MIR", backup.Task_Command)
        Assert.Equal("STANDIN\jsmith", backup.Task_Account)
        Assert.Equal("Copies the documents folder to the file server", backup.Task_Comment)
        ' Only the start of the schedule text is pinned here. The part after " every " is left
        ' unchecked.
        Assert.StartsWith(At("2011-06-01T19:00:00") & " every ", backup.Task_Schedule)
        ' the tasks of subfolders follow with their full path; a hidden task is not listed
        Assert.Equal({"\Backup Documents", "\Inventory Upload", "\Sync Offline Files", "\Microsoft\Windows\Defrag\ScheduledDefrag", "\Reminders\Month End", "\Reminders\Timesheet"},
                     Rows(Of BRAVONODataSet.TasksRow)(dt).Select(Function(r) r.Task_JobName).ToArray())
        ' Task_ID numbers the rows from 0 in listing order. The hidden task leaves no gap in the
        ' numbers.
        Assert.Equal({0, 1, 2, 3, 4, 5}, Rows(Of BRAVONODataSet.TasksRow)(dt).Select(Function(r) r.Task_ID).ToArray())
        ' The same helper, run for SRV1, fills a separate dataset, so no rows of this PC are mixed
        ' in.
        dt = Tasks("SRV1")
        Assert.Equal("C:\Windows\system32\wbadmin.exe start backup -backupTarget:E: -include:D:\Shares -quiet", Task(dt, "\Nightly Share Backup").Task_Command)
        Assert.Equal("Administrators", Task(dt, "\Microsoft\Windows\Server Manager\ServerManager").Task_Account)
    End Sub

    <Fact>
    Public Sub EachTriggerKindIsDescribed()
        Dim dt As BRAVONODataSet.TasksDataTable = Tasks("")
        ' Each trigger adds one part, and the parts are joined with "; ". A trigger with no time
        ' detail, such as Boot, appears by its kind alone.
        Assert.Equal(At("2012-01-02T06:30:00") & " Daily, starting " & CDate("2012-01-02").ToShortDateString & " every 2 days; Boot", Task(dt, "\Inventory Upload").Task_Schedule)
        ' WeekdayName with FirstDayOfWeek.System counts from the system's first day of the week
        ' and abbreviates in the current culture, so the expected text follows the machine's
        ' settings.
        Assert.Equal(At("2011-01-05T01:00:00") & " First, Third " & WeekdayName(4, True, FirstDayOfWeek.System) & " of every month, starting " & CDate("2011-01-05").ToShortDateString,
                     Task(dt, "\Microsoft\Windows\Defrag\ScheduledDefrag").Task_Schedule)
        ' The months are abbreviated and joined with commas and no spaces, in the same way as the
        ' days "1,15".
        Assert.Equal(At("2012-01-01T08:00:00") & " on day 1,15 of " & String.Join(",", {1, 4, 7, 10}.Select(Function(m) MonthName(m, True))) & ", starting " & CDate("2012-01-01").ToShortDateString & "; Event",
                     Task(dt, "\Reminders\Month End").Task_Schedule)
        ' A one-time trigger gives "on" followed by its short date and no repeat text.
        Assert.Equal(At("2026-12-18T16:00:00") & " on " & CDate("2026-12-18").ToShortDateString & "; Login", Task(dt, "\Reminders\Timesheet").Task_Schedule)
        ' When no trigger has a start time, the text has no "At" prefix.
        Assert.Equal("Registration; Idle; Session", Task(dt, "\Sync Offline Files").Task_Schedule)
        ' the command of an Exec action; other kinds by name
        Assert.Equal("Message; Email", Task(dt, "\Reminders\Timesheet").Task_Command)
        ' An action that is not Exec appears by its kind name only.
        Assert.Equal("Handler", Task(dt, "\Sync Offline Files").Task_Command)
    End Sub

    <Fact>
    Public Sub StateAndResultOfATask()
        Dim dt As BRAVONODataSet.TasksDataTable = Tasks("")
        ' never run: no last run or result
        Dim defrag As BRAVONODataSet.TasksRow = Task(dt, "\Microsoft\Windows\Defrag\ScheduledDefrag")
        ' A task that has never run keeps its last run and last result null instead of holding
        ' zero values.
        Assert.Equal("Never Run", defrag.Task_Status)
        Assert.True(defrag.IsTask_LastRunNull)
        Assert.True(defrag.IsTask_LastResultNull)
        Assert.Equal("Disabled", Task(dt, "\Reminders\Timesheet").Task_State)
        ' a failed run: its result and the system's text for it
        Dim upload As BRAVONODataSet.TasksRow = Task(dt, "\Inventory Upload")
        Assert.Equal(1, upload.Task_LastResult)
        ' A nonzero result is described by the system message for that code. Building the expected
        ' text with Win32Exception(1) keeps the test independent of the system language.
        Assert.Equal(New Win32Exception(1).Message, upload.Task_Status)
        Assert.Equal("LocalSystem", upload.Task_Account)
    End Sub

    <Fact>
    Public Sub LegacyTaskServiceGivesAnErrorRowAndTheCollectionGoesOn()
        ' XP1 is version 5.1: the legacy job interface, which the stand-in COM runtime refuses
        Dim ds As New BRAVONODataSet
        Using sp As New Snoop("XP1", ds)
            sp.GetTasks()
            sp.GetVirus()
        End Using
        ' The refused legacy interface leaves one row with Task_ID -1 instead of letting GetTasks
        ' throw.
        Assert.Equal(-1, Rows(Of BRAVONODataSet.TasksRow)(ds.Tasks).Single().Task_ID)
        ' GetVirus on the same Snoop still fills its table, so the failed task collection does not
        ' stop the rest.
        Assert.Equal("Deleted", Rows(Of BRAVONODataSet.VirusRow)(ds.Virus).Single(Function(r) r.Virus_Name = "W32.Downadup.B").Virus_Action)
    End Sub

    <Fact>
    Public Sub CollectingThisPCRecordsTheLoggedOnUser()
        ' Do it with the Remote PC box empty, as the user starts it
        Using f As New fmMain
            f.Show()
            Dim worker As BackgroundWorker = CType(DatabaseTests.Field(f, "BackgroundWorker1"), BackgroundWorker)
            ' The collection runs on the BackgroundWorker, so the click returns before the
            ' collection is done.
            CType(DatabaseTests.Field(f, "tsbDoit"), ToolStripItem).PerformClick()
            ' The two-minute cap keeps a hung collection from blocking the run. If the cap is
            ' reached, the IsBusy assertion below fails.
            Dim until As DateTime = Now.AddMinutes(2)
            Do While worker.IsBusy And Now < until
                ' BackgroundWorker clears IsBusy only when its completion is posted back to this
                ' thread. Without DoEvents the message is never handled and the loop would run
                ' until the cap.
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
            Dim ds As BRAVONODataSet = CType(DatabaseTests.Field(f, "ds"), BRAVONODataSet)
            Assert.False(worker.IsBusy)
            ' Single requires exactly one login row for the run.
            Dim login As BRAVONODataSet.UserLoginRow = Rows(Of BRAVONODataSet.UserLoginRow)(ds.UserLogin).Single()
            Assert.Equal("STANDIN", login.AcctDomain)
            ' The account name is recorded in upper case, unlike the lowercase UserName stored in
            ' SOS.
            Assert.Equal("JSMITH", login.AcctName)
            ' With the Remote PC box empty, the row is stored under this machine's own name.
            Assert.Equal(Environment.MachineName, login.PCName)
        End Using
    End Sub

End Class
