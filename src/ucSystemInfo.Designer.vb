<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSystemInfo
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
        Dim System_ManufacturerLabel As System.Windows.Forms.Label
        Dim System_ModelLabel As System.Windows.Forms.Label
        Dim System_SerialNumberLabel As System.Windows.Forms.Label
        Dim System_UUIDLabel As System.Windows.Forms.Label
        Me.SystemInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.System_ManufacturerTextBox = New System.Windows.Forms.TextBox
        Me.System_ModelTextBox = New System.Windows.Forms.TextBox
        Me.System_SerialNumberTextBox = New System.Windows.Forms.TextBox
        Me.System_UUIDTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        System_ManufacturerLabel = New System.Windows.Forms.Label
        System_ModelLabel = New System.Windows.Forms.Label
        System_SerialNumberLabel = New System.Windows.Forms.Label
        System_UUIDLabel = New System.Windows.Forms.Label
        CType(Me.SystemInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'System_ManufacturerLabel
        '
        System_ManufacturerLabel.AutoSize = True
        System_ManufacturerLabel.Location = New System.Drawing.Point(39, 103)
        System_ManufacturerLabel.Name = "System_ManufacturerLabel"
        System_ManufacturerLabel.Size = New System.Drawing.Size(110, 13)
        System_ManufacturerLabel.TabIndex = 1
        System_ManufacturerLabel.Text = "System Manufacturer:"
        System_ManufacturerLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'System_ModelLabel
        '
        System_ModelLabel.AutoSize = True
        System_ModelLabel.Location = New System.Drawing.Point(73, 139)
        System_ModelLabel.Name = "System_ModelLabel"
        System_ModelLabel.Size = New System.Drawing.Size(76, 13)
        System_ModelLabel.TabIndex = 3
        System_ModelLabel.Text = "System Model:"
        System_ModelLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'System_SerialNumberLabel
        '
        System_SerialNumberLabel.AutoSize = True
        System_SerialNumberLabel.Location = New System.Drawing.Point(36, 175)
        System_SerialNumberLabel.Name = "System_SerialNumberLabel"
        System_SerialNumberLabel.Size = New System.Drawing.Size(113, 13)
        System_SerialNumberLabel.TabIndex = 5
        System_SerialNumberLabel.Text = "System Serial Number:"
        System_SerialNumberLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'System_UUIDLabel
        '
        System_UUIDLabel.AutoSize = True
        System_UUIDLabel.Location = New System.Drawing.Point(75, 211)
        System_UUIDLabel.Name = "System_UUIDLabel"
        System_UUIDLabel.Size = New System.Drawing.Size(74, 13)
        System_UUIDLabel.TabIndex = 7
        System_UUIDLabel.Text = "System UUID:"
        System_UUIDLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'System_ManufacturerTextBox
        '
        Me.System_ManufacturerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemInfoBindingSource, "System_Manufacturer", True))
        Me.System_ManufacturerTextBox.Location = New System.Drawing.Point(155, 100)
        Me.System_ManufacturerTextBox.Name = "System_ManufacturerTextBox"
        Me.System_ManufacturerTextBox.Size = New System.Drawing.Size(319, 20)
        Me.System_ManufacturerTextBox.TabIndex = 2
        '
        'System_ModelTextBox
        '
        Me.System_ModelTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemInfoBindingSource, "System_Model", True))
        Me.System_ModelTextBox.Location = New System.Drawing.Point(155, 136)
        Me.System_ModelTextBox.Name = "System_ModelTextBox"
        Me.System_ModelTextBox.Size = New System.Drawing.Size(188, 20)
        Me.System_ModelTextBox.TabIndex = 4
        '
        'System_SerialNumberTextBox
        '
        Me.System_SerialNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemInfoBindingSource, "System_SerialNumber", True))
        Me.System_SerialNumberTextBox.Location = New System.Drawing.Point(155, 172)
        Me.System_SerialNumberTextBox.Name = "System_SerialNumberTextBox"
        Me.System_SerialNumberTextBox.Size = New System.Drawing.Size(188, 20)
        Me.System_SerialNumberTextBox.TabIndex = 6
        '
        'System_UUIDTextBox
        '
        Me.System_UUIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SystemInfoBindingSource, "System_UUID", True))
        Me.System_UUIDTextBox.Location = New System.Drawing.Point(155, 208)
        Me.System_UUIDTextBox.Name = "System_UUIDTextBox"
        Me.System_UUIDTextBox.Size = New System.Drawing.Size(258, 20)
        Me.System_UUIDTextBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.System_UUIDTextBox, "The Universally Unique Identifier (UUID)")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(293, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 20)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "System Information"
        '
        'ucSystemInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(System_UUIDLabel)
        Me.Controls.Add(Me.System_UUIDTextBox)
        Me.Controls.Add(System_SerialNumberLabel)
        Me.Controls.Add(Me.System_SerialNumberTextBox)
        Me.Controls.Add(System_ModelLabel)
        Me.Controls.Add(Me.System_ModelTextBox)
        Me.Controls.Add(System_ManufacturerLabel)
        Me.Controls.Add(Me.System_ManufacturerTextBox)
        Me.Name = "ucSystemInfo"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.SystemInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SystemInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents System_ManufacturerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents System_ModelTextBox As System.Windows.Forms.TextBox
    Friend WithEvents System_SerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents System_UUIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
