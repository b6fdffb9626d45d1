Imports System.Configuration
Imports System.Data
Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms

' File > Save, the "Enter a PC Name" box, Data > For this PC and Poll > by Age against the
' PostgreSQL database stubs/db.sh starts (test.sh runs it), reached through ODBC as the README says.
<Collection("StandIn")>
Public Class DatabaseTests
    Implements IDisposable

    ''' <summary>
    ''' The program's own My.Settings.Default, reached by reflection; it is shared, so a value a
    ''' test sets holds until Dispose reloads it.
    ''' </summary>
    Friend Shared ReadOnly Settings As ApplicationSettingsBase = GetType(fmMain).Assembly.GetType("BRAVONO.My.MySettings").GetProperty("Default").GetValue(Nothing)

    Public Sub New()
        Settings("DatabaseProvider") = "System.Data.Odbc"
        Settings("EncryptConnectString") = False
        ' The port comes from BRAVONO_PGPORT, or 5499 when that variable is unset.
        Settings("ConnectionString") = "Driver={PostgreSQL Unicode};Server=127.0.0.1;Port=" & If(Environment.GetEnvironmentVariable("BRAVONO_PGPORT"), "5499") & ";Database=bravono;Uid=postgres;BoolsAsChar=0"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Reload drops every in-memory change, including the provider "None" that
        ' LookUpAndSaveMessages sets.
        Settings.Reload()
    End Sub

    ' A collection of one PC: its summary and two updates.
    Friend Shared Function Sample(ByVal id As String, ByVal name As String, ByVal ParamArray qfe() As String) As BRAVONODataSet
        Dim ds As New BRAVONODataSet
        Dim r As BRAVONODataSet.SOSRow = ds.SOS.NewSOSRow
        For Each c As DataColumn In ds.SOS.Columns
            ' Every Boolean column is given False before the named fields are set, so the row has
            ' a value in each of them.
            If c.DataType Is GetType(Boolean) Then r(c) = False
        Next
        r.ID = id
        r.PC_Name = name
        r.IsAdmin = True
        r.CurrentDate = Now
        r.OS = "Microsoft Windows 7 Professional"
        ds.SOS.AddSOSRow(r)
        ' With no updates passed, the PC gets the two default ones; Sample("DBTEST3", "DBTEST3",
        ' "KB1") gives just one row, KB1.
        For Each kb As String In If(qfe.Length = 0, {"KB976902", "KB2533552"}, qfe)
            ' The description holds a non-ASCII letter and an apostrophe, and
            ' SavedPCComesBackByItsName checks that both come back unchanged.
            ds.QFE.Rows.Add(id, kb, "Update", "Müller's fix", #3/4/2011 5:06:07 AM#)
        Next
        Return ds
    End Function

    Friend Shared Function Field(ByVal main As fmMain, ByVal name As String) As Object
        ' A non-public property of that name is tried first, then a non-public field of the same
        ' name.
        Dim p As PropertyInfo = GetType(fmMain).GetProperty(name, BindingFlags.NonPublic Or BindingFlags.Instance)
        If p IsNot Nothing Then Return p.GetValue(main)
        Return GetType(fmMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main)
    End Function

    ' Clicks a menu item or box of a main window holding ds. Each dialog the click opens is
    ' accepted as it stands; returns the text of the last message box, or Nothing.
    Friend Shared Function Click(ByVal main As fmMain, ByVal item As String, Optional ByVal ds As BRAVONODataSet = Nothing) As String
        ' The collection is put into the window's private ds before the click, so File > Save
        ' works on it.
        If ds IsNot Nothing Then GetType(fmMain).GetField("ds", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, ds)
        Dim message As String = Nothing
        ' PerformClick does not return while a modal dialog or message box is open; this timer's
        ' Tick still fires inside that dialog's message loop, and that is how the dialog gets
        ' closed.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' The forms are copied into a list first, because closing one
                               ' changes Application.OpenForms during the loop.
                               For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                                   If f.GetType.Name = "MessageBoxForm" Then
                                       ' Each message box's text is read before it closes, and a
                                       ' later box overwrites an earlier one, so the last text is
                                       ' what gets returned.
                                       message = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                       f.Close()
                                   ElseIf f IsNot main AndAlso f.AcceptButton IsNot Nothing Then
                                       f.AcceptButton.PerformClick()
                                   End If
                               Next
                           End Sub
        t.Start()
        CType(Field(main, item), ToolStripItem).PerformClick()
        t.Dispose()
        Return message
    End Function

    Private Shared Function LookUp(ByVal pcOrId As String, ByVal isID As Boolean) As BRAVONODataSet
        Dim ds As New BRAVONODataSet
        ' The last argument picks the lookup: True matches the PC ID, False matches the PC name.
        Call New Database().QueryData(ds, "", pcOrId, isID)
        Return ds
    End Function

    <Fact>
    Public Sub SavedPCComesBackByItsName()
        Using main As New fmMain
            Assert.Equal("Data saved", Click(main, "tsmiFileSave", Sample("DBTEST1", "DBTEST1")))
            CType(Field(main, "tstbFViewOther"), ToolStripTextBox).Text = "DBTEST1"
            ' Nothing means the lookup raised no message box, and the records it found are in the
            ' window's ds.
            Assert.Null(Click(main, "tstbFViewOther", New BRAVONODataSet))
            Dim back As BRAVONODataSet = Field(main, "ds")
            Assert.Equal("DBTEST1", back.SOS(0).PC_Name)
            Assert.True(back.SOS(0).IsAdmin)
            ' Sorting by QFE gives KB2533552 before KB976902, because strings compare character by
            ' character and "2" sorts before "9".
            Assert.Equal({"KB2533552", "KB976902"}, back.QFE.Select("", "QFE").Select(Function(r) CStr(r("QFE"))))
            Assert.Equal("Müller's fix", back.QFE(0)("QFE_Description"))
            Assert.Equal(#3/4/2011 5:06:07 AM#, back.QFE(0)("QFE_InstallDate"))
        End Using
    End Sub

    <Fact>
    Public Sub ThisPCsRecordComesBack()
        Using main As New fmMain
            Assert.Equal("Data saved", Click(main, "tsmiFileSave", Sample(Environment.MachineName, Environment.MachineName)))
            Assert.Null(Click(main, "tsmiFViewPC", New BRAVONODataSet))
            Dim back As BRAVONODataSet = Field(main, "ds")
            Assert.Equal(Environment.MachineName, back.SOS(0).ID)
            Assert.Equal(2, back.QFE.Count)
        End Using
    End Sub

    <Fact>
    Public Sub SavingAgainReplacesThePCsRows()
        Using main As New fmMain
            ' The same data saved twice, then data read back from the database saved again.
            Dim ds As BRAVONODataSet = Sample("DBTEST3", "DBTEST3")
            Assert.Equal("Data saved", Click(main, "tsmiFileSave", ds))
            Assert.Equal("Data saved", Click(main, "tsmiFileSave", ds))
            ' Two saves of the same collection still leave 2 update rows, not 4.
            Assert.Equal(2, LookUp("DBTEST3", False).QFE.Count)
            Assert.Equal("Data saved", Click(main, "tsmiFileSave", LookUp("DBTEST3", False)))
            ' Saving rows that were read back from the database gives 2 again, so a second save
            ' replaces the first.
            Assert.Equal(2, LookUp("DBTEST3", False).QFE.Count)
        End Using
        ' RecordData deletes the PC's rows in every table before it inserts the new collection.
        Call New Database().RecordData(Sample("DBTEST3", "DBTEST3", "KB1"), "DBTEST3")
        Dim back As BRAVONODataSet = LookUp("DBTEST3", False)
        Assert.Equal(1, back.SOS.Count)
        Assert.Equal("KB1", back.QFE(0).QFE)
        Assert.Equal(1, back.QFE.Count)
    End Sub

    <Fact>
    Public Sub QueryDataFindsAPCByNameOrByID()
        ' ID and name differ here: ID "DBTEST4(00AA11)", name "DBTEST4".
        Call New Database().RecordData(Sample("DBTEST4(00AA11)", "DBTEST4"), "DBTEST4")
        Assert.Equal("DBTEST4(00AA11)", LookUp("DBTEST4", False).SOS(0).ID)
        Assert.Equal(2, LookUp("DBTEST4(00AA11)", True).QFE.Count)
        ' A name lookup with the ID string finds nothing, because it matches the name column only.
        Assert.Equal(0, LookUp("DBTEST4(00AA11)", False).SOS.Count)
    End Sub

    <Fact>
    Public Sub LookUpAndSaveMessages()
        Using main As New fmMain
            Dim box As ToolStripTextBox = Field(main, "tstbFViewOther")
            box.Text = "NOSUCHPC"
            Assert.Equal("Could not find any records for the PC", Click(main, "tstbFViewOther"))
            box.Text = "DB/TEST"
            Assert.Equal("Invalid PC Name", Click(main, "tstbFViewOther"))
            ' With provider "None" the save stops with a message instead of writing.
            Settings("DatabaseProvider") = "None"
            Assert.StartsWith("There is currently no database configured", Click(main, "tsmiFileSave", Sample("DBTEST5", "DBTEST5")))
        End Using
    End Sub

    <Fact>
    Public Sub PollByAgeListsThePCsWhoseNewestRecordIsOlder()
        Dim db As New Database
        ' Each entry is ID, name and age in days; DBAGE3 has two IDs, one 40 days old and one 5.
        For Each pc As String() In {New String() {"DBAGE1", "DBAGE1", "40"}, New String() {"DBAGE2", "DBAGE2", "10"},
                                    New String() {"DBAGE3(01)", "DBAGE3", "40"}, New String() {"DBAGE3(02)", "DBAGE3", "5"}}
            Dim ds As BRAVONODataSet = Sample(pc(0), pc(1))
            ds.SOS(0).CurrentDate = Now.AddDays(-CInt(pc(2)))
            db.RecordData(ds, pc(1))
        Next
        ' The form's age defaults to the PollByAge setting, 30 days.
        Using f As New fmPoll_byAge
            ' Only DBAGE1 is listed: DBAGE2 is 10 days old, and DBAGE3's newest record is 5 days
            ' old, which keeps it off the list even though its other record is 40 days old. The
            ' StartsWith filter ignores any other PCs in the database.
            Assert.Equal({"DBAGE1"}, f.GetPCList.Where(Function(n) n.StartsWith("DBAGE")))
        End Using
    End Sub

End Class
