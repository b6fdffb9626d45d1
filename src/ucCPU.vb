Public Class ucCPU

    Public Sub New(ByVal ds As BRAVONODataSet)
        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        CPUBindingSource.DataSource = ds

        ' Must name the dataset table holding the columns the designer bindings use.
        CPUBindingSource.DataMember = "CPU" 'specifies the table to use within the dataset
        ' Add any initialization after the InitializeComponent() call.
    End Sub
End Class
