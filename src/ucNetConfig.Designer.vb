<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucNetConfig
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
        Dim NetConfigLabel As System.Windows.Forms.Label
        Dim NetConfig_DHCPLabel As System.Windows.Forms.Label
        Dim NetConfig_IPLabel As System.Windows.Forms.Label
        Dim NetConfig_SubnetLabel As System.Windows.Forms.Label
        Dim NetConfig_RouterLabel As System.Windows.Forms.Label
        Dim NetConfig_DNSNameLabel As System.Windows.Forms.Label
        Dim NetConfig_DNSDomainLabel As System.Windows.Forms.Label
        Dim NetConfig_DNS1Label As System.Windows.Forms.Label
        Dim NetConfig_DNS2Label As System.Windows.Forms.Label
        Dim NetConfig_WINS1Label As System.Windows.Forms.Label
        Dim NetConfig_WINS2Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucNetConfig))
        Me.NetConfigBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.NetConfigBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.NetConfigTextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_DHCPCheckBox = New System.Windows.Forms.CheckBox
        Me.NetConfig_IPTextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_SubnetTextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_RouterTextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_DNSNameTextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_DNSDomainTextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_DNS1TextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_DNS2TextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_WINS1TextBox = New System.Windows.Forms.TextBox
        Me.NetConfig_WINS2TextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        NetConfigLabel = New System.Windows.Forms.Label
        NetConfig_DHCPLabel = New System.Windows.Forms.Label
        NetConfig_IPLabel = New System.Windows.Forms.Label
        NetConfig_SubnetLabel = New System.Windows.Forms.Label
        NetConfig_RouterLabel = New System.Windows.Forms.Label
        NetConfig_DNSNameLabel = New System.Windows.Forms.Label
        NetConfig_DNSDomainLabel = New System.Windows.Forms.Label
        NetConfig_DNS1Label = New System.Windows.Forms.Label
        NetConfig_DNS2Label = New System.Windows.Forms.Label
        NetConfig_WINS1Label = New System.Windows.Forms.Label
        NetConfig_WINS2Label = New System.Windows.Forms.Label
        CType(Me.NetConfigBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NetConfigBindingNavigator.SuspendLayout()
        CType(Me.NetConfigBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NetConfigLabel
        '
        NetConfigLabel.AutoSize = True
        NetConfigLabel.Location = New System.Drawing.Point(89, 103)
        NetConfigLabel.Name = "NetConfigLabel"
        NetConfigLabel.Size = New System.Drawing.Size(60, 13)
        NetConfigLabel.TabIndex = 1
        NetConfigLabel.Text = "Net Config:"
        NetConfigLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_DHCPLabel
        '
        NetConfig_DHCPLabel.AutoSize = True
        NetConfig_DHCPLabel.Location = New System.Drawing.Point(56, 141)
        NetConfig_DHCPLabel.Name = "NetConfig_DHCPLabel"
        NetConfig_DHCPLabel.Size = New System.Drawing.Size(93, 13)
        NetConfig_DHCPLabel.TabIndex = 3
        NetConfig_DHCPLabel.Text = "Net Config DHCP:"
        NetConfig_DHCPLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_IPLabel
        '
        NetConfig_IPLabel.AutoSize = True
        NetConfig_IPLabel.Location = New System.Drawing.Point(76, 179)
        NetConfig_IPLabel.Name = "NetConfig_IPLabel"
        NetConfig_IPLabel.Size = New System.Drawing.Size(73, 13)
        NetConfig_IPLabel.TabIndex = 5
        NetConfig_IPLabel.Text = "Net Config IP:"
        NetConfig_IPLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_SubnetLabel
        '
        NetConfig_SubnetLabel.AutoSize = True
        NetConfig_SubnetLabel.Location = New System.Drawing.Point(52, 215)
        NetConfig_SubnetLabel.Name = "NetConfig_SubnetLabel"
        NetConfig_SubnetLabel.Size = New System.Drawing.Size(97, 13)
        NetConfig_SubnetLabel.TabIndex = 7
        NetConfig_SubnetLabel.Text = "Net Config Subnet:"
        NetConfig_SubnetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_RouterLabel
        '
        NetConfig_RouterLabel.AutoSize = True
        NetConfig_RouterLabel.Location = New System.Drawing.Point(54, 251)
        NetConfig_RouterLabel.Name = "NetConfig_RouterLabel"
        NetConfig_RouterLabel.Size = New System.Drawing.Size(95, 13)
        NetConfig_RouterLabel.TabIndex = 9
        NetConfig_RouterLabel.Text = "Net Config Router:"
        NetConfig_RouterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_DNSNameLabel
        '
        NetConfig_DNSNameLabel.AutoSize = True
        NetConfig_DNSNameLabel.Location = New System.Drawing.Point(35, 287)
        NetConfig_DNSNameLabel.Name = "NetConfig_DNSNameLabel"
        NetConfig_DNSNameLabel.Size = New System.Drawing.Size(114, 13)
        NetConfig_DNSNameLabel.TabIndex = 11
        NetConfig_DNSNameLabel.Text = "Net Config DNSName:"
        NetConfig_DNSNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_DNSDomainLabel
        '
        NetConfig_DNSDomainLabel.AutoSize = True
        NetConfig_DNSDomainLabel.Location = New System.Drawing.Point(27, 323)
        NetConfig_DNSDomainLabel.Name = "NetConfig_DNSDomainLabel"
        NetConfig_DNSDomainLabel.Size = New System.Drawing.Size(122, 13)
        NetConfig_DNSDomainLabel.TabIndex = 13
        NetConfig_DNSDomainLabel.Text = "Net Config DNSDomain:"
        NetConfig_DNSDomainLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_DNS1Label
        '
        NetConfig_DNS1Label.AutoSize = True
        NetConfig_DNS1Label.Location = New System.Drawing.Point(57, 359)
        NetConfig_DNS1Label.Name = "NetConfig_DNS1Label"
        NetConfig_DNS1Label.Size = New System.Drawing.Size(92, 13)
        NetConfig_DNS1Label.TabIndex = 15
        NetConfig_DNS1Label.Text = "Net Config DNS1:"
        NetConfig_DNS1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_DNS2Label
        '
        NetConfig_DNS2Label.AutoSize = True
        NetConfig_DNS2Label.Location = New System.Drawing.Point(57, 395)
        NetConfig_DNS2Label.Name = "NetConfig_DNS2Label"
        NetConfig_DNS2Label.Size = New System.Drawing.Size(92, 13)
        NetConfig_DNS2Label.TabIndex = 17
        NetConfig_DNS2Label.Text = "Net Config DNS2:"
        NetConfig_DNS2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_WINS1Label
        '
        NetConfig_WINS1Label.AutoSize = True
        NetConfig_WINS1Label.Location = New System.Drawing.Point(51, 431)
        NetConfig_WINS1Label.Name = "NetConfig_WINS1Label"
        NetConfig_WINS1Label.Size = New System.Drawing.Size(98, 13)
        NetConfig_WINS1Label.TabIndex = 19
        NetConfig_WINS1Label.Text = "Net Config WINS1:"
        NetConfig_WINS1Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfig_WINS2Label
        '
        NetConfig_WINS2Label.AutoSize = True
        NetConfig_WINS2Label.Location = New System.Drawing.Point(51, 467)
        NetConfig_WINS2Label.Name = "NetConfig_WINS2Label"
        NetConfig_WINS2Label.Size = New System.Drawing.Size(98, 13)
        NetConfig_WINS2Label.TabIndex = 21
        NetConfig_WINS2Label.Text = "Net Config WINS2:"
        NetConfig_WINS2Label.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetConfigBindingNavigator
        '
        Me.NetConfigBindingNavigator.AddNewItem = Nothing
        Me.NetConfigBindingNavigator.BindingSource = Me.NetConfigBindingSource
        Me.NetConfigBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.NetConfigBindingNavigator.DeleteItem = Nothing
        Me.NetConfigBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.NetConfigBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.NetConfigBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.NetConfigBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.NetConfigBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.NetConfigBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.NetConfigBindingNavigator.Name = "NetConfigBindingNavigator"
        Me.NetConfigBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.NetConfigBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.NetConfigBindingNavigator.TabIndex = 0
        Me.NetConfigBindingNavigator.Text = "BindingNavigator1"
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
        'NetConfigTextBox
        '
        Me.NetConfigTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig", True))
        Me.NetConfigTextBox.Location = New System.Drawing.Point(155, 100)
        Me.NetConfigTextBox.Name = "NetConfigTextBox"
        Me.NetConfigTextBox.Size = New System.Drawing.Size(523, 20)
        Me.NetConfigTextBox.TabIndex = 2
        '
        'NetConfig_DHCPCheckBox
        '
        Me.NetConfig_DHCPCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.NetConfigBindingSource, "NetConfig_DHCP", True))
        Me.NetConfig_DHCPCheckBox.Location = New System.Drawing.Point(155, 136)
        Me.NetConfig_DHCPCheckBox.Name = "NetConfig_DHCPCheckBox"
        Me.NetConfig_DHCPCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.NetConfig_DHCPCheckBox.TabIndex = 4
        '
        'NetConfig_IPTextBox
        '
        Me.NetConfig_IPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_IP", True))
        Me.NetConfig_IPTextBox.Location = New System.Drawing.Point(155, 176)
        Me.NetConfig_IPTextBox.Name = "NetConfig_IPTextBox"
        Me.NetConfig_IPTextBox.Size = New System.Drawing.Size(184, 20)
        Me.NetConfig_IPTextBox.TabIndex = 6
        '
        'NetConfig_SubnetTextBox
        '
        Me.NetConfig_SubnetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_Subnet", True))
        Me.NetConfig_SubnetTextBox.Location = New System.Drawing.Point(155, 212)
        Me.NetConfig_SubnetTextBox.Name = "NetConfig_SubnetTextBox"
        Me.NetConfig_SubnetTextBox.Size = New System.Drawing.Size(184, 20)
        Me.NetConfig_SubnetTextBox.TabIndex = 8
        '
        'NetConfig_RouterTextBox
        '
        Me.NetConfig_RouterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_Router", True))
        Me.NetConfig_RouterTextBox.Location = New System.Drawing.Point(155, 248)
        Me.NetConfig_RouterTextBox.Name = "NetConfig_RouterTextBox"
        Me.NetConfig_RouterTextBox.Size = New System.Drawing.Size(184, 20)
        Me.NetConfig_RouterTextBox.TabIndex = 10
        '
        'NetConfig_DNSNameTextBox
        '
        Me.NetConfig_DNSNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_DNSName", True))
        Me.NetConfig_DNSNameTextBox.Location = New System.Drawing.Point(155, 284)
        Me.NetConfig_DNSNameTextBox.Name = "NetConfig_DNSNameTextBox"
        Me.NetConfig_DNSNameTextBox.Size = New System.Drawing.Size(254, 20)
        Me.NetConfig_DNSNameTextBox.TabIndex = 12
        '
        'NetConfig_DNSDomainTextBox
        '
        Me.NetConfig_DNSDomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_DNSDomain", True))
        Me.NetConfig_DNSDomainTextBox.Location = New System.Drawing.Point(155, 320)
        Me.NetConfig_DNSDomainTextBox.Name = "NetConfig_DNSDomainTextBox"
        Me.NetConfig_DNSDomainTextBox.Size = New System.Drawing.Size(344, 20)
        Me.NetConfig_DNSDomainTextBox.TabIndex = 14
        '
        'NetConfig_DNS1TextBox
        '
        Me.NetConfig_DNS1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_DNS1", True))
        Me.NetConfig_DNS1TextBox.Location = New System.Drawing.Point(155, 356)
        Me.NetConfig_DNS1TextBox.Name = "NetConfig_DNS1TextBox"
        Me.NetConfig_DNS1TextBox.Size = New System.Drawing.Size(184, 20)
        Me.NetConfig_DNS1TextBox.TabIndex = 16
        '
        'NetConfig_DNS2TextBox
        '
        Me.NetConfig_DNS2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_DNS2", True))
        Me.NetConfig_DNS2TextBox.Location = New System.Drawing.Point(155, 392)
        Me.NetConfig_DNS2TextBox.Name = "NetConfig_DNS2TextBox"
        Me.NetConfig_DNS2TextBox.Size = New System.Drawing.Size(184, 20)
        Me.NetConfig_DNS2TextBox.TabIndex = 18
        '
        'NetConfig_WINS1TextBox
        '
        Me.NetConfig_WINS1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_WINS1", True))
        Me.NetConfig_WINS1TextBox.Location = New System.Drawing.Point(155, 428)
        Me.NetConfig_WINS1TextBox.Name = "NetConfig_WINS1TextBox"
        Me.NetConfig_WINS1TextBox.Size = New System.Drawing.Size(184, 20)
        Me.NetConfig_WINS1TextBox.TabIndex = 20
        '
        'NetConfig_WINS2TextBox
        '
        Me.NetConfig_WINS2TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetConfigBindingSource, "NetConfig_WINS2", True))
        Me.NetConfig_WINS2TextBox.Location = New System.Drawing.Point(155, 464)
        Me.NetConfig_WINS2TextBox.Name = "NetConfig_WINS2TextBox"
        Me.NetConfig_WINS2TextBox.Size = New System.Drawing.Size(184, 20)
        Me.NetConfig_WINS2TextBox.TabIndex = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(282, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 20)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Network Configuration"
        '
        'ucNetConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(NetConfig_WINS2Label)
        Me.Controls.Add(Me.NetConfig_WINS2TextBox)
        Me.Controls.Add(NetConfig_WINS1Label)
        Me.Controls.Add(Me.NetConfig_WINS1TextBox)
        Me.Controls.Add(NetConfig_DNS2Label)
        Me.Controls.Add(Me.NetConfig_DNS2TextBox)
        Me.Controls.Add(NetConfig_DNS1Label)
        Me.Controls.Add(Me.NetConfig_DNS1TextBox)
        Me.Controls.Add(NetConfig_DNSDomainLabel)
        Me.Controls.Add(Me.NetConfig_DNSDomainTextBox)
        Me.Controls.Add(NetConfig_DNSNameLabel)
        Me.Controls.Add(Me.NetConfig_DNSNameTextBox)
        Me.Controls.Add(NetConfig_RouterLabel)
        Me.Controls.Add(Me.NetConfig_RouterTextBox)
        Me.Controls.Add(NetConfig_SubnetLabel)
        Me.Controls.Add(Me.NetConfig_SubnetTextBox)
        Me.Controls.Add(NetConfig_IPLabel)
        Me.Controls.Add(Me.NetConfig_IPTextBox)
        Me.Controls.Add(NetConfig_DHCPLabel)
        Me.Controls.Add(Me.NetConfig_DHCPCheckBox)
        Me.Controls.Add(NetConfigLabel)
        Me.Controls.Add(Me.NetConfigTextBox)
        Me.Controls.Add(Me.NetConfigBindingNavigator)
        Me.Name = "ucNetConfig"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.NetConfigBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NetConfigBindingNavigator.ResumeLayout(False)
        Me.NetConfigBindingNavigator.PerformLayout()
        CType(Me.NetConfigBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NetConfigBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NetConfigBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NetConfigTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_DHCPCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NetConfig_IPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_SubnetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_RouterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_DNSNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_DNSDomainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_DNS1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_DNS2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_WINS1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetConfig_WINS2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
