Public Class ucDisks
    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DisksBindingSource.DataSource = ds
        ' The "Disks" table must contain the Disk_* columns the text boxes bind to.
        DisksBindingSource.DataMember = "Disks"

    End Sub

End Class
