<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucNetAdapter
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucNetAdapter))
        Dim NetAdapterLabel As System.Windows.Forms.Label
        Dim NetAdapter_ManufacturerLabel As System.Windows.Forms.Label
        Dim NetAdapter_MACLabel As System.Windows.Forms.Label
        Me.NetAdapterBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.NetAdapterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.NetAdapterTextBox = New System.Windows.Forms.TextBox
        Me.NetAdapter_ManufacturerTextBox = New System.Windows.Forms.TextBox
        Me.NetAdapter_MACTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        NetAdapterLabel = New System.Windows.Forms.Label
        NetAdapter_ManufacturerLabel = New System.Windows.Forms.Label
        NetAdapter_MACLabel = New System.Windows.Forms.Label
        CType(Me.NetAdapterBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NetAdapterBindingNavigator.SuspendLayout()
        CType(Me.NetAdapterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NetAdapterLabel
        '
        NetAdapterLabel.AutoSize = True
        NetAdapterLabel.Location = New System.Drawing.Point(82, 103)
        NetAdapterLabel.Name = "NetAdapterLabel"
        NetAdapterLabel.Size = New System.Drawing.Size(67, 13)
        NetAdapterLabel.TabIndex = 1
        NetAdapterLabel.Text = "Net Adapter:"
        NetAdapterLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetAdapter_ManufacturerLabel
        '
        NetAdapter_ManufacturerLabel.AutoSize = True
        NetAdapter_ManufacturerLabel.Location = New System.Drawing.Point(16, 139)
        NetAdapter_ManufacturerLabel.Name = "NetAdapter_ManufacturerLabel"
        NetAdapter_ManufacturerLabel.Size = New System.Drawing.Size(133, 13)
        NetAdapter_ManufacturerLabel.TabIndex = 3
        NetAdapter_ManufacturerLabel.Text = "Net Adapter Manufacturer:"
        NetAdapter_ManufacturerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetAdapter_MACLabel
        '
        NetAdapter_MACLabel.AutoSize = True
        NetAdapter_MACLabel.Location = New System.Drawing.Point(56, 175)
        NetAdapter_MACLabel.Name = "NetAdapter_MACLabel"
        NetAdapter_MACLabel.Size = New System.Drawing.Size(93, 13)
        NetAdapter_MACLabel.TabIndex = 5
        NetAdapter_MACLabel.Text = "Net Adapter MAC:"
        NetAdapter_MACLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NetAdapterBindingNavigator
        '
        Me.NetAdapterBindingNavigator.AddNewItem = Nothing
        Me.NetAdapterBindingNavigator.BindingSource = Me.NetAdapterBindingSource
        Me.NetAdapterBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.NetAdapterBindingNavigator.DeleteItem = Nothing
        Me.NetAdapterBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.NetAdapterBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.NetAdapterBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.NetAdapterBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.NetAdapterBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.NetAdapterBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.NetAdapterBindingNavigator.Name = "NetAdapterBindingNavigator"
        Me.NetAdapterBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.NetAdapterBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.NetAdapterBindingNavigator.TabIndex = 0
        Me.NetAdapterBindingNavigator.Text = "BindingNavigator1"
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
        'NetAdapterTextBox
        '
        Me.NetAdapterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetAdapterBindingSource, "NetAdapter", True))
        Me.NetAdapterTextBox.Location = New System.Drawing.Point(155, 100)
        Me.NetAdapterTextBox.Name = "NetAdapterTextBox"
        Me.NetAdapterTextBox.Size = New System.Drawing.Size(526, 20)
        Me.NetAdapterTextBox.TabIndex = 2
        '
        'NetAdapter_ManufacturerTextBox
        '
        Me.NetAdapter_ManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetAdapterBindingSource, "NetAdapter_Manufacturer", True))
        Me.NetAdapter_ManufacturerTextBox.Location = New System.Drawing.Point(155, 136)
        Me.NetAdapter_ManufacturerTextBox.Name = "NetAdapter_ManufacturerTextBox"
        Me.NetAdapter_ManufacturerTextBox.Size = New System.Drawing.Size(344, 20)
        Me.NetAdapter_ManufacturerTextBox.TabIndex = 4
        '
        'NetAdapter_MACTextBox
        '
        Me.NetAdapter_MACTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.NetAdapterBindingSource, "NetAdapter_MAC", True))
        Me.NetAdapter_MACTextBox.Location = New System.Drawing.Point(155, 172)
        Me.NetAdapter_MACTextBox.Name = "NetAdapter_MACTextBox"
        Me.NetAdapter_MACTextBox.Size = New System.Drawing.Size(155, 20)
        Me.NetAdapter_MACTextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(271, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Network Adapters (NICs)"
        '
        'ucNetAdapter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(NetAdapter_MACLabel)
        Me.Controls.Add(Me.NetAdapter_MACTextBox)
        Me.Controls.Add(NetAdapter_ManufacturerLabel)
        Me.Controls.Add(Me.NetAdapter_ManufacturerTextBox)
        Me.Controls.Add(NetAdapterLabel)
        Me.Controls.Add(Me.NetAdapterTextBox)
        Me.Controls.Add(Me.NetAdapterBindingNavigator)
        Me.Name = "ucNetAdapter"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.NetAdapterBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NetAdapterBindingNavigator.ResumeLayout(False)
        Me.NetAdapterBindingNavigator.PerformLayout()
        CType(Me.NetAdapterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NetAdapterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents NetAdapterBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NetAdapterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetAdapter_ManufacturerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NetAdapter_MACTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
