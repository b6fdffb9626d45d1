<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucRegistry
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
        Dim Registry_KeyLabel As System.Windows.Forms.Label
        Dim Registry_ValueLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucRegistry))
        Me.RegistryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RegistryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Registry_KeyTextBox = New System.Windows.Forms.TextBox
        Me.Registry_ValueTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Registry_KeyLabel = New System.Windows.Forms.Label
        Registry_ValueLabel = New System.Windows.Forms.Label
        CType(Me.RegistryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RegistryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RegistryBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Registry_KeyLabel
        '
        Registry_KeyLabel.AutoSize = True
        Registry_KeyLabel.Location = New System.Drawing.Point(80, 103)
        Registry_KeyLabel.Name = "Registry_KeyLabel"
        Registry_KeyLabel.Size = New System.Drawing.Size(69, 13)
        Registry_KeyLabel.TabIndex = 1
        Registry_KeyLabel.Text = "Registry Key:"
        Registry_KeyLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Registry_ValueLabel
        '
        Registry_ValueLabel.AutoSize = True
        Registry_ValueLabel.Location = New System.Drawing.Point(71, 139)
        Registry_ValueLabel.Name = "Registry_ValueLabel"
        Registry_ValueLabel.Size = New System.Drawing.Size(78, 13)
        Registry_ValueLabel.TabIndex = 3
        Registry_ValueLabel.Text = "Registry Value:"
        Registry_ValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RegistryBindingNavigator
        '
        Me.RegistryBindingNavigator.AddNewItem = Nothing
        Me.RegistryBindingNavigator.BindingSource = Me.RegistryBindingSource
        Me.RegistryBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.RegistryBindingNavigator.DeleteItem = Nothing
        Me.RegistryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.RegistryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.RegistryBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.RegistryBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.RegistryBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.RegistryBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.RegistryBindingNavigator.Name = "RegistryBindingNavigator"
        Me.RegistryBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.RegistryBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.RegistryBindingNavigator.TabIndex = 0
        Me.RegistryBindingNavigator.Text = "BindingNavigator1"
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
        'Registry_KeyTextBox
        '
        Me.Registry_KeyTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Registry_KeyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegistryBindingSource, "Registry_Key", True))
        Me.Registry_KeyTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Registry_KeyTextBox.Name = "Registry_KeyTextBox"
        Me.Registry_KeyTextBox.Size = New System.Drawing.Size(573, 20)
        Me.Registry_KeyTextBox.TabIndex = 2
        '
        'Registry_ValueTextBox
        '
        Me.Registry_ValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.RegistryBindingSource, "Registry_Value", True))
        Me.Registry_ValueTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Registry_ValueTextBox.Name = "Registry_ValueTextBox"
        Me.Registry_ValueTextBox.Size = New System.Drawing.Size(186, 20)
        Me.Registry_ValueTextBox.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(302, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 20)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Registry Settings"
        '
        'ucRegistry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Registry_ValueLabel)
        Me.Controls.Add(Me.Registry_ValueTextBox)
        Me.Controls.Add(Registry_KeyLabel)
        Me.Controls.Add(Me.Registry_KeyTextBox)
        Me.Controls.Add(Me.RegistryBindingNavigator)
        Me.Name = "ucRegistry"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.RegistryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RegistryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RegistryBindingNavigator.ResumeLayout(False)
        Me.RegistryBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RegistryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RegistryBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Registry_KeyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Registry_ValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
