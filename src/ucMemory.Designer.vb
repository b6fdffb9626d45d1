<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMemory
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
        Dim MemoryLabel As System.Windows.Forms.Label
        Dim Memory_TypeLabel As System.Windows.Forms.Label
        Dim Memory_FormLabel As System.Windows.Forms.Label
        Dim Memory_CountLabel As System.Windows.Forms.Label
        Dim Memory_WidthLabel As System.Windows.Forms.Label
        Dim Memory_SpeedLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMemory))
        Me.MemoryBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MemoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MemoryTextBox = New System.Windows.Forms.TextBox
        Me.Memory_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Memory_FormTextBox = New System.Windows.Forms.TextBox
        Me.Memory_CountTextBox = New System.Windows.Forms.TextBox
        Me.Memory_WidthTextBox = New System.Windows.Forms.TextBox
        Me.Memory_SpeedTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        MemoryLabel = New System.Windows.Forms.Label
        Memory_TypeLabel = New System.Windows.Forms.Label
        Memory_FormLabel = New System.Windows.Forms.Label
        Memory_CountLabel = New System.Windows.Forms.Label
        Memory_WidthLabel = New System.Windows.Forms.Label
        Memory_SpeedLabel = New System.Windows.Forms.Label
        CType(Me.MemoryBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MemoryBindingNavigator.SuspendLayout()
        CType(Me.MemoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MemoryLabel
        '
        MemoryLabel.AutoSize = True
        MemoryLabel.Location = New System.Drawing.Point(102, 103)
        MemoryLabel.Name = "MemoryLabel"
        MemoryLabel.Size = New System.Drawing.Size(47, 13)
        MemoryLabel.TabIndex = 1
        MemoryLabel.Text = "Memory:"
        MemoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Memory_TypeLabel
        '
        Memory_TypeLabel.AutoSize = True
        Memory_TypeLabel.Location = New System.Drawing.Point(75, 139)
        Memory_TypeLabel.Name = "Memory_TypeLabel"
        Memory_TypeLabel.Size = New System.Drawing.Size(74, 13)
        Memory_TypeLabel.TabIndex = 3
        Memory_TypeLabel.Text = "Memory Type:"
        Memory_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Memory_FormLabel
        '
        Memory_FormLabel.AutoSize = True
        Memory_FormLabel.Location = New System.Drawing.Point(76, 175)
        Memory_FormLabel.Name = "Memory_FormLabel"
        Memory_FormLabel.Size = New System.Drawing.Size(73, 13)
        Memory_FormLabel.TabIndex = 5
        Memory_FormLabel.Text = "Memory Form:"
        Memory_FormLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Memory_CountLabel
        '
        Memory_CountLabel.AutoSize = True
        Memory_CountLabel.Location = New System.Drawing.Point(71, 211)
        Memory_CountLabel.Name = "Memory_CountLabel"
        Memory_CountLabel.Size = New System.Drawing.Size(78, 13)
        Memory_CountLabel.TabIndex = 7
        Memory_CountLabel.Text = "Memory Count:"
        Memory_CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Memory_WidthLabel
        '
        Memory_WidthLabel.AutoSize = True
        Memory_WidthLabel.Location = New System.Drawing.Point(71, 247)
        Memory_WidthLabel.Name = "Memory_WidthLabel"
        Memory_WidthLabel.Size = New System.Drawing.Size(78, 13)
        Memory_WidthLabel.TabIndex = 9
        Memory_WidthLabel.Text = "Memory Width:"
        Memory_WidthLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Memory_SpeedLabel
        '
        Memory_SpeedLabel.AutoSize = True
        Memory_SpeedLabel.Location = New System.Drawing.Point(68, 283)
        Memory_SpeedLabel.Name = "Memory_SpeedLabel"
        Memory_SpeedLabel.Size = New System.Drawing.Size(81, 13)
        Memory_SpeedLabel.TabIndex = 11
        Memory_SpeedLabel.Text = "Memory Speed:"
        Memory_SpeedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MemoryBindingNavigator
        '
        Me.MemoryBindingNavigator.AddNewItem = Nothing
        Me.MemoryBindingNavigator.BindingSource = Me.MemoryBindingSource
        Me.MemoryBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MemoryBindingNavigator.DeleteItem = Nothing
        Me.MemoryBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.MemoryBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MemoryBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MemoryBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MemoryBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MemoryBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MemoryBindingNavigator.Name = "MemoryBindingNavigator"
        Me.MemoryBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MemoryBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.MemoryBindingNavigator.TabIndex = 0
        Me.MemoryBindingNavigator.Text = "BindingNavigator1"
        '
        'MemoryBindingSource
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
        'MemoryTextBox
        '
        Me.MemoryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemoryBindingSource, "Memory", True))
        Me.MemoryTextBox.Location = New System.Drawing.Point(155, 100)
        Me.MemoryTextBox.Name = "MemoryTextBox"
        Me.MemoryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MemoryTextBox.TabIndex = 2
        '
        'Memory_TypeTextBox
        '
        Me.Memory_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemoryBindingSource, "Memory_Type", True))
        Me.Memory_TypeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Memory_TypeTextBox.Name = "Memory_TypeTextBox"
        Me.Memory_TypeTextBox.Size = New System.Drawing.Size(199, 20)
        Me.Memory_TypeTextBox.TabIndex = 4
        '
        'Memory_FormTextBox
        '
        Me.Memory_FormTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemoryBindingSource, "Memory_Form", True))
        Me.Memory_FormTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Memory_FormTextBox.Name = "Memory_FormTextBox"
        Me.Memory_FormTextBox.Size = New System.Drawing.Size(199, 20)
        Me.Memory_FormTextBox.TabIndex = 6
        '
        'Memory_CountTextBox
        '
        Me.Memory_CountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemoryBindingSource, "Memory_Count", True))
        Me.Memory_CountTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Memory_CountTextBox.Name = "Memory_CountTextBox"
        Me.Memory_CountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Memory_CountTextBox.TabIndex = 8
        '
        'Memory_WidthTextBox
        '
        Me.Memory_WidthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemoryBindingSource, "Memory_Width", True))
        Me.Memory_WidthTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Memory_WidthTextBox.Name = "Memory_WidthTextBox"
        Me.Memory_WidthTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Memory_WidthTextBox.TabIndex = 10
        '
        'Memory_SpeedTextBox
        '
        Me.Memory_SpeedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MemoryBindingSource, "Memory_Speed", True))
        Me.Memory_SpeedTextBox.Location = New System.Drawing.Point(155, 280)
        Me.Memory_SpeedTextBox.Name = "Memory_SpeedTextBox"
        Me.Memory_SpeedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Memory_SpeedTextBox.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(275, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Installed Memory (RAM)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "MBtyes"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(261, 283)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Nanoseconds"
        '
        'ucMemory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Memory_SpeedLabel)
        Me.Controls.Add(Me.Memory_SpeedTextBox)
        Me.Controls.Add(Memory_WidthLabel)
        Me.Controls.Add(Me.Memory_WidthTextBox)
        Me.Controls.Add(Memory_CountLabel)
        Me.Controls.Add(Me.Memory_CountTextBox)
        Me.Controls.Add(Memory_FormLabel)
        Me.Controls.Add(Me.Memory_FormTextBox)
        Me.Controls.Add(Memory_TypeLabel)
        Me.Controls.Add(Me.Memory_TypeTextBox)
        Me.Controls.Add(MemoryLabel)
        Me.Controls.Add(Me.MemoryTextBox)
        Me.Controls.Add(Me.MemoryBindingNavigator)
        Me.Name = "ucMemory"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.MemoryBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MemoryBindingNavigator.ResumeLayout(False)
        Me.MemoryBindingNavigator.PerformLayout()
        CType(Me.MemoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MemoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MemoryBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MemoryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Memory_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Memory_FormTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Memory_CountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Memory_WidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Memory_SpeedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
