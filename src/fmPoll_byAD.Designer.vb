<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class fmPoll_byAD
    Inherits BRAVONO.fmPoll_Base

    'Form overrides dispose to clean up the component list.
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
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cbServersOnly = New System.Windows.Forms.CheckBox
        Me.tbFilter = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.tbOU = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbDomain = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cbServersOnly)
        Me.GroupBox4.Controls.Add(Me.tbFilter)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.tbOU)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.tbDomain)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(522, 147)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Generate List by Active Directory Domain"
        '
        'cbServersOnly
        '
        Me.cbServersOnly.AutoSize = True
        Me.cbServersOnly.Location = New System.Drawing.Point(284, 116)
        Me.cbServersOnly.Name = "cbServersOnly"
        Me.cbServersOnly.Size = New System.Drawing.Size(87, 17)
        Me.cbServersOnly.TabIndex = 3
        Me.cbServersOnly.Text = "Servers only"
        Me.ToolTip1.SetToolTip(Me.cbServersOnly, "Poll only the computers whose operating system is a server version")
        Me.cbServersOnly.UseVisualStyleBackColor = True
        '
        'tbFilter
        '
        Me.tbFilter.Location = New System.Drawing.Point(284, 87)
        Me.tbFilter.Name = "tbFilter"
        Me.tbFilter.Size = New System.Drawing.Size(221, 20)
        Me.tbFilter.TabIndex = 2
        Me.tbFilter.Text = My.MySettings.Default.NameFilter
        Me.ToolTip1.SetToolTip(Me.tbFilter, "(Optional) A ""PC name filter"" used to reduce the list of PCs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wild" & _
                "cards are permitted" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Examples:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    Sales*")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(155, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(123, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "PC Name filter (optional):"
        '
        'tbOU
        '
        Me.tbOU.Location = New System.Drawing.Point(155, 58)
        Me.tbOU.Name = "tbOU"
        Me.tbOU.Size = New System.Drawing.Size(350, 20)
        Me.tbOU.TabIndex = 1
        Me.tbOU.Text = My.MySettings.Default.OU_Filter
        Me.ToolTip1.SetToolTip(Me.tbOU, "The distinguished name of the OU whose computers are polled" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Example:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    OU=Sales,DC=corp,DC=local")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(133, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Organizational Unit (OU):"
        '
        'tbDomain
        '
        Me.tbDomain.Location = New System.Drawing.Point(328, 29)
        Me.tbDomain.Name = "tbDomain"
        Me.tbDomain.Size = New System.Drawing.Size(177, 20)
        Me.tbDomain.TabIndex = 0
        Me.tbDomain.Text = My.MySettings.Default.Domain
        Me.ToolTip1.SetToolTip(Me.tbDomain, "The DNS name of the Active Directory domain (or of a domain controller)")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(155, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(167, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Enter the Active Directory Domain:"
        '
        'fmPoll_byAD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(544, 544)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "fmPoll_byAD"
        Me.Text = "Poll for BRAVONO data by Active Directory Domain"
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbServersOnly As System.Windows.Forms.CheckBox
    Friend WithEvents tbFilter As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbOU As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbDomain As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
