Public Class ucDrives
    Public Sub New(ByVal ds As BRAVONODataSet)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.
        Me.DrivesBindingSource.DataSource = ds
        ' "Drives" must be a table in ds; the text boxes bind its columns by name.
        Me.DrivesBindingSource.DataMember = "Drives"
    End Sub
End Class
