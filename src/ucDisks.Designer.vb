<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDisks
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
        Me.components = New System.ComponentModel.Container()
        Dim Disk_DescLabel As System.Windows.Forms.Label
        Dim Disk_InterfaceLabel As System.Windows.Forms.Label
        Dim Disk_PartitionsLabel As System.Windows.Forms.Label
        Dim Disk_SerialNumberLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDisks))
        Me.DisksBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DisksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Disk_DescTextBox = New System.Windows.Forms.TextBox()
        Me.Disk_InterfaceTextBox = New System.Windows.Forms.TextBox()
        Me.Disk_PartitionsTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Disk_SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Disk_DescLabel = New System.Windows.Forms.Label()
        Disk_InterfaceLabel = New System.Windows.Forms.Label()
        Disk_PartitionsLabel = New System.Windows.Forms.Label()
        Disk_SerialNumberLabel = New System.Windows.Forms.Label()
        CType(Me.DisksBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisksBindingNavigator.SuspendLayout()
        CType(Me.DisksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Disk_DescLabel
        '
        Disk_DescLabel.AutoSize = True
        Disk_DescLabel.Location = New System.Drawing.Point(91, 103)
        Disk_DescLabel.Name = "Disk_DescLabel"
        Disk_DescLabel.Size = New System.Drawing.Size(59, 13)
        Disk_DescLabel.TabIndex = 3
        Disk_DescLabel.Text = "Disk Desc:"
        Disk_DescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Disk_InterfaceLabel
        '
        Disk_InterfaceLabel.AutoSize = True
        Disk_InterfaceLabel.Location = New System.Drawing.Point(74, 139)
        Disk_InterfaceLabel.Name = "Disk_InterfaceLabel"
        Disk_InterfaceLabel.Size = New System.Drawing.Size(76, 13)
        Disk_InterfaceLabel.TabIndex = 5
        Disk_InterfaceLabel.Text = "Disk Interface:"
        Disk_InterfaceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Disk_PartitionsLabel
        '
        Disk_PartitionsLabel.AutoSize = True
        Disk_PartitionsLabel.Location = New System.Drawing.Point(73, 175)
        Disk_PartitionsLabel.Name = "Disk_PartitionsLabel"
        Disk_PartitionsLabel.Size = New System.Drawing.Size(77, 13)
        Disk_PartitionsLabel.TabIndex = 7
        Disk_PartitionsLabel.Text = "Disk Partitions:"
        Disk_PartitionsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Disk_SerialNumberLabel
        '
        Disk_SerialNumberLabel.AutoSize = True
        Disk_SerialNumberLabel.Location = New System.Drawing.Point(49, 212)
        Disk_SerialNumberLabel.Name = "Disk_SerialNumberLabel"
        Disk_SerialNumberLabel.Size = New System.Drawing.Size(100, 13)
        Disk_SerialNumberLabel.TabIndex = 9
        Disk_SerialNumberLabel.Text = "Disk Serial Number:"
        '
        'DisksBindingNavigator
        '
        Me.DisksBindingNavigator.AddNewItem = Nothing
        Me.DisksBindingNavigator.BindingSource = Me.DisksBindingSource
        Me.DisksBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DisksBindingNavigator.DeleteItem = Nothing
        Me.DisksBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.DisksBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DisksBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DisksBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DisksBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DisksBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DisksBindingNavigator.Name = "DisksBindingNavigator"
        Me.DisksBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DisksBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.DisksBindingNavigator.TabIndex = 0
        Me.DisksBindingNavigator.Text = "BindingNavigator1"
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
        'Disk_DescTextBox
        '
        Me.Disk_DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DisksBindingSource, "Disk_Desc", True))
        Me.Disk_DescTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Disk_DescTextBox.Name = "Disk_DescTextBox"
        Me.Disk_DescTextBox.Size = New System.Drawing.Size(250, 20)
        Me.Disk_DescTextBox.TabIndex = 4
        '
        'Disk_InterfaceTextBox
        '
        Me.Disk_InterfaceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DisksBindingSource, "Disk_Interface", True))
        Me.Disk_InterfaceTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Disk_InterfaceTextBox.Name = "Disk_InterfaceTextBox"
        Me.Disk_InterfaceTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Disk_InterfaceTextBox.TabIndex = 6
        '
        'Disk_PartitionsTextBox
        '
        Me.Disk_PartitionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DisksBindingSource, "Disk_Partitions", True))
        Me.Disk_PartitionsTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Disk_PartitionsTextBox.Name = "Disk_PartitionsTextBox"
        Me.Disk_PartitionsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Disk_PartitionsTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(314, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Physical Disks"
        '
        'Disk_SerialNumberTextBox
        '
        Me.Disk_SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DisksBindingSource, "Disk_SerialNumber", True))
        Me.Disk_SerialNumberTextBox.Location = New System.Drawing.Point(155, 209)
        Me.Disk_SerialNumberTextBox.Name = "Disk_SerialNumberTextBox"
        Me.Disk_SerialNumberTextBox.Size = New System.Drawing.Size(250, 20)
        Me.Disk_SerialNumberTextBox.TabIndex = 10
        '
        'ucDisks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Disk_SerialNumberLabel)
        Me.Controls.Add(Me.Disk_SerialNumberTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Disk_PartitionsLabel)
        Me.Controls.Add(Me.Disk_PartitionsTextBox)
        Me.Controls.Add(Disk_InterfaceLabel)
        Me.Controls.Add(Me.Disk_InterfaceTextBox)
        Me.Controls.Add(Disk_DescLabel)
        Me.Controls.Add(Me.Disk_DescTextBox)
        Me.Controls.Add(Me.DisksBindingNavigator)
        Me.Name = "ucDisks"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.DisksBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisksBindingNavigator.ResumeLayout(False)
        Me.DisksBindingNavigator.PerformLayout()
        CType(Me.DisksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DisksBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DisksBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Disk_DescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Disk_InterfaceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Disk_PartitionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Disk_SerialNumberTextBox As System.Windows.Forms.TextBox

End Class
