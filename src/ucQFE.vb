Public Class ucQFE

#Region "Initialize"
    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        QFEBindingSource.DataSource = ds
        ' Must name a table in ds holding the columns the text boxes bind.
        QFEBindingSource.DataMember = "QFE"
    End Sub
#End Region

End Class
