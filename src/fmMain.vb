' Collects inventory data about the local PC or a named remote PC into one shared typed dataset.
' It shows one table of that dataset at a time as text, a grid or a report control, and it saves,
' exports, imports and prints the dataset. A collection starts from the Doit button or from Enter
' in the PC box, which clears the dataset and tree and hands the PC name to a background worker.
' The worker opens a Snoop on the dataset, fills one table per enabled setting and reports each
' table's name; the progress handler stores those names in TableList until the completion handler
' builds the tree from that list. Imports and database lookups refill or replace the dataset and
' rebuild the tree from all of its tables. Every display path sets SelectedTable and then calls
' ShowTable, which picks its rendering from CurrentView.
Imports System.Management

Public Class fmMain
    ''' <summary>
    ''' Display modes that ShowTable switches on. TextView is the first member, so it is
    ''' CurrentView's value until a view handler runs.
    ''' </summary>
    Private Enum Views
        TextView
        GridView
        ReportView
    End Enum

    ''' <summary>
    ''' The one dataset that every collection, display, save and export works on. Lookups by PC name
    ''' replace this reference with a freshly queried dataset, so code must read the field each time
    ''' rather than keep the object.
    ''' </summary>
    Private ds As New BRAVONODataSet

    ''' <summary>
    ''' PC name from the last collection run or lookup by name, where an empty string means the
    ''' local PC. Save passes it to the database.
    ''' </summary>
    Private RemotePC As String
    ''' <summary>
    ''' Whether the full text report, as saved or printed, is prepared with details. It mirrors the
    ''' Details menu check and the DefaultDoDetails setting.
    ''' </summary>
    Private DoDetails As Boolean
    Private CurrentView As Views
    Private CurrentFont As Font
    ''' <summary>
    ''' Names of the tables filled in the current collection run, in the order the worker reported
    ''' them. The completion handler turns this list into the tree.
    ''' </summary>
    Private TableList As New System.Collections.Specialized.StringCollection
    ''' <summary>
    ''' Name of the dataset table that ShowTable displays. It has to match a dataset table name, and
    ''' in report view one of the names ShowTable maps to a control.
    ''' </summary>
    Private SelectedTable As String
    ''' <summary>
    ''' The grid and the text box are created once and reused across view switches. Only UserControl
    ''' children of the panel are disposed, and neither of these is one.
    ''' </summary>
    Private dgv As New DataGridView
    Private tbv As New TextBox
    ''' <summary>
    ''' Printing state shared by the print handler, which sets both fields before printing, and
    ''' PrintPage, which reads successive lines from the reader across pages.
    ''' </summary>
    Private printFont As Font
    Private streamToPrint As System.IO.StringReader


   
    ''' <summary>
    ''' Checks permissions, then restores the Details choice, the view and the font from settings.
    ''' If any setting can't be read, it closes the form with a message.
    ''' </summary>
    Private Sub GUI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Do some initial permission checking
        Dim tp As New TestPerm
        If Not tp.DoTestPerm() Then
            MsgBox("BRAVONO requires significant permissions for it to work properly" & vbCrLf & _
                "Ask your administrator to consult the BRAVONO documentation and" & vbCrLf & _
                "adjust the 'Assembly Permissions' or 'Security Zone'", _
                MsgBoxStyle.Critical, "Insufficient Assembly Permissions")
            Me.Close()
        End If

        ' Mono sizes a tool strip text box by its text (none yet, so no width): hold the designed 150.
        tstbRemotePC.TextBox.MinimumSize = New Size(150, 0)
        tstbRemotePC.TextBox.MaximumSize = New Size(150, 0)

        Try
            ' Set some initial states (saved in the configuration file)
            DoDetails = My.Settings.DefaultDoDetails
            tsmiDetails.Checked = DoDetails
            ' SelectedTable has to be set before the view click below, because each view handler
            ' calls ShowTable, which reads it. On load the dataset has not been collected yet.
            SelectedTable = "SOS"

            ' PerformClick runs the matching view handler, which places the view's control in the
            ' panel and sets CurrentView. A value that matches none of the three cases chooses no
            ' view and leaves the panel empty.
            Select Case My.Settings.DefaultView
                Case "Text"
                    tsmiViewText.PerformClick()
                Case "Grid"
                    tsmiViewGrid.PerformClick()
                Case "Report"
                    tsmiViewReport.PerformClick()
            End Select
            ' The font is stored as a FontConverter string, the same form tsmiOptionsFonts_Click
            ' writes. A string that doesn't parse throws, and the exception lands in the
            ' configuration error below.
            Dim c As New System.Drawing.FontConverter()
            CurrentFont = DirectCast(c.ConvertFromString(My.Settings.DefaultFont), Font)
            Me.Font = CurrentFont

        Catch ex As Exception
            MsgBox("Error parsing the configuration file.  Use the configuration utilities" & vbCr & _
                "provided to make changes to the config files", _
                MsgBoxStyle.Critical, "Configuration Error")
            Me.Close()
        End Try


    End Sub


    ''' <summary>
    ''' Starts a collection for the PC named in tstbRemotePC, or for the local PC when the box is
    ''' empty. The UI is reset here and restored in RunWorkerCompleted.
    ''' </summary>
    Private Sub tsbDoit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFileDoit.Click, tsbDoit.Click
        ' A second click during a run is ignored, since calling RunWorkerAsync while the worker is
        ' busy would throw.
        If BackgroundWorker1.IsBusy Then Exit Sub
        ' Reinitialize the dataset
        If ds.SOS.Count > 0 Then
            TreeView1.Nodes.Clear()
            ds.Clear()
        End If
        tspbStatus.Value = 0
        ' Each step of a run reports 1, so the maximum is the dataset's table count. A full run
        ' makes 43 reports: SOS plus one for each of the 42 settings checks. Increment stops at
        ' the maximum if the reports outnumber the tables.
        tspbStatus.Maximum = ds.Tables.Count
        TableList.Clear()
        TreeView1.Enabled = False
        TreeView1.Nodes.Clear()
        ' A single placeholder node shows the name of the table being collected. ProgressChanged
        ' rewrites its text, and the tree stays disabled until the run completes.
        TreeView1.Nodes.Add("")

        ' Ok, get ready to do a bunch of work
        Me.Cursor = Cursors.WaitCursor

        ' This is a background worker process (so the gui isn't blocked while the work continues).
        BackgroundWorker1.RunWorkerAsync(tstbRemotePC.Text)

    End Sub


    ''' <summary>
    ''' Runs on the UI thread for each ReportProgress call in DoWork. The percentage is used as a
    ''' step, and every call passes 1. An empty user state marks a table skipped by settings: it
    ''' still advances the bar but isn't added to TableList.
    ''' </summary>
    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged

        tspbStatus.Increment(e.ProgressPercentage)
        Dim tableName As String = CStr(e.UserState)

        If tableName <> "" Then
            ' Nodes(0) is the placeholder node added when the run started.
            TreeView1.Nodes(0).Text = tableName
            TableList.Add(tableName)
        End If

    End Sub


    ''' <summary>
    ''' Runs on the worker thread. Each early Exit Sub ends the run with nothing more collected, but
    ''' the Finally still runs. RunWorkerCompleted still rebuilds the tree from whatever TableList
    ''' holds by then.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Dim sp As Snoop = Nothing
        Try
            Dim worker As System.ComponentModel.BackgroundWorker = DirectCast(sender, System.ComponentModel.BackgroundWorker)
            ' Kept in the field so that Save and the error log use the same name. An empty
            ' argument selects the local PC.
            RemotePC = CStr(e.Argument)

            ' ping the Remote PC (if ping is specified, and you're not local)
            If My.Settings.UsePingValidation And RemotePC <> "" Then
                Dim objPing As New Ping
                ' Any result above Ping.TimeOut ends the run before Snoop is created. Ping is only tried
                ' for a remote name with UsePingValidation on.
                If objPing.RoundTrip(RemotePC) > Ping.TimeOut Then
                    MsgBox(RemotePC & " Didn't answer a ping", MsgBoxStyle.Information, "Warning")
                    Exit Sub
                End If
            End If


            ' Open a new instance of Snoop (this takes care of the basic SOS collection)

            worker.ReportProgress(1, "SOS")
            ' SOS was reported just above, before the connection attempt, so even a run whose
            ' connection fails leaves SOS in TableList and in the tree. The Catch clauses are
            ' tried in order: one COM error code, refused access, WMI access denied, then any
            ' other exception. Each shows a message and ends the run.
            Try
                sp = New Snoop(RemotePC, ds)
            Catch ex As System.Runtime.InteropServices.COMException When ex.ErrorCode = &H800706BA
                ' The condition that causes this error is that the remote PC is not WMI-able
                ' We'll just capture the little error and skip it
                MsgBox("The Remote PC is not responding.  It may be off line or" & vbCr & _
                "firewall settings are preventing the connection", _
                MsgBoxStyle.Exclamation, "Error")
                ' Only this one COM error code is handled here, and without a log entry. Any other
                ' COM error falls through to the generic Catch, which logs it.
                Exit Sub
            Catch ex As UnauthorizedAccessException
                ErrorLog(ex, RemotePC, "Initialize", Misc.ErrLogLevel.Full)
                MsgBox("The Remote PC refused the connection.  This is most likely" & vbCr & _
                    "due to a permissions issue." & vbCr & _
                    "Note: Windows XP Home Edition cannot be configured to support remote connections", _
                   MsgBoxStyle.Exclamation, "Error")
                Exit Sub

            Catch ex As System.Management.ManagementException When ex.ErrorCode = ManagementStatus.AccessDenied
                ErrorLog(ex, RemotePC, "Initialize", Misc.ErrLogLevel.Full)
                MsgBox("You do not have sufficient privileges on the remote PC" & vbCr & _
                    "BRAVONO requires Administrator rights on the Remote PC", _
                    MsgBoxStyle.Exclamation, "Error")
                Exit Sub
            Catch ex As Exception
                ' Connection errors not matched above are logged at the Errors level rather than
                ' Full. The inner exception's message is added to the box when there is one.
                ErrorLog(ex, RemotePC, "Initialize", Misc.ErrLogLevel.Errors)
                If IsNothing(ex.InnerException) Then
                    MsgBox("Could not get initial data" & vbCr & ex.Message, MsgBoxStyle.Critical, "Error")
                Else
                    MsgBox("Could not get initial data" & vbCr & ex.Message & vbCr & _
                    ex.InnerException.Message, MsgBoxStyle.Critical, "Error")
                End If
                Exit Sub
            End Try

            ' do some additional polishing
            If RemotePC = "" Then
                ' Relies on Snoop having added row 0 to SOS. If it hadn't, the indexer throws and
                ' the outer Catch reports an Internal Error.
                ds.SOS(0).RecordType = "Manual"
            Else
                ds.SOS(0).RecordType = "Remote"
            End If


            ' ok, we're ready to start.  In general, every table is done the same way
            ' first the data is collected, 
            ' then the record count is noted to the background worker
            ' assuming the table is not selected, then a "blank" is returned to the background
            ' otherwise, the background worker is notified which table is being populated (so it can
            ' be selected)

            If My.Settings.DoAccounts Then
                ' Every block follows the same pattern, and the tree is sorted afterwards. The
                ' order of the blocks therefore only decides the sequence of progress updates and
                ' which tables are filled before a failure. An exception in any Get call skips all
                ' later blocks but keeps the tables already filled.
                worker.ReportProgress(1, "Accounts")
                sp.GetAccounts()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoAdmins Then
                worker.ReportProgress(1, "Admins")
                sp.GetAdmins()
            Else
                worker.ReportProgress(1, "")
            End If


            If My.Settings.DoAutoUpdate Then
                worker.ReportProgress(1, "AutoUpdate")
                sp.GetAutoUpdate()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoBIOS Then
                worker.ReportProgress(1, "BIOS")
                sp.GetBIOS()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoComponents Then
                worker.ReportProgress(1, "Components")
                sp.GetComponents()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoCPU Then
                worker.ReportProgress(1, "CPU")
                sp.GetCPU()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoDevices Then
                worker.ReportProgress(1, "Devices")
                sp.GetDevices()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoDisks Then
                worker.ReportProgress(1, "Disks")
                sp.GetDisks()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoDrives Then
                worker.ReportProgress(1, "Drives")
                sp.GetDrives()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoEventLogSettings Then
                worker.ReportProgress(1, "EventLogSettings")
                sp.GetEventLogSettings()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoEventLogs Then
                worker.ReportProgress(1, "EventLogs")
                sp.GetEventLogs()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoFileInfo Then
                worker.ReportProgress(1, "FileInfo")
                sp.GetFileInfo()
                ' GetInstallVer runs under the FileInfo progress step and tree entry. If it fills
                ' some other table, that table gets no tree node of its own after this run.
                sp.GetInstallVer()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoMemory Then
                worker.ReportProgress(1, "Memory")
                sp.GetMemory()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoModem Then
                worker.ReportProgress(1, "Modem")
                sp.GetModem()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoMonitor Then
                worker.ReportProgress(1, "Monitor")
                sp.GetMonitor()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoSystemInfo Then
                worker.ReportProgress(1, "SystemInfo")
                sp.GetSystemInfo()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoMotherboard Then
                worker.ReportProgress(1, "Motherboard")
                sp.GetMotherboard()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoMouse Then
                worker.ReportProgress(1, "Mouse")
                sp.GetMouse()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoNetAdapter Then
                worker.ReportProgress(1, "NetAdapter")
                sp.GetNetAdapter()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoNetConfig Then
                worker.ReportProgress(1, "NetConfig")
                sp.GetNetConfig()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoOS Then
                worker.ReportProgress(1, "OS")
                sp.GetOS()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoPC Then
                worker.ReportProgress(1, "PC")
                sp.GetPC()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoPorts Then
                worker.ReportProgress(1, "Ports")
                sp.GetPorts()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoPrinters Then
                worker.ReportProgress(1, "Printers")
                sp.GetPrinters()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoProcesses Then
                worker.ReportProgress(1, "Processes")
                sp.GetProcesses()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoQFE Then
                worker.ReportProgress(1, "QFE")
                sp.GetQFE()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoRegistry Then
                worker.ReportProgress(1, "Registry")
                sp.GetRegistry()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoServices Then
                worker.ReportProgress(1, "Services")
                sp.GetServices()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoShares Then
                worker.ReportProgress(1, "Shares")
                sp.GetShares()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoPermissions Then
                worker.ReportProgress(1, "Permissions")
                sp.GetPermissions()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoSoftware Then
                worker.ReportProgress(1, "Software")
                sp.GetSoftware()
                ' GetSoftwareSummary shares the Software step in the same way. Only "Software" is
                ' added to TableList for both calls.
                sp.GetSoftwareSummary()

            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoSystemDrivers Then
                worker.ReportProgress(1, "SystemDrivers")
                sp.GetSystemDrivers()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoTasks Then
                worker.ReportProgress(1, "Tasks")
                sp.GetTasks()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoUserLogin Then
                worker.ReportProgress(1, "UserLogin")
                sp.GetUserLogin()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoVideo Then
                worker.ReportProgress(1, "Video")
                sp.GetVideo()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoVirus Then
                worker.ReportProgress(1, "Virus")
                sp.GetVirus()
                ' GetVirusSummary shares the Virus step. Only "Virus" is added to TableList for
                ' both calls.
                sp.GetVirusSummary()
            Else
                worker.ReportProgress(1, "")
            End If

            ' These reports are completely new and relatively finished
            If My.Settings.DoProfiles Then
                worker.ReportProgress(1, "Profiles")
                sp.GetProfiles()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoDesktop Then
                worker.ReportProgress(1, "Desktop")
                sp.GetDesktop()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoEmail Then
                worker.ReportProgress(1, "Email")
                sp.GetEmail()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoInternet Then
                worker.ReportProgress(1, "Internet")
                sp.GetInternet()
            Else
                worker.ReportProgress(1, "")
            End If

            If My.Settings.DoMapped Then
                worker.ReportProgress(1, "Mapped")
                sp.GetMapped()
            Else
                worker.ReportProgress(1, "")
            End If

            ' These reports are completely new and still experimental
            If My.Settings.DoStartup Then
                worker.ReportProgress(1, "Startup")
                sp.GetStartup()
            Else
                worker.ReportProgress(1, "")
            End If


        Catch ex As Exception
            ' Any failure after connecting ends up here: it is logged and shown, and the run ends.
            ' Tables filled so far remain in the dataset and are still listed in TableList.
            ErrorLog(ex, RemotePC, "Internal", Misc.ErrLogLevel.Errors)
            If IsNothing(ex.InnerException) Then
                MsgBox("Internal Error" & vbCr & ex.Message, MsgBoxStyle.Critical, "Error")
            Else
                MsgBox("Internal Error" & vbCr & ex.Message & vbCr & _
                    ex.InnerException.Message, MsgBoxStyle.Critical, "Error")
            End If
        Finally
            ' sp is Nothing when the run ended before or during Snoop's construction, so Dispose
            ' is called only on an instance that was created.
            If Not IsNothing(sp) Then
                sp.Dispose()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Runs on the UI thread after DoWork returns, including after its early exits, because DoWork
    ''' catches its own exceptions.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        ' The process is finished
        Dim list(TableList.Count - 1) As String
        ' list has TableList.Count elements. With an empty TableList, as after a failed ping, the
        ' upper bound is -1, which gives a zero-length array, and the tree then holds only SOS.
        TableList.CopyTo(list, 0)
        Array.Sort(list)

        TreeView1.Nodes.Clear()
        ' SOS is always the first node. The sorted names follow, with SOS skipped so it isn't
        ' listed twice; for example, reports of Video, SOS and BIOS give the nodes SOS, BIOS,
        ' Video.
        TreeView1.Nodes.Add("SOS")
        For Each item As String In list
            If item <> "SOS" Then
                TreeView1.Nodes.Add(item)
            End If
        Next
        TreeView1.Enabled = True
        ' The SOS table is shown after every run, whatever was selected before.
        SelectedTable = "SOS"
        ShowTable()
        tspbStatus.Value = 0
        Me.Cursor = Cursors.Default

    End Sub


    ''' <summary>
    ''' Writes the whole dataset to the configured database under RemotePC. When the provider
    ''' setting is None, it offers the setup dialog instead.
    ''' </summary>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFileSave.Click, tsbSave.Click
        'check to see if there is any data (a fairly rudimentary test)
        If ds.SOS.Count = 0 Then
            MsgBox("There's no data to save", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If

        If My.Settings.DatabaseProvider = "None" Then
            If MsgBox("There is currently no database configured" & vbCr & _
"Would you like to configure a database now?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = MsgBoxResult.Yes Then
                tsmiSetupConfigure.PerformClick()
            End If

        Else

            Try
                ' Pending UI messages are processed before the wait cursor is set and the save
                ' starts.
                Application.DoEvents()
                Me.Cursor = Cursors.WaitCursor
                Dim db As New Database
                ' RemotePC holds the name from the last collection or the last lookup by PC name.
                ' Imports and "For this PC" do not change it.
                ' RecordData deletes the PC's rows and then writes only rows not yet accepted, so
                ' rows already saved or read back from the database are marked as new again.
                For Each table As DataTable In ds.Tables
                    For Each row As DataRow In table.Rows
                        ' SetAdded is allowed only on an Unchanged row and throws otherwise, hence
                        ' the test. Added rows already count as new, and Modified or Deleted rows
                        ' keep their state.
                        If row.RowState = DataRowState.Unchanged Then row.SetAdded()
                    Next
                Next
                db.RecordData(ds, RemotePC)
                Me.Cursor = Cursors.Default

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                If IsNothing(ex.InnerException) Then
                    MsgBox("Could not save the data" & vbCr & ex.Message, MsgBoxStyle.Critical, "Error")
                Else
                    MsgBox("Could not save the data" & vbCr & ex.Message & vbCr & _
                    ex.InnerException.Message, MsgBoxStyle.Critical, "Error")
                End If
                Exit Sub
            End Try

            ' Reached only when RecordData returned without throwing, because the Catch exits
            ' before this point.
            MsgBox("Data saved", MsgBoxStyle.Information, "Success")

        End If

    End Sub


    Private Sub tstbRemotePC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tstbRemotePC.KeyPress
        ' Enter, character 13, starts a collection through the Doit button. Marking the key
        ' handled keeps the text box from processing it itself.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            tsbDoit.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Opens the poll dialog modally with a new instance on every click. This handler does not
    ''' touch the form's dataset or tree.
    ''' </summary>
    Private Sub tsmiPollbyAD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPollbyAD.Click
        Dim pollbyAD As New fmPoll_byAD

        pollbyAD.ShowDialog()
    End Sub


    Private Sub tsmiPollbyBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPollbyBrowse.Click
        Dim pollbyBrowse As New fmPoll_byBrowse

        pollbyBrowse.ShowDialog()
    End Sub


    Private Sub tsmiPollbyFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiPollbyFile.Click
        Dim PollbyFile As New fmPoll_byFile

        PollbyFile.ShowDialog()
    End Sub


    Private Sub tsmiPollByList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPollByList.Click
        Dim PollByList As New fmPoll_byList

        PollByList.ShowDialog()
    End Sub


    Private Sub tsmiPollByIP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPollByIP.Click
        Dim PollByIP As New fmPoll_byIP

        PollByIP.ShowDialog()
    End Sub


    Private Sub tsmiPollByNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPollByNT.Click
        Dim PollByNT As New fmPoll_byNT

        PollByNT.ShowDialog()

    End Sub


    ''' <summary>
    ''' Same pattern as the other poll menu items: a fresh modal dialog on each click.
    ''' </summary>
    Private Sub tsmiPollByAge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiPollByAge.Click
        Dim PollByAge As New fmPoll_byAge

        PollByAge.ShowDialog()

    End Sub


    ''' <summary>
    ''' Wallpaper is made only from data whose first SOS row names this machine. Data collected from
    ''' a remote PC, or imported or queried for another PC, is refused.
    ''' </summary>
    Private Sub tsmiDataWallpaper_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDataWallpaper.Click
        If ds.SOS.Count = 0 Then
            MsgBox("There's no data for wallpaper", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If
        If Environment.MachineName <> ds.SOS(0).PC_Name Then
            MsgBox("You can only make wallpaper with data from your own PC", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If

        Try
            Dim wp As New WallPaper
            ' WallPaper receives the whole dataset. Any exception it raises is shown as a message,
            ' and nothing else changes here.
            wp.MakeWallPaper(ds)
        Catch ex As Exception
            MsgBox("Could not create wallpaper" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' Opens the configuration dialog, but only after confirming that the executable's
    ''' configuration file can be opened for read and write.
    ''' </summary>
    Private Sub tsmiSetupConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiSetupConfigure.Click
        Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)

        ' Before we go too far, make sure this application physically has write access to the file
        Try
            ' Opening with ReadWrite is the test, and the stream is closed right away. Only
            ' UnauthorizedAccessException is caught, so any other failure to open, such as a
            ' missing file, propagates out of this handler.
            Dim stream As System.IO.FileStream = System.IO.File.Open(config.FilePath, System.IO.FileMode.Open, System.IO.FileAccess.ReadWrite)
            stream.Close()
        Catch ex As UnauthorizedAccessException
            MsgBox("You don't have permissions to change configuration settings", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End Try

        ' disable all of the controls on the "Other" tab
        Dim configform As New fmConfigure
        ' Only the direct children of the Other tab page are disabled, but a disabled container
        ' also disables the controls inside it. This happens before LoadDefaults and the modal
        ' ShowDialog.
        For Each ctl As Control In configform.tpOther.Controls
            ctl.Enabled = False
        Next

        configform.LoadDefaults()
        configform.ShowDialog()

    End Sub


    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' The node text is used as the table name. Node texts therefore have to equal dataset
        ' table names, and for report view the names ShowTable maps to controls.
        SelectedTable = e.Node.Text
        ShowTable()
    End Sub


    ''' <summary>
    ''' Renders SelectedTable according to CurrentView. Grid and text views update the control their
    ''' view handler already placed in Panel2, while report view builds and places a new control on
    ''' every call.
    ''' </summary>
    Private Sub ShowTable()

        ' select the view, display the table
        Select Case CurrentView
            Case Views.GridView
                ' Clearing the binding first makes the grid generate its columns again for the new
                ' table. ds.Tables returns Nothing for an unknown name, which leaves the grid with
                ' no columns, so the hiding below is skipped.
                dgv.DataSource = Nothing
                dgv.DataSource = ds.Tables(SelectedTable)
                If dgv.ColumnCount > 0 Then
                    ' Columns are hidden by position, per table. Most of the listed tables hide
                    ' columns 0 and 1; Email, EventLogs and Startup hide columns 0 and 2;
                    ' UserLogin hides none; any other table, SOS included, hides only column 0.
                    Select Case SelectedTable
                        Case "Components"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Devices"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Disks"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Email"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(2).Visible = False
                        Case "EventLogs"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(2).Visible = False
                        Case "Modem"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Monitor"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Mouse"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "NetAdapter"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "NetConfig"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Permissions"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Printers"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Startup"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(2).Visible = False
                        Case "Tasks"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "UserLogin"
                        Case "Video"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case "Virus"
                            dgv.Columns(0).Visible = False
                            dgv.Columns(1).Visible = False
                        Case Else
                            dgv.Columns(0).Visible = False
                    End Select
                End If

            Case Views.TextView
                ' A new TextReport over the current ds is made on each call. ReportSection appends
                ' only the selected table's section to the builder, which then becomes the text
                ' box's whole content.
                Dim prep As New TextReport(ds)
                Dim sb As New System.Text.StringBuilder
                prep.ReportSection(SelectedTable, sb)
                tbv.Text = sb.ToString

            Case Views.ReportView
                Dim uc As UserControl = Nothing
                ' Each name creates its own report control over the current ds. Names are matched
                ' exactly as the tree or the caller gives them.
                Select Case SelectedTable
                    Case "Accounts"
                        uc = New ucAccounts(ds)
                    Case "Admins"
                        uc = New ucAdmins(ds)
                    Case "AutoUpdate"
                        uc = New ucAutoUpdate(ds)
                    Case "BIOS"
                        uc = New ucBIOS(ds)
                    Case "Components"
                        uc = New ucComponents(ds)
                    Case "CPU"
                        uc = New ucCPU(ds)
                    Case "Desktop"
                        uc = New ucDesktop(ds)
                    Case "Devices"
                        uc = New ucDevices(ds)
                    Case "Disks"
                        uc = New ucDisks(ds)
                    Case "Drives"
                        uc = New ucDrives(ds)
                    Case "Email"
                        uc = New ucEmail(ds)
                    Case "EventLogs"
                        uc = New ucEventLogs(ds)
                    Case "EventLogSettings"
                        uc = New ucEventLogSettings(ds)
                    Case "FileInfo"
                        uc = New ucFileInfo(ds)
                    Case "Internet"
                        uc = New ucInternet(ds)
                    Case "Mapped"
                        uc = New ucMapped(ds)
                    Case "Memory"
                        uc = New ucMemory(ds)
                    Case "Modem"
                        uc = New ucModem(ds)
                    Case "Monitor"
                        uc = New ucMonitor(ds)
                    Case "Motherboard"
                        uc = New ucMotherboard(ds)
                    Case "Mouse"
                        uc = New ucMouse(ds)
                    Case "NetAdapter"
                        uc = New ucNetAdapter(ds)
                    Case "NetConfig"
                        uc = New ucNetConfig(ds)
                    Case "OS"
                        uc = New ucOS(ds)
                    Case "PC"
                        uc = New ucPC(ds)
                    Case "Permissions"
                        uc = New ucPermissions(ds)
                    Case "Ports"
                        uc = New ucPorts(ds)
                    Case "Printers"
                        uc = New ucPrinters(ds)
                    Case "Processes"
                        uc = New ucProcesses(ds)
                    Case "Profiles"
                        uc = New ucProfiles(ds)
                    Case "QFE"
                        uc = New ucQFE(ds)
                    Case "Registry"
                        uc = New ucRegistry(ds)
                    Case "Services"
                        uc = New ucServices(ds)
                    Case "Shares"
                        uc = New ucShares(ds)
                    Case "Software"
                        uc = New ucSoftware(ds)
                    Case "SOS"
                        uc = New ucSOS(ds)
                    Case "Startup"
                        uc = New ucStartup(ds)

                    Case "SystemDrivers"
                        uc = New ucSystemDrivers(ds)
                    Case "SystemInfo"
                        uc = New ucSystemInfo(ds)
                    Case "Tasks"
                        uc = New ucTasks(ds)
                    Case "UserLogin"
                        uc = New ucUserLogin(ds)
                    Case "Video"
                        uc = New ucVideo(ds)
                    Case "Virus"
                        uc = New ucVirus(ds)
                End Select
                ' Mono's Binding does not turn a Boolean column into the CheckState a check box
                ' binds, so those bindings are formatted here.
                For Each c As Control In uc.Controls
                    ' Only bindings on the report control's direct child controls get the format
                    ' handler; controls nested deeper keep their bindings as they are.
                    For Each b As Binding In c.DataBindings
                        If b.PropertyName = "CheckState" Then AddHandler b.Format, AddressOf FormatCheckState
                    Next
                Next

                ' Panel2 holds one control at a time. The report control replaces whatever view
                ' was showing; a replaced report control is disposed.
                If SplitContainer1.Panel2.HasChildren AndAlso TypeOf SplitContainer1.Panel2.Controls(0) Is UserControl Then SplitContainer1.Panel2.Controls(0).Dispose()
                SplitContainer1.Panel2.Controls.Clear()
                uc.Dock = DockStyle.Fill
                SplitContainer1.Panel2.Controls.Add(uc)

        End Select

    End Sub


    ''' <summary>
    ''' Format handler for CheckState bindings: DBNull becomes Indeterminate, True becomes Checked
    ''' and False becomes Unchecked. For example, a column value of False shows an empty box, and a
    ''' null shows the third, indeterminate state.
    ''' </summary>
    Private Sub FormatCheckState(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If e.Value Is DBNull.Value Then e.Value = CheckState.Indeterminate Else e.Value = If(CBool(e.Value), CheckState.Checked, CheckState.Unchecked)
    End Sub


    ''' <summary>
    ''' Switches to the grid: it unchecks the other two view items, puts the reusable grid in
    ''' Panel2, stores the choice as the default view and shows SelectedTable.
    ''' </summary>
    Private Sub tsmiViewGrid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiViewGrid.Click
        tsmiViewText.Checked = False
        tsmiViewReport.Checked = False
        CurrentView = Views.GridView
        ' A report control is disposed before the panel is cleared. The grid and the text box are
        ' not UserControls, so Clear only removes them and they stay usable for later switches.
        If SplitContainer1.Panel2.HasChildren AndAlso TypeOf SplitContainer1.Panel2.Controls(0) Is UserControl Then SplitContainer1.Panel2.Controls(0).Dispose()
        SplitContainer1.Panel2.Controls.Clear()
        dgv.Dock = DockStyle.Fill
        ' Rows can't be added or deleted through the grid, and each column is sized to fit every
        ' cell's content.
        dgv.AllowUserToAddRows = False
        dgv.AllowUserToDeleteRows = False
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        SplitContainer1.Panel2.Controls.Add(dgv)
        ' GUI_Load reads this setting to choose the view at the next start.
        My.Settings.DefaultView = "Grid"
        ShowTable()
    End Sub


    ''' <summary>
    ''' Same sequence as the grid switch, but with the reusable multi-line text box placed in
    ''' Panel2.
    ''' </summary>
    Private Sub tsmiViewText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiViewText.Click
        tsmiViewGrid.Checked = False
        tsmiViewReport.Checked = False
        CurrentView = Views.TextView
        If SplitContainer1.Panel2.HasChildren AndAlso TypeOf SplitContainer1.Panel2.Controls(0) Is UserControl Then SplitContainer1.Panel2.Controls(0).Dispose()
        SplitContainer1.Panel2.Controls.Clear()
        tbv.Multiline = True
        tbv.ScrollBars = ScrollBars.Both
        tbv.Dock = DockStyle.Fill
        SplitContainer1.Panel2.Controls.Add(tbv)
        My.Settings.DefaultView = "Text"
        ShowTable()
    End Sub


    ''' <summary>
    ''' Report view leaves Panel2 as it is, because ShowTable replaces the panel's content with a
    ''' new report control.
    ''' </summary>
    Private Sub tsmiViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiViewReport.Click
        tsmiViewGrid.Checked = False
        tsmiViewText.Checked = False
        CurrentView = Views.ReportView
        My.Settings.DefaultView = "Report"
        ShowTable()
    End Sub


    ''' <summary>
    ''' Loads an exported XML file into the current dataset, rebuilds the tree from its tables and
    ''' shows the SOS table.
    ''' </summary>
    Private Sub tsmiDataImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDataImport.Click
        OpenFileDialog1.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
        OpenFileDialog1.DefaultExt = ".xml"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        ' Reinitialize the dataset
        If ds.SOS.Count > 0 Then
            ' The dataset is cleared, only when SOS has rows, before the file is read. A failed
            ' read below therefore leaves it cleared or partly filled while the old tree stays.
            ds.Clear()
        End If

        Try
            Dim settings As New System.Xml.XmlReaderSettings
            ' Prohibit makes a file that contains a DTD fail with an exception, which is reported
            ' below. A Nothing resolver keeps the reader from fetching any external resource.
            settings.DtdProcessing = System.Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Using reader As System.Xml.XmlReader = System.Xml.XmlReader.Create(OpenFileDialog1.FileName, settings)
                ' IgnoreSchema skips any inline schema, so files from both export commands are
                ' read the same way. Data that doesn't fit the dataset's existing tables and
                ' columns is dropped.
                ds.ReadXml(reader, XmlReadMode.IgnoreSchema)
            End Using
        Catch ex As Exception
            MsgBox("Could not import data from XML file" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try

        ' Marks the first SOS row when the file has one; this line runs outside the Try.
        If ds.SOS.Count > 0 Then ds.SOS(0).RecordType = "Imported"

        ' Build the tree
        BuildTree()

        SelectedTable = "SOS"
        ShowTable()
    End Sub


    ''' <summary>
    ''' Writes the dataset as XML without a schema. The suggested file name is the first SOS row's
    ''' PC name, an underscore and today's date as eight digits, year first, followed by .xml.
    ''' </summary>
    Private Sub tsmiDataExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDataExport.Click
        If ds.SOS.Count = 0 Then
            MsgBox("There's no data to export", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub

        End If
        SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
        SaveFileDialog1.FileName = ds.SOS(0).PC_Name & "_" & Now.ToString("yyyyMMdd") & ".xml"
        SaveFileDialog1.DefaultExt = ".xml"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        Try
            ds.WriteXml(SaveFileDialog1.FileName)
        Catch ex As Exception
            MsgBox("Could not export data to XML file" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' Same as the plain export, except that WriteSchema puts the dataset's XSD inline ahead of the
    ''' data. The import ignores that schema when reading the file back.
    ''' </summary>
    Private Sub tsmiDataExportSchema_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDataExportSchema.Click
        If ds.SOS.Count = 0 Then
            MsgBox("There's no data to export", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub

        End If
        SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.Filter = "XML files (*.xml)|*.xml|All files (*.*)|*.*"
        SaveFileDialog1.FileName = ds.SOS(0).PC_Name & "_" & Now.ToString("yyyyMMdd") & ".xml"
        SaveFileDialog1.DefaultExt = ".xml"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        Try
            ds.WriteXml(SaveFileDialog1.FileName, System.Data.XmlWriteMode.WriteSchema)
        Catch ex As Exception
            MsgBox("Could not export data to XML file" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Copies every dataset table into the chosen .mdb file, with one CopyToMDB call per table in
    ''' the dataset's table order.
    ''' </summary>
    Private Sub tsmiDataAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDataAccess.Click
        If ds.SOS.Count = 0 Then
            MsgBox("There's no data to export", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If

        SaveFileDialog1.Filter = "Microsoft Access files (*.mdb)|*.mdb|All files (*.*)|*.*"
        SaveFileDialog1.FileName = ds.SOS(0).PC_Name & "_" & Now.ToString("yyyyMMdd") & ".mdb"
        SaveFileDialog1.DefaultExt = ".mdb"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        Try
            Dim acc As New dt2mdb

            Me.Cursor = Cursors.WaitCursor

            For Each table As DataTable In ds.Tables
                ' An exception for any table stops the loop, resets the cursor and shows a
                ' message, and later tables aren't copied.
                acc.CopyToMDB(table, SaveFileDialog1.FileName, False)
            Next
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Could not export data to Microsoft Access" & vbCr & ex.Message, _
            MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try


    End Sub


    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiHelpAbout.Click
        Dim frmAbout As New fmAbout
        frmAbout.ShowDialog()
    End Sub


    ''' <summary>
    ''' Saves the whole text report, prepared with or without details as DoDetails says, to the
    ''' chosen file.
    ''' </summary>
    Private Sub tsmiFileSaveText_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFileSaveText.Click
        If ds.SOS.Count = 0 Then
            MsgBox("There's no data to save", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub

        End If
        SaveFileDialog1.OverwritePrompt = True
        SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        SaveFileDialog1.FileName = ds.SOS(0).PC_Name & "_" & Now.ToString("yyyyMMdd") & ".txt"
        SaveFileDialog1.DefaultExt = ".txt"
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        Try
            Dim txt As New TextReport(ds)
            Dim report As String = txt.PrepareReport(DoDetails)
            ' FileMode.Create replaces the content of an existing file of that name.
            Using fs As New System.IO.FileStream(SaveFileDialog1.FileName, System.IO.FileMode.Create)
                Using sw As New System.IO.StreamWriter(fs)
                    sw.Write(report)
                    sw.Close()
                End Using
                fs.Close()
            End Using
        Catch ex As Exception
            MsgBox("Could not save text report" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try


    End Sub


    ''' <summary>
    ''' The menu item's new check state becomes DoDetails and the stored default, which GUI_Load
    ''' reads back. It affects the saved and the printed report.
    ''' </summary>
    Private Sub tsmiDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiDetails.Click
        DoDetails = tsmiDetails.Checked
        My.Settings.DefaultDoDetails = DoDetails
    End Sub


    ''' <summary>
    ''' The dialog opens on the current form font. On OK the form font changes and is stored with
    ''' FontConverter in the string form that GUI_Load parses; child controls that don't set their
    ''' own font take on the form's.
    ''' </summary>
    Private Sub tsmiOptionsFonts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiOptionsFonts.Click
        FontDialog1.Font = Me.Font
        If FontDialog1.ShowDialog() = DialogResult.OK Then
            Dim c As New System.Drawing.FontConverter()
            Me.Font = FontDialog1.Font
            My.Settings.DefaultFont = c.ConvertToString(Me.Font)

        End If
    End Sub


    ''' <summary>
    ''' Looks up the PC name typed into tstbFViewOther in the configured database. If any records
    ''' exist, they become the current dataset.
    ''' </summary>
    Private Sub tstbFViewOther_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tstbFViewOther.Click
        If My.Settings.DatabaseProvider = "None" Then
            MsgBox("There is currently no database configured", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' A click while the box shows its prompt text only clears it. A later click, or Enter,
        ' runs the lookup with whatever was typed.
        If tstbFViewOther.Text = "Enter a PC Name" Then
            tstbFViewOther.Text = ""
            Exit Sub
        End If

        Try
            Dim db As New Database
            Dim tmp As New BRAVONODataSet

            ' Letters, digits and these characters are accepted. For example, PC-01 passes while
            ' PC 01 stops at the space; an empty name has no characters to test and goes on to the
            ' query.
            Dim goodchars As String = "!@#$%^&()-_{}.~"

            Dim pcName As String = tstbFViewOther.Text

            'test the name for illegal characters
            For Each Ch As Char In pcName.ToCharArray
                If Not Char.IsLetterOrDigit(Ch) And Not goodchars.Contains(Ch.ToString) Then
                    MsgBox("Invalid PC Name", MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                End If
            Next

            Me.Cursor = Cursors.WaitCursor
            db.QueryData(tmp, "", tstbFViewOther.Text, False)

            ' ds is replaced only when the query found SOS rows, so a lookup that finds nothing
            ' leaves the shown data as it was.
            If tmp.SOS.Count = 0 Then
                Me.Cursor = Cursors.Default
                MsgBox("Could not find any records for the PC", MsgBoxStyle.Exclamation, "Warning")
                Exit Sub
            End If


            ' RemotePC takes the looked-up name so that a later save writes under it. The old
            ' dataset object is dropped, and ShowTable rebinds the view to the new one.
            RemotePC = pcName
            ds = tmp

            BuildTree()

            SelectedTable = "SOS"
            ShowTable()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Could not query the database" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Enter runs the lookup through the box's click handler, so it also goes through the
    ''' prompt-text check.
    ''' </summary>
    Private Sub tstbFViewOther_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tstbFViewOther.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            tstbFViewOther.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Lists every table of the current dataset, whether it has rows or not, with SOS first and the
    ''' rest sorted by name. Collection runs build the tree instead from only the tables they
    ''' filled.
    ''' </summary>
    Private Sub BuildTree()
        Dim i As Int32 = 0
        ' With n tables in the dataset the array has n slots, and the loop fills each of them
        ' before sorting.
        Dim list(ds.Tables.Count - 1) As String
        For Each table As DataTable In ds.Tables
            list(i) = table.TableName
            i += 1
        Next
        Array.Sort(list)

        TreeView1.Nodes.Clear()
        TreeView1.Nodes.Add("SOS")
        For Each item As String In list
            If item <> "SOS" Then
                TreeView1.Nodes.Add(item)
            End If
        Next

    End Sub


    ''' <summary>
    ''' Same lookup as tstbFViewOther_Click, but for this machine's name and with a different
    ''' message when nothing is found.
    ''' </summary>
    Private Sub tsmiFViewPC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFViewPC.Click
        Try
            Dim db As New Database
            Dim tmp As New BRAVONODataSet
            Dim goodchars As String = "!@#$%^&()-_{}.~"
            Dim ThisPC As String = Environment.MachineName

            'test the name for illegal characters
            For Each Ch As Char In ThisPC.ToCharArray
                If Not Char.IsLetterOrDigit(Ch) And Not goodchars.Contains(Ch.ToString) Then
                    MsgBox("Invalid PC Name", MsgBoxStyle.Exclamation, "Error")
                    Exit Sub
                End If
            Next

            Me.Cursor = Cursors.WaitCursor
            db.QueryData(tmp, "", Environment.MachineName, False)

            If tmp.SOS.Count = 0 Then
                Me.Cursor = Cursors.Default
                MsgBox("Could not find any records for this PC", MsgBoxStyle.Information, "Sorry")
                Exit Sub
            End If


            ds = tmp

            BuildTree()

            SelectedTable = "SOS"
            ShowTable()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Could not query the database" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try

    End Sub


    Private Sub tsmiFileExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmiFileExit.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Prints the whole text report in 10-point Arial through a new PrintDocument. That document
    ''' copies PrintDocument1's printer and page settings, which the page setup dialog edits.
    ''' </summary>
    Private Sub tsmiFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFilePrint.Click
        PrintDialog1.Document = PrintDocument1
        If ds.SOS.Count = 0 Then
            MsgBox("There's no data to print", MsgBoxStyle.Exclamation, "Warning")
            Exit Sub
        End If
        Try
            If PrintDialog1.ShowDialog() = DialogResult.OK Then
                Dim txt As New TextReport(ds)
                ' Each tab character becomes four spaces before printing. PrintPage then reads the
                ' report line by line from the shared reader.
                Dim report As String = txt.PrepareReport(DoDetails).Replace(Chr(9), "    ")
                streamToPrint = New System.IO.StringReader(report)
                Try
                    printFont = New Font("Arial", 10)
                    Dim pd As New System.Drawing.Printing.PrintDocument()
                    pd.PrinterSettings = PrintDocument1.PrinterSettings
                    pd.DefaultPageSettings = PrintDocument1.DefaultPageSettings
                    AddHandler pd.PrintPage, AddressOf PrintPage

                    ' Print raises PrintPage once per page until the handler sets HasMorePages to
                    ' False. The reader is closed in the Finally only after that.
                    pd.Print()

                Finally
                    streamToPrint.Close()
                End Try

            End If

        Catch ex As Exception
            MsgBox("Could not print the report" & vbCr & ex.Message, MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End Try

    End Sub


    ''' <summary>
    ''' Opens the page setup dialog on PrintDocument1. Its settings are copied into every print job
    ''' made in tsmiFilePrint_Click.
    ''' </summary>
    Private Sub tsmiFilePrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmiFilePrintPreview.Click
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.ShowDialog()

    End Sub


    ''' <summary>
    ''' Draws as many report lines as fit between the top and bottom margins. Each page continues
    ''' from wherever the shared reader stopped on the previous page.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim linesPerPage As Single = 0
        Dim count As Int32 = 0
        ' Mono workaround: Mono's printer page draws in points, not in the hundredths of an inch of
        ' MarginBounds and GetHeight that a Windows printer page draws in (one Graphics for all pages)
        If Type.GetType("Mono.Runtime") IsNot Nothing Then ev.Graphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
        Dim leftMargin As Single = ev.MarginBounds.Left
        Dim topMargin As Single = ev.MarginBounds.Top

        Dim line As String = Nothing

        Dim yPos As Single = 0
        Dim xPos As Single = 0

        ' Lines per page is the margin height divided by the font's line height, both in the
        ' page's units. For example, 960 divided by 16 gives 60, so counts 0 through 59 pass the
        ' loop test and 60 lines are drawn.
        linesPerPage = ev.MarginBounds.Height / printFont.GetHeight(ev.Graphics)

        ' As long as this is less than the total number of lines
        ' print a line from the stream buffer.
        While count < linesPerPage

            ' The count is tested before a line is read, so a page that fills up never consumes a
            ' line it doesn't draw; that line starts the next page.
            line = streamToPrint.ReadLine()
            ' Make sure the end of the stream hasn't been reached
            If line Is Nothing Then
                Exit While
            End If

            ' Calculate the next line position from upper margin, 
            ' number of lines printed previously multiplied by
            ' the printing font height.
            yPos = topMargin + (count * printFont.GetHeight(ev.Graphics))

            ' Draw the Text.
            ev.Graphics.DrawString(line, printFont, System.Drawing.Brushes.Black, leftMargin, yPos, New StringFormat())
            count += 1
        End While

        ' Set the HasMorePages property of the PrintPageEventArgs 
        ' To true or false based on the end of the stream object.
        If Not (line Is Nothing) Then
            ' A last line that isn't Nothing means the page filled before the report ended, so
            ' another page is requested. Nothing means the reader is exhausted.
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub


    Private Sub tsmi_HelpContents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmi_HelpContents.Click
        ' Opens the help file at its default page.
        Help.ShowHelp(Me, "BRAVONO.chm")
    End Sub

    Private Sub tsmi_HelpIndex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmi_HelpIndex.Click
        ' Type.GetType finds Mono.Runtime only when running on Mono, so this test chooses between
        ' the two branches, as PrintPage does.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' Mono's ShowHelpIndex does nothing: open the file, whose viewer shows its index
            Help.ShowHelp(Me, "BRAVONO.chm")
        Else
            Help.ShowHelpIndex(Me, "BRAVONO.chm")
        End If
    End Sub


End Class
