Public Class ucEventLogs

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.EventLogsBindingSource.DataSource = ds
        ' Must name a table in ds; text boxes bind its columns by name.
        Me.EventLogsBindingSource.DataMember = "EventLogs"
    End Sub

End Class
