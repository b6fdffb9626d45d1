<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAutoUpdate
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
        Me.components = New System.ComponentModel.Container()
        Dim AutoUpdate_LastQFELabel As System.Windows.Forms.Label
        Dim AutoUpdate_LastQFEDateLabel As System.Windows.Forms.Label
        Dim AutoUpdate_EnabledLabel As System.Windows.Forms.Label
        Dim AutoUpdate_UseSUSLabel As System.Windows.Forms.Label
        Dim AutoUpdate_OptionsLabel As System.Windows.Forms.Label
        Dim AutoUpdate_ServerLabel As System.Windows.Forms.Label
        Dim AutoUpdate_StateLabel As System.Windows.Forms.Label
        Dim AutoUpdate_NextRunLabel As System.Windows.Forms.Label
        Me.AutoUpdateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AutoUpdate_LastQFETextBox = New System.Windows.Forms.TextBox()
        Me.AutoUpdate_LastQFEDateTextBox = New System.Windows.Forms.TextBox()
        Me.AutoUpdate_EnabledCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoUpdate_UseSUSCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoUpdate_OptionsTextBox = New System.Windows.Forms.TextBox()
        Me.AutoUpdate_ServerTextBox = New System.Windows.Forms.TextBox()
        Me.AutoUpdate_StateTextBox = New System.Windows.Forms.TextBox()
        Me.AutoUpdate_NextRunTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        AutoUpdate_LastQFELabel = New System.Windows.Forms.Label()
        AutoUpdate_LastQFEDateLabel = New System.Windows.Forms.Label()
        AutoUpdate_EnabledLabel = New System.Windows.Forms.Label()
        AutoUpdate_UseSUSLabel = New System.Windows.Forms.Label()
        AutoUpdate_OptionsLabel = New System.Windows.Forms.Label()
        AutoUpdate_ServerLabel = New System.Windows.Forms.Label()
        AutoUpdate_StateLabel = New System.Windows.Forms.Label()
        AutoUpdate_NextRunLabel = New System.Windows.Forms.Label()
        CType(Me.AutoUpdateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AutoUpdate_LastQFELabel
        '
        AutoUpdate_LastQFELabel.AutoSize = True
        AutoUpdate_LastQFELabel.Location = New System.Drawing.Point(96, 103)
        AutoUpdate_LastQFELabel.Name = "AutoUpdate_LastQFELabel"
        AutoUpdate_LastQFELabel.Size = New System.Drawing.Size(54, 13)
        AutoUpdate_LastQFELabel.TabIndex = 1
        AutoUpdate_LastQFELabel.Text = "Last QFE:"
        AutoUpdate_LastQFELabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_LastQFEDateLabel
        '
        AutoUpdate_LastQFEDateLabel.AutoSize = True
        AutoUpdate_LastQFEDateLabel.Location = New System.Drawing.Point(70, 139)
        AutoUpdate_LastQFEDateLabel.Name = "AutoUpdate_LastQFEDateLabel"
        AutoUpdate_LastQFEDateLabel.Size = New System.Drawing.Size(80, 13)
        AutoUpdate_LastQFEDateLabel.TabIndex = 3
        AutoUpdate_LastQFEDateLabel.Text = "Last QFE Date:"
        AutoUpdate_LastQFEDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_EnabledLabel
        '
        AutoUpdate_EnabledLabel.AutoSize = True
        AutoUpdate_EnabledLabel.Location = New System.Drawing.Point(41, 177)
        AutoUpdate_EnabledLabel.Name = "AutoUpdate_EnabledLabel"
        AutoUpdate_EnabledLabel.Size = New System.Drawing.Size(109, 13)
        AutoUpdate_EnabledLabel.TabIndex = 5
        AutoUpdate_EnabledLabel.Text = "AutoUpdate Enabled:"
        AutoUpdate_EnabledLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_UseSUSLabel
        '
        AutoUpdate_UseSUSLabel.AutoSize = True
        AutoUpdate_UseSUSLabel.Location = New System.Drawing.Point(96, 217)
        AutoUpdate_UseSUSLabel.Name = "AutoUpdate_UseSUSLabel"
        AutoUpdate_UseSUSLabel.Size = New System.Drawing.Size(54, 13)
        AutoUpdate_UseSUSLabel.TabIndex = 7
        AutoUpdate_UseSUSLabel.Text = "Use SUS:"
        AutoUpdate_UseSUSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_OptionsLabel
        '
        AutoUpdate_OptionsLabel.AutoSize = True
        AutoUpdate_OptionsLabel.Location = New System.Drawing.Point(44, 255)
        AutoUpdate_OptionsLabel.Name = "AutoUpdate_OptionsLabel"
        AutoUpdate_OptionsLabel.Size = New System.Drawing.Size(106, 13)
        AutoUpdate_OptionsLabel.TabIndex = 9
        AutoUpdate_OptionsLabel.Text = "AutoUpdate Options:"
        AutoUpdate_OptionsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_ServerLabel
        '
        AutoUpdate_ServerLabel.AutoSize = True
        AutoUpdate_ServerLabel.Location = New System.Drawing.Point(49, 291)
        AutoUpdate_ServerLabel.Name = "AutoUpdate_ServerLabel"
        AutoUpdate_ServerLabel.Size = New System.Drawing.Size(101, 13)
        AutoUpdate_ServerLabel.TabIndex = 11
        AutoUpdate_ServerLabel.Text = "AutoUpdate Server:"
        AutoUpdate_ServerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_StateLabel
        '
        AutoUpdate_StateLabel.AutoSize = True
        AutoUpdate_StateLabel.Location = New System.Drawing.Point(55, 327)
        AutoUpdate_StateLabel.Name = "AutoUpdate_StateLabel"
        AutoUpdate_StateLabel.Size = New System.Drawing.Size(95, 13)
        AutoUpdate_StateLabel.TabIndex = 13
        AutoUpdate_StateLabel.Text = "AutoUpdate State:"
        AutoUpdate_StateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_NextRunLabel
        '
        AutoUpdate_NextRunLabel.AutoSize = True
        AutoUpdate_NextRunLabel.Location = New System.Drawing.Point(35, 363)
        AutoUpdate_NextRunLabel.Name = "AutoUpdate_NextRunLabel"
        AutoUpdate_NextRunLabel.Size = New System.Drawing.Size(115, 13)
        AutoUpdate_NextRunLabel.TabIndex = 15
        AutoUpdate_NextRunLabel.Text = "AutoUpdate Next Run:"
        AutoUpdate_NextRunLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'AutoUpdate_LastQFETextBox
        '
        Me.AutoUpdate_LastQFETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AutoUpdateBindingSource, "AutoUpdate_LastQFE", True))
        Me.AutoUpdate_LastQFETextBox.Location = New System.Drawing.Point(155, 100)
        Me.AutoUpdate_LastQFETextBox.Name = "AutoUpdate_LastQFETextBox"
        Me.AutoUpdate_LastQFETextBox.Size = New System.Drawing.Size(155, 20)
        Me.AutoUpdate_LastQFETextBox.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.AutoUpdate_LastQFETextBox, "The last Update (Quick Fix Engineering) that was installed")
        '
        'AutoUpdate_LastQFEDateTextBox
        '
        Me.AutoUpdate_LastQFEDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AutoUpdateBindingSource, "AutoUpdate_LastQFEDate", True))
        Me.AutoUpdate_LastQFEDateTextBox.Location = New System.Drawing.Point(156, 136)
        Me.AutoUpdate_LastQFEDateTextBox.Name = "AutoUpdate_LastQFEDateTextBox"
        Me.AutoUpdate_LastQFEDateTextBox.Size = New System.Drawing.Size(155, 20)
        Me.AutoUpdate_LastQFEDateTextBox.TabIndex = 4
        '
        'AutoUpdate_EnabledCheckBox
        '
        Me.AutoUpdate_EnabledCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AutoUpdateBindingSource, "AutoUpdate_Enabled", True))
        Me.AutoUpdate_EnabledCheckBox.Location = New System.Drawing.Point(156, 172)
        Me.AutoUpdate_EnabledCheckBox.Name = "AutoUpdate_EnabledCheckBox"
        Me.AutoUpdate_EnabledCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.AutoUpdate_EnabledCheckBox.TabIndex = 6
        '
        'AutoUpdate_UseSUSCheckBox
        '
        Me.AutoUpdate_UseSUSCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.AutoUpdateBindingSource, "AutoUpdate_UseSUS", True))
        Me.AutoUpdate_UseSUSCheckBox.Location = New System.Drawing.Point(156, 212)
        Me.AutoUpdate_UseSUSCheckBox.Name = "AutoUpdate_UseSUSCheckBox"
        Me.AutoUpdate_UseSUSCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.AutoUpdate_UseSUSCheckBox.TabIndex = 8
        '
        'AutoUpdate_OptionsTextBox
        '
        Me.AutoUpdate_OptionsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AutoUpdateBindingSource, "AutoUpdate_Options", True))
        Me.AutoUpdate_OptionsTextBox.Location = New System.Drawing.Point(156, 252)
        Me.AutoUpdate_OptionsTextBox.Name = "AutoUpdate_OptionsTextBox"
        Me.AutoUpdate_OptionsTextBox.Size = New System.Drawing.Size(155, 20)
        Me.AutoUpdate_OptionsTextBox.TabIndex = 10
        '
        'AutoUpdate_ServerTextBox
        '
        Me.AutoUpdate_ServerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AutoUpdateBindingSource, "AutoUpdate_Server", True))
        Me.AutoUpdate_ServerTextBox.Location = New System.Drawing.Point(156, 288)
        Me.AutoUpdate_ServerTextBox.Name = "AutoUpdate_ServerTextBox"
        Me.AutoUpdate_ServerTextBox.Size = New System.Drawing.Size(303, 20)
        Me.AutoUpdate_ServerTextBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.AutoUpdate_ServerTextBox, "The name of the local WSUS server (if any)")
        '
        'AutoUpdate_StateTextBox
        '
        Me.AutoUpdate_StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AutoUpdateBindingSource, "AutoUpdate_State", True))
        Me.AutoUpdate_StateTextBox.Location = New System.Drawing.Point(156, 324)
        Me.AutoUpdate_StateTextBox.Name = "AutoUpdate_StateTextBox"
        Me.AutoUpdate_StateTextBox.Size = New System.Drawing.Size(303, 20)
        Me.AutoUpdate_StateTextBox.TabIndex = 14
        '
        'AutoUpdate_NextRunTextBox
        '
        Me.AutoUpdate_NextRunTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AutoUpdateBindingSource, "AutoUpdate_NextRun", True))
        Me.AutoUpdate_NextRunTextBox.Location = New System.Drawing.Point(156, 360)
        Me.AutoUpdate_NextRunTextBox.Name = "AutoUpdate_NextRunTextBox"
        Me.AutoUpdate_NextRunTextBox.Size = New System.Drawing.Size(155, 20)
        Me.AutoUpdate_NextRunTextBox.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(262, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Automatic Update Settings"
        '
        'ucAutoUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(AutoUpdate_NextRunLabel)
        Me.Controls.Add(Me.AutoUpdate_NextRunTextBox)
        Me.Controls.Add(AutoUpdate_StateLabel)
        Me.Controls.Add(Me.AutoUpdate_StateTextBox)
        Me.Controls.Add(AutoUpdate_ServerLabel)
        Me.Controls.Add(Me.AutoUpdate_ServerTextBox)
        Me.Controls.Add(AutoUpdate_OptionsLabel)
        Me.Controls.Add(Me.AutoUpdate_OptionsTextBox)
        Me.Controls.Add(AutoUpdate_UseSUSLabel)
        Me.Controls.Add(Me.AutoUpdate_UseSUSCheckBox)
        Me.Controls.Add(AutoUpdate_EnabledLabel)
        Me.Controls.Add(Me.AutoUpdate_EnabledCheckBox)
        Me.Controls.Add(AutoUpdate_LastQFEDateLabel)
        Me.Controls.Add(Me.AutoUpdate_LastQFEDateTextBox)
        Me.Controls.Add(AutoUpdate_LastQFELabel)
        Me.Controls.Add(Me.AutoUpdate_LastQFETextBox)
        Me.Name = "ucAutoUpdate"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.AutoUpdateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AutoUpdateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AutoUpdate_LastQFETextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoUpdate_LastQFEDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoUpdate_EnabledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoUpdate_UseSUSCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents AutoUpdate_OptionsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoUpdate_ServerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoUpdate_StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoUpdate_NextRunTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
