Imports System.Threading
Public Class fmPoll_Base
    Dim maxThreads As Integer
    Dim portThreads As Integer
    Dim PollTimeOut As Integer
    Dim ListCount As Integer
    Dim TotalCount As Integer
    Dim SuccessCount As Integer
    Dim PingValidation As Boolean
    Dim sWatch As New Stopwatch
    Dim tw As System.IO.TextWriter
    Dim fs As System.IO.FileStream
    Dim PollLogLevel As PollLogLevels
    Dim LogExisted As Boolean
    Private Enum PollLogLevels
        None = 0
        Summary = 1
        Errors = 2
        Full = 3
    End Enum

    'For use with the background thread... these variables will contain the name of the PC,
    ' a wait handle, and a reference to access the calling form
    Private Class bgPackage
        Public waitHandle As AutoResetEvent
        Public RemotePC As String
        Public Winform As fmPoll_Base
    End Class

    ' Mono scales all the controls each time AutoScaleDimensions is set, so a derived form's designer would
    ' scale this form's controls a second time: on Mono the layout is held until Load, to scale them once.
    Private Shared ReadOnly OnMono As Boolean = Type.GetType("Mono.Runtime") IsNot Nothing

    ' Mono's drawing library corrupts its memory when a poll thread draws a control while the form's own
    ' thread paints: what the poll threads do to the form is queued to the form's thread. A form
    ' already closed has no thread to queue to, and its controls draw nothing.
    Private Sub OnFormThread(ByVal action As MethodInvoker)
        Try
            If IsHandleCreated Then BeginInvoke(action) Else action()
        Catch ex As InvalidOperationException
        End Try
    End Sub

    Public Sub New()
        If OnMono Then Me.SuspendLayout()
        InitializeComponent()
    End Sub

    Private Sub fmPoll_Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If OnMono Then Me.ResumeLayout(False)
        'Limit the pool size to the maximum number of concurrent threads
        System.Threading.ThreadPool.GetMaxThreads(maxThreads, portThreads)
        ' The pool-size choice is limited to the pool's current maximum, read above.
        nudPoolSize.Maximum = maxThreads
        nudPoolSize.Minimum = Environment.ProcessorCount

        'Calculate what a reasonable value would be for the log file
        tbLogfile.Text = Environment.ExpandEnvironmentVariables(My.Settings.PollLogDirectory).TrimEnd("\"c) & "\BRAVONO_" & Now().ToString("yyyyMMdd") & ".txt"
    End Sub
    Private Sub bnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnClose.Click
        BackgroundWorker1.CancelAsync()
        ' CancelAsync only sets CancellationPending. DoWork sees it before its next wait.
        If BackgroundWorker1.IsBusy Then Exit Sub
        System.Threading.Thread.Sleep(500)
        Me.Close()
    End Sub
    Private Sub bnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnStart.Click

        'Initialize variables
        pbStarted.Value = 0
        pbCompleted.Value = 0
        sWatch.Reset()
        ' Items are listed in enum order 0–3. With no selection the index is -1, which is not
        ' above None, so no log file is opened.
        PollLogLevel = CType(cmbLogLevel.SelectedIndex, PollLogLevels)
        PollTimeOut = nudPollTimeout.Value
        PingValidation = cbPing.Checked
        tw = Nothing
        fs = Nothing

        'Setup the log file
        If tbLogfile.Text <> "" And PollLogLevel > PollLogLevels.None Then
            Try
                ' Append keeps entries from earlier runs. The default name carries only the date,
                ' so runs on the same day share a file.
                LogExisted = IO.File.Exists(tbLogfile.Text)
                fs = New System.IO.FileStream(tbLogfile.Text, IO.FileMode.Append)
                ' Many pool threads write to this one log at once, so the writer is wrapped to
                ' serialise its calls.
                tw = System.IO.TextWriter.Synchronized(New System.IO.StreamWriter(fs))

                'Output the polling version information
                Dim asm As System.Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
                tw.WriteLine(asm.GetName.name & " v" & asm.GetName.Version.ToString & " (" & asm.ImageRuntimeVersion & ")")
                tw.WriteLine("Started: " & Now)
            Catch ex As Exception
                MsgBox("Can't open the log file" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            End Try
        End If

        'Generate a list of remote clients
        tbStatus.Text = "Getting network list..."
        Application.DoEvents()
        Dim PC() As String = Nothing

        Try
            PC = GetPCList()
        Catch ex As Exception
            MsgBox("Error getting list of PCs" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            If Not IsNothing(tw) Then
                ' The writer and stream are closed first so the file is not held open when it is
                ' deleted.
                tw.Close()
                fs.Close()
                If Not LogExisted Then IO.File.Delete(tbLogfile.Text)
            End If
            Exit Sub
        End Try

        ' The base GetPCList returns Nothing, which ends up here. A derived form must override it
        ' to supply PC names.
        If IsNothing(PC) OrElse PC.Length = 0 Then
            MsgBox("Can't generate the list of PCs", MsgBoxStyle.Exclamation, "Error")
            If Not IsNothing(tw) Then
                tw.Close()
                fs.Close()
                If Not LogExisted Then IO.File.Delete(tbLogfile.Text)
            End If
            Exit Sub
        End If

        'Initialize variables
        pbStarted.Maximum = PC.Length
        pbCompleted.Maximum = PC.Length
        ListCount = PC.Length
        ' DoWork and Doit set control properties directly from non-UI threads. This stops the
        ' InvalidOperationException WinForms raises for that when a debugger is attached.
        CheckForIllegalCrossThreadCalls = False

        'Change the maximum number of concurrent threads
        System.Threading.ThreadPool.GetMaxThreads(maxThreads, portThreads)
        ' Only the pool's worker limit changes; the completion-port limit is kept. The values read
        ' here are put back at the end of DoWork.
        System.Threading.ThreadPool.SetMaxThreads(nudPoolSize.Value, portThreads)

        'Reset and start the clock
        tbElapse.Text = ""
        tbRemaining.Text = ""
        sWatch.Start()
        Timer1.Enabled = True
        bnStart.Enabled = False
        bnViewLog.Enabled = False
        bnClose.Text = "Cancel"
        SuccessCount = 0
        TotalCount = 0
        tbStatus.Text = "Started polling " & ListCount & " PCs"

        'Start the threads in the background so the main thread isn't
        ' blocked... the list of PCs is passed as a parameter
        BackgroundWorker1.RunWorkerAsync(PC)
    End Sub
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        'Retrieve the list of PCs
        Dim bgParameters As bgPackage = Nothing
        Dim PC() As String = e.Argument
        Dim worker As System.ComponentModel.BackgroundWorker = CType(sender, System.ComponentModel.BackgroundWorker)
        ' One event per PC, in the same order as PC, so the loop below can wait on each in turn.
        Dim wait(PC.Length - 1) As AutoResetEvent


        'For each PC name
        Dim i As Integer = 0
        For Each node As String In PC
            'Add the name to the list of parameters, and add this
            ' class to "package up" the parameters
            wait(i) = New AutoResetEvent(False)
            bgParameters = New bgPackage
            bgParameters.waitHandle = wait(i)
            bgParameters.RemotePC = node
            bgParameters.Winform = Me

            'Put the PC package on the thread queue
            ThreadPool.QueueUserWorkItem(AddressOf StartIt, bgParameters)
            i += 1
        Next

        'Wait for all of the threads to complete before exiting the thread
        For i = 0 To UBound(wait)
            If worker.CancellationPending = True Then
                e.Cancel = True
                System.Threading.ThreadPool.SetMaxThreads(maxThreads, portThreads)
                sWatch.Stop()
                OnFormThread(Sub() Timer1.Enabled = False)
                ' Queued work items see the cancel in StartIt and end without polling; the PCs
                ' being polled are waited for, so that the log is not closed under them.
                For j As Integer = i To UBound(wait) : wait(j).WaitOne(3600000, False) : Next
                If Not IsNothing(tw) Then
                    tw.Flush()
                    tw.WriteLine("Canceled: " & Now)
                    tw.WriteLine("Successfully scanned " & SuccessCount & " out of " & TotalCount & " PCs" & vbCr)
                    tw.Close()
                    fs.Close()
                    tw = Nothing
                End If

                OnFormThread(Sub()
                                 bnStart.Enabled = True
                                 bnViewLog.Enabled = True
                                 bnClose.Text = "Close"
                             End Sub)
                Exit Sub
            End If
            ' Waits up to 3,600,000 ms (one hour) per PC, in list order. Cancellation is only
            ' checked before each wait, so Cancel takes effect once the PC currently waited on
            ' signals or its hour runs out, and then the PCs still being polled end.
            wait(i).WaitOne(3600000, False)
        Next

        ' Puts back the worker-thread limit read before polling began.
        System.Threading.ThreadPool.SetMaxThreads(maxThreads, portThreads)
        sWatch.Stop()
        OnFormThread(Sub() Timer1.Enabled = False)

        'Save the time run, and close the current logfile
        If Not IsNothing(tw) Then
            tw.Flush()
            tw.WriteLine("Finished: " & Now)
            tw.WriteLine("Successfully scanned " & SuccessCount & " out of " & TotalCount & " PCs" & vbCr)
            tw.Close()
            fs.Close()
            tw = Nothing
        End If

        OnFormThread(Sub()
                         bnStart.Enabled = True
                         bnViewLog.Enabled = True
                         bnClose.Text = "Close"
                         tbStatus.Text = "Poll Complete"
                         tbRemaining.Text = ""
                         MsgBox("Successfully scanned " & SuccessCount & " out of " & TotalCount & " PCs", MsgBoxStyle.OkOnly)
                     End Sub)

    End Sub
    ''' <summary>
    ''' Runs on a pool thread and blocks in Join while a dedicated thread does the polling. Each PC
    ''' therefore holds one pool thread, so the pool size set from nudPoolSize caps how many PCs are
    ''' polled at once.
    ''' </summary>
    Public Sub StartIt(ByVal State As Object)
        Dim bgParameters As bgPackage = CType(State, bgPackage)
        If BackgroundWorker1.CancellationPending Then bgParameters.waitHandle.Set() : Exit Sub

        'Create a new thread to poll the PC
        Dim thInfo As New System.Threading.Thread(AddressOf Doit)

        'Starts the thread
        thInfo.Start(State)

        Dim lWait As Integer
        ' A timeout of 0 means no limit. Join(-1) waits indefinitely.
        If PollTimeOut = 0 Then
            lWait = -1
        Else
            ' Minutes to milliseconds, e.g. 5 minutes gives 300,000 ms.
            lWait = PollTimeOut * 60 * 1000
        End If

        'Wait for the thread to finish, and abort it if it
        ' exceeds the poll timeout
        If Not thInfo.Join(lWait) Then
            ' Abort raises ThreadAbortException inside Doit, which logs the timeout. The Join
            ' below gives its Finally block up to 60 s to update the counters and dispose the
            ' snooper before the wait handle is signalled.
            thInfo.Abort()
            thInfo.Join(60000)
        End If

        'Signal the waiting background thread
        bgParameters.waitHandle.Set()
    End Sub
    Public Sub Doit(ByVal state As Object)

        'Initialize everything
        Dim snoopData As New BRAVONODataSet
        Dim bgParameters As bgPackage = CType(state, bgPackage)
        Dim ComputerName As String = bgParameters.RemotePC
        Dim snooper As Snoop = Nothing

        Try

            'Increment our "started" progress bar
            bgParameters.Winform.OnFormThread(Sub() bgParameters.Winform.pbStarted.Increment(1))

            'If we want to ping the polled computer, then do so... otherwise skip
            If PingValidation = True Then
                Dim p As New Ping
                ' Any value above Ping.TimeOut from p.RoundTrip is treated as no reply.
                If p.RoundTrip(ComputerName) > Ping.TimeOut Then
                    'No ping response... give up
                    If Not IsNothing(tw) And PollLogLevel = PollLogLevels.Full Then
                        tw.WriteLine(Now & " " & ComputerName & " Didn't answer a ping")
                    End If
                    ' Skips the success count, but the Finally block still marks this PC
                    ' completed.
                    Exit Sub
                End If
            End If

            'Open a connection to the remote client, then start pulling data
            Try
                snooper = New Snoop(ComputerName, snoopData)
            Catch ex As Exception
                Misc.ErrorLog(ex, ComputerName, "Initialize", Misc.ErrLogLevel.Full)
                If Not IsNothing(tw) And PollLogLevel >= PollLogLevels.Errors Then
                    If PollLogLevel = PollLogLevels.Full Then tw.Write(Now & " ")
                    If IsNothing(ex.InnerException) Then
                        tw.WriteLine(ComputerName & " Initialize Error: " & ex.Message.TrimEnd(vbCrLf.ToCharArray))
                    Else
                        tw.WriteLine(ComputerName & " Initialize Error: " & ex.Message.TrimEnd(vbCrLf.ToCharArray) & _
                            ", " & ex.InnerException.Message.TrimEnd(vbCrLf.ToCharArray))
                    End If
                End If
                Exit Sub
            End Try


            'Indicate that this was a remotely accessed computer
            snoopData.SOS(0).RecordType = "Remote"

            'Get information for each group of data
            If My.Settings.DoAccounts = True Then snooper.GetAccounts()
            If My.Settings.DoAdmins = True Then snooper.GetAdmins()
            If My.Settings.DoAutoUpdate = True Then snooper.GetAutoUpdate()
            If My.Settings.DoBIOS = True Then snooper.GetBIOS()
            If My.Settings.DoComponents = True Then snooper.GetComponents()
            If My.Settings.DoCPU = True Then snooper.GetCPU()
            If My.Settings.DoDevices = True Then snooper.GetDevices()
            If My.Settings.DoDisks = True Then snooper.GetDisks()
            If My.Settings.DoDrives = True Then snooper.GetDrives()
            If My.Settings.DoEventLogs = True Then snooper.GetEventLogs()
            If My.Settings.DoFileInfo = True Then snooper.GetFileInfo()
            ' DoFileInfo also gates GetInstallVer, as DoSoftware and DoVirus each gate a second
            ' summary call below.
            If My.Settings.DoFileInfo = True Then snooper.GetInstallVer()
            If My.Settings.DoMemory = True Then snooper.GetMemory()
            If My.Settings.DoModem = True Then snooper.GetModem()
            If My.Settings.DoMonitor = True Then snooper.GetMonitor()
            If My.Settings.DoSystemInfo = True Then snooper.GetSystemInfo()
            If My.Settings.DoMotherboard = True Then snooper.GetMotherboard()
            If My.Settings.DoMouse = True Then snooper.GetMouse()
            If My.Settings.DoNetAdapter = True Then snooper.GetNetAdapter()
            If My.Settings.DoNetConfig = True Then snooper.GetNetConfig()
            If My.Settings.DoOS = True Then snooper.GetOS()
            If My.Settings.DoPC = True Then snooper.GetPC()
            If My.Settings.DoPorts = True Then snooper.GetPorts()
            If My.Settings.DoPrinters = True Then snooper.GetPrinters()
            If My.Settings.DoProcesses = True Then snooper.GetProcesses()
            If My.Settings.DoQFE = True Then snooper.GetQFE()
            If My.Settings.DoRegistry = True Then snooper.GetRegistry()
            If My.Settings.DoServices = True Then snooper.GetServices()
            If My.Settings.DoShares = True Then snooper.GetShares()
            If My.Settings.DoPermissions = True Then snooper.GetPermissions()
            If My.Settings.DoSoftware = True Then snooper.GetSoftware()
            If My.Settings.DoSoftware = True Then snooper.GetSoftwareSummary()
            If My.Settings.DoSystemDrivers = True Then snooper.GetSystemDrivers()
            If My.Settings.DoTasks = True Then snooper.GetTasks()
            If My.Settings.DoVideo = True Then snooper.GetVideo()
            If My.Settings.DoVirus = True Then snooper.GetVirus()
            If My.Settings.DoVirus = True Then snooper.GetVirusSummary()
            If My.Settings.DoProfiles = True Then snooper.GetProfiles()
            If My.Settings.DoDesktop = True Then snooper.GetDesktop()
            If My.Settings.DoEmail = True Then snooper.GetEmail()
            If My.Settings.DoInternet = True Then snooper.GetInternet()
            If My.Settings.DoMapped = True Then snooper.GetMapped()
            If My.Settings.DoStartup = True Then snooper.GetStartup()

            'Pass the collected data to the Database class to be recorded
            Try
                Dim db As New Database
                db.RecordData(snoopData, ComputerName)
            Catch ex As Exception
                If Not IsNothing(tw) And PollLogLevel >= PollLogLevels.Errors Then
                    If PollLogLevel = PollLogLevels.Full Then tw.Write(Now & " ")
                    If IsNothing(ex.InnerException) Then
                        tw.WriteLine(ComputerName & " Database Error: " & ex.Message.TrimEnd(vbCrLf.ToCharArray))
                    Else
                        tw.WriteLine(ComputerName & " Database Error: " & ex.Message.TrimEnd(vbCrLf.ToCharArray) & _
                            ", " & ex.InnerException.Message.TrimEnd(vbCrLf.ToCharArray))
                    End If
                End If
                Exit Sub
            End Try

            'Increment our success counter
            If Not IsNothing(tw) And PollLogLevel = PollLogLevels.Full Then tw.WriteLine(Now & " " & ComputerName)
            Interlocked.Increment(SuccessCount)

        Catch ex As ThreadAbortException
            If Not IsNothing(tw) And PollLogLevel >= PollLogLevels.Errors Then
                If PollLogLevel = PollLogLevels.Full Then tw.Write(Now & " ")
                tw.WriteLine(ComputerName & " Exceeded PollTimeOut limit")
            End If
        Catch ex As Exception
            Misc.ErrorLog(ex, ComputerName, "Internal", Misc.ErrLogLevel.Errors)
            If Not IsNothing(tw) And PollLogLevel >= PollLogLevels.Errors Then
                If PollLogLevel = PollLogLevels.Full Then tw.Write(Now & " ")
                If IsNothing(ex.InnerException) Then
                    tw.WriteLine(ComputerName & " Internal Error: " & ex.Message.TrimEnd(vbCrLf.ToCharArray))
                Else
                    tw.WriteLine(ComputerName & " Internal Error: " & ex.Message.TrimEnd(vbCrLf.ToCharArray) & _
                        ", " & ex.InnerException.Message.TrimEnd(vbCrLf.ToCharArray))
                End If
            End If
        Finally
            'Set our "completed" progress bar
            bgParameters.Winform.OnFormThread(Sub() bgParameters.Winform.pbCompleted.Increment(1))
            ' An Exit Sub inside the Try still runs this block. Every PC counts once toward
            ' TotalCount and pbCompleted, including unpingable, failed and aborted ones; only the
            ' full path reaches SuccessCount.
            Interlocked.Increment(TotalCount)
            ' Runs after success, failure or abort, so every snooper created for a PC is disposed.
            If Not IsNothing(snooper) Then snooper.Dispose()
        End Try
    End Sub
    Private Sub bnViewLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnViewLog.Click
        If System.IO.File.Exists(tbLogfile.Text) = True Then
            Shell("notepad.exe """ & tbLogfile.Text & """", AppWinStyle.NormalFocus)
        Else
            MsgBox("Could not find logfile", MsgBoxStyle.Exclamation, "Warning")
        End If
    End Sub

    Private Sub bnLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnLogFile.Click
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.FileName = tbLogfile.Text
        SaveFileDialog1.DefaultExt = "txt"
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        SaveFileDialog1.InitialDirectory = Environment.ExpandEnvironmentVariables(My.Settings.PollLogDirectory)
        SaveFileDialog1.CheckFileExists = False
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tbLogfile.Text = SaveFileDialog1.FileName
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Static keeps the value across ticks and across later polls on the same form instance.
        Static LastCount As Integer = 0

        If sWatch.IsRunning Then
            ' The estimate below needs at least 10 completions or more than 10% of the list done.
            ' That also keeps TotalCount above zero before it is used as a divisor; ListCount is
            ' never zero because an empty list stops the start.
            Dim ElapseTime As TimeSpan = sWatch.Elapsed

            'Update the elapse time
            If ElapseTime.Hours > 0 Then
                ' Hours is the 0–23 component of the span, so any whole days are not shown.
                tbElapse.Text = String.Format("{0:0} hr{1}, {2:0} min, {3:0} sec", _
                    ElapseTime.Hours, IIf(ElapseTime.Hours > 1, "s", ""), ElapseTime.Minutes, ElapseTime.Seconds)
            Else
                tbElapse.Text = String.Format("{0:0} min, {1:0} sec", _
                    ElapseTime.Minutes, ElapseTime.Seconds)
            End If

            'Update the estimated remaining run time
            'If we can get a good estimate (more than 10 completions or, we've done 10% of the list)
            If TotalCount >= 10 Or (TotalCount / ListCount) > 0.1 Then
                'And if our total count just changed... and... just in case...
                If LastCount <> TotalCount Then
                    'Determine the estimate time this run should take (in seconds!)
                    Dim EstTime As TimeSpan = TimeSpan.FromSeconds(ElapseTime.TotalSeconds * ListCount / TotalCount)
                    'Calculate the estimated remaining time (just subtract elapse time!)
                    EstTime = EstTime.Subtract(ElapseTime)

                    'If we haven't gone over (!) the estimated time, then update the text box
                    If EstTime.TotalSeconds > 0 Then
                        ' Example: 20 of 200 done after 120 s projects 120 × 200 / 20 = 1200 s in
                        ' total, leaving 1080 s, shown as "18 min, 0 sec".
                        If EstTime.Hours > 0 Then
                            tbRemaining.Text = String.Format("{0:0} hr{1}, {2:0} min, {3:0} sec", _
                                EstTime.Hours, IIf(EstTime.Hours > 1, "s", ""), EstTime.Minutes, EstTime.Seconds)
                        Else
                            tbRemaining.Text = String.Format("{0:0} min, {1:0} sec", _
                                EstTime.Minutes, EstTime.Seconds)
                        End If
                    End If
                End If
            End If

            'Update the status line only if the number of completed has changed
            If LastCount <> TotalCount Then
                tbStatus.Text = String.Format("Completed {0} (out of {1})", TotalCount, ListCount)
                LastCount = TotalCount
            End If
        End If
    End Sub
    ''' <summary>
    ''' Base implementation yields no PCs; derived forms override this to supply the names to poll.
    ''' </summary>
    Overridable Function GetPCList() As String()
        Return Nothing
    End Function
End Class
