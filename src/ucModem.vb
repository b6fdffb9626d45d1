Public Class ucModem
    Public Sub New(ByVal ds As BRAVONODataSet)
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()
        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        Me.ModemBindingSource.DataSource = ds
        ' Must name the table that holds the Modem, Modem_Port and Modem_Type columns.
        Me.ModemBindingSource.DataMember = "Modem"
    End Sub

End Class
