Public Class ucStartup

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        StartupBindingSource.DataSource = ds
        ' Must name a table in ds, set after DataSource.
        StartupBindingSource.DataMember = "Startup"

    End Sub

End Class
