<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPorts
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
        Dim SerialLabel As System.Windows.Forms.Label
        Dim ParallelLabel As System.Windows.Forms.Label
        Dim IRLabel As System.Windows.Forms.Label
        Dim PCMCIALabel As System.Windows.Forms.Label
        Dim USBLabel As System.Windows.Forms.Label
        Dim FirewireLabel As System.Windows.Forms.Label
        Dim MessageLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPorts))
        Me.PortsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PortsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Ports_SerialTextBox = New System.Windows.Forms.TextBox
        Me.Ports_ParallelTextBox = New System.Windows.Forms.TextBox
        Me.Ports_IRTextBox = New System.Windows.Forms.TextBox
        Me.Ports_PCMCIATextBox = New System.Windows.Forms.TextBox
        Me.Ports_USBTextBox = New System.Windows.Forms.TextBox
        Me.Ports_FirewireTextBox = New System.Windows.Forms.TextBox
        Me.Ports_MessageTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        SerialLabel = New System.Windows.Forms.Label
        ParallelLabel = New System.Windows.Forms.Label
        IRLabel = New System.Windows.Forms.Label
        PCMCIALabel = New System.Windows.Forms.Label
        USBLabel = New System.Windows.Forms.Label
        FirewireLabel = New System.Windows.Forms.Label
        MessageLabel = New System.Windows.Forms.Label
        CType(Me.PortsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PortsBindingNavigator.SuspendLayout()
        CType(Me.PortsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SerialLabel
        '
        SerialLabel.AutoSize = True
        SerialLabel.Location = New System.Drawing.Point(86, 103)
        SerialLabel.Name = "Ports_SerialLabel"
        SerialLabel.Size = New System.Drawing.Size(63, 13)
        SerialLabel.TabIndex = 1
        SerialLabel.Text = "Ports Serial:"
        SerialLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ParallelLabel
        '
        ParallelLabel.AutoSize = True
        ParallelLabel.Location = New System.Drawing.Point(78, 139)
        ParallelLabel.Name = "Ports_ParallelLabel"
        ParallelLabel.Size = New System.Drawing.Size(71, 13)
        ParallelLabel.TabIndex = 3
        ParallelLabel.Text = "Ports Parallel:"
        ParallelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'IRLabel
        '
        IRLabel.AutoSize = True
        IRLabel.Location = New System.Drawing.Point(101, 175)
        IRLabel.Name = "Ports_IRLabel"
        IRLabel.Size = New System.Drawing.Size(48, 13)
        IRLabel.TabIndex = 5
        IRLabel.Text = "Ports IR:"
        IRLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCMCIALabel
        '
        PCMCIALabel.AutoSize = True
        PCMCIALabel.Location = New System.Drawing.Point(72, 211)
        PCMCIALabel.Name = "Ports_PCMCIALabel"
        PCMCIALabel.Size = New System.Drawing.Size(77, 13)
        PCMCIALabel.TabIndex = 7
        PCMCIALabel.Text = "Ports PCMCIA:"
        PCMCIALabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'USBLabel
        '
        USBLabel.AutoSize = True
        USBLabel.Location = New System.Drawing.Point(90, 247)
        USBLabel.Name = "Ports_USBLabel"
        USBLabel.Size = New System.Drawing.Size(59, 13)
        USBLabel.TabIndex = 9
        USBLabel.Text = "Ports USB:"
        USBLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FirewireLabel
        '
        FirewireLabel.AutoSize = True
        FirewireLabel.Location = New System.Drawing.Point(76, 283)
        FirewireLabel.Name = "Ports_FirewireLabel"
        FirewireLabel.Size = New System.Drawing.Size(73, 13)
        FirewireLabel.TabIndex = 11
        FirewireLabel.Text = "Ports Firewire:"
        FirewireLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MessageLabel
        '
        MessageLabel.AutoSize = True
        MessageLabel.Location = New System.Drawing.Point(69, 319)
        MessageLabel.Name = "Ports_MessageLabel"
        MessageLabel.Size = New System.Drawing.Size(80, 13)
        MessageLabel.TabIndex = 13
        MessageLabel.Text = "Ports Message:"
        MessageLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PortsBindingNavigator
        '
        Me.PortsBindingNavigator.AddNewItem = Nothing
        Me.PortsBindingNavigator.BindingSource = Me.PortsBindingSource
        Me.PortsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PortsBindingNavigator.DeleteItem = Nothing
        Me.PortsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.PortsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PortsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PortsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PortsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PortsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PortsBindingNavigator.Name = "PortsBindingNavigator"
        Me.PortsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PortsBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.PortsBindingNavigator.TabIndex = 0
        Me.PortsBindingNavigator.Text = "BindingNavigator1"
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
        'Ports_SerialTextBox
        '
        Me.Ports_SerialTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortsBindingSource, "Ports_Serial", True))
        Me.Ports_SerialTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Ports_SerialTextBox.Name = "Ports_SerialTextBox"
        Me.Ports_SerialTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ports_SerialTextBox.TabIndex = 2
        '
        'Ports_ParallelTextBox
        '
        Me.Ports_ParallelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortsBindingSource, "Ports_Parallel", True))
        Me.Ports_ParallelTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Ports_ParallelTextBox.Name = "Ports_ParallelTextBox"
        Me.Ports_ParallelTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ports_ParallelTextBox.TabIndex = 4
        '
        'Ports_IRTextBox
        '
        Me.Ports_IRTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortsBindingSource, "Ports_IR", True))
        Me.Ports_IRTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Ports_IRTextBox.Name = "Ports_IRTextBox"
        Me.Ports_IRTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ports_IRTextBox.TabIndex = 6
        '
        'Ports_PCMCIATextBox
        '
        Me.Ports_PCMCIATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortsBindingSource, "Ports_PCMCIA", True))
        Me.Ports_PCMCIATextBox.Location = New System.Drawing.Point(155, 208)
        Me.Ports_PCMCIATextBox.Name = "Ports_PCMCIATextBox"
        Me.Ports_PCMCIATextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ports_PCMCIATextBox.TabIndex = 8
        '
        'Ports_USBTextBox
        '
        Me.Ports_USBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortsBindingSource, "Ports_USB", True))
        Me.Ports_USBTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Ports_USBTextBox.Name = "Ports_USBTextBox"
        Me.Ports_USBTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ports_USBTextBox.TabIndex = 10
        '
        'Ports_FirewireTextBox
        '
        Me.Ports_FirewireTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortsBindingSource, "Ports_Firewire", True))
        Me.Ports_FirewireTextBox.Location = New System.Drawing.Point(155, 280)
        Me.Ports_FirewireTextBox.Name = "Ports_FirewireTextBox"
        Me.Ports_FirewireTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Ports_FirewireTextBox.TabIndex = 12
        '
        'Ports_MessageTextBox
        '
        Me.Ports_MessageTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PortsBindingSource, "Ports_Message", True))
        Me.Ports_MessageTextBox.Location = New System.Drawing.Point(155, 316)
        Me.Ports_MessageTextBox.Name = "Ports_MessageTextBox"
        Me.Ports_MessageTextBox.Size = New System.Drawing.Size(397, 20)
        Me.Ports_MessageTextBox.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(284, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(182, 20)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Number/Type of Ports"
        '
        'ucPorts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(MessageLabel)
        Me.Controls.Add(Me.Ports_MessageTextBox)
        Me.Controls.Add(FirewireLabel)
        Me.Controls.Add(Me.Ports_FirewireTextBox)
        Me.Controls.Add(USBLabel)
        Me.Controls.Add(Me.Ports_USBTextBox)
        Me.Controls.Add(PCMCIALabel)
        Me.Controls.Add(Me.Ports_PCMCIATextBox)
        Me.Controls.Add(IRLabel)
        Me.Controls.Add(Me.Ports_IRTextBox)
        Me.Controls.Add(ParallelLabel)
        Me.Controls.Add(Me.Ports_ParallelTextBox)
        Me.Controls.Add(SerialLabel)
        Me.Controls.Add(Me.Ports_SerialTextBox)
        Me.Controls.Add(Me.PortsBindingNavigator)
        Me.Name = "ucPorts"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.PortsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PortsBindingNavigator.ResumeLayout(False)
        Me.PortsBindingNavigator.PerformLayout()
        CType(Me.PortsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PortsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PortsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Ports_SerialTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ports_ParallelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ports_IRTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ports_PCMCIATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ports_USBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ports_FirewireTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ports_MessageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
