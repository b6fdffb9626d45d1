<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMonitor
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
        Me.components = New System.ComponentModel.Container()
        Dim Monitor_SizeLabel As System.Windows.Forms.Label
        Dim MonitorLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMonitor))
        Me.MonitorBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MonitorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.MonitorTextBox = New System.Windows.Forms.TextBox()
        Me.Monitor_SizeTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        MonitorLabel = New System.Windows.Forms.Label()
        Monitor_SizeLabel = New System.Windows.Forms.Label()
        CType(Me.MonitorBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MonitorBindingNavigator.SuspendLayout()
        CType(Me.MonitorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MonitorLabel
        '
        MonitorLabel.AutoSize = True
        MonitorLabel.Location = New System.Drawing.Point(104, 103)
        MonitorLabel.Name = "MonitorLabel"
        MonitorLabel.Size = New System.Drawing.Size(45, 13)
        MonitorLabel.TabIndex = 3
        MonitorLabel.Text = "Monitor:"
        MonitorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Monitor_SizeLabel
        '
        Monitor_SizeLabel.AutoSize = True
        Monitor_SizeLabel.Location = New System.Drawing.Point(81, 139)
        Monitor_SizeLabel.Name = "Monitor_SizeLabel"
        Monitor_SizeLabel.Size = New System.Drawing.Size(68, 13)
        Monitor_SizeLabel.TabIndex = 5
        Monitor_SizeLabel.Text = "Monitor Size:"
        Monitor_SizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MonitorBindingNavigator
        '
        Me.MonitorBindingNavigator.AddNewItem = Nothing
        Me.MonitorBindingNavigator.BindingSource = Me.MonitorBindingSource
        Me.MonitorBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MonitorBindingNavigator.DeleteItem = Nothing
        Me.MonitorBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.MonitorBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MonitorBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MonitorBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MonitorBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MonitorBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MonitorBindingNavigator.Name = "MonitorBindingNavigator"
        Me.MonitorBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MonitorBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.MonitorBindingNavigator.TabIndex = 0
        Me.MonitorBindingNavigator.Text = "BindingNavigator1"
        '
        'MonitorBindingSource
        '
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
        'MonitorTextBox
        '
        Me.MonitorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonitorBindingSource, "Monitor", True))
        Me.MonitorTextBox.Location = New System.Drawing.Point(155, 100)
        Me.MonitorTextBox.Name = "MonitorTextBox"
        Me.MonitorTextBox.Size = New System.Drawing.Size(355, 20)
        Me.MonitorTextBox.TabIndex = 4
        '
        'Monitor_SizeTextBox
        '
        Me.Monitor_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MonitorBindingSource, "Monitor_Size", True))
        Me.Monitor_SizeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Monitor_SizeTextBox.Name = "Monitor_SizeTextBox"
        Me.Monitor_SizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Monitor_SizeTextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(315, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Video Monitor"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Inches (diagonal)"
        '
        'ucMonitor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Monitor_SizeLabel)
        Me.Controls.Add(Me.Monitor_SizeTextBox)
        Me.Controls.Add(MonitorLabel)
        Me.Controls.Add(Me.MonitorTextBox)
        Me.Controls.Add(Me.MonitorBindingNavigator)
        Me.Name = "ucMonitor"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.MonitorBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MonitorBindingNavigator.ResumeLayout(False)
        Me.MonitorBindingNavigator.PerformLayout()
        CType(Me.MonitorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MonitorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MonitorBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MonitorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Monitor_SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
