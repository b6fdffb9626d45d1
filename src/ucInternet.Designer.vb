<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInternet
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
        Dim ID_ProfileLabel As System.Windows.Forms.Label
        Dim Internet_CacheSizeLabel As System.Windows.Forms.Label
        Dim Internet_ProxyEnabledLabel As System.Windows.Forms.Label
        Dim Internet_ProxyServersLabel As System.Windows.Forms.Label
        Dim Internet_ProxyExceptionsLabel As System.Windows.Forms.Label
        Dim Internet_ProxyBypassLocalLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInternet))
        Me.InternetBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.InternetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ID_ProfileTextBox = New System.Windows.Forms.TextBox
        Me.Internet_CacheSizeTextBox = New System.Windows.Forms.TextBox
        Me.Internet_ProxyEnabledCheckBox = New System.Windows.Forms.CheckBox
        Me.Internet_ProxyServersTextBox = New System.Windows.Forms.TextBox
        Me.Internet_ProxyExceptionsTextBox = New System.Windows.Forms.TextBox
        Me.Internet_ProxyBypassLocalCheckBox = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        ID_ProfileLabel = New System.Windows.Forms.Label
        Internet_CacheSizeLabel = New System.Windows.Forms.Label
        Internet_ProxyEnabledLabel = New System.Windows.Forms.Label
        Internet_ProxyServersLabel = New System.Windows.Forms.Label
        Internet_ProxyExceptionsLabel = New System.Windows.Forms.Label
        Internet_ProxyBypassLocalLabel = New System.Windows.Forms.Label
        CType(Me.InternetBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InternetBindingNavigator.SuspendLayout()
        CType(Me.InternetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ID_ProfileLabel
        '
        ID_ProfileLabel.AutoSize = True
        ID_ProfileLabel.Location = New System.Drawing.Point(95, 103)
        ID_ProfileLabel.Name = "ID_ProfileLabel"
        ID_ProfileLabel.Size = New System.Drawing.Size(53, 13)
        ID_ProfileLabel.TabIndex = 1
        ID_ProfileLabel.Text = "ID Profile:"
        ID_ProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Internet_CacheSizeLabel
        '
        Internet_CacheSizeLabel.AutoSize = True
        Internet_CacheSizeLabel.Location = New System.Drawing.Point(45, 139)
        Internet_CacheSizeLabel.Name = "Internet_CacheSizeLabel"
        Internet_CacheSizeLabel.Size = New System.Drawing.Size(103, 13)
        Internet_CacheSizeLabel.TabIndex = 3
        Internet_CacheSizeLabel.Text = "Internet Cache Size:"
        Internet_CacheSizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Internet_ProxyEnabledLabel
        '
        Internet_ProxyEnabledLabel.AutoSize = True
        Internet_ProxyEnabledLabel.Location = New System.Drawing.Point(31, 177)
        Internet_ProxyEnabledLabel.Name = "Internet_ProxyEnabledLabel"
        Internet_ProxyEnabledLabel.Size = New System.Drawing.Size(117, 13)
        Internet_ProxyEnabledLabel.TabIndex = 5
        Internet_ProxyEnabledLabel.Text = "Internet Proxy Enabled:"
        Internet_ProxyEnabledLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Internet_ProxyServersLabel
        '
        Internet_ProxyServersLabel.AutoSize = True
        Internet_ProxyServersLabel.Location = New System.Drawing.Point(34, 215)
        Internet_ProxyServersLabel.Name = "Internet_ProxyServersLabel"
        Internet_ProxyServersLabel.Size = New System.Drawing.Size(114, 13)
        Internet_ProxyServersLabel.TabIndex = 7
        Internet_ProxyServersLabel.Text = "Internet Proxy Servers:"
        Internet_ProxyServersLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Internet_ProxyExceptionsLabel
        '
        Internet_ProxyExceptionsLabel.AutoSize = True
        Internet_ProxyExceptionsLabel.Location = New System.Drawing.Point(18, 267)
        Internet_ProxyExceptionsLabel.Name = "Internet_ProxyExceptionsLabel"
        Internet_ProxyExceptionsLabel.Size = New System.Drawing.Size(130, 13)
        Internet_ProxyExceptionsLabel.TabIndex = 9
        Internet_ProxyExceptionsLabel.Text = "Internet Proxy Exceptions:"
        Internet_ProxyExceptionsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Internet_ProxyBypassLocalLabel
        '
        Internet_ProxyBypassLocalLabel.AutoSize = True
        Internet_ProxyBypassLocalLabel.Location = New System.Drawing.Point(7, 320)
        Internet_ProxyBypassLocalLabel.Name = "Internet_ProxyBypassLocalLabel"
        Internet_ProxyBypassLocalLabel.Size = New System.Drawing.Size(141, 13)
        Internet_ProxyBypassLocalLabel.TabIndex = 11
        Internet_ProxyBypassLocalLabel.Text = "Internet Proxy Bypass Local:"
        Internet_ProxyBypassLocalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InternetBindingNavigator
        '
        Me.InternetBindingNavigator.AddNewItem = Nothing
        Me.InternetBindingNavigator.BindingSource = Me.InternetBindingSource
        Me.InternetBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.InternetBindingNavigator.DeleteItem = Nothing
        Me.InternetBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.InternetBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.InternetBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.InternetBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.InternetBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.InternetBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.InternetBindingNavigator.Name = "InternetBindingNavigator"
        Me.InternetBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.InternetBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.InternetBindingNavigator.TabIndex = 0
        Me.InternetBindingNavigator.Text = "BindingNavigator1"
        '
        'InternetBindingSource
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
        'ID_ProfileTextBox
        '
        Me.ID_ProfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InternetBindingSource, "ID_Profile", True))
        Me.ID_ProfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ID_ProfileTextBox.Name = "ID_ProfileTextBox"
        Me.ID_ProfileTextBox.Size = New System.Drawing.Size(189, 20)
        Me.ID_ProfileTextBox.TabIndex = 2
        '
        'Internet_CacheSizeTextBox
        '
        Me.Internet_CacheSizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InternetBindingSource, "Internet_CacheSize", True))
        Me.Internet_CacheSizeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Internet_CacheSizeTextBox.Name = "Internet_CacheSizeTextBox"
        Me.Internet_CacheSizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Internet_CacheSizeTextBox.TabIndex = 4
        '
        'Internet_ProxyEnabledCheckBox
        '
        Me.Internet_ProxyEnabledCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InternetBindingSource, "Internet_ProxyEnabled", True))
        Me.Internet_ProxyEnabledCheckBox.Location = New System.Drawing.Point(155, 172)
        Me.Internet_ProxyEnabledCheckBox.Name = "Internet_ProxyEnabledCheckBox"
        Me.Internet_ProxyEnabledCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Internet_ProxyEnabledCheckBox.TabIndex = 6
        '
        'Internet_ProxyServersTextBox
        '
        Me.Internet_ProxyServersTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Internet_ProxyServersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InternetBindingSource, "Internet_ProxyServers", True))
        Me.Internet_ProxyServersTextBox.Location = New System.Drawing.Point(155, 212)
        Me.Internet_ProxyServersTextBox.Multiline = True
        Me.Internet_ProxyServersTextBox.Name = "Internet_ProxyServersTextBox"
        Me.Internet_ProxyServersTextBox.Size = New System.Drawing.Size(575, 36)
        Me.Internet_ProxyServersTextBox.TabIndex = 8
        '
        'Internet_ProxyExceptionsTextBox
        '
        Me.Internet_ProxyExceptionsTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Internet_ProxyExceptionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.InternetBindingSource, "Internet_ProxyExceptions", True))
        Me.Internet_ProxyExceptionsTextBox.Location = New System.Drawing.Point(155, 264)
        Me.Internet_ProxyExceptionsTextBox.Multiline = True
        Me.Internet_ProxyExceptionsTextBox.Name = "Internet_ProxyExceptionsTextBox"
        Me.Internet_ProxyExceptionsTextBox.Size = New System.Drawing.Size(575, 35)
        Me.Internet_ProxyExceptionsTextBox.TabIndex = 10
        '
        'Internet_ProxyBypassLocalCheckBox
        '
        Me.Internet_ProxyBypassLocalCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.InternetBindingSource, "Internet_ProxyBypassLocal", True))
        Me.Internet_ProxyBypassLocalCheckBox.Location = New System.Drawing.Point(155, 315)
        Me.Internet_ProxyBypassLocalCheckBox.Name = "Internet_ProxyBypassLocalCheckBox"
        Me.Internet_ProxyBypassLocalCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Internet_ProxyBypassLocalCheckBox.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(275, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "User's Internet Settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "KBytes"
        '
        'ucInternet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Internet_ProxyBypassLocalLabel)
        Me.Controls.Add(Me.Internet_ProxyBypassLocalCheckBox)
        Me.Controls.Add(Internet_ProxyExceptionsLabel)
        Me.Controls.Add(Me.Internet_ProxyExceptionsTextBox)
        Me.Controls.Add(Internet_ProxyServersLabel)
        Me.Controls.Add(Me.Internet_ProxyServersTextBox)
        Me.Controls.Add(Internet_ProxyEnabledLabel)
        Me.Controls.Add(Me.Internet_ProxyEnabledCheckBox)
        Me.Controls.Add(Internet_CacheSizeLabel)
        Me.Controls.Add(Me.Internet_CacheSizeTextBox)
        Me.Controls.Add(ID_ProfileLabel)
        Me.Controls.Add(Me.ID_ProfileTextBox)
        Me.Controls.Add(Me.InternetBindingNavigator)
        Me.Name = "ucInternet"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.InternetBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InternetBindingNavigator.ResumeLayout(False)
        Me.InternetBindingNavigator.PerformLayout()
        CType(Me.InternetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents InternetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InternetBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ID_ProfileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Internet_CacheSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Internet_ProxyEnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Internet_ProxyServersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Internet_ProxyExceptionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Internet_ProxyBypassLocalCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
