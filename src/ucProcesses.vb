Public Class ucProcesses
    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ProcessesBindingSource.DataSource = ds
        ' Table must contain every column the designer's text boxes bind to.
        ProcessesBindingSource.DataMember = "Processes"
    End Sub

End Class
