Public Class ucAutoUpdate
    Public Sub New(ds As BRAVONODataSet)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.AutoUpdateBindingSource.DataSource = ds
        ' The table name must exist in ds, and the designer bindings need its AutoUpdate_ columns.
        Me.AutoUpdateBindingSource.DataMember = "AutoUpdate"
    End Sub
End Class
