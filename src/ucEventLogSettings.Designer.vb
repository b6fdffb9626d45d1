<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEventLogSettings
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container
        Dim EventSettings_CurrentSizeLabel As System.Windows.Forms.Label
        Dim EventSettings_LogfileLabel As System.Windows.Forms.Label
        Dim EventSettings_MaxSizeLabel As System.Windows.Forms.Label
        Dim EventSettings_NumEntriesLabel As System.Windows.Forms.Label
        Dim EventSettings_OldestEntryLabel As System.Windows.Forms.Label
        Dim EventSettings_RetensionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucEventLogSettings))
        Me.EventLogSettingsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EventLogSettingsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.EventSettings_LogfileTextBox = New System.Windows.Forms.TextBox
        Me.EventSettings_CurrentSizeTextBox = New System.Windows.Forms.TextBox
        Me.EventSettings_MaxSizeTextBox = New System.Windows.Forms.TextBox
        Me.EventSettings_RetensionTextBox = New System.Windows.Forms.TextBox
        Me.EventSettings_NumEntriesTextBox = New System.Windows.Forms.TextBox
        Me.EventSettings_OldestEntryTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        EventSettings_LogfileLabel = New System.Windows.Forms.Label
        EventSettings_CurrentSizeLabel = New System.Windows.Forms.Label
        EventSettings_MaxSizeLabel = New System.Windows.Forms.Label
        EventSettings_RetensionLabel = New System.Windows.Forms.Label
        EventSettings_NumEntriesLabel = New System.Windows.Forms.Label
        EventSettings_OldestEntryLabel = New System.Windows.Forms.Label
        CType(Me.EventLogSettingsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventLogSettingsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EventLogSettingsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'EventSettings_LogfileLabel
        '
        EventSettings_LogfileLabel.AutoSize = True
        EventSettings_LogfileLabel.Location = New System.Drawing.Point(36, 103)
        EventSettings_LogfileLabel.Name = "EventSettings_LogfileLabel"
        EventSettings_LogfileLabel.Size = New System.Drawing.Size(113, 13)
        EventSettings_LogfileLabel.TabIndex = 1
        EventSettings_LogfileLabel.Text = "Event Settings Logfile:"
        EventSettings_LogfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EventSettings_CurrentSizeLabel
        '
        EventSettings_CurrentSizeLabel.AutoSize = True
        EventSettings_CurrentSizeLabel.Location = New System.Drawing.Point(10, 139)
        EventSettings_CurrentSizeLabel.Name = "EventSettings_CurrentSizeLabel"
        EventSettings_CurrentSizeLabel.Size = New System.Drawing.Size(139, 13)
        EventSettings_CurrentSizeLabel.TabIndex = 3
        EventSettings_CurrentSizeLabel.Text = "Event Settings Current Size:"
        EventSettings_CurrentSizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EventSettings_MaxSizeLabel
        '
        EventSettings_MaxSizeLabel.AutoSize = True
        EventSettings_MaxSizeLabel.Location = New System.Drawing.Point(24, 175)
        EventSettings_MaxSizeLabel.Name = "EventSettings_MaxSizeLabel"
        EventSettings_MaxSizeLabel.Size = New System.Drawing.Size(125, 13)
        EventSettings_MaxSizeLabel.TabIndex = 5
        EventSettings_MaxSizeLabel.Text = "Event Settings Max Size:"
        EventSettings_MaxSizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EventSettings_RetensionLabel
        '
        EventSettings_RetensionLabel.AutoSize = True
        EventSettings_RetensionLabel.Location = New System.Drawing.Point(19, 211)
        EventSettings_RetensionLabel.Name = "EventSettings_RetensionLabel"
        EventSettings_RetensionLabel.Size = New System.Drawing.Size(130, 13)
        EventSettings_RetensionLabel.TabIndex = 7
        EventSettings_RetensionLabel.Text = "Event Settings Retention:"
        EventSettings_RetensionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EventSettings_NumEntriesLabel
        '
        EventSettings_NumEntriesLabel.AutoSize = True
        EventSettings_NumEntriesLabel.Location = New System.Drawing.Point(10, 247)
        EventSettings_NumEntriesLabel.Name = "EventSettings_NumEntriesLabel"
        EventSettings_NumEntriesLabel.Size = New System.Drawing.Size(139, 13)
        EventSettings_NumEntriesLabel.TabIndex = 9
        EventSettings_NumEntriesLabel.Text = "Event Settings Num Entries:"
        EventSettings_NumEntriesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EventSettings_OldestEntryLabel
        '
        EventSettings_OldestEntryLabel.AutoSize = True
        EventSettings_OldestEntryLabel.Location = New System.Drawing.Point(10, 283)
        EventSettings_OldestEntryLabel.Name = "EventSettings_OldestEntryLabel"
        EventSettings_OldestEntryLabel.Size = New System.Drawing.Size(139, 13)
        EventSettings_OldestEntryLabel.TabIndex = 11
        EventSettings_OldestEntryLabel.Text = "Event Settings Oldest Entry:"
        EventSettings_OldestEntryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EventLogSettingsBindingNavigator
        '
        Me.EventLogSettingsBindingNavigator.AddNewItem = Nothing
        Me.EventLogSettingsBindingNavigator.BindingSource = Me.EventLogSettingsBindingSource
        Me.EventLogSettingsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EventLogSettingsBindingNavigator.DeleteItem = Nothing
        Me.EventLogSettingsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.EventLogSettingsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EventLogSettingsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EventLogSettingsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EventLogSettingsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EventLogSettingsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EventLogSettingsBindingNavigator.Name = "EventLogSettingsBindingNavigator"
        Me.EventLogSettingsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EventLogSettingsBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.EventLogSettingsBindingNavigator.TabIndex = 0
        Me.EventLogSettingsBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'EventSettings_LogfileTextBox
        '
        Me.EventSettings_LogfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogSettingsBindingSource, "EventSettings_Logfile", True))
        Me.EventSettings_LogfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.EventSettings_LogfileTextBox.Name = "EventSettings_LogfileTextBox"
        Me.EventSettings_LogfileTextBox.Size = New System.Drawing.Size(213, 20)
        Me.EventSettings_LogfileTextBox.TabIndex = 2
        '
        'EventSettings_CurrentSizeTextBox
        '
        Me.EventSettings_CurrentSizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogSettingsBindingSource, "EventSettings_CurrentSize", True))
        Me.EventSettings_CurrentSizeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.EventSettings_CurrentSizeTextBox.Name = "EventSettings_CurrentSizeTextBox"
        Me.EventSettings_CurrentSizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EventSettings_CurrentSizeTextBox.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.EventSettings_CurrentSizeTextBox, "The current size of the Event Log in Kilobytes")
        '
        'EventSettings_MaxSizeTextBox
        '
        Me.EventSettings_MaxSizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogSettingsBindingSource, "EventSettings_MaxSize", True))
        Me.EventSettings_MaxSizeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.EventSettings_MaxSizeTextBox.Name = "EventSettings_MaxSizeTextBox"
        Me.EventSettings_MaxSizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EventSettings_MaxSizeTextBox.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.EventSettings_MaxSizeTextBox, "The maximum size of the Event Log in Kilobytes")
        '
        'EventSettings_RetensionTextBox
        '
        Me.EventSettings_RetensionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogSettingsBindingSource, "EventSettings_Retension", True))
        Me.EventSettings_RetensionTextBox.Location = New System.Drawing.Point(155, 208)
        Me.EventSettings_RetensionTextBox.Name = "EventSettings_RetensionTextBox"
        Me.EventSettings_RetensionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EventSettings_RetensionTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.EventSettings_RetensionTextBox, "The overwrite ""retention policy"".  The number of days of event logs to keep." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: a" & _
                " value of -1 means ""never overwrite""")
        '
        'EventSettings_NumEntriesTextBox
        '
        Me.EventSettings_NumEntriesTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogSettingsBindingSource, "EventSettings_NumEntries", True))
        Me.EventSettings_NumEntriesTextBox.Location = New System.Drawing.Point(155, 244)
        Me.EventSettings_NumEntriesTextBox.Name = "EventSettings_NumEntriesTextBox"
        Me.EventSettings_NumEntriesTextBox.Size = New System.Drawing.Size(100, 20)
        Me.EventSettings_NumEntriesTextBox.TabIndex = 10
        '
        'EventSettings_OldestEntryTextBox
        '
        Me.EventSettings_OldestEntryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogSettingsBindingSource, "EventSettings_OldestEntry", True))
        Me.EventSettings_OldestEntryTextBox.Location = New System.Drawing.Point(155, 280)
        Me.EventSettings_OldestEntryTextBox.Name = "EventSettings_OldestEntryTextBox"
        Me.EventSettings_OldestEntryTextBox.Size = New System.Drawing.Size(213, 20)
        Me.EventSettings_OldestEntryTextBox.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(294, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(162, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Event Log Settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "KBytes"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(261, 211)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Days"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(261, 139)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 13)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "KBytes"
        '
        'ucEventLogSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(EventSettings_OldestEntryLabel)
        Me.Controls.Add(Me.EventSettings_OldestEntryTextBox)
        Me.Controls.Add(EventSettings_NumEntriesLabel)
        Me.Controls.Add(Me.EventSettings_NumEntriesTextBox)
        Me.Controls.Add(EventSettings_RetensionLabel)
        Me.Controls.Add(Me.EventSettings_RetensionTextBox)
        Me.Controls.Add(EventSettings_MaxSizeLabel)
        Me.Controls.Add(Me.EventSettings_MaxSizeTextBox)
        Me.Controls.Add(EventSettings_CurrentSizeLabel)
        Me.Controls.Add(Me.EventSettings_CurrentSizeTextBox)
        Me.Controls.Add(EventSettings_LogfileLabel)
        Me.Controls.Add(Me.EventSettings_LogfileTextBox)
        Me.Controls.Add(Me.EventLogSettingsBindingNavigator)
        Me.Name = "ucEventLogSettings"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.EventLogSettingsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventLogSettingsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EventLogSettingsBindingNavigator.ResumeLayout(False)
        Me.EventLogSettingsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EventLogSettingsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EventLogSettingsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EventSettings_LogfileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EventSettings_CurrentSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EventSettings_MaxSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EventSettings_RetensionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EventSettings_NumEntriesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EventSettings_OldestEntryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
