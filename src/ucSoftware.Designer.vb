<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSoftware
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSoftware))
        Dim SoftwareLabel As System.Windows.Forms.Label
        Dim Software_VendorLabel As System.Windows.Forms.Label
        Dim Software_VersionLabel As System.Windows.Forms.Label
        Dim Software_InstallSrcLabel As System.Windows.Forms.Label
        Me.SoftwareBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SoftwareBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SoftwareTextBox = New System.Windows.Forms.TextBox
        Me.Software_VendorTextBox = New System.Windows.Forms.TextBox
        Me.Software_VersionTextBox = New System.Windows.Forms.TextBox
        Me.Software_InstallSrcTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        SoftwareLabel = New System.Windows.Forms.Label
        Software_VendorLabel = New System.Windows.Forms.Label
        Software_VersionLabel = New System.Windows.Forms.Label
        Software_InstallSrcLabel = New System.Windows.Forms.Label
        CType(Me.SoftwareBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SoftwareBindingNavigator.SuspendLayout()
        CType(Me.SoftwareBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SoftwareLabel
        '
        SoftwareLabel.AutoSize = True
        SoftwareLabel.Location = New System.Drawing.Point(97, 103)
        SoftwareLabel.Name = "SoftwareLabel"
        SoftwareLabel.Size = New System.Drawing.Size(52, 13)
        SoftwareLabel.TabIndex = 3
        SoftwareLabel.Text = "Software:"
        SoftwareLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Software_VendorLabel
        '
        Software_VendorLabel.AutoSize = True
        Software_VendorLabel.Location = New System.Drawing.Point(60, 139)
        Software_VendorLabel.Name = "Software_VendorLabel"
        Software_VendorLabel.Size = New System.Drawing.Size(89, 13)
        Software_VendorLabel.TabIndex = 5
        Software_VendorLabel.Text = "Software Vendor:"
        Software_VendorLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Software_VersionLabel
        '
        Software_VersionLabel.AutoSize = True
        Software_VersionLabel.Location = New System.Drawing.Point(59, 175)
        Software_VersionLabel.Name = "Software_VersionLabel"
        Software_VersionLabel.Size = New System.Drawing.Size(90, 13)
        Software_VersionLabel.TabIndex = 7
        Software_VersionLabel.Text = "Software Version:"
        Software_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Software_InstallSrcLabel
        '
        Software_InstallSrcLabel.AutoSize = True
        Software_InstallSrcLabel.Location = New System.Drawing.Point(48, 211)
        Software_InstallSrcLabel.Name = "Software_InstallSrcLabel"
        Software_InstallSrcLabel.Size = New System.Drawing.Size(101, 13)
        Software_InstallSrcLabel.TabIndex = 9
        Software_InstallSrcLabel.Text = "Software Install Src:"
        Software_InstallSrcLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SoftwareBindingNavigator
        '
        Me.SoftwareBindingNavigator.AddNewItem = Nothing
        Me.SoftwareBindingNavigator.BindingSource = Me.SoftwareBindingSource
        Me.SoftwareBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SoftwareBindingNavigator.DeleteItem = Nothing
        Me.SoftwareBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.SoftwareBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SoftwareBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SoftwareBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SoftwareBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SoftwareBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SoftwareBindingNavigator.Name = "SoftwareBindingNavigator"
        Me.SoftwareBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SoftwareBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.SoftwareBindingNavigator.TabIndex = 0
        Me.SoftwareBindingNavigator.Text = "BindingNavigator1"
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
        'SoftwareTextBox
        '
        Me.SoftwareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SoftwareBindingSource, "Software", True))
        Me.SoftwareTextBox.Location = New System.Drawing.Point(155, 100)
        Me.SoftwareTextBox.Name = "SoftwareTextBox"
        Me.SoftwareTextBox.Size = New System.Drawing.Size(363, 20)
        Me.SoftwareTextBox.TabIndex = 4
        '
        'Software_VendorTextBox
        '
        Me.Software_VendorTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SoftwareBindingSource, "Software_Vendor", True))
        Me.Software_VendorTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Software_VendorTextBox.Name = "Software_VendorTextBox"
        Me.Software_VendorTextBox.Size = New System.Drawing.Size(363, 20)
        Me.Software_VendorTextBox.TabIndex = 6
        '
        'Software_VersionTextBox
        '
        Me.Software_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SoftwareBindingSource, "Software_Version", True))
        Me.Software_VersionTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Software_VersionTextBox.Name = "Software_VersionTextBox"
        Me.Software_VersionTextBox.Size = New System.Drawing.Size(158, 20)
        Me.Software_VersionTextBox.TabIndex = 8
        '
        'Software_InstallSrcTextBox
        '
        Me.Software_InstallSrcTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Software_InstallSrcTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SoftwareBindingSource, "Software_InstallSrc", True))
        Me.Software_InstallSrcTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Software_InstallSrcTextBox.Name = "Software_InstallSrcTextBox"
        Me.Software_InstallSrcTextBox.Size = New System.Drawing.Size(577, 20)
        Me.Software_InstallSrcTextBox.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(298, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(155, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Installed Software"
        '
        'ucSoftware
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Software_InstallSrcLabel)
        Me.Controls.Add(Me.Software_InstallSrcTextBox)
        Me.Controls.Add(Software_VersionLabel)
        Me.Controls.Add(Me.Software_VersionTextBox)
        Me.Controls.Add(Software_VendorLabel)
        Me.Controls.Add(Me.Software_VendorTextBox)
        Me.Controls.Add(SoftwareLabel)
        Me.Controls.Add(Me.SoftwareTextBox)
        Me.Controls.Add(Me.SoftwareBindingNavigator)
        Me.Name = "ucSoftware"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.SoftwareBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SoftwareBindingNavigator.ResumeLayout(False)
        Me.SoftwareBindingNavigator.PerformLayout()
        CType(Me.SoftwareBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SoftwareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SoftwareBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SoftwareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Software_VendorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Software_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Software_InstallSrcTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
