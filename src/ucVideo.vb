Public Class ucVideo
    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        VideoBindingSource.DataSource = ds
        ' The bound columns, such as Video_Frequency, must exist in this table.
        VideoBindingSource.DataMember = "Video"
    End Sub
End Class
