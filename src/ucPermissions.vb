Partial Public Class ucPermissions

    Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.PermissionsBindingSource.DataSource = ds
        ' Must name the dataset table holding the Perm_ bound columns.
        Me.PermissionsBindingSource.DataMember = "Permissions"

    End Sub


End Class
