<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucProfiles
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim ProfileLabel As System.Windows.Forms.Label
        Dim ProfilePathLabel As System.Windows.Forms.Label
        Dim ProfileOwnerLabel As System.Windows.Forms.Label
        Dim ProfileIsAdminLabel As System.Windows.Forms.Label
        Dim ProfileLastLoadLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucProfiles))
        Me.ProfilesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProfilesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ProfileTextBox = New System.Windows.Forms.TextBox
        Me.Profile_PathTextBox = New System.Windows.Forms.TextBox
        Me.Profile_OwnerTextBox = New System.Windows.Forms.TextBox
        Me.Profile_IsAdminCheckBox = New System.Windows.Forms.CheckBox
        Me.Profile_LastLoadTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        ProfileLabel = New System.Windows.Forms.Label
        ProfilePathLabel = New System.Windows.Forms.Label
        ProfileOwnerLabel = New System.Windows.Forms.Label
        ProfileIsAdminLabel = New System.Windows.Forms.Label
        ProfileLastLoadLabel = New System.Windows.Forms.Label
        CType(Me.ProfilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProfilesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProfilesBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProfileLabel
        '
        ProfileLabel.AutoSize = True
        ProfileLabel.Location = New System.Drawing.Point(110, 103)
        ProfileLabel.Name = "ProfileLabel"
        ProfileLabel.Size = New System.Drawing.Size(39, 13)
        ProfileLabel.TabIndex = 1
        ProfileLabel.Text = "Profile:"
        ProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProfilePathLabel
        '
        ProfilePathLabel.AutoSize = True
        ProfilePathLabel.Location = New System.Drawing.Point(85, 139)
        ProfilePathLabel.Name = "Profile_PathLabel"
        ProfilePathLabel.Size = New System.Drawing.Size(64, 13)
        ProfilePathLabel.TabIndex = 3
        ProfilePathLabel.Text = "Profile Path:"
        ProfilePathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProfileOwnerLabel
        '
        ProfileOwnerLabel.AutoSize = True
        ProfileOwnerLabel.Location = New System.Drawing.Point(76, 175)
        ProfileOwnerLabel.Name = "Profile_OwnerLabel"
        ProfileOwnerLabel.Size = New System.Drawing.Size(73, 13)
        ProfileOwnerLabel.TabIndex = 5
        ProfileOwnerLabel.Text = "Profile Owner:"
        ProfileOwnerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProfileIsAdminLabel
        '
        ProfileIsAdminLabel.AutoSize = True
        ProfileIsAdminLabel.Location = New System.Drawing.Point(67, 213)
        ProfileIsAdminLabel.Name = "Profile_IsAdminLabel"
        ProfileIsAdminLabel.Size = New System.Drawing.Size(82, 13)
        ProfileIsAdminLabel.TabIndex = 7
        ProfileIsAdminLabel.Text = "Profile Is Admin:"
        ProfileIsAdminLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProfileLastLoadLabel
        '
        ProfileLastLoadLabel.AutoSize = True
        ProfileLastLoadLabel.Location = New System.Drawing.Point(60, 251)
        ProfileLastLoadLabel.Name = "Profile_LastLoadLabel"
        ProfileLastLoadLabel.Size = New System.Drawing.Size(89, 13)
        ProfileLastLoadLabel.TabIndex = 9
        ProfileLastLoadLabel.Text = "Profile Last Load:"
        ProfileLastLoadLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProfilesBindingNavigator
        '
        Me.ProfilesBindingNavigator.AddNewItem = Nothing
        Me.ProfilesBindingNavigator.BindingSource = Me.ProfilesBindingSource
        Me.ProfilesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ProfilesBindingNavigator.DeleteItem = Nothing
        Me.ProfilesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.ProfilesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.ProfilesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ProfilesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ProfilesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ProfilesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ProfilesBindingNavigator.Name = "ProfilesBindingNavigator"
        Me.ProfilesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ProfilesBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.ProfilesBindingNavigator.TabIndex = 0
        Me.ProfilesBindingNavigator.Text = "BindingNavigator1"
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
        'ProfileTextBox
        '
        Me.ProfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfilesBindingSource, "Profile", True))
        Me.ProfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ProfileTextBox.Name = "ProfileTextBox"
        Me.ProfileTextBox.Size = New System.Drawing.Size(207, 20)
        Me.ProfileTextBox.TabIndex = 2
        '
        'Profile_PathTextBox
        '
        Me.Profile_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Profile_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfilesBindingSource, "Profile_Path", True))
        Me.Profile_PathTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Profile_PathTextBox.Name = "Profile_PathTextBox"
        Me.Profile_PathTextBox.Size = New System.Drawing.Size(584, 20)
        Me.Profile_PathTextBox.TabIndex = 4
        '
        'Profile_OwnerTextBox
        '
        Me.Profile_OwnerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfilesBindingSource, "Profile_Owner", True))
        Me.Profile_OwnerTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Profile_OwnerTextBox.Name = "Profile_OwnerTextBox"
        Me.Profile_OwnerTextBox.Size = New System.Drawing.Size(281, 20)
        Me.Profile_OwnerTextBox.TabIndex = 6
        '
        'Profile_IsAdminCheckBox
        '
        Me.Profile_IsAdminCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ProfilesBindingSource, "Profile_IsAdmin", True))
        Me.Profile_IsAdminCheckBox.Location = New System.Drawing.Point(155, 208)
        Me.Profile_IsAdminCheckBox.Name = "Profile_IsAdminCheckBox"
        Me.Profile_IsAdminCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Profile_IsAdminCheckBox.TabIndex = 8
        '
        'Profile_LastLoadTextBox
        '
        Me.Profile_LastLoadTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ProfilesBindingSource, "Profile_LastLoad", True))
        Me.Profile_LastLoadTextBox.Location = New System.Drawing.Point(155, 248)
        Me.Profile_LastLoadTextBox.Name = "Profile_LastLoadTextBox"
        Me.Profile_LastLoadTextBox.Size = New System.Drawing.Size(207, 20)
        Me.Profile_LastLoadTextBox.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(281, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "User's Profile Settings"
        '
        'ucProfiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(ProfileLastLoadLabel)
        Me.Controls.Add(Me.Profile_LastLoadTextBox)
        Me.Controls.Add(ProfileIsAdminLabel)
        Me.Controls.Add(Me.Profile_IsAdminCheckBox)
        Me.Controls.Add(ProfileOwnerLabel)
        Me.Controls.Add(Me.Profile_OwnerTextBox)
        Me.Controls.Add(ProfilePathLabel)
        Me.Controls.Add(Me.Profile_PathTextBox)
        Me.Controls.Add(ProfileLabel)
        Me.Controls.Add(Me.ProfileTextBox)
        Me.Controls.Add(Me.ProfilesBindingNavigator)
        Me.Name = "ucProfiles"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.ProfilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProfilesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProfilesBindingNavigator.ResumeLayout(False)
        Me.ProfilesBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProfilesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProfilesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProfileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Profile_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Profile_OwnerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Profile_IsAdminCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Profile_LastLoadTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
