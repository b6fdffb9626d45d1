Public Class ucMemory

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MemoryBindingSource.DataSource = ds
        ' Selects the data set's table whose columns the text boxes bind to.
        MemoryBindingSource.DataMember = "Memory"

    End Sub
End Class
