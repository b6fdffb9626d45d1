''' <summary>
''' Binds EmailBindingSource to the "Email" member of the dataset passed to the constructor.
''' </summary>
Public Class ucEmail
  Public Sub New(ByVal ds As BRAVONODataSet)
    InitializeComponent()

    EmailBindingSource.DataSource = ds
    EmailBindingSource.DataMember = "Email"
  End Sub
End Class
