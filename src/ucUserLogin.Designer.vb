<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUserLogin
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
        Dim UserIDLabel As System.Windows.Forms.Label
        Dim AcctDomainLabel As System.Windows.Forms.Label
        Dim AcctNameLabel As System.Windows.Forms.Label
        Dim ResourceDomainLabel As System.Windows.Forms.Label
        Dim PCNameLabel As System.Windows.Forms.Label
        Dim LoginTimeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucUserLogin))
        Me.UserLoginBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.UserLoginBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.UserIDTextBox = New System.Windows.Forms.TextBox
        Me.AcctDomainTextBox = New System.Windows.Forms.TextBox
        Me.AcctNameTextBox = New System.Windows.Forms.TextBox
        Me.ResourceDomainTextBox = New System.Windows.Forms.TextBox
        Me.PCNameTextBox = New System.Windows.Forms.TextBox
        Me.LoginTimeTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        UserIDLabel = New System.Windows.Forms.Label
        AcctDomainLabel = New System.Windows.Forms.Label
        AcctNameLabel = New System.Windows.Forms.Label
        ResourceDomainLabel = New System.Windows.Forms.Label
        PCNameLabel = New System.Windows.Forms.Label
        LoginTimeLabel = New System.Windows.Forms.Label
        CType(Me.UserLoginBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UserLoginBindingNavigator.SuspendLayout()
        CType(Me.UserLoginBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UserIDLabel
        '
        UserIDLabel.AutoSize = True
        UserIDLabel.Location = New System.Drawing.Point(103, 103)
        UserIDLabel.Name = "UserIDLabel"
        UserIDLabel.Size = New System.Drawing.Size(46, 13)
        UserIDLabel.TabIndex = 1
        UserIDLabel.Text = "User ID:"
        UserIDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AcctDomainLabel
        '
        AcctDomainLabel.AutoSize = True
        AcctDomainLabel.Location = New System.Drawing.Point(78, 175)
        AcctDomainLabel.Name = "AcctDomainLabel"
        AcctDomainLabel.Size = New System.Drawing.Size(71, 13)
        AcctDomainLabel.TabIndex = 3
        AcctDomainLabel.Text = "Acct Domain:"
        AcctDomainLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AcctNameLabel
        '
        AcctNameLabel.AutoSize = True
        AcctNameLabel.Location = New System.Drawing.Point(86, 211)
        AcctNameLabel.Name = "AcctNameLabel"
        AcctNameLabel.Size = New System.Drawing.Size(63, 13)
        AcctNameLabel.TabIndex = 5
        AcctNameLabel.Text = "Acct Name:"
        AcctNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ResourceDomainLabel
        '
        ResourceDomainLabel.AutoSize = True
        ResourceDomainLabel.Location = New System.Drawing.Point(54, 247)
        ResourceDomainLabel.Name = "ResourceDomainLabel"
        ResourceDomainLabel.Size = New System.Drawing.Size(95, 13)
        ResourceDomainLabel.TabIndex = 7
        ResourceDomainLabel.Text = "Resource Domain:"
        ResourceDomainLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCNameLabel
        '
        PCNameLabel.AutoSize = True
        PCNameLabel.Location = New System.Drawing.Point(97, 283)
        PCNameLabel.Name = "PCNameLabel"
        PCNameLabel.Size = New System.Drawing.Size(52, 13)
        PCNameLabel.TabIndex = 9
        PCNameLabel.Text = "PCName:"
        PCNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LoginTimeLabel
        '
        LoginTimeLabel.AutoSize = True
        LoginTimeLabel.Location = New System.Drawing.Point(87, 139)
        LoginTimeLabel.Name = "LoginTimeLabel"
        LoginTimeLabel.Size = New System.Drawing.Size(62, 13)
        LoginTimeLabel.TabIndex = 11
        LoginTimeLabel.Text = "Login Time:"
        '
        'UserLoginBindingNavigator
        '
        Me.UserLoginBindingNavigator.AddNewItem = Nothing
        Me.UserLoginBindingNavigator.BindingSource = Me.UserLoginBindingSource
        Me.UserLoginBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.UserLoginBindingNavigator.DeleteItem = Nothing
        Me.UserLoginBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.UserLoginBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.UserLoginBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.UserLoginBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.UserLoginBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.UserLoginBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.UserLoginBindingNavigator.Name = "UserLoginBindingNavigator"
        Me.UserLoginBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.UserLoginBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.UserLoginBindingNavigator.TabIndex = 0
        Me.UserLoginBindingNavigator.Text = "BindingNavigator1"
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
        'UserIDTextBox
        '
        Me.UserIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserLoginBindingSource, "UserID", True))
        Me.UserIDTextBox.Location = New System.Drawing.Point(155, 100)
        Me.UserIDTextBox.Name = "UserIDTextBox"
        Me.UserIDTextBox.Size = New System.Drawing.Size(308, 20)
        Me.UserIDTextBox.TabIndex = 2
        '
        'AcctDomainTextBox
        '
        Me.AcctDomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserLoginBindingSource, "AcctDomain", True))
        Me.AcctDomainTextBox.Location = New System.Drawing.Point(155, 172)
        Me.AcctDomainTextBox.Name = "AcctDomainTextBox"
        Me.AcctDomainTextBox.Size = New System.Drawing.Size(196, 20)
        Me.AcctDomainTextBox.TabIndex = 4
        '
        'AcctNameTextBox
        '
        Me.AcctNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserLoginBindingSource, "AcctName", True))
        Me.AcctNameTextBox.Location = New System.Drawing.Point(155, 208)
        Me.AcctNameTextBox.Name = "AcctNameTextBox"
        Me.AcctNameTextBox.Size = New System.Drawing.Size(196, 20)
        Me.AcctNameTextBox.TabIndex = 6
        '
        'ResourceDomainTextBox
        '
        Me.ResourceDomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserLoginBindingSource, "ResourceDomain", True))
        Me.ResourceDomainTextBox.Location = New System.Drawing.Point(155, 244)
        Me.ResourceDomainTextBox.Name = "ResourceDomainTextBox"
        Me.ResourceDomainTextBox.Size = New System.Drawing.Size(196, 20)
        Me.ResourceDomainTextBox.TabIndex = 8
        '
        'PCNameTextBox
        '
        Me.PCNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserLoginBindingSource, "PCName", True))
        Me.PCNameTextBox.Location = New System.Drawing.Point(155, 280)
        Me.PCNameTextBox.Name = "PCNameTextBox"
        Me.PCNameTextBox.Size = New System.Drawing.Size(196, 20)
        Me.PCNameTextBox.TabIndex = 10
        '
        'LoginTimeTextBox
        '
        Me.LoginTimeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.UserLoginBindingSource, "LoginTime", True))
        Me.LoginTimeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.LoginTimeTextBox.Name = "LoginTimeTextBox"
        Me.LoginTimeTextBox.Size = New System.Drawing.Size(138, 20)
        Me.LoginTimeTextBox.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(297, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(157, 20)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "User Login History"
        '
        'ucUserLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(LoginTimeLabel)
        Me.Controls.Add(Me.LoginTimeTextBox)
        Me.Controls.Add(PCNameLabel)
        Me.Controls.Add(Me.PCNameTextBox)
        Me.Controls.Add(ResourceDomainLabel)
        Me.Controls.Add(Me.ResourceDomainTextBox)
        Me.Controls.Add(AcctNameLabel)
        Me.Controls.Add(Me.AcctNameTextBox)
        Me.Controls.Add(AcctDomainLabel)
        Me.Controls.Add(Me.AcctDomainTextBox)
        Me.Controls.Add(UserIDLabel)
        Me.Controls.Add(Me.UserIDTextBox)
        Me.Controls.Add(Me.UserLoginBindingNavigator)
        Me.Name = "ucUserLogin"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.UserLoginBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UserLoginBindingNavigator.ResumeLayout(False)
        Me.UserLoginBindingNavigator.PerformLayout()
        CType(Me.UserLoginBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UserLoginBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UserLoginBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UserIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AcctDomainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AcctNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ResourceDomainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PCNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoginTimeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
