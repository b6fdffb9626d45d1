<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucModem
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
        Dim ModemLabel As System.Windows.Forms.Label
        Dim Modem_PortLabel As System.Windows.Forms.Label
        Dim Modem_TypeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucModem))
        Me.ModemBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ModemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ModemTextBox = New System.Windows.Forms.TextBox
        Me.Modem_PortTextBox = New System.Windows.Forms.TextBox
        Me.Modem_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        ModemLabel = New System.Windows.Forms.Label
        Modem_PortLabel = New System.Windows.Forms.Label
        Modem_TypeLabel = New System.Windows.Forms.Label
        CType(Me.ModemBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ModemBindingNavigator.SuspendLayout()
        CType(Me.ModemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ModemLabel
        '
        ModemLabel.AutoSize = True
        ModemLabel.Location = New System.Drawing.Point(104, 103)
        ModemLabel.Name = "ModemLabel"
        ModemLabel.Size = New System.Drawing.Size(45, 13)
        ModemLabel.TabIndex = 1
        ModemLabel.Text = "Modem:"
        ModemLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Modem_PortLabel
        '
        Modem_PortLabel.AutoSize = True
        Modem_PortLabel.Location = New System.Drawing.Point(82, 139)
        Modem_PortLabel.Name = "Modem_PortLabel"
        Modem_PortLabel.Size = New System.Drawing.Size(67, 13)
        Modem_PortLabel.TabIndex = 3
        Modem_PortLabel.Text = "Modem Port:"
        Modem_PortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Modem_TypeLabel
        '
        Modem_TypeLabel.AutoSize = True
        Modem_TypeLabel.Location = New System.Drawing.Point(77, 175)
        Modem_TypeLabel.Name = "Modem_TypeLabel"
        Modem_TypeLabel.Size = New System.Drawing.Size(72, 13)
        Modem_TypeLabel.TabIndex = 5
        Modem_TypeLabel.Text = "Modem Type:"
        Modem_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ModemBindingNavigator
        '
        Me.ModemBindingNavigator.AddNewItem = Nothing
        Me.ModemBindingNavigator.BindingSource = Me.ModemBindingSource
        Me.ModemBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ModemBindingNavigator.DeleteItem = Nothing
        Me.ModemBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ModemBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ModemBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ModemBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ModemBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ModemBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ModemBindingNavigator.Name = "ModemBindingNavigator"
        Me.ModemBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ModemBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.ModemBindingNavigator.TabIndex = 0
        Me.ModemBindingNavigator.Text = "BindingNavigator1"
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
        'ModemTextBox
        '
        Me.ModemTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ModemBindingSource, "Modem", True))
        Me.ModemTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ModemTextBox.Name = "ModemTextBox"
        Me.ModemTextBox.Size = New System.Drawing.Size(321, 20)
        Me.ModemTextBox.TabIndex = 2
        '
        'Modem_PortTextBox
        '
        Me.Modem_PortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ModemBindingSource, "Modem_Port", True))
        Me.Modem_PortTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Modem_PortTextBox.Name = "Modem_PortTextBox"
        Me.Modem_PortTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Modem_PortTextBox.TabIndex = 4
        '
        'Modem_TypeTextBox
        '
        Me.Modem_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ModemBindingSource, "Modem_Type", True))
        Me.Modem_TypeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Modem_TypeTextBox.Name = "Modem_TypeTextBox"
        Me.Modem_TypeTextBox.Size = New System.Drawing.Size(166, 20)
        Me.Modem_TypeTextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(342, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Modem"
        '
        'ucModem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Modem_TypeLabel)
        Me.Controls.Add(Me.Modem_TypeTextBox)
        Me.Controls.Add(Modem_PortLabel)
        Me.Controls.Add(Me.Modem_PortTextBox)
        Me.Controls.Add(ModemLabel)
        Me.Controls.Add(Me.ModemTextBox)
        Me.Controls.Add(Me.ModemBindingNavigator)
        Me.Name = "ucModem"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.ModemBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ModemBindingNavigator.ResumeLayout(False)
        Me.ModemBindingNavigator.PerformLayout()
        CType(Me.ModemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ModemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ModemBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ModemTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Modem_PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Modem_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
