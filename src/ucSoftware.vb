Public Class ucSoftware

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.SoftwareBindingSource.DataSource = ds
        ' Table name must exist in ds; text boxes bind its columns by name.
        Me.SoftwareBindingSource.DataMember = "Software"

    End Sub
End Class
