Public Class ucAdmins

    Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        AdminsBindingSource.DataSource = ds
        ' "Admins" must be a table with Admin_UserID and Admin_AcctType columns.
        AdminsBindingSource.DataMember = "Admins"
    End Sub
End Class
