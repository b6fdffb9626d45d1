<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAdmins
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
        Dim Admin_UserIDLabel As System.Windows.Forms.Label
        Dim Admin_AcctTypeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAdmins))
        Me.AdminsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdminsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Admin_UserIDTextBox = New System.Windows.Forms.TextBox
        Me.Admin_AcctTypeTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Admin_UserIDLabel = New System.Windows.Forms.Label
        Admin_AcctTypeLabel = New System.Windows.Forms.Label
        CType(Me.AdminsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdminsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdminsBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Admin_UserIDLabel
        '
        Admin_UserIDLabel.AutoSize = True
        Admin_UserIDLabel.Location = New System.Drawing.Point(71, 103)
        Admin_UserIDLabel.Name = "Admin_UserIDLabel"
        Admin_UserIDLabel.Size = New System.Drawing.Size(78, 13)
        Admin_UserIDLabel.TabIndex = 1
        Admin_UserIDLabel.Text = "Admin User ID:"
        Admin_UserIDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Admin_AcctTypeLabel
        '
        Admin_AcctTypeLabel.AutoSize = True
        Admin_AcctTypeLabel.Location = New System.Drawing.Point(58, 139)
        Admin_AcctTypeLabel.Name = "Admin_AcctTypeLabel"
        Admin_AcctTypeLabel.Size = New System.Drawing.Size(91, 13)
        Admin_AcctTypeLabel.TabIndex = 3
        Admin_AcctTypeLabel.Text = "Admin Acct Type:"
        Admin_AcctTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AdminsBindingNavigator
        '
        Me.AdminsBindingNavigator.AddNewItem = Nothing
        Me.AdminsBindingNavigator.BindingSource = Me.AdminsBindingSource
        Me.AdminsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.AdminsBindingNavigator.DeleteItem = Nothing
        Me.AdminsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.AdminsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.AdminsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.AdminsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.AdminsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.AdminsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.AdminsBindingNavigator.Name = "AdminsBindingNavigator"
        Me.AdminsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.AdminsBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.AdminsBindingNavigator.TabIndex = 0
        Me.AdminsBindingNavigator.Text = "BindingNavigator1"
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
        'Admin_UserIDTextBox
        '
        Me.Admin_UserIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdminsBindingSource, "Admin_UserID", True))
        Me.Admin_UserIDTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Admin_UserIDTextBox.Name = "Admin_UserIDTextBox"
        Me.Admin_UserIDTextBox.Size = New System.Drawing.Size(219, 20)
        Me.Admin_UserIDTextBox.TabIndex = 2
        '
        'Admin_AcctTypeTextBox
        '
        Me.Admin_AcctTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdminsBindingSource, "Admin_AcctType", True))
        Me.Admin_AcctTypeTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Admin_AcctTypeTextBox.Name = "Admin_AcctTypeTextBox"
        Me.Admin_AcctTypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Admin_AcctTypeTextBox.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(236, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 20)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Members of Administrators Group"
        '
        'ucAdmins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Admin_AcctTypeLabel)
        Me.Controls.Add(Me.Admin_AcctTypeTextBox)
        Me.Controls.Add(Admin_UserIDLabel)
        Me.Controls.Add(Me.Admin_UserIDTextBox)
        Me.Controls.Add(Me.AdminsBindingNavigator)
        Me.Name = "ucAdmins"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.AdminsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdminsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdminsBindingNavigator.ResumeLayout(False)
        Me.AdminsBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AdminsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdminsBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Admin_UserIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Admin_AcctTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
