Public Class ucShares

#Region "     Constructors    "
    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SharesBindingSource.DataSource = ds
        ' ds must hold this table with Share_Desc, Share_Path and Share_Type columns.
        SharesBindingSource.DataMember = "Shares"

    End Sub
#End Region

End Class
