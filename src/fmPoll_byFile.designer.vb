<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmPoll_byFile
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
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.bnPollByFile = New System.Windows.Forms.Button()
        Me.tbFile = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.bnPollByFile)
        Me.GroupBox4.Controls.Add(Me.tbFile)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(522, 147)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Generate List from the contents of a file"
        '
        'bnPollByFile
        '
        Me.bnPollByFile.Location = New System.Drawing.Point(475, 60)
        Me.bnPollByFile.Name = "bnPollByFile"
        Me.bnPollByFile.Size = New System.Drawing.Size(28, 22)
        Me.bnPollByFile.TabIndex = 1
        Me.bnPollByFile.Text = "..."
        Me.ToolTip1.SetToolTip(Me.bnPollByFile, "Browse for the file containing the list of PCs")
        Me.bnPollByFile.UseVisualStyleBackColor = True
        '
        'tbFile
        '
        Me.tbFile.Location = New System.Drawing.Point(118, 60)
        Me.tbFile.Name = "tbFile"
        Me.tbFile.Size = New System.Drawing.Size(350, 20)
        Me.tbFile.TabIndex = 0
        Me.tbFile.Text = My.MySettings.Default.PollByFileFile
        Me.ToolTip1.SetToolTip(Me.tbFile, "The path to a file that contains a listing of PCs (one per line) that will be us" & _
                "ed for polling")
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 61)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "File name that contains a single column of PC names"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(119, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "See the documentation for file format"
        '
        'fmPoll_byFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(544, 544)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "fmPoll_byFile"
        Me.Text = "Poll for BRAVONO data by File Contents"
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents bnPollByFile As System.Windows.Forms.Button
    Friend WithEvents tbFile As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
