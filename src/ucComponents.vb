Public Class ucComponents

    Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ComponentsBindingSource.DataSource = ds
        ' Must name a table holding the Component columns the text boxes bind.
        ComponentsBindingSource.DataMember = "Components"
    End Sub

End Class
