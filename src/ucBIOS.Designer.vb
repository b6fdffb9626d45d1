<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBIOS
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
        Me.BIOSTextBox = New System.Windows.Forms.TextBox()
        Me.BIOSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BIOS_VersionTextBox = New System.Windows.Forms.TextBox()
        Me.BIOS_DateTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Dim BIOSLabel As System.Windows.Forms.Label
        Dim BIOS_VersionLabel As System.Windows.Forms.Label
        Dim BIOS_DateLabel As System.Windows.Forms.Label
        BIOSLabel = New System.Windows.Forms.Label()
        BIOS_VersionLabel = New System.Windows.Forms.Label()
        BIOS_DateLabel = New System.Windows.Forms.Label()
        CType(Me.BIOSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BIOSLabel
        '
        BIOSLabel.AutoSize = True
        BIOSLabel.Location = New System.Drawing.Point(114, 103)
        BIOSLabel.Name = "BIOSLabel"
        BIOSLabel.Size = New System.Drawing.Size(35, 13)
        BIOSLabel.TabIndex = 1
        BIOSLabel.Text = "BIOS:"
        BIOSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BIOS_VersionLabel
        '
        BIOS_VersionLabel.AutoSize = True
        BIOS_VersionLabel.Location = New System.Drawing.Point(76, 139)
        BIOS_VersionLabel.Name = "BIOS_VersionLabel"
        BIOS_VersionLabel.Size = New System.Drawing.Size(73, 13)
        BIOS_VersionLabel.TabIndex = 3
        BIOS_VersionLabel.Text = "BIOS Version:"
        BIOS_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BIOS_DateLabel
        '
        BIOS_DateLabel.AutoSize = True
        BIOS_DateLabel.Location = New System.Drawing.Point(88, 175)
        BIOS_DateLabel.Name = "BIOS_DateLabel"
        BIOS_DateLabel.Size = New System.Drawing.Size(61, 13)
        BIOS_DateLabel.TabIndex = 5
        BIOS_DateLabel.Text = "BIOS Date:"
        BIOS_DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BIOSTextBox
        '
        Me.BIOSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIOSBindingSource, "BIOS", True))
        Me.BIOSTextBox.Location = New System.Drawing.Point(155, 100)
        Me.BIOSTextBox.Name = "BIOSTextBox"
        Me.BIOSTextBox.Size = New System.Drawing.Size(204, 20)
        Me.BIOSTextBox.TabIndex = 2
        '
        'BIOS_VersionTextBox
        '
        Me.BIOS_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIOSBindingSource, "BIOS_Version", True))
        Me.BIOS_VersionTextBox.Location = New System.Drawing.Point(155, 136)
        Me.BIOS_VersionTextBox.Name = "BIOS_VersionTextBox"
        Me.BIOS_VersionTextBox.Size = New System.Drawing.Size(204, 20)
        Me.BIOS_VersionTextBox.TabIndex = 4
        '
        'BIOS_DateTextBox
        '
        Me.BIOS_DateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BIOSBindingSource, "BIOS_Date", True))
        Me.BIOS_DateTextBox.Location = New System.Drawing.Point(155, 172)
        Me.BIOS_DateTextBox.Name = "BIOS_DateTextBox"
        Me.BIOS_DateTextBox.Size = New System.Drawing.Size(144, 20)
        Me.BIOS_DateTextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(301, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(149, 20)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "BIOS Information"
        '
        'ucBIOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(BIOS_DateLabel)
        Me.Controls.Add(Me.BIOS_DateTextBox)
        Me.Controls.Add(BIOS_VersionLabel)
        Me.Controls.Add(Me.BIOS_VersionTextBox)
        Me.Controls.Add(BIOSLabel)
        Me.Controls.Add(Me.BIOSTextBox)
        Me.Name = "ucBIOS"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.BIOSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BIOSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BIOSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BIOS_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BIOS_DateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
