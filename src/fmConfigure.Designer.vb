Partial Class fmConfigure
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim lbLog As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmConfigure))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tpRequired = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cbUsePing = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbErrLogLevel = New System.Windows.Forms.ComboBox
        Me.tbErrLogFile = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.bnErrLogFile = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbEncrypt = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.bnDbBuilder = New System.Windows.Forms.Button
        Me.tbConnect = New System.Windows.Forms.TextBox
        Me.cmbProvider = New System.Windows.Forms.ComboBox
        Me.tpSelection = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cbEventLogSettings = New System.Windows.Forms.CheckBox
        Me.cbProfiles = New System.Windows.Forms.CheckBox
        Me.cbEventLogs = New System.Windows.Forms.CheckBox
        Me.cbInternet = New System.Windows.Forms.CheckBox
        Me.cbSystemDrivers = New System.Windows.Forms.CheckBox
        Me.cbEmail = New System.Windows.Forms.CheckBox
        Me.cbDesktop = New System.Windows.Forms.CheckBox
        Me.cbProcesses = New System.Windows.Forms.CheckBox
        Me.cbStartup = New System.Windows.Forms.CheckBox
        Me.cbFileInfo = New System.Windows.Forms.CheckBox
        Me.cbQFE = New System.Windows.Forms.CheckBox
        Me.cbDevices = New System.Windows.Forms.CheckBox
        Me.cbServices = New System.Windows.Forms.CheckBox
        Me.cbPermissions = New System.Windows.Forms.CheckBox
        Me.cbSoftware = New System.Windows.Forms.CheckBox
        Me.cbAdmins = New System.Windows.Forms.CheckBox
        Me.cbSystemInfo = New System.Windows.Forms.CheckBox
        Me.cbAutoUpdate = New System.Windows.Forms.CheckBox
        Me.cbRegistry = New System.Windows.Forms.CheckBox
        Me.cbPrinters = New System.Windows.Forms.CheckBox
        Me.cbUserLogin = New System.Windows.Forms.CheckBox
        Me.cbPorts = New System.Windows.Forms.CheckBox
        Me.cbVideo = New System.Windows.Forms.CheckBox
        Me.cbPC = New System.Windows.Forms.CheckBox
        Me.cbTasks = New System.Windows.Forms.CheckBox
        Me.cbOS = New System.Windows.Forms.CheckBox
        Me.cbVirus = New System.Windows.Forms.CheckBox
        Me.cbNetConfig = New System.Windows.Forms.CheckBox
        Me.cbShares = New System.Windows.Forms.CheckBox
        Me.cbNetAdapter = New System.Windows.Forms.CheckBox
        Me.cbMouse = New System.Windows.Forms.CheckBox
        Me.cbMotherboard = New System.Windows.Forms.CheckBox
        Me.cbMonitor = New System.Windows.Forms.CheckBox
        Me.cbModem = New System.Windows.Forms.CheckBox
        Me.cbMemory = New System.Windows.Forms.CheckBox
        Me.cbMapped = New System.Windows.Forms.CheckBox
        Me.cbDrives = New System.Windows.Forms.CheckBox
        Me.cbDisks = New System.Windows.Forms.CheckBox
        Me.cbCPU = New System.Windows.Forms.CheckBox
        Me.cbComponents = New System.Windows.Forms.CheckBox
        Me.cbBIOS = New System.Windows.Forms.CheckBox
        Me.cbAccounts = New System.Windows.Forms.CheckBox
        Me.bnClearAll = New System.Windows.Forms.Button
        Me.bnSelectAll = New System.Windows.Forms.Button
        Me.tpPolling = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.lbLogLevel = New System.Windows.Forms.Label
        Me.cmbPollLogLevel = New System.Windows.Forms.ComboBox
        Me.bnLogDir = New System.Windows.Forms.Button
        Me.tbPollLogDir = New System.Windows.Forms.TextBox
        Me.lbTimeout = New System.Windows.Forms.Label
        Me.nudPollTimeout = New System.Windows.Forms.NumericUpDown
        Me.lbPool = New System.Windows.Forms.Label
        Me.nudPoolSize = New System.Windows.Forms.NumericUpDown
        Me.bnPollByFile = New System.Windows.Forms.Button
        Me.tbPollByFileFile = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.nudByAge = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbNameFilter = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbOUFilter = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.tbDomain = New System.Windows.Forms.TextBox
        Me.tpSettings = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.tbRegistryList = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.tbFileInfoList = New System.Windows.Forms.TextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.tbSUS_Server = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.tbLastLoginFile = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.tbVersionFile = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.nudEventsByLines = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.nudEventsByDays = New System.Windows.Forms.NumericUpDown
        Me.tpUser = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbDefaultFont = New System.Windows.Forms.TextBox
        Me.bnFont = New System.Windows.Forms.Button
        Me.cbDefaultDoDetails = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmbDefaultView = New System.Windows.Forms.ComboBox
        Me.tpOther = New System.Windows.Forms.TabPage
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.cmbGenerate = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.tbViewBRAVONO = New System.Windows.Forms.TextBox
        Me.bnViewBRAVONO = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.tbRunBRAVONO = New System.Windows.Forms.TextBox
        Me.bnRunBRAVONO = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmbListView = New System.Windows.Forms.ComboBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.tbPollLogFile = New System.Windows.Forms.TextBox
        Me.bnPollFile = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.cmbPollMethod = New System.Windows.Forms.ComboBox
        Me.bnSave = New System.Windows.Forms.Button
        Me.bnClose = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        lbLog = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.tpRequired.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpSelection.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tpPolling.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nudPollTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPoolSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudByAge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSettings.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.nudEventsByLines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudEventsByDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpUser.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.tpOther.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbLog
        '
        lbLog.AutoSize = True
        lbLog.Location = New System.Drawing.Point(53, 66)
        lbLog.Name = "lbLog"
        lbLog.Size = New System.Drawing.Size(93, 13)
        lbLog.TabIndex = 62
        lbLog.Text = "Poll Log Directory:"
        lbLog.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpRequired)
        Me.TabControl1.Controls.Add(Me.tpSelection)
        Me.TabControl1.Controls.Add(Me.tpPolling)
        Me.TabControl1.Controls.Add(Me.tpSettings)
        Me.TabControl1.Controls.Add(Me.tpUser)
        Me.TabControl1.Controls.Add(Me.tpOther)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(588, 399)
        Me.TabControl1.TabIndex = 0
        '
        'tpRequired
        '
        Me.tpRequired.Controls.Add(Me.GroupBox5)
        Me.tpRequired.Controls.Add(Me.GroupBox2)
        Me.tpRequired.Controls.Add(Me.GroupBox1)
        Me.tpRequired.Location = New System.Drawing.Point(4, 22)
        Me.tpRequired.Name = "tpRequired"
        Me.tpRequired.Padding = New System.Windows.Forms.Padding(3)
        Me.tpRequired.Size = New System.Drawing.Size(580, 373)
        Me.tpRequired.TabIndex = 0
        Me.tpRequired.Text = "Required Settings"
        Me.tpRequired.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cbUsePing)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 294)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(563, 65)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Ping remote PCs before connecting"
        '
        'cbUsePing
        '
        Me.cbUsePing.AutoSize = True
        Me.cbUsePing.Checked = True
        Me.cbUsePing.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbUsePing.Location = New System.Drawing.Point(17, 29)
        Me.cbUsePing.Name = "cbUsePing"
        Me.cbUsePing.Size = New System.Drawing.Size(118, 17)
        Me.cbUsePing.TabIndex = 0
        Me.cbUsePing.Text = "Use Ping Validation"
        Me.ToolTip1.SetToolTip(Me.cbUsePing, "Use a ""ping"" prior to connecting to a remote PC?  Disable this function if fire" & _
                "walls prevent pings")
        Me.cbUsePing.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.cmbErrLogLevel)
        Me.GroupBox2.Controls.Add(Me.tbErrLogFile)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.bnErrLogFile)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 171)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(563, 112)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Error Logging Settings"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(314, 82)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Error Logging Level:"
        '
        'cmbErrLogLevel
        '
        Me.cmbErrLogLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbErrLogLevel.FormattingEnabled = True
        Me.cmbErrLogLevel.Items.AddRange(New Object() {"None", "Errors", "Full"})
        Me.cmbErrLogLevel.Location = New System.Drawing.Point(432, 79)
        Me.cmbErrLogLevel.Name = "cmbErrLogLevel"
        Me.cmbErrLogLevel.Size = New System.Drawing.Size(108, 21)
        Me.cmbErrLogLevel.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmbErrLogLevel, "The level of logging that should appear in the Error  log")
        '
        'tbErrLogFile
        '
        Me.tbErrLogFile.Location = New System.Drawing.Point(17, 39)
        Me.tbErrLogFile.Name = "tbErrLogFile"
        Me.tbErrLogFile.Size = New System.Drawing.Size(469, 20)
        Me.tbErrLogFile.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.tbErrLogFile, resources.GetString("tbErrLogFile.ToolTip"))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Error Log File:"
        '
        'bnErrLogFile
        '
        Me.bnErrLogFile.Location = New System.Drawing.Point(505, 39)
        Me.bnErrLogFile.Name = "bnErrLogFile"
        Me.bnErrLogFile.Size = New System.Drawing.Size(35, 20)
        Me.bnErrLogFile.TabIndex = 3
        Me.bnErrLogFile.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnErrLogFile, "Browse for a error log file")
        Me.bnErrLogFile.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbEncrypt)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.bnDbBuilder)
        Me.GroupBox1.Controls.Add(Me.tbConnect)
        Me.GroupBox1.Controls.Add(Me.cmbProvider)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(563, 138)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database Settings"
        '
        'cbEncrypt
        '
        Me.cbEncrypt.AutoSize = True
        Me.cbEncrypt.Checked = True
        Me.cbEncrypt.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbEncrypt.Location = New System.Drawing.Point(17, 103)
        Me.cbEncrypt.Name = "cbEncrypt"
        Me.cbEncrypt.Size = New System.Drawing.Size(167, 17)
        Me.cbEncrypt.TabIndex = 7
        Me.cbEncrypt.Text = "Encrypt the Connection String"
        Me.ToolTip1.SetToolTip(Me.cbEncrypt, "Should the Connection string be encrypted in the application's config file?")
        Me.cbEncrypt.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Connection String"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(206, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Database Provider:"
        '
        'bnDbBuilder
        '
        Me.bnDbBuilder.Location = New System.Drawing.Point(505, 26)
        Me.bnDbBuilder.Name = "bnDbBuilder"
        Me.bnDbBuilder.Size = New System.Drawing.Size(35, 21)
        Me.bnDbBuilder.TabIndex = 4
        Me.bnDbBuilder.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnDbBuilder, "Launch a tool to create to provider/connection string")
        Me.bnDbBuilder.UseVisualStyleBackColor = True
        '
        'tbConnect
        '
        Me.tbConnect.Location = New System.Drawing.Point(17, 68)
        Me.tbConnect.Name = "tbConnect"
        Me.tbConnect.Size = New System.Drawing.Size(523, 20)
        Me.tbConnect.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.tbConnect, "The ""connection string"" for the database.  Use the button to launch a tool to cre" & _
                "ate the connection string")
        '
        'cmbProvider
        '
        Me.cmbProvider.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProvider.FormattingEnabled = True
        Me.cmbProvider.Items.AddRange(New Object() {"None", "System.Data.Odbc", "System.Data.OleDb", "System.Data.OracleClient", "System.Data.SqlClient"})
        Me.cmbProvider.Location = New System.Drawing.Point(320, 26)
        Me.cmbProvider.Name = "cmbProvider"
        Me.cmbProvider.Size = New System.Drawing.Size(166, 21)
        Me.cmbProvider.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmbProvider, "Select one of the available database ""providers"" or use the button to build the pr" & _
                "ovider/connection string")
        '
        'tpSelection
        '
        Me.tpSelection.Controls.Add(Me.GroupBox3)
        Me.tpSelection.Controls.Add(Me.bnClearAll)
        Me.tpSelection.Controls.Add(Me.bnSelectAll)
        Me.tpSelection.Location = New System.Drawing.Point(4, 22)
        Me.tpSelection.Name = "tpSelection"
        Me.tpSelection.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSelection.Size = New System.Drawing.Size(580, 373)
        Me.tpSelection.TabIndex = 1
        Me.tpSelection.Text = "Feature Selection"
        Me.tpSelection.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cbEventLogSettings)
        Me.GroupBox3.Controls.Add(Me.cbProfiles)
        Me.GroupBox3.Controls.Add(Me.cbEventLogs)
        Me.GroupBox3.Controls.Add(Me.cbInternet)
        Me.GroupBox3.Controls.Add(Me.cbSystemDrivers)
        Me.GroupBox3.Controls.Add(Me.cbEmail)
        Me.GroupBox3.Controls.Add(Me.cbDesktop)
        Me.GroupBox3.Controls.Add(Me.cbProcesses)
        Me.GroupBox3.Controls.Add(Me.cbStartup)
        Me.GroupBox3.Controls.Add(Me.cbFileInfo)
        Me.GroupBox3.Controls.Add(Me.cbQFE)
        Me.GroupBox3.Controls.Add(Me.cbDevices)
        Me.GroupBox3.Controls.Add(Me.cbServices)
        Me.GroupBox3.Controls.Add(Me.cbPermissions)
        Me.GroupBox3.Controls.Add(Me.cbSoftware)
        Me.GroupBox3.Controls.Add(Me.cbAdmins)
        Me.GroupBox3.Controls.Add(Me.cbSystemInfo)
        Me.GroupBox3.Controls.Add(Me.cbAutoUpdate)
        Me.GroupBox3.Controls.Add(Me.cbRegistry)
        Me.GroupBox3.Controls.Add(Me.cbPrinters)
        Me.GroupBox3.Controls.Add(Me.cbUserLogin)
        Me.GroupBox3.Controls.Add(Me.cbPorts)
        Me.GroupBox3.Controls.Add(Me.cbVideo)
        Me.GroupBox3.Controls.Add(Me.cbPC)
        Me.GroupBox3.Controls.Add(Me.cbTasks)
        Me.GroupBox3.Controls.Add(Me.cbOS)
        Me.GroupBox3.Controls.Add(Me.cbVirus)
        Me.GroupBox3.Controls.Add(Me.cbNetConfig)
        Me.GroupBox3.Controls.Add(Me.cbShares)
        Me.GroupBox3.Controls.Add(Me.cbNetAdapter)
        Me.GroupBox3.Controls.Add(Me.cbMouse)
        Me.GroupBox3.Controls.Add(Me.cbMotherboard)
        Me.GroupBox3.Controls.Add(Me.cbMonitor)
        Me.GroupBox3.Controls.Add(Me.cbModem)
        Me.GroupBox3.Controls.Add(Me.cbMemory)
        Me.GroupBox3.Controls.Add(Me.cbMapped)
        Me.GroupBox3.Controls.Add(Me.cbDrives)
        Me.GroupBox3.Controls.Add(Me.cbDisks)
        Me.GroupBox3.Controls.Add(Me.cbCPU)
        Me.GroupBox3.Controls.Add(Me.cbComponents)
        Me.GroupBox3.Controls.Add(Me.cbBIOS)
        Me.GroupBox3.Controls.Add(Me.cbAccounts)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(562, 327)
        Me.GroupBox3.TabIndex = 73
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select the features that will be used"
        '
        'cbEventLogSettings
        '
        Me.cbEventLogSettings.Checked = True
        Me.cbEventLogSettings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbEventLogSettings.Location = New System.Drawing.Point(13, 283)
        Me.cbEventLogSettings.Name = "cbEventLogSettings"
        Me.cbEventLogSettings.Size = New System.Drawing.Size(168, 17)
        Me.cbEventLogSettings.TabIndex = 111
        Me.cbEventLogSettings.Text = "Event Log Settings"
        '
        'cbProfiles
        '
        Me.cbProfiles.Checked = True
        Me.cbProfiles.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbProfiles.Location = New System.Drawing.Point(379, 41)
        Me.cbProfiles.Name = "cbProfiles"
        Me.cbProfiles.Size = New System.Drawing.Size(168, 17)
        Me.cbProfiles.TabIndex = 110
        Me.cbProfiles.Text = "Profiles"
        '
        'cbEventLogs
        '
        Me.cbEventLogs.Checked = True
        Me.cbEventLogs.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbEventLogs.Location = New System.Drawing.Point(13, 260)
        Me.cbEventLogs.Name = "cbEventLogs"
        Me.cbEventLogs.Size = New System.Drawing.Size(168, 17)
        Me.cbEventLogs.TabIndex = 79
        Me.cbEventLogs.Text = "Event Logs"
        '
        'cbInternet
        '
        Me.cbInternet.Checked = True
        Me.cbInternet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbInternet.Location = New System.Drawing.Point(190, 19)
        Me.cbInternet.Name = "cbInternet"
        Me.cbInternet.Size = New System.Drawing.Size(168, 17)
        Me.cbInternet.TabIndex = 107
        Me.cbInternet.Text = "Internet"
        Me.cbInternet.UseVisualStyleBackColor = True
        '
        'cbSystemDrivers
        '
        Me.cbSystemDrivers.Checked = True
        Me.cbSystemDrivers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSystemDrivers.Location = New System.Drawing.Point(379, 217)
        Me.cbSystemDrivers.Name = "cbSystemDrivers"
        Me.cbSystemDrivers.Size = New System.Drawing.Size(168, 17)
        Me.cbSystemDrivers.TabIndex = 109
        Me.cbSystemDrivers.Text = "System Drivers"
        '
        'cbEmail
        '
        Me.cbEmail.Checked = True
        Me.cbEmail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbEmail.Location = New System.Drawing.Point(13, 239)
        Me.cbEmail.Name = "cbEmail"
        Me.cbEmail.Size = New System.Drawing.Size(168, 17)
        Me.cbEmail.TabIndex = 106
        Me.cbEmail.Text = "Email"
        Me.cbEmail.UseVisualStyleBackColor = True
        '
        'cbDesktop
        '
        Me.cbDesktop.Checked = True
        Me.cbDesktop.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDesktop.Location = New System.Drawing.Point(13, 151)
        Me.cbDesktop.Name = "cbDesktop"
        Me.cbDesktop.Size = New System.Drawing.Size(168, 17)
        Me.cbDesktop.TabIndex = 105
        Me.cbDesktop.Text = "Desktop"
        Me.cbDesktop.UseVisualStyleBackColor = True
        '
        'cbProcesses
        '
        Me.cbProcesses.Checked = True
        Me.cbProcesses.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbProcesses.Location = New System.Drawing.Point(379, 19)
        Me.cbProcesses.Name = "cbProcesses"
        Me.cbProcesses.Size = New System.Drawing.Size(168, 17)
        Me.cbProcesses.TabIndex = 93
        Me.cbProcesses.Text = "Processes"
        '
        'cbStartup
        '
        Me.cbStartup.Checked = True
        Me.cbStartup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbStartup.Location = New System.Drawing.Point(379, 173)
        Me.cbStartup.Name = "cbStartup"
        Me.cbStartup.Size = New System.Drawing.Size(168, 17)
        Me.cbStartup.TabIndex = 108
        Me.cbStartup.Text = "Startup"
        '
        'cbFileInfo
        '
        Me.cbFileInfo.Checked = True
        Me.cbFileInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbFileInfo.Location = New System.Drawing.Point(13, 305)
        Me.cbFileInfo.Name = "cbFileInfo"
        Me.cbFileInfo.Size = New System.Drawing.Size(168, 17)
        Me.cbFileInfo.TabIndex = 103
        Me.cbFileInfo.Text = "File Information"
        '
        'cbQFE
        '
        Me.cbQFE.Checked = True
        Me.cbQFE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbQFE.Location = New System.Drawing.Point(379, 63)
        Me.cbQFE.Name = "cbQFE"
        Me.cbQFE.Size = New System.Drawing.Size(168, 17)
        Me.cbQFE.TabIndex = 94
        Me.cbQFE.Text = "QFE (Updates)"
        '
        'cbDevices
        '
        Me.cbDevices.Checked = True
        Me.cbDevices.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDevices.Location = New System.Drawing.Point(13, 173)
        Me.cbDevices.Name = "cbDevices"
        Me.cbDevices.Size = New System.Drawing.Size(168, 17)
        Me.cbDevices.TabIndex = 76
        Me.cbDevices.Text = "Devices"
        '
        'cbServices
        '
        Me.cbServices.Checked = True
        Me.cbServices.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbServices.Location = New System.Drawing.Point(379, 107)
        Me.cbServices.Name = "cbServices"
        Me.cbServices.Size = New System.Drawing.Size(168, 17)
        Me.cbServices.TabIndex = 95
        Me.cbServices.Text = "Services"
        '
        'cbPermissions
        '
        Me.cbPermissions.Checked = True
        Me.cbPermissions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbPermissions.Location = New System.Drawing.Point(190, 261)
        Me.cbPermissions.Name = "cbPermissions"
        Me.cbPermissions.Size = New System.Drawing.Size(168, 17)
        Me.cbPermissions.TabIndex = 90
        Me.cbPermissions.Text = "Permissions"
        '
        'cbSoftware
        '
        Me.cbSoftware.Checked = True
        Me.cbSoftware.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSoftware.Location = New System.Drawing.Point(379, 151)
        Me.cbSoftware.Name = "cbSoftware"
        Me.cbSoftware.Size = New System.Drawing.Size(168, 17)
        Me.cbSoftware.TabIndex = 97
        Me.cbSoftware.Text = "Software (Installed Software)"
        '
        'cbAdmins
        '
        Me.cbAdmins.Checked = True
        Me.cbAdmins.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAdmins.Location = New System.Drawing.Point(13, 41)
        Me.cbAdmins.Name = "cbAdmins"
        Me.cbAdmins.Size = New System.Drawing.Size(168, 17)
        Me.cbAdmins.TabIndex = 71
        Me.cbAdmins.Text = "Admins (Administrators)"
        '
        'cbSystemInfo
        '
        Me.cbSystemInfo.Checked = True
        Me.cbSystemInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSystemInfo.Location = New System.Drawing.Point(379, 195)
        Me.cbSystemInfo.Name = "cbSystemInfo"
        Me.cbSystemInfo.Size = New System.Drawing.Size(168, 17)
        Me.cbSystemInfo.TabIndex = 98
        Me.cbSystemInfo.Text = "System Info (Hardware)"
        '
        'cbAutoUpdate
        '
        Me.cbAutoUpdate.Checked = True
        Me.cbAutoUpdate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAutoUpdate.Location = New System.Drawing.Point(13, 63)
        Me.cbAutoUpdate.Name = "cbAutoUpdate"
        Me.cbAutoUpdate.Size = New System.Drawing.Size(168, 17)
        Me.cbAutoUpdate.TabIndex = 72
        Me.cbAutoUpdate.Text = "AutoUpdate"
        '
        'cbRegistry
        '
        Me.cbRegistry.Checked = True
        Me.cbRegistry.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbRegistry.Location = New System.Drawing.Point(379, 85)
        Me.cbRegistry.Name = "cbRegistry"
        Me.cbRegistry.Size = New System.Drawing.Size(168, 17)
        Me.cbRegistry.TabIndex = 104
        Me.cbRegistry.Text = "Registry Information"
        '
        'cbPrinters
        '
        Me.cbPrinters.Checked = True
        Me.cbPrinters.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbPrinters.Location = New System.Drawing.Point(190, 305)
        Me.cbPrinters.Name = "cbPrinters"
        Me.cbPrinters.Size = New System.Drawing.Size(168, 17)
        Me.cbPrinters.TabIndex = 92
        Me.cbPrinters.Text = "Printers"
        '
        'cbUserLogin
        '
        Me.cbUserLogin.Checked = True
        Me.cbUserLogin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbUserLogin.Location = New System.Drawing.Point(379, 261)
        Me.cbUserLogin.Name = "cbUserLogin"
        Me.cbUserLogin.Size = New System.Drawing.Size(168, 17)
        Me.cbUserLogin.TabIndex = 99
        Me.cbUserLogin.Text = "UserLogin"
        '
        'cbPorts
        '
        Me.cbPorts.Checked = True
        Me.cbPorts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbPorts.Location = New System.Drawing.Point(190, 283)
        Me.cbPorts.Name = "cbPorts"
        Me.cbPorts.Size = New System.Drawing.Size(168, 17)
        Me.cbPorts.TabIndex = 91
        Me.cbPorts.Text = "Ports (Serial, Parallel, etc)"
        '
        'cbVideo
        '
        Me.cbVideo.Checked = True
        Me.cbVideo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVideo.Location = New System.Drawing.Point(379, 283)
        Me.cbVideo.Name = "cbVideo"
        Me.cbVideo.Size = New System.Drawing.Size(168, 17)
        Me.cbVideo.TabIndex = 100
        Me.cbVideo.Text = "Video (Video Card)"
        '
        'cbPC
        '
        Me.cbPC.Checked = True
        Me.cbPC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbPC.Location = New System.Drawing.Point(190, 239)
        Me.cbPC.Name = "cbPC"
        Me.cbPC.Size = New System.Drawing.Size(168, 17)
        Me.cbPC.TabIndex = 89
        Me.cbPC.Text = "PC (Configuration)"
        '
        'cbTasks
        '
        Me.cbTasks.Checked = True
        Me.cbTasks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbTasks.Location = New System.Drawing.Point(379, 239)
        Me.cbTasks.Name = "cbTasks"
        Me.cbTasks.Size = New System.Drawing.Size(168, 17)
        Me.cbTasks.TabIndex = 102
        Me.cbTasks.Text = "Tasks"
        '
        'cbOS
        '
        Me.cbOS.Checked = True
        Me.cbOS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbOS.Location = New System.Drawing.Point(190, 217)
        Me.cbOS.Name = "cbOS"
        Me.cbOS.Size = New System.Drawing.Size(168, 17)
        Me.cbOS.TabIndex = 88
        Me.cbOS.Text = "OS"
        '
        'cbVirus
        '
        Me.cbVirus.Checked = True
        Me.cbVirus.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbVirus.Location = New System.Drawing.Point(379, 305)
        Me.cbVirus.Name = "cbVirus"
        Me.cbVirus.Size = New System.Drawing.Size(168, 17)
        Me.cbVirus.TabIndex = 101
        Me.cbVirus.Text = "Virus (Virus Activity)"
        '
        'cbNetConfig
        '
        Me.cbNetConfig.Checked = True
        Me.cbNetConfig.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbNetConfig.Location = New System.Drawing.Point(190, 195)
        Me.cbNetConfig.Name = "cbNetConfig"
        Me.cbNetConfig.Size = New System.Drawing.Size(168, 17)
        Me.cbNetConfig.TabIndex = 87
        Me.cbNetConfig.Text = "NetConfig (IP configuration)"
        '
        'cbShares
        '
        Me.cbShares.Checked = True
        Me.cbShares.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbShares.Location = New System.Drawing.Point(379, 129)
        Me.cbShares.Name = "cbShares"
        Me.cbShares.Size = New System.Drawing.Size(168, 17)
        Me.cbShares.TabIndex = 96
        Me.cbShares.Text = "Shares"
        '
        'cbNetAdapter
        '
        Me.cbNetAdapter.Checked = True
        Me.cbNetAdapter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbNetAdapter.Location = New System.Drawing.Point(190, 173)
        Me.cbNetAdapter.Name = "cbNetAdapter"
        Me.cbNetAdapter.Size = New System.Drawing.Size(168, 17)
        Me.cbNetAdapter.TabIndex = 86
        Me.cbNetAdapter.Text = "NetAdapter (Network Card)"
        '
        'cbMouse
        '
        Me.cbMouse.Checked = True
        Me.cbMouse.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMouse.Location = New System.Drawing.Point(190, 151)
        Me.cbMouse.Name = "cbMouse"
        Me.cbMouse.Size = New System.Drawing.Size(168, 17)
        Me.cbMouse.TabIndex = 85
        Me.cbMouse.Text = "Mouse"
        '
        'cbMotherboard
        '
        Me.cbMotherboard.Checked = True
        Me.cbMotherboard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMotherboard.Location = New System.Drawing.Point(190, 129)
        Me.cbMotherboard.Name = "cbMotherboard"
        Me.cbMotherboard.Size = New System.Drawing.Size(168, 17)
        Me.cbMotherboard.TabIndex = 84
        Me.cbMotherboard.Text = "Motherboard"
        '
        'cbMonitor
        '
        Me.cbMonitor.Checked = True
        Me.cbMonitor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMonitor.Location = New System.Drawing.Point(190, 107)
        Me.cbMonitor.Name = "cbMonitor"
        Me.cbMonitor.Size = New System.Drawing.Size(168, 17)
        Me.cbMonitor.TabIndex = 83
        Me.cbMonitor.Text = "Monitor (Video)"
        '
        'cbModem
        '
        Me.cbModem.Checked = True
        Me.cbModem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbModem.Location = New System.Drawing.Point(190, 85)
        Me.cbModem.Name = "cbModem"
        Me.cbModem.Size = New System.Drawing.Size(168, 17)
        Me.cbModem.TabIndex = 82
        Me.cbModem.Text = "Modem"
        '
        'cbMemory
        '
        Me.cbMemory.Checked = True
        Me.cbMemory.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMemory.Location = New System.Drawing.Point(190, 63)
        Me.cbMemory.Name = "cbMemory"
        Me.cbMemory.Size = New System.Drawing.Size(168, 17)
        Me.cbMemory.TabIndex = 81
        Me.cbMemory.Text = "Memory (RAM)"
        '
        'cbMapped
        '
        Me.cbMapped.Checked = True
        Me.cbMapped.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbMapped.Location = New System.Drawing.Point(190, 41)
        Me.cbMapped.Name = "cbMapped"
        Me.cbMapped.Size = New System.Drawing.Size(168, 17)
        Me.cbMapped.TabIndex = 80
        Me.cbMapped.Text = "Mapped (Network Drives)"
        '
        'cbDrives
        '
        Me.cbDrives.Checked = True
        Me.cbDrives.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDrives.Location = New System.Drawing.Point(13, 217)
        Me.cbDrives.Name = "cbDrives"
        Me.cbDrives.Size = New System.Drawing.Size(168, 17)
        Me.cbDrives.TabIndex = 78
        Me.cbDrives.Text = "Drives (Drive Letters)"
        '
        'cbDisks
        '
        Me.cbDisks.Checked = True
        Me.cbDisks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDisks.Location = New System.Drawing.Point(13, 195)
        Me.cbDisks.Name = "cbDisks"
        Me.cbDisks.Size = New System.Drawing.Size(168, 17)
        Me.cbDisks.TabIndex = 77
        Me.cbDisks.Text = "Disks (Physical Disks)"
        '
        'cbCPU
        '
        Me.cbCPU.Checked = True
        Me.cbCPU.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbCPU.Location = New System.Drawing.Point(13, 129)
        Me.cbCPU.Name = "cbCPU"
        Me.cbCPU.Size = New System.Drawing.Size(168, 17)
        Me.cbCPU.TabIndex = 75
        Me.cbCPU.Text = "CPU"
        '
        'cbComponents
        '
        Me.cbComponents.Checked = True
        Me.cbComponents.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbComponents.Location = New System.Drawing.Point(13, 107)
        Me.cbComponents.Name = "cbComponents"
        Me.cbComponents.Size = New System.Drawing.Size(168, 17)
        Me.cbComponents.TabIndex = 74
        Me.cbComponents.Text = "Components (Windows)"
        '
        'cbBIOS
        '
        Me.cbBIOS.Checked = True
        Me.cbBIOS.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbBIOS.Location = New System.Drawing.Point(13, 85)
        Me.cbBIOS.Name = "cbBIOS"
        Me.cbBIOS.Size = New System.Drawing.Size(168, 17)
        Me.cbBIOS.TabIndex = 73
        Me.cbBIOS.Text = "BIOS"
        '
        'cbAccounts
        '
        Me.cbAccounts.Checked = True
        Me.cbAccounts.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAccounts.Location = New System.Drawing.Point(13, 19)
        Me.cbAccounts.Name = "cbAccounts"
        Me.cbAccounts.Size = New System.Drawing.Size(168, 17)
        Me.cbAccounts.TabIndex = 70
        Me.cbAccounts.Text = "Accounts (Local Accounts)"
        '
        'bnClearAll
        '
        Me.bnClearAll.Location = New System.Drawing.Point(325, 339)
        Me.bnClearAll.Name = "bnClearAll"
        Me.bnClearAll.Size = New System.Drawing.Size(90, 28)
        Me.bnClearAll.TabIndex = 71
        Me.bnClearAll.Text = "Clear All"
        Me.bnClearAll.UseVisualStyleBackColor = True
        '
        'bnSelectAll
        '
        Me.bnSelectAll.Location = New System.Drawing.Point(163, 339)
        Me.bnSelectAll.Name = "bnSelectAll"
        Me.bnSelectAll.Size = New System.Drawing.Size(90, 28)
        Me.bnSelectAll.TabIndex = 70
        Me.bnSelectAll.Text = "Select All"
        Me.bnSelectAll.UseVisualStyleBackColor = True
        '
        'tpPolling
        '
        Me.tpPolling.Controls.Add(Me.GroupBox4)
        Me.tpPolling.Location = New System.Drawing.Point(4, 22)
        Me.tpPolling.Name = "tpPolling"
        Me.tpPolling.Padding = New System.Windows.Forms.Padding(3)
        Me.tpPolling.Size = New System.Drawing.Size(580, 373)
        Me.tpPolling.TabIndex = 2
        Me.tpPolling.Text = "Polling Defaults"
        Me.tpPolling.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lbLogLevel)
        Me.GroupBox4.Controls.Add(Me.cmbPollLogLevel)
        Me.GroupBox4.Controls.Add(Me.bnLogDir)
        Me.GroupBox4.Controls.Add(lbLog)
        Me.GroupBox4.Controls.Add(Me.tbPollLogDir)
        Me.GroupBox4.Controls.Add(Me.lbTimeout)
        Me.GroupBox4.Controls.Add(Me.nudPollTimeout)
        Me.GroupBox4.Controls.Add(Me.lbPool)
        Me.GroupBox4.Controls.Add(Me.nudPoolSize)
        Me.GroupBox4.Controls.Add(Me.bnPollByFile)
        Me.GroupBox4.Controls.Add(Me.tbPollByFileFile)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.nudByAge)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.tbNameFilter)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.tbOUFilter)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.tbDomain)
        Me.GroupBox4.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(563, 361)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Set the default values used during polling"
        '
        'lbLogLevel
        '
        Me.lbLogLevel.AutoSize = True
        Me.lbLogLevel.Location = New System.Drawing.Point(311, 106)
        Me.lbLogLevel.Name = "lbLogLevel"
        Me.lbLogLevel.Size = New System.Drawing.Size(97, 13)
        Me.lbLogLevel.TabIndex = 63
        Me.lbLogLevel.Text = "Poll Logging Level:"
        Me.lbLogLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPollLogLevel
        '
        Me.cmbPollLogLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPollLogLevel.FormattingEnabled = True
        Me.cmbPollLogLevel.Items.AddRange(New Object() {"None", "Summary Only", "Errors and Summary", "Full"})
        Me.cmbPollLogLevel.Location = New System.Drawing.Point(414, 103)
        Me.cmbPollLogLevel.Name = "cmbPollLogLevel"
        Me.cmbPollLogLevel.Size = New System.Drawing.Size(130, 21)
        Me.cmbPollLogLevel.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.cmbPollLogLevel, "A setting that will determine how much information appears in the log")
        '
        'bnLogDir
        '
        Me.bnLogDir.Location = New System.Drawing.Point(513, 62)
        Me.bnLogDir.Name = "bnLogDir"
        Me.bnLogDir.Size = New System.Drawing.Size(29, 20)
        Me.bnLogDir.TabIndex = 60
        Me.bnLogDir.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnLogDir, "Browse for the poll log directory")
        Me.bnLogDir.UseVisualStyleBackColor = True
        '
        'tbPollLogDir
        '
        Me.tbPollLogDir.Location = New System.Drawing.Point(152, 63)
        Me.tbPollLogDir.Name = "tbPollLogDir"
        Me.tbPollLogDir.Size = New System.Drawing.Size(353, 20)
        Me.tbPollLogDir.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.tbPollLogDir, "The path to a directory that will collect the results of the polling.  The filena" & _
                "me is generated automatically")
        '
        'lbTimeout
        '
        Me.lbTimeout.AutoSize = True
        Me.lbTimeout.Location = New System.Drawing.Point(190, 23)
        Me.lbTimeout.Name = "lbTimeout"
        Me.lbTimeout.Size = New System.Drawing.Size(113, 13)
        Me.lbTimeout.TabIndex = 58
        Me.lbTimeout.Text = "Poll Timeout (minutes):"
        Me.lbTimeout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudPollTimeout
        '
        Me.nudPollTimeout.Location = New System.Drawing.Point(306, 21)
        Me.nudPollTimeout.Name = "nudPollTimeout"
        Me.nudPollTimeout.Size = New System.Drawing.Size(38, 20)
        Me.nudPollTimeout.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.nudPollTimeout, "How long (in minutes) to wait until we give up on polling a particular PC")
        '
        'lbPool
        '
        Me.lbPool.AutoSize = True
        Me.lbPool.Location = New System.Drawing.Point(407, 23)
        Me.lbPool.Name = "lbPool"
        Me.lbPool.Size = New System.Drawing.Size(87, 13)
        Me.lbPool.TabIndex = 57
        Me.lbPool.Text = "Concurrent PCs: "
        Me.lbPool.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudPoolSize
        '
        Me.nudPoolSize.Location = New System.Drawing.Point(500, 19)
        Me.nudPoolSize.Name = "nudPoolSize"
        Me.nudPoolSize.Size = New System.Drawing.Size(42, 20)
        Me.nudPoolSize.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.nudPoolSize, "The number of PCs that we will attempt to poll at the same time")
        '
        'bnPollByFile
        '
        Me.bnPollByFile.Location = New System.Drawing.Point(516, 312)
        Me.bnPollByFile.Name = "bnPollByFile"
        Me.bnPollByFile.Size = New System.Drawing.Size(28, 22)
        Me.bnPollByFile.TabIndex = 52
        Me.bnPollByFile.Text = "..."
        Me.bnPollByFile.UseVisualStyleBackColor = True
        '
        'tbPollByFileFile
        '
        Me.tbPollByFileFile.Location = New System.Drawing.Point(160, 312)
        Me.tbPollByFileFile.Name = "tbPollByFileFile"
        Me.tbPollByFileFile.Size = New System.Drawing.Size(350, 20)
        Me.tbPollByFileFile.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.tbPollByFileFile, "The default path to a file that contains a list of PCs to be used in Poll By File" & _
                "")
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(60, 297)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 51)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "Poll By File - Path to PC list file:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudByAge
        '
        Me.nudByAge.Location = New System.Drawing.Point(485, 265)
        Me.nudByAge.Name = "nudByAge"
        Me.nudByAge.Size = New System.Drawing.Size(59, 20)
        Me.nudByAge.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.nudByAge, "The age of a database record (in days) to be used in Poll By Age")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(293, 267)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(186, 13)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "Poll By Age - Age of the record (days):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(223, 232)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 13)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "PC Name Filter:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbNameFilter
        '
        Me.tbNameFilter.Location = New System.Drawing.Point(314, 229)
        Me.tbNameFilter.Name = "tbNameFilter"
        Me.tbNameFilter.Size = New System.Drawing.Size(230, 20)
        Me.tbNameFilter.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.tbNameFilter, "The default PC name filter to be used (wildcards are permitted)")
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(6, 181)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 33)
        Me.Label3.TabIndex = 47
        Me.Label3.Text = "Poll By AD Domain - OU Filter:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbOUFilter
        '
        Me.tbOUFilter.Location = New System.Drawing.Point(115, 187)
        Me.tbOUFilter.Name = "tbOUFilter"
        Me.tbOUFilter.Size = New System.Drawing.Size(429, 20)
        Me.tbOUFilter.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.tbOUFilter, "The Fully Qualified Name (FQN) to the Organizations Unit (OU) used in Polling by" & _
                " Active Directory domain")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(257, 149)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Domain:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbDomain
        '
        Me.tbDomain.Location = New System.Drawing.Point(314, 146)
        Me.tbDomain.Name = "tbDomain"
        Me.tbDomain.Size = New System.Drawing.Size(230, 20)
        Me.tbDomain.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.tbDomain, "The default domain (or workgroup) used in polling")
        '
        'tpSettings
        '
        Me.tpSettings.Controls.Add(Me.GroupBox6)
        Me.tpSettings.Controls.Add(Me.GroupBox7)
        Me.tpSettings.Controls.Add(Me.GroupBox8)
        Me.tpSettings.Controls.Add(Me.GroupBox9)
        Me.tpSettings.Location = New System.Drawing.Point(4, 22)
        Me.tpSettings.Name = "tpSettings"
        Me.tpSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSettings.Size = New System.Drawing.Size(580, 373)
        Me.tpSettings.TabIndex = 3
        Me.tpSettings.Text = "Feature Settings"
        Me.tpSettings.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.tbRegistryList)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 266)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(563, 96)
        Me.GroupBox6.TabIndex = 12
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Registry List"
        '
        'tbRegistryList
        '
        Me.tbRegistryList.Location = New System.Drawing.Point(16, 16)
        Me.tbRegistryList.Multiline = True
        Me.tbRegistryList.Name = "tbRegistryList"
        Me.tbRegistryList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbRegistryList.Size = New System.Drawing.Size(530, 72)
        Me.tbRegistryList.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.tbRegistryList, "(Optional) A list of Registry keys that will be used to gather information for th" & _
                "e Registry table")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.tbFileInfoList)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 170)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(563, 96)
        Me.GroupBox7.TabIndex = 11
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "File Information List"
        '
        'tbFileInfoList
        '
        Me.tbFileInfoList.Location = New System.Drawing.Point(16, 16)
        Me.tbFileInfoList.Multiline = True
        Me.tbFileInfoList.Name = "tbFileInfoList"
        Me.tbFileInfoList.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbFileInfoList.Size = New System.Drawing.Size(530, 72)
        Me.tbFileInfoList.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.tbFileInfoList, "(Optional) A list of files (one per line) that will be used to gather informatio" & _
                "n in the FileInfo table")
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label13)
        Me.GroupBox8.Controls.Add(Me.tbSUS_Server)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.tbLastLoginFile)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.tbVersionFile)
        Me.GroupBox8.Location = New System.Drawing.Point(8, 58)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(563, 112)
        Me.GroupBox8.TabIndex = 10
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Files/Servers"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(40, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "SUS Server:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbSUS_Server
        '
        Me.tbSUS_Server.Location = New System.Drawing.Point(208, 80)
        Me.tbSUS_Server.Name = "tbSUS_Server"
        Me.tbSUS_Server.Size = New System.Drawing.Size(338, 20)
        Me.tbSUS_Server.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.tbSUS_Server, "(Optional) The URL to the server that is your organization's Windows Update Serv" & _
                "ice server")
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(40, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 16)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "Last Login Filename:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbLastLoginFile
        '
        Me.tbLastLoginFile.Location = New System.Drawing.Point(208, 16)
        Me.tbLastLoginFile.Name = "tbLastLoginFile"
        Me.tbLastLoginFile.Size = New System.Drawing.Size(338, 20)
        Me.tbLastLoginFile.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.tbLastLoginFile, "(Optional) The path to a file that is used to determine the last time anyone has" & _
                " logged into that PC." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Such files a" & _
                "re typically created during a login batch file.")
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(40, 48)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(160, 16)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Install Version Filename:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tbVersionFile
        '
        Me.tbVersionFile.Location = New System.Drawing.Point(208, 48)
        Me.tbVersionFile.Name = "tbVersionFile"
        Me.tbVersionFile.Size = New System.Drawing.Size(338, 20)
        Me.tbVersionFile.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.tbVersionFile, "(Optional) The path to a file that contains information used to determine the ""R" & _
                "evision Level"" for that PC." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See the documentation for the expected format of this file" & _
                ".")
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.nudEventsByLines)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.nudEventsByDays)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 10)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(563, 48)
        Me.GroupBox9.TabIndex = 9
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Events"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(24, 16)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(160, 16)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Filter by number of lines:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudEventsByLines
        '
        Me.nudEventsByLines.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudEventsByLines.Location = New System.Drawing.Point(192, 16)
        Me.nudEventsByLines.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nudEventsByLines.Name = "nudEventsByLines"
        Me.nudEventsByLines.Size = New System.Drawing.Size(64, 20)
        Me.nudEventsByLines.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.nudEventsByLines, "The number of lines in each event log to collected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Event logs are often mas" & _
                "sive, so use this to reduce the number of entries")
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(280, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(160, 16)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Filter by number of days:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudEventsByDays
        '
        Me.nudEventsByDays.Location = New System.Drawing.Point(448, 16)
        Me.nudEventsByDays.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudEventsByDays.Name = "nudEventsByDays"
        Me.nudEventsByDays.Size = New System.Drawing.Size(40, 20)
        Me.nudEventsByDays.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.nudEventsByDays, "The age (in days) for each event log entry to be collected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Event logs are often mas" & _
                "sive, so use this to reduce the number of entries")
        '
        'tpUser
        '
        Me.tpUser.Controls.Add(Me.GroupBox10)
        Me.tpUser.Location = New System.Drawing.Point(4, 22)
        Me.tpUser.Name = "tpUser"
        Me.tpUser.Size = New System.Drawing.Size(580, 373)
        Me.tpUser.TabIndex = 4
        Me.tpUser.Text = "User Settings"
        Me.tpUser.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label12)
        Me.GroupBox10.Controls.Add(Me.Label11)
        Me.GroupBox10.Controls.Add(Me.tbDefaultFont)
        Me.GroupBox10.Controls.Add(Me.bnFont)
        Me.GroupBox10.Controls.Add(Me.cbDefaultDoDetails)
        Me.GroupBox10.Controls.Add(Me.Label10)
        Me.GroupBox10.Controls.Add(Me.cmbDefaultView)
        Me.GroupBox10.Location = New System.Drawing.Point(8, 21)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(559, 232)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Default User Settings"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(162, 194)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(234, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Note: These settings do not affect existing users"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(30, 121)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Default Font:"
        '
        'tbDefaultFont
        '
        Me.tbDefaultFont.Location = New System.Drawing.Point(33, 137)
        Me.tbDefaultFont.Name = "tbDefaultFont"
        Me.tbDefaultFont.Size = New System.Drawing.Size(460, 20)
        Me.tbDefaultFont.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.tbDefaultFont, "The user's default font settings for the application")
        '
        'bnFont
        '
        Me.bnFont.Location = New System.Drawing.Point(499, 137)
        Me.bnFont.Name = "bnFont"
        Me.bnFont.Size = New System.Drawing.Size(30, 22)
        Me.bnFont.TabIndex = 3
        Me.bnFont.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnFont, "Browse for a font")
        Me.bnFont.UseVisualStyleBackColor = True
        '
        'cbDefaultDoDetails
        '
        Me.cbDefaultDoDetails.AutoSize = True
        Me.cbDefaultDoDetails.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbDefaultDoDetails.Checked = True
        Me.cbDefaultDoDetails.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDefaultDoDetails.Location = New System.Drawing.Point(366, 92)
        Me.cbDefaultDoDetails.Name = "cbDefaultDoDetails"
        Me.cbDefaultDoDetails.Size = New System.Drawing.Size(164, 17)
        Me.cbDefaultDoDetails.TabIndex = 2
        Me.cbDefaultDoDetails.Text = "Include details in Text Report"
        Me.cbDefaultDoDetails.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.cbDefaultDoDetails, "The user's default setting for whether additional details should appear in Text R" & _
                "eports")
        Me.cbDefaultDoDetails.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(294, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Default View: "
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbDefaultView
        '
        Me.cmbDefaultView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDefaultView.FormattingEnabled = True
        Me.cmbDefaultView.Items.AddRange(New Object() {"Grid", "Text", "Report"})
        Me.cmbDefaultView.Location = New System.Drawing.Point(373, 49)
        Me.cmbDefaultView.Name = "cmbDefaultView"
        Me.cmbDefaultView.Size = New System.Drawing.Size(157, 21)
        Me.cmbDefaultView.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbDefaultView, "The user's default view for the display")
        '
        'tpOther
        '
        Me.tpOther.Controls.Add(Me.GroupBox12)
        Me.tpOther.Controls.Add(Me.GroupBox11)
        Me.tpOther.Location = New System.Drawing.Point(4, 22)
        Me.tpOther.Name = "tpOther"
        Me.tpOther.Size = New System.Drawing.Size(580, 373)
        Me.tpOther.TabIndex = 5
        Me.tpOther.Text = "Other Settings"
        Me.tpOther.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label23)
        Me.GroupBox12.Controls.Add(Me.cmbGenerate)
        Me.GroupBox12.Controls.Add(Me.Label22)
        Me.GroupBox12.Controls.Add(Me.tbViewBRAVONO)
        Me.GroupBox12.Controls.Add(Me.bnViewBRAVONO)
        Me.GroupBox12.Controls.Add(Me.Label21)
        Me.GroupBox12.Controls.Add(Me.tbRunBRAVONO)
        Me.GroupBox12.Controls.Add(Me.bnRunBRAVONO)
        Me.GroupBox12.Controls.Add(Me.Label20)
        Me.GroupBox12.Controls.Add(Me.cmbListView)
        Me.GroupBox12.Location = New System.Drawing.Point(8, 141)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(562, 218)
        Me.GroupBox12.TabIndex = 1
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "MgmtConsoleBRAVONO Only"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(269, 32)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 13)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Generate Method: "
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbGenerate
        '
        Me.cmbGenerate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGenerate.FormattingEnabled = True
        Me.cmbGenerate.Items.AddRange(New Object() {"AD", "NT", "Browse"})
        Me.cmbGenerate.Location = New System.Drawing.Point(371, 29)
        Me.cmbGenerate.Name = "cmbGenerate"
        Me.cmbGenerate.Size = New System.Drawing.Size(157, 21)
        Me.cmbGenerate.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.cmbGenerate, "The default method used by MgmtConsoleBRAVONO to generate the list PCs")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(23, 161)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(194, 13)
        Me.Label22.TabIndex = 10
        Me.Label22.Text = "Full path to the ViewBRAVONO application"
        '
        'tbViewBRAVONO
        '
        Me.tbViewBRAVONO.Location = New System.Drawing.Point(26, 177)
        Me.tbViewBRAVONO.Name = "tbViewBRAVONO"
        Me.tbViewBRAVONO.Size = New System.Drawing.Size(472, 20)
        Me.tbViewBRAVONO.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.tbViewBRAVONO, "The path to the ViewBRAVONO application" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Can be either a local director" & _
                "y or a UNC path")
        '
        'bnViewBRAVONO
        '
        Me.bnViewBRAVONO.Location = New System.Drawing.Point(504, 177)
        Me.bnViewBRAVONO.Name = "bnViewBRAVONO"
        Me.bnViewBRAVONO.Size = New System.Drawing.Size(25, 20)
        Me.bnViewBRAVONO.TabIndex = 8
        Me.bnViewBRAVONO.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnViewBRAVONO, "Browse for the ViewBRAVONO program")
        Me.bnViewBRAVONO.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(23, 108)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(191, 13)
        Me.Label21.TabIndex = 7
        Me.Label21.Text = "Full path to the RunBRAVONO application"
        '
        'tbRunBRAVONO
        '
        Me.tbRunBRAVONO.Location = New System.Drawing.Point(26, 124)
        Me.tbRunBRAVONO.Name = "tbRunBRAVONO"
        Me.tbRunBRAVONO.Size = New System.Drawing.Size(472, 20)
        Me.tbRunBRAVONO.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.tbRunBRAVONO, "The path to the RunBRAVONO application" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Can be either a local directory o" & _
                "r a UNC path")
        '
        'bnRunBRAVONO
        '
        Me.bnRunBRAVONO.Location = New System.Drawing.Point(504, 124)
        Me.bnRunBRAVONO.Name = "bnRunBRAVONO"
        Me.bnRunBRAVONO.Size = New System.Drawing.Size(25, 20)
        Me.bnRunBRAVONO.TabIndex = 5
        Me.bnRunBRAVONO.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnRunBRAVONO, "Browse for the RunBRAVONO program")
        Me.bnRunBRAVONO.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(203, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(162, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Default List View (User Setting) : "
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbListView
        '
        Me.cmbListView.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbListView.FormattingEnabled = True
        Me.cmbListView.Items.AddRange(New Object() {"Icon", "Details"})
        Me.cmbListView.Location = New System.Drawing.Point(371, 68)
        Me.cmbListView.Name = "cmbListView"
        Me.cmbListView.Size = New System.Drawing.Size(157, 21)
        Me.cmbListView.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmbListView, "The default view for the Management Console" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: This is a per-user sett" & _
                "ing")
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.Controls.Add(Me.tbPollLogFile)
        Me.GroupBox11.Controls.Add(Me.bnPollFile)
        Me.GroupBox11.Controls.Add(Me.Label18)
        Me.GroupBox11.Controls.Add(Me.cmbPollMethod)
        Me.GroupBox11.Location = New System.Drawing.Point(8, 15)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(563, 120)
        Me.GroupBox11.TabIndex = 0
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "PollBRAVONO Only"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(27, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(176, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Full path to the Poll log file (optional)"
        '
        'tbPollLogFile
        '
        Me.tbPollLogFile.Location = New System.Drawing.Point(30, 79)
        Me.tbPollLogFile.Name = "tbPollLogFile"
        Me.tbPollLogFile.Size = New System.Drawing.Size(472, 20)
        Me.tbPollLogFile.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.tbPollLogFile, "The complete path to the logfile (instead of just the directory portion)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Useful when" & _
                " you want to append to the same logfile rather than generate a new one each time" & _
                "")
        '
        'bnPollFile
        '
        Me.bnPollFile.Location = New System.Drawing.Point(508, 79)
        Me.bnPollFile.Name = "bnPollFile"
        Me.bnPollFile.Size = New System.Drawing.Size(25, 20)
        Me.bnPollFile.TabIndex = 2
        Me.bnPollFile.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnPollFile, "Browse for the poll log file")
        Me.bnPollFile.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(286, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(83, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Polling Method: "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbPollMethod
        '
        Me.cmbPollMethod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPollMethod.FormattingEnabled = True
        Me.cmbPollMethod.Items.AddRange(New Object() {"AD", "NT", "Browse", "File", "Age"})
        Me.cmbPollMethod.Location = New System.Drawing.Point(375, 28)
        Me.cmbPollMethod.Name = "cmbPollMethod"
        Me.cmbPollMethod.Size = New System.Drawing.Size(157, 21)
        Me.cmbPollMethod.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbPollMethod, "The default method used by PollBRAVONO to generate the list PCs")
        '
        'bnSave
        '
        Me.bnSave.Location = New System.Drawing.Point(164, 411)
        Me.bnSave.Name = "bnSave"
        Me.bnSave.Size = New System.Drawing.Size(93, 36)
        Me.bnSave.TabIndex = 1
        Me.bnSave.Text = "Save Changes"
        Me.bnSave.UseVisualStyleBackColor = True
        '
        'bnClose
        '
        Me.bnClose.Location = New System.Drawing.Point(329, 411)
        Me.bnClose.Name = "bnClose"
        Me.bnClose.Size = New System.Drawing.Size(93, 36)
        Me.bnClose.TabIndex = 2
        Me.bnClose.Text = "Cancel"
        Me.bnClose.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'fmConfigure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 459)
        Me.Controls.Add(Me.bnClose)
        Me.Controls.Add(Me.bnSave)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fmConfigure"
        Me.Text = "Configure BRAVONO"
        Me.TabControl1.ResumeLayout(False)
        Me.tpRequired.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpSelection.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.tpPolling.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.nudPollTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPoolSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudByAge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSettings.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        CType(Me.nudEventsByLines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudEventsByDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpUser.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.tpOther.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
