<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDevices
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
        Dim Device_CategoryLabel As System.Windows.Forms.Label
        Dim DeviceLabel As System.Windows.Forms.Label
        Dim Device_DriverLabel As System.Windows.Forms.Label
        Dim Device_StatusLabel As System.Windows.Forms.Label
        Dim Device_PnPDeviceIDLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDevices))
        Me.DevicesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DevicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Device_CategoryTextBox = New System.Windows.Forms.TextBox
        Me.DeviceTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Device_DriverTextBox = New System.Windows.Forms.TextBox
        Me.Device_StatusTextBox = New System.Windows.Forms.TextBox
        Me.Device_PnPDeviceIDTextBox = New System.Windows.Forms.TextBox
        Device_CategoryLabel = New System.Windows.Forms.Label
        DeviceLabel = New System.Windows.Forms.Label
        Device_DriverLabel = New System.Windows.Forms.Label
        Device_StatusLabel = New System.Windows.Forms.Label
        Device_PnPDeviceIDLabel = New System.Windows.Forms.Label
        CType(Me.DevicesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DevicesBindingNavigator.SuspendLayout()
        CType(Me.DevicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Device_CategoryLabel
        '
        Device_CategoryLabel.AutoSize = True
        Device_CategoryLabel.Location = New System.Drawing.Point(60, 103)
        Device_CategoryLabel.Name = "Device_CategoryLabel"
        Device_CategoryLabel.Size = New System.Drawing.Size(89, 13)
        Device_CategoryLabel.TabIndex = 1
        Device_CategoryLabel.Text = "Device Category:"
        Device_CategoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DeviceLabel
        '
        DeviceLabel.AutoSize = True
        DeviceLabel.Location = New System.Drawing.Point(105, 139)
        DeviceLabel.Name = "DeviceLabel"
        DeviceLabel.Size = New System.Drawing.Size(44, 13)
        DeviceLabel.TabIndex = 3
        DeviceLabel.Text = "Device:"
        DeviceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Device_DriverLabel
        '
        Device_DriverLabel.AutoSize = True
        Device_DriverLabel.Location = New System.Drawing.Point(74, 175)
        Device_DriverLabel.Name = "Device_DriverLabel"
        Device_DriverLabel.Size = New System.Drawing.Size(75, 13)
        Device_DriverLabel.TabIndex = 15
        Device_DriverLabel.Text = "Device Driver:"
        '
        'Device_StatusLabel
        '
        Device_StatusLabel.AutoSize = True
        Device_StatusLabel.Location = New System.Drawing.Point(72, 211)
        Device_StatusLabel.Name = "Device_StatusLabel"
        Device_StatusLabel.Size = New System.Drawing.Size(77, 13)
        Device_StatusLabel.TabIndex = 17
        Device_StatusLabel.Text = "Device Status:"
        Device_StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DevicesBindingNavigator
        '
        Me.DevicesBindingNavigator.AddNewItem = Nothing
        Me.DevicesBindingNavigator.BindingSource = Me.DevicesBindingSource
        Me.DevicesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DevicesBindingNavigator.DeleteItem = Nothing
        Me.DevicesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.DevicesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DevicesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DevicesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DevicesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DevicesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DevicesBindingNavigator.Name = "DevicesBindingNavigator"
        Me.DevicesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DevicesBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.DevicesBindingNavigator.TabIndex = 0
        Me.DevicesBindingNavigator.Text = "BindingNavigator1"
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
        'Device_CategoryTextBox
        '
        Me.Device_CategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DevicesBindingSource, "Device_Category", True))
        Me.Device_CategoryTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Device_CategoryTextBox.Name = "Device_CategoryTextBox"
        Me.Device_CategoryTextBox.Size = New System.Drawing.Size(188, 20)
        Me.Device_CategoryTextBox.TabIndex = 2
        '
        'DeviceTextBox
        '
        Me.DeviceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DevicesBindingSource, "Device", True))
        Me.DeviceTextBox.Location = New System.Drawing.Point(155, 136)
        Me.DeviceTextBox.Name = "DeviceTextBox"
        Me.DeviceTextBox.Size = New System.Drawing.Size(434, 20)
        Me.DeviceTextBox.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(302, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Installed Devices"
        '
        'Device_DriverTextBox
        '
        Me.Device_DriverTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Device_DriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DevicesBindingSource, "Device_Driver", True))
        Me.Device_DriverTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Device_DriverTextBox.Name = "Device_DriverTextBox"
        Me.Device_DriverTextBox.Size = New System.Drawing.Size(583, 20)
        Me.Device_DriverTextBox.TabIndex = 16
        '
        'Device_StatusTextBox
        '
        Me.Device_StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DevicesBindingSource, "Device_Status", True))
        Me.Device_StatusTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Device_StatusTextBox.Name = "Device_StatusTextBox"
        Me.Device_StatusTextBox.Size = New System.Drawing.Size(188, 20)
        Me.Device_StatusTextBox.TabIndex = 18
        '
        'Device_PnPDeviceIDLabel
        '
        Device_PnPDeviceIDLabel.AutoSize = True
        Device_PnPDeviceIDLabel.Location = New System.Drawing.Point(68, 247)
        Device_PnPDeviceIDLabel.Name = "Device_PnPDeviceIDLabel"
        Device_PnPDeviceIDLabel.Size = New System.Drawing.Size(81, 13)
        Device_PnPDeviceIDLabel.TabIndex = 18
        Device_PnPDeviceIDLabel.Text = "PnP Device ID:"
        '
        'Device_PnPDeviceIDTextBox
        '
        Me.Device_PnPDeviceIDTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Device_PnPDeviceIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DevicesBindingSource, "Device_PnPDeviceID", True))
        Me.Device_PnPDeviceIDTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Device_PnPDeviceIDTextBox.Name = "Device_PnPDeviceIDTextBox"
        Me.Device_PnPDeviceIDTextBox.Size = New System.Drawing.Size(583, 20)
        Me.Device_PnPDeviceIDTextBox.TabIndex = 19
        '
        'ucDevices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Device_PnPDeviceIDLabel)
        Me.Controls.Add(Me.Device_PnPDeviceIDTextBox)
        Me.Controls.Add(Device_StatusLabel)
        Me.Controls.Add(Me.Device_StatusTextBox)
        Me.Controls.Add(Device_DriverLabel)
        Me.Controls.Add(Me.Device_DriverTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(DeviceLabel)
        Me.Controls.Add(Me.DeviceTextBox)
        Me.Controls.Add(Device_CategoryLabel)
        Me.Controls.Add(Me.Device_CategoryTextBox)
        Me.Controls.Add(Me.DevicesBindingNavigator)
        Me.Name = "ucDevices"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.DevicesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DevicesBindingNavigator.ResumeLayout(False)
        Me.DevicesBindingNavigator.PerformLayout()
        CType(Me.DevicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DevicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DevicesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Device_CategoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DeviceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Device_DriverTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Device_StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Device_PnPDeviceIDTextBox As System.Windows.Forms.TextBox

End Class
