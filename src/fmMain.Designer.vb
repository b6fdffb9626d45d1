<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmMain))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.tspbStatus = New System.Windows.Forms.ToolStripProgressBar
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.tsmiFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiFileDoit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiFileSave = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiFileView = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiFViewPC = New System.Windows.Forms.ToolStripMenuItem
        Me.tstbFViewOther = New System.Windows.Forms.ToolStripTextBox
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiFileSaveText = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiFilePrint = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiFilePrintPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiData = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDataImport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiDataExport = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDataExportSchema = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDataAccess = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiDataWallpaper = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPoll = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPollbyAD = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPollbyBrowse = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPollbyFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPollByList = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPollByIP = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPollByNT = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiPollByAge = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiView = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiViewGrid = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiViewText = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiViewReport = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiDetails = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiOptionsFonts = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiSetup = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiSetupConfigure = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmiHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_HelpContents = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmi_HelpIndex = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmiHelpAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbDoit = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tslRemote = New System.Windows.Forms.ToolStripLabel
        Me.tstbRemotePC = New System.Windows.Forms.ToolStripTextBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tspbStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 683)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(931, 22)
        Me.StatusStrip1.TabIndex = 0
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tspbStatus
        '
        Me.tspbStatus.Name = "tspbStatus"
        Me.tspbStatus.Size = New System.Drawing.Size(300, 16)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFile, Me.tsmiData, Me.tsmiPoll, Me.tsmiView, Me.tsmiOptions, Me.tsmiSetup, Me.tsmiHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(931, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'tsmiFile
        '
        Me.tsmiFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFileDoit, Me.tsmiFileSave, Me.tsmiFileView, Me.toolStripSeparator, Me.tsmiFileSaveText, Me.toolStripSeparator1, Me.tsmiFilePrint, Me.tsmiFilePrintPreview, Me.toolStripSeparator2, Me.tsmiFileExit})
        Me.tsmiFile.Name = "tsmiFile"
        Me.tsmiFile.Size = New System.Drawing.Size(35, 20)
        Me.tsmiFile.Text = "&File"
        '
        'tsmiFileDoit
        '
        Me.tsmiFileDoit.Image = CType(resources.GetObject("tsmiFileDoit.Image"), System.Drawing.Image)
        Me.tsmiFileDoit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiFileDoit.Name = "tsmiFileDoit"
        Me.tsmiFileDoit.Size = New System.Drawing.Size(187, 22)
        Me.tsmiFileDoit.Text = "Collect Data"
        Me.tsmiFileDoit.ToolTipText = "Start the collection of data"
        '
        'tsmiFileSave
        '
        Me.tsmiFileSave.Image = CType(resources.GetObject("tsmiFileSave.Image"), System.Drawing.Image)
        Me.tsmiFileSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiFileSave.Name = "tsmiFileSave"
        Me.tsmiFileSave.Size = New System.Drawing.Size(187, 22)
        Me.tsmiFileSave.Text = "Save to Database"
        Me.tsmiFileSave.ToolTipText = "Save the data collected to the datbase"
        '
        'tsmiFileView
        '
        Me.tsmiFileView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiFViewPC, Me.tstbFViewOther})
        Me.tsmiFileView.Image = CType(resources.GetObject("tsmiFileView.Image"), System.Drawing.Image)
        Me.tsmiFileView.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.tsmiFileView.Name = "tsmiFileView"
        Me.tsmiFileView.Size = New System.Drawing.Size(187, 22)
        Me.tsmiFileView.Text = "View Database Records"
        '
        'tsmiFViewPC
        '
        Me.tsmiFViewPC.Name = "tsmiFViewPC"
        Me.tsmiFViewPC.Size = New System.Drawing.Size(160, 22)
        Me.tsmiFViewPC.Text = "For this PC"
        Me.tsmiFViewPC.ToolTipText = "Retrieve the existing records from the database for this PC"
        '
        'tstbFViewOther
        '
        Me.tstbFViewOther.Name = "tstbFViewOther"
        Me.tstbFViewOther.Size = New System.Drawing.Size(100, 21)
        Me.tstbFViewOther.Text = "Enter a PC Name"
        Me.tstbFViewOther.ToolTipText = "Enter the name of a PC to retrieve existing records from the database"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(184, 6)
        '
        'tsmiFileSaveText
        '
        Me.tsmiFileSaveText.Image = CType(resources.GetObject("tsmiFileSaveText.Image"), System.Drawing.Image)
        Me.tsmiFileSaveText.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiFileSaveText.Name = "tsmiFileSaveText"
        Me.tsmiFileSaveText.Size = New System.Drawing.Size(187, 22)
        Me.tsmiFileSaveText.Text = "Save Text Report"
        Me.tsmiFileSaveText.ToolTipText = "Save a text-version of the data collected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Use th" & _
            "e Options/Include Details in Text Report to adjust the amount of detail that will" & _
            " appear in the report"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(184, 6)
        '
        'tsmiFilePrint
        '
        Me.tsmiFilePrint.Image = CType(resources.GetObject("tsmiFilePrint.Image"), System.Drawing.Image)
        Me.tsmiFilePrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiFilePrint.Name = "tsmiFilePrint"
        Me.tsmiFilePrint.Size = New System.Drawing.Size(187, 22)
        Me.tsmiFilePrint.Text = "Print Text Report"
        Me.tsmiFilePrint.ToolTipText = "Print a text-version of the data collected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Use the Options/Includ" & _
            "e Details in Text Report to adjust the amount of detail that will appear in the " & _
            "report"
        '
        'tsmiFilePrintPreview
        '
        Me.tsmiFilePrintPreview.Image = CType(resources.GetObject("tsmiFilePrintPreview.Image"), System.Drawing.Image)
        Me.tsmiFilePrintPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiFilePrintPreview.Name = "tsmiFilePrintPreview"
        Me.tsmiFilePrintPreview.Size = New System.Drawing.Size(187, 22)
        Me.tsmiFilePrintPreview.Text = "Page Setup"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(184, 6)
        '
        'tsmiFileExit
        '
        Me.tsmiFileExit.Name = "tsmiFileExit"
        Me.tsmiFileExit.Size = New System.Drawing.Size(187, 22)
        Me.tsmiFileExit.Text = "E&xit"
        '
        'tsmiData
        '
        Me.tsmiData.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDataImport, Me.ToolStripSeparator3, Me.tsmiDataExport, Me.tsmiDataExportSchema, Me.tsmiDataAccess, Me.ToolStripSeparator4, Me.tsmiDataWallpaper})
        Me.tsmiData.Name = "tsmiData"
        Me.tsmiData.Size = New System.Drawing.Size(42, 20)
        Me.tsmiData.Text = "&Data"
        '
        'tsmiDataImport
        '
        Me.tsmiDataImport.Image = CType(resources.GetObject("tsmiDataImport.Image"), System.Drawing.Image)
        Me.tsmiDataImport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiDataImport.Name = "tsmiDataImport"
        Me.tsmiDataImport.Size = New System.Drawing.Size(202, 22)
        Me.tsmiDataImport.Text = "Import from XML"
        Me.tsmiDataImport.ToolTipText = "Load data from an XML file that was previously saved"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(199, 6)
        '
        'tsmiDataExport
        '
        Me.tsmiDataExport.Image = CType(resources.GetObject("tsmiDataExport.Image"), System.Drawing.Image)
        Me.tsmiDataExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiDataExport.Name = "tsmiDataExport"
        Me.tsmiDataExport.Size = New System.Drawing.Size(202, 22)
        Me.tsmiDataExport.Text = "Export to XML"
        Me.tsmiDataExport.ToolTipText = "Export the current data to an XML text file"
        '
        'tsmiDataExportSchema
        '
        Me.tsmiDataExportSchema.Image = CType(resources.GetObject("tsmiDataExportSchema.Image"), System.Drawing.Image)
        Me.tsmiDataExportSchema.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiDataExportSchema.Name = "tsmiDataExportSchema"
        Me.tsmiDataExportSchema.Size = New System.Drawing.Size(202, 22)
        Me.tsmiDataExportSchema.Text = "Export to XML w/schema"
        Me.tsmiDataExportSchema.ToolTipText = resources.GetString("tsmiDataExportSchema.ToolTipText")
        '
        'tsmiDataAccess
        '
        Me.tsmiDataAccess.Image = CType(resources.GetObject("tsmiDataAccess.Image"), System.Drawing.Image)
        Me.tsmiDataAccess.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.tsmiDataAccess.Name = "tsmiDataAccess"
        Me.tsmiDataAccess.Size = New System.Drawing.Size(202, 22)
        Me.tsmiDataAccess.Text = "Export to Microsoft Access"
        Me.tsmiDataAccess.ToolTipText = "Export the current data to a Microsoft Access database file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: if th" & _
            "e database (or table) doesn't exist, they will be created"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(199, 6)
        '
        'tsmiDataWallpaper
        '
        Me.tsmiDataWallpaper.Image = CType(resources.GetObject("tsmiDataWallpaper.Image"), System.Drawing.Image)
        Me.tsmiDataWallpaper.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiDataWallpaper.Name = "tsmiDataWallpaper"
        Me.tsmiDataWallpaper.Size = New System.Drawing.Size(202, 22)
        Me.tsmiDataWallpaper.Text = "Save as Wallpaper"
        Me.tsmiDataWallpaper.ToolTipText = "Save a summary of the current data as a ""watermark"" on the desktop"
        '
        'tsmiPoll
        '
        Me.tsmiPoll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiPollbyAD, Me.tsmiPollbyBrowse, Me.tsmiPollbyFile, Me.tsmiPollByList, Me.tsmiPollByIP, Me.tsmiPollByNT, Me.tsmiPollByAge})
        Me.tsmiPoll.Name = "tsmiPoll"
        Me.tsmiPoll.Size = New System.Drawing.Size(35, 20)
        Me.tsmiPoll.Text = "&Poll"
        '
        'tsmiPollbyAD
        '
        Me.tsmiPollbyAD.Image = CType(resources.GetObject("tsmiPollbyAD.Image"), System.Drawing.Image)
        Me.tsmiPollbyAD.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsmiPollbyAD.Name = "tsmiPollbyAD"
        Me.tsmiPollbyAD.Size = New System.Drawing.Size(216, 22)
        Me.tsmiPollbyAD.Text = "by Active Directory Domain..."
        Me.tsmiPollbyAD.ToolTipText = "Poll the network to gather data from remote PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Windows 2000+ ""Acti" & _
            "ve Directory"" domain to generate the list of PCs"
        '
        'tsmiPollbyBrowse
        '
        Me.tsmiPollbyBrowse.Image = CType(resources.GetObject("tsmiPollbyBrowse.Image"), System.Drawing.Image)
        Me.tsmiPollbyBrowse.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsmiPollbyBrowse.Name = "tsmiPollbyBrowse"
        Me.tsmiPollbyBrowse.Size = New System.Drawing.Size(216, 22)
        Me.tsmiPollbyBrowse.Text = "by Network Browsing..."
        Me.tsmiPollbyBrowse.ToolTipText = "Poll the network to gather data from remote PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use the PCs that are" & _
            " visible in the ""My Network Places"""
        '
        'tsmiPollbyFile
        '
        Me.tsmiPollbyFile.Image = CType(resources.GetObject("tsmiPollbyFile.Image"), System.Drawing.Image)
        Me.tsmiPollbyFile.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiPollbyFile.Name = "tsmiPollbyFile"
        Me.tsmiPollbyFile.Size = New System.Drawing.Size(216, 22)
        Me.tsmiPollbyFile.Text = "by File Contents..."
        Me.tsmiPollbyFile.ToolTipText = "Poll the network to gather data from remote PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use the contents of" & _
            " a file as the list of PCs"
        '
        'tsmiPollByList
        '
        Me.tsmiPollByList.Image = CType(resources.GetObject("tsmiPollByList.Image"), System.Drawing.Image)
        Me.tsmiPollByList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiPollByList.Name = "tsmiPollByList"
        Me.tsmiPollByList.Size = New System.Drawing.Size(216, 22)
        Me.tsmiPollByList.Text = "by ad-hoc List..."
        Me.tsmiPollByList.ToolTipText = "Poll the network to gather data from remote PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Enter (or pa" & _
            "ste) a list of PCs to be used as the source for polling"
        '
        'tsmiPollByIP
        '
        Me.tsmiPollByIP.Image = CType(resources.GetObject("tsmiPollByIP.Image"), System.Drawing.Image)
        Me.tsmiPollByIP.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.tsmiPollByIP.Name = "tsmiPollByIP"
        Me.tsmiPollByIP.Size = New System.Drawing.Size(216, 22)
        Me.tsmiPollByIP.Text = "by IP Address..."
        Me.tsmiPollByIP.ToolTipText = "Poll the network to gather data from remote PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use a range of IP a" & _
            "ddresses as the source for polling"
        '
        'tsmiPollByNT
        '
        Me.tsmiPollByNT.Image = CType(resources.GetObject("tsmiPollByNT.Image"), System.Drawing.Image)
        Me.tsmiPollByNT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiPollByNT.Name = "tsmiPollByNT"
        Me.tsmiPollByNT.Size = New System.Drawing.Size(216, 22)
        Me.tsmiPollByNT.Text = "by NT Domain..."
        Me.tsmiPollByNT.ToolTipText = "Poll the network to gather data from remote PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use Windows NT 4.0" & _
            " Domain for the list of PCs"
        '
        'tsmiPollByAge
        '
        Me.tsmiPollByAge.Image = CType(resources.GetObject("tsmiPollByAge.Image"), System.Drawing.Image)
        Me.tsmiPollByAge.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.tsmiPollByAge.Name = "tsmiPollByAge"
        Me.tsmiPollByAge.Size = New System.Drawing.Size(216, 22)
        Me.tsmiPollByAge.Text = "by Age of record..."
        Me.tsmiPollByAge.ToolTipText = "Poll the network to gather data from remote PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Queries the datab" & _
            "ase by the age of the record as the source for polling" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: This" & _
            " technique will not generate new records"
        '
        'tsmiView
        '
        Me.tsmiView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiViewGrid, Me.tsmiViewText, Me.tsmiViewReport})
        Me.tsmiView.Name = "tsmiView"
        Me.tsmiView.Size = New System.Drawing.Size(41, 20)
        Me.tsmiView.Text = "View"
        '
        'tsmiViewGrid
        '
        Me.tsmiViewGrid.CheckOnClick = True
        Me.tsmiViewGrid.Name = "tsmiViewGrid"
        Me.tsmiViewGrid.Size = New System.Drawing.Size(152, 22)
        Me.tsmiViewGrid.Text = "Grid View"
        Me.tsmiViewGrid.ToolTipText = "Display the results in a Grid"
        '
        'tsmiViewText
        '
        Me.tsmiViewText.CheckOnClick = True
        Me.tsmiViewText.Name = "tsmiViewText"
        Me.tsmiViewText.Size = New System.Drawing.Size(152, 22)
        Me.tsmiViewText.Text = "Text View"
        Me.tsmiViewText.ToolTipText = "Display the results as a text listing"
        '
        'tsmiViewReport
        '
        Me.tsmiViewReport.CheckOnClick = True
        Me.tsmiViewReport.Name = "tsmiViewReport"
        Me.tsmiViewReport.Size = New System.Drawing.Size(152, 22)
        Me.tsmiViewReport.Text = "Report View"
        Me.tsmiViewReport.ToolTipText = "Display the results in a report"
        '
        'tsmiOptions
        '
        Me.tsmiOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiDetails, Me.tsmiOptionsFonts})
        Me.tsmiOptions.Name = "tsmiOptions"
        Me.tsmiOptions.Size = New System.Drawing.Size(56, 20)
        Me.tsmiOptions.Text = "Options"
        '
        'tsmiDetails
        '
        Me.tsmiDetails.Checked = True
        Me.tsmiDetails.CheckOnClick = True
        Me.tsmiDetails.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmiDetails.Name = "tsmiDetails"
        Me.tsmiDetails.Size = New System.Drawing.Size(216, 22)
        Me.tsmiDetails.Text = "Include Details in Text Report"
        Me.tsmiDetails.ToolTipText = "Should the text-based report (for saving and printing) also include a lot of deta" & _
            "ils" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: When enabled, the size of the report may be qu" & _
            "ite large"
        '
        'tsmiOptionsFonts
        '
        Me.tsmiOptionsFonts.Image = CType(resources.GetObject("tsmiOptionsFonts.Image"), System.Drawing.Image)
        Me.tsmiOptionsFonts.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.tsmiOptionsFonts.Name = "tsmiOptionsFonts"
        Me.tsmiOptionsFonts.Size = New System.Drawing.Size(216, 22)
        Me.tsmiOptionsFonts.Text = "Set Fonts"
        Me.tsmiOptionsFonts.ToolTipText = "Choose the font to be used throughout the program"
        '
        'tsmiSetup
        '
        Me.tsmiSetup.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmiSetupConfigure})
        Me.tsmiSetup.Name = "tsmiSetup"
        Me.tsmiSetup.Size = New System.Drawing.Size(47, 20)
        Me.tsmiSetup.Text = "Setup"
        '
        'tsmiSetupConfigure
        '
        Me.tsmiSetupConfigure.Image = CType(resources.GetObject("tsmiSetupConfigure.Image"), System.Drawing.Image)
        Me.tsmiSetupConfigure.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmiSetupConfigure.Name = "tsmiSetupConfigure"
        Me.tsmiSetupConfigure.Size = New System.Drawing.Size(158, 22)
        Me.tsmiSetupConfigure.Text = "Configure BRAVONO"
        Me.tsmiSetupConfigure.ToolTipText = "Configure all of the BRAVONO require and optional settings"
        '
        'tsmiHelp
        '
        Me.tsmiHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi_HelpContents, Me.tsmi_HelpIndex, Me.toolStripSeparator5, Me.tsmiHelpAbout})
        Me.tsmiHelp.Name = "tsmiHelp"
        Me.tsmiHelp.Size = New System.Drawing.Size(40, 20)
        Me.tsmiHelp.Text = "&Help"
        '
        'tsmi_HelpContents
        '
        Me.tsmi_HelpContents.Name = "tsmi_HelpContents"
        Me.tsmi_HelpContents.Size = New System.Drawing.Size(152, 22)
        Me.tsmi_HelpContents.Text = "&Contents"
        '
        'tsmi_HelpIndex
        '
        Me.tsmi_HelpIndex.Name = "tsmi_HelpIndex"
        Me.tsmi_HelpIndex.Size = New System.Drawing.Size(152, 22)
        Me.tsmi_HelpIndex.Text = "&Index"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(149, 6)
        '
        'tsmiHelpAbout
        '
        Me.tsmiHelpAbout.Name = "tsmiHelpAbout"
        Me.tsmiHelpAbout.Size = New System.Drawing.Size(152, 22)
        Me.tsmiHelpAbout.Text = "&About..."
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbDoit, Me.ToolStripSeparator6, Me.tsbSave, Me.ToolStripSeparator7, Me.tslRemote, Me.tstbRemotePC})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(931, 25)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbDoit
        '
        Me.tsbDoit.Image = CType(resources.GetObject("tsbDoit.Image"), System.Drawing.Image)
        Me.tsbDoit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDoit.Name = "tsbDoit"
        Me.tsbDoit.Size = New System.Drawing.Size(85, 22)
        Me.tsbDoit.Text = "Collect Data"
        Me.tsbDoit.ToolTipText = "Start the collection of data"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'tsbSave
        '
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(113, 22)
        Me.tsbSave.Text = "Save to Database"
        Me.tsbSave.ToolTipText = "Save the data collected to the database"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'tslRemote
        '
        Me.tslRemote.Image = CType(resources.GetObject("tslRemote.Image"), System.Drawing.Image)
        Me.tslRemote.ImageTransparentColor = System.Drawing.Color.Black
        Me.tslRemote.Name = "tslRemote"
        Me.tslRemote.Size = New System.Drawing.Size(80, 22)
        Me.tslRemote.Text = "Remote PC:"
        '
        'tstbRemotePC
        '
        Me.tstbRemotePC.Name = "tstbRemotePC"
        Me.tstbRemotePC.Size = New System.Drawing.Size(150, 25)
        Me.tstbRemotePC.ToolTipText = "The name of the remote PC to gather data (instead of your own PC)"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 49)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(931, 634)
        Me.SplitContainer1.SplitterDistance = 158
        Me.SplitContainer1.TabIndex = 3
        '
        'TreeView1
        '
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ItemHeight = 15
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(154, 630)
        Me.TreeView1.TabIndex = 0
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'fmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(931, 705)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "fmMain"
        Me.Text = "Son of Snoop on Steroids v3"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tsmiFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFileDoit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFileSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiFileSaveText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiFilePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFilePrintPreview As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiFileExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPoll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPollbyAD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPollbyBrowse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi_HelpContents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmi_HelpIndex As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents tspbStatus As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents tsbDoit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiPollbyFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tslRemote As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tstbRemotePC As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsmiPollByList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPollByIP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiPollByNT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDataImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiDataExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDataExportSchema As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmiDataWallpaper As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDataAccess As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiDetails As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFileView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiFViewPC As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tstbFViewOther As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents tsmiSetup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiSetupConfigure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents tsmiPollByAge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiViewGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiViewText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiViewReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmiOptionsFonts As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
