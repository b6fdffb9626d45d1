Public Class ucVirus

    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        VirusBindingSource.DataSource = ds
        ' Table must have the Virus_ columns the text boxes bind to.
        VirusBindingSource.DataMember = "Virus"

    End Sub

End Class
