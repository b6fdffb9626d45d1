<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmPoll_byIP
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbExclude = New System.Windows.Forms.TextBox()
        Me.tbInclude = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.tbExclude)
        Me.GroupBox4.Controls.Add(Me.tbInclude)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(518, 150)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Generate List by IP Address Range"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 128)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(245, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "See the documentation for the format of the IP lists"
        '
        'tbExclude
        '
        Me.tbExclude.Location = New System.Drawing.Point(274, 32)
        Me.tbExclude.Multiline = True
        Me.tbExclude.Name = "tbExclude"
        Me.tbExclude.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbExclude.Size = New System.Drawing.Size(226, 93)
        Me.tbExclude.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.tbExclude, "The list of IP Address that are to be excluded in the polling" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See the documentati" & _
                "on for the formating of this list" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Examples:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19" & _
                "2.168.0.1-192.168.0.255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "192.168.0.44")
        '
        'tbInclude
        '
        Me.tbInclude.Location = New System.Drawing.Point(18, 32)
        Me.tbInclude.Multiline = True
        Me.tbInclude.Name = "tbInclude"
        Me.tbInclude.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.tbInclude.Size = New System.Drawing.Size(226, 93)
        Me.tbInclude.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.tbInclude, "The list of IP Address that are to be included in the polling" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "See the documentati" & _
                "on for the formating of this list" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Examples:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19" & _
                "2.168.0.1-192.168.0.255" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "192.168.0.44")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 13)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Included IP Addresses"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(274, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "Excluded IP address"
        '
        'fmPoll_byIP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(544, 544)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "fmPoll_byIP"
        Me.Text = "Poll for BRAVONO data by IP Address"
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbExclude As System.Windows.Forms.TextBox
    Friend WithEvents tbInclude As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
