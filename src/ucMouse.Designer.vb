<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMouse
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
        Dim MouseLabel As System.Windows.Forms.Label
        Dim Mouse_TypeLabel As System.Windows.Forms.Label
        Dim Mouse_ButtonsLabel As System.Windows.Forms.Label
        Dim Mouse_PortLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMouse))
        Me.MouseBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MouseBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MouseTextBox = New System.Windows.Forms.TextBox
        Me.Mouse_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Mouse_ButtonsTextBox = New System.Windows.Forms.TextBox
        Me.Mouse_PortTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        MouseLabel = New System.Windows.Forms.Label
        Mouse_TypeLabel = New System.Windows.Forms.Label
        Mouse_ButtonsLabel = New System.Windows.Forms.Label
        Mouse_PortLabel = New System.Windows.Forms.Label
        CType(Me.MouseBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MouseBindingNavigator.SuspendLayout()
        CType(Me.MouseBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MouseLabel
        '
        MouseLabel.AutoSize = True
        MouseLabel.Location = New System.Drawing.Point(107, 103)
        MouseLabel.Name = "MouseLabel"
        MouseLabel.Size = New System.Drawing.Size(42, 13)
        MouseLabel.TabIndex = 1
        MouseLabel.Text = "Mouse:"
        MouseLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Mouse_TypeLabel
        '
        Mouse_TypeLabel.AutoSize = True
        Mouse_TypeLabel.Location = New System.Drawing.Point(80, 139)
        Mouse_TypeLabel.Name = "Mouse_TypeLabel"
        Mouse_TypeLabel.Size = New System.Drawing.Size(69, 13)
        Mouse_TypeLabel.TabIndex = 3
        Mouse_TypeLabel.Text = "Mouse Type:"
        Mouse_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Mouse_ButtonsLabel
        '
        Mouse_ButtonsLabel.AutoSize = True
        Mouse_ButtonsLabel.Location = New System.Drawing.Point(68, 175)
        Mouse_ButtonsLabel.Name = "Mouse_ButtonsLabel"
        Mouse_ButtonsLabel.Size = New System.Drawing.Size(81, 13)
        Mouse_ButtonsLabel.TabIndex = 5
        Mouse_ButtonsLabel.Text = "Mouse Buttons:"
        Mouse_ButtonsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Mouse_PortLabel
        '
        Mouse_PortLabel.AutoSize = True
        Mouse_PortLabel.Location = New System.Drawing.Point(85, 211)
        Mouse_PortLabel.Name = "Mouse_PortLabel"
        Mouse_PortLabel.Size = New System.Drawing.Size(64, 13)
        Mouse_PortLabel.TabIndex = 7
        Mouse_PortLabel.Text = "Mouse Port:"
        Mouse_PortLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MouseBindingNavigator
        '
        Me.MouseBindingNavigator.AddNewItem = Nothing
        Me.MouseBindingNavigator.BindingSource = Me.MouseBindingSource
        Me.MouseBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MouseBindingNavigator.DeleteItem = Nothing
        Me.MouseBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.MouseBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MouseBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MouseBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MouseBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MouseBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MouseBindingNavigator.Name = "MouseBindingNavigator"
        Me.MouseBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MouseBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.MouseBindingNavigator.TabIndex = 0
        Me.MouseBindingNavigator.Text = "BindingNavigator1"
        '
        'MouseBindingSource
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
        'MouseTextBox
        '
        Me.MouseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouseBindingSource, "Mouse", True))
        Me.MouseTextBox.Location = New System.Drawing.Point(155, 100)
        Me.MouseTextBox.Name = "MouseTextBox"
        Me.MouseTextBox.Size = New System.Drawing.Size(326, 20)
        Me.MouseTextBox.TabIndex = 2
        '
        'Mouse_TypeTextBox
        '
        Me.Mouse_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouseBindingSource, "Mouse_Type", True))
        Me.Mouse_TypeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Mouse_TypeTextBox.Name = "Mouse_TypeTextBox"
        Me.Mouse_TypeTextBox.Size = New System.Drawing.Size(197, 20)
        Me.Mouse_TypeTextBox.TabIndex = 4
        '
        'Mouse_ButtonsTextBox
        '
        Me.Mouse_ButtonsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouseBindingSource, "Mouse_Buttons", True))
        Me.Mouse_ButtonsTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Mouse_ButtonsTextBox.Name = "Mouse_ButtonsTextBox"
        Me.Mouse_ButtonsTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mouse_ButtonsTextBox.TabIndex = 6
        '
        'Mouse_PortTextBox
        '
        Me.Mouse_PortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MouseBindingSource, "Mouse_Port", True))
        Me.Mouse_PortTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Mouse_PortTextBox.Name = "Mouse_PortTextBox"
        Me.Mouse_PortTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mouse_PortTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(269, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 20)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Mouse (Pointing Devices)"
        '
        'ucMouse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Mouse_PortLabel)
        Me.Controls.Add(Me.Mouse_PortTextBox)
        Me.Controls.Add(Mouse_ButtonsLabel)
        Me.Controls.Add(Me.Mouse_ButtonsTextBox)
        Me.Controls.Add(Mouse_TypeLabel)
        Me.Controls.Add(Me.Mouse_TypeTextBox)
        Me.Controls.Add(MouseLabel)
        Me.Controls.Add(Me.MouseTextBox)
        Me.Controls.Add(Me.MouseBindingNavigator)
        Me.Name = "ucMouse"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.MouseBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MouseBindingNavigator.ResumeLayout(False)
        Me.MouseBindingNavigator.PerformLayout()
        CType(Me.MouseBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MouseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MouseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_ButtonsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
