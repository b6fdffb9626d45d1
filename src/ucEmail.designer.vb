<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucEmail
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
        Dim Email_ProfileNameLabel As System.Windows.Forms.Label
        Dim Email_PST_PathLabel As System.Windows.Forms.Label
        Dim Email_PST_SizeLabel As System.Windows.Forms.Label
        Dim Email_CachedModeLabel As System.Windows.Forms.Label
        Dim Email_ExchangeServerLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucEmail))
        Me.EmailBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.EmailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ID_ProfileTextBox = New System.Windows.Forms.TextBox()
        Me.Email_ProfileNameTextBox = New System.Windows.Forms.TextBox()
        Me.Email_PST_PathTextBox = New System.Windows.Forms.TextBox()
        Me.Email_PST_SizeTextBox = New System.Windows.Forms.TextBox()
        Me.Email_CachedModeCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Email_ExchangeServerTextBox = New System.Windows.Forms.TextBox()
        ID_ProfileLabel = New System.Windows.Forms.Label()
        Email_ProfileNameLabel = New System.Windows.Forms.Label()
        Email_PST_PathLabel = New System.Windows.Forms.Label()
        Email_PST_SizeLabel = New System.Windows.Forms.Label()
        Email_CachedModeLabel = New System.Windows.Forms.Label()
        Email_ExchangeServerLabel = New System.Windows.Forms.Label()
        CType(Me.EmailBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EmailBindingNavigator.SuspendLayout()
        CType(Me.EmailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'ID_ProfileLabel
        ID_ProfileLabel.AutoSize = True
        ID_ProfileLabel.Location = New System.Drawing.Point(96, 103)
        ID_ProfileLabel.Name = "ID_ProfileLabel"
        ID_ProfileLabel.Size = New System.Drawing.Size(53, 13)
        ID_ProfileLabel.TabIndex = 1
        ID_ProfileLabel.Text = "ID Profile:"
        ID_ProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Email_ProfileNameLabel
        Email_ProfileNameLabel.AutoSize = True
        Email_ProfileNameLabel.Location = New System.Drawing.Point(51, 138)
        Email_ProfileNameLabel.Name = "Email_ProfileNameLabel"
        Email_ProfileNameLabel.Size = New System.Drawing.Size(98, 13)
        Email_ProfileNameLabel.TabIndex = 5
        Email_ProfileNameLabel.Text = "Email Profile Name:"
        Email_ProfileNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Email_PST_PathLabel
        Email_PST_PathLabel.AutoSize = True
        Email_PST_PathLabel.Location = New System.Drawing.Point(65, 174)
        Email_PST_PathLabel.Name = "Email_PST_PathLabel"
        Email_PST_PathLabel.Size = New System.Drawing.Size(84, 13)
        Email_PST_PathLabel.TabIndex = 7
        Email_PST_PathLabel.Text = "Email PST Path:"
        Email_PST_PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Email_PST_SizeLabel
        Email_PST_SizeLabel.AutoSize = True
        Email_PST_SizeLabel.Location = New System.Drawing.Point(67, 210)
        Email_PST_SizeLabel.Name = "Email_PST_SizeLabel"
        Email_PST_SizeLabel.Size = New System.Drawing.Size(82, 13)
        Email_PST_SizeLabel.TabIndex = 9
        Email_PST_SizeLabel.Text = "Email PST Size:"
        Email_PST_SizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Email_CachedModeLabel
        Email_CachedModeLabel.AutoSize = True
        Email_CachedModeLabel.Location = New System.Drawing.Point(44, 277)
        Email_CachedModeLabel.Name = "Email_CachedModeLabel"
        Email_CachedModeLabel.Size = New System.Drawing.Size(105, 13)
        Email_CachedModeLabel.TabIndex = 11
        Email_CachedModeLabel.Text = "Email Cached Mode:"
        Email_CachedModeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Email_ExchangeServerLabel
        Email_ExchangeServerLabel.AutoSize = True
        Email_ExchangeServerLabel.Location = New System.Drawing.Point(57, 244)
        Email_ExchangeServerLabel.Name = "Email_ExchangeServerLabel"
        Email_ExchangeServerLabel.Size = New System.Drawing.Size(92, 13)
        Email_ExchangeServerLabel.TabIndex = 15
        Email_ExchangeServerLabel.Text = "Exchange Server:"
        Email_ExchangeServerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'EmailBindingNavigator
        Me.EmailBindingNavigator.AddNewItem = Nothing
        Me.EmailBindingNavigator.BindingSource = Me.EmailBindingSource
        Me.EmailBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.EmailBindingNavigator.DeleteItem = Nothing
        Me.EmailBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.EmailBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.EmailBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.EmailBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.EmailBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.EmailBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.EmailBindingNavigator.Name = "EmailBindingNavigator"
        Me.EmailBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.EmailBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.EmailBindingNavigator.TabIndex = 0
        Me.EmailBindingNavigator.Text = "BindingNavigator1"
        'BindingNavigatorCountItem
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        'BindingNavigatorMoveFirstItem
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        'BindingNavigatorMovePreviousItem
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        'BindingNavigatorSeparator
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorPositionItem
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        'BindingNavigatorSeparator1
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        'BindingNavigatorMoveNextItem
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        'BindingNavigatorMoveLastItem
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        'BindingNavigatorSeparator2
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        'ID_ProfileTextBox
        Me.ID_ProfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailBindingSource, "ID_Profile", True))
        Me.ID_ProfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ID_ProfileTextBox.Name = "ID_ProfileTextBox"
        Me.ID_ProfileTextBox.Size = New System.Drawing.Size(219, 20)
        Me.ID_ProfileTextBox.TabIndex = 2
        'Email_ProfileNameTextBox
        Me.Email_ProfileNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailBindingSource, "Email_ProfileName", True))
        Me.Email_ProfileNameTextBox.Location = New System.Drawing.Point(155, 135)
        Me.Email_ProfileNameTextBox.Name = "Email_ProfileNameTextBox"
        Me.Email_ProfileNameTextBox.Size = New System.Drawing.Size(219, 20)
        Me.Email_ProfileNameTextBox.TabIndex = 6
        'Email_PST_PathTextBox
        Me.Email_PST_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Email_PST_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailBindingSource, "Email_PST_Path", True))
        Me.Email_PST_PathTextBox.Location = New System.Drawing.Point(155, 171)
        Me.Email_PST_PathTextBox.Name = "Email_PST_PathTextBox"
        Me.Email_PST_PathTextBox.Size = New System.Drawing.Size(576, 20)
        Me.Email_PST_PathTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Email_PST_PathTextBox, "The path to the Outlook Personal Folder")
        'Email_PST_SizeTextBox
        Me.Email_PST_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailBindingSource, "Email_PST_Size", True))
        Me.Email_PST_SizeTextBox.Location = New System.Drawing.Point(155, 207)
        Me.Email_PST_SizeTextBox.Name = "Email_PST_SizeTextBox"
        Me.Email_PST_SizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Email_PST_SizeTextBox.TabIndex = 10
        'Email_CachedModeCheckBox
        Me.Email_CachedModeCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.EmailBindingSource, "Email_CachedMode", True))
        Me.Email_CachedModeCheckBox.Location = New System.Drawing.Point(155, 272)
        Me.Email_CachedModeCheckBox.Name = "Email_CachedModeCheckBox"
        Me.Email_CachedModeCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Email_CachedModeCheckBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Email_CachedModeCheckBox, "Exchange Server ""cached mode""")
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(285, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(181, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "User's Email Settings"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 210)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "KBytes"
        'Email_ExchangeServerTextBox
        Me.Email_ExchangeServerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.EmailBindingSource, "Email_ExchangeServer", True))
        Me.Email_ExchangeServerTextBox.Location = New System.Drawing.Point(155, 241)
        Me.Email_ExchangeServerTextBox.Name = "Email_ExchangeServerTextBox"
        Me.Email_ExchangeServerTextBox.Size = New System.Drawing.Size(311, 20)
        Me.Email_ExchangeServerTextBox.TabIndex = 16
        'ucEmail
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Email_ExchangeServerTextBox)
        Me.Controls.Add(Email_ExchangeServerLabel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Email_CachedModeLabel)
        Me.Controls.Add(Me.Email_CachedModeCheckBox)
        Me.Controls.Add(Email_PST_SizeLabel)
        Me.Controls.Add(Me.Email_PST_SizeTextBox)
        Me.Controls.Add(Email_PST_PathLabel)
        Me.Controls.Add(Me.Email_PST_PathTextBox)
        Me.Controls.Add(Email_ProfileNameLabel)
        Me.Controls.Add(Me.Email_ProfileNameTextBox)
        Me.Controls.Add(ID_ProfileLabel)
        Me.Controls.Add(Me.ID_ProfileTextBox)
        Me.Controls.Add(Me.EmailBindingNavigator)
        Me.Name = "ucEmail"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.EmailBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EmailBindingNavigator.ResumeLayout(False)
        Me.EmailBindingNavigator.PerformLayout()
        CType(Me.EmailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents EmailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EmailBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents Email_ProfileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_PST_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_PST_SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Email_CachedModeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Email_ExchangeServerTextBox As System.Windows.Forms.TextBox

End Class
