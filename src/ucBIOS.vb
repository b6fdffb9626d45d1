Public Class ucBIOS
    Public Sub New(ds As BRAVONODataSet)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.BIOSBindingSource.DataSource = ds
        ' The table name must exist in ds, and the designer bindings need its BIOS columns.
        Me.BIOSBindingSource.DataMember = "BIOS"
    End Sub
End Class
