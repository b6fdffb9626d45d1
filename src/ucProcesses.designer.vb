<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProcesses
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
        Dim ProcessIDLabel As System.Windows.Forms.Label
        Dim ProcessLabel As System.Windows.Forms.Label
        Dim Process_PathLabel As System.Windows.Forms.Label
        Dim Process_OwnerLabel As System.Windows.Forms.Label
        Dim Process_MemoryLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProcesses))
        Me.ProcessesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ProcessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ProcessIDTextBox = New System.Windows.Forms.TextBox
        Me.ProcessTextBox = New System.Windows.Forms.TextBox
        Me.Process_PathTextBox = New System.Windows.Forms.TextBox
        Me.Process_OwnerTextBox = New System.Windows.Forms.TextBox
        Me.Process_MemoryTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        ProcessIDLabel = New System.Windows.Forms.Label
        ProcessLabel = New System.Windows.Forms.Label
        Process_PathLabel = New System.Windows.Forms.Label
        Process_OwnerLabel = New System.Windows.Forms.Label
        Process_MemoryLabel = New System.Windows.Forms.Label
        CType(Me.ProcessesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProcessesBindingNavigator.SuspendLayout()
        CType(Me.ProcessesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProcessIDLabel
        '
        ProcessIDLabel.AutoSize = True
        ProcessIDLabel.Location = New System.Drawing.Point(87, 103)
        ProcessIDLabel.Name = "ProcessIDLabel"
        ProcessIDLabel.Size = New System.Drawing.Size(62, 13)
        ProcessIDLabel.TabIndex = 1
        ProcessIDLabel.Text = "Process ID:"
        ProcessIDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProcessLabel
        '
        ProcessLabel.AutoSize = True
        ProcessLabel.Location = New System.Drawing.Point(101, 139)
        ProcessLabel.Name = "ProcessLabel"
        ProcessLabel.Size = New System.Drawing.Size(48, 13)
        ProcessLabel.TabIndex = 3
        ProcessLabel.Text = "Process:"
        ProcessLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_PathLabel
        '
        Process_PathLabel.AutoSize = True
        Process_PathLabel.Location = New System.Drawing.Point(76, 175)
        Process_PathLabel.Name = "Process_PathLabel"
        Process_PathLabel.Size = New System.Drawing.Size(73, 13)
        Process_PathLabel.TabIndex = 5
        Process_PathLabel.Text = "Process Path:"
        Process_PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_OwnerLabel
        '
        Process_OwnerLabel.AutoSize = True
        Process_OwnerLabel.Location = New System.Drawing.Point(67, 211)
        Process_OwnerLabel.Name = "Process_OwnerLabel"
        Process_OwnerLabel.Size = New System.Drawing.Size(82, 13)
        Process_OwnerLabel.TabIndex = 7
        Process_OwnerLabel.Text = "Process Owner:"
        Process_OwnerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Process_MemoryLabel
        '
        Process_MemoryLabel.AutoSize = True
        Process_MemoryLabel.Location = New System.Drawing.Point(61, 247)
        Process_MemoryLabel.Name = "Process_MemoryLabel"
        Process_MemoryLabel.Size = New System.Drawing.Size(88, 13)
        Process_MemoryLabel.TabIndex = 9
        Process_MemoryLabel.Text = "Process Memory:"
        Process_MemoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProcessesBindingNavigator
        '
        Me.ProcessesBindingNavigator.AddNewItem = Nothing
        Me.ProcessesBindingNavigator.BindingSource = Me.ProcessesBindingSource
        Me.ProcessesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProcessesBindingNavigator.DeleteItem = Nothing
        Me.ProcessesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ProcessesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProcessesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProcessesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProcessesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProcessesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProcessesBindingNavigator.Name = "ProcessesBindingNavigator"
        Me.ProcessesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProcessesBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.ProcessesBindingNavigator.TabIndex = 0
        Me.ProcessesBindingNavigator.Text = "BindingNavigator1"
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
        'ProcessIDTextBox
        '
        Me.ProcessIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProcessesBindingSource, "ProcessID", True))
        Me.ProcessIDTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ProcessIDTextBox.Name = "ProcessIDTextBox"
        Me.ProcessIDTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ProcessIDTextBox.TabIndex = 2
        '
        'ProcessTextBox
        '
        Me.ProcessTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProcessesBindingSource, "Process", True))
        Me.ProcessTextBox.Location = New System.Drawing.Point(155, 136)
        Me.ProcessTextBox.Name = "ProcessTextBox"
        Me.ProcessTextBox.Size = New System.Drawing.Size(204, 20)
        Me.ProcessTextBox.TabIndex = 4
        '
        'Process_PathTextBox
        '
        Me.Process_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Process_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProcessesBindingSource, "Process_Path", True))
        Me.Process_PathTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Process_PathTextBox.Name = "Process_PathTextBox"
        Me.Process_PathTextBox.Size = New System.Drawing.Size(590, 20)
        Me.Process_PathTextBox.TabIndex = 6
        '
        'Process_OwnerTextBox
        '
        Me.Process_OwnerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProcessesBindingSource, "Process_Owner", True))
        Me.Process_OwnerTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Process_OwnerTextBox.Name = "Process_OwnerTextBox"
        Me.Process_OwnerTextBox.Size = New System.Drawing.Size(204, 20)
        Me.Process_OwnerTextBox.TabIndex = 8
        '
        'Process_MemoryTextBox
        '
        Me.Process_MemoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProcessesBindingSource, "Process_Memory", True))
        Me.Process_MemoryTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Process_MemoryTextBox.Name = "Process_MemoryTextBox"
        Me.Process_MemoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Process_MemoryTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Process_MemoryTextBox, "The amount of memory (in megabytes) that is process is using")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(293, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Running Processes"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 247)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "KBytes"
        '
        'ucProcesses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Process_MemoryLabel)
        Me.Controls.Add(Me.Process_MemoryTextBox)
        Me.Controls.Add(Process_OwnerLabel)
        Me.Controls.Add(Me.Process_OwnerTextBox)
        Me.Controls.Add(Process_PathLabel)
        Me.Controls.Add(Me.Process_PathTextBox)
        Me.Controls.Add(ProcessLabel)
        Me.Controls.Add(Me.ProcessTextBox)
        Me.Controls.Add(ProcessIDLabel)
        Me.Controls.Add(Me.ProcessIDTextBox)
        Me.Controls.Add(Me.ProcessesBindingNavigator)
        Me.Name = "ucProcesses"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.ProcessesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProcessesBindingNavigator.ResumeLayout(False)
        Me.ProcessesBindingNavigator.PerformLayout()
        CType(Me.ProcessesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProcessesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProcessesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProcessIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProcessTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Process_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Process_OwnerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Process_MemoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
