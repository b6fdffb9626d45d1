''' <summary>
''' Binds the control's MappedBindingSource to the "Mapped" table of the supplied dataset.
''' </summary>
Public Class ucMapped

    Sub New(ByVal ds As BRAVONODataSet)
        InitializeComponent()
        MappedBindingSource.DataSource = ds
        ' The dataset must contain a "Mapped" table, or this assignment throws.
        MappedBindingSource.DataMember = "Mapped"
    End Sub

End Class
