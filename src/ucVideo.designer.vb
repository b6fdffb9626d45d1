<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVideo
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
        Dim VideoLabel As System.Windows.Forms.Label
        Dim Video_FrequencyLabel As System.Windows.Forms.Label
        Dim Video_ScanModeLabel As System.Windows.Forms.Label
        Dim Video_DriverLabel As System.Windows.Forms.Label
        Dim Video_AdapterRAMLabel As System.Windows.Forms.Label
        Dim Video_ResolutionLabel As System.Windows.Forms.Label
        Dim Video_ColorDepthLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucVideo))
        Me.VideoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.VideoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.VideoTextBox = New System.Windows.Forms.TextBox()
        Me.Video_FrequencyTextBox = New System.Windows.Forms.TextBox()
        Me.Video_ScanModeTextBox = New System.Windows.Forms.TextBox()
        Me.Video_DriverTextBox = New System.Windows.Forms.TextBox()
        Me.Video_AdapterRAMTextBox = New System.Windows.Forms.TextBox()
        Me.Video_ResolutionTextBox = New System.Windows.Forms.TextBox()
        Me.Video_ColorDepthTextBox = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        VideoLabel = New System.Windows.Forms.Label()
        Video_FrequencyLabel = New System.Windows.Forms.Label()
        Video_ScanModeLabel = New System.Windows.Forms.Label()
        Video_DriverLabel = New System.Windows.Forms.Label()
        Video_AdapterRAMLabel = New System.Windows.Forms.Label()
        Video_ResolutionLabel = New System.Windows.Forms.Label()
        Video_ColorDepthLabel = New System.Windows.Forms.Label()
        CType(Me.VideoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VideoBindingNavigator.SuspendLayout()
        CType(Me.VideoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VideoLabel
        '
        VideoLabel.AutoSize = True
        VideoLabel.Location = New System.Drawing.Point(110, 103)
        VideoLabel.Name = "VideoLabel"
        VideoLabel.Size = New System.Drawing.Size(37, 13)
        VideoLabel.TabIndex = 1
        VideoLabel.Text = "Video:"
        '
        'Video_FrequencyLabel
        '
        Video_FrequencyLabel.AutoSize = True
        Video_FrequencyLabel.Location = New System.Drawing.Point(57, 139)
        Video_FrequencyLabel.Name = "Video_FrequencyLabel"
        Video_FrequencyLabel.Size = New System.Drawing.Size(90, 13)
        Video_FrequencyLabel.TabIndex = 3
        Video_FrequencyLabel.Text = "Video Frequency:"
        '
        'Video_ScanModeLabel
        '
        Video_ScanModeLabel.AutoSize = True
        Video_ScanModeLabel.Location = New System.Drawing.Point(52, 175)
        Video_ScanModeLabel.Name = "Video_ScanModeLabel"
        Video_ScanModeLabel.Size = New System.Drawing.Size(95, 13)
        Video_ScanModeLabel.TabIndex = 5
        Video_ScanModeLabel.Text = "Video Scan Mode:"
        '
        'Video_DriverLabel
        '
        Video_DriverLabel.AutoSize = True
        Video_DriverLabel.Location = New System.Drawing.Point(79, 211)
        Video_DriverLabel.Name = "Video_DriverLabel"
        Video_DriverLabel.Size = New System.Drawing.Size(68, 13)
        Video_DriverLabel.TabIndex = 7
        Video_DriverLabel.Text = "Video Driver:"
        '
        'Video_AdapterRAMLabel
        '
        Video_AdapterRAMLabel.AutoSize = True
        Video_AdapterRAMLabel.Location = New System.Drawing.Point(43, 247)
        Video_AdapterRAMLabel.Name = "Video_AdapterRAMLabel"
        Video_AdapterRAMLabel.Size = New System.Drawing.Size(104, 13)
        Video_AdapterRAMLabel.TabIndex = 9
        Video_AdapterRAMLabel.Text = "Video Adapter RAM:"
        '
        'Video_ResolutionLabel
        '
        Video_ResolutionLabel.AutoSize = True
        Video_ResolutionLabel.Location = New System.Drawing.Point(57, 283)
        Video_ResolutionLabel.Name = "Video_ResolutionLabel"
        Video_ResolutionLabel.Size = New System.Drawing.Size(90, 13)
        Video_ResolutionLabel.TabIndex = 11
        Video_ResolutionLabel.Text = "Video Resolution:"
        '
        'Video_ColorDepthLabel
        '
        Video_ColorDepthLabel.AutoSize = True
        Video_ColorDepthLabel.Location = New System.Drawing.Point(51, 319)
        Video_ColorDepthLabel.Name = "Video_ColorDepthLabel"
        Video_ColorDepthLabel.Size = New System.Drawing.Size(96, 13)
        Video_ColorDepthLabel.TabIndex = 13
        Video_ColorDepthLabel.Text = "Video Color Depth:"
        '
        'VideoBindingNavigator
        '
        Me.VideoBindingNavigator.AddNewItem = Nothing
        Me.VideoBindingNavigator.BindingSource = Me.VideoBindingSource
        Me.VideoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.VideoBindingNavigator.DeleteItem = Nothing
        Me.VideoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.VideoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.VideoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.VideoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.VideoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.VideoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.VideoBindingNavigator.Name = "VideoBindingNavigator"
        Me.VideoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.VideoBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.VideoBindingNavigator.TabIndex = 0
        Me.VideoBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'VideoTextBox
        '
        Me.VideoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VideoBindingSource, "Video", True))
        Me.VideoTextBox.Location = New System.Drawing.Point(155, 100)
        Me.VideoTextBox.Name = "VideoTextBox"
        Me.VideoTextBox.Size = New System.Drawing.Size(423, 20)
        Me.VideoTextBox.TabIndex = 2
        '
        'Video_FrequencyTextBox
        '
        Me.Video_FrequencyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VideoBindingSource, "Video_Frequency", True))
        Me.Video_FrequencyTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Video_FrequencyTextBox.Name = "Video_FrequencyTextBox"
        Me.Video_FrequencyTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Video_FrequencyTextBox.TabIndex = 4
        '
        'Video_ScanModeTextBox
        '
        Me.Video_ScanModeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VideoBindingSource, "Video_ScanMode", True))
        Me.Video_ScanModeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Video_ScanModeTextBox.Name = "Video_ScanModeTextBox"
        Me.Video_ScanModeTextBox.Size = New System.Drawing.Size(173, 20)
        Me.Video_ScanModeTextBox.TabIndex = 6
        '
        'Video_DriverTextBox
        '
        Me.Video_DriverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VideoBindingSource, "Video_Driver", True))
        Me.Video_DriverTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Video_DriverTextBox.Name = "Video_DriverTextBox"
        Me.Video_DriverTextBox.Size = New System.Drawing.Size(173, 20)
        Me.Video_DriverTextBox.TabIndex = 8
        '
        'Video_AdapterRAMTextBox
        '
        Me.Video_AdapterRAMTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VideoBindingSource, "Video_AdapterRAM", True))
        Me.Video_AdapterRAMTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Video_AdapterRAMTextBox.Name = "Video_AdapterRAMTextBox"
        Me.Video_AdapterRAMTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Video_AdapterRAMTextBox.TabIndex = 10
        '
        'Video_ResolutionTextBox
        '
        Me.Video_ResolutionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VideoBindingSource, "Video_Resolution", True))
        Me.Video_ResolutionTextBox.Location = New System.Drawing.Point(155, 280)
        Me.Video_ResolutionTextBox.Name = "Video_ResolutionTextBox"
        Me.Video_ResolutionTextBox.Size = New System.Drawing.Size(173, 20)
        Me.Video_ResolutionTextBox.TabIndex = 12
        '
        'Video_ColorDepthTextBox
        '
        Me.Video_ColorDepthTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VideoBindingSource, "Video_ColorDepth", True))
        Me.Video_ColorDepthTextBox.Location = New System.Drawing.Point(155, 316)
        Me.Video_ColorDepthTextBox.Name = "Video_ColorDepthTextBox"
        Me.Video_ColorDepthTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Video_ColorDepthTextBox.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(316, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 20)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Video Display"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Hz (vertical)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(261, 247)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "KBytes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(261, 319)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Bits/Pixel"
        '
        'ucVideo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Video_ColorDepthLabel)
        Me.Controls.Add(Me.Video_ColorDepthTextBox)
        Me.Controls.Add(Video_ResolutionLabel)
        Me.Controls.Add(Me.Video_ResolutionTextBox)
        Me.Controls.Add(Video_AdapterRAMLabel)
        Me.Controls.Add(Me.Video_AdapterRAMTextBox)
        Me.Controls.Add(Video_DriverLabel)
        Me.Controls.Add(Me.Video_DriverTextBox)
        Me.Controls.Add(Video_ScanModeLabel)
        Me.Controls.Add(Me.Video_ScanModeTextBox)
        Me.Controls.Add(Video_FrequencyLabel)
        Me.Controls.Add(Me.Video_FrequencyTextBox)
        Me.Controls.Add(VideoLabel)
        Me.Controls.Add(Me.VideoTextBox)
        Me.Controls.Add(Me.VideoBindingNavigator)
        Me.Name = "ucVideo"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.VideoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VideoBindingNavigator.ResumeLayout(False)
        Me.VideoBindingNavigator.PerformLayout()
        CType(Me.VideoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VideoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VideoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VideoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Video_FrequencyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Video_ScanModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Video_DriverTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Video_AdapterRAMTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Video_ResolutionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Video_ColorDepthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label

End Class
