Public Class ucPorts

    Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.PortsBindingSource.DataSource = ds
        ' Must name a table in ds holding the bound Ports_ columns.
        Me.PortsBindingSource.DataMember = "Ports"
    End Sub

End Class
