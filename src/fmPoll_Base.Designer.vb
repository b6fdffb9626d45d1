<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmPoll_Base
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
        Me.components = New System.ComponentModel.Container()
        Dim lbLog As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmPoll_Base))
        Me.bnStart = New System.Windows.Forms.Button()
        Me.bnClose = New System.Windows.Forms.Button()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.bnViewLog = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lbStatus = New System.Windows.Forms.Label()
        Me.tbStatus = New System.Windows.Forms.TextBox()
        Me.lbElapse = New System.Windows.Forms.Label()
        Me.lbRemaining = New System.Windows.Forms.Label()
        Me.tbElapse = New System.Windows.Forms.TextBox()
        Me.tbRemaining = New System.Windows.Forms.TextBox()
        Me.lbCompleted = New System.Windows.Forms.Label()
        Me.lbStarted = New System.Windows.Forms.Label()
        Me.pbCompleted = New System.Windows.Forms.ProgressBar()
        Me.pbStarted = New System.Windows.Forms.ProgressBar()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lbTimeout = New System.Windows.Forms.Label()
        Me.nudPollTimeout = New System.Windows.Forms.NumericUpDown()
        Me.lbPool = New System.Windows.Forms.Label()
        Me.nudPoolSize = New System.Windows.Forms.NumericUpDown()
        Me.cbPing = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbLogLevel = New System.Windows.Forms.Label()
        Me.cmbLogLevel = New System.Windows.Forms.ComboBox()
        Me.bnLogFile = New System.Windows.Forms.Button()
        Me.tbLogfile = New System.Windows.Forms.TextBox()
        Me.ToolTip0 = New System.Windows.Forms.ToolTip(Me.components)
        lbLog = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nudPollTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPoolSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbLog
        '
        lbLog.AutoSize = True
        lbLog.Location = New System.Drawing.Point(13, 19)
        lbLog.Name = "lbLog"
        lbLog.Size = New System.Drawing.Size(93, 13)
        lbLog.TabIndex = 20
        lbLog.Text = "Log File (optional):"
        '
        'bnStart
        '
        Me.bnStart.Location = New System.Drawing.Point(155, 501)
        Me.bnStart.Name = "bnStart"
        Me.bnStart.Size = New System.Drawing.Size(59, 34)
        Me.bnStart.TabIndex = 14
        Me.bnStart.Text = "Start"
        Me.bnStart.UseVisualStyleBackColor = True
        '
        'bnClose
        '
        Me.bnClose.Location = New System.Drawing.Point(323, 501)
        Me.bnClose.Name = "bnClose"
        Me.bnClose.Size = New System.Drawing.Size(59, 34)
        Me.bnClose.TabIndex = 16
        Me.bnClose.Text = "Close"
        Me.bnClose.UseVisualStyleBackColor = True
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'SaveFileDialog1
        '
        '
        'bnViewLog
        '
        Me.bnViewLog.Location = New System.Drawing.Point(241, 501)
        Me.bnViewLog.Name = "bnViewLog"
        Me.bnViewLog.Size = New System.Drawing.Size(59, 34)
        Me.bnViewLog.TabIndex = 15
        Me.bnViewLog.Text = "View Log"
        Me.ToolTip0.SetToolTip(Me.bnViewLog, "View the results of the scanning log" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(After scanning in completed)")
        Me.bnViewLog.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbStatus)
        Me.GroupBox1.Controls.Add(Me.tbStatus)
        Me.GroupBox1.Controls.Add(Me.lbElapse)
        Me.GroupBox1.Controls.Add(Me.lbRemaining)
        Me.GroupBox1.Controls.Add(Me.tbElapse)
        Me.GroupBox1.Controls.Add(Me.tbRemaining)
        Me.GroupBox1.Controls.Add(Me.lbCompleted)
        Me.GroupBox1.Controls.Add(Me.lbStarted)
        Me.GroupBox1.Controls.Add(Me.pbCompleted)
        Me.GroupBox1.Controls.Add(Me.pbStarted)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 323)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(524, 172)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Status"
        '
        'lbStatus
        '
        Me.lbStatus.AutoSize = True
        Me.lbStatus.Location = New System.Drawing.Point(13, 118)
        Me.lbStatus.Name = "lbStatus"
        Me.lbStatus.Size = New System.Drawing.Size(37, 13)
        Me.lbStatus.TabIndex = 40
        Me.lbStatus.Text = "Status"
        '
        'tbStatus
        '
        Me.tbStatus.Location = New System.Drawing.Point(16, 134)
        Me.tbStatus.Name = "tbStatus"
        Me.tbStatus.ReadOnly = True
        Me.tbStatus.Size = New System.Drawing.Size(155, 20)
        Me.tbStatus.TabIndex = 39
        Me.tbStatus.TabStop = False
        Me.tbStatus.Text = "Ready..."
        Me.ToolTip0.SetToolTip(Me.tbStatus, "The status of the polling")
        '
        'lbElapse
        '
        Me.lbElapse.AutoSize = True
        Me.lbElapse.Location = New System.Drawing.Point(200, 118)
        Me.lbElapse.Name = "lbElapse"
        Me.lbElapse.Size = New System.Drawing.Size(65, 13)
        Me.lbElapse.TabIndex = 38
        Me.lbElapse.Text = "Elapse Time"
        '
        'lbRemaining
        '
        Me.lbRemaining.AutoSize = True
        Me.lbRemaining.Location = New System.Drawing.Point(371, 118)
        Me.lbRemaining.Name = "lbRemaining"
        Me.lbRemaining.Size = New System.Drawing.Size(132, 13)
        Me.lbRemaining.TabIndex = 37
        Me.lbRemaining.Text = "Estimated Time Remaining"
        '
        'tbElapse
        '
        Me.tbElapse.Location = New System.Drawing.Point(205, 134)
        Me.tbElapse.Name = "tbElapse"
        Me.tbElapse.ReadOnly = True
        Me.tbElapse.Size = New System.Drawing.Size(129, 20)
        Me.tbElapse.TabIndex = 36
        Me.tbElapse.TabStop = False
        Me.ToolTip0.SetToolTip(Me.tbElapse, "The amount of time since the start of polling")
        '
        'tbRemaining
        '
        Me.tbRemaining.Location = New System.Drawing.Point(374, 134)
        Me.tbRemaining.Name = "tbRemaining"
        Me.tbRemaining.ReadOnly = True
        Me.tbRemaining.Size = New System.Drawing.Size(129, 20)
        Me.tbRemaining.TabIndex = 35
        Me.tbRemaining.TabStop = False
        Me.ToolTip0.SetToolTip(Me.tbRemaining, "An estimate of the time remaining to complete all polling")
        '
        'lbCompleted
        '
        Me.lbCompleted.AutoSize = True
        Me.lbCompleted.Location = New System.Drawing.Point(13, 63)
        Me.lbCompleted.Name = "lbCompleted"
        Me.lbCompleted.Size = New System.Drawing.Size(138, 13)
        Me.lbCompleted.TabIndex = 33
        Me.lbCompleted.Text = "Data Collection Completed: "
        '
        'lbStarted
        '
        Me.lbStarted.AutoSize = True
        Me.lbStarted.Location = New System.Drawing.Point(13, 19)
        Me.lbStarted.Name = "lbStarted"
        Me.lbStarted.Size = New System.Drawing.Size(122, 13)
        Me.lbStarted.TabIndex = 31
        Me.lbStarted.Text = "Data Collection Started: "
        '
        'pbCompleted
        '
        Me.pbCompleted.Location = New System.Drawing.Point(16, 79)
        Me.pbCompleted.Name = "pbCompleted"
        Me.pbCompleted.Size = New System.Drawing.Size(490, 23)
        Me.pbCompleted.TabIndex = 34
        Me.ToolTip0.SetToolTip(Me.pbCompleted, "The progress on completing the collection of data")
        '
        'pbStarted
        '
        Me.pbStarted.Location = New System.Drawing.Point(16, 35)
        Me.pbStarted.Name = "pbStarted"
        Me.pbStarted.Size = New System.Drawing.Size(490, 23)
        Me.pbStarted.TabIndex = 32
        Me.ToolTip0.SetToolTip(Me.pbStarted, "The progress on starting the collection of data")
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lbTimeout)
        Me.GroupBox2.Controls.Add(Me.nudPollTimeout)
        Me.GroupBox2.Controls.Add(Me.lbPool)
        Me.GroupBox2.Controls.Add(Me.nudPoolSize)
        Me.GroupBox2.Controls.Add(Me.cbPing)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 167)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(524, 52)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Poll Options"
        '
        'lbTimeout
        '
        Me.lbTimeout.AutoSize = True
        Me.lbTimeout.Location = New System.Drawing.Point(171, 25)
        Me.lbTimeout.Name = "lbTimeout"
        Me.lbTimeout.Size = New System.Drawing.Size(113, 13)
        Me.lbTimeout.TabIndex = 22
        Me.lbTimeout.Text = "Poll Timeout (minutes):"
        '
        'nudPollTimeout
        '
        Me.nudPollTimeout.Location = New System.Drawing.Point(289, 23)
        Me.nudPollTimeout.Name = "nudPollTimeout"
        Me.nudPollTimeout.Size = New System.Drawing.Size(38, 20)
        Me.nudPollTimeout.TabIndex = 1
        Me.ToolTip0.SetToolTip(Me.nudPollTimeout, "The time (in minutes) before abandoning the scanning of a PC")
        Me.nudPollTimeout.Value = Global.BRAVONO.My.MySettings.Default.PollTimeout
        '
        'lbPool
        '
        Me.lbPool.AutoSize = True
        Me.lbPool.Location = New System.Drawing.Point(371, 25)
        Me.lbPool.Name = "lbPool"
        Me.lbPool.Size = New System.Drawing.Size(87, 13)
        Me.lbPool.TabIndex = 20
        Me.lbPool.Text = "Concurrent PCs: "
        '
        'nudPoolSize
        '
        Me.nudPoolSize.Location = New System.Drawing.Point(464, 21)
        Me.nudPoolSize.Name = "nudPoolSize"
        Me.nudPoolSize.Size = New System.Drawing.Size(42, 20)
        Me.nudPoolSize.TabIndex = 1
        Me.ToolTip0.SetToolTip(Me.nudPoolSize, "The ""thread pool"" size... the maximum number of PCs to scan at the same time")
        Me.nudPoolSize.Value = Global.BRAVONO.My.MySettings.Default.PoolSize
        '
        'cbPing
        '
        Me.cbPing.AutoSize = True
        Me.cbPing.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cbPing.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbPing.Checked = Global.BRAVONO.My.MySettings.Default.UsePingValidation
        Me.cbPing.Location = New System.Drawing.Point(13, 24)
        Me.cbPing.Name = "cbPing"
        Me.cbPing.Size = New System.Drawing.Size(122, 17)
        Me.cbPing.TabIndex = 0
        Me.cbPing.Text = "Use ping validation?"
        Me.ToolTip0.SetToolTip(Me.cbPing, "Should we ""ping"" the remote PC before attempting to connect?" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Disable this feature if yo" & _
                "ur firewall blocks pings")
        Me.cbPing.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbLogLevel)
        Me.GroupBox3.Controls.Add(Me.cmbLogLevel)
        Me.GroupBox3.Controls.Add(Me.bnLogFile)
        Me.GroupBox3.Controls.Add(lbLog)
        Me.GroupBox3.Controls.Add(Me.tbLogfile)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 225)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(524, 92)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Logging Options"
        '
        'lbLogLevel
        '
        Me.lbLogLevel.AutoSize = True
        Me.lbLogLevel.Location = New System.Drawing.Point(286, 54)
        Me.lbLogLevel.Name = "lbLogLevel"
        Me.lbLogLevel.Size = New System.Drawing.Size(77, 13)
        Me.lbLogLevel.TabIndex = 22
        Me.lbLogLevel.Text = "Logging Level:"
        '
        'cmbLogLevel
        '
        Me.cmbLogLevel.FormattingEnabled = True
        Me.cmbLogLevel.Items.AddRange(New Object() {"None", "Summary Only", "Errors and Summary", "Full"})
        Me.cmbLogLevel.Location = New System.Drawing.Point(376, 51)
        Me.cmbLogLevel.Name = "cmbLogLevel"
        Me.cmbLogLevel.Size = New System.Drawing.Size(130, 21)
        Me.cmbLogLevel.TabIndex = 2
        Me.cmbLogLevel.Text = Global.BRAVONO.My.MySettings.Default.PollLogLevel
        Me.ToolTip0.SetToolTip(Me.cmbLogLevel, "The level of detail that will appear in the polling log")
        '
        'bnLogFile
        '
        Me.bnLogFile.Location = New System.Drawing.Point(477, 18)
        Me.bnLogFile.Name = "bnLogFile"
        Me.bnLogFile.Size = New System.Drawing.Size(29, 20)
        Me.bnLogFile.TabIndex = 1
        Me.bnLogFile.Text = "..."
        Me.ToolTip0.SetToolTip(Me.bnLogFile, "Browse for a filename")
        Me.bnLogFile.UseVisualStyleBackColor = True
        '
        'tbLogfile
        '
        Me.tbLogfile.Location = New System.Drawing.Point(116, 19)
        Me.tbLogfile.Name = "tbLogfile"
        Me.tbLogfile.Size = New System.Drawing.Size(353, 20)
        Me.tbLogfile.TabIndex = 0
        Me.ToolTip0.SetToolTip(Me.tbLogfile, "The path to the file which will contain the results of the scanning")
        '
        'fmPoll_Base
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(544, 544)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.bnViewLog)
        Me.Controls.Add(Me.bnClose)
        Me.Controls.Add(Me.bnStart)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fmPoll_Base"
        Me.Text = "Poll for BRAVONO data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nudPollTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPoolSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bnStart As System.Windows.Forms.Button
    Friend WithEvents bnClose As System.Windows.Forms.Button
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents bnViewLog As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lbStatus As System.Windows.Forms.Label
    Friend WithEvents tbStatus As System.Windows.Forms.TextBox
    Friend WithEvents lbElapse As System.Windows.Forms.Label
    Friend WithEvents lbRemaining As System.Windows.Forms.Label
    Friend WithEvents tbElapse As System.Windows.Forms.TextBox
    Friend WithEvents tbRemaining As System.Windows.Forms.TextBox
    Friend WithEvents lbCompleted As System.Windows.Forms.Label
    Friend WithEvents lbStarted As System.Windows.Forms.Label
    Friend WithEvents pbCompleted As System.Windows.Forms.ProgressBar
    Friend WithEvents pbStarted As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbPool As System.Windows.Forms.Label
    Friend WithEvents nudPoolSize As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbPing As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbLogLevel As System.Windows.Forms.ComboBox
    Friend WithEvents bnLogFile As System.Windows.Forms.Button
    Friend WithEvents tbLogfile As System.Windows.Forms.TextBox
    Friend WithEvents lbLogLevel As System.Windows.Forms.Label
    Friend WithEvents lbTimeout As System.Windows.Forms.Label
    Friend WithEvents nudPollTimeout As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip0 As System.Windows.Forms.ToolTip

End Class
