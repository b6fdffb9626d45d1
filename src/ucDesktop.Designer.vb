<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDesktop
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
        Me.components = New System.ComponentModel.Container
        Dim ID_ProfileLabel As System.Windows.Forms.Label
        Dim Desktop_WallpaperLabel As System.Windows.Forms.Label
        Dim Desktop_ScreenSaverLabel As System.Windows.Forms.Label
        Dim Desktop_SS_ActiveLabel As System.Windows.Forms.Label
        Dim Desktop_SS_TimeoutLabel As System.Windows.Forms.Label
        Dim Desktop_SS_IsSecureLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucDesktop))
        Me.DesktopBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.DesktopBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ID_ProfileTextBox = New System.Windows.Forms.TextBox()
        Me.Desktop_WallpaperTextBox = New System.Windows.Forms.TextBox()
        Me.Desktop_ScreenSaverTextBox = New System.Windows.Forms.TextBox()
        Me.Desktop_SS_ActiveCheckBox = New System.Windows.Forms.CheckBox()
        Me.Desktop_SS_TimeoutTextBox = New System.Windows.Forms.TextBox()
        Me.Desktop_SS_IsSecureCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        ID_ProfileLabel = New System.Windows.Forms.Label()
        Desktop_WallpaperLabel = New System.Windows.Forms.Label()
        Desktop_ScreenSaverLabel = New System.Windows.Forms.Label()
        Desktop_SS_ActiveLabel = New System.Windows.Forms.Label()
        Desktop_SS_TimeoutLabel = New System.Windows.Forms.Label()
        Desktop_SS_IsSecureLabel = New System.Windows.Forms.Label()
        CType(Me.DesktopBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DesktopBindingNavigator.SuspendLayout()
        CType(Me.DesktopBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ID_ProfileLabel
        '
        ID_ProfileLabel.AutoSize = True
        ID_ProfileLabel.Location = New System.Drawing.Point(96, 103)
        ID_ProfileLabel.Name = "ID_ProfileLabel"
        ID_ProfileLabel.Size = New System.Drawing.Size(53, 13)
        ID_ProfileLabel.TabIndex = 1
        ID_ProfileLabel.Text = "ID Profile:"
        ID_ProfileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Desktop_WallpaperLabel
        '
        Desktop_WallpaperLabel.AutoSize = True
        Desktop_WallpaperLabel.Location = New System.Drawing.Point(48, 138)
        Desktop_WallpaperLabel.Name = "Desktop_WallpaperLabel"
        Desktop_WallpaperLabel.Size = New System.Drawing.Size(101, 13)
        Desktop_WallpaperLabel.TabIndex = 3
        Desktop_WallpaperLabel.Text = "Desktop Wallpaper:"
        Desktop_WallpaperLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Desktop_ScreenSaverLabel
        '
        Desktop_ScreenSaverLabel.AutoSize = True
        Desktop_ScreenSaverLabel.Location = New System.Drawing.Point(31, 174)
        Desktop_ScreenSaverLabel.Name = "Desktop_ScreenSaverLabel"
        Desktop_ScreenSaverLabel.Size = New System.Drawing.Size(118, 13)
        Desktop_ScreenSaverLabel.TabIndex = 5
        Desktop_ScreenSaverLabel.Text = "Desktop Screen Saver:"
        Desktop_ScreenSaverLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Desktop_SS_ActiveLabel
        '
        Desktop_SS_ActiveLabel.AutoSize = True
        Desktop_SS_ActiveLabel.Location = New System.Drawing.Point(49, 212)
        Desktop_SS_ActiveLabel.Name = "Desktop_SS_ActiveLabel"
        Desktop_SS_ActiveLabel.Size = New System.Drawing.Size(100, 13)
        Desktop_SS_ActiveLabel.TabIndex = 7
        Desktop_SS_ActiveLabel.Text = "Desktop SS Active:"
        Desktop_SS_ActiveLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Desktop_SS_TimeoutLabel
        '
        Desktop_SS_TimeoutLabel.AutoSize = True
        Desktop_SS_TimeoutLabel.Location = New System.Drawing.Point(41, 250)
        Desktop_SS_TimeoutLabel.Name = "Desktop_SS_TimeoutLabel"
        Desktop_SS_TimeoutLabel.Size = New System.Drawing.Size(108, 13)
        Desktop_SS_TimeoutLabel.TabIndex = 9
        Desktop_SS_TimeoutLabel.Text = "Desktop SS Timeout:"
        Desktop_SS_TimeoutLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Desktop_SS_IsSecureLabel
        '
        Desktop_SS_IsSecureLabel.AutoSize = True
        Desktop_SS_IsSecureLabel.Location = New System.Drawing.Point(34, 288)
        Desktop_SS_IsSecureLabel.Name = "Desktop_SS_IsSecureLabel"
        Desktop_SS_IsSecureLabel.Size = New System.Drawing.Size(115, 13)
        Desktop_SS_IsSecureLabel.TabIndex = 11
        Desktop_SS_IsSecureLabel.Text = "Desktop SS Is Secure:"
        Desktop_SS_IsSecureLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DesktopBindingNavigator
        '
        Me.DesktopBindingNavigator.AddNewItem = Nothing
        Me.DesktopBindingNavigator.BindingSource = Me.DesktopBindingSource
        Me.DesktopBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DesktopBindingNavigator.DeleteItem = Nothing
        Me.DesktopBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.DesktopBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DesktopBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DesktopBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DesktopBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DesktopBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DesktopBindingNavigator.Name = "DesktopBindingNavigator"
        Me.DesktopBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DesktopBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.DesktopBindingNavigator.TabIndex = 0
        Me.DesktopBindingNavigator.Text = "BindingNavigator1"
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
        'ID_ProfileTextBox
        '
        Me.ID_ProfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DesktopBindingSource, "ID_Profile", True))
        Me.ID_ProfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ID_ProfileTextBox.Name = "ID_ProfileTextBox"
        Me.ID_ProfileTextBox.Size = New System.Drawing.Size(148, 20)
        Me.ID_ProfileTextBox.TabIndex = 2
        '
        'Desktop_WallpaperTextBox
        '
        Me.Desktop_WallpaperTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Desktop_WallpaperTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DesktopBindingSource, "Desktop_Wallpaper", True))
        Me.Desktop_WallpaperTextBox.Location = New System.Drawing.Point(155, 135)
        Me.Desktop_WallpaperTextBox.Name = "Desktop_WallpaperTextBox"
        Me.Desktop_WallpaperTextBox.Size = New System.Drawing.Size(578, 20)
        Me.Desktop_WallpaperTextBox.TabIndex = 4
        '
        'Desktop_ScreenSaverTextBox
        '
        Me.Desktop_ScreenSaverTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Desktop_ScreenSaverTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DesktopBindingSource, "Desktop_ScreenSaver", True))
        Me.Desktop_ScreenSaverTextBox.Location = New System.Drawing.Point(155, 171)
        Me.Desktop_ScreenSaverTextBox.Name = "Desktop_ScreenSaverTextBox"
        Me.Desktop_ScreenSaverTextBox.Size = New System.Drawing.Size(578, 20)
        Me.Desktop_ScreenSaverTextBox.TabIndex = 6
        '
        'Desktop_SS_ActiveCheckBox
        '
        Me.Desktop_SS_ActiveCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DesktopBindingSource, "Desktop_SS_Active", True))
        Me.Desktop_SS_ActiveCheckBox.Location = New System.Drawing.Point(155, 207)
        Me.Desktop_SS_ActiveCheckBox.Name = "Desktop_SS_ActiveCheckBox"
        Me.Desktop_SS_ActiveCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Desktop_SS_ActiveCheckBox.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.Desktop_SS_ActiveCheckBox, "Is the Screen Saver feature currently enabled?")
        '
        'Desktop_SS_TimeoutTextBox
        '
        Me.Desktop_SS_TimeoutTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DesktopBindingSource, "Desktop_SS_Timeout", True))
        Me.Desktop_SS_TimeoutTextBox.Location = New System.Drawing.Point(155, 247)
        Me.Desktop_SS_TimeoutTextBox.Name = "Desktop_SS_TimeoutTextBox"
        Me.Desktop_SS_TimeoutTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Desktop_SS_TimeoutTextBox.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.Desktop_SS_TimeoutTextBox, "The timeout (in seconds) whereby the screensaver is started")
        '
        'Desktop_SS_IsSecureCheckBox
        '
        Me.Desktop_SS_IsSecureCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.DesktopBindingSource, "Desktop_SS_IsSecure", True))
        Me.Desktop_SS_IsSecureCheckBox.Location = New System.Drawing.Point(155, 283)
        Me.Desktop_SS_IsSecureCheckBox.Name = "Desktop_SS_IsSecureCheckBox"
        Me.Desktop_SS_IsSecureCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.Desktop_SS_IsSecureCheckBox.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.Desktop_SS_IsSecureCheckBox, "Does the screen save require a password to unlock?")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(273, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(204, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "User's Desktop Settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(264, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Seconds"
        '
        'ucDesktop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Desktop_SS_IsSecureLabel)
        Me.Controls.Add(Me.Desktop_SS_IsSecureCheckBox)
        Me.Controls.Add(Desktop_SS_TimeoutLabel)
        Me.Controls.Add(Me.Desktop_SS_TimeoutTextBox)
        Me.Controls.Add(Desktop_SS_ActiveLabel)
        Me.Controls.Add(Me.Desktop_SS_ActiveCheckBox)
        Me.Controls.Add(Desktop_ScreenSaverLabel)
        Me.Controls.Add(Me.Desktop_ScreenSaverTextBox)
        Me.Controls.Add(Desktop_WallpaperLabel)
        Me.Controls.Add(Me.Desktop_WallpaperTextBox)
        Me.Controls.Add(ID_ProfileLabel)
        Me.Controls.Add(Me.ID_ProfileTextBox)
        Me.Controls.Add(Me.DesktopBindingNavigator)
        Me.Name = "ucDesktop"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.DesktopBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DesktopBindingNavigator.ResumeLayout(False)
        Me.DesktopBindingNavigator.PerformLayout()
        CType(Me.DesktopBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DesktopBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DesktopBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ID_ProfileTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Desktop_WallpaperTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Desktop_ScreenSaverTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Desktop_SS_ActiveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Desktop_SS_TimeoutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Desktop_SS_IsSecureCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
