''' <summary>
''' Binds the designer-created binding source to the passed dataset's UserLogin member, after
''' InitializeComponent creates that source.
''' </summary>
Public Class ucUserLogin

    Public Sub New(ByVal ds As BRAVONODataSet)
        InitializeComponent()
        Me.UserLoginBindingSource.DataSource = ds
        Me.UserLoginBindingSource.DataMember = "UserLogin"
    End Sub
End Class
