<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmPoll_byList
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
        Me.tbList = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.tbList)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(522, 145)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Generate ad-hoc List"
        '
        'tbList
        '
        Me.tbList.Location = New System.Drawing.Point(178, 19)
        Me.tbList.Multiline = True
        Me.tbList.Name = "tbList"
        Me.tbList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbList.Size = New System.Drawing.Size(327, 116)
        Me.tbList.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.tbList, "Enter (or paste) of list of PCs (one per line) to be used for polling")
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(71, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 60)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Enter or paste" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "a list of PCs " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(one per line)"
        '
        'fmPoll_byList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(544, 544)
        Me.Controls.Add(Me.GroupBox4)
        Me.Name = "fmPoll_byList"
        Me.Text = "Poll for BRAVONO data by ad-hoc list"
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents tbList As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
