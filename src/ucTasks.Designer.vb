<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTasks
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim Task_JobNameLabel As System.Windows.Forms.Label
        Dim Task_StateLabel As System.Windows.Forms.Label
        Dim Task_CommentLabel As System.Windows.Forms.Label
        Dim Task_CommandLabel As System.Windows.Forms.Label
        Dim Task_ScheduleLabel As System.Windows.Forms.Label
        Dim Task_LastRunLabel As System.Windows.Forms.Label
        Dim Task_StatusLabel As System.Windows.Forms.Label
        Dim Task_LastResultLabel As System.Windows.Forms.Label
        Dim Task_AccountLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTasks))
        Task_JobNameLabel = New System.Windows.Forms.Label
        Me.Task_JobNameTextBox = New System.Windows.Forms.TextBox
        Me.TasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Task_StateLabel = New System.Windows.Forms.Label
        Me.Task_StateTextBox = New System.Windows.Forms.TextBox
        Task_CommentLabel = New System.Windows.Forms.Label
        Me.Task_CommentTextBox = New System.Windows.Forms.TextBox
        Task_CommandLabel = New System.Windows.Forms.Label
        Me.Task_CommandTextBox = New System.Windows.Forms.TextBox
        Task_ScheduleLabel = New System.Windows.Forms.Label
        Me.Task_ScheduleTextBox = New System.Windows.Forms.TextBox
        Task_LastRunLabel = New System.Windows.Forms.Label
        Me.Task_LastRunTextBox = New System.Windows.Forms.TextBox
        Task_StatusLabel = New System.Windows.Forms.Label
        Me.Task_StatusTextBox = New System.Windows.Forms.TextBox
        Task_LastResultLabel = New System.Windows.Forms.Label
        Me.Task_LastResultTextBox = New System.Windows.Forms.TextBox
        Task_AccountLabel = New System.Windows.Forms.Label
        Me.Task_AccountTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.TasksBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TasksBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TasksBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Task_JobNameLabel
        '
        Task_JobNameLabel.AutoSize = True
        Task_JobNameLabel.Location = New System.Drawing.Point(64, 103)
        Task_JobNameLabel.Name = "Task_JobNameLabel"
        Task_JobNameLabel.Size = New System.Drawing.Size(85, 13)
        Task_JobNameLabel.TabIndex = 1
        Task_JobNameLabel.Text = "Task Job Name:"
        '
        'Task_JobNameTextBox
        '
        Me.Task_JobNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_JobName", True))
        Me.Task_JobNameTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Task_JobNameTextBox.Name = "Task_JobNameTextBox"
        Me.Task_JobNameTextBox.Size = New System.Drawing.Size(510, 20)
        Me.Task_JobNameTextBox.TabIndex = 2
        '
        'TasksBindingSource
        '
        '
        'Task_StateLabel
        '
        Task_StateLabel.AutoSize = True
        Task_StateLabel.Location = New System.Drawing.Point(87, 139)
        Task_StateLabel.Name = "Task_StateLabel"
        Task_StateLabel.Size = New System.Drawing.Size(62, 13)
        Task_StateLabel.TabIndex = 3
        Task_StateLabel.Text = "Task State:"
        '
        'Task_StateTextBox
        '
        Me.Task_StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_State", True))
        Me.Task_StateTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Task_StateTextBox.Name = "Task_StateTextBox"
        Me.Task_StateTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Task_StateTextBox.TabIndex = 4
        '
        'Task_CommentLabel
        '
        Task_CommentLabel.AutoSize = True
        Task_CommentLabel.Location = New System.Drawing.Point(68, 175)
        Task_CommentLabel.Name = "Task_CommentLabel"
        Task_CommentLabel.Size = New System.Drawing.Size(81, 13)
        Task_CommentLabel.TabIndex = 5
        Task_CommentLabel.Text = "Task Comment:"
        '
        'Task_CommentTextBox
        '
        Me.Task_CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_Comment", True))
        Me.Task_CommentTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Task_CommentTextBox.Name = "Task_CommentTextBox"
        Me.Task_CommentTextBox.Size = New System.Drawing.Size(510, 20)
        Me.Task_CommentTextBox.TabIndex = 6
        '
        'Task_CommandLabel
        '
        Task_CommandLabel.AutoSize = True
        Task_CommandLabel.Location = New System.Drawing.Point(65, 211)
        Task_CommandLabel.Name = "Task_CommandLabel"
        Task_CommandLabel.Size = New System.Drawing.Size(84, 13)
        Task_CommandLabel.TabIndex = 7
        Task_CommandLabel.Text = "Task Command:"
        '
        'Task_CommandTextBox
        '
        Me.Task_CommandTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Task_CommandTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_Command", True))
        Me.Task_CommandTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Task_CommandTextBox.Multiline = True
        Me.Task_CommandTextBox.Name = "Task_CommandTextBox"
        Me.Task_CommandTextBox.Size = New System.Drawing.Size(586, 40)
        Me.Task_CommandTextBox.TabIndex = 8
        '
        'Task_ScheduleLabel
        '
        Task_ScheduleLabel.AutoSize = True
        Task_ScheduleLabel.Location = New System.Drawing.Point(67, 267)
        Task_ScheduleLabel.Name = "Task_ScheduleLabel"
        Task_ScheduleLabel.Size = New System.Drawing.Size(82, 13)
        Task_ScheduleLabel.TabIndex = 9
        Task_ScheduleLabel.Text = "Task Schedule:"
        '
        'Task_ScheduleTextBox
        '
        Me.Task_ScheduleTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Task_ScheduleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_Schedule", True))
        Me.Task_ScheduleTextBox.Location = New System.Drawing.Point(155, 264)
        Me.Task_ScheduleTextBox.Multiline = True
        Me.Task_ScheduleTextBox.Name = "Task_ScheduleTextBox"
        Me.Task_ScheduleTextBox.Size = New System.Drawing.Size(586, 37)
        Me.Task_ScheduleTextBox.TabIndex = 10
        '
        'Task_LastRunLabel
        '
        Task_LastRunLabel.AutoSize = True
        Task_LastRunLabel.Location = New System.Drawing.Point(70, 322)
        Task_LastRunLabel.Name = "Task_LastRunLabel"
        Task_LastRunLabel.Size = New System.Drawing.Size(80, 13)
        Task_LastRunLabel.TabIndex = 11
        Task_LastRunLabel.Text = "Task Last Run:"
        '
        'Task_LastRunTextBox
        '
        Me.Task_LastRunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_LastRun", True))
        Me.Task_LastRunTextBox.Location = New System.Drawing.Point(155, 319)
        Me.Task_LastRunTextBox.Name = "Task_LastRunTextBox"
        Me.Task_LastRunTextBox.Size = New System.Drawing.Size(143, 20)
        Me.Task_LastRunTextBox.TabIndex = 12
        '
        'Task_StatusLabel
        '
        Task_StatusLabel.AutoSize = True
        Task_StatusLabel.Location = New System.Drawing.Point(82, 358)
        Task_StatusLabel.Name = "Task_StatusLabel"
        Task_StatusLabel.Size = New System.Drawing.Size(67, 13)
        Task_StatusLabel.TabIndex = 13
        Task_StatusLabel.Text = "Task Status:"
        '
        'Task_StatusTextBox
        '
        Me.Task_StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_Status", True))
        Me.Task_StatusTextBox.Location = New System.Drawing.Point(155, 355)
        Me.Task_StatusTextBox.Name = "Task_StatusTextBox"
        Me.Task_StatusTextBox.Size = New System.Drawing.Size(510, 20)
        Me.Task_StatusTextBox.TabIndex = 14
        '
        'Task_LastResultLabel
        '
        Task_LastResultLabel.AutoSize = True
        Task_LastResultLabel.Location = New System.Drawing.Point(59, 394)
        Task_LastResultLabel.Name = "Task_LastResultLabel"
        Task_LastResultLabel.Size = New System.Drawing.Size(90, 13)
        Task_LastResultLabel.TabIndex = 15
        Task_LastResultLabel.Text = "Task Last Result:"
        '
        'Task_LastResultTextBox
        '
        Me.Task_LastResultTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_LastResult", True))
        Me.Task_LastResultTextBox.Location = New System.Drawing.Point(155, 391)
        Me.Task_LastResultTextBox.Name = "Task_LastResultTextBox"
        Me.Task_LastResultTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Task_LastResultTextBox.TabIndex = 16
        '
        'Task_AccountLabel
        '
        Task_AccountLabel.AutoSize = True
        Task_AccountLabel.Location = New System.Drawing.Point(72, 430)
        Task_AccountLabel.Name = "Task_AccountLabel"
        Task_AccountLabel.Size = New System.Drawing.Size(77, 13)
        Task_AccountLabel.TabIndex = 17
        Task_AccountLabel.Text = "Task Account:"
        '
        'Task_AccountTextBox
        '
        Me.Task_AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TasksBindingSource, "Task_Account", True))
        Me.Task_AccountTextBox.Location = New System.Drawing.Point(155, 427)
        Me.Task_AccountTextBox.Name = "Task_AccountTextBox"
        Me.Task_AccountTextBox.Size = New System.Drawing.Size(233, 20)
        Me.Task_AccountTextBox.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(302, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 20)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Scheduled Tasks"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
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
        'TasksBindingNavigator
        '
        Me.TasksBindingNavigator.AddNewItem = Nothing
        Me.TasksBindingNavigator.BindingSource = Me.TasksBindingSource
        Me.TasksBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TasksBindingNavigator.DeleteItem = Nothing
        Me.TasksBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.TasksBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TasksBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TasksBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TasksBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TasksBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TasksBindingNavigator.Name = "TasksBindingNavigator"
        Me.TasksBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TasksBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.TasksBindingNavigator.TabIndex = 0
        Me.TasksBindingNavigator.Text = "BindingNavigator1"
        '
        'ucTasks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Task_AccountLabel)
        Me.Controls.Add(Me.Task_AccountTextBox)
        Me.Controls.Add(Task_LastResultLabel)
        Me.Controls.Add(Me.Task_LastResultTextBox)
        Me.Controls.Add(Task_StatusLabel)
        Me.Controls.Add(Me.Task_StatusTextBox)
        Me.Controls.Add(Task_LastRunLabel)
        Me.Controls.Add(Me.Task_LastRunTextBox)
        Me.Controls.Add(Task_ScheduleLabel)
        Me.Controls.Add(Me.Task_ScheduleTextBox)
        Me.Controls.Add(Task_CommandLabel)
        Me.Controls.Add(Me.Task_CommandTextBox)
        Me.Controls.Add(Task_CommentLabel)
        Me.Controls.Add(Me.Task_CommentTextBox)
        Me.Controls.Add(Task_StateLabel)
        Me.Controls.Add(Me.Task_StateTextBox)
        Me.Controls.Add(Task_JobNameLabel)
        Me.Controls.Add(Me.Task_JobNameTextBox)
        Me.Controls.Add(Me.TasksBindingNavigator)
        Me.Name = "ucTasks"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.TasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TasksBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TasksBindingNavigator.ResumeLayout(False)
        Me.TasksBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TasksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Task_JobNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_CommandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_ScheduleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_LastRunTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_LastResultTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Task_AccountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TasksBindingNavigator As System.Windows.Forms.BindingNavigator

End Class
