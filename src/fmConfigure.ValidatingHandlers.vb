' Saves each setting on the configuration form into the cfg store as the user edits it, one key
' per control. Most handlers run on Validating and write a check box's state, a combo or text
' box's text, or an up-down's value as a string under the Application section; the view, details,
' font and list-view settings go under the User section instead. Click handlers on linked check
' boxes keep dependent options consistent: any profile sub-option forces the profiles box on,
' clearing profiles clears all five sub-options, and permissions and shares are tied together the
' same way. A control changed in code gets no Validating of its own, so these Click handlers also
' write the dependent key themselves. The connection string is stored either as typed or passed
' through crypt, depending on the encrypt box.
Partial Public Class fmConfigure
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used by cbEncrypt_Click and tbConnect_Validating, which both call Encrypt on it directly, so
    ''' it must hold an instance before either of them runs.
    ''' </summary>
    Private crypt As Crypt

    ''' <summary>
    ''' Runs on Click rather than Validating, so toggling the box rewrites ConnectionString at once
    ''' in the matching form. With AutoCheck, Checked already holds the new state when Click is
    ''' raised. For example, checking the box while tbConnect holds "Server=x" stores crypt's output
    ''' for that text; unchecking it stores "Server=x" again.
    ''' </summary>
    Private Sub cbEncrypt_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEncrypt.Click
        If cbEncrypt.Checked Then
            cfg.SetValue(ConfigXML.Section.Application, "ConnectionString", crypt.Encrypt(tbConnect.Text))
        Else
            cfg.SetValue(ConfigXML.Section.Application, "ConnectionString", tbConnect.Text)
        End If
    End Sub

    ''' <summary>
    ''' Validating is raised when focus leaves the control. None of these handlers sets e.Cancel, so
    ''' saving never holds focus back. Boolean.ToString yields "True" or "False", the same strings
    ''' the Click handlers below write literally.
    ''' </summary>
    Private Sub cbEventLogs_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbEventLogs.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoEventLogs", cbEventLogs.Checked.ToString)
    End Sub

    Private Sub cbFileInfo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbFileInfo.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoFileInfo", cbFileInfo.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Mapped depends on profiles. Setting cbProfiles.Checked in code raises neither its Click nor,
    ''' since it never had focus, its Validating, so DoProfiles is written here directly. Unchecking
    ''' mapped leaves profiles unchanged.
    ''' </summary>
    Private Sub cbMapped_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMapped.Click
        If cbMapped.Checked Then
            cbProfiles.Checked = True
            cfg.SetValue(ConfigXML.Section.Application, "DoProfiles", "True")
        End If
    End Sub

    Private Sub cbMapped_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbMapped.Validating
        ' DoMapped itself is saved only here, when focus leaves the box, or by cbProfiles_Click
        ' when profiles is cleared.
        cfg.SetValue(ConfigXML.Section.Application, "DoMapped", cbMapped.Checked.ToString)
    End Sub

    Private Sub cbMemory_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbMemory.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoMemory", cbMemory.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Handles Validated rather than Validating. Since no handler here cancels validation, it runs
    ''' on the same focus change, just after the Validating stage.
    ''' </summary>
    Private Sub cbModem_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbModem.Validated
        cfg.SetValue(ConfigXML.Section.Application, "DoModem", cbModem.Checked.ToString)
    End Sub

    Private Sub cbMonitor_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbMonitor.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoMonitor", cbMonitor.Checked.ToString)
    End Sub

    Private Sub cbMotherboard_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbMotherboard.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoMotherboard", cbMotherboard.Checked.ToString)
    End Sub

    Private Sub cbMouse_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbMouse.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoMouse", cbMouse.Checked.ToString)
    End Sub

    Private Sub cbNetAdapter_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbNetAdapter.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoNetAdapter", cbNetAdapter.Checked.ToString)
    End Sub

    Private Sub cbNetConfig_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbNetConfig.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoNetConfig", cbNetConfig.Checked.ToString)
    End Sub

    Private Sub cbOS_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbOS.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoOS", cbOS.Checked.ToString)
    End Sub

    Private Sub cbPC_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbPC.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoPC", cbPC.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Permissions depends on shares: checking it forces shares on and stores DoShares as "True"
    ''' immediately. Unchecking permissions leaves shares as they are.
    ''' </summary>
    Private Sub cbPermissions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPermissions.Click
        If cbPermissions.Checked Then
            cbShares.Checked = True
            cfg.SetValue(ConfigXML.Section.Application, "DoShares", "True")
        End If
    End Sub

    Private Sub cbPermissions_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbPermissions.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoPermissions", cbPermissions.Checked.ToString)
    End Sub

    Private Sub cbPorts_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbPorts.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoPorts", cbPorts.Checked.ToString)
    End Sub

    Private Sub cbPrinters_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbPrinters.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoPrinters", cbPrinters.Checked.ToString)
    End Sub

    Private Sub cbProcesses_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbProcesses.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoProcesses", cbProcesses.Checked.ToString)
    End Sub

    Private Sub cbQFE_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbQFE.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoQFE", cbQFE.Checked.ToString)
    End Sub

    Private Sub cbRegistry_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbRegistry.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoRegistry", cbRegistry.Checked.ToString)
    End Sub

    Private Sub cbServices_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbServices.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoServices", cbServices.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Reverse side of the shares and permissions link: clearing shares also clears permissions and
    ''' writes "False" for it, because cbPermissions gets no event of its own from this change.
    ''' Checking shares leaves permissions untouched.
    ''' </summary>
    Private Sub cbShares_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbShares.Click
        If Not cbShares.Checked Then
            cbPermissions.Checked = False
            cfg.SetValue(ConfigXML.Section.Application, "DoPermissions", "False")
        End If
    End Sub

    ''' <summary>
    ''' Saved on leaving the box, so after a click the value written by cbPermissions_Click is
    ''' confirmed here with the same state.
    ''' </summary>
    Private Sub cbShares_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbShares.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoShares", cbShares.Checked.ToString)
    End Sub

    Private Sub cbSoftware_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbSoftware.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoSoftware", cbSoftware.Checked.ToString)
    End Sub

    Private Sub cbSystemInfo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbSystemInfo.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoSystemInfo", cbSystemInfo.Checked.ToString)
    End Sub

    Private Sub cbTasks_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbTasks.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoTasks", cbTasks.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Stored under the key UsePingValidation, not a "Do" key like the other check boxes.
    ''' </summary>
    Private Sub cbUsePing_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbUsePing.Validating
        cfg.SetValue(ConfigXML.Section.Application, "UsePingValidation", cbUsePing.Checked.ToString)
    End Sub

    Private Sub cbUserLogin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbUserLogin.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoUserLogin", cbUserLogin.Checked.ToString)
    End Sub

    Private Sub cbVideo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbVideo.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoVideo", cbVideo.Checked.ToString)
    End Sub

    Private Sub cbVirus_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbVirus.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoVirus", cbVirus.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Stores the combo's displayed Text, not its index, so whatever text the box shows at the time
    ''' is saved as is.
    ''' </summary>
    Private Sub cmbErrLogLevel_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbErrLogLevel.Validating
        cfg.SetValue(ConfigXML.Section.Application, "ErrorLogLevel", cmbErrLogLevel.Text)
    End Sub

    Private Sub cmbPollLogLevel_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPollLogLevel.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PollLogLevel", cmbPollLogLevel.Text)
    End Sub

    ''' <summary>
    ''' DatabaseProvider is written first, whatever the text. Only the exact text "None" then clears
    ''' the connection. Clearing tbConnect.Text in code raises no Validating for it, so
    ''' ConnectionString is emptied here directly. It is stored as an empty string even when
    ''' cbEncrypt is checked.
    ''' </summary>
    Private Sub cmbProvider_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbProvider.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DatabaseProvider", cmbProvider.Text)
        If cmbProvider.Text = "None" Then
            tbConnect.Text = ""
            cfg.SetValue(ConfigXML.Section.Application, "ConnectionString", "")
        End If
    End Sub

    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, and its ToString uses the current culture. A value of 30
    ''' is stored as "30"; with decimal places shown, 2.5 may be stored as "2.5" or "2,5" depending
    ''' on that culture.
    ''' </summary>
    Private Sub nudByAge_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles nudByAge.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PollByAge", nudByAge.Value.ToString)
    End Sub

    Private Sub nudEventsByDays_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles nudEventsByDays.Validating
        ' The control is named for days but the key is EventsByDay, singular.
        cfg.SetValue(ConfigXML.Section.Application, "EventsByDay", nudEventsByDays.Value.ToString)
    End Sub

    Private Sub nudEventsByLines_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles nudEventsByLines.Validating
        ' Same pattern: nudEventsByLines writes the key EventsByLine.
        cfg.SetValue(ConfigXML.Section.Application, "EventsByLine", nudEventsByLines.Value.ToString)
    End Sub

    Private Sub nudPollTimeout_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles nudPollTimeout.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PollTimeout", nudPollTimeout.Value.ToString)
    End Sub

    Private Sub nudPoolSize_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles nudPoolSize.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PoolSize", nudPoolSize.Value.ToString)
    End Sub

    ''' <summary>
    ''' Uses the same branch as cbEncrypt_Click, so editing the text and toggling the box store the
    ''' connection string in the same form. With encryption on, typing "Server=x" and leaving the
    ''' box stores the encrypted text; with it off, "Server=x" is stored verbatim.
    ''' </summary>
    Private Sub tbConnect_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbConnect.Validating
        Dim cs As String
        If cbEncrypt.Checked Then
            cs = crypt.Encrypt(tbConnect.Text)
        Else
            cs = tbConnect.Text
        End If
        cfg.SetValue(ConfigXML.Section.Application, "ConnectionString", cs)
    End Sub

    Private Sub tbDomain_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbDomain.Validating
        cfg.SetValue(ConfigXML.Section.Application, "Domain", tbDomain.Text)
    End Sub

    Private Sub tbErrLogFile_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbErrLogFile.Validating
        cfg.SetValue(ConfigXML.Section.Application, "ErrorLog", tbErrLogFile.Text)
    End Sub

    Private Sub tbFileInfoList_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbFileInfoList.Validating
        ' Appends a carriage return to the box's text before storing. For example, "a.dll" becomes
        ' "a.dll" followed by vbCr, and an empty box is stored as a lone vbCr.
        cfg.SetValue(ConfigXML.Section.Application, "FileInfoList", tbFileInfoList.Text & vbCr)
    End Sub

    Private Sub tbLastLoginFile_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbLastLoginFile.Validating
        cfg.SetValue(ConfigXML.Section.Application, "LastLoginFile", tbLastLoginFile.Text)
    End Sub

    Private Sub tbPollLogDir_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbPollLogDir.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PollLogDirectory", tbPollLogDir.Text)
    End Sub

    Private Sub tbNameFilter_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbNameFilter.Validating
        cfg.SetValue(ConfigXML.Section.Application, "NameFilter", tbNameFilter.Text)
    End Sub

    Private Sub tbOUFilter_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbOUFilter.Validating
        ' The key uses an underscore, OU_Filter, unlike the control name.
        cfg.SetValue(ConfigXML.Section.Application, "OU_Filter", tbOUFilter.Text)
    End Sub

    Private Sub tbPollByFileFile_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbPollByFileFile.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PollByFileFile", tbPollByFileFile.Text)
    End Sub

    Private Sub tbRegistryList_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbRegistryList.Validating
        ' Same handling as FileInfoList: the registry list text is stored with a trailing vbCr
        ' added.
        cfg.SetValue(ConfigXML.Section.Application, "RegistryList", tbRegistryList.Text & vbCr)
    End Sub

    Private Sub tbSUS_Server_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbSUS_Server.Validating
        cfg.SetValue(ConfigXML.Section.Application, "SUS_Server", tbSUS_Server.Text)
    End Sub

    Private Sub tbVersionFile_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbVersionFile.Validating
        cfg.SetValue(ConfigXML.Section.Application, "VersionFile", tbVersionFile.Text)
    End Sub

    ''' <summary>
    ''' Goes to the User section, as do DefaultDoDetails, DefaultFont and ListViewView; every other
    ''' key in this form goes to Application.
    ''' </summary>
    Private Sub cmbDefaultView_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbDefaultView.Validating
        cfg.SetValue(ConfigXML.Section.User, "DefaultView", cmbDefaultView.Text)
    End Sub

    Private Sub cbDefaultDoDetails_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbDefaultDoDetails.Validating
        cfg.SetValue(ConfigXML.Section.User, "DefaultDoDetails", cbDefaultDoDetails.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Uses Validated like cbModem; the font text is stored as typed.
    ''' </summary>
    Private Sub tbDefaultFont_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbDefaultFont.Validated
        cfg.SetValue(ConfigXML.Section.User, "DefaultFont", tbDefaultFont.Text)
    End Sub

    ''' <summary>
    ''' Like the other combos, stores the visible text of the poll method choice.
    ''' </summary>
    Private Sub cmbPollMethod_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbPollMethod.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PollMethod", cmbPollMethod.Text)
    End Sub

    ''' <summary>
    ''' Desktop depends on profiles; same pattern as cbMapped_Click, writing DoProfiles here because
    ''' cbProfiles raises no event when set in code.
    ''' </summary>
    Private Sub cbDesktop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDesktop.Click
        If cbDesktop.Checked Then
            cbProfiles.Checked = True
            cfg.SetValue(ConfigXML.Section.Application, "DoProfiles", "True")
        End If
    End Sub

    Private Sub cbDesktop_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbDesktop.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoDesktop", cbDesktop.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Email depends on profiles in the same way.
    ''' </summary>
    Private Sub cbEmail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEmail.Click
        If cbEmail.Checked Then
            cbProfiles.Checked = True
            cfg.SetValue(ConfigXML.Section.Application, "DoProfiles", "True")
        End If
    End Sub

    Private Sub cbEmail_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbEmail.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoEmail", cbEmail.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Internet depends on profiles in the same way.
    ''' </summary>
    Private Sub cbInternet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbInternet.Click
        If cbInternet.Checked Then
            cbProfiles.Checked = True
            cfg.SetValue(ConfigXML.Section.Application, "DoProfiles", "True")
        End If
    End Sub

    Private Sub cbInternet_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbInternet.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoInternet", cbInternet.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Unchecking profiles clears all five sub-options and writes "False" for each. Setting their
    ''' Checked in code does not raise their Click handlers, so nothing turns profiles back on.
    ''' Checking profiles leaves the sub-options as they were.
    ''' </summary>
    Private Sub cbProfiles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbProfiles.Click
        If Not cbProfiles.Checked Then
            cbDesktop.Checked = False
            cbEmail.Checked = False
            cbInternet.Checked = False
            cbMapped.Checked = False
            cbStartup.Checked = False
            cfg.SetValue(ConfigXML.Section.Application, "DoDesktop", "False")
            cfg.SetValue(ConfigXML.Section.Application, "DoEmail", "False")
            cfg.SetValue(ConfigXML.Section.Application, "DoInternet", "False")
            cfg.SetValue(ConfigXML.Section.Application, "DoMapped", "False")
            cfg.SetValue(ConfigXML.Section.Application, "DoStartup", "False")
        End If
    End Sub

    ''' <summary>
    ''' Stores the profiles state when focus leaves the box, matching what the sub-option Click
    ''' handlers may already have written.
    ''' </summary>
    Private Sub cbProfiles_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbProfiles.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoProfiles", cbProfiles.Checked.ToString)
    End Sub

    ''' <summary>
    ''' DoStartup is also forced to "False" by cbProfiles_Click when profiles is cleared.
    ''' </summary>
    Private Sub cbStartup_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbStartup.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoStartup", cbStartup.Checked.ToString)
    End Sub

    Private Sub cbSystemDrivers_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbSystemDrivers.Validating
        cfg.SetValue(ConfigXML.Section.Application, "DoSystemDrivers", cbSystemDrivers.Checked.ToString)
    End Sub

    ''' <summary>
    ''' Startup depends on profiles; same pattern as the other four sub-options, with DoProfiles
    ''' written directly.
    ''' </summary>
    Private Sub cbStartup_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbStartup.Click
        If cbStartup.Checked Then
            cbProfiles.Checked = True
            cfg.SetValue(ConfigXML.Section.Application, "DoProfiles", "True")
        End If
    End Sub

    Private Sub tbPollLogFile_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbPollLogFile.Validating
        cfg.SetValue(ConfigXML.Section.Application, "PollLogFile", tbPollLogFile.Text)
    End Sub

    ''' <summary>
    ''' Stores the visible text of the generate method choice under GenerateMethod.
    ''' </summary>
    Private Sub cmbGenerate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbGenerate.Validating
        cfg.SetValue(ConfigXML.Section.Application, "GenerateMethod", cmbGenerate.Text)
    End Sub

    ''' <summary>
    ''' Stored in the User section under ListViewView as the combo's displayed text.
    ''' </summary>
    Private Sub cmbListView_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmbListView.Validating
        cfg.SetValue(ConfigXML.Section.User, "ListViewView", cmbListView.Text)
    End Sub

    ''' <summary>
    ''' Path text is stored as typed, under RunBRAVONO_Path.
    ''' </summary>
    Private Sub tbRunBRAVONO_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbRunBRAVONO.Validating
        cfg.SetValue(ConfigXML.Section.Application, "RunBRAVONO_Path", tbRunBRAVONO.Text)
    End Sub

    Private Sub tbViewBRAVONO_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbViewBRAVONO.Validating
        ' Same for the view path, under ViewBRAVONO_Path.
        cfg.SetValue(ConfigXML.Section.Application, "ViewBRAVONO_Path", tbViewBRAVONO.Text)
    End Sub

End Class
