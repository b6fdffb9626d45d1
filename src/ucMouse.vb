Public Class ucMouse

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MouseBindingSource.DataSource = ds
        ' Must name a table in ds that has the bound Mouse columns.
        MouseBindingSource.DataMember = "Mouse"


    End Sub

End Class
