' Reads the scheduled tasks of a local or remote machine into rows of a TasksDataTable, each row
' tagged with the caller's ID. GetTaskInfo drives the older scheduler through the COM interfaces
' declared at the bottom. For each work item it also calls GetExtStatus, which reads the exit code
' straight out of the item's job file. GetTaskInfoVista instead opens the TaskScheduler library
' and hands the root folder to DoFolder, which recurses through subfolders and shares one row
' counter by reference. Both paths fill the same columns and cut every text to its column's
' MaxLength.
Imports System.Globalization

Public Class ScheduledTasks
    ''' <summary>
    ''' GetTaskInfo compares these status results with what ITask.GetStatus reports. GetExtStatus
    ''' also treats SCHED_S_TASK_HAS_NOT_RUN as "no error" when it finds that value in a job file's
    ''' exit-code slot.
    ''' </summary>
    Private Const SCHED_S_TASK_READY As Integer = &H41300
    Private Const SCHED_S_TASK_RUNNING As Integer = &H41301
    Private Const SCHED_S_TASK_DISABLED As Integer = &H41302
    Private Const SCHED_S_TASK_HAS_NOT_RUN As Integer = &H41303
    Private Const SCHED_S_TASK_NOT_SCHEDULED As Integer = &H41305
    Private Const BUFSIZE As Integer = 4096

    ''' <summary>
    ''' Enumerates the work items on MachineName's scheduler and appends one row per item to dt.
    ''' Task_ID is numbered from 0. WinDir is used only to find the job files that GetExtStatus
    ''' reads. An exception from an unguarded COM call propagates out, and rows already added stay
    ''' in dt.
    ''' </summary>
    Public Sub GetTaskInfo(ByVal MachineName As String, ByVal ID As String, ByVal WinDir As String, ByVal dt As BRAVONODataSet.TasksDataTable)
        Dim ptrptr As IntPtr
        Dim task As ITask
        Dim TaskResult As Integer
        Dim td As BRAVONODataSet.TasksRow
        ' Parsing with en-US reads the month-first string built for Task_LastRun the same way
        ' whatever the thread culture is.
        Dim ci As System.Globalization.CultureInfo = New CultureInfo("en-US", True)
        Dim TaskClassId As New Guid("{148BD52A-A2AB-11CE-B11F-00AA00530503}")
        Dim ITaskId As New Guid("{148BD524-A2AB-11CE-B11F-00AA00530503}")
        Dim IWorkItemId As New Guid("{a6b952f0-a4b1-11d0-997d-00aa006887ec}")
        Dim sched As ITaskScheduler
        ' GetTypeFromCLSID yields a COM type for the scheduler class, and Activator.CreateInstance
        ' below creates the object that is cast to ITaskScheduler.
        Dim win32timer As Type = Type.GetTypeFromCLSID(TaskClassId, True)
        Dim schedut As IEnumWorkItems
        Dim FetchedItemCount As Integer
        Dim TaskNum As Integer
        Dim jobenum As Object
        Dim st As SYSTEMTIME
        Dim tc As Int16
        Dim TaskInfo As String
        Dim task_string As String
        Dim job_name As String
        Dim ExtStatus As String
        Dim i As Int16

        sched = CType(Activator.CreateInstance(win32timer), ITaskScheduler)
        ' Directory where the job files are looked up, built from MachineName and WinDir; it is
        ' used only to form the file name passed to GetExtStatus.
        Dim path As String = Misc.ConvUNC(MachineName, WinDir & "\tasks")
        ' The target is given with two leading backslashes, so a MachineName that already starts
        ' with backslashes would end up with four.
        sched.SetTargetComputer("\\" & MachineName)
        schedut = Nothing
        sched.Enum(schedut)
        TaskNum = 0
        jobenum = Nothing
        ' Next is asked for one name at a time and the loop runs while it returns 0 (S_OK).
        ' S_FALSE (1) at the end of the list, or any failure code, ends the loop, and the
        ' FetchedItemCount check also stops a success that fetched nothing.
        Do While (schedut.[Next](1, ptrptr, FetchedItemCount)) = 0
            If (FetchedItemCount = 0) Then Exit Do
            ' ptrptr points to an array of string pointers that the enumerator allocated; with one
            ' item requested, only the first slot is read, as a UTF-16 string.
            job_name = Runtime.InteropServices.Marshal.PtrToStringUni(System.Runtime.InteropServices.Marshal.ReadIntPtr(ptrptr))
            ' The name buffer is freed before the array that holds its pointer, because reading
            ' that pointer after freeing the array would touch released memory. Both blocks are
            ' COM task memory, hence FreeCoTaskMem.
            Runtime.InteropServices.Marshal.FreeCoTaskMem(System.Runtime.InteropServices.Marshal.ReadIntPtr(ptrptr))
            Runtime.InteropServices.Marshal.FreeCoTaskMem(ptrptr)
            ' Activate opens the named work item and asks for the ITask interface id; the returned
            ' object is cast to ITask on the next line.
            sched.Activate(job_name, ITaskId, jobenum)
            task = CType(jobenum, ITask)
            td = dt.NewTasksRow()
            td.ID_Tasks = ID
            td.Task_ID = TaskNum
            ' Replace removes every ".job" in the name, not only a trailing one, before the text
            ' is cut to the column length.
            td.Task_JobName = Left(job_name.Replace(".job", ""), dt.Task_JobNameColumn.MaxLength)
            task.GetStatus(TaskResult)
            ' Defaults come first: State "Scheduled" and an empty Status. Disabled changes only
            ' State, while not-run and running set only Status. Any other result, such as ready or
            ' not scheduled, keeps the defaults.
            td.Task_State = "Scheduled"
            td.Task_Status = ""
            If (TaskResult = SCHED_S_TASK_DISABLED) Then
                td.Task_State = "Disabled"
            ElseIf (TaskResult = SCHED_S_TASK_HAS_NOT_RUN) Then
                td.Task_Status = "Never Run"
            ElseIf (TaskResult = SCHED_S_TASK_RUNNING) Then
                td.Task_Status = "Running"
            End If
            ' Text from the job file wins when it is not empty; it replaces any status set above,
            ' so a stored nonzero exit code turns "Running" into the system message for that code.
            ExtStatus = GetExtStatus(path & "\" & job_name)
            If ExtStatus <> "" Then td.Task_Status = Left(ExtStatus, dt.Task_StatusColumn.MaxLength)
            task_string = ""
            task.GetComment(task_string)
            td.Task_Comment = Left(task_string, dt.Task_CommentColumn.MaxLength)
            task_string = ""
            ' The command is the application name plus the trimmed parameters after one space. For
            ' example, "app.exe" and " /x " become "app.exe /x", and empty parameters leave just
            ' the application name.
            task.GetApplicationName(task_string)
            TaskInfo = task_string
            task_string = ""
            task.GetParameters(task_string)
            If (task_string.Length > 0) Then
                TaskInfo = TaskInfo & " " & task_string.Trim()
            End If
            td.Task_Command = Left(TaskInfo, dt.Task_CommandColumn.MaxLength)
            ' Trigger strings are joined with "; " and no trailing separator, so triggers A and B
            ' give "A; B". A count of 0 skips the loop and stores an empty schedule.
            task.GetTriggerCount(tc)
            Dim strTrigger As New System.Text.StringBuilder
            For i = 0 To tc - 1
                task_string = ""
                task.GetTriggerString(i, task_string)
                strTrigger.Append(task_string)
                If i <> tc - 1 Then strTrigger.Append("; ")
            Next
            td.Task_Schedule = Left(strTrigger.ToString, dt.Task_ScheduleColumn.MaxLength)
            task.GetMostRecentRunTime(st)
            ' A year of 0 or less leaves Task_LastRun unset. Otherwise the fields are formatted as
            ' two-digit month and day, four-digit year, and 24-hour hour:minute (month 3 and
            ' minute 5 become "03" and "05"), then parsed with ci; seconds are dropped.
            If st.wYear > 0 Then td.Task_LastRun = DateTime.Parse(String.Format("{0:00}/{1:00}/{2} {3:00}:{4:00}", st.wMonth, st.wDay, st.wYear, st.wHour, st.wMinute), ci)
            ' If GetExitCode throws, TaskResult still holds the value GetStatus wrote, and that
            ' value is what Task_LastResult receives.
            Try
                task.GetExitCode(TaskResult)
            Catch
            End Try
            td.Task_LastResult = TaskResult
            task_string = ""
            ' An empty account string is stored as "SYSTEM" and the GoTo goes straight to adding
            ' the row. If the call throws, Task_Account stays unset but the row is still added.
            Try
                task.GetAccountInformation(task_string)
                If task_string = "" Then
                    td.Task_Account = "SYSTEM"
                    GoTo AddTask
                Else
                    td.Task_Account = Left(task_string, dt.Task_AccountColumn.MaxLength)
                End If
            Catch
            End Try
AddTask:
            dt.AddTasksRow(td)
            ' TaskNum advances only after a row is added, so Task_ID values run consecutively from
            ' 0 in enumeration order.
            TaskNum += 1
            Continue Do
        Loop
    End Sub

    ''' <summary>
    ''' Reads the start of a job file, walks its length-prefixed string entries, then reads a 32-bit
    ''' exit code behind them and turns a nonzero code into the system message text that
    ''' Win32Exception supplies. It returns "" when the code is 0 or SCHED_S_TASK_HAS_NOT_RUN. It
    ''' also returns "" when anything throws, such as a missing file or a read beyond the buffer
    ''' end.
    ''' </summary>
    Private Shared Function GetExtStatus(ByVal JobFile As String) As String
        Dim NumEntries As Integer
        Dim stringLength As Integer
        Dim result As ComponentModel.Win32Exception
        Dim curOffset As Integer
        Dim BytesRead As Integer
        Dim fs As IO.FileStream
        Dim ExitCode As Integer
        ' VB array bounds are inclusive, so this buffer holds BUFSIZE + 1 bytes, and it starts
        ' zero-filled.
        Dim Buffer(BUFSIZE) As Byte

        Try
            fs = IO.File.OpenRead(JobFile)
            ' A single Read call fills the buffer; bytes past BytesRead stay zero.
            BytesRead = fs.Read(Buffer, 0, BUFSIZE)
            fs.Close()

            NumEntries = 0
            curOffset = 70

            ' Read each string entry in the job file until we
            ' get to the parameter field 6 entries later.  It's
            ' ugly but I can't think of a better way.
            While curOffset < BytesRead
                ' The first two bytes of every entry in the job file
                ' contain the length of that string. This way you know
                ' where you'll find the size of the next string, and
                ' you can skip through the file entry by entry.
                stringLength = BitConverter.ToInt16(Buffer, curOffset)
                ' Each step moves past the 2-byte prefix plus two bytes per character; for
                ' example, a count of 10 read at offset 70 moves curOffset to 92.
                curOffset = curOffset + (stringLength * 2) + 2
                ' The loop leaves after the fifth entry. It stops earlier if the offset passes
                ' BytesRead, and the read below then sees zero bytes or throws past the buffer
                ' end.
                NumEntries = NumEntries + 1
                ' Parameter is the 6th field, therefore, NumEntries = 5
                If NumEntries > 4 Then Exit While
            End While

            ' We get a pointer to the last result bytes,
            ' except for the last word, and convert it to
            ' an Integer.
            ExitCode = BitConverter.ToInt32(Buffer, curOffset + 4)
            ' Zero and the not-run status both produce no text, so GetTaskInfo keeps the status it
            ' already set.
            If ExitCode <> 0 And ExitCode <> SCHED_S_TASK_HAS_NOT_RUN Then
                result = New ComponentModel.Win32Exception(ExitCode)
                Return result.Message
            End If
        Catch
        End Try

        Return ""

    End Function


    ''' <summary>
    ''' Connects a TaskScheduler service object to MachineName, or to the local machine when
    ''' MachineName is empty, and walks the folder tree from the root "\" through DoFolder. The
    ''' literal 0 passed to the ByRef counter is a temporary, so the final count does not come back
    ''' to the caller.
    ''' </summary>
    Public Sub GetTaskInfoVista(ByVal MachineName As String, ByVal ID As String, ByVal dt As BRAVONODataSet.TasksDataTable)
        Dim ts As New TaskScheduler.TaskScheduler
        If MachineName <> "" Then
            ts.Connect(MachineName)
        Else
            ts.Connect()
        End If
        Dim tf As TaskScheduler.ITaskFolder
        tf = ts.GetFolder("\")
        DoFolder(tf, ID, dt, 0)

    End Sub

    ''' <summary>
    ''' Adds a row for each task in the folder, then recurses into subfolders depth-first. cnt is
    ''' shared by reference, so numbering continues across folders: a root with 2 tasks gives 0 and
    ''' 1, and a first subfolder with 3 tasks gives 2, 3 and 4. obj must be an ITaskFolder, or
    ''' DirectCast throws InvalidCastException.
    ''' </summary>
    Public Sub DoFolder(ByVal obj As Object, ByVal ID As String, ByVal dt As BRAVONODataSet.TasksDataTable, ByRef cnt As Integer)
        Dim tc As TaskScheduler.IRegisteredTaskCollection
        Dim tf As TaskScheduler.ITaskFolder
        Dim tfc As TaskScheduler.ITaskFolderCollection
        Dim t As TaskScheduler.IRegisteredTask
        Dim a As TaskScheduler.IAction
        Dim td As BRAVONODataSet.TasksRow
        Dim Trigger As TaskScheduler.ITrigger
        Dim TriggerString As String, ActionString As String
        Dim df As TaskScheduler.ITaskFolder
        df = DirectCast(obj, TaskScheduler.ITaskFolder)
        ' GetTasks and GetFolders are called with 0, passing no flags.
        tc = df.GetTasks(0)
        For Each t In tc
            td = dt.NewTasksRow()
            td.ID_Tasks = ID
            td.Task_ID = cnt
            ' Unlike GetTaskInfo, the job name here is the task's full folder path.
            td.Task_JobName = Left(t.Path, dt.Task_JobNameColumn.MaxLength)
            td.Task_Comment = Left(t.Definition.RegistrationInfo.Description, dt.Task_CommentColumn.MaxLength)
            ' Queued, ready and running all map to "Scheduled"; running also sets Status
            ' "Running", which the last-run block below may overwrite. Any other state value
            ' leaves Task_State unset.
            Select Case t.State
                Case TaskScheduler._TASK_STATE.TASK_STATE_DISABLED
                    td.Task_State = "Disabled"
                Case TaskScheduler._TASK_STATE.TASK_STATE_QUEUED
                    td.Task_State = "Scheduled"
                Case TaskScheduler._TASK_STATE.TASK_STATE_READY
                    td.Task_State = "Scheduled"
                Case TaskScheduler._TASK_STATE.TASK_STATE_RUNNING
                    td.Task_State = "Scheduled"
                    td.Task_Status = "Running"
                Case TaskScheduler._TASK_STATE.TASK_STATE_UNKNOWN
                    td.Task_State = "Unknown"
            End Select
            ' A last-run year of 1970 or earlier counts as never run and overwrites any "Running".
            ' Otherwise the time and the raw result are stored, and a nonzero result also stores
            ' the message Win32Exception gives for it.
            If t.LastRunTime.Year > 1970 Then
                td.Task_LastRun = t.LastRunTime
                td.Task_LastResult = t.LastTaskResult
                If t.LastTaskResult <> 0 Then
                    Dim result = New ComponentModel.Win32Exception(t.LastTaskResult)
                    td.Task_Status = Left(result.Message, dt.Task_StatusColumn.MaxLength)
                End If
            Else
                td.Task_Status = "Never Run"
            End If
            ' When the principal's Id is "Author", its UserId is stored; any other Id is stored as
            ' it stands.
            If t.Definition.Principal.Id = "Author" Then
                td.Task_Account = Left(t.Definition.Principal.UserId, dt.Task_AccountColumn.MaxLength)
            Else
                td.Task_Account = Left(t.Definition.Principal.Id, dt.Task_AccountColumn.MaxLength)
            End If
            ' Each trigger appends a fragment ending in "; ", and afterwards Trim then
            ' TrimEnd(";") removes the last separator, so "Boot; Idle; " becomes "Boot; Idle".
            ' Unlisted trigger types add nothing, and with no fragments Task_Schedule stays unset.
            TriggerString = ""
            For Each Trigger In t.Definition.Triggers
                Select Case Trigger.Type
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_BOOT
                        TriggerString += "Boot; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_LOGON
                        TriggerString += "Login; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_EVENT
                        TriggerString += "Event; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_IDLE
                        TriggerString += "Idle; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_DAILY
                        Dim DailyTrig As TaskScheduler.IDailyTrigger
                        DailyTrig = DirectCast(Trigger, TaskScheduler.IDailyTrigger)
                        ' CDate parses StartBoundary with the current culture, so the time and
                        ' date texts follow local formats. An interval of 1 adds nothing, while 3
                        ' adds " every 3 days".
                        TriggerString += "At " & CDate(DailyTrig.StartBoundary).ToShortTimeString & " Daily, starting " & CDate(DailyTrig.StartBoundary).ToShortDateString
                        If DailyTrig.DaysInterval > 1 Then TriggerString += " every " & CStr(DailyTrig.DaysInterval) & " days"
                        TriggerString += "; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_MONTHLY
                        Dim MonthlyTrig As TaskScheduler.IMonthlyTrigger
                        MonthlyTrig = DirectCast(Trigger, TaskScheduler.IMonthlyTrigger)
                        TriggerString += "At " & CDate(MonthlyTrig.StartBoundary).ToShortTimeString
                        ' DaysOfMonth is a bitmask where bit i-1 stands for day i, so 5 (bits 0
                        ' and 2) gives " on day 1,3". 2^(i-1) reaches 2^30 for day 31, which still
                        ' fits in an Integer.
                        If MonthlyTrig.DaysOfMonth >= Integer.MaxValue Then
                            TriggerString += " every day"
                        Else
                            TriggerString += " on day "
                            For i As Integer = 1 To 31
                                Dim j As Integer = CInt(2 ^ (i - 1))
                                If (j And MonthlyTrig.DaysOfMonth) > 0 Then TriggerString += CStr(i) & ","
                            Next
                        End If
                        ' TrimEnd drops the comma after the last listed item; the same trim
                        ' follows each list below.
                        TriggerString = TriggerString.TrimEnd(",")
                        TriggerString += " of "
                        ' 4095 is the twelve low bits set, meaning every month. Otherwise bit i-1
                        ' stands for month i, written with the abbreviated MonthName, so 6 gives
                        ' "Feb,Mar" in English.
                        If MonthlyTrig.MonthsOfYear = 4095 Then
                            TriggerString += "every month"
                        Else
                            For i As Integer = 1 To 12
                                Dim j As Integer = CInt(2 ^ (i - 1))
                                If (j And MonthlyTrig.MonthsOfYear) > 0 Then TriggerString += MonthName(i, True) & ","
                            Next
                        End If
                        TriggerString = TriggerString.TrimEnd(",")
                        TriggerString += ", starting " & CDate(Trigger.StartBoundary).ToShortDateString & "; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_MONTHLYDOW
                        Dim MonthlyTrig As TaskScheduler.IMonthlyDOWTrigger
                        MonthlyTrig = DirectCast(Trigger, TaskScheduler.IMonthlyDOWTrigger)
                        TriggerString += "At " & CDate(MonthlyTrig.StartBoundary).ToShortTimeString
                        ' WeeksOfMonth bits 0 to 4 map to First through Last, and values of 15 or
                        ' more give " every". A value of 5 gives " First, Third" once the trailing
                        ' comma is trimmed.
                        If MonthlyTrig.WeeksOfMonth >= 15 Then
                            TriggerString += " every"
                        Else
                            For i As Integer = 1 To 5
                                Dim j As Integer = CInt(2 ^ (i - 1))
                                If (j And MonthlyTrig.WeeksOfMonth) > 0 Then
                                    Select Case i
                                        Case 1
                                            TriggerString += " First,"
                                        Case 2
                                            TriggerString += " Second,"
                                        Case 3
                                            TriggerString += " Third,"
                                        Case 4
                                            TriggerString += " Forth,"
                                        Case 5
                                            TriggerString += " Last,"
                                    End Select
                                End If
                            Next
                        End If
                        TriggerString = TriggerString.TrimEnd(",")
                        ' A DaysOfWeek below 127 can only have bits 0 to 6 set, so although the
                        ' loop runs to 12, WeekdayName only ever receives 1 to 7. A value of 10
                        ' (bits 1 and 3) gives " Mon, Wed".
                        If MonthlyTrig.DaysOfWeek >= 127 Then
                            TriggerString += " weekday"
                        Else
                            For i As Integer = 1 To 12
                                Dim j As Integer = CInt(2 ^ (i - 1))
                                ' WeekdayName is given FirstDayOfWeek.Sunday, so bit 0 names
                                ' Sunday whatever the system's first day of the week is.
                                If (j And MonthlyTrig.DaysOfWeek) > 0 Then TriggerString += " " & WeekdayName(i, True, FirstDayOfWeek.Sunday) & ","
                            Next
                        End If
                        TriggerString = TriggerString.TrimEnd(",")
                        TriggerString += " of "
                        ' Same month rule as the monthly case, except that here any value of 4095
                        ' or more counts as every month.
                        If MonthlyTrig.MonthsOfYear >= 4095 Then
                            TriggerString += "every month"
                        Else
                            For i As Integer = 1 To 12
                                Dim j As Integer = CInt(2 ^ (i - 1))
                                If (j And MonthlyTrig.MonthsOfYear) > 0 Then TriggerString += MonthName(i, True) & ","
                            Next
                        End If
                        TriggerString = TriggerString.TrimEnd(",")
                        TriggerString += ", starting " & CDate(Trigger.StartBoundary).ToShortDateString & "; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_WEEKLY
                        Dim WeeklyTrig As TaskScheduler.IWeeklyTrigger
                        WeeklyTrig = DirectCast(Trigger, TaskScheduler.IWeeklyTrigger)
                        ' The same bit rule as above applies, but days are listed without leading
                        ' spaces, so 10 gives "Mon,Wed" and 127 or more gives "weekday".
                        TriggerString += "At " & CDate(WeeklyTrig.StartBoundary).ToShortTimeString & " every "
                        If WeeklyTrig.DaysOfWeek >= 127 Then
                            TriggerString += "weekday"
                        Else
                            For i As Integer = 1 To 12
                                Dim j As Integer = CInt(2 ^ (i - 1))
                                If (j And WeeklyTrig.DaysOfWeek) > 0 Then TriggerString += WeekdayName(i, True, FirstDayOfWeek.Sunday) & ","
                            Next
                        End If
                        TriggerString = TriggerString.TrimEnd(",")
                        TriggerString += ", starting " & CDate(WeeklyTrig.StartBoundary).ToShortDateString & "; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_TIME
                        ' A one-time trigger shows both the time and the date of its
                        ' StartBoundary.
                        TriggerString += "At " & CDate(Trigger.StartBoundary).ToShortTimeString & " on " & CDate(Trigger.StartBoundary).ToShortDateString & "; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_REGISTRATION
                        TriggerString += "Registration; "
                    Case TaskScheduler._TASK_TRIGGER_TYPE2.TASK_TRIGGER_SESSION_STATE_CHANGE
                        TriggerString += "Session; "
                End Select
            Next
            If TriggerString <> "" Then
                td.Task_Schedule = Left(TriggerString.Trim.TrimEnd(";"), dt.Task_ScheduleColumn.MaxLength)
            End If
            ' Actions are joined with "; " and trimmed like triggers. Exec actions are read from
            ' the task's XML, and other types add a fixed word.
            ActionString = ""
            Dim ExecIndex As Integer = 0
            For Each a In t.Definition.Actions
                Select Case a.Type
                    Case TaskScheduler._TASK_ACTION_TYPE.TASK_ACTION_EXEC
                        ' The task XML is parsed again for each exec action, and with XmlResolver
                        ' set to Nothing no external resources are fetched while it loads.
                        Dim xd = New Xml.XmlDocument
                        xd.XmlResolver = Nothing
                        xd.LoadXml(t.Xml)
                        Dim xm = New Xml.XmlNamespaceManager(xd.NameTable)
                        xm.AddNamespace("tsk", "http://schemas.microsoft.com/windows/2004/02/mit/task")
                        ' The XPath "(//tsk:Exec)[n]" picks the n-th Exec element in document
                        ' order, counting from 1. ExecIndex counts exec actions only, so for
                        ' Email, Exec, Exec the lookups are [1] then [2]. A missing Command leaves
                        ' the text empty.
                        Dim mn = xd.SelectSingleNode("(//tsk:Exec)[" & CStr(ExecIndex + 1) & "]/tsk:Command", xm)
                        Dim s As String = ""
                        If Not IsNothing(mn) Then
                            ' InnerXml returns markup, so a character such as & appears escaped as
                            ' "&amp;" in the stored command.
                            s = mn.InnerXml
                        End If
                        mn = xd.SelectSingleNode("(//tsk:Exec)[" & CStr(ExecIndex + 1) & "]/tsk:Arguments", xm)
                        If Not IsNothing(mn) Then
                            s &= " " & mn.InnerXml
                        End If
                        ActionString &= s & "; "
                        ExecIndex += 1
                    Case TaskScheduler._TASK_ACTION_TYPE.TASK_ACTION_SEND_EMAIL
                        ActionString += "Email; "
                    Case TaskScheduler._TASK_ACTION_TYPE.TASK_ACTION_SHOW_MESSAGE
                        ActionString += "Message; "
                    Case TaskScheduler._TASK_ACTION_TYPE.TASK_ACTION_COM_HANDLER
                        ActionString += "Handler; "
                End Select
            Next
            If ActionString <> "" Then
                td.Task_Command = Left(ActionString.Trim.TrimEnd(";"), dt.Task_CommandColumn.MaxLength)
            End If
            dt.AddTasksRow(td)
            cnt += 1
        Next
        ' Subfolders are visited after all tasks of this folder, each with the same cnt so the
        ' numbering continues.
        tfc = df.GetFolders(0)
        For Each tf In tfc
            DoFolder(tf, ID, dt, cnt)
        Next
        Return
    End Sub


    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> Private Structure DAILY
        Public DaysInterval As Int16
    End Structure

    ''' <summary>
    ''' Explicit layout with every member at offset 0 overlays the four trigger layouts like a C
    ''' union, and its size is that of the largest member.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Explicit)> Private Structure TRIGGER_TYPE_UNION
        <Runtime.InteropServices.FieldOffset(0)> Public Daily As DAILY
        <Runtime.InteropServices.FieldOffset(0)> Public Weekly As WEEKLY
        <Runtime.InteropServices.FieldOffset(0)> Public MonthlyDate As MONTHLYDATE
        <Runtime.InteropServices.FieldOffset(0)> Public MonthlyDOW As MONTHLYDOW
    End Structure

    ''' <summary>
    ''' Field order and widths follow the native layout: a 32-bit day mask, then a 16-bit month
    ''' mask.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> Private Structure MONTHLYDATE
        Public rgfDays As Integer
        Public rgfMonths As Int16
    End Structure

    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> Private Structure MONTHLYDOW
        Public wWhichWeek As Int16
        Public rgfDaysOfTheWeek As Int16
        Public rgfMonths As Int16
    End Structure

    ''' <summary>
    ''' Eight 16-bit fields in native order. GetMostRecentRunTime fills them by reference, and
    ''' GetTaskInfo reads the year, month, day, hour and minute.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> Private Structure SYSTEMTIME
        Public wYear As Int16
        Public wMonth As Int16
        Public wDayOfWeek As Int16
        Public wDay As Int16
        Public wHour As Int16
        Public wMinute As Int16
        Public wSecond As Int16
        Public wMilliseconds As Int16
    End Structure

    ''' <summary>
    ''' Field order and widths define the native structure passed through ITaskTrigger, so changing
    ''' any one shifts every later field. cbTriggerSize carries the structure's byte size.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> Private Structure TASK_TRIGGER
        Public cbTriggerSize As Int16
        Public Reserved1 As Int16
        Public wBeginYear As Int16
        Public wBeginMonth As Int16
        Public wBeginDay As Int16
        Public wEndYear As Int16
        Public wEndMonth As Int16
        Public wEndDay As Int16
        Public wStartHour As Int16
        Public wStartMinute As Int16
        Public MinutesDuration As Integer
        Public MinutesInterval As Integer
        Public rgFlags As Integer
        Public TriggerType As TASK_TRIGGER_TYPE
        Public Type As TRIGGER_TYPE_UNION
        Public Reserved2 As Int16
        Public wRandomMinutesInterval As Int16
    End Structure

    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential)> Private Structure WEEKLY
        Public WeeksInterval As Int16
        Public rgfDaysOfTheWeek As Int16
    End Structure

    ''' <summary>
    ''' Each value is a single bit, so flags combine with Or; 8 is not used.
    ''' </summary>
    Private Enum TASK_FLAG
        TASK_FLAG_INTERACTIVE = 1
        TASK_FLAG_DELETE_WHEN_DONE = 2
        TASK_FLAG_DISABLED = 4
        TASK_FLAG_START_ONLY_IF_IDLE = 16
        TASK_FLAG_KILL_ON_IDLE_END = 32
        TASK_FLAG_DONT_START_IF_ON_BATTERIES = 64
        TASK_FLAG_KILL_IF_GOING_ON_BATTERIES = 128
        TASK_FLAG_RUN_ONLY_IF_DOCKED = 256
        TASK_FLAG_HIDDEN = 512
        TASK_FLAG_RUN_IF_CONNECTED_TO_INTERNET = 1024
        TASK_FLAG_RESTART_ON_IDLE_RESUME = 2048
        TASK_FLAG_SYSTEM_REQUIRED = 4096
        TASK_FLAG_RUN_ONLY_IF_LOGGED_ON = 8192
    End Enum

    ''' <summary>
    ''' The implicit values run from 0 to 7 in declaration order, so reordering the entries changes
    ''' their numbers.
    ''' </summary>
    Private Enum TASK_TRIGGER_TYPE
        TASK_TIME_TRIGGER_ONCE
        TASK_TIME_TRIGGER_DAILY
        TASK_TIME_TRIGGER_WEEKLY
        TASK_TIME_TRIGGER_MONTHLY
        TASK_TIME_TRIGGER_MONTHLYDOW
        TASK_EVENT_TRIGGER_ON_IDLE
        TASK_EVENT_TRIGGER_AT_SYSTEMSTART
        TASK_EVENT_TRIGGER_AT_LOGON
    End Enum


    ''' <summary>
    ''' In a ComImport IUnknown interface, calls go by vtable slot, not by name, so the methods must
    ''' stay in native order.
    ''' </summary>
    <Runtime.InteropServices.ComImport(), _
    Runtime.InteropServices.Guid("148BD528-A2AB-11CE-B11F-00AA00530503"), _
    Runtime.InteropServices.InterfaceType(Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)> _
    Private Interface IEnumWorkItems

        ''' <summary>
        ''' rgpwszNames receives a pointer to an array of string pointers that the caller frees, as
        ''' GetTaskInfo does.
        ''' </summary>
        Function [Next]( _
        ByVal celt As Integer, _
        ByRef rgpwszNames As IntPtr, _
        ByRef pceltFetched As Integer _
        ) As Integer

        Function Skip( _
        ByVal celt As Integer _
        ) As Integer

        Function Reset() As Integer

        Function Clone( _
        ByRef ppEnumWorkItems As IntPtr _
        ) As Integer

    End Interface

    ''' <summary>
    ''' Declares the work-item methods in native vtable order; ITask repeats them at its start.
    ''' </summary>
    <Runtime.InteropServices.ComImport(), _
    Runtime.InteropServices.Guid("a6b952f0-a4b1-11d0-997d-00aa006887ec"), _
    Runtime.InteropServices.InterfaceType(Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)> _
        Private Interface IScheduledWorkItem

        Function CreateTrigger( _
            ByRef piNewTrigger As Short, _
            ByRef ppTrigger As IntPtr) As Integer

        Function DeleteTrigger( _
            ByVal iTrigger As Short) As Integer

        Function GetTriggerCount( _
            ByRef plCount As Short) As Integer

        Function GetTrigger( _
            ByVal iTrigger As Short, _
            ByRef ppTrigger As IntPtr) As Integer

        ''' <summary>
        ''' The LPWStr ByRef parameter lets the marshaler convert the returned native string into a
        ''' String.
        ''' </summary>
        Function GetTriggerString( _
            ByVal iTrigger As Short, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> _
            ByRef ppwszTrigger As String) As Integer

        Function GetRunTimes( _
            ByVal pstBegin As SYSTEMTIME, _
            ByVal pstEnd As SYSTEMTIME, _
            ByRef pCount As Short, _
            ByVal rgstTaskTimes As IntPtr) As Integer

        Function GetNextRunTime( _
            ByVal pstNextRun As SYSTEMTIME) As Integer

        Function SetIdleWait( _
            ByVal wIdleMinutes As Short, _
            ByVal wDeadlineMinutes As Short) As Integer

        Function GetIdleWait( _
            ByRef pwIdleMinutes As Short, _
            ByRef pwDeadlineMinutes As Short) As Integer

        Function Run() As Integer

        Function Terminate() As Integer

        Function EditWorkItem( _
            ByVal hParent As IntPtr, _
            ByVal dwReserved As Integer) As Integer

        Function GetMostRecentRunTime( _
            ByRef pstLastRun As SYSTEMTIME) As Integer

        Function GetStatus( _
            ByRef phrStatus As Integer) As Integer

        Function GetExitCode( _
            ByRef pdwExitCode As Integer) As Integer

        Function SetComment( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszComment As String) As Integer

        Function GetComment( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszComment As String) As Integer

        Function SetCreator( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszCreator As String) As Integer

        Function GetCreator( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszCreator As String) As Integer

        Function SetWorkItemData( _
            ByVal cBytes As Short, _
            ByVal rgbData As IntPtr) As Integer

        Function GetWorkItemData( _
            ByRef pcBytes As Short, _
            ByRef ppBytes As IntPtr) As Integer

        Function SetErrorRetryCount( _
            ByVal wRetryCount As Short) As Integer

        Function GetErrorRetryCount( _
            ByRef pwRetryCount As Short) As Integer

        Function SetErrorRetryInterval( _
            ByVal wRetryInterval As Short) As Integer

        Function GetErrorRetryInterval( _
            ByRef pwRetryInterval As Short) As Integer

        Function SetFlags( _
            ByVal dwFlags As Integer) As Integer

        Function GetFlags( _
            ByRef pdwFlags As Integer) As Integer

        Function SetAccountInformation( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszAccountName As String, _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszPassword As String) As Integer

        Function GetAccountInformation( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszAccountName As String _
        ) As Integer

    End Interface

    ''' <summary>
    ''' It first redeclares every IScheduledWorkItem method in the same order, because a ComImport
    ''' interface gets no base vtable slots from .NET interface inheritance. The task-specific
    ''' methods follow from SetApplicationName onward.
    ''' </summary>
    <Runtime.InteropServices.ComImport(), _
    Runtime.InteropServices.Guid("148BD524-A2AB-11CE-B11F-00AA00530503"), _
    Runtime.InteropServices.InterfaceType(Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)> _
    Private Interface ITask

        Function CreateTrigger( _
        ByRef piNewTrigger As Short, _
        ByRef ppTrigger As IntPtr) As Integer

        Function DeleteTrigger( _
            ByVal iTrigger As Short) As Integer

        Function GetTriggerCount( _
            ByRef plCount As Short) As Integer

        Function GetTrigger( _
            ByVal iTrigger As Short, _
            ByRef ppTrigger As IntPtr) As Integer

        Function GetTriggerString( _
            ByVal iTrigger As Short, <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> _
            ByRef ppwszTrigger As String) As Integer

        Function GetRunTimes( _
            ByVal pstBegin As SYSTEMTIME, _
            ByVal pstEnd As SYSTEMTIME, _
            ByRef pCount As Short, _
            ByVal rgstTaskTimes As IntPtr) As Integer

        Function GetNextRunTime( _
            ByVal pstNextRun As SYSTEMTIME) As Integer

        Function SetIdleWait( _
            ByVal wIdleMinutes As Short, _
            ByVal wDeadlineMinutes As Short) As Integer

        Function GetIdleWait( _
            ByRef pwIdleMinutes As Short, _
            ByRef pwDeadlineMinutes As Short) As Integer

        Function Run() As Integer

        Function Terminate() As Integer

        Function EditWorkItem( _
            ByVal hParent As IntPtr, _
            ByVal dwReserved As Integer) As Integer

        Function GetMostRecentRunTime( _
            ByRef pstLastRun As SYSTEMTIME) As Integer

        Function GetStatus( _
            ByRef phrStatus As Integer) As Integer

        Function GetExitCode( _
            ByRef pdwExitCode As Integer) As Integer

        Function SetComment( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszComment As String) As Integer

        Function GetComment( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszComment As String) As Integer

        Function SetCreator( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszCreator As String) As Integer

        Function GetCreator( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszCreator As String) As Integer

        Function SetWorkItemData( _
            ByVal cBytes As Short, _
            ByVal rgbData As IntPtr) As Integer

        Function GetWorkItemData( _
            ByRef pcBytes As Short, _
            ByRef ppBytes As IntPtr) As Integer

        Function SetErrorRetryCount( _
            ByVal wRetryCount As Short) As Integer

        Function GetErrorRetryCount( _
            ByRef pwRetryCount As Short) As Integer

        Function SetErrorRetryInterval( _
            ByVal wRetryInterval As Short) As Integer

        Function GetErrorRetryInterval( _
            ByRef pwRetryInterval As Short) As Integer

        Function SetFlags( _
            ByVal dwFlags As Integer) As Integer

        Function GetFlags( _
            ByRef pdwFlags As Integer) As Integer

        Function SetAccountInformation( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszAccountName As String, _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszPassword As String) As Integer

        Function GetAccountInformation( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszAccountName As String _
        ) As Integer

        Function SetApplicationName( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszApplicationName As String _
        ) As Integer

        Function GetApplicationName( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszApplicationName As String _
        ) As Integer

        Function SetParameter( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszParameters As String _
        ) As Integer

        Function GetParameters( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszParameters As String _
        ) As Integer

        Function SetWorkingDirectory( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszWorkingDirectory As String _
        ) As Integer

        Function GetWorkingDirectory( _
            ByVal ppwszWorkingDirectory As String _
        ) As Integer

        Function SetPriority( _
            ByVal dwPriority As Integer _
        ) As Integer

        Function GetPriority( _
            ByRef pdwPriority As Integer _
        ) As Integer

        Function SetTaskFlags( _
            ByVal dwFlags As Integer _
        ) As Integer

        Function GetTaskFlags( _
            ByRef pdwFlags As Integer _
        ) As Integer

        Function SetMaxRunTime( _
            ByVal dwMaxRunTime As Integer _
        ) As Integer

        Function GetMaxRunTime( _
            ByRef pdwMaxRunTime As Integer _
        ) As Integer

    End Interface

    ''' <summary>
    ''' Enum returns its enumerator as an interface, and Activate returns the requested interface as
    ''' an IUnknown Object for the caller to cast.
    ''' </summary>
    <Runtime.InteropServices.ComImport(), _
    Runtime.InteropServices.Guid("148BD527-A2AB-11CE-B11F-00AA00530503"), _
    Runtime.InteropServices.InterfaceType(Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)> _
    Private Interface ITaskScheduler

        Function SetTargetComputer( _
        <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> _
            ByVal pwszComputer As String) As Integer

        Function GetTargetComputer( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByRef ppwszComputer As String) As Integer

        Function [Enum]( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.Interface)> ByRef ppEnumTasks As IEnumWorkItems) As Integer

        ''' <summary>
        ''' riid is ByRef so the GUID is passed by pointer, as a COM interface id is expected.
        ''' </summary>
        Function Activate( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszName As String, _
            ByRef riid As Guid, _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.IUnknown)> ByRef ppunk As Object) As Integer

        Function Delete( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszName As String) As Integer

        Function NewWorkItem( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszTaskName As String, _
            ByVal rclsid As IntPtr, _
            ByVal riid As Guid, _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.IUnknown)> ByRef ppunk As IntPtr) As Integer

        Function AddWorkItem( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszTaskName As String, _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.Interface)> ByRef pWorkItem As IScheduledWorkItem) As Integer

        Function IfOfType( _
            <Runtime.InteropServices.MarshalAs(Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal pwszName As String, _
            ByVal riid As Guid) As Integer

    End Interface

    ''' <summary>
    ''' SetTrigger and GetTrigger pass TASK_TRIGGER by reference, and GetTriggerString here returns
    ''' a raw IntPtr, unlike the String-typed method on ITask.
    ''' </summary>
    <Runtime.InteropServices.ComImport(), _
    Runtime.InteropServices.Guid("148BD52B-A2AB-11CE-B11F-00AA00530503"), _
    Runtime.InteropServices.InterfaceType(Runtime.InteropServices.ComInterfaceType.InterfaceIsIUnknown)> _
    Private Interface ITaskTrigger

        Function SetTrigger(ByRef pTrigger As TASK_TRIGGER) As Integer

        Function GetTrigger(ByRef pTrigger As TASK_TRIGGER) As Integer

        Function GetTriggerString( _
            ByRef ppwszTrigger As IntPtr) As Integer

    End Interface

End Class
