<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFileInfo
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
        Dim FileInfo_PathLabel As System.Windows.Forms.Label
        Dim FileInfo_VersionLabel As System.Windows.Forms.Label
        Dim FileInfo_SizeLabel As System.Windows.Forms.Label
        Dim FileInfo_ModDateLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucFileInfo))
        Me.FileInfoBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.FileInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.FileInfo_PathTextBox = New System.Windows.Forms.TextBox
        Me.FileInfo_VersionTextBox = New System.Windows.Forms.TextBox
        Me.FileInfo_SizeTextBox = New System.Windows.Forms.TextBox
        Me.FileInfo_ModDateTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        FileInfo_PathLabel = New System.Windows.Forms.Label
        FileInfo_VersionLabel = New System.Windows.Forms.Label
        FileInfo_SizeLabel = New System.Windows.Forms.Label
        FileInfo_ModDateLabel = New System.Windows.Forms.Label
        CType(Me.FileInfoBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FileInfoBindingNavigator.SuspendLayout()
        CType(Me.FileInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FileInfo_PathLabel
        '
        FileInfo_PathLabel.AutoSize = True
        FileInfo_PathLabel.Location = New System.Drawing.Point(76, 103)
        FileInfo_PathLabel.Name = "FileInfo_PathLabel"
        FileInfo_PathLabel.Size = New System.Drawing.Size(72, 13)
        FileInfo_PathLabel.TabIndex = 1
        FileInfo_PathLabel.Text = "File Info Path:"
        FileInfo_PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FileInfo_VersionLabel
        '
        FileInfo_VersionLabel.AutoSize = True
        FileInfo_VersionLabel.Location = New System.Drawing.Point(63, 139)
        FileInfo_VersionLabel.Name = "FileInfo_VersionLabel"
        FileInfo_VersionLabel.Size = New System.Drawing.Size(85, 13)
        FileInfo_VersionLabel.TabIndex = 3
        FileInfo_VersionLabel.Text = "File Info Version:"
        FileInfo_VersionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FileInfo_SizeLabel
        '
        FileInfo_SizeLabel.AutoSize = True
        FileInfo_SizeLabel.Location = New System.Drawing.Point(78, 175)
        FileInfo_SizeLabel.Name = "FileInfo_SizeLabel"
        FileInfo_SizeLabel.Size = New System.Drawing.Size(70, 13)
        FileInfo_SizeLabel.TabIndex = 5
        FileInfo_SizeLabel.Text = "File Info Size:"
        FileInfo_SizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FileInfo_ModDateLabel
        '
        FileInfo_ModDateLabel.AutoSize = True
        FileInfo_ModDateLabel.Location = New System.Drawing.Point(51, 211)
        FileInfo_ModDateLabel.Name = "FileInfo_ModDateLabel"
        FileInfo_ModDateLabel.Size = New System.Drawing.Size(97, 13)
        FileInfo_ModDateLabel.TabIndex = 7
        FileInfo_ModDateLabel.Text = "File Info Mod Date:"
        FileInfo_ModDateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FileInfoBindingNavigator
        '
        Me.FileInfoBindingNavigator.AddNewItem = Nothing
        Me.FileInfoBindingNavigator.BindingSource = Me.FileInfoBindingSource
        Me.FileInfoBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.FileInfoBindingNavigator.DeleteItem = Nothing
        Me.FileInfoBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.FileInfoBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.FileInfoBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.FileInfoBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.FileInfoBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.FileInfoBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.FileInfoBindingNavigator.Name = "FileInfoBindingNavigator"
        Me.FileInfoBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.FileInfoBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.FileInfoBindingNavigator.TabIndex = 0
        Me.FileInfoBindingNavigator.Text = "BindingNavigator1"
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
        'FileInfo_PathTextBox
        '
        Me.FileInfo_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FileInfo_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FileInfoBindingSource, "FileInfo_Path", True))
        Me.FileInfo_PathTextBox.Location = New System.Drawing.Point(155, 100)
        Me.FileInfo_PathTextBox.Name = "FileInfo_PathTextBox"
        Me.FileInfo_PathTextBox.Size = New System.Drawing.Size(591, 20)
        Me.FileInfo_PathTextBox.TabIndex = 2
        '
        'FileInfo_VersionTextBox
        '
        Me.FileInfo_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FileInfoBindingSource, "FileInfo_Version", True))
        Me.FileInfo_VersionTextBox.Location = New System.Drawing.Point(155, 136)
        Me.FileInfo_VersionTextBox.Name = "FileInfo_VersionTextBox"
        Me.FileInfo_VersionTextBox.Size = New System.Drawing.Size(151, 20)
        Me.FileInfo_VersionTextBox.TabIndex = 4
        '
        'FileInfo_SizeTextBox
        '
        Me.FileInfo_SizeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FileInfoBindingSource, "FileInfo_Size", True))
        Me.FileInfo_SizeTextBox.Location = New System.Drawing.Point(155, 172)
        Me.FileInfo_SizeTextBox.Name = "FileInfo_SizeTextBox"
        Me.FileInfo_SizeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FileInfo_SizeTextBox.TabIndex = 6
        '
        'FileInfo_ModDateTextBox
        '
        Me.FileInfo_ModDateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FileInfoBindingSource, "FileInfo_ModDate", True))
        Me.FileInfo_ModDateTextBox.Location = New System.Drawing.Point(155, 208)
        Me.FileInfo_ModDateTextBox.Name = "FileInfo_ModDateTextBox"
        Me.FileInfo_ModDateTextBox.Size = New System.Drawing.Size(151, 20)
        Me.FileInfo_ModDateTextBox.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(308, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(135, 20)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "File Information"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(261, 175)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Bytes"
        '
        'ucFileInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(FileInfo_ModDateLabel)
        Me.Controls.Add(Me.FileInfo_ModDateTextBox)
        Me.Controls.Add(FileInfo_SizeLabel)
        Me.Controls.Add(Me.FileInfo_SizeTextBox)
        Me.Controls.Add(FileInfo_VersionLabel)
        Me.Controls.Add(Me.FileInfo_VersionTextBox)
        Me.Controls.Add(FileInfo_PathLabel)
        Me.Controls.Add(Me.FileInfo_PathTextBox)
        Me.Controls.Add(Me.FileInfoBindingNavigator)
        Me.Name = "ucFileInfo"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.FileInfoBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FileInfoBindingNavigator.ResumeLayout(False)
        Me.FileInfoBindingNavigator.PerformLayout()
        CType(Me.FileInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FileInfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FileInfoBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FileInfo_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FileInfo_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FileInfo_SizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FileInfo_ModDateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
