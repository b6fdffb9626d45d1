Imports System.Data

' The rules the typed DataSet's keys give a collection: every table takes the rows of a PC,
' a detail row needs its SOS row (profile details their profile, permissions their share),
' and deleting a parent row deletes its detail rows.
<Collection("StandIn")>
Public Class DataSetTests

    ' One PC's collection, keyed as Snoop keys it: column 0 holds the PC ID, profile details
    ' carry the profile name, permissions the share name. Two rows where the key allows.
    Friend Shared Sub Collect(ByVal ds As BRAVONODataSet, ByVal pc As String)
        ' Parent tables come first (SOS, then Shares and Profiles) and the rest follow in
        ' ds.Tables order, so each detail row finds its parent already in place when Rows.Add
        ' checks the keys.
        Dim order As New List(Of DataTable) From {ds.SOS, ds.Shares, ds.Profiles}
        For Each dt As DataTable In ds.Tables
            If Not order.Contains(dt) Then order.Add(dt)
        Next
        For Each dt As DataTable In order
            ' A unique column 0 means the PC ID alone is the key, so only one row per PC fits and
            ' k runs 0 to 0; any other table gets two rows, k = 0 and k = 1.
            For k As Integer = 0 To If(dt.Columns(0).Unique, 0, 1)
                Dim r As DataRow = dt.NewRow
                For Each c As DataColumn In dt.Columns
                    If c.DataType Is GetType(String) Then
                        ' String columns take "v0" or "v1", so a detail row's profile or share
                        ' name matches the parent row with the same k; the Startup row with k = 1,
                        ' for example, carries "v1" and belongs to profile v1.
                        r(c) = "v" & k
                    ElseIf c.DataType Is GetType(Date) Then
                        r(c) = New Date(2020, 1, 1 + k)
                    Else
                        ' Number and Boolean columns take k itself, so the two rows differ in
                        ' every such key column; a Boolean gets False for k = 0 and True for k =
                        ' 1.
                        r(c) = Convert.ChangeType(k, c.DataType)
                    End If
                Next
                ' Column 0 is set last, over the "v" value the loop gave it, so every row belongs
                ' to pc.
                r(0) = pc
                ' Rows.Add is where the keys are checked, so a missing parent would throw here.
                dt.Rows.Add(r)
            Next
        Next
    End Sub

    Private Shared Function LiveRows(ByVal dt As DataTable, ByVal pc As String) As Integer
        ' Select without a row state returns current rows only, so rows marked Deleted are not
        ' counted.
        Return dt.Select("[" & dt.Columns(0).ColumnName & "] = '" & pc & "'").Length
    End Function

    <Fact>
    Public Sub CollectionRowsAddToEveryTable()
        Dim ds As New BRAVONODataSet
        Collect(ds, "WS7")
        Collect(ds, "SRV1")
        Assert.Equal(43, ds.Tables.Count)
        For Each dt As DataTable In ds.Tables
            ' Each table holds SRV1's rows next to WS7's, so no key stops a second PC.
            Assert.True(LiveRows(dt, "SRV1") > 0, dt.TableName)
        Next
        Assert.Equal(2, ds.SOS.FindByID("WS7").GetProfilesRows.Length)
        ' Profile v1 has exactly one Startup row, the one made with k = 1.
        Assert.Single(ds.Profiles.FindByID_ProfileProfile("WS7", "v1").GetStartupRows)
        Assert.Single(ds.Shares.FindByID_ShareShare_Desc("WS7", "v0").GetPermissionsRows)
    End Sub

    <Fact>
    Public Sub DetailRowWithoutItsParentIsRefused()
        Dim ds As New BRAVONODataSet
        Collect(ds, "WS7")
        Dim dev As BRAVONODataSet.DevicesRow = ds.Devices.NewDevicesRow
        dev.ID_Device = "OLDPC1"
        dev.Device_ID = 5
        ' OLDPC1 has no SOS row in this DataSet, so the Devices row has no parent.
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.Devices.AddDevicesRow(dev))
        ' WS7 has no profile "nobody" (only v0 and v1), so the Startup row is refused.
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.Startup.AddStartupRow("WS7", "nobody", 5, "Run", "x", "x.exe"))
        ' WS7 has no share "NOSHARE", so the Permissions row is refused.
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.Permissions.AddPermissionsRow("WS7", 5, "NOSHARE", "Allow", "Everyone", "Read"))
    End Sub

    <Fact>
    Public Sub DeletingSOSRowRemovesItsDetailRows()
        Dim ds As New BRAVONODataSet
        Collect(ds, "WS7")
        Collect(ds, "SRV1")
        ' Deleting the SOS row cascades to the detail rows that carry WS7, while SRV1's rows stay.
        ds.SOS.FindByID("WS7").Delete()
        For Each dt As DataTable In ds.Tables
            If dt.TableName <> "UserLogin" Then
                Assert.True(LiveRows(dt, "WS7") = 0, dt.TableName)
                Assert.True(LiveRows(dt, "SRV1") > 0, dt.TableName)
            End If
        Next
    End Sub

    <Fact>
    Public Sub DeletingProfileRemovesOnlyItsProfileRows()
        Dim ds As New BRAVONODataSet
        Collect(ds, "WS7")
        ds.Profiles.FindByID_ProfileProfile("WS7", "v0").Delete()
        ' Startup key ("WS7", "v0", 0) is the row Collect made with k = 0; it goes with profile
        ' v0, while the k = 1 row stays.
        Assert.Null(ds.Startup.FindByID_StartupID_ProfileStartup_ID("WS7", "v0", 0))
        Assert.NotNull(ds.Startup.FindByID_StartupID_ProfileStartup_ID("WS7", "v1", 1))
        Assert.Null(ds.Desktop.FindByID_DesktopID_Profile("WS7", "v0"))
        Assert.NotNull(ds.Desktop.FindByID_DesktopID_Profile("WS7", "v1"))
    End Sub

End Class
