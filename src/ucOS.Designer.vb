<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucOS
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
      Dim OSLabel As System.Windows.Forms.Label
      Dim OS_VersionLabel As System.Windows.Forms.Label
      Dim OS_InstallDateLabel As System.Windows.Forms.Label
      Dim OS_RegUserLabel As System.Windows.Forms.Label
      Dim OS_OrganizationLabel As System.Windows.Forms.Label
      Dim OS_SerialNumberLabel As System.Windows.Forms.Label
      OSLabel = New System.Windows.Forms.Label
      OS_VersionLabel = New System.Windows.Forms.Label
      OS_InstallDateLabel = New System.Windows.Forms.Label
      OS_RegUserLabel = New System.Windows.Forms.Label
      OS_OrganizationLabel = New System.Windows.Forms.Label
      OS_SerialNumberLabel = New System.Windows.Forms.Label
      Me.OSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
      Me.OSTextBox = New System.Windows.Forms.TextBox
      Me.OS_VersionTextBox = New System.Windows.Forms.TextBox
      Me.OS_InstallDateTextBox = New System.Windows.Forms.TextBox
      Me.OS_RegUserTextBox = New System.Windows.Forms.TextBox
      Me.OS_OrganizationTextBox = New System.Windows.Forms.TextBox
      Me.OS_SerialNumberTextBox = New System.Windows.Forms.TextBox
      Me.Label1 = New System.Windows.Forms.Label
      CType(Me.OSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'OSLabel
      '
      OSLabel.AutoSize = True
      OSLabel.Location = New System.Drawing.Point(124, 103)
      OSLabel.Name = "OSLabel"
      OSLabel.Size = New System.Drawing.Size(25, 13)
      OSLabel.TabIndex = 1
      OSLabel.Text = "OS:"
      OSLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'OS_VersionLabel
      '
      OS_VersionLabel.AutoSize = True
      OS_VersionLabel.Location = New System.Drawing.Point(86, 139)
      OS_VersionLabel.Name = "OS_VersionLabel"
      OS_VersionLabel.Size = New System.Drawing.Size(63, 13)
      OS_VersionLabel.TabIndex = 3
      OS_VersionLabel.Text = "OS Version:"
      OS_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'OS_InstallDateLabel
      '
      OS_InstallDateLabel.AutoSize = True
      OS_InstallDateLabel.Location = New System.Drawing.Point(68, 175)
      OS_InstallDateLabel.Name = "OS_InstallDateLabel"
      OS_InstallDateLabel.Size = New System.Drawing.Size(81, 13)
      OS_InstallDateLabel.TabIndex = 5
      OS_InstallDateLabel.Text = "OS Install Date:"
      OS_InstallDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'OS_RegUserLabel
      '
      OS_RegUserLabel.AutoSize = True
      OS_RegUserLabel.Location = New System.Drawing.Point(76, 211)
      OS_RegUserLabel.Name = "OS_RegUserLabel"
      OS_RegUserLabel.Size = New System.Drawing.Size(73, 13)
      OS_RegUserLabel.TabIndex = 7
      OS_RegUserLabel.Text = "OS Reg User:"
      OS_RegUserLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'OS_OrganizationLabel
      '
      OS_OrganizationLabel.AutoSize = True
      OS_OrganizationLabel.Location = New System.Drawing.Point(62, 247)
      OS_OrganizationLabel.Name = "OS_OrganizationLabel"
      OS_OrganizationLabel.Size = New System.Drawing.Size(87, 13)
      OS_OrganizationLabel.TabIndex = 9
      OS_OrganizationLabel.Text = "OS Organization:"
      OS_OrganizationLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'OS_SerialNumberLabel
      '
      OS_SerialNumberLabel.AutoSize = True
      OS_SerialNumberLabel.Location = New System.Drawing.Point(55, 283)
      OS_SerialNumberLabel.Name = "OS_SerialNumberLabel"
      OS_SerialNumberLabel.Size = New System.Drawing.Size(94, 13)
      OS_SerialNumberLabel.TabIndex = 11
      OS_SerialNumberLabel.Text = "OS Serial Number:"
      OS_SerialNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
      '
      'OSTextBox
      '
      Me.OSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OSBindingSource, "OS", True))
      Me.OSTextBox.Location = New System.Drawing.Point(155, 100)
      Me.OSTextBox.Name = "OSTextBox"
      Me.OSTextBox.Size = New System.Drawing.Size(459, 20)
      Me.OSTextBox.TabIndex = 2
      '
      'OS_VersionTextBox
      '
      Me.OS_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OSBindingSource, "OS_Version", True))
      Me.OS_VersionTextBox.Location = New System.Drawing.Point(155, 136)
      Me.OS_VersionTextBox.Name = "OS_VersionTextBox"
      Me.OS_VersionTextBox.Size = New System.Drawing.Size(141, 20)
      Me.OS_VersionTextBox.TabIndex = 4
      '
      'OS_InstallDateTextBox
      '
      Me.OS_InstallDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OSBindingSource, "OS_InstallDate", True))
      Me.OS_InstallDateTextBox.Location = New System.Drawing.Point(155, 172)
      Me.OS_InstallDateTextBox.Name = "OS_InstallDateTextBox"
      Me.OS_InstallDateTextBox.Size = New System.Drawing.Size(141, 20)
      Me.OS_InstallDateTextBox.TabIndex = 6
      '
      'OS_RegUserTextBox
      '
      Me.OS_RegUserTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OSBindingSource, "OS_RegUser", True))
      Me.OS_RegUserTextBox.Location = New System.Drawing.Point(155, 208)
      Me.OS_RegUserTextBox.Name = "OS_RegUserTextBox"
      Me.OS_RegUserTextBox.Size = New System.Drawing.Size(326, 20)
      Me.OS_RegUserTextBox.TabIndex = 8
      '
      'OS_OrganizationTextBox
      '
      Me.OS_OrganizationTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OSBindingSource, "OS_Organization", True))
      Me.OS_OrganizationTextBox.Location = New System.Drawing.Point(155, 244)
      Me.OS_OrganizationTextBox.Name = "OS_OrganizationTextBox"
      Me.OS_OrganizationTextBox.Size = New System.Drawing.Size(326, 20)
      Me.OS_OrganizationTextBox.TabIndex = 10
      '
      'OS_SerialNumberTextBox
      '
      Me.OS_SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.OSBindingSource, "OS_SerialNumber", True))
      Me.OS_SerialNumberTextBox.Location = New System.Drawing.Point(155, 280)
      Me.OS_SerialNumberTextBox.Name = "OS_SerialNumberTextBox"
      Me.OS_SerialNumberTextBox.Size = New System.Drawing.Size(238, 20)
      Me.OS_SerialNumberTextBox.TabIndex = 12
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.Label1.Location = New System.Drawing.Point(299, 50)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(152, 20)
      Me.Label1.TabIndex = 24
      Me.Label1.Text = "Operating System"
      '
      'ucOS
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(OS_SerialNumberLabel)
      Me.Controls.Add(Me.OS_SerialNumberTextBox)
      Me.Controls.Add(OS_OrganizationLabel)
      Me.Controls.Add(Me.OS_OrganizationTextBox)
      Me.Controls.Add(OS_RegUserLabel)
      Me.Controls.Add(Me.OS_RegUserTextBox)
      Me.Controls.Add(OS_InstallDateLabel)
      Me.Controls.Add(Me.OS_InstallDateTextBox)
      Me.Controls.Add(OS_VersionLabel)
      Me.Controls.Add(Me.OS_VersionTextBox)
      Me.Controls.Add(OSLabel)
      Me.Controls.Add(Me.OSTextBox)
      Me.Name = "ucOS"
      Me.Size = New System.Drawing.Size(768, 631)
      CType(Me.OSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

  End Sub
  Friend WithEvents OSBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents OSTextBox As System.Windows.Forms.TextBox
  Friend WithEvents OS_VersionTextBox As System.Windows.Forms.TextBox
  Friend WithEvents OS_InstallDateTextBox As System.Windows.Forms.TextBox
  Friend WithEvents OS_RegUserTextBox As System.Windows.Forms.TextBox
  Friend WithEvents OS_OrganizationTextBox As System.Windows.Forms.TextBox
  Friend WithEvents OS_SerialNumberTextBox As System.Windows.Forms.TextBox
  Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
