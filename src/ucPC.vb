Public Class ucPC
    Public Sub New(ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        PCBindingSource.DataSource = ds
        ' Must name the table whose columns the designer bindings expect.
        PCBindingSource.DataMember = "PC"

    End Sub

End Class
