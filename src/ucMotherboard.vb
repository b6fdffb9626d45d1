Public Class ucMotherboard

    Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        MotherboardBindingSource.DataSource = ds
        ' The text boxes bind to this table's Motherboard and Motherboard_* columns.
        MotherboardBindingSource.DataMember = "Motherboard"

    End Sub

End Class
