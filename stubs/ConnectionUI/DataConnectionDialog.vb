' Stands in for Microsoft.Data.ConnectionUI (the Visual Studio data connection dialog, not
' available here): the members fmConfigure's "..." button calls. A small dialog where the user
' picks one of the providers Database.vb supports and composes its connection string.
Imports System.Data.Common
Imports System.Windows.Forms

Namespace Microsoft.Data.ConnectionUI

    Public Class DataProvider
        Private ReadOnly _name As String
        Friend ReadOnly Keys() As String

        Friend Sub New(ByVal name As String, ByVal ParamArray keys() As String)
            _name = name
            Me.Keys = keys
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return _name
            End Get
        End Property
    End Class

    Public Class DataSource
        ''' <summary>
        ''' Offers the providers Database.vb can open, each with the connection string keys the
        ''' dialog asks for.
        ''' </summary>
        Public Shared Sub AddStandardDataSources(ByVal dialog As DataConnectionDialog)
            ' The library adds data sources such as SQL Server or Oracle, each choosing among its
            ' providers; here providers are added directly, and the dialog lists them by provider
            ' name.
            dialog.Providers.Add(New DataProvider("System.Data.Odbc", "Driver", "Server", "Port", "Database", "Uid", "Pwd"))
            dialog.Providers.Add(New DataProvider("System.Data.OleDb", "Provider", "Data Source", "Initial Catalog", "User ID", "Password"))
            dialog.Providers.Add(New DataProvider("System.Data.OracleClient", "Data Source", "User ID", "Password"))
            dialog.Providers.Add(New DataProvider("System.Data.SqlClient", "Data Source", "Initial Catalog", "User ID", "Password"))
        End Sub
    End Class

    Public Class DataConnectionDialog
        Implements IDisposable
        Friend ReadOnly Providers As New List(Of DataProvider)
        Private _provider As DataProvider
        Private _connectionString As String = ""

        Public ReadOnly Property SelectedDataProvider() As DataProvider
            Get
                Return _provider
            End Get
        End Property

        ''' <summary>
        ''' The library's ConnectionString can also be set before Show to fill the dialog in. Here
        ''' it is read-only, starts empty and changes only when Show ends with OK.
        ''' </summary>
        Public ReadOnly Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
        End Property

        ''' <summary>
        ''' Shows the dialog modally. On OK, SelectedDataProvider and ConnectionString hold the
        ''' choice; the string is composed from the fields and may be edited directly.
        ''' </summary>
        Public Shared Function Show(ByVal dialog As DataConnectionDialog) As DialogResult
            ' The library's dialog shows each data source's own connection properties page, with
            ' Advanced and Test Connection buttons. This one builds a plain form with a provider
            ' list, up to six text fields named after the provider's keys, and an editable string.
            Dim fm As New Form
            Dim cmb As New ComboBox
            Dim tbResult As New TextBox
            Dim labels As New List(Of Label)
            Dim fields As New List(Of TextBox)
            Dim bnOK As New Button
            Dim bnCancel As New Button
            Dim y As Integer = 12

            fm.Text = "Connection Properties"
            fm.FormBorderStyle = FormBorderStyle.FixedDialog
            fm.MaximizeBox = False
            fm.MinimizeBox = False
            fm.StartPosition = FormStartPosition.CenterParent
            fm.ClientSize = New Drawing.Size(420, 320)
            fm.Controls.Add(New Label With {.Text = "Data provider:", .Location = New Drawing.Point(12, y + 3), .AutoSize = True})
            cmb.DropDownStyle = ComboBoxStyle.DropDownList
            cmb.DisplayMember = "Name"
            cmb.Location = New Drawing.Point(130, y)
            cmb.Width = 278
            cmb.Items.AddRange(dialog.Providers.ToArray)
            fm.Controls.Add(cmb)
            For i As Integer = 0 To 5
                y += 28
                labels.Add(New Label With {.Location = New Drawing.Point(12, y + 3), .AutoSize = True})
                fields.Add(New TextBox With {.Location = New Drawing.Point(130, y), .Width = 278})
                fm.Controls.Add(labels(i))
                fm.Controls.Add(fields(i))
            Next
            y += 32
            fm.Controls.Add(New Label With {.Text = "Connection string:", .Location = New Drawing.Point(12, y), .AutoSize = True})
            tbResult.Multiline = True
            tbResult.Location = New Drawing.Point(12, y + 18)
            tbResult.Size = New Drawing.Size(396, 44)
            fm.Controls.Add(tbResult)
            bnOK.Text = "OK"
            bnOK.DialogResult = DialogResult.OK
            bnOK.Location = New Drawing.Point(252, 288)
            bnCancel.Text = "Cancel"
            bnCancel.DialogResult = DialogResult.Cancel
            bnCancel.Location = New Drawing.Point(333, 288)
            fm.Controls.Add(bnOK)
            fm.Controls.Add(bnCancel)
            fm.AcceptButton = bnOK
            fm.CancelButton = bnCancel

            ' The string is rebuilt from the fields whenever a field or the provider changes.
            Dim compose As EventHandler = Sub(s, e)
                                              Dim p As DataProvider = CType(cmb.SelectedItem, DataProvider)
                                              If p Is Nothing Then Exit Sub
                                              Dim b As New DbConnectionStringBuilder(p.Name = "System.Data.Odbc")
                                              For i As Integer = 0 To p.Keys.Length - 1
                                                  If fields(i).Text <> "" Then b(p.Keys(i)) = fields(i).Text
                                              Next
                                              tbResult.Text = b.ConnectionString
                                          End Sub
            AddHandler cmb.SelectedIndexChanged, Sub(s, e)
                                                     Dim p As DataProvider = CType(cmb.SelectedItem, DataProvider)
                                                     For i As Integer = 0 To 5
                                                         labels(i).Visible = i < p.Keys.Length
                                                         fields(i).Visible = i < p.Keys.Length
                                                         If i < p.Keys.Length Then labels(i).Text = p.Keys(i) & ":"
                                                         fields(i).Text = ""
                                                         fields(i).UseSystemPasswordChar = (labels(i).Text = "Pwd:" Or labels(i).Text = "Password:")
                                                     Next
                                                     compose(s, e)
                                                 End Sub
            For Each f As TextBox In fields
                AddHandler f.TextChanged, compose
            Next
            If cmb.Items.Count > 0 Then cmb.SelectedIndex = 0

            Dim result As DialogResult = fm.ShowDialog()
            If result = DialogResult.OK Then
                dialog._provider = CType(cmb.SelectedItem, DataProvider)
                dialog._connectionString = tbResult.Text
            End If
            fm.Dispose()
            Return result
        End Function

        ' Show disposes its own window, so only the offered providers are let go here.
        Public Sub Dispose() Implements IDisposable.Dispose
            Providers.Clear()
        End Sub
    End Class

End Namespace
