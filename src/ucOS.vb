Public Class ucOS

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        OSBindingSource.DataSource = ds
        ' Table "OS" must have every column the text boxes bind to.
        OSBindingSource.DataMember = "OS"

    End Sub

End Class
