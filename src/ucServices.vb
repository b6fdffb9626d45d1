''' <summary>
''' Binds the control's ServicesBindingSource to the Services table of the dataset passed to the
''' constructor.
''' </summary>
Public Class ucServices

    Public Sub New(ByVal ds As BRAVONODataSet)
        InitializeComponent()
        ServicesBindingSource.DataSource = ds
        ServicesBindingSource.DataMember = "Services"
    End Sub

End Class
