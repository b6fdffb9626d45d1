<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMapped
    Inherits System.Windows.Forms.UserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ID_ProfileLabel As System.Windows.Forms.Label
        Dim MappedLabel As System.Windows.Forms.Label
        Dim Mapped_PathLabel As System.Windows.Forms.Label
        Dim Mapped_TypeLabel As System.Windows.Forms.Label
        Dim Mapped_ProviderLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucMapped))
        Me.MappedBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.MappedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ID_ProfileTextBox = New System.Windows.Forms.TextBox
        Me.MappedTextBox = New System.Windows.Forms.TextBox
        Me.Mapped_PathTextBox = New System.Windows.Forms.TextBox
        Me.Mapped_TypeTextBox = New System.Windows.Forms.TextBox
        Me.Mapped_ProviderTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        ID_ProfileLabel = New System.Windows.Forms.Label
        MappedLabel = New System.Windows.Forms.Label
        Mapped_PathLabel = New System.Windows.Forms.Label
        Mapped_TypeLabel = New System.Windows.Forms.Label
        Mapped_ProviderLabel = New System.Windows.Forms.Label
        CType(Me.MappedBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MappedBindingNavigator.SuspendLayout()
        CType(Me.MappedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'MappedLabel
        '
        MappedLabel.AutoSize = True
        MappedLabel.Location = New System.Drawing.Point(100, 139)
        MappedLabel.Name = "MappedLabel"
        MappedLabel.Size = New System.Drawing.Size(49, 13)
        MappedLabel.TabIndex = 3
        MappedLabel.Text = "Mapped:"
        MappedLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Mapped_PathLabel
        '
        Mapped_PathLabel.AutoSize = True
        Mapped_PathLabel.Location = New System.Drawing.Point(75, 175)
        Mapped_PathLabel.Name = "Mapped_PathLabel"
        Mapped_PathLabel.Size = New System.Drawing.Size(74, 13)
        Mapped_PathLabel.TabIndex = 5
        Mapped_PathLabel.Text = "Mapped Path:"
        Mapped_PathLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Mapped_TypeLabel
        '
        Mapped_TypeLabel.AutoSize = True
        Mapped_TypeLabel.Location = New System.Drawing.Point(73, 211)
        Mapped_TypeLabel.Name = "Mapped_TypeLabel"
        Mapped_TypeLabel.Size = New System.Drawing.Size(76, 13)
        Mapped_TypeLabel.TabIndex = 7
        Mapped_TypeLabel.Text = "Mapped Type:"
        Mapped_TypeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Mapped_ProviderLabel
        '
        Mapped_ProviderLabel.AutoSize = True
        Mapped_ProviderLabel.Location = New System.Drawing.Point(58, 247)
        Mapped_ProviderLabel.Name = "Mapped_ProviderLabel"
        Mapped_ProviderLabel.Size = New System.Drawing.Size(91, 13)
        Mapped_ProviderLabel.TabIndex = 9
        Mapped_ProviderLabel.Text = "Mapped Provider:"
        Mapped_ProviderLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MappedBindingNavigator
        '
        Me.MappedBindingNavigator.AddNewItem = Nothing
        Me.MappedBindingNavigator.BindingSource = Me.MappedBindingSource
        Me.MappedBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.MappedBindingNavigator.DeleteItem = Nothing
        Me.MappedBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.MappedBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.MappedBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.MappedBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.MappedBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.MappedBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.MappedBindingNavigator.Name = "MappedBindingNavigator"
        Me.MappedBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.MappedBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.MappedBindingNavigator.TabIndex = 0
        Me.MappedBindingNavigator.Text = "BindingNavigator1"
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
        Me.ID_ProfileTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MappedBindingSource, "ID_Profile", True))
        Me.ID_ProfileTextBox.Location = New System.Drawing.Point(155, 100)
        Me.ID_ProfileTextBox.Name = "ID_ProfileTextBox"
        Me.ID_ProfileTextBox.Size = New System.Drawing.Size(245, 20)
        Me.ID_ProfileTextBox.TabIndex = 2
        '
        'MappedTextBox
        '
        Me.MappedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MappedBindingSource, "Mapped", True))
        Me.MappedTextBox.Location = New System.Drawing.Point(155, 136)
        Me.MappedTextBox.Name = "MappedTextBox"
        Me.MappedTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MappedTextBox.TabIndex = 4
        '
        'Mapped_PathTextBox
        '
        Me.Mapped_PathTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Mapped_PathTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MappedBindingSource, "Mapped_Path", True))
        Me.Mapped_PathTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Mapped_PathTextBox.Name = "Mapped_PathTextBox"
        Me.Mapped_PathTextBox.Size = New System.Drawing.Size(582, 20)
        Me.Mapped_PathTextBox.TabIndex = 6
        '
        'Mapped_TypeTextBox
        '
        Me.Mapped_TypeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MappedBindingSource, "Mapped_Type", True))
        Me.Mapped_TypeTextBox.Location = New System.Drawing.Point(155, 208)
        Me.Mapped_TypeTextBox.Name = "Mapped_TypeTextBox"
        Me.Mapped_TypeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Mapped_TypeTextBox.TabIndex = 8
        '
        'Mapped_ProviderTextBox
        '
        Me.Mapped_ProviderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.MappedBindingSource, "Mapped_Provider", True))
        Me.Mapped_ProviderTextBox.Location = New System.Drawing.Point(155, 244)
        Me.Mapped_ProviderTextBox.Name = "Mapped_ProviderTextBox"
        Me.Mapped_ProviderTextBox.Size = New System.Drawing.Size(245, 20)
        Me.Mapped_ProviderTextBox.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(230, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(290, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "User's Mapped Network Resources"
        '
        'ucMapped
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Mapped_ProviderLabel)
        Me.Controls.Add(Me.Mapped_ProviderTextBox)
        Me.Controls.Add(Mapped_TypeLabel)
        Me.Controls.Add(Me.Mapped_TypeTextBox)
        Me.Controls.Add(Mapped_PathLabel)
        Me.Controls.Add(Me.Mapped_PathTextBox)
        Me.Controls.Add(MappedLabel)
        Me.Controls.Add(Me.MappedTextBox)
        Me.Controls.Add(ID_ProfileLabel)
        Me.Controls.Add(Me.ID_ProfileTextBox)
        Me.Controls.Add(Me.MappedBindingNavigator)
        Me.Name = "ucMapped"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.MappedBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MappedBindingNavigator.ResumeLayout(False)
        Me.MappedBindingNavigator.PerformLayout()
        CType(Me.MappedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MappedBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MappedBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents MappedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mapped_PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mapped_TypeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mapped_ProviderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
