''' <summary>
''' Binds this control's InternetBindingSource to the "Internet" member of the dataset passed to its
''' constructor.
''' </summary>
Public Class ucInternet

    Public Sub New(ByVal ds As BRAVONODataSet)
        InitializeComponent()
        Me.InternetBindingSource.DataSource = ds
        Me.InternetBindingSource.DataMember = "Internet"
    End Sub

End Class
