Public Class ucSystemDrivers
    ''' <summary>
    ''' Initializes a new instance of the <see cref="ucSystemDrivers"/> class.
    ''' </summary>
    ''' <param name="ds">DataSet that contains all BRAVONODataSet tables.</param>
    Public Sub New(ByVal ds As BRAVONODataSet)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SystemDriversBindingSource.DataSource = ds
        ' The text boxes bind to Driver_* columns, so the SystemDrivers table must supply them.
        SystemDriversBindingSource.DataMember = "SystemDrivers"
    End Sub
End Class
