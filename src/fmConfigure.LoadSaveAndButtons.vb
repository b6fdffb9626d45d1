' Fills configuration controls from a ConfigXML store, copies individual edits back into that
' store, and persists them when Save is clicked. LoadDefaults creates the shared cfg and crypt
' objects, so it must run before the handlers below, which all write through cfg except
' bnClose_Click. Values reach the controls only in LoadDefaults. They go back out through
' cfg.SetValue in the browse buttons, the Validating handlers and SetValueAll, and bnSave_Click
' then calls SaveSettings and closes the form. Which groups of keys LoadDefaults reads depends on
' whether their controls are Enabled, so the form's enabled layout decides which settings are
' loaded.
Imports System.ComponentModel
Imports Microsoft.Data.ConnectionUI

Partial Public Class fmConfigure
    Inherits System.Windows.Forms.Form

#Region "Declarations"
#End Region

#Region "Form Subs"
    ''' <summary>
    ''' Load the form defaults from XML config file
    ''' /// Because many of these item are disabled for all clients, these defaults will only be 
    ''' loaded if the individual forms are enabled. Otherwise, a null value will be returned
    ''' causing an error ///
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub LoadDefaults()
        ' Passes an empty path, which sends the overload to the parameterless ConfigXML and Crypt
        ' constructors, so the second argument is never used on this path.
        LoadDefaults("", "BRAVONO")
    End Sub
    ''' <summary>
    ''' Both cfg and crypt are replaced on every call, and every handler that runs afterwards works
    ''' on the new objects.
    ''' </summary>
    Public Sub LoadDefaults(ByVal ConfigPath As String, ByVal AssemblyName As String)
        ' In VB a Nothing string also compares equal to an empty string, so a Nothing path takes
        ' this same default-constructor branch.
        If ConfigPath = "" Then
            cfg = New ConfigXML()
            crypt = New Crypt()
        Else
            cfg = New ConfigXML(ConfigPath, AssemblyName)
            ' With a path, the same assembly name goes to both constructors, so cfg and crypt are
            ' built for the same name.
            crypt = New Crypt(AssemblyName)
        End If

        ' The provider, the encryption flag and the connection string are read whether or not any
        ' control is enabled, unlike every group below.
        cmbProvider.Text = cfg.GetValue(ConfigXML.Section.Application, "DatabaseProvider")
        ' cbEncrypt is set before the connection string is read because its Checked state decides
        ' whether the stored text is decrypted. The flag is stored as the text True or False,
        ' which CBool parses back.
        cbEncrypt.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "EncryptConnectString"))
        ' With encryption on, the text box shows the decrypted string while the config keeps the
        ' encrypted form; bnDbBuilder_Click encrypts again before writing it back.
        If cbEncrypt.Checked Then
            tbConnect.Text = crypt.Decrypt(cfg.GetValue(ConfigXML.Section.Application, "ConnectionString"))
        Else
            tbConnect.Text = cfg.GetValue(ConfigXML.Section.Application, "ConnectionString")
        End If
        'Only retrieve all normal Application values
        If tbErrLogFile.Enabled Then  'Identifies as a standard client
            tbErrLogFile.Text = cfg.GetValue(ConfigXML.Section.Application, "ErrorLog")
            cmbErrLogLevel.Text = cfg.GetValue(ConfigXML.Section.Application, "ErrorLogLevel")
            cbUsePing.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "UsePingValidation"))
        End If

        ' The 42 Do flags read here use the same keys, in the same order, as bnClearAll_Click,
        ' bnSelectAll_Click and SetValueAll, so adding or renaming a flag means changing all four
        ' lists together.
        If cbAccounts.Enabled Then
            ' Each flag round-trips as text: SetValueAll and the Validating handlers write
            ' Boolean.ToString, giving True or False, and CBool here turns that back into the
            ' Checked state.
            cbAccounts.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoAccounts"))
            cbAdmins.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoAdmins"))
            cbAutoUpdate.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoAutoUpdate"))
            cbBIOS.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoBIOS"))
            cbComponents.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoComponents"))
            cbCPU.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoCPU"))
            cbDesktop.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoDesktop"))
            cbDevices.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoDevices"))
            cbDisks.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoDisks"))
            cbDrives.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoDrives"))
            cbEmail.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoEmail"))
            cbEventLogSettings.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoEventLogSettings"))
            cbEventLogs.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoEventLogs"))
            cbFileInfo.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoFileInfo"))
            cbInternet.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoInternet"))
            cbMapped.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoMapped"))
            cbMemory.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoMemory"))
            cbModem.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoModem"))
            cbMonitor.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoMonitor"))
            cbMotherboard.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoMotherboard"))
            cbMouse.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoMouse"))
            cbNetAdapter.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoNetAdapter"))
            cbNetConfig.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoNetConfig"))
            cbOS.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoOS"))
            cbPC.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoPC"))
            cbPermissions.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoPermissions"))
            cbPorts.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoPorts"))
            cbPrinters.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoPrinters"))
            cbProcesses.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoProcesses"))
            cbProfiles.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoProfiles"))
            cbQFE.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoQFE"))
            cbRegistry.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoRegistry"))
            cbServices.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoServices"))
            cbShares.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoShares"))
            cbSoftware.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoSoftware"))
            cbStartup.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoStartup"))
            cbSystemDrivers.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoSystemDrivers"))
            cbSystemInfo.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoSystemInfo"))
            cbTasks.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoTasks"))
            cbUserLogin.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoUserLogin"))
            cbVideo.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoVideo"))
            cbVirus.Checked = CBool(cfg.GetValue(ConfigXML.Section.Application, "DoVirus"))

            'Only retrieve Poll subsystem values
        End If
        ' Assigning NumericUpDown.Value throws ArgumentOutOfRangeException when the number lies
        ' outside the control's Minimum and Maximum. CInt rounds fractional text to the nearest
        ' even integer, so a stored 2.5 loads as 2.
        If nudPollTimeout.Enabled Then
            nudPollTimeout.Value = CInt(cfg.GetValue(ConfigXML.Section.Application, "PollTimeout"))
            nudPoolSize.Value = CInt(cfg.GetValue(ConfigXML.Section.Application, "PoolSize"))
            tbPollLogDir.Text = cfg.GetValue(ConfigXML.Section.Application, "PollLogDirectory")
            cmbPollLogLevel.Text = cfg.GetValue(ConfigXML.Section.Application, "PollLogLevel")
            nudByAge.Value = CInt(cfg.GetValue(ConfigXML.Section.Application, "PollByAge"))
            tbPollByFileFile.Text = cfg.GetValue(ConfigXML.Section.Application, "PollByFileFile")
        End If
        ' PoolSize is read again here so it still loads when the poll timeout group is disabled
        ' but the pool size control is enabled; when both are enabled, the same key is simply read
        ' twice.
        If nudPoolSize.Enabled Then
            nudPoolSize.Value = CInt(cfg.GetValue(ConfigXML.Section.Application, "PoolSize"))
        End If
        ' Domain, OU filter and name filter are gated together by tbDomain alone, so the other two
        ' controls stay blank whenever tbDomain is disabled, even if they are enabled.
        If tbDomain.Enabled Then
            tbDomain.Text = cfg.GetValue(ConfigXML.Section.Application, "Domain")
            tbOUFilter.Text = cfg.GetValue(ConfigXML.Section.Application, "OU_Filter")
            tbNameFilter.Text = cfg.GetValue(ConfigXML.Section.Application, "NameFilter")
        End If


        ' nudEventsByLines gates both event counts and the five file, server and list paths below
        ' it. The keys looked up are EventsByLine and EventsByDay, so the config must use that
        ' spelling.
        If nudEventsByLines.Enabled Then
            nudEventsByLines.Value = CInt(cfg.GetValue(ConfigXML.Section.Application, "EventsByLine"))
            nudEventsByDays.Value = CInt(cfg.GetValue(ConfigXML.Section.Application, "EventsByDay"))
            tbLastLoginFile.Text = cfg.GetValue(ConfigXML.Section.Application, "LastLoginFile")
            tbVersionFile.Text = cfg.GetValue(ConfigXML.Section.Application, "VersionFile")
            tbSUS_Server.Text = cfg.GetValue(ConfigXML.Section.Application, "SUS_Server")
            tbFileInfoList.Text = cfg.GetValue(ConfigXML.Section.Application, "FileInfoList")
            tbRegistryList.Text = cfg.GetValue(ConfigXML.Section.Application, "RegistryList")
        End If

        ' DefaultFont, DefaultView and DefaultDoDetails come from the User section, unlike the
        ' Application-section keys around them; bnFont_Click writes DefaultFont back to that same
        ' section.
        If tbDefaultFont.Enabled Then
            tbDefaultFont.Text = cfg.GetValue(ConfigXML.Section.User, "DefaultFont")
        End If
        If cmbDefaultView.Enabled Then
            cmbDefaultView.Text = cfg.GetValue(ConfigXML.Section.User, "DefaultView")
            cbDefaultDoDetails.Checked = CBool(cfg.GetValue(ConfigXML.Section.User, "DefaultDoDetails"))
        End If
        ' PollMethod and PollLogFile depend on cmbPollMethod alone, separately from the other poll
        ' keys gated by nudPollTimeout.
        If cmbPollMethod.Enabled Then
            cmbPollMethod.Text = cfg.GetValue(ConfigXML.Section.Application, "PollMethod")
            tbPollLogFile.Text = cfg.GetValue(ConfigXML.Section.Application, "PollLogFile")
        End If

        ' tbRunBRAVONO gates the generate method, both tool paths and the User-section ListViewView
        ' setting together.
        If tbRunBRAVONO.Enabled Then
            cmbGenerate.Text = cfg.GetValue(ConfigXML.Section.Application, "GenerateMethod")
            tbRunBRAVONO.Text = cfg.GetValue(ConfigXML.Section.Application, "RunBRAVONO_Path")
            tbViewBRAVONO.Text = cfg.GetValue(ConfigXML.Section.Application, "ViewBRAVONO_Path")
            cmbListView.Text = cfg.GetValue(ConfigXML.Section.User, "ListViewView")
        End If
    End Sub

    ''' <summary>
    ''' Only values already handed to cfg through SetValue are saved. With the default
    ''' CausesValidation setting, clicking this button moves focus first, which runs the focused
    ''' check box's Validating handler before this code.
    ''' </summary>
    Private Sub bnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnSave.Click
        cfg.SaveSettings()
        MsgBox("Changes do not go into effect until the configured program is restarted", MsgBoxStyle.Information, "Reminder")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without calling SaveSettings, so this button persists nothing itself.
    ''' </summary>
    Private Sub bnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnClose.Click
        Me.Close()
    End Sub


#End Region

#Region "Button button click code"

    ''' <summary>
    ''' Clears all 42 flag check boxes and then calls SetValueAll. Setting Checked in code does not
    ''' raise the focus-driven Validating events that would otherwise copy each flag into cfg.
    ''' </summary>
    Private Sub bnClearAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnClearAll.Click
        cbAccounts.Checked = False
        cbAdmins.Checked = False
        cbAutoUpdate.Checked = False
        cbBIOS.Checked = False
        cbComponents.Checked = False
        cbCPU.Checked = False
        cbDesktop.Checked = False
        cbDevices.Checked = False
        cbDisks.Checked = False
        cbDrives.Checked = False
        cbEmail.Checked = False
        cbEventLogSettings.Checked = False
        cbEventLogs.Checked = False
        cbFileInfo.Checked = False
        cbInternet.Checked = False
        cbMapped.Checked = False
        cbMemory.Checked = False
        cbModem.Checked = False
        cbMonitor.Checked = False
        cbMotherboard.Checked = False
        cbMouse.Checked = False
        cbNetAdapter.Checked = False
        cbNetConfig.Checked = False
        cbOS.Checked = False
        cbPC.Checked = False
        cbPermissions.Checked = False
        cbPorts.Checked = False
        cbPrinters.Checked = False
        cbProcesses.Checked = False
        cbProfiles.Checked = False
        cbQFE.Checked = False
        cbRegistry.Checked = False
        cbServices.Checked = False
        cbShares.Checked = False
        cbSoftware.Checked = False
        cbStartup.Checked = False
        cbSystemDrivers.Checked = False
        cbSystemInfo.Checked = False
        cbTasks.Checked = False
        cbUserLogin.Checked = False
        cbVideo.Checked = False
        cbVirus.Checked = False
        SetValueAll()
    End Sub
    ''' <summary>
    ''' Mirrors bnClearAll_Click with every flag set to True, so SetValueAll then writes True for
    ''' all 42 keys.
    ''' </summary>
    Private Sub bnSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnSelectAll.Click
        cbAccounts.Checked = True
        cbAdmins.Checked = True
        cbAutoUpdate.Checked = True
        cbBIOS.Checked = True
        cbComponents.Checked = True
        cbCPU.Checked = True
        cbDesktop.Checked = True
        cbDevices.Checked = True
        cbDisks.Checked = True
        cbDrives.Checked = True
        cbEmail.Checked = True
        cbEventLogSettings.Checked = True
        cbEventLogs.Checked = True
        cbFileInfo.Checked = True
        cbInternet.Checked = True
        cbMapped.Checked = True
        cbMemory.Checked = True
        cbModem.Checked = True
        cbMonitor.Checked = True
        cbMotherboard.Checked = True
        cbMouse.Checked = True
        cbNetAdapter.Checked = True
        cbNetConfig.Checked = True
        cbOS.Checked = True
        cbPC.Checked = True
        cbPermissions.Checked = True
        cbPorts.Checked = True
        cbPrinters.Checked = True
        cbProcesses.Checked = True
        cbProfiles.Checked = True
        cbQFE.Checked = True
        cbRegistry.Checked = True
        cbServices.Checked = True
        cbShares.Checked = True
        cbSoftware.Checked = True
        cbStartup.Checked = True
        cbSystemDrivers.Checked = True
        cbSystemInfo.Checked = True
        cbTasks.Checked = True
        cbUserLogin.Checked = True
        cbVideo.Checked = True
        cbVirus.Checked = True
        SetValueAll()
    End Sub
    ''' <summary>
    ''' Copies each flag check box into cfg under the same key LoadDefaults reads, so a flag set
    ''' here reads back identically after SaveSettings and a reload. It writes all 42 flags even
    ''' when cbAccounts is disabled and LoadDefaults skipped them.
    ''' </summary>
    Private Sub SetValueAll()
        cfg.SetValue(ConfigXML.Section.Application, "DoAccounts", cbAccounts.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoAdmins", cbAdmins.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoAutoUpdate", cbAutoUpdate.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoBIOS", cbBIOS.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoComponents", cbComponents.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoCPU", cbCPU.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoDesktop", cbDesktop.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoDevices", cbDevices.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoDisks", cbDisks.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoDrives", cbDrives.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoEmail", cbEmail.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoEventLogSettings", cbEventLogSettings.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoEventLogs", cbEventLogs.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoFileInfo", cbFileInfo.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoInternet", cbInternet.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoMapped", cbMapped.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoMemory", cbMemory.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoModem", cbModem.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoMonitor", cbMonitor.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoMotherboard", cbMotherboard.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoMouse", cbMouse.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoNetAdapter", cbNetAdapter.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoNetConfig", cbNetConfig.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoOS", cbOS.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoPC", cbPC.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoPermissions", cbPermissions.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoPorts", cbPorts.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoPrinters", cbPrinters.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoProcesses", cbProcesses.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoProfiles", cbProfiles.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoQFE", cbQFE.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoRegistry", cbRegistry.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoServices", cbServices.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoShares", cbShares.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoSoftware", cbSoftware.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoStartup", cbStartup.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoSystemDrivers", cbSystemDrivers.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoSystemInfo", cbSystemInfo.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoTasks", cbTasks.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoUserLogin", cbUserLogin.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoVideo", cbVideo.Checked.ToString)
        cfg.SetValue(ConfigXML.Section.Application, "DoVirus", cbVirus.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Opens the data connection dialog. Nothing changes on Cancel, and the Using block disposes
    ''' the dialog either way.
    ''' </summary>
    Private Sub bnDbBuilder_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnDbBuilder.Click
        Using DataConnectionDialog As New DataConnectionDialog()
            ' Registers the library's standard data sources so the dialog has providers to offer.
            DataSource.AddStandardDataSources(DataConnectionDialog)
            ' The shared Show call returns the dialog result, and only OK lets the chosen provider
            ' and string reach the controls and cfg.
            If Microsoft.Data.ConnectionUI.DataConnectionDialog.Show(DataConnectionDialog) = Windows.Forms.DialogResult.OK Then
                cmbProvider.Text = DataConnectionDialog.SelectedDataProvider.Name
                tbConnect.Text = DataConnectionDialog.ConnectionString
                ' The provider name is stored as shown. The connection string is stored encrypted
                ' or plain according to cbEncrypt at the moment of the click, which is the same
                ' flag LoadDefaults checks before decrypting.
                cfg.SetValue(ConfigXML.Section.Application, "DatabaseProvider", cmbProvider.Text)
                Dim ConnectionString As String
                ' tbConnect keeps the plain string for display either way; only the copy handed to
                ' cfg is encrypted.
                If cbEncrypt.Checked Then
                    ConnectionString = crypt.Encrypt(tbConnect.Text)
                Else
                    ConnectionString = tbConnect.Text
                End If
                cfg.SetValue(ConfigXML.Section.Application, "ConnectionString", ConnectionString)
            End If
        End Using
    End Sub
    Private Sub bnErrLogFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnErrLogFile.Click
        ' SaveFileDialog1 is shared with bnPollFile_Click, so every option is set again here
        ' instead of relying on earlier state. The current path seeds the dialog, and cfg changes
        ' only on OK.
        SaveFileDialog1.FileName = tbErrLogFile.Text
        SaveFileDialog1.AddExtension = True
        ' With OverwritePrompt off, choosing an existing file is accepted without a confirmation.
        SaveFileDialog1.OverwritePrompt = False
        ' With AddExtension on, a name typed without an extension gets .txt appended, so errors
        ' becomes errors.txt.
        SaveFileDialog1.DefaultExt = ".txt"
        SaveFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            tbErrLogFile.Text = SaveFileDialog1.FileName
            cfg.SetValue(ConfigXML.Section.Application, "ErrorLog", tbErrLogFile.Text)
        End If
    End Sub
    ''' <summary>
    ''' SelectedPath is seeded from the text box so the browser starts at the current directory, and
    ''' the new-folder button lets the user create the log directory from the dialog.
    ''' </summary>
    Private Sub bnLogDir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnLogDir.Click
        FolderBrowserDialog1.ShowNewFolderButton = True
        FolderBrowserDialog1.SelectedPath = tbPollLogDir.Text
        If FolderBrowserDialog1.ShowDialog = DialogResult.OK Then
            tbPollLogDir.Text = FolderBrowserDialog1.SelectedPath
            cfg.SetValue(ConfigXML.Section.Application, "PollLogDirectory", tbPollLogDir.Text)
        End If
    End Sub
    ''' <summary>
    ''' OpenFileDialog1 is shared with the two executable pickers, which leave an exe-only filter
    ''' behind, so the text filter is set again on each click.
    ''' </summary>
    Private Sub bnPollByFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnPollByFile.Click
        OpenFileDialog1.FileName = tbPollByFileFile.Text
        OpenFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            tbPollByFileFile.Text = OpenFileDialog1.FileName
            cfg.SetValue(ConfigXML.Section.Application, "PollByFileFile", tbPollByFileFile.Text)
        End If
    End Sub
    ''' <summary>
    ''' The font round-trips as text: FontConverter parses the stored string into the dialog's
    ''' starting font and turns the chosen font back into the same format for the User section.
    ''' </summary>
    Private Sub bnFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnFont.Click
        Dim fc As New System.Drawing.FontConverter
        ' The conversion runs before the dialog opens, so tbDefaultFont must already hold text in
        ' FontConverter's format for the click to get as far as the dialog.
        FontDialog1.Font = CType(fc.ConvertFromString(tbDefaultFont.Text), Drawing.Font)
        If FontDialog1.ShowDialog = DialogResult.OK Then
            tbDefaultFont.Text = fc.ConvertToString(FontDialog1.Font)
            cfg.SetValue(ConfigXML.Section.User, "DefaultFont", tbDefaultFont.Text)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same save-dialog setup as bnErrLogFile_Click and resets every shared option, but
    ''' writes the result to the PollLogFile key.
    ''' </summary>
    Private Sub bnPollFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPollFile.Click
        SaveFileDialog1.FileName = tbPollLogFile.Text
        SaveFileDialog1.AddExtension = True
        SaveFileDialog1.OverwritePrompt = False
        SaveFileDialog1.DefaultExt = ".txt"
        SaveFileDialog1.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog = DialogResult.OK Then
            tbPollLogFile.Text = SaveFileDialog1.FileName
            cfg.SetValue(ConfigXML.Section.Application, "PollLogFile", tbPollLogFile.Text)
        End If
    End Sub
    ''' <summary>
    ''' Picks the run tool's executable. The filter offers only .exe files, with no All files entry.
    ''' </summary>
    Private Sub bnRunBRAVONO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnRunBRAVONO.Click
        OpenFileDialog1.FileName = tbRunBRAVONO.Text
        OpenFileDialog1.Filter = "Executable files (*.exe)|*.exe"
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            tbRunBRAVONO.Text = OpenFileDialog1.FileName
            cfg.SetValue(ConfigXML.Section.Application, "RunBRAVONO_Path", tbRunBRAVONO.Text)
        End If
    End Sub
    ''' <summary>
    ''' Works like bnRunBRAVONO_Click but for the ViewBRAVONO_Path key; both set the filter
    ''' themselves because OpenFileDialog1 is shared.
    ''' </summary>
    Private Sub bnViewBRAVONO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnViewBRAVONO.Click
        OpenFileDialog1.FileName = tbViewBRAVONO.Text
        OpenFileDialog1.Filter = "Executable files (*.exe)|*.exe"
        If OpenFileDialog1.ShowDialog = DialogResult.OK Then
            tbViewBRAVONO.Text = OpenFileDialog1.FileName
            cfg.SetValue(ConfigXML.Section.Application, "ViewBRAVONO_Path", tbViewBRAVONO.Text)
        End If
    End Sub
#End Region

#Region "Validating"

    ''' <summary>
    ''' Validating runs when focus leaves the check box, so each handler in this region copies its
    ''' flag into cfg at that point. None of them sets e.Cancel, so focus always moves on.
    ''' </summary>
    Private Sub cbAccounts_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbAccounts.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoAccounts", cbAccounts.Checked.ToString)
    End Sub
    Private Sub cbAdmins_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbAdmins.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoAdmins", cbAdmins.Checked.ToString)
    End Sub
    Private Sub cbAutoUpdate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbAutoUpdate.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoAutoUpdate", cbAutoUpdate.Checked.ToString)
    End Sub
    Private Sub cbBIOS_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbBIOS.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoBIOS", cbBIOS.Checked.ToString)
    End Sub
    ''' <summary>
    ''' Although named Validated, this is bound to the Validating event, so it runs at the same
    ''' point as the handlers around it.
    ''' </summary>
    Private Sub cbComponents_Validated(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbComponents.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoComponents", cbComponents.Checked.ToString)
    End Sub
    Private Sub cbCPU_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbCPU.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoCPU", cbCPU.Checked.ToString)
    End Sub
    Private Sub cbDevices_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbDevices.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoDevices", cbDevices.Checked.ToString)
    End Sub
    Private Sub cbDisks_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbDisks.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoDisks", cbDisks.Checked.ToString)
    End Sub
    Private Sub cbDrives_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbDrives.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoDrives", cbDrives.Checked.ToString)
    End Sub
    Private Sub cbEventLogSettings_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbEventLogSettings.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoEventLogSettings", cbEventLogSettings.Checked.ToString)
    End Sub

    ''' <summary>
    ''' This handler only stores the flag. cbEncrypt_Click has already written the ConnectionString
    ''' from tbConnect again in the matching form, so the next load reads it with the same setting.
    ''' </summary>
    Private Sub cbEncrypt_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbEncrypt.Validating
        ' Writes True or False through Boolean.ToString, which is the text LoadDefaults passes to
        ' CBool to decide whether to decrypt the connection string.
        cfg.SetValue(ConfigXML.Section.Application, "EncryptConnectString", cbEncrypt.Checked.ToString)
    End Sub

#End Region

End Class
