<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucStartup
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
        Dim ID_ProfileLabel As System.Windows.Forms.Label
        Dim Startup_LocationLabel As System.Windows.Forms.Label
        Dim Startup_NameLabel As System.Windows.Forms.Label
        Dim Startup_PathLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucStartup))
        Me.StartupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StartupBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ID_ProfileTextBox = New System.Windows.Forms.TextBox
        Me.Startup_LocationTextBox = New System.Windows.Forms.TextBox
        Me.Startup_NameTextBox = New System.Windows.Forms.TextBox
        Me.Startup_PathTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        ID_ProfileLabel = New System.Windows.Forms.Label
        Startup_LocationLabel = New System.Windows.Forms.Label
        Startup_NameLabel = New System.Windows.Forms.Label
        Startup_PathLabel = New System.Windows.Forms.Label
        CType(Me.StartupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartupBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StartupBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ID_ProfileLabel
        '
        ID_ProfileLabel.AutoSize = True
        ID_ProfileLabel.Location = New System.Drawing.Point(96, 103)
        ID_ProfileLabel.Name = "ID_ProfileLabel"
        ID_ProfileLabel.Size = New System.Drawing.Size(53, 13)
        ID_ProfileLabel.TabIndex = 1
        ID_ProfileLabel.Text = "ID Profile:"
        '
        'Startup_LocationLabel
        '
        Startup_LocationLabel.AutoSize = True
        Startup_LocationLabel.Location = New System.Drawing.Point(61, 139)
        Startup_LocationLabel.Name = "Startup_LocationLabel"
        Startup_LocationLabel.Size = New System.Drawing.Size(88, 13)
        Startup_LocationLabel.TabIndex = 5
        Startup_LocationLabel.Text = "Startup Location:"
        '
        'Startup_NameLabel
        '
        Startup_NameLabel.AutoSize = True
        Startup_NameLabel.Location = New System.Drawing.Point(74, 175)
        Startup_NameLabel.Name = "Startup_NameLabel"
        Startup_NameLabel.Size = New System.Drawing.Size(75, 13)
        Startup_NameLabel.TabIndex = 7
        Startup_NameLabel.Text = "Startup Name:"
        '
        'Startup_PathLabel
        '
        Startup_PathLabel.AutoSize = True
        Startup_PathLabel.Location = New System.Drawing.Point(80, 211)
        Startup_PathLabel.Name = "Startup_PathLabel"
        Startup_PathLabel.Size = New System.Drawing.Size(69, 13)
        Startup_PathLabel.TabIndex = 9
        Startup_PathLabel.Text = "Startup Path:"
        '
        'StartupBindingSource
        '
        '
        'StartupBindingNavigator
        '
        Me.StartupBindingNavigator.AddNewItem = Nothing
        Me.StartupBindingNavigator.BindingSource = Me.StartupBindingSource
        Me.StartupBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.StartupBindingNavigator.DeleteItem = Nothing
        Me.StartupBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.StartupBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.StartupBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.StartupBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.StartupBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.StartupBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.StartupBindingNavigator.Name = "StartupBindingNavigator"
        Me.StartupBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.StartupBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.StartupBindingNavigator.TabIndex = 0
        Me.StartupBindingNavigator.Text = "BindingNavigator1"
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
        'ID_ProfileTextBox
        '
        Me.ID_ProfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StartupBindingSource, "ID_Profile", True))
        Me.ID_ProfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ID_ProfileTextBox.Name = "ID_ProfileTextBox"
        Me.ID_ProfileTextBox.Size = New System.Drawing.Size(169, 20)
        Me.ID_ProfileTextBox.TabIndex = 2
        '
        'Startup_LocationTextBox
        '
        Me.Startup_LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StartupBindingSource, "Startup_Location", True))
        Me.Startup_LocationTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Startup_LocationTextBox.Name = "Startup_LocationTextBox"
        Me.Startup_LocationTextBox.Size = New System.Drawing.Size(169, 20)
        Me.Startup_LocationTextBox.TabIndex = 6
        '
        'Startup_NameTextBox
        '
        Me.Startup_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StartupBindingSource, "Startup_Name", True))
        Me.Startup_NameTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Startup_NameTextBox.Name = "Startup_NameTextBox"
        Me.Startup_NameTextBox.Size = New System.Drawing.Size(251, 20)
        Me.Startup_NameTextBox.TabIndex = 8
        '
        'Startup_PathTextBox
        '
        Me.Startup_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Startup_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.StartupBindingSource, "Startup_Path", True))
        Me.Startup_PathTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Startup_PathTextBox.Name = "Startup_PathTextBox"
        Me.Startup_PathTextBox.Size = New System.Drawing.Size(579, 20)
        Me.Startup_PathTextBox.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(272, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "User's Startup Programs"
        '
        'ucStartup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Startup_PathLabel)
        Me.Controls.Add(Me.Startup_PathTextBox)
        Me.Controls.Add(Startup_NameLabel)
        Me.Controls.Add(Me.Startup_NameTextBox)
        Me.Controls.Add(Startup_LocationLabel)
        Me.Controls.Add(Me.Startup_LocationTextBox)
        Me.Controls.Add(ID_ProfileLabel)
        Me.Controls.Add(Me.ID_ProfileTextBox)
        Me.Controls.Add(Me.StartupBindingNavigator)
        Me.Name = "ucStartup"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.StartupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartupBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StartupBindingNavigator.ResumeLayout(False)
        Me.StartupBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StartupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StartupBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ID_ProfileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Startup_LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Startup_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Startup_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
