<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucShares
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
        Dim Share_DescLabel As System.Windows.Forms.Label
        Dim Share_PathLabel As System.Windows.Forms.Label
        Dim Share_TypeLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucShares))
        Me.SharesBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.SharesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Share_DescTextBox = New System.Windows.Forms.TextBox
        Me.Share_PathTextBox = New System.Windows.Forms.TextBox
        Me.Share_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Share_DescLabel = New System.Windows.Forms.Label
        Share_PathLabel = New System.Windows.Forms.Label
        Share_TypeLabel = New System.Windows.Forms.Label
        CType(Me.SharesBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SharesBindingNavigator.SuspendLayout()
        CType(Me.SharesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Share_DescLabel
        '
        Share_DescLabel.AutoSize = True
        Share_DescLabel.Location = New System.Drawing.Point(83, 103)
        Share_DescLabel.Name = "Share_DescLabel"
        Share_DescLabel.Size = New System.Drawing.Size(66, 13)
        Share_DescLabel.TabIndex = 1
        Share_DescLabel.Text = "Share Desc:"
        Share_DescLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Share_PathLabel
        '
        Share_PathLabel.AutoSize = True
        Share_PathLabel.Location = New System.Drawing.Point(86, 139)
        Share_PathLabel.Name = "Share_PathLabel"
        Share_PathLabel.Size = New System.Drawing.Size(63, 13)
        Share_PathLabel.TabIndex = 3
        Share_PathLabel.Text = "Share Path:"
        Share_PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Share_TypeLabel
        '
        Share_TypeLabel.AutoSize = True
        Share_TypeLabel.Location = New System.Drawing.Point(84, 175)
        Share_TypeLabel.Name = "Share_TypeLabel"
        Share_TypeLabel.Size = New System.Drawing.Size(65, 13)
        Share_TypeLabel.TabIndex = 5
        Share_TypeLabel.Text = "Share Type:"
        Share_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SharesBindingNavigator
        '
        Me.SharesBindingNavigator.AddNewItem = Nothing
        Me.SharesBindingNavigator.BindingSource = Me.SharesBindingSource
        Me.SharesBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.SharesBindingNavigator.DeleteItem = Nothing
        Me.SharesBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.SharesBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.SharesBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.SharesBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.SharesBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.SharesBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.SharesBindingNavigator.Name = "SharesBindingNavigator"
        Me.SharesBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.SharesBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.SharesBindingNavigator.TabIndex = 0
        Me.SharesBindingNavigator.Text = "BindingNavigator1"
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
        'Share_DescTextBox
        '
        Me.Share_DescTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SharesBindingSource, "Share_Desc", True))
        Me.Share_DescTextBox.Location = New System.Drawing.Point(155, 100)
        Me.Share_DescTextBox.Name = "Share_DescTextBox"
        Me.Share_DescTextBox.Size = New System.Drawing.Size(162, 20)
        Me.Share_DescTextBox.TabIndex = 2
        '
        'Share_PathTextBox
        '
        Me.Share_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Share_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SharesBindingSource, "Share_Path", True))
        Me.Share_PathTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Share_PathTextBox.Name = "Share_PathTextBox"
        Me.Share_PathTextBox.Size = New System.Drawing.Size(573, 20)
        Me.Share_PathTextBox.TabIndex = 4
        '
        'Share_TypeTextBox
        '
        Me.Share_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SharesBindingSource, "Share_Type", True))
        Me.Share_TypeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Share_TypeTextBox.Name = "Share_TypeTextBox"
        Me.Share_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Share_TypeTextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(307, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 20)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Network Shares"
        '
        'ucShares
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Share_TypeLabel)
        Me.Controls.Add(Me.Share_TypeTextBox)
        Me.Controls.Add(Share_PathLabel)
        Me.Controls.Add(Me.Share_PathTextBox)
        Me.Controls.Add(Share_DescLabel)
        Me.Controls.Add(Me.Share_DescTextBox)
        Me.Controls.Add(Me.SharesBindingNavigator)
        Me.Name = "ucShares"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.SharesBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SharesBindingNavigator.ResumeLayout(False)
        Me.SharesBindingNavigator.PerformLayout()
        CType(Me.SharesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SharesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SharesBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Share_DescTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Share_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Share_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
