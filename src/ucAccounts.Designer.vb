<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAccounts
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
        Dim AccountLabel As System.Windows.Forms.Label
        Dim Account_FullNameLabel As System.Windows.Forms.Label
        Dim Account_DescriptionLabel As System.Windows.Forms.Label
        Dim Account_DisabledLabel As System.Windows.Forms.Label
        Dim Account_LockedOutLabel As System.Windows.Forms.Label
        Dim Account_PwdRequiredLabel As System.Windows.Forms.Label
        Dim Account_PwdChangeableLabel As System.Windows.Forms.Label
        Dim Account_PwdExpiresLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAccounts))
        Me.AccountsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccountTextBox = New System.Windows.Forms.TextBox
        Me.Account_FullNameTextBox = New System.Windows.Forms.TextBox
        Me.Account_DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.Account_DisabledCheckBox = New System.Windows.Forms.CheckBox
        Me.Account_LockedOutCheckBox = New System.Windows.Forms.CheckBox
        Me.Account_PwdRequiredCheckBox = New System.Windows.Forms.CheckBox
        Me.Account_PwdChangeableCheckBox = New System.Windows.Forms.CheckBox
        Me.Account_PwdExpiresCheckBox = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        AccountLabel = New System.Windows.Forms.Label
        Account_FullNameLabel = New System.Windows.Forms.Label
        Account_DescriptionLabel = New System.Windows.Forms.Label
        Account_DisabledLabel = New System.Windows.Forms.Label
        Account_LockedOutLabel = New System.Windows.Forms.Label
        Account_PwdRequiredLabel = New System.Windows.Forms.Label
        Account_PwdChangeableLabel = New System.Windows.Forms.Label
        Account_PwdExpiresLabel = New System.Windows.Forms.Label
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AccountLabel
        '
        AccountLabel.AutoSize = True
        AccountLabel.Location = New System.Drawing.Point(99, 103)
        AccountLabel.Name = "AccountLabel"
        AccountLabel.Size = New System.Drawing.Size(50, 13)
        AccountLabel.TabIndex = 1
        AccountLabel.Text = "Account:"
        AccountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Account_FullNameLabel
        '
        Account_FullNameLabel.AutoSize = True
        Account_FullNameLabel.Location = New System.Drawing.Point(49, 139)
        Account_FullNameLabel.Name = "Account_FullNameLabel"
        Account_FullNameLabel.Size = New System.Drawing.Size(100, 13)
        Account_FullNameLabel.TabIndex = 3
        Account_FullNameLabel.Text = "Account Full Name:"
        Account_FullNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Account_DescriptionLabel
        '
        Account_DescriptionLabel.AutoSize = True
        Account_DescriptionLabel.Location = New System.Drawing.Point(43, 175)
        Account_DescriptionLabel.Name = "Account_DescriptionLabel"
        Account_DescriptionLabel.Size = New System.Drawing.Size(106, 13)
        Account_DescriptionLabel.TabIndex = 5
        Account_DescriptionLabel.Text = "Account Description:"
        Account_DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Account_DisabledLabel
        '
        Account_DisabledLabel.AutoSize = True
        Account_DisabledLabel.Location = New System.Drawing.Point(55, 213)
        Account_DisabledLabel.Name = "Account_DisabledLabel"
        Account_DisabledLabel.Size = New System.Drawing.Size(94, 13)
        Account_DisabledLabel.TabIndex = 7
        Account_DisabledLabel.Text = "Account Disabled:"
        Account_DisabledLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Account_LockedOutLabel
        '
        Account_LockedOutLabel.AutoSize = True
        Account_LockedOutLabel.Location = New System.Drawing.Point(40, 253)
        Account_LockedOutLabel.Name = "Account_LockedOutLabel"
        Account_LockedOutLabel.Size = New System.Drawing.Size(109, 13)
        Account_LockedOutLabel.TabIndex = 9
        Account_LockedOutLabel.Text = "Account Locked Out:"
        Account_LockedOutLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Account_PwdRequiredLabel
        '
        Account_PwdRequiredLabel.AutoSize = True
        Account_PwdRequiredLabel.Location = New System.Drawing.Point(29, 293)
        Account_PwdRequiredLabel.Name = "Account_PwdRequiredLabel"
        Account_PwdRequiredLabel.Size = New System.Drawing.Size(120, 13)
        Account_PwdRequiredLabel.TabIndex = 11
        Account_PwdRequiredLabel.Text = "Account Pwd Required:"
        Account_PwdRequiredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Account_PwdChangeableLabel
        '
        Account_PwdChangeableLabel.AutoSize = True
        Account_PwdChangeableLabel.Location = New System.Drawing.Point(15, 333)
        Account_PwdChangeableLabel.Name = "Account_PwdChangeableLabel"
        Account_PwdChangeableLabel.Size = New System.Drawing.Size(134, 13)
        Account_PwdChangeableLabel.TabIndex = 13
        Account_PwdChangeableLabel.Text = "Account Pwd Changeable:"
        Account_PwdChangeableLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Account_PwdExpiresLabel
        '
        Account_PwdExpiresLabel.AutoSize = True
        Account_PwdExpiresLabel.Location = New System.Drawing.Point(38, 373)
        Account_PwdExpiresLabel.Name = "Account_PwdExpiresLabel"
        Account_PwdExpiresLabel.Size = New System.Drawing.Size(111, 13)
        Account_PwdExpiresLabel.TabIndex = 15
        Account_PwdExpiresLabel.Text = "Account Pwd Expires:"
        Account_PwdExpiresLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AccountsBindingSource
        '
        Me.AccountsBindingSource.DataMember = "Accounts"
        '
        'AccountTextBox
        '
        Me.AccountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "Account", True))
        Me.AccountTextBox.Location = New System.Drawing.Point(155, 100)
        Me.AccountTextBox.Name = "AccountTextBox"
        Me.AccountTextBox.Size = New System.Drawing.Size(185, 20)
        Me.AccountTextBox.TabIndex = 2
        '
        'Account_FullNameTextBox
        '
        Me.Account_FullNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "Account_FullName", True))
        Me.Account_FullNameTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Account_FullNameTextBox.Name = "Account_FullNameTextBox"
        Me.Account_FullNameTextBox.Size = New System.Drawing.Size(273, 20)
        Me.Account_FullNameTextBox.TabIndex = 4
        '
        'Account_DescriptionTextBox
        '
        Me.Account_DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AccountsBindingSource, "Account_Description", True))
        Me.Account_DescriptionTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Account_DescriptionTextBox.Name = "Account_DescriptionTextBox"
        Me.Account_DescriptionTextBox.Size = New System.Drawing.Size(453, 20)
        Me.Account_DescriptionTextBox.TabIndex = 6
        '
        'Account_DisabledCheckBox
        '
        Me.Account_DisabledCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AccountsBindingSource, "Account_Disabled", True))
        Me.Account_DisabledCheckBox.Location = New System.Drawing.Point(155, 208)
        Me.Account_DisabledCheckBox.Name = "Account_DisabledCheckBox"
        Me.Account_DisabledCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Account_DisabledCheckBox.TabIndex = 8
        '
        'Account_LockedOutCheckBox
        '
        Me.Account_LockedOutCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AccountsBindingSource, "Account_LockedOut", True))
        Me.Account_LockedOutCheckBox.Location = New System.Drawing.Point(155, 248)
        Me.Account_LockedOutCheckBox.Name = "Account_LockedOutCheckBox"
        Me.Account_LockedOutCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Account_LockedOutCheckBox.TabIndex = 10
        '
        'Account_PwdRequiredCheckBox
        '
        Me.Account_PwdRequiredCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AccountsBindingSource, "Account_PwdRequired", True))
        Me.Account_PwdRequiredCheckBox.Location = New System.Drawing.Point(155, 288)
        Me.Account_PwdRequiredCheckBox.Name = "Account_PwdRequiredCheckBox"
        Me.Account_PwdRequiredCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Account_PwdRequiredCheckBox.TabIndex = 12
        '
        'Account_PwdChangeableCheckBox
        '
        Me.Account_PwdChangeableCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AccountsBindingSource, "Account_PwdChangeable", True))
        Me.Account_PwdChangeableCheckBox.Location = New System.Drawing.Point(155, 328)
        Me.Account_PwdChangeableCheckBox.Name = "Account_PwdChangeableCheckBox"
        Me.Account_PwdChangeableCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Account_PwdChangeableCheckBox.TabIndex = 14
        '
        'Account_PwdExpiresCheckBox
        '
        Me.Account_PwdExpiresCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AccountsBindingSource, "Account_PwdExpires", True))
        Me.Account_PwdExpiresCheckBox.Location = New System.Drawing.Point(155, 368)
        Me.Account_PwdExpiresCheckBox.Name = "Account_PwdExpiresCheckBox"
        Me.Account_PwdExpiresCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Account_PwdExpiresCheckBox.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(265, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(220, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Local Account Information"
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.BindingSource = Me.AccountsBindingSource
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(768, 25)
        Me.BindingNavigator1.TabIndex = 19
        Me.BindingNavigator1.Text = "BindingNavigator1"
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
        'ucAccounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Account_PwdExpiresLabel)
        Me.Controls.Add(Me.Account_PwdExpiresCheckBox)
        Me.Controls.Add(Account_PwdChangeableLabel)
        Me.Controls.Add(Me.Account_PwdChangeableCheckBox)
        Me.Controls.Add(Account_PwdRequiredLabel)
        Me.Controls.Add(Me.Account_PwdRequiredCheckBox)
        Me.Controls.Add(Account_LockedOutLabel)
        Me.Controls.Add(Me.Account_LockedOutCheckBox)
        Me.Controls.Add(Account_DisabledLabel)
        Me.Controls.Add(Me.Account_DisabledCheckBox)
        Me.Controls.Add(Account_DescriptionLabel)
        Me.Controls.Add(Me.Account_DescriptionTextBox)
        Me.Controls.Add(Account_FullNameLabel)
        Me.Controls.Add(Me.Account_FullNameTextBox)
        Me.Controls.Add(AccountLabel)
        Me.Controls.Add(Me.AccountTextBox)
        Me.Name = "ucAccounts"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.AccountsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AccountsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Account_FullNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Account_DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Account_DisabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Account_LockedOutCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Account_PwdRequiredCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Account_PwdChangeableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Account_PwdExpiresCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator

End Class
