<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucQFE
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
        Dim QFELabel As System.Windows.Forms.Label
        Dim QFE_CategoryLabel As System.Windows.Forms.Label
        Dim QFE_DescriptionLabel As System.Windows.Forms.Label
        Dim QFE_InstallDateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucQFE))
        Me.QFEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.QFEBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.QFETextBox = New System.Windows.Forms.TextBox
        Me.QFE_CategoryTextBox = New System.Windows.Forms.TextBox
        Me.QFE_DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.QFE_InstallDateTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        QFELabel = New System.Windows.Forms.Label
        QFE_CategoryLabel = New System.Windows.Forms.Label
        QFE_DescriptionLabel = New System.Windows.Forms.Label
        QFE_InstallDateLabel = New System.Windows.Forms.Label
        CType(Me.QFEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.QFEBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.QFEBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'QFELabel
        '
        QFELabel.AutoSize = True
        QFELabel.Location = New System.Drawing.Point(118, 103)
        QFELabel.Name = "QFELabel"
        QFELabel.Size = New System.Drawing.Size(31, 13)
        QFELabel.TabIndex = 1
        QFELabel.Text = "QFE:"
        QFELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'QFE_CategoryLabel
        '
        QFE_CategoryLabel.AutoSize = True
        QFE_CategoryLabel.Location = New System.Drawing.Point(73, 139)
        QFE_CategoryLabel.Name = "QFE_CategoryLabel"
        QFE_CategoryLabel.Size = New System.Drawing.Size(76, 13)
        QFE_CategoryLabel.TabIndex = 3
        QFE_CategoryLabel.Text = "QFE Category:"
        QFE_CategoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'QFE_DescriptionLabel
        '
        QFE_DescriptionLabel.AutoSize = True
        QFE_DescriptionLabel.Location = New System.Drawing.Point(62, 175)
        QFE_DescriptionLabel.Name = "QFE_DescriptionLabel"
        QFE_DescriptionLabel.Size = New System.Drawing.Size(87, 13)
        QFE_DescriptionLabel.TabIndex = 5
        QFE_DescriptionLabel.Text = "QFE Description:"
        QFE_DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'QFE_InstallDateLabel
        '
        QFE_InstallDateLabel.AutoSize = True
        QFE_InstallDateLabel.Location = New System.Drawing.Point(62, 211)
        QFE_InstallDateLabel.Name = "QFE_InstallDateLabel"
        QFE_InstallDateLabel.Size = New System.Drawing.Size(87, 13)
        QFE_InstallDateLabel.TabIndex = 7
        QFE_InstallDateLabel.Text = "QFE Install Date:"
        QFE_InstallDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'QFEBindingNavigator
        '
        Me.QFEBindingNavigator.AddNewItem = Nothing
        Me.QFEBindingNavigator.BindingSource = Me.QFEBindingSource
        Me.QFEBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.QFEBindingNavigator.DeleteItem = Nothing
        Me.QFEBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.QFEBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.QFEBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.QFEBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.QFEBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.QFEBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.QFEBindingNavigator.Name = "QFEBindingNavigator"
        Me.QFEBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.QFEBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.QFEBindingNavigator.TabIndex = 0
        Me.QFEBindingNavigator.Text = "BindingNavigator1"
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
        'QFETextBox
        '
        Me.QFETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFEBindingSource, "QFE", True))
        Me.QFETextBox.Location = New System.Drawing.Point(155, 100)
        Me.QFETextBox.Name = "QFETextBox"
        Me.QFETextBox.Size = New System.Drawing.Size(131, 20)
        Me.QFETextBox.TabIndex = 2
        '
        'QFE_CategoryTextBox
        '
        Me.QFE_CategoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFEBindingSource, "QFE_Category", True))
        Me.QFE_CategoryTextBox.Location = New System.Drawing.Point(155, 136)
        Me.QFE_CategoryTextBox.Name = "QFE_CategoryTextBox"
        Me.QFE_CategoryTextBox.Size = New System.Drawing.Size(227, 20)
        Me.QFE_CategoryTextBox.TabIndex = 4
        '
        'QFE_DescriptionTextBox
        '
        Me.QFE_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFEBindingSource, "QFE_Description", True))
        Me.QFE_DescriptionTextBox.Location = New System.Drawing.Point(155, 172)
        Me.QFE_DescriptionTextBox.Name = "QFE_DescriptionTextBox"
        Me.QFE_DescriptionTextBox.Size = New System.Drawing.Size(443, 20)
        Me.QFE_DescriptionTextBox.TabIndex = 6
        '
        'QFE_InstallDateTextBox
        '
        Me.QFE_InstallDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.QFEBindingSource, "QFE_InstallDate", True))
        Me.QFE_InstallDateTextBox.Location = New System.Drawing.Point(155, 208)
        Me.QFE_InstallDateTextBox.Name = "QFE_InstallDateTextBox"
        Me.QFE_InstallDateTextBox.Size = New System.Drawing.Size(131, 20)
        Me.QFE_InstallDateTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(241, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 20)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Updates (Quick Fix Engineering)"
        '
        'ucQFE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(QFE_InstallDateLabel)
        Me.Controls.Add(Me.QFE_InstallDateTextBox)
        Me.Controls.Add(QFE_DescriptionLabel)
        Me.Controls.Add(Me.QFE_DescriptionTextBox)
        Me.Controls.Add(QFE_CategoryLabel)
        Me.Controls.Add(Me.QFE_CategoryTextBox)
        Me.Controls.Add(QFELabel)
        Me.Controls.Add(Me.QFETextBox)
        Me.Controls.Add(Me.QFEBindingNavigator)
        Me.Name = "ucQFE"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.QFEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.QFEBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.QFEBindingNavigator.ResumeLayout(False)
        Me.QFEBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents QFEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents QFEBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents QFETextBox As System.Windows.Forms.TextBox
    Friend WithEvents QFE_CategoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QFE_DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QFE_InstallDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
