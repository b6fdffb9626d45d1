Public Class ucNetAdapter

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        NetAdapterBindingSource.DataSource = ds
        ' Text box bindings name this table's columns, so keep names matching.
        NetAdapterBindingSource.DataMember = "NetAdapter"
    End Sub

End Class
