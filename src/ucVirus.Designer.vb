<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVirus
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
        Dim Virus_NameLabel As System.Windows.Forms.Label
        Dim Virus_DateLabel As System.Windows.Forms.Label
        Dim Virus_UserLabel As System.Windows.Forms.Label
        Dim Virus_LocationLabel As System.Windows.Forms.Label
        Dim Virus_ActionLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucVirus))
        Me.VirusBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VirusBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Virus_NameTextBox = New System.Windows.Forms.TextBox
        Me.Virus_DateTextBox = New System.Windows.Forms.TextBox
        Me.Virus_UserTextBox = New System.Windows.Forms.TextBox
        Me.Virus_LocationTextBox = New System.Windows.Forms.TextBox
        Me.Virus_ActionTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Virus_NameLabel = New System.Windows.Forms.Label
        Virus_DateLabel = New System.Windows.Forms.Label
        Virus_UserLabel = New System.Windows.Forms.Label
        Virus_LocationLabel = New System.Windows.Forms.Label
        Virus_ActionLabel = New System.Windows.Forms.Label
        CType(Me.VirusBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VirusBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VirusBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Virus_NameLabel
        '
        Virus_NameLabel.AutoSize = True
        Virus_NameLabel.Location = New System.Drawing.Point(85, 103)
        Virus_NameLabel.Name = "Virus_NameLabel"
        Virus_NameLabel.Size = New System.Drawing.Size(64, 13)
        Virus_NameLabel.TabIndex = 1
        Virus_NameLabel.Text = "Virus Name:"
        '
        'Virus_DateLabel
        '
        Virus_DateLabel.AutoSize = True
        Virus_DateLabel.Location = New System.Drawing.Point(90, 139)
        Virus_DateLabel.Name = "Virus_DateLabel"
        Virus_DateLabel.Size = New System.Drawing.Size(59, 13)
        Virus_DateLabel.TabIndex = 3
        Virus_DateLabel.Text = "Virus Date:"
        '
        'Virus_UserLabel
        '
        Virus_UserLabel.AutoSize = True
        Virus_UserLabel.Location = New System.Drawing.Point(91, 175)
        Virus_UserLabel.Name = "Virus_UserLabel"
        Virus_UserLabel.Size = New System.Drawing.Size(58, 13)
        Virus_UserLabel.TabIndex = 5
        Virus_UserLabel.Text = "Virus User:"
        '
        'Virus_LocationLabel
        '
        Virus_LocationLabel.AutoSize = True
        Virus_LocationLabel.Location = New System.Drawing.Point(72, 211)
        Virus_LocationLabel.Name = "Virus_LocationLabel"
        Virus_LocationLabel.Size = New System.Drawing.Size(77, 13)
        Virus_LocationLabel.TabIndex = 7
        Virus_LocationLabel.Text = "Virus Location:"
        '
        'Virus_ActionLabel
        '
        Virus_ActionLabel.AutoSize = True
        Virus_ActionLabel.Location = New System.Drawing.Point(83, 267)
        Virus_ActionLabel.Name = "Virus_ActionLabel"
        Virus_ActionLabel.Size = New System.Drawing.Size(66, 13)
        Virus_ActionLabel.TabIndex = 9
        Virus_ActionLabel.Text = "Virus Action:"
        '
        'VirusBindingNavigator
        '
        Me.VirusBindingNavigator.AddNewItem = Nothing
        Me.VirusBindingNavigator.BindingSource = Me.VirusBindingSource
        Me.VirusBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VirusBindingNavigator.DeleteItem = Nothing
        Me.VirusBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.VirusBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VirusBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VirusBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VirusBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VirusBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VirusBindingNavigator.Name = "VirusBindingNavigator"
        Me.VirusBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VirusBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.VirusBindingNavigator.TabIndex = 0
        Me.VirusBindingNavigator.Text = "BindingNavigator1"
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
        'Virus_NameTextBox
        '
        Me.Virus_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VirusBindingSource, "Virus_Name", True))
        Me.Virus_NameTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Virus_NameTextBox.Name = "Virus_NameTextBox"
        Me.Virus_NameTextBox.Size = New System.Drawing.Size(254, 20)
        Me.Virus_NameTextBox.TabIndex = 2
        '
        'Virus_DateTextBox
        '
        Me.Virus_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VirusBindingSource, "Virus_Date", True))
        Me.Virus_DateTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Virus_DateTextBox.Name = "Virus_DateTextBox"
        Me.Virus_DateTextBox.Size = New System.Drawing.Size(153, 20)
        Me.Virus_DateTextBox.TabIndex = 4
        '
        'Virus_UserTextBox
        '
        Me.Virus_UserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VirusBindingSource, "Virus_User", True))
        Me.Virus_UserTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Virus_UserTextBox.Name = "Virus_UserTextBox"
        Me.Virus_UserTextBox.Size = New System.Drawing.Size(254, 20)
        Me.Virus_UserTextBox.TabIndex = 6
        '
        'Virus_LocationTextBox
        '
        Me.Virus_LocationTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Virus_LocationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VirusBindingSource, "Virus_Location", True))
        Me.Virus_LocationTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Virus_LocationTextBox.Multiline = True
        Me.Virus_LocationTextBox.Name = "Virus_LocationTextBox"
        Me.Virus_LocationTextBox.Size = New System.Drawing.Size(583, 41)
        Me.Virus_LocationTextBox.TabIndex = 8
        '
        'Virus_ActionTextBox
        '
        Me.Virus_ActionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VirusBindingSource, "Virus_Action", True))
        Me.Virus_ActionTextBox.Location = New System.Drawing.Point(155, 264)
        Me.Virus_ActionTextBox.Name = "Virus_ActionTextBox"
        Me.Virus_ActionTextBox.Size = New System.Drawing.Size(254, 20)
        Me.Virus_ActionTextBox.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(302, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 20)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Virus Activity Log"
        '
        'ucVirus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Virus_ActionLabel)
        Me.Controls.Add(Me.Virus_ActionTextBox)
        Me.Controls.Add(Virus_LocationLabel)
        Me.Controls.Add(Me.Virus_LocationTextBox)
        Me.Controls.Add(Virus_UserLabel)
        Me.Controls.Add(Me.Virus_UserTextBox)
        Me.Controls.Add(Virus_DateLabel)
        Me.Controls.Add(Me.Virus_DateTextBox)
        Me.Controls.Add(Virus_NameLabel)
        Me.Controls.Add(Me.Virus_NameTextBox)
        Me.Controls.Add(Me.VirusBindingNavigator)
        Me.Name = "ucVirus"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.VirusBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VirusBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VirusBindingNavigator.ResumeLayout(False)
        Me.VirusBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VirusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VirusBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Virus_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Virus_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Virus_UserTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Virus_LocationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Virus_ActionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
