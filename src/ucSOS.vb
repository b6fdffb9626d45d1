''' <summary>
''' Binds SOSBindingSource to the SOS table of the supplied dataset.
''' </summary>
Public Class ucSOS

    Sub New(ByVal ds As BRAVONODataSet)
        InitializeComponent()
        ' DataSource goes first so DataMember "SOS" resolves against ds.
        SOSBindingSource.DataSource = ds
        SOSBindingSource.DataMember = "SOS"
    End Sub

End Class
