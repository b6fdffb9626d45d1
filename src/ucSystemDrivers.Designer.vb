<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSystemDrivers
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
        Dim Driver_NameLabel As System.Windows.Forms.Label
        Dim Driver_DescriptionLabel As System.Windows.Forms.Label
        Dim Driver_PathLabel As System.Windows.Forms.Label
        Dim Driver_TypeLabel As System.Windows.Forms.Label
        Dim Driver_StartModeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSystemDrivers))
        Me.SystemDriversBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemDriversBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Driver_NameTextBox = New System.Windows.Forms.TextBox
        Me.Driver_DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Driver_PathTextBox = New System.Windows.Forms.TextBox
        Me.Driver_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Driver_StartModeTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Driver_NameLabel = New System.Windows.Forms.Label
        Driver_DescriptionLabel = New System.Windows.Forms.Label
        Driver_PathLabel = New System.Windows.Forms.Label
        Driver_TypeLabel = New System.Windows.Forms.Label
        Driver_StartModeLabel = New System.Windows.Forms.Label
        CType(Me.SystemDriversBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemDriversBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SystemDriversBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Driver_NameLabel
        '
        Driver_NameLabel.AutoSize = True
        Driver_NameLabel.Location = New System.Drawing.Point(80, 103)
        Driver_NameLabel.Name = "Driver_NameLabel"
        Driver_NameLabel.Size = New System.Drawing.Size(69, 13)
        Driver_NameLabel.TabIndex = 1
        Driver_NameLabel.Text = "Driver Name:"
        '
        'Driver_DescriptionLabel
        '
        Driver_DescriptionLabel.AutoSize = True
        Driver_DescriptionLabel.Location = New System.Drawing.Point(55, 139)
        Driver_DescriptionLabel.Name = "Driver_DescriptionLabel"
        Driver_DescriptionLabel.Size = New System.Drawing.Size(94, 13)
        Driver_DescriptionLabel.TabIndex = 3
        Driver_DescriptionLabel.Text = "Driver Description:"
        '
        'Driver_PathLabel
        '
        Driver_PathLabel.AutoSize = True
        Driver_PathLabel.Location = New System.Drawing.Point(86, 175)
        Driver_PathLabel.Name = "Driver_PathLabel"
        Driver_PathLabel.Size = New System.Drawing.Size(63, 13)
        Driver_PathLabel.TabIndex = 5
        Driver_PathLabel.Text = "Driver Path:"
        '
        'Driver_TypeLabel
        '
        Driver_TypeLabel.AutoSize = True
        Driver_TypeLabel.Location = New System.Drawing.Point(84, 211)
        Driver_TypeLabel.Name = "Driver_TypeLabel"
        Driver_TypeLabel.Size = New System.Drawing.Size(65, 13)
        Driver_TypeLabel.TabIndex = 7
        Driver_TypeLabel.Text = "Driver Type:"
        '
        'Driver_StartModeLabel
        '
        Driver_StartModeLabel.AutoSize = True
        Driver_StartModeLabel.Location = New System.Drawing.Point(56, 247)
        Driver_StartModeLabel.Name = "Driver_StartModeLabel"
        Driver_StartModeLabel.Size = New System.Drawing.Size(93, 13)
        Driver_StartModeLabel.TabIndex = 9
        Driver_StartModeLabel.Text = "Driver Start Mode:"
        '
        'SystemDriversBindingNavigator
        '
        Me.SystemDriversBindingNavigator.AddNewItem = Nothing
        Me.SystemDriversBindingNavigator.BindingSource = Me.SystemDriversBindingSource
        Me.SystemDriversBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SystemDriversBindingNavigator.DeleteItem = Nothing
        Me.SystemDriversBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.SystemDriversBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SystemDriversBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SystemDriversBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SystemDriversBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SystemDriversBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SystemDriversBindingNavigator.Name = "SystemDriversBindingNavigator"
        Me.SystemDriversBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SystemDriversBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.SystemDriversBindingNavigator.TabIndex = 0
        Me.SystemDriversBindingNavigator.Text = "BindingNavigator1"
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
        'Driver_NameTextBox
        '
        Me.Driver_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemDriversBindingSource, "Driver_Name", True))
        Me.Driver_NameTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Driver_NameTextBox.Name = "Driver_NameTextBox"
        Me.Driver_NameTextBox.Size = New System.Drawing.Size(171, 20)
        Me.Driver_NameTextBox.TabIndex = 2
        '
        'Driver_DescriptionTextBox
        '
        Me.Driver_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemDriversBindingSource, "Driver_Description", True))
        Me.Driver_DescriptionTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Driver_DescriptionTextBox.Name = "Driver_DescriptionTextBox"
        Me.Driver_DescriptionTextBox.Size = New System.Drawing.Size(383, 20)
        Me.Driver_DescriptionTextBox.TabIndex = 4
        '
        'Driver_PathTextBox
        '
        Me.Driver_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Driver_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemDriversBindingSource, "Driver_Path", True))
        Me.Driver_PathTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Driver_PathTextBox.Name = "Driver_PathTextBox"
        Me.Driver_PathTextBox.Size = New System.Drawing.Size(581, 20)
        Me.Driver_PathTextBox.TabIndex = 6
        '
        'Driver_TypeTextBox
        '
        Me.Driver_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemDriversBindingSource, "Driver_Type", True))
        Me.Driver_TypeTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Driver_TypeTextBox.Name = "Driver_TypeTextBox"
        Me.Driver_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Driver_TypeTextBox.TabIndex = 8
        '
        'Driver_StartModeTextBox
        '
        Me.Driver_StartModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemDriversBindingSource, "Driver_StartMode", True))
        Me.Driver_StartModeTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Driver_StartModeTextBox.Name = "Driver_StartModeTextBox"
        Me.Driver_StartModeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Driver_StartModeTextBox.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(311, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "System Drivers"
        '
        'ucSystemDrivers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Driver_StartModeLabel)
        Me.Controls.Add(Me.Driver_StartModeTextBox)
        Me.Controls.Add(Driver_TypeLabel)
        Me.Controls.Add(Me.Driver_TypeTextBox)
        Me.Controls.Add(Driver_PathLabel)
        Me.Controls.Add(Me.Driver_PathTextBox)
        Me.Controls.Add(Driver_DescriptionLabel)
        Me.Controls.Add(Me.Driver_DescriptionTextBox)
        Me.Controls.Add(Driver_NameLabel)
        Me.Controls.Add(Me.Driver_NameTextBox)
        Me.Controls.Add(Me.SystemDriversBindingNavigator)
        Me.Name = "ucSystemDrivers"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.SystemDriversBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemDriversBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SystemDriversBindingNavigator.ResumeLayout(False)
        Me.SystemDriversBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SystemDriversBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemDriversBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Driver_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Driver_DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Driver_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Driver_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Driver_StartModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
