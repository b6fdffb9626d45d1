Imports System.Data
Imports System.Linq
Imports System.Windows.Forms

' The main window's three views of a collection: the tree lists its tables, and choosing a table
' shows its rows as text, in the grid or in the table's report control.
<Collection("StandIn")>
Public Class ViewTests
    Implements IDisposable

    ' Errors raised while a control paints or binds; they reach no caller, so they are kept here.
    Private ReadOnly errors As New List(Of Exception)
    ''' <summary>
    ''' The handler is kept in a field so that Dispose removes the same delegate instance. A new
    ''' lambda there would not match, and this handler would stay attached during later tests.
    ''' </summary>
    Private ReadOnly handler As Threading.ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception)

    Public Sub New()
        ' xUnit builds a new instance for each test, so each test attaches once and gets its own
        ' error list.
        AddHandler Application.ThreadException, handler
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        RemoveHandler Application.ThreadException, handler
        ' The settings are reloaded so that any setting changed by this test's view clicks does
        ' not carry into later tests.
        DatabaseTests.Settings.Reload()
    End Sub

    ' A main window that has imported ds from an XML file, as Data > Import does.
    Private Shared Function Main(ByVal ds As BRAVONODataSet) As fmMain
        ' The file is written into the working folder, which StandIn sets to the share.
        Dim file As String = Path.Combine(Environment.CurrentDirectory, "views.xml")
        ds.WriteXml(file)
        Dim m As New fmMain
        m.Show()
        ' The dialog's file name is set in advance, so the import reads the file just written.
        CType(DatabaseTests.Field(m, "OpenFileDialog1"), FileDialog).FileName = file
        Assert.Null(DatabaseTests.Click(m, "tsmiDataImport"))
        Return m
    End Function

    Private Shared Function Collection() As BRAVONODataSet
        Dim ds As New BRAVONODataSet
        DataSetTests.Collect(ds, "WS7")
        Return ds
    End Function

    ' Chooses the view, then each table in the tree, and checks what the right pane shows.
    Private Sub EachTable(ByVal m As fmMain, ByVal view As String, ByVal check As Action(Of DataTable, Control))
        ' The view is chosen before any node is selected, so each selection fills the pane in that
        ' view.
        CType(DatabaseTests.Field(m, view), ToolStripItem).PerformClick()
        Dim ds As BRAVONODataSet = DatabaseTests.Field(m, "ds")
        Dim tree As TreeView = DatabaseTests.Field(m, "TreeView1")
        Dim pane As Control = CType(DatabaseTests.Field(m, "SplitContainer1"), SplitContainer).Panel2
        ' There is one node per table listed, so a table added to or dropped from the tree changes
        ' this count.
        Assert.Equal(43, tree.Nodes.Count)
        For Each node As TreeNode In tree.Nodes
            tree.SelectedNode = node
            ' DoEvents lets the pane be rebuilt, bound and painted. Any errors from that reach the
            ' list before the check runs.
            Application.DoEvents()
            ' The node text is the table name. The pane's first control is the one the view has
            ' just placed.
            check(ds.Tables(node.Text), pane.Controls(0))
            ' The list is checked after every table, so the failure happens at the first table
            ' that raised an error.
            Assert.Empty(errors)
        Next
    End Sub

    ' Each bound box of a report control shows the row's value.
    Private Shared Sub ShowsRow(ByVal uc As Control, ByVal r As DataRow)
        ' Only the control's direct children are checked. Boxes nested deeper are not visited.
        For Each box As Control In uc.Controls
            For Each b As Binding In box.DataBindings
                ' BindingField gives the column a box is bound to, and that column is read from
                ' the expected row.
                Dim value As Object = r(b.BindingMemberInfo.BindingField)
                If b.PropertyName = "CheckState" Then
                    ' The expected state is three-way: DBNull gives Indeterminate, True gives
                    ' Checked, and False gives Unchecked.
                    Assert.Equal(If(IsDBNull(value), CheckState.Indeterminate, If(CBool(value), CheckState.Checked, CheckState.Unchecked)), CType(box, CheckBox).CheckState)
                ElseIf TypeOf value Is String OrElse IsDBNull(value) Then
                    ' DBNull.ToString gives an empty string, so a missing value must leave its box
                    ' blank. A string must appear exactly as stored.
                    Assert.Equal(value.ToString, box.Text)
                Else
                    ' Other types pass through formatting, so the test only requires that some
                    ' text is shown.
                    Assert.NotEqual("", box.Text)
                End If
            Next
        Next
    End Sub

    <Fact>
    Public Sub TextViewShowsEveryTable()
        Using m As fmMain = Main(Collection())
            EachTable(m, "tsmiViewText", Sub(dt, box)
                                             Dim text As String = box.Text
                                             Assert.False(text.StartsWith(vbTab), dt.TableName)
                                             For Each r As DataRow In dt.Rows
                                                 ' Each row must have at least one value, other than
                                                 ' the first column's, that appears as ": value" at
                                                 ' the end of a line.
                                                 Assert.True(dt.Columns.Cast(Of DataColumn).Skip(1).Any(Function(c) text.Contains(": " & r(c).ToString & Environment.NewLine)), dt.TableName)
                                             Next
                                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub GridViewShowsEveryTableWithoutItsKeys()
        Using m As fmMain = Main(Collection())
            EachTable(m, "tsmiViewGrid", Sub(dt, grid)
                                             ' The row count must equal the table's row count, so
                                             ' the grid shows no extra new-row line.
                                             Assert.Equal(dt.Rows.Count, CType(grid, DataGridView).RowCount)
                                             ' The hidden columns are collected by
                                             ' DataPropertyName, which is the table column each
                                             ' grid column shows.
                                             Dim hidden As List(Of String) = CType(grid, DataGridView).Columns.Cast(Of DataGridViewColumn).Where(Function(c) Not c.Visible).Select(Function(c) c.DataPropertyName).ToList
                                             ' the grid hides columns by their place: the PC key and a row number
                                             Assert.Equal(dt.TableName <> "UserLogin", hidden.Contains(dt.Columns(0).ColumnName))
                                             ' Every hidden column has "ID" in its name.
                                             Assert.All(hidden, Sub(name) Assert.Contains("ID", name))
                                             ' ID_Profile may be hidden only as the first column.
                                             Assert.DoesNotContain("ID_Profile", hidden.Skip(1))
                                         End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ReportViewShowsEveryTableInItsControl()
        Using m As fmMain = Main(Collection())
            ' The lambda captures before, so each call can see the control from the previous
            ' table.
            Dim before As Control = Nothing
            EachTable(m, "tsmiViewReport", Sub(dt, uc)
                                               Assert.Equal("uc" & dt.TableName, uc.GetType.Name)
                                               ' the control it replaced is let go
                                               If before IsNot Nothing Then Assert.True(before.IsDisposed)
                                               before = uc
                                               ShowsRow(uc, dt.Rows(0))
                                               ' SingleOrDefault allows report controls that have
                                               ' no navigator, but it throws if a control has more
                                               ' than one.
                                               Dim nav As BindingNavigator = uc.Controls.OfType(Of BindingNavigator).SingleOrDefault
                                               If nav IsNot Nothing Then
                                                   Assert.Equal("of " & dt.Rows.Count, nav.CountItem.Text)
                                                   ' Moving to the last record rebinds the boxes, which
                                                   ' are then checked against the last row.
                                                   nav.MoveLastItem.PerformClick()
                                                   ShowsRow(uc, dt.Rows(dt.Rows.Count - 1))
                                               End If
                                           End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub TablesWithNoRowsOrNoValuesShowEmpty()
        ' only the summary and one profile whose optional values are missing
        Dim ds As BRAVONODataSet = DatabaseTests.Sample("WS7", "WS7")
        ' Clearing QFE makes sure at least one table has no rows.
        ds.QFE.Clear()
        ' Rows.Add with two values fills only the first two columns. The profile's optional
        ' columns are left without values.
        ds.Profiles.Rows.Add("WS7", "jsmith")
        Using m As fmMain = Main(ds)
            ' SOS and Profiles are left out of the tab check, because those are the tables with
            ' missing values.
            EachTable(m, "tsmiViewText", Sub(dt, box) If dt.TableName <> "SOS" AndAlso dt.TableName <> "Profiles" Then Assert.DoesNotContain(vbTab, box.Text))
            EachTable(m, "tsmiViewGrid", Sub(dt, grid) Assert.Equal(dt.Rows.Count, CType(grid, DataGridView).RowCount))
            ' An empty table must show a report control whose text boxes are all blank.
            EachTable(m, "tsmiViewReport", Sub(dt, uc) If dt.Rows.Count > 0 Then ShowsRow(uc, dt.Rows(0)) Else Assert.All(uc.Controls.OfType(Of TextBox), Sub(box) Assert.Equal("", box.Text)))
        End Using
    End Sub

End Class
