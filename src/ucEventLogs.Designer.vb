<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEventLogs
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
        Dim Event_LogfileLabel As System.Windows.Forms.Label
        Dim Event_TypeLabel As System.Windows.Forms.Label
        Dim Event_DateLabel As System.Windows.Forms.Label
        Dim Event_SourceLabel As System.Windows.Forms.Label
        Dim Event_CodeLabel As System.Windows.Forms.Label
        Dim Event_UserLabel As System.Windows.Forms.Label
        Dim Event_MessageLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucEventLogs))
        Me.EventLogsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.EventLogsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Event_LogfileTextBox = New System.Windows.Forms.TextBox
        Me.Event_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Event_DateTextBox = New System.Windows.Forms.TextBox
        Me.Event_SourceTextBox = New System.Windows.Forms.TextBox
        Me.Event_CodeTextBox = New System.Windows.Forms.TextBox
        Me.Event_UserTextBox = New System.Windows.Forms.TextBox
        Me.Event_MessageTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Event_LogfileLabel = New System.Windows.Forms.Label
        Event_TypeLabel = New System.Windows.Forms.Label
        Event_DateLabel = New System.Windows.Forms.Label
        Event_SourceLabel = New System.Windows.Forms.Label
        Event_CodeLabel = New System.Windows.Forms.Label
        Event_UserLabel = New System.Windows.Forms.Label
        Event_MessageLabel = New System.Windows.Forms.Label
        CType(Me.EventLogsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EventLogsBindingNavigator.SuspendLayout()
        CType(Me.EventLogsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Event_LogfileLabel
        '
        Event_LogfileLabel.AutoSize = True
        Event_LogfileLabel.Location = New System.Drawing.Point(76, 103)
        Event_LogfileLabel.Name = "Event_LogfileLabel"
        Event_LogfileLabel.Size = New System.Drawing.Size(72, 13)
        Event_LogfileLabel.TabIndex = 1
        Event_LogfileLabel.Text = "Event Logfile:"
        Event_LogfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Event_TypeLabel
        '
        Event_TypeLabel.AutoSize = True
        Event_TypeLabel.Location = New System.Drawing.Point(83, 139)
        Event_TypeLabel.Name = "Event_TypeLabel"
        Event_TypeLabel.Size = New System.Drawing.Size(65, 13)
        Event_TypeLabel.TabIndex = 3
        Event_TypeLabel.Text = "Event Type:"
        Event_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Event_DateLabel
        '
        Event_DateLabel.AutoSize = True
        Event_DateLabel.Location = New System.Drawing.Point(84, 175)
        Event_DateLabel.Name = "Event_DateLabel"
        Event_DateLabel.Size = New System.Drawing.Size(64, 13)
        Event_DateLabel.TabIndex = 5
        Event_DateLabel.Text = "Event Date:"
        Event_DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Event_SourceLabel
        '
        Event_SourceLabel.AutoSize = True
        Event_SourceLabel.Location = New System.Drawing.Point(73, 211)
        Event_SourceLabel.Name = "Event_SourceLabel"
        Event_SourceLabel.Size = New System.Drawing.Size(75, 13)
        Event_SourceLabel.TabIndex = 7
        Event_SourceLabel.Text = "Event Source:"
        Event_SourceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Event_CodeLabel
        '
        Event_CodeLabel.AutoSize = True
        Event_CodeLabel.Location = New System.Drawing.Point(82, 247)
        Event_CodeLabel.Name = "Event_CodeLabel"
        Event_CodeLabel.Size = New System.Drawing.Size(66, 13)
        Event_CodeLabel.TabIndex = 9
        Event_CodeLabel.Text = "Event Code:"
        Event_CodeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Event_UserLabel
        '
        Event_UserLabel.AutoSize = True
        Event_UserLabel.Location = New System.Drawing.Point(85, 283)
        Event_UserLabel.Name = "Event_UserLabel"
        Event_UserLabel.Size = New System.Drawing.Size(63, 13)
        Event_UserLabel.TabIndex = 11
        Event_UserLabel.Text = "Event User:"
        Event_UserLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Event_MessageLabel
        '
        Event_MessageLabel.AutoSize = True
        Event_MessageLabel.Location = New System.Drawing.Point(64, 319)
        Event_MessageLabel.Name = "Event_MessageLabel"
        Event_MessageLabel.Size = New System.Drawing.Size(84, 13)
        Event_MessageLabel.TabIndex = 13
        Event_MessageLabel.Text = "Event Message:"
        Event_MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EventLogsBindingNavigator
        '
        Me.EventLogsBindingNavigator.AddNewItem = Nothing
        Me.EventLogsBindingNavigator.BindingSource = Me.EventLogsBindingSource
        Me.EventLogsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EventLogsBindingNavigator.DeleteItem = Nothing
        Me.EventLogsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.EventLogsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EventLogsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EventLogsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EventLogsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EventLogsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EventLogsBindingNavigator.Name = "EventLogsBindingNavigator"
        Me.EventLogsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EventLogsBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.EventLogsBindingNavigator.TabIndex = 0
        Me.EventLogsBindingNavigator.Text = "BindingNavigator1"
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
        'Event_LogfileTextBox
        '
        Me.Event_LogfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogsBindingSource, "Event_Logfile", True))
        Me.Event_LogfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Event_LogfileTextBox.Name = "Event_LogfileTextBox"
        Me.Event_LogfileTextBox.Size = New System.Drawing.Size(203, 20)
        Me.Event_LogfileTextBox.TabIndex = 2
        '
        'Event_TypeTextBox
        '
        Me.Event_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogsBindingSource, "Event_Type", True))
        Me.Event_TypeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Event_TypeTextBox.Name = "Event_TypeTextBox"
        Me.Event_TypeTextBox.Size = New System.Drawing.Size(203, 20)
        Me.Event_TypeTextBox.TabIndex = 4
        '
        'Event_DateTextBox
        '
        Me.Event_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogsBindingSource, "Event_Date", True))
        Me.Event_DateTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Event_DateTextBox.Name = "Event_DateTextBox"
        Me.Event_DateTextBox.Size = New System.Drawing.Size(147, 20)
        Me.Event_DateTextBox.TabIndex = 6
        '
        'Event_SourceTextBox
        '
        Me.Event_SourceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogsBindingSource, "Event_Source", True))
        Me.Event_SourceTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Event_SourceTextBox.Name = "Event_SourceTextBox"
        Me.Event_SourceTextBox.Size = New System.Drawing.Size(203, 20)
        Me.Event_SourceTextBox.TabIndex = 8
        '
        'Event_CodeTextBox
        '
        Me.Event_CodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogsBindingSource, "Event_Code", True))
        Me.Event_CodeTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Event_CodeTextBox.Name = "Event_CodeTextBox"
        Me.Event_CodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Event_CodeTextBox.TabIndex = 10
        '
        'Event_UserTextBox
        '
        Me.Event_UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogsBindingSource, "Event_User", True))
        Me.Event_UserTextBox.Location = New System.Drawing.Point(155, 280)
        Me.Event_UserTextBox.Name = "Event_UserTextBox"
        Me.Event_UserTextBox.Size = New System.Drawing.Size(203, 20)
        Me.Event_UserTextBox.TabIndex = 12
        '
        'Event_MessageTextBox
        '
        Me.Event_MessageTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Event_MessageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EventLogsBindingSource, "Event_Message", True))
        Me.Event_MessageTextBox.Location = New System.Drawing.Point(155, 316)
        Me.Event_MessageTextBox.Multiline = True
        Me.Event_MessageTextBox.Name = "Event_MessageTextBox"
        Me.Event_MessageTextBox.Size = New System.Drawing.Size(574, 68)
        Me.Event_MessageTextBox.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(326, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Event Logs"
        '
        'ucEventLogs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Event_MessageLabel)
        Me.Controls.Add(Me.Event_MessageTextBox)
        Me.Controls.Add(Event_UserLabel)
        Me.Controls.Add(Me.Event_UserTextBox)
        Me.Controls.Add(Event_CodeLabel)
        Me.Controls.Add(Me.Event_CodeTextBox)
        Me.Controls.Add(Event_SourceLabel)
        Me.Controls.Add(Me.Event_SourceTextBox)
        Me.Controls.Add(Event_DateLabel)
        Me.Controls.Add(Me.Event_DateTextBox)
        Me.Controls.Add(Event_TypeLabel)
        Me.Controls.Add(Me.Event_TypeTextBox)
        Me.Controls.Add(Event_LogfileLabel)
        Me.Controls.Add(Me.Event_LogfileTextBox)
        Me.Controls.Add(Me.EventLogsBindingNavigator)
        Me.Name = "ucEventLogs"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.EventLogsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EventLogsBindingNavigator.ResumeLayout(False)
        Me.EventLogsBindingNavigator.PerformLayout()
        CType(Me.EventLogsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EventLogsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EventLogsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Event_LogfileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Event_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Event_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Event_SourceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Event_CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Event_UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Event_MessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
