''' <summary>
''' Binds DevicesBindingSource to the Devices table of the dataset passed to the constructor.
''' </summary>
Public Class ucDevices

    Public Sub New(ByVal ds As BRAVONODataSet)
        InitializeComponent()
        Me.DevicesBindingSource.DataSource = ds
        Me.DevicesBindingSource.DataMember = "Devices"
    End Sub

End Class
