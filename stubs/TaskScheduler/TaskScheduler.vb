' Stands in for the Task Scheduler 2.0 interop library (taskschd.dll, namespace TaskScheduler): the
' members ScheduledTasks.GetTaskInfoVista and DoFolder call. Connect reaches a stand-in PC of
' $BRAVONO_NETWORK (no name, ".", "localhost" or this machine's name: the PC named in `local`); a
' name with no folder fails as an unreachable task service does, a PC whose folder holds `refuse`
' as one that denies access. Its task folders are <PC>/tasks/**: each <name>.xml is a task in the
' Task Scheduler XML schema, its folder below tasks/ the task folder. What the service records of
' runs is <PC>/tasks/runs, one line a task: path, last run time (yyyy-MM-dd HH:mm:ss), last result
' (0x hex), optionally "running", tab separated. A task with no line has never run.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Xml

Namespace TaskScheduler

    Public Enum _TASK_STATE
        TASK_STATE_UNKNOWN = 0
        TASK_STATE_DISABLED = 1
        TASK_STATE_QUEUED = 2
        TASK_STATE_READY = 3
        TASK_STATE_RUNNING = 4
    End Enum

    Public Enum _TASK_TRIGGER_TYPE2
        TASK_TRIGGER_EVENT = 0
        TASK_TRIGGER_TIME = 1
        TASK_TRIGGER_DAILY = 2
        TASK_TRIGGER_WEEKLY = 3
        TASK_TRIGGER_MONTHLY = 4
        TASK_TRIGGER_MONTHLYDOW = 5
        TASK_TRIGGER_IDLE = 6
        TASK_TRIGGER_REGISTRATION = 7
        TASK_TRIGGER_BOOT = 8
        TASK_TRIGGER_LOGON = 9
        TASK_TRIGGER_SESSION_STATE_CHANGE = 11
    End Enum

    Public Enum _TASK_ACTION_TYPE
        TASK_ACTION_EXEC = 0
        TASK_ACTION_COM_HANDLER = 5
        TASK_ACTION_SEND_EMAIL = 6
        TASK_ACTION_SHOW_MESSAGE = 7
    End Enum

    Public Class TaskScheduler
        Private PCDir As String

        ''' <summary>
        ''' Only the server name is taken here. The real Connect also accepts a user, domain and
        ''' password, and can fail on a logon.
        ''' </summary>
        Public Sub Connect(Optional ByVal serverName As Object = Nothing)
            Dim net As String = Environment.GetEnvironmentVariable("BRAVONO_NETWORK")
            Dim name As String = CStr(serverName)
            If net = "" OrElse Not Directory.Exists(net) Then Throw Unreachable()
            If name = "" Or name = "." Or String.Compare(name, "localhost", True) = 0 Or String.Compare(name, Environment.MachineName, True) = 0 Then
                name = File.ReadAllText(Path.Combine(net, "local")).Trim
            End If
            PCDir = Nothing
            For Each d As String In Directory.GetDirectories(net)
                If String.Compare(Path.GetFileName(d), name, True) = 0 Then PCDir = d
            Next
            If PCDir Is Nothing Then Throw Unreachable()
            If File.Exists(Path.Combine(PCDir, "refuse")) Then Throw New UnauthorizedAccessException("Access is denied. (Exception from HRESULT: 0x80070005 (E_ACCESSDENIED))")
        End Sub

        Private Shared Function Unreachable() As Exception
            Return New COMException("The RPC server is unavailable. (Exception from HRESULT: 0x800706BA)", &H800706BA)
        End Function

        Public Function GetFolder(ByVal folderPath As String) As ITaskFolder
            Dim runs As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase)
            Dim runsFile As String = Path.Combine(PCDir, "tasks", "runs")
            If File.Exists(runsFile) Then
                For Each line As String In File.ReadAllLines(runsFile)
                    If line <> "" Then runs(line.Split(ControlChars.Tab)(0)) = line.Split(ControlChars.Tab)
                Next
            End If
            Dim rel As String = folderPath.Trim("\"c)
            ' A folder path that does not exist still gives a folder here, one with no tasks and
            ' no subfolders, whereas the Task Scheduler service raises a file-not-found error.
            Return New ITaskFolder(Path.Combine(PCDir, "tasks", rel.Replace("\"c, "/"c)), "\" & rel, runs)
        End Function
    End Class

    Public Class ITaskFolder
        Private Dir As String, FolderPath As String, Runs As Dictionary(Of String, String())

        Friend Sub New(ByVal d As String, ByVal p As String, ByVal r As Dictionary(Of String, String()))
            Dir = d : FolderPath = p : Runs = r
        End Sub

        ' Flag 1 (TASK_ENUM_HIDDEN) lists hidden tasks too.
        Public Function GetTasks(ByVal flags As Integer) As IRegisteredTaskCollection
            Dim tasks As New IRegisteredTaskCollection
            If Directory.Exists(Dir) Then
                Dim files() As String = Directory.GetFiles(Dir, "*.xml")
                Array.Sort(files, StringComparer.OrdinalIgnoreCase)
                For Each f As String In files
                    Dim t As New IRegisteredTask(f, FolderPath.TrimEnd("\"c) & "\" & Path.GetFileNameWithoutExtension(f), Runs)
                    If (flags And 1) = 1 OrElse Not t.Hidden Then tasks.Add(t)
                Next
            End If
            Return tasks
        End Function

        Public Function GetFolders(ByVal flags As Integer) As ITaskFolderCollection
            Dim folders As New ITaskFolderCollection
            If Directory.Exists(Dir) Then
                Dim dirs() As String = Directory.GetDirectories(Dir)
                Array.Sort(dirs, StringComparer.OrdinalIgnoreCase)
                For Each d As String In dirs
                    folders.Add(New ITaskFolder(d, FolderPath.TrimEnd("\"c) & "\" & Path.GetFileName(d), Runs))
                Next
            End If
            Return folders
        End Function
    End Class

    Public Class IRegisteredTaskCollection
        Inherits List(Of IRegisteredTask)
    End Class

    Public Class ITaskFolderCollection
        Inherits List(Of ITaskFolder)
    End Class

    Public Class IRegisteredTask
        Public ReadOnly Path As String
        Public ReadOnly Xml As String
        Public ReadOnly Definition As New ITaskDefinition
        ''' <summary>
        ''' State here is only ever Ready, Disabled or Running, taken from the XML's Enabled setting
        ''' and the runs file. The real service can also report Queued.
        ''' </summary>
        Public ReadOnly State As _TASK_STATE = _TASK_STATE.TASK_STATE_READY
        ' A task that has never run: the COM date zero and SCHED_S_TASK_HAS_NOT_RUN.
        Public ReadOnly LastRunTime As Date = #12/30/1899#
        Public ReadOnly LastTaskResult As Integer = &H41303
        Friend ReadOnly Hidden As Boolean

        Friend Sub New(ByVal file As String, ByVal taskPath As String, ByVal runs As Dictionary(Of String, String()))
            Path = taskPath
            Xml = IO.File.ReadAllText(file)
            Dim doc As New XmlDocument
            doc.LoadXml(Xml)
            Dim ns As New XmlNamespaceManager(doc.NameTable)
            ns.AddNamespace("t", "http://schemas.microsoft.com/windows/2004/02/mit/task")
            Definition.RegistrationInfo.Description = Text(doc, "//t:RegistrationInfo/t:Description", ns)
            Dim p As XmlElement = CType(doc.SelectSingleNode("//t:Principals/t:Principal", ns), XmlElement)
            If p IsNot Nothing Then
                Definition.Principal.Id = p.GetAttribute("id")
                Definition.Principal.UserId = Text(p, "t:UserId", ns)
            End If
            For Each e As XmlElement In doc.SelectNodes("//t:Triggers/*", ns)
                Dim tr As ITrigger
                Dim sched As XmlElement = CType(e.SelectSingleNode("t:*[starts-with(local-name(),'ScheduleBy')]", ns), XmlElement)
                Select Case If(sched Is Nothing, e.LocalName, sched.LocalName)
                    Case "ScheduleByDay"
                        tr = New IDailyTrigger With {.DaysInterval = CShort(Text(sched, "t:DaysInterval", ns, "1"))}
                    Case "ScheduleByWeek"
                        tr = New IWeeklyTrigger With {.DaysOfWeek = CShort(Bits(sched, "t:DaysOfWeek/*", ns))}
                    Case "ScheduleByMonth"
                        ' A Day of Last sets 0x10 in DaysOfMonth here, the same bit as day 5. The
                        ' real IMonthlyTrigger leaves it out of DaysOfMonth and reports it through
                        ' RunOnLastDayOfMonth instead.
                        tr = New IMonthlyTrigger With {.DaysOfMonth = Bits(sched, "t:DaysOfMonth/t:Day", ns), .MonthsOfYear = CShort(Bits(sched, "t:Months/*", ns))}
                    Case "ScheduleByMonthDayOfWeek"
                        tr = New IMonthlyDOWTrigger With {.WeeksOfMonth = CShort(Bits(sched, "t:Weeks/t:Week", ns)), .DaysOfWeek = CShort(Bits(sched, "t:DaysOfWeek/*", ns)), .MonthsOfYear = CShort(Bits(sched, "t:Months/*", ns))}
                    Case Else
                        Dim kinds() As String = {"EventTrigger", "TimeTrigger", "", "", "", "", "IdleTrigger", "RegistrationTrigger", "BootTrigger", "LogonTrigger", "", "SessionStateChangeTrigger"}
                        tr = New ITrigger With {.Type = CType(Array.IndexOf(kinds, e.LocalName), _TASK_TRIGGER_TYPE2)}
                End Select
                tr.StartBoundary = Text(e, "t:StartBoundary", ns)
                Definition.Triggers.Add(tr)
            Next
            For Each e As XmlElement In doc.SelectNodes("//t:Actions/*", ns)
                Dim kinds() As String = {"Exec", "", "", "", "", "ComHandler", "SendEmail", "ShowMessage"}
                Definition.Actions.Add(New IAction With {.Type = CType(Array.IndexOf(kinds, e.LocalName), _TASK_ACTION_TYPE)})
            Next
            Hidden = Text(doc, "//t:Settings/t:Hidden", ns) = "true"
            If Text(doc, "//t:Settings/t:Enabled", ns) = "false" Then State = _TASK_STATE.TASK_STATE_DISABLED
            If runs.ContainsKey(taskPath) Then
                Dim r() As String = runs(taskPath)
                LastRunTime = Date.ParseExact(r(1), "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                LastTaskResult = Convert.ToInt32(r(2), 16)
                If r.Length > 3 AndAlso r(3) = "running" Then State = _TASK_STATE.TASK_STATE_RUNNING
            End If
        End Sub

        Private Shared Function Text(ByVal n As XmlNode, ByVal xpath As String, ByVal ns As XmlNamespaceManager, Optional ByVal absent As String = "") As String
            Dim e As XmlNode = n.SelectSingleNode(xpath, ns)
            Return If(e Is Nothing, absent, e.InnerText.Trim)
        End Function

        ' The bit of each listed day of the month (1 is bit 0), week (1 is bit 0, Last is 0x10), day of
        ' the week (Sunday is bit 0) or month (January is bit 0).
        Private Shared Function Bits(ByVal n As XmlNode, ByVal xpath As String, ByVal ns As XmlNamespaceManager) As Integer
            Dim names() As String = {"Sunday", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday"}
            Dim months() As String = {"January", "February", "March", "April", "May", "June", "July", "August", "September", "October", "November", "December"}
            Dim mask As Integer = 0
            For Each e As XmlNode In n.SelectNodes(xpath, ns)
                Dim v As String = If(e.InnerText.Trim = "", e.LocalName, e.InnerText.Trim)
                If v = "Last" Then
                    mask = mask Or &H10
                ElseIf IsNumeric(v) Then
                    mask = mask Or (1 << (CInt(v) - 1))
                ElseIf Array.IndexOf(names, v) >= 0 Then
                    mask = mask Or (1 << Array.IndexOf(names, v))
                Else
                    mask = mask Or (1 << Array.IndexOf(months, v))
                End If
            Next
            Return mask
        End Function
    End Class

    Public Class ITaskDefinition
        Public ReadOnly RegistrationInfo As New IRegistrationInfo
        Public ReadOnly Principal As New IPrincipal
        Public ReadOnly Triggers As New ITriggerCollection
        Public ReadOnly Actions As New IActionCollection
    End Class

    Public Class IRegistrationInfo
        Public Description As String
    End Class

    Public Class IPrincipal
        Public Id As String = ""
        Public UserId As String = ""
    End Class

    Public Class ITriggerCollection
        Inherits List(Of ITrigger)
    End Class

    Public Class IActionCollection
        Inherits List(Of IAction)
    End Class

    Public Class ITrigger
        Public Type As _TASK_TRIGGER_TYPE2
        Public StartBoundary As String
    End Class

    Public Class IDailyTrigger
        Inherits ITrigger
        Public DaysInterval As Short
        Public Sub New()
            Type = _TASK_TRIGGER_TYPE2.TASK_TRIGGER_DAILY
        End Sub
    End Class

    Public Class IWeeklyTrigger
        Inherits ITrigger
        Public DaysOfWeek As Short
        Public Sub New()
            Type = _TASK_TRIGGER_TYPE2.TASK_TRIGGER_WEEKLY
        End Sub
    End Class

    Public Class IMonthlyTrigger
        Inherits ITrigger
        Public DaysOfMonth As Integer
        Public MonthsOfYear As Short
        Public Sub New()
            Type = _TASK_TRIGGER_TYPE2.TASK_TRIGGER_MONTHLY
        End Sub
    End Class

    Public Class IMonthlyDOWTrigger
        Inherits ITrigger
        Public WeeksOfMonth As Short
        Public DaysOfWeek As Short
        Public MonthsOfYear As Short
        Public Sub New()
            Type = _TASK_TRIGGER_TYPE2.TASK_TRIGGER_MONTHLYDOW
        End Sub
    End Class

    Public Class IAction
        Public Type As _TASK_ACTION_TYPE
    End Class

End Namespace
