Public Class ucMonitor

    Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MonitorBindingSource.DataSource = ds
        ' The text boxes bind to this table's Monitor and Monitor_Size columns.
        MonitorBindingSource.DataMember = "Monitor"

    End Sub
End Class
