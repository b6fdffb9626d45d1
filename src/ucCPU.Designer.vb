<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCPU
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
        Dim CPULabel As System.Windows.Forms.Label
        Dim CPU_NameLabel As System.Windows.Forms.Label
        Dim CPU_SocketLabel As System.Windows.Forms.Label
        Dim CPU_SpeedLabel As System.Windows.Forms.Label
        Dim CPU_ExtSpeedLabel As System.Windows.Forms.Label
        Dim CPU_CountLabel As System.Windows.Forms.Label
        Me.CPUTextBox = New System.Windows.Forms.TextBox
        Me.CPUBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CPU_NameTextBox = New System.Windows.Forms.TextBox
        Me.CPU_SocketTextBox = New System.Windows.Forms.TextBox
        Me.CPU_SpeedTextBox = New System.Windows.Forms.TextBox
        Me.CPU_ExtSpeedTextBox = New System.Windows.Forms.TextBox
        Me.CPU_CountTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        CPULabel = New System.Windows.Forms.Label
        CPU_NameLabel = New System.Windows.Forms.Label
        CPU_SocketLabel = New System.Windows.Forms.Label
        CPU_SpeedLabel = New System.Windows.Forms.Label
        CPU_ExtSpeedLabel = New System.Windows.Forms.Label
        CPU_CountLabel = New System.Windows.Forms.Label
        CType(Me.CPUBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CPULabel
        '
        CPULabel.AutoSize = True
        CPULabel.Location = New System.Drawing.Point(117, 103)
        CPULabel.Name = "CPULabel"
        CPULabel.Size = New System.Drawing.Size(32, 13)
        CPULabel.TabIndex = 1
        CPULabel.Text = "CPU:"
        CPULabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_NameLabel
        '
        CPU_NameLabel.AutoSize = True
        CPU_NameLabel.Location = New System.Drawing.Point(86, 139)
        CPU_NameLabel.Name = "CPU_NameLabel"
        CPU_NameLabel.Size = New System.Drawing.Size(63, 13)
        CPU_NameLabel.TabIndex = 3
        CPU_NameLabel.Text = "CPU Name:"
        CPU_NameLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_SocketLabel
        '
        CPU_SocketLabel.AutoSize = True
        CPU_SocketLabel.Location = New System.Drawing.Point(80, 175)
        CPU_SocketLabel.Name = "CPU_SocketLabel"
        CPU_SocketLabel.Size = New System.Drawing.Size(69, 13)
        CPU_SocketLabel.TabIndex = 5
        CPU_SocketLabel.Text = "CPU Socket:"
        CPU_SocketLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_SpeedLabel
        '
        CPU_SpeedLabel.AutoSize = True
        CPU_SpeedLabel.Location = New System.Drawing.Point(83, 211)
        CPU_SpeedLabel.Name = "CPU_SpeedLabel"
        CPU_SpeedLabel.Size = New System.Drawing.Size(66, 13)
        CPU_SpeedLabel.TabIndex = 7
        CPU_SpeedLabel.Text = "CPU Speed:"
        CPU_SpeedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_ExtSpeedLabel
        '
        CPU_ExtSpeedLabel.AutoSize = True
        CPU_ExtSpeedLabel.Location = New System.Drawing.Point(65, 247)
        CPU_ExtSpeedLabel.Name = "CPU_ExtSpeedLabel"
        CPU_ExtSpeedLabel.Size = New System.Drawing.Size(84, 13)
        CPU_ExtSpeedLabel.TabIndex = 9
        CPU_ExtSpeedLabel.Text = "CPU Ext Speed:"
        CPU_ExtSpeedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPU_CountLabel
        '
        CPU_CountLabel.AutoSize = True
        CPU_CountLabel.Location = New System.Drawing.Point(86, 283)
        CPU_CountLabel.Name = "CPU_CountLabel"
        CPU_CountLabel.Size = New System.Drawing.Size(63, 13)
        CPU_CountLabel.TabIndex = 11
        CPU_CountLabel.Text = "CPU Count:"
        CPU_CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CPUTextBox
        '
        Me.CPUTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CPUBindingSource, "CPU", True))
        Me.CPUTextBox.Location = New System.Drawing.Point(155, 100)
        Me.CPUTextBox.Name = "CPUTextBox"
        Me.CPUTextBox.Size = New System.Drawing.Size(142, 20)
        Me.CPUTextBox.TabIndex = 2
        '
        'CPUBindingSource
        '
        '
        'CPU_NameTextBox
        '
        Me.CPU_NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CPUBindingSource, "CPU_Name", True))
        Me.CPU_NameTextBox.Location = New System.Drawing.Point(155, 136)
        Me.CPU_NameTextBox.Name = "CPU_NameTextBox"
        Me.CPU_NameTextBox.Size = New System.Drawing.Size(265, 20)
        Me.CPU_NameTextBox.TabIndex = 4
        '
        'CPU_SocketTextBox
        '
        Me.CPU_SocketTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CPUBindingSource, "CPU_Socket", True))
        Me.CPU_SocketTextBox.Location = New System.Drawing.Point(155, 172)
        Me.CPU_SocketTextBox.Name = "CPU_SocketTextBox"
        Me.CPU_SocketTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CPU_SocketTextBox.TabIndex = 6
        '
        'CPU_SpeedTextBox
        '
        Me.CPU_SpeedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CPUBindingSource, "CPU_Speed", True))
        Me.CPU_SpeedTextBox.Location = New System.Drawing.Point(155, 208)
        Me.CPU_SpeedTextBox.Name = "CPU_SpeedTextBox"
        Me.CPU_SpeedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CPU_SpeedTextBox.TabIndex = 8
        '
        'CPU_ExtSpeedTextBox
        '
        Me.CPU_ExtSpeedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CPUBindingSource, "CPU_ExtSpeed", True))
        Me.CPU_ExtSpeedTextBox.Location = New System.Drawing.Point(155, 244)
        Me.CPU_ExtSpeedTextBox.Name = "CPU_ExtSpeedTextBox"
        Me.CPU_ExtSpeedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CPU_ExtSpeedTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.CPU_ExtSpeedTextBox, "The ""external"" speed of the system bus")
        '
        'CPU_CountTextBox
        '
        Me.CPU_CountTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CPUBindingSource, "CPU_Count", True))
        Me.CPU_CountTextBox.Location = New System.Drawing.Point(155, 280)
        Me.CPU_CountTextBox.Name = "CPU_CountTextBox"
        Me.CPU_CountTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CPU_CountTextBox.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(304, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 20)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Processor (CPU)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 211)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Mhz"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(261, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "Mhz"
        '
        'ucCPU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(CPU_CountLabel)
        Me.Controls.Add(Me.CPU_CountTextBox)
        Me.Controls.Add(CPU_ExtSpeedLabel)
        Me.Controls.Add(Me.CPU_ExtSpeedTextBox)
        Me.Controls.Add(CPU_SpeedLabel)
        Me.Controls.Add(Me.CPU_SpeedTextBox)
        Me.Controls.Add(CPU_SocketLabel)
        Me.Controls.Add(Me.CPU_SocketTextBox)
        Me.Controls.Add(CPU_NameLabel)
        Me.Controls.Add(Me.CPU_NameTextBox)
        Me.Controls.Add(CPULabel)
        Me.Controls.Add(Me.CPUTextBox)
        Me.Name = "ucCPU"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.CPUBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CPUBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CPUTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_SocketTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_SpeedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_ExtSpeedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CPU_CountTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
