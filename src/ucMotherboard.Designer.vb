<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMotherboard
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Me.MotherboardTextBox = New System.Windows.Forms.TextBox()
        Me.MotherboardBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Motherboard_ModelTextBox = New System.Windows.Forms.TextBox()
        Me.Motherboard_SerialNumberTextBox = New System.Windows.Forms.TextBox()
        Me.Motherboard_VersionTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Dim Motherboard_ModelLabel As System.Windows.Forms.Label
        Dim Motherboard_SerialNumberLabel As System.Windows.Forms.Label
        Dim Motherboard_VersionLabel As System.Windows.Forms.Label
        Dim MotherboardLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Motherboard_ModelLabel = New System.Windows.Forms.Label()
        Motherboard_SerialNumberLabel = New System.Windows.Forms.Label()
        Motherboard_VersionLabel = New System.Windows.Forms.Label()
        CType(Me.MotherboardBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MotherboardLabel
        '
        MotherboardLabel.AutoSize = True
        MotherboardLabel.Location = New System.Drawing.Point(79, 103)
        MotherboardLabel.Name = "MotherboardLabel"
        MotherboardLabel.Size = New System.Drawing.Size(70, 13)
        MotherboardLabel.TabIndex = 1
        MotherboardLabel.Text = "Motherboard:"
        MotherboardLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Motherboard_ModelLabel
        '
        Motherboard_ModelLabel.AutoSize = True
        Motherboard_ModelLabel.Location = New System.Drawing.Point(47, 139)
        Motherboard_ModelLabel.Name = "Motherboard_ModelLabel"
        Motherboard_ModelLabel.Size = New System.Drawing.Size(102, 13)
        Motherboard_ModelLabel.TabIndex = 3
        Motherboard_ModelLabel.Text = "Motherboard Model:"
        Motherboard_ModelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Motherboard_SerialNumberLabel
        '
        Motherboard_SerialNumberLabel.AutoSize = True
        Motherboard_SerialNumberLabel.Location = New System.Drawing.Point(10, 175)
        Motherboard_SerialNumberLabel.Name = "Motherboard_SerialNumberLabel"
        Motherboard_SerialNumberLabel.Size = New System.Drawing.Size(139, 13)
        Motherboard_SerialNumberLabel.TabIndex = 5
        Motherboard_SerialNumberLabel.Text = "Motherboard Serial Number:"
        Motherboard_SerialNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Motherboard_VersionLabel
        '
        Motherboard_VersionLabel.AutoSize = True
        Motherboard_VersionLabel.Location = New System.Drawing.Point(41, 211)
        Motherboard_VersionLabel.Name = "Motherboard_VersionLabel"
        Motherboard_VersionLabel.Size = New System.Drawing.Size(108, 13)
        Motherboard_VersionLabel.TabIndex = 7
        Motherboard_VersionLabel.Text = "Motherboard Version:"
        Motherboard_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MotherboardTextBox
        '
        Me.MotherboardTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotherboardBindingSource, "Motherboard", True))
        Me.MotherboardTextBox.Location = New System.Drawing.Point(155, 100)
        Me.MotherboardTextBox.Name = "MotherboardTextBox"
        Me.MotherboardTextBox.Size = New System.Drawing.Size(256, 20)
        Me.MotherboardTextBox.TabIndex = 2
        '
        'MotherboardBindingSource
        '
        '
        'Motherboard_ModelTextBox
        '
        Me.Motherboard_ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotherboardBindingSource, "Motherboard_Model", True))
        Me.Motherboard_ModelTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Motherboard_ModelTextBox.Name = "Motherboard_ModelTextBox"
        Me.Motherboard_ModelTextBox.Size = New System.Drawing.Size(256, 20)
        Me.Motherboard_ModelTextBox.TabIndex = 4
        '
        'Motherboard_SerialNumberTextBox
        '
        Me.Motherboard_SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotherboardBindingSource, "Motherboard_SerialNumber", True))
        Me.Motherboard_SerialNumberTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Motherboard_SerialNumberTextBox.Name = "Motherboard_SerialNumberTextBox"
        Me.Motherboard_SerialNumberTextBox.Size = New System.Drawing.Size(256, 20)
        Me.Motherboard_SerialNumberTextBox.TabIndex = 6
        '
        'Motherboard_VersionTextBox
        '
        Me.Motherboard_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MotherboardBindingSource, "Motherboard_Version", True))
        Me.Motherboard_VersionTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Motherboard_VersionTextBox.Name = "Motherboard_VersionTextBox"
        Me.Motherboard_VersionTextBox.Size = New System.Drawing.Size(148, 20)
        Me.Motherboard_VersionTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(320, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Motherboard"
        '
        'ucMotherboard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Motherboard_VersionLabel)
        Me.Controls.Add(Me.Motherboard_VersionTextBox)
        Me.Controls.Add(Motherboard_SerialNumberLabel)
        Me.Controls.Add(Me.Motherboard_SerialNumberTextBox)
        Me.Controls.Add(Motherboard_ModelLabel)
        Me.Controls.Add(Me.Motherboard_ModelTextBox)
        Me.Controls.Add(MotherboardLabel)
        Me.Controls.Add(Me.MotherboardTextBox)
        Me.Name = "ucMotherboard"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.MotherboardBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MotherboardBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MotherboardTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Motherboard_ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Motherboard_SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Motherboard_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
