Public Class ucEventLogSettings


    Public Sub New(ds As BRAVONODataSet)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        EventLogSettingsBindingSource.DataSource = ds
        ' Must name a table in ds; the text box bindings read its columns.
        Me.EventLogSettingsBindingSource.DataMember = "EventLogSettings"


    End Sub

End Class
