Public Class ucDesktop
    Public Sub New(ByVal ds As BRAVONODataSet)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DesktopBindingSource.DataSource = ds
        ' Must name a table in ds that has every bound column.
        DesktopBindingSource.DataMember = "Desktop"
    End Sub

End Class
