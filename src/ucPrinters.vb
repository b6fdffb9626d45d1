''' <summary>
''' The constructor points PrintersBindingSource at the "Printers" member of the dataset it is
''' given, after InitializeComponent runs.
''' </summary>
Public Class ucPrinters

    Public Sub New(ByVal ds As BRAVONODataSet)
        InitializeComponent()
        PrintersBindingSource.DataSource = ds
        PrintersBindingSource.DataMember = "Printers"

    End Sub

End Class
