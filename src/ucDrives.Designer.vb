<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDrives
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDrives))
		Dim DriveLabel As System.Windows.Forms.Label
		Dim Drive_SizeLabel As System.Windows.Forms.Label
		Dim Drive_FreeSpaceLabel As System.Windows.Forms.Label
		Dim Drive_TypeLabel As System.Windows.Forms.Label
		Dim Drive_FileSystemLabel As System.Windows.Forms.Label
		Dim Drive_MediaTypeLabel As System.Windows.Forms.Label
		Dim Drive_VolumeNameLabel As System.Windows.Forms.Label
		Me.DrivesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
		Me.DrivesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
		Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
		Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
		Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
		Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
		Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
		Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
		Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
		Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
		Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
		Me.DriveTextBox = New System.Windows.Forms.TextBox
		Me.Drive_SizeTextBox = New System.Windows.Forms.TextBox
		Me.Drive_FreeSpaceTextBox = New System.Windows.Forms.TextBox
		Me.Drive_TypeTextBox = New System.Windows.Forms.TextBox
		Me.Drive_FileSystemTextBox = New System.Windows.Forms.TextBox
		Me.Drive_MediaTypeTextBox = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.Drive_VolumeNameTextBox = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		DriveLabel = New System.Windows.Forms.Label
		Drive_SizeLabel = New System.Windows.Forms.Label
		Drive_FreeSpaceLabel = New System.Windows.Forms.Label
		Drive_TypeLabel = New System.Windows.Forms.Label
		Drive_FileSystemLabel = New System.Windows.Forms.Label
		Drive_MediaTypeLabel = New System.Windows.Forms.Label
		Drive_VolumeNameLabel = New System.Windows.Forms.Label
		CType(Me.DrivesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.DrivesBindingNavigator.SuspendLayout()
		CType(Me.DrivesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'DriveLabel
		'
		DriveLabel.AutoSize = True
		DriveLabel.Location = New System.Drawing.Point(114, 103)
		DriveLabel.Name = "DriveLabel"
		DriveLabel.Size = New System.Drawing.Size(35, 13)
		DriveLabel.TabIndex = 1
		DriveLabel.Text = "Drive:"
		DriveLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Drive_SizeLabel
		'
		Drive_SizeLabel.AutoSize = True
		Drive_SizeLabel.Location = New System.Drawing.Point(91, 139)
		Drive_SizeLabel.Name = "Drive_SizeLabel"
		Drive_SizeLabel.Size = New System.Drawing.Size(58, 13)
		Drive_SizeLabel.TabIndex = 3
		Drive_SizeLabel.Text = "Drive Size:"
		Drive_SizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Drive_FreeSpaceLabel
		'
		Drive_FreeSpaceLabel.AutoSize = True
		Drive_FreeSpaceLabel.Location = New System.Drawing.Point(56, 175)
		Drive_FreeSpaceLabel.Name = "Drive_FreeSpaceLabel"
		Drive_FreeSpaceLabel.Size = New System.Drawing.Size(93, 13)
		Drive_FreeSpaceLabel.TabIndex = 5
		Drive_FreeSpaceLabel.Text = "Drive Free Space:"
		Drive_FreeSpaceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Drive_TypeLabel
		'
		Drive_TypeLabel.AutoSize = True
		Drive_TypeLabel.Location = New System.Drawing.Point(87, 211)
		Drive_TypeLabel.Name = "Drive_TypeLabel"
		Drive_TypeLabel.Size = New System.Drawing.Size(62, 13)
		Drive_TypeLabel.TabIndex = 7
		Drive_TypeLabel.Text = "Drive Type:"
		Drive_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Drive_FileSystemLabel
		'
		Drive_FileSystemLabel.AutoSize = True
		Drive_FileSystemLabel.Location = New System.Drawing.Point(58, 247)
		Drive_FileSystemLabel.Name = "Drive_FileSystemLabel"
		Drive_FileSystemLabel.Size = New System.Drawing.Size(91, 13)
		Drive_FileSystemLabel.TabIndex = 9
		Drive_FileSystemLabel.Text = "Drive File System:"
		Drive_FileSystemLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Drive_MediaTypeLabel
		'
		Drive_MediaTypeLabel.AutoSize = True
		Drive_MediaTypeLabel.Location = New System.Drawing.Point(55, 283)
		Drive_MediaTypeLabel.Name = "Drive_MediaTypeLabel"
		Drive_MediaTypeLabel.Size = New System.Drawing.Size(94, 13)
		Drive_MediaTypeLabel.TabIndex = 11
		Drive_MediaTypeLabel.Text = "Drive Media Type:"
		Drive_MediaTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Drive_VolumeNameLabel
		'
		Drive_VolumeNameLabel.AutoSize = True
		Drive_VolumeNameLabel.Location = New System.Drawing.Point(45, 318)
		Drive_VolumeNameLabel.Name = "Drive_VolumeNameLabel"
		Drive_VolumeNameLabel.Size = New System.Drawing.Size(104, 13)
		Drive_VolumeNameLabel.TabIndex = 14
		Drive_VolumeNameLabel.Text = "Drive Volume Name:"
		'
		'DrivesBindingNavigator
		'
		Me.DrivesBindingNavigator.AddNewItem = Nothing
		Me.DrivesBindingNavigator.BindingSource = Me.DrivesBindingSource
		Me.DrivesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
		Me.DrivesBindingNavigator.DeleteItem = Nothing
		Me.DrivesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
		Me.DrivesBindingNavigator.Location = New System.Drawing.Point(0, 0)
		Me.DrivesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
		Me.DrivesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
		Me.DrivesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
		Me.DrivesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
		Me.DrivesBindingNavigator.Name = "DrivesBindingNavigator"
		Me.DrivesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
		Me.DrivesBindingNavigator.Size = New System.Drawing.Size(768, 25)
		Me.DrivesBindingNavigator.TabIndex = 0
		Me.DrivesBindingNavigator.Text = "BindingNavigator1"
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
		'DriveTextBox
		'
		Me.DriveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivesBindingSource, "Drive", True))
		Me.DriveTextBox.Location = New System.Drawing.Point(155, 100)
		Me.DriveTextBox.Name = "DriveTextBox"
		Me.DriveTextBox.Size = New System.Drawing.Size(100, 20)
		Me.DriveTextBox.TabIndex = 2
		'
		'Drive_SizeTextBox
		'
		Me.Drive_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivesBindingSource, "Drive_Size", True))
		Me.Drive_SizeTextBox.Location = New System.Drawing.Point(155, 136)
		Me.Drive_SizeTextBox.Name = "Drive_SizeTextBox"
		Me.Drive_SizeTextBox.Size = New System.Drawing.Size(100, 20)
		Me.Drive_SizeTextBox.TabIndex = 4
		'
		'Drive_FreeSpaceTextBox
		'
		Me.Drive_FreeSpaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivesBindingSource, "Drive_FreeSpace", True))
		Me.Drive_FreeSpaceTextBox.Location = New System.Drawing.Point(155, 172)
		Me.Drive_FreeSpaceTextBox.Name = "Drive_FreeSpaceTextBox"
		Me.Drive_FreeSpaceTextBox.Size = New System.Drawing.Size(100, 20)
		Me.Drive_FreeSpaceTextBox.TabIndex = 6
		'
		'Drive_TypeTextBox
		'
		Me.Drive_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivesBindingSource, "Drive_Type", True))
		Me.Drive_TypeTextBox.Location = New System.Drawing.Point(155, 208)
		Me.Drive_TypeTextBox.Name = "Drive_TypeTextBox"
		Me.Drive_TypeTextBox.Size = New System.Drawing.Size(147, 20)
		Me.Drive_TypeTextBox.TabIndex = 8
		'
		'Drive_FileSystemTextBox
		'
		Me.Drive_FileSystemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivesBindingSource, "Drive_FileSystem", True))
		Me.Drive_FileSystemTextBox.Location = New System.Drawing.Point(155, 244)
		Me.Drive_FileSystemTextBox.Name = "Drive_FileSystemTextBox"
		Me.Drive_FileSystemTextBox.Size = New System.Drawing.Size(100, 20)
		Me.Drive_FileSystemTextBox.TabIndex = 10
		'
		'Drive_MediaTypeTextBox
		'
		Me.Drive_MediaTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivesBindingSource, "Drive_MediaType", True))
		Me.Drive_MediaTypeTextBox.Location = New System.Drawing.Point(155, 280)
		Me.Drive_MediaTypeTextBox.Name = "Drive_MediaTypeTextBox"
		Me.Drive_MediaTypeTextBox.Size = New System.Drawing.Size(147, 20)
		Me.Drive_MediaTypeTextBox.TabIndex = 12
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(315, 50)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(121, 20)
		Me.Label1.TabIndex = 13
		Me.Label1.Text = "Logical Drives"
		'
		'Drive_VolumeNameTextBox
		'
		Me.Drive_VolumeNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DrivesBindingSource, "Drive_VolumeName", True))
		Me.Drive_VolumeNameTextBox.Location = New System.Drawing.Point(155, 315)
		Me.Drive_VolumeNameTextBox.Name = "Drive_VolumeNameTextBox"
		Me.Drive_VolumeNameTextBox.Size = New System.Drawing.Size(147, 20)
		Me.Drive_VolumeNameTextBox.TabIndex = 15
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Location = New System.Drawing.Point(263, 139)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(42, 13)
		Me.Label2.TabIndex = 16
		Me.Label2.Text = "MBytes"
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Location = New System.Drawing.Point(263, 175)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(42, 13)
		Me.Label3.TabIndex = 17
		Me.Label3.Text = "MBytes"
		'
		'ucDrives
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Drive_VolumeNameLabel)
		Me.Controls.Add(Me.Drive_VolumeNameTextBox)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Drive_MediaTypeLabel)
		Me.Controls.Add(Me.Drive_MediaTypeTextBox)
		Me.Controls.Add(Drive_FileSystemLabel)
		Me.Controls.Add(Me.Drive_FileSystemTextBox)
		Me.Controls.Add(Drive_TypeLabel)
		Me.Controls.Add(Me.Drive_TypeTextBox)
		Me.Controls.Add(Drive_FreeSpaceLabel)
		Me.Controls.Add(Me.Drive_FreeSpaceTextBox)
		Me.Controls.Add(Drive_SizeLabel)
		Me.Controls.Add(Me.Drive_SizeTextBox)
		Me.Controls.Add(DriveLabel)
		Me.Controls.Add(Me.DriveTextBox)
		Me.Controls.Add(Me.DrivesBindingNavigator)
		Me.Name = "ucDrives"
		Me.Size = New System.Drawing.Size(768, 631)
		CType(Me.DrivesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
		Me.DrivesBindingNavigator.ResumeLayout(False)
		Me.DrivesBindingNavigator.PerformLayout()
		CType(Me.DrivesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents DrivesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents DrivesBindingNavigator As System.Windows.Forms.BindingNavigator
	Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
	Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
	Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
	Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
	Friend WithEvents DriveTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Drive_SizeTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Drive_FreeSpaceTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Drive_TypeTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Drive_FileSystemTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Drive_MediaTypeTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Drive_VolumeNameTextBox As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
