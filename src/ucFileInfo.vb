Public Class ucFileInfo
    Sub New(ByVal ds As BRAVONODataSet)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.FileInfoBindingSource.DataSource = ds
        ' Must name the data set table holding the FileInfo_ text box columns.
        Me.FileInfoBindingSource.DataMember = "FileInfo"
    End Sub
End Class
