Public Class ucTasks

    Public Sub New(ByVal ds As BRAVONODataSet)

        'This call is required by the Windows Form Designer
        Me.InitializeComponent()

        Me.TasksBindingSource.DataSource = ds
        ' The Tasks table must supply every Task_* column the designer bindings name.
        Me.TasksBindingSource.DataMember = "Tasks"
    End Sub

End Class
