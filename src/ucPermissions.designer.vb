<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPermissions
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
        Dim Perm_TargetLabel As System.Windows.Forms.Label
        Dim Perm_TypeLabel As System.Windows.Forms.Label
        Dim Perm_NameLabel As System.Windows.Forms.Label
        Dim Perm_PermissionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPermissions))
        Me.PermissionsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PermissionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Perm_TargetTextBox = New System.Windows.Forms.TextBox
        Me.Perm_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Perm_NameTextBox = New System.Windows.Forms.TextBox
        Me.Perm_PermissionTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Perm_TargetLabel = New System.Windows.Forms.Label
        Perm_TypeLabel = New System.Windows.Forms.Label
        Perm_NameLabel = New System.Windows.Forms.Label
        Perm_PermissionLabel = New System.Windows.Forms.Label
        CType(Me.PermissionsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PermissionsBindingNavigator.SuspendLayout()
        CType(Me.PermissionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Perm_TargetLabel
        '
        Perm_TargetLabel.AutoSize = True
        Perm_TargetLabel.Location = New System.Drawing.Point(81, 103)
        Perm_TargetLabel.Name = "Perm_TargetLabel"
        Perm_TargetLabel.Size = New System.Drawing.Size(68, 13)
        Perm_TargetLabel.TabIndex = 1
        Perm_TargetLabel.Text = "Perm Target:"
        Perm_TargetLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Perm_TypeLabel
        '
        Perm_TypeLabel.AutoSize = True
        Perm_TypeLabel.Location = New System.Drawing.Point(88, 139)
        Perm_TypeLabel.Name = "Perm_TypeLabel"
        Perm_TypeLabel.Size = New System.Drawing.Size(61, 13)
        Perm_TypeLabel.TabIndex = 3
        Perm_TypeLabel.Text = "Perm Type:"
        Perm_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Perm_NameLabel
        '
        Perm_NameLabel.AutoSize = True
        Perm_NameLabel.Location = New System.Drawing.Point(84, 175)
        Perm_NameLabel.Name = "Perm_NameLabel"
        Perm_NameLabel.Size = New System.Drawing.Size(65, 13)
        Perm_NameLabel.TabIndex = 5
        Perm_NameLabel.Text = "Perm Name:"
        Perm_NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Perm_PermissionLabel
        '
        Perm_PermissionLabel.AutoSize = True
        Perm_PermissionLabel.Location = New System.Drawing.Point(62, 211)
        Perm_PermissionLabel.Name = "Perm_PermissionLabel"
        Perm_PermissionLabel.Size = New System.Drawing.Size(87, 13)
        Perm_PermissionLabel.TabIndex = 7
        Perm_PermissionLabel.Text = "Perm Permission:"
        Perm_PermissionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PermissionsBindingNavigator
        '
        Me.PermissionsBindingNavigator.AddNewItem = Nothing
        Me.PermissionsBindingNavigator.BindingSource = Me.PermissionsBindingSource
        Me.PermissionsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PermissionsBindingNavigator.DeleteItem = Nothing
        Me.PermissionsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.PermissionsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PermissionsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PermissionsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PermissionsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PermissionsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PermissionsBindingNavigator.Name = "PermissionsBindingNavigator"
        Me.PermissionsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PermissionsBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.PermissionsBindingNavigator.TabIndex = 0
        Me.PermissionsBindingNavigator.Text = "BindingNavigator1"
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
        'Perm_TargetTextBox
        '
        Me.Perm_TargetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermissionsBindingSource, "Perm_Target", True))
        Me.Perm_TargetTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Perm_TargetTextBox.Name = "Perm_TargetTextBox"
        Me.Perm_TargetTextBox.Size = New System.Drawing.Size(212, 20)
        Me.Perm_TargetTextBox.TabIndex = 2
        '
        'Perm_TypeTextBox
        '
        Me.Perm_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermissionsBindingSource, "Perm_Type", True))
        Me.Perm_TypeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Perm_TypeTextBox.Name = "Perm_TypeTextBox"
        Me.Perm_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Perm_TypeTextBox.TabIndex = 4
        '
        'Perm_NameTextBox
        '
        Me.Perm_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermissionsBindingSource, "Perm_Name", True))
        Me.Perm_NameTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Perm_NameTextBox.Name = "Perm_NameTextBox"
        Me.Perm_NameTextBox.Size = New System.Drawing.Size(269, 20)
        Me.Perm_NameTextBox.TabIndex = 6
        '
        'Perm_PermissionTextBox
        '
        Me.Perm_PermissionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PermissionsBindingSource, "Perm_Permission", True))
        Me.Perm_PermissionTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Perm_PermissionTextBox.Name = "Perm_PermissionTextBox"
        Me.Perm_PermissionTextBox.Size = New System.Drawing.Size(269, 20)
        Me.Perm_PermissionTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(261, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(228, 20)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Network Share Permissions"
        '
        'ucPermissions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Perm_PermissionLabel)
        Me.Controls.Add(Me.Perm_PermissionTextBox)
        Me.Controls.Add(Perm_NameLabel)
        Me.Controls.Add(Me.Perm_NameTextBox)
        Me.Controls.Add(Perm_TypeLabel)
        Me.Controls.Add(Me.Perm_TypeTextBox)
        Me.Controls.Add(Perm_TargetLabel)
        Me.Controls.Add(Me.Perm_TargetTextBox)
        Me.Controls.Add(Me.PermissionsBindingNavigator)
        Me.Name = "ucPermissions"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.PermissionsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PermissionsBindingNavigator.ResumeLayout(False)
        Me.PermissionsBindingNavigator.PerformLayout()
        CType(Me.PermissionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PermissionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PermissionsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Perm_TargetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Perm_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Perm_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Perm_PermissionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
