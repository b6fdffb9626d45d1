<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPC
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
        Dim PCLabel As System.Windows.Forms.Label
        Dim PC_CommentLabel As System.Windows.Forms.Label
        Dim PC_ChassisTypeLabel As System.Windows.Forms.Label
        Dim PC_DomainNameLabel As System.Windows.Forms.Label
        Dim PC_DomainNameNBLabel As System.Windows.Forms.Label
        Dim PC_ADPathLabel As System.Windows.Forms.Label
        Dim PC_SIDLabel As System.Windows.Forms.Label
        Dim PC_DomainRoleLabel As System.Windows.Forms.Label
        Dim PC_NumUsersLabel As System.Windows.Forms.Label
        Dim PC_TimezoneLabel As System.Windows.Forms.Label
        Dim PC_DSTEnabledLabel As System.Windows.Forms.Label
        Dim PC_LastBootLabel As System.Windows.Forms.Label
        Dim PC_LastLoginLabel As System.Windows.Forms.Label
        Dim PC_NetServicesLabel As System.Windows.Forms.Label
        Dim PC_HALLabel As System.Windows.Forms.Label
        Dim PC_JoinedDomainLabel As System.Windows.Forms.Label
        Dim PC_SystemTypeLabel As System.Windows.Forms.Label
        Me.PCTextBox = New System.Windows.Forms.TextBox
        Me.PCBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PC_CommentTextBox = New System.Windows.Forms.TextBox
        Me.PC_ChassisTypeTextBox = New System.Windows.Forms.TextBox
        Me.PC_DomainNameTextBox = New System.Windows.Forms.TextBox
        Me.PC_DomainNameNBTextBox = New System.Windows.Forms.TextBox
        Me.PC_ADPathTextBox = New System.Windows.Forms.TextBox
        Me.PC_SIDTextBox = New System.Windows.Forms.TextBox
        Me.PC_DomainRoleTextBox = New System.Windows.Forms.TextBox
        Me.PC_NumUsersTextBox = New System.Windows.Forms.TextBox
        Me.PC_TimezoneTextBox = New System.Windows.Forms.TextBox
        Me.PC_DSTEnabledCheckBox = New System.Windows.Forms.CheckBox
        Me.PC_LastBootTextBox = New System.Windows.Forms.TextBox
        Me.PC_LastLoginTextBox = New System.Windows.Forms.TextBox
        Me.PC_NetServicesCheckBox = New System.Windows.Forms.CheckBox
        Me.PC_HALTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PC_JoinedDomainTextBox = New System.Windows.Forms.TextBox
        Me.PC_SystemTypeTextBox = New System.Windows.Forms.TextBox
        PCLabel = New System.Windows.Forms.Label
        PC_CommentLabel = New System.Windows.Forms.Label
        PC_ChassisTypeLabel = New System.Windows.Forms.Label
        PC_DomainNameLabel = New System.Windows.Forms.Label
        PC_DomainNameNBLabel = New System.Windows.Forms.Label
        PC_ADPathLabel = New System.Windows.Forms.Label
        PC_SIDLabel = New System.Windows.Forms.Label
        PC_DomainRoleLabel = New System.Windows.Forms.Label
        PC_NumUsersLabel = New System.Windows.Forms.Label
        PC_TimezoneLabel = New System.Windows.Forms.Label
        PC_DSTEnabledLabel = New System.Windows.Forms.Label
        PC_LastBootLabel = New System.Windows.Forms.Label
        PC_LastLoginLabel = New System.Windows.Forms.Label
        PC_NetServicesLabel = New System.Windows.Forms.Label
        PC_HALLabel = New System.Windows.Forms.Label
        PC_JoinedDomainLabel = New System.Windows.Forms.Label
        PC_SystemTypeLabel = New System.Windows.Forms.Label
        CType(Me.PCBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PCLabel
        '
        PCLabel.AutoSize = True
        PCLabel.Location = New System.Drawing.Point(125, 107)
        PCLabel.Name = "PCLabel"
        PCLabel.Size = New System.Drawing.Size(24, 13)
        PCLabel.TabIndex = 1
        PCLabel.Text = "PC:"
        PCLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_CommentLabel
        '
        PC_CommentLabel.AutoSize = True
        PC_CommentLabel.Location = New System.Drawing.Point(78, 139)
        PC_CommentLabel.Name = "PC_CommentLabel"
        PC_CommentLabel.Size = New System.Drawing.Size(71, 13)
        PC_CommentLabel.TabIndex = 3
        PC_CommentLabel.Text = "PC Comment:"
        PC_CommentLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_ChassisTypeLabel
        '
        PC_ChassisTypeLabel.AutoSize = True
        PC_ChassisTypeLabel.Location = New System.Drawing.Point(59, 175)
        PC_ChassisTypeLabel.Name = "PC_ChassisTypeLabel"
        PC_ChassisTypeLabel.Size = New System.Drawing.Size(90, 13)
        PC_ChassisTypeLabel.TabIndex = 5
        PC_ChassisTypeLabel.Text = "PC Chassis Type:"
        PC_ChassisTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_DomainNameLabel
        '
        PC_DomainNameLabel.AutoSize = True
        PC_DomainNameLabel.Location = New System.Drawing.Point(55, 211)
        PC_DomainNameLabel.Name = "PC_DomainNameLabel"
        PC_DomainNameLabel.Size = New System.Drawing.Size(94, 13)
        PC_DomainNameLabel.TabIndex = 7
        PC_DomainNameLabel.Text = "PC Domain Name:"
        PC_DomainNameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_DomainNameNBLabel
        '
        PC_DomainNameNBLabel.AutoSize = True
        PC_DomainNameNBLabel.Location = New System.Drawing.Point(37, 247)
        PC_DomainNameNBLabel.Name = "PC_DomainNameNBLabel"
        PC_DomainNameNBLabel.Size = New System.Drawing.Size(112, 13)
        PC_DomainNameNBLabel.TabIndex = 9
        PC_DomainNameNBLabel.Text = "PC Domain Name NB:"
        PC_DomainNameNBLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_ADPathLabel
        '
        PC_ADPathLabel.AutoSize = True
        PC_ADPathLabel.Location = New System.Drawing.Point(85, 283)
        PC_ADPathLabel.Name = "PC_ADPathLabel"
        PC_ADPathLabel.Size = New System.Drawing.Size(64, 13)
        PC_ADPathLabel.TabIndex = 11
        PC_ADPathLabel.Text = "PC ADPath:"
        PC_ADPathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_SIDLabel
        '
        PC_SIDLabel.AutoSize = True
        PC_SIDLabel.Location = New System.Drawing.Point(104, 343)
        PC_SIDLabel.Name = "PC_SIDLabel"
        PC_SIDLabel.Size = New System.Drawing.Size(45, 13)
        PC_SIDLabel.TabIndex = 13
        PC_SIDLabel.Text = "PC SID:"
        PC_SIDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_DomainRoleLabel
        '
        PC_DomainRoleLabel.AutoSize = True
        PC_DomainRoleLabel.Location = New System.Drawing.Point(61, 379)
        PC_DomainRoleLabel.Name = "PC_DomainRoleLabel"
        PC_DomainRoleLabel.Size = New System.Drawing.Size(88, 13)
        PC_DomainRoleLabel.TabIndex = 15
        PC_DomainRoleLabel.Text = "PC Domain Role:"
        PC_DomainRoleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_NumUsersLabel
        '
        PC_NumUsersLabel.AutoSize = True
        PC_NumUsersLabel.Location = New System.Drawing.Point(482, 487)
        PC_NumUsersLabel.Name = "PC_NumUsersLabel"
        PC_NumUsersLabel.Size = New System.Drawing.Size(79, 13)
        PC_NumUsersLabel.TabIndex = 17
        PC_NumUsersLabel.Text = "PC Num Users:"
        PC_NumUsersLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_TimezoneLabel
        '
        PC_TimezoneLabel.AutoSize = True
        PC_TimezoneLabel.Location = New System.Drawing.Point(76, 415)
        PC_TimezoneLabel.Name = "PC_TimezoneLabel"
        PC_TimezoneLabel.Size = New System.Drawing.Size(73, 13)
        PC_TimezoneLabel.TabIndex = 19
        PC_TimezoneLabel.Text = "PC Timezone:"
        PC_TimezoneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_DSTEnabledLabel
        '
        PC_DSTEnabledLabel.AutoSize = True
        PC_DSTEnabledLabel.Location = New System.Drawing.Point(473, 559)
        PC_DSTEnabledLabel.Name = "PC_DSTEnabledLabel"
        PC_DSTEnabledLabel.Size = New System.Drawing.Size(88, 13)
        PC_DSTEnabledLabel.TabIndex = 21
        PC_DSTEnabledLabel.Text = "PC DSTEnabled:"
        PC_DSTEnabledLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_LastBootLabel
        '
        PC_LastBootLabel.AutoSize = True
        PC_LastBootLabel.Location = New System.Drawing.Point(77, 451)
        PC_LastBootLabel.Name = "PC_LastBootLabel"
        PC_LastBootLabel.Size = New System.Drawing.Size(72, 13)
        PC_LastBootLabel.TabIndex = 23
        PC_LastBootLabel.Text = "PC Last Boot:"
        PC_LastBootLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_LastLoginLabel
        '
        PC_LastLoginLabel.AutoSize = True
        PC_LastLoginLabel.Location = New System.Drawing.Point(73, 487)
        PC_LastLoginLabel.Name = "PC_LastLoginLabel"
        PC_LastLoginLabel.Size = New System.Drawing.Size(76, 13)
        PC_LastLoginLabel.TabIndex = 25
        PC_LastLoginLabel.Text = "PC Last Login:"
        PC_LastLoginLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_NetServicesLabel
        '
        PC_NetServicesLabel.AutoSize = True
        PC_NetServicesLabel.Location = New System.Drawing.Point(473, 523)
        PC_NetServicesLabel.Name = "PC_NetServicesLabel"
        PC_NetServicesLabel.Size = New System.Drawing.Size(88, 13)
        PC_NetServicesLabel.TabIndex = 27
        PC_NetServicesLabel.Text = "PC Net Services:"
        PC_NetServicesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_HALLabel
        '
        PC_HALLabel.AutoSize = True
        PC_HALLabel.Location = New System.Drawing.Point(101, 523)
        PC_HALLabel.Name = "PC_HALLabel"
        PC_HALLabel.Size = New System.Drawing.Size(48, 13)
        PC_HALLabel.TabIndex = 29
        PC_HALLabel.Text = "PC HAL:"
        PC_HALLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_JoinedDomainLabel
        '
        PC_JoinedDomainLabel.AutoSize = True
        PC_JoinedDomainLabel.Location = New System.Drawing.Point(52, 559)
        PC_JoinedDomainLabel.Name = "PC_JoinedDomainLabel"
        PC_JoinedDomainLabel.Size = New System.Drawing.Size(97, 13)
        PC_JoinedDomainLabel.TabIndex = 32
        PC_JoinedDomainLabel.Text = "PC Joined Domain:"
        PC_JoinedDomainLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PC_SystemTypeLabel
        '
        PC_SystemTypeLabel.AutoSize = True
        PC_SystemTypeLabel.Location = New System.Drawing.Point(473, 447)
        PC_SystemTypeLabel.Name = "PC_SystemTypeLabel"
        PC_SystemTypeLabel.Size = New System.Drawing.Size(88, 13)
        PC_SystemTypeLabel.TabIndex = 34
        PC_SystemTypeLabel.Text = "PC System Type:"
        PC_SystemTypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PCTextBox
        '
        Me.PCTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC", True))
        Me.PCTextBox.Location = New System.Drawing.Point(155, 100)
        Me.PCTextBox.Name = "PCTextBox"
        Me.PCTextBox.Size = New System.Drawing.Size(236, 20)
        Me.PCTextBox.TabIndex = 2
        '
        'PC_CommentTextBox
        '
        Me.PC_CommentTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_Comment", True))
        Me.PC_CommentTextBox.Location = New System.Drawing.Point(155, 136)
        Me.PC_CommentTextBox.Name = "PC_CommentTextBox"
        Me.PC_CommentTextBox.Size = New System.Drawing.Size(483, 20)
        Me.PC_CommentTextBox.TabIndex = 4
        '
        'PC_ChassisTypeTextBox
        '
        Me.PC_ChassisTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_ChassisType", True))
        Me.PC_ChassisTypeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.PC_ChassisTypeTextBox.Name = "PC_ChassisTypeTextBox"
        Me.PC_ChassisTypeTextBox.Size = New System.Drawing.Size(137, 20)
        Me.PC_ChassisTypeTextBox.TabIndex = 6
        '
        'PC_DomainNameTextBox
        '
        Me.PC_DomainNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_DomainName", True))
        Me.PC_DomainNameTextBox.Location = New System.Drawing.Point(155, 208)
        Me.PC_DomainNameTextBox.Name = "PC_DomainNameTextBox"
        Me.PC_DomainNameTextBox.Size = New System.Drawing.Size(373, 20)
        Me.PC_DomainNameTextBox.TabIndex = 8
        '
        'PC_DomainNameNBTextBox
        '
        Me.PC_DomainNameNBTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_DomainNameNB", True))
        Me.PC_DomainNameNBTextBox.Location = New System.Drawing.Point(155, 244)
        Me.PC_DomainNameNBTextBox.Name = "PC_DomainNameNBTextBox"
        Me.PC_DomainNameNBTextBox.Size = New System.Drawing.Size(137, 20)
        Me.PC_DomainNameNBTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.PC_DomainNameNBTextBox, "The NetBIOS name of the domain")
        '
        'PC_ADPathTextBox
        '
        Me.PC_ADPathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                        Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PC_ADPathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_ADPath", True))
        Me.PC_ADPathTextBox.Location = New System.Drawing.Point(155, 280)
        Me.PC_ADPathTextBox.Multiline = True
        Me.PC_ADPathTextBox.Name = "PC_ADPathTextBox"
        Me.PC_ADPathTextBox.Size = New System.Drawing.Size(585, 44)
        Me.PC_ADPathTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.PC_ADPathTextBox, "The location of the PC in the Active Directory structure")
        '
        'PC_SIDTextBox
        '
        Me.PC_SIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_SID", True))
        Me.PC_SIDTextBox.Location = New System.Drawing.Point(155, 340)
        Me.PC_SIDTextBox.Name = "PC_SIDTextBox"
        Me.PC_SIDTextBox.Size = New System.Drawing.Size(305, 20)
        Me.PC_SIDTextBox.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.PC_SIDTextBox, "The unique Security Identifier")
        '
        'PC_DomainRoleTextBox
        '
        Me.PC_DomainRoleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_DomainRole", True))
        Me.PC_DomainRoleTextBox.Location = New System.Drawing.Point(155, 376)
        Me.PC_DomainRoleTextBox.Name = "PC_DomainRoleTextBox"
        Me.PC_DomainRoleTextBox.Size = New System.Drawing.Size(236, 20)
        Me.PC_DomainRoleTextBox.TabIndex = 16
        '
        'PC_NumUsersTextBox
        '
        Me.PC_NumUsersTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_NumUsers", True))
        Me.PC_NumUsersTextBox.Location = New System.Drawing.Point(567, 484)
        Me.PC_NumUsersTextBox.Name = "PC_NumUsersTextBox"
        Me.PC_NumUsersTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PC_NumUsersTextBox.TabIndex = 18
        '
        'PC_TimezoneTextBox
        '
        Me.PC_TimezoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_Timezone", True))
        Me.PC_TimezoneTextBox.Location = New System.Drawing.Point(155, 412)
        Me.PC_TimezoneTextBox.Name = "PC_TimezoneTextBox"
        Me.PC_TimezoneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PC_TimezoneTextBox.TabIndex = 20
        '
        'PC_DSTEnabledCheckBox
        '
        Me.PC_DSTEnabledCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PCBindingSource, "PC_DSTEnabled", True))
        Me.PC_DSTEnabledCheckBox.Location = New System.Drawing.Point(567, 554)
        Me.PC_DSTEnabledCheckBox.Name = "PC_DSTEnabledCheckBox"
        Me.PC_DSTEnabledCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.PC_DSTEnabledCheckBox.TabIndex = 22
        '
        'PC_LastBootTextBox
        '
        Me.PC_LastBootTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_LastBoot", True))
        Me.PC_LastBootTextBox.Location = New System.Drawing.Point(155, 448)
        Me.PC_LastBootTextBox.Name = "PC_LastBootTextBox"
        Me.PC_LastBootTextBox.Size = New System.Drawing.Size(137, 20)
        Me.PC_LastBootTextBox.TabIndex = 24
        '
        'PC_LastLoginTextBox
        '
        Me.PC_LastLoginTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_LastLogin", True))
        Me.PC_LastLoginTextBox.Location = New System.Drawing.Point(155, 484)
        Me.PC_LastLoginTextBox.Name = "PC_LastLoginTextBox"
        Me.PC_LastLoginTextBox.Size = New System.Drawing.Size(137, 20)
        Me.PC_LastLoginTextBox.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.PC_LastLoginTextBox, "The last time anyone logged into this PC" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note: Uses a file that is created via a login " & _
                "batch")
        '
        'PC_NetServicesCheckBox
        '
        Me.PC_NetServicesCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.PCBindingSource, "PC_NetServices", True))
        Me.PC_NetServicesCheckBox.Location = New System.Drawing.Point(567, 518)
        Me.PC_NetServicesCheckBox.Name = "PC_NetServicesCheckBox"
        Me.PC_NetServicesCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.PC_NetServicesCheckBox.TabIndex = 28
        '
        'PC_HALTextBox
        '
        Me.PC_HALTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_HAL", True))
        Me.PC_HALTextBox.Location = New System.Drawing.Point(155, 520)
        Me.PC_HALTextBox.Name = "PC_HALTextBox"
        Me.PC_HALTextBox.Size = New System.Drawing.Size(236, 20)
        Me.PC_HALTextBox.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.PC_HALTextBox, "The Hardware Abstraction Layer (HAL)")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(252, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(247, 20)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Miscellaneous PC Information"
        '
        'PC_JoinedDomainTextBox
        '
        Me.PC_JoinedDomainTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_JoinedDomain", True))
        Me.PC_JoinedDomainTextBox.Location = New System.Drawing.Point(155, 556)
        Me.PC_JoinedDomainTextBox.Name = "PC_JoinedDomainTextBox"
        Me.PC_JoinedDomainTextBox.Size = New System.Drawing.Size(236, 20)
        Me.PC_JoinedDomainTextBox.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.PC_JoinedDomainTextBox, "The date this PC first joined a domain")
        '
        'PC_SystemTypeTextBox
        '
        Me.PC_SystemTypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PCBindingSource, "PC_SystemType", True))
        Me.PC_SystemTypeTextBox.Location = New System.Drawing.Point(567, 444)
        Me.PC_SystemTypeTextBox.Name = "PC_SystemTypeTextBox"
        Me.PC_SystemTypeTextBox.Size = New System.Drawing.Size(173, 20)
        Me.PC_SystemTypeTextBox.TabIndex = 35
        '
        'ucPC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(PC_SystemTypeLabel)
        Me.Controls.Add(Me.PC_SystemTypeTextBox)
        Me.Controls.Add(PC_JoinedDomainLabel)
        Me.Controls.Add(Me.PC_JoinedDomainTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(PC_HALLabel)
        Me.Controls.Add(Me.PC_HALTextBox)
        Me.Controls.Add(PC_NetServicesLabel)
        Me.Controls.Add(Me.PC_NetServicesCheckBox)
        Me.Controls.Add(PC_LastLoginLabel)
        Me.Controls.Add(Me.PC_LastLoginTextBox)
        Me.Controls.Add(PC_LastBootLabel)
        Me.Controls.Add(Me.PC_LastBootTextBox)
        Me.Controls.Add(PC_DSTEnabledLabel)
        Me.Controls.Add(Me.PC_DSTEnabledCheckBox)
        Me.Controls.Add(PC_TimezoneLabel)
        Me.Controls.Add(Me.PC_TimezoneTextBox)
        Me.Controls.Add(PC_NumUsersLabel)
        Me.Controls.Add(Me.PC_NumUsersTextBox)
        Me.Controls.Add(PC_DomainRoleLabel)
        Me.Controls.Add(Me.PC_DomainRoleTextBox)
        Me.Controls.Add(PC_SIDLabel)
        Me.Controls.Add(Me.PC_SIDTextBox)
        Me.Controls.Add(PC_ADPathLabel)
        Me.Controls.Add(Me.PC_ADPathTextBox)
        Me.Controls.Add(PC_DomainNameNBLabel)
        Me.Controls.Add(Me.PC_DomainNameNBTextBox)
        Me.Controls.Add(PC_DomainNameLabel)
        Me.Controls.Add(Me.PC_DomainNameTextBox)
        Me.Controls.Add(PC_ChassisTypeLabel)
        Me.Controls.Add(Me.PC_ChassisTypeTextBox)
        Me.Controls.Add(PC_CommentLabel)
        Me.Controls.Add(Me.PC_CommentTextBox)
        Me.Controls.Add(PCLabel)
        Me.Controls.Add(Me.PCTextBox)
        Me.Name = "ucPC"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.PCBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PCBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PCTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_CommentTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_ChassisTypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_DomainNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_DomainNameNBTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_ADPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_SIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_DomainRoleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_NumUsersTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_TimezoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_DSTEnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PC_LastBootTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_LastLoginTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_NetServicesCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PC_HALTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PC_JoinedDomainTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PC_SystemTypeTextBox As System.Windows.Forms.TextBox

End Class
