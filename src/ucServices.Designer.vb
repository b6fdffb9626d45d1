<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucServices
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
        Dim ServiceLabel As System.Windows.Forms.Label
        Dim Service_StatusLabel As System.Windows.Forms.Label
        Dim Service_StartTypeLabel As System.Windows.Forms.Label
        Dim Service_PathLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucServices))
        Dim Service_AcctNameLabel As System.Windows.Forms.Label
        Me.ServicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ServicesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ServiceTextBox = New System.Windows.Forms.TextBox
        Me.Service_StatusTextBox = New System.Windows.Forms.TextBox
        Me.Service_StartTypeTextBox = New System.Windows.Forms.TextBox
        Me.Service_PathTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Service_AcctNameTextBox = New System.Windows.Forms.TextBox
        ServiceLabel = New System.Windows.Forms.Label
        Service_StatusLabel = New System.Windows.Forms.Label
        Service_StartTypeLabel = New System.Windows.Forms.Label
        Service_PathLabel = New System.Windows.Forms.Label
        Service_AcctNameLabel = New System.Windows.Forms.Label
        CType(Me.ServicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ServicesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ServicesBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ServiceLabel
        '
        ServiceLabel.AutoSize = True
        ServiceLabel.Location = New System.Drawing.Point(103, 103)
        ServiceLabel.Name = "ServiceLabel"
        ServiceLabel.Size = New System.Drawing.Size(46, 13)
        ServiceLabel.TabIndex = 1
        ServiceLabel.Text = "Service:"
        ServiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Service_StatusLabel
        '
        Service_StatusLabel.AutoSize = True
        Service_StatusLabel.Location = New System.Drawing.Point(70, 139)
        Service_StatusLabel.Name = "Service_StatusLabel"
        Service_StatusLabel.Size = New System.Drawing.Size(79, 13)
        Service_StatusLabel.TabIndex = 3
        Service_StatusLabel.Text = "Service Status:"
        Service_StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Service_StartTypeLabel
        '
        Service_StartTypeLabel.AutoSize = True
        Service_StartTypeLabel.Location = New System.Drawing.Point(51, 175)
        Service_StartTypeLabel.Name = "Service_StartTypeLabel"
        Service_StartTypeLabel.Size = New System.Drawing.Size(98, 13)
        Service_StartTypeLabel.TabIndex = 5
        Service_StartTypeLabel.Text = "Service Start Type:"
        Service_StartTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Service_PathLabel
        '
        Service_PathLabel.AutoSize = True
        Service_PathLabel.Location = New System.Drawing.Point(78, 211)
        Service_PathLabel.Name = "Service_PathLabel"
        Service_PathLabel.Size = New System.Drawing.Size(71, 13)
        Service_PathLabel.TabIndex = 7
        Service_PathLabel.Text = "Service Path:"
        Service_PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ServicesBindingNavigator
        '
        Me.ServicesBindingNavigator.AddNewItem = Nothing
        Me.ServicesBindingNavigator.BindingSource = Me.ServicesBindingSource
        Me.ServicesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ServicesBindingNavigator.DeleteItem = Nothing
        Me.ServicesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ServicesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ServicesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ServicesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ServicesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ServicesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ServicesBindingNavigator.Name = "ServicesBindingNavigator"
        Me.ServicesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ServicesBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.ServicesBindingNavigator.TabIndex = 0
        Me.ServicesBindingNavigator.Text = "BindingNavigator1"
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
        'ServiceTextBox
        '
        Me.ServiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ServicesBindingSource, "Service", True))
        Me.ServiceTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ServiceTextBox.Name = "ServiceTextBox"
        Me.ServiceTextBox.Size = New System.Drawing.Size(191, 20)
        Me.ServiceTextBox.TabIndex = 2
        '
        'Service_StatusTextBox
        '
        Me.Service_StatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ServicesBindingSource, "Service_Status", True))
        Me.Service_StatusTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Service_StatusTextBox.Name = "Service_StatusTextBox"
        Me.Service_StatusTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Service_StatusTextBox.TabIndex = 4
        '
        'Service_StartTypeTextBox
        '
        Me.Service_StartTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ServicesBindingSource, "Service_StartType", True))
        Me.Service_StartTypeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Service_StartTypeTextBox.Name = "Service_StartTypeTextBox"
        Me.Service_StartTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Service_StartTypeTextBox.TabIndex = 6
        '
        'Service_PathTextBox
        '
        Me.Service_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ServicesBindingSource, "Service_Path", True))
        Me.Service_PathTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Service_PathTextBox.Name = "Service_PathTextBox"
        Me.Service_PathTextBox.Size = New System.Drawing.Size(564, 20)
        Me.Service_PathTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(337, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Services"
        '
        'Service_AcctNameLabel
        '
        Service_AcctNameLabel.AutoSize = True
        Service_AcctNameLabel.Location = New System.Drawing.Point(47, 247)
        Service_AcctNameLabel.Name = "Service_AcctNameLabel"
        Service_AcctNameLabel.Size = New System.Drawing.Size(102, 13)
        Service_AcctNameLabel.TabIndex = 17
        Service_AcctNameLabel.Text = "Service Acct Name:"
        '
        'Service_AcctNameTextBox
        '
        Me.Service_AcctNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ServicesBindingSource, "Service_AcctName", True))
        Me.Service_AcctNameTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Service_AcctNameTextBox.Name = "Service_AcctNameTextBox"
        Me.Service_AcctNameTextBox.Size = New System.Drawing.Size(274, 20)
        Me.Service_AcctNameTextBox.TabIndex = 18
        '
        'ucServices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Service_AcctNameLabel)
        Me.Controls.Add(Me.Service_AcctNameTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Service_PathLabel)
        Me.Controls.Add(Me.Service_PathTextBox)
        Me.Controls.Add(Service_StartTypeLabel)
        Me.Controls.Add(Me.Service_StartTypeTextBox)
        Me.Controls.Add(Service_StatusLabel)
        Me.Controls.Add(Me.Service_StatusTextBox)
        Me.Controls.Add(ServiceLabel)
        Me.Controls.Add(Me.ServiceTextBox)
        Me.Controls.Add(Me.ServicesBindingNavigator)
        Me.Name = "ucServices"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.ServicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ServicesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ServicesBindingNavigator.ResumeLayout(False)
        Me.ServicesBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ServicesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ServicesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ServiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Service_StatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Service_StartTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Service_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Service_AcctNameTextBox As System.Windows.Forms.TextBox

End Class
