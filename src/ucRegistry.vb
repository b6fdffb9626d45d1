Public Class ucRegistry
    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        RegistryBindingSource.DataSource = ds
        ' Must name the dataset table holding the Registry_Key and Registry_Value columns.
        RegistryBindingSource.DataMember = "Registry"
        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
