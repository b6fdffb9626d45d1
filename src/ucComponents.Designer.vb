<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucComponents
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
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
        Dim Component_NameLabel As System.Windows.Forms.Label
        Dim Component_VersionLabel As System.Windows.Forms.Label
        Dim ComponentLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucComponents))
        Me.ComponentsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ComponentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ComponentTextBox = New System.Windows.Forms.TextBox
        Me.Component_NameTextBox = New System.Windows.Forms.TextBox
        Me.Component_VersionTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        ComponentLabel = New System.Windows.Forms.Label
        Component_NameLabel = New System.Windows.Forms.Label
        Component_VersionLabel = New System.Windows.Forms.Label
        CType(Me.ComponentsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ComponentsBindingNavigator.SuspendLayout()
        CType(Me.ComponentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ComponentLabel
        '
        ComponentLabel.AutoSize = True
        ComponentLabel.Location = New System.Drawing.Point(85, 103)
        ComponentLabel.Name = "ComponentLabel"
        ComponentLabel.Size = New System.Drawing.Size(64, 13)
        ComponentLabel.TabIndex = 3
        ComponentLabel.Text = "Component:"
        ComponentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Component_NameLabel
        '
        Component_NameLabel.AutoSize = True
        Component_NameLabel.Location = New System.Drawing.Point(54, 139)
        Component_NameLabel.Name = "Component_NameLabel"
        Component_NameLabel.Size = New System.Drawing.Size(95, 13)
        Component_NameLabel.TabIndex = 5
        Component_NameLabel.Text = "Component Name:"
        Component_NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Component_VersionLabel
        '
        Component_VersionLabel.AutoSize = True
        Component_VersionLabel.Location = New System.Drawing.Point(47, 175)
        Component_VersionLabel.Name = "Component_VersionLabel"
        Component_VersionLabel.Size = New System.Drawing.Size(102, 13)
        Component_VersionLabel.TabIndex = 7
        Component_VersionLabel.Text = "Component Version:"
        Component_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComponentsBindingNavigator
        '
        Me.ComponentsBindingNavigator.AddNewItem = Nothing
        Me.ComponentsBindingNavigator.BindingSource = Me.ComponentsBindingSource
        Me.ComponentsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ComponentsBindingNavigator.DeleteItem = Nothing
        Me.ComponentsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ComponentsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ComponentsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ComponentsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ComponentsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ComponentsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ComponentsBindingNavigator.Name = "ComponentsBindingNavigator"
        Me.ComponentsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ComponentsBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.ComponentsBindingNavigator.TabIndex = 0
        Me.ComponentsBindingNavigator.Text = "BindingNavigator1"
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
        'ComponentTextBox
        '
        Me.ComponentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComponentsBindingSource, "Component", True))
        Me.ComponentTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ComponentTextBox.Name = "ComponentTextBox"
        Me.ComponentTextBox.Size = New System.Drawing.Size(239, 20)
        Me.ComponentTextBox.TabIndex = 4
        '
        'Component_NameTextBox
        '
        Me.Component_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComponentsBindingSource, "Component_Name", True))
        Me.Component_NameTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Component_NameTextBox.Name = "Component_NameTextBox"
        Me.Component_NameTextBox.Size = New System.Drawing.Size(352, 20)
        Me.Component_NameTextBox.TabIndex = 6
        '
        'Component_VersionTextBox
        '
        Me.Component_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ComponentsBindingSource, "Component_Version", True))
        Me.Component_VersionTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Component_VersionTextBox.Name = "Component_VersionTextBox"
        Me.Component_VersionTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Component_VersionTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(244, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(263, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Windows Software Components"
        '
        'ucComponents
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Component_VersionLabel)
        Me.Controls.Add(Me.Component_VersionTextBox)
        Me.Controls.Add(Component_NameLabel)
        Me.Controls.Add(Me.Component_NameTextBox)
        Me.Controls.Add(ComponentLabel)
        Me.Controls.Add(Me.ComponentTextBox)
        Me.Controls.Add(Me.ComponentsBindingNavigator)
        Me.Name = "ucComponents"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.ComponentsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ComponentsBindingNavigator.ResumeLayout(False)
        Me.ComponentsBindingNavigator.PerformLayout()
        CType(Me.ComponentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComponentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ComponentsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ComponentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Component_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Component_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
