Public Class ucSystemInfo

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SystemInfoBindingSource.DataSource = ds
        ' Must name the dataset table holding the designer-bound System_ columns.
        Me.SystemInfoBindingSource.DataMember = "SystemInfo"
    End Sub
End Class
