Public Class ucAccounts
    ''' <summary>
    ''' Fields and navigator page through the rows of ds's Accounts table.
    ''' </summary>
    Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.AccountsBindingSource.DataSource = ds
        ' Set after DataSource so the member resolves against ds.
        Me.AccountsBindingSource.DataMember = "Accounts"

    End Sub
End Class
