Public Class ucNetConfig

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        NetConfigBindingSource.DataSource = ds
        ' Table name must match the dataset; designer bindings use its columns.
        NetConfigBindingSource.DataMember = "NetConfig"

    End Sub

End Class
