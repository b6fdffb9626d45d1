Public Class ucProfiles

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ProfilesBindingSource.DataSource = ds
        ' Must name the table holding the columns the designer bindings use.
        ProfilesBindingSource.DataMember = "Profiles"

    End Sub

End Class
