<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPrinters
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
        Dim PrinterLabel1 As System.Windows.Forms.Label
        Dim Printer_PortLabel1 As System.Windows.Forms.Label
        Dim Printer_SharedAsLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPrinters))
        Me.PrintersBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.PrintersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.PrinterTextBox = New System.Windows.Forms.TextBox
        Me.Printer_PortTextBox = New System.Windows.Forms.TextBox
        Me.Printer_SharedAsTextBox = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        PrinterLabel1 = New System.Windows.Forms.Label
        Printer_PortLabel1 = New System.Windows.Forms.Label
        Printer_SharedAsLabel1 = New System.Windows.Forms.Label
        CType(Me.PrintersBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrintersBindingNavigator.SuspendLayout()
        CType(Me.PrintersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PrinterLabel1
        '
        PrinterLabel1.AutoSize = True
        PrinterLabel1.Location = New System.Drawing.Point(108, 103)
        PrinterLabel1.Name = "PrinterLabel"
        PrinterLabel1.Size = New System.Drawing.Size(40, 13)
        PrinterLabel1.TabIndex = 1
        PrinterLabel1.Text = "Printer:"
        PrinterLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Printer_PortLabel1
        '
        Printer_PortLabel1.AutoSize = True
        Printer_PortLabel1.Location = New System.Drawing.Point(86, 139)
        Printer_PortLabel1.Name = "Printer_PortLabel"
        Printer_PortLabel1.Size = New System.Drawing.Size(62, 13)
        Printer_PortLabel1.TabIndex = 3
        Printer_PortLabel1.Text = "Printer Port:"
        Printer_PortLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Printer_SharedAsLabel1
        '
        Printer_SharedAsLabel1.AutoSize = True
        Printer_SharedAsLabel1.Location = New System.Drawing.Point(56, 175)
        Printer_SharedAsLabel1.Name = "Printer_SharedAsLabel"
        Printer_SharedAsLabel1.Size = New System.Drawing.Size(92, 13)
        Printer_SharedAsLabel1.TabIndex = 5
        Printer_SharedAsLabel1.Text = "Printer Shared As:"
        Printer_SharedAsLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PrintersBindingNavigator
        '
        Me.PrintersBindingNavigator.AddNewItem = Nothing
        Me.PrintersBindingNavigator.BindingSource = Me.PrintersBindingSource
        Me.PrintersBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.PrintersBindingNavigator.DeleteItem = Nothing
        Me.PrintersBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2})
        Me.PrintersBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.PrintersBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PrintersBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PrintersBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PrintersBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PrintersBindingNavigator.Name = "PrintersBindingNavigator"
        Me.PrintersBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.PrintersBindingNavigator.Size = New System.Drawing.Size(768, 25)
        Me.PrintersBindingNavigator.TabIndex = 0
        Me.PrintersBindingNavigator.Text = "BindingNavigator1"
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
        'PrinterTextBox
        '
        Me.PrinterTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrintersBindingSource, "Printer", True))
        Me.PrinterTextBox.Location = New System.Drawing.Point(155, 100)
        Me.PrinterTextBox.Name = "PrinterTextBox"
        Me.PrinterTextBox.Size = New System.Drawing.Size(491, 20)
        Me.PrinterTextBox.TabIndex = 2
        '
        'Printer_PortTextBox
        '
        Me.Printer_PortTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrintersBindingSource, "Printer_Port", True))
        Me.Printer_PortTextBox.Location = New System.Drawing.Point(155, 136)
        Me.Printer_PortTextBox.Name = "Printer_PortTextBox"
        Me.Printer_PortTextBox.Size = New System.Drawing.Size(340, 20)
        Me.Printer_PortTextBox.TabIndex = 4
        '
        'Printer_SharedAsTextBox
        '
        Me.Printer_SharedAsTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrintersBindingSource, "Printer_SharedAs", True))
        Me.Printer_SharedAsTextBox.Location = New System.Drawing.Point(155, 172)
        Me.Printer_SharedAsTextBox.Name = "Printer_SharedAsTextBox"
        Me.Printer_SharedAsTextBox.Size = New System.Drawing.Size(197, 20)
        Me.Printer_SharedAsTextBox.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(340, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 20)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Printers"
        '
        'ucPrinters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Printer_SharedAsLabel1)
        Me.Controls.Add(Me.Printer_SharedAsTextBox)
        Me.Controls.Add(Printer_PortLabel1)
        Me.Controls.Add(Me.Printer_PortTextBox)
        Me.Controls.Add(PrinterLabel1)
        Me.Controls.Add(Me.PrinterTextBox)
        Me.Controls.Add(Me.PrintersBindingNavigator)
        Me.Name = "ucPrinters"
        Me.Size = New System.Drawing.Size(768, 631)
        CType(Me.PrintersBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrintersBindingNavigator.ResumeLayout(False)
        Me.PrintersBindingNavigator.PerformLayout()
        CType(Me.PrintersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintersBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrinterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Printer_PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Printer_SharedAsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
