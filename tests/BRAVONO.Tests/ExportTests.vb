Imports System.Data
Imports System.Data.Common
Imports System.Diagnostics
Imports System.Linq
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

' The main window's exports on a collection: XML (with and without schema) and its import, the
' Access file (written through the ADOX/ADODB stand-in), the text report and printing to the
' cups-pdf printer stubs/printer.sh sets up (test.sh runs it). Each save dialog is accepted with
' the file name the program proposes, in the working folder.
<Collection("StandIn")>
Public Class ExportTests

    ''' <summary>
    ''' Builds a main form for one test. Both file dialogs start in the working folder, so an
    ''' accepted dialog reads and writes there, where Exported looks for the file. The form's
    ''' private ds field is then replaced by reflection, so every menu command acts on the dataset
    ''' the test passes in.
    ''' </summary>
    Private Shared Function Main(ByVal ds As BRAVONODataSet) As fmMain
        Dim m As New fmMain
        For Each d As String In {"SaveFileDialog1", "OpenFileDialog1"}
            CType(DatabaseTests.Field(m, d), FileDialog).InitialDirectory = Environment.CurrentDirectory
        Next
        GetType(fmMain).GetField("ds", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(m, ds)
        Return m
    End Function

    ''' <summary>
    ''' Returns a new dataset on each call: the sample rows for PC EXPTEST, plus one share row and
    ''' one permission row naming that share. Tests that compare counts call it again, because the
    ''' exported dataset is owned by a form that has already been disposed.
    ''' </summary>
    Private Shared Function Collected() As BRAVONODataSet
        Dim ds As BRAVONODataSet = DatabaseTests.Sample("EXPTEST", "EXPTEST")
        ds.Shares.Rows.Add("EXPTEST", "C$", "C:\", "Disk")
        ds.Permissions.Rows.Add("EXPTEST", 1, "C$", "Share", "Everyone", "Read")
        Return ds
    End Function

    ''' <summary>
    ''' The expected name is the PC name, an underscore, today's date as yyyyMMdd and the extension,
    ''' for example EXPTEST_ followed by the eight date digits and .xml. Any leftover file is
    ''' deleted first, so the existence check proves this click wrote it. Click returns a message
    ''' only when the command showed one, so Nothing means the export went through.
    ''' </summary>
    Private Shared Function Exported(ByVal item As String, ByVal ext As String) As String
        Dim file As String = Path.Combine(Environment.CurrentDirectory, "EXPTEST_" & Now.ToString("yyyyMMdd") & ext)
        IO.File.Delete(file)
        Using m As fmMain = Main(Collected())
            Assert.Null(DatabaseTests.Click(m, item))
        End Using
        Assert.True(IO.File.Exists(file))
        Return file
    End Function

    ''' <summary>
    ''' Fills an empty dataset from the file by presetting the open dialog's FileName, so that
    ''' accepting the dialog picks that file. A message from the click is rethrown as the
    ''' exception's message. That way a failed import shows up as an exception, which
    ''' ImportRefusesADtd relies on. The ds field is read before the form is disposed.
    ''' </summary>
    Private Shared Function Imported(ByVal file As String) As BRAVONODataSet
        Using m As fmMain = Main(New BRAVONODataSet)
            CType(DatabaseTests.Field(m, "OpenFileDialog1"), FileDialog).FileName = file
            Dim message As String = DatabaseTests.Click(m, "tsmiDataImport")
            If message IsNot Nothing Then Throw New Exception(message)
            Return DatabaseTests.Field(m, "ds")
        End Using
    End Function

    <Fact>
    Public Sub XmlExportsImportBack()
        ' The file with schema is read back into the program's dataset, whose constraint names
        ' differ from the ones the schema gives them.
        For Each item As String In {"tsmiDataExport", "tsmiDataExportSchema"}
            ' Each pass exports through one menu item and imports the result, so both the plain
            ' form and the form with schema must round-trip.
            Dim back As BRAVONODataSet = Imported(Exported(item, ".xml"))
            Assert.Equal("Imported", back.SOS(0).RecordType)
            ' Row counts are compared table by table against a freshly collected copy, so a table
            ' lost or duplicated on import fails here.
            For Each t As DataTable In Collected().Tables
                Assert.Equal(t.Rows.Count, back.Tables(t.TableName).Rows.Count)
            Next
            ' This description holds a non-ASCII letter and an apostrophe, so it checks encoding
            ' and escaping through the XML.
            Assert.Equal("Müller's fix", back.QFE(1).QFE_Description)
        Next
    End Sub

    <Fact>
    Public Sub ImportRefusesADtd()
        ' The document declares an internal entity in a DTD; the import must reject it with its
        ' own message instead of expanding the entity.
        File.WriteAllText("dtd.xml", "<?xml version=""1.0""?><!DOCTYPE BRAVONODataSet [<!ENTITY e ""x"">]><BRAVONODataSet/>")
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Function() Imported(Path.GetFullPath("dtd.xml")))
        Assert.StartsWith("Could not import data from XML file", ex.Message)
    End Sub

    <Fact>
    Public Sub AccessFileHoldsEveryTablesRows()
        Dim file As String = Exported("tsmiDataAccess", ".mdb")
        ' The exported file is read as SQLite, with the provider type loaded by its full assembly
        ' name and created through Activator. The test project therefore needs no compile-time
        ' reference to that provider.
        Dim sqlite As Type = Type.GetType("Mono.Data.Sqlite.SqliteConnection, Mono.Data.Sqlite, Version=4.0.0.0, Culture=neutral, PublicKeyToken=0738eb9f132ed756")
        Using conn As DbConnection = Activator.CreateInstance(sqlite, "Data Source=" & file)
            conn.Open()
            Dim cmd As DbCommand = conn.CreateCommand
            For Each t As DataTable In Collected().Tables
                ' Table names are double-quoted, the SQLite quoting for identifiers, so a table
                ' name that is a keyword still works.
                cmd.CommandText = "select count(*) from """ & t.TableName & """"
                ' count(*) comes back as a 64-bit integer. Both sides are widened to Long so that
                ' Equal compares like types.
                Assert.Equal(CLng(t.Rows.Count), CLng(cmd.ExecuteScalar))
            Next
            ' Ordering by QFE makes the first row read the one whose text and install date are
            ' checked. The date must come back as a DateTime with its time of day kept.
            cmd.CommandText = "select QFE_Description, QFE_InstallDate from QFE order by QFE"
            Using r As DbDataReader = cmd.ExecuteReader
                r.Read()
                Assert.Equal("Müller's fix", r.GetString(0))
                Assert.Equal(#3/4/2011 5:06:07 AM#, r.GetDateTime(1))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub TextReportWithAndWithoutDetails()
        ' The first save runs with the saved settings, where details are off. The report names the
        ' PC but leaves out the update list.
        Dim file As String = Exported("tsmiFileSaveText", ".txt")
        Dim plain As String = IO.File.ReadAllText(file)
        Assert.Contains("Name: EXPTEST", plain)
        Assert.DoesNotContain("KB976902", plain)
        IO.File.Delete(file)
        ' Unchecking the item and then clicking it turns details on, since the click flips the
        ' check. Settings are reloaded afterwards, so that this change does not carry over to
        ' other tests.
        Using m As fmMain = Main(Collected())
            CType(DatabaseTests.Field(m, "tsmiDetails"), ToolStripMenuItem).Checked = False
            DatabaseTests.Click(m, "tsmiDetails")
            Assert.Null(DatabaseTests.Click(m, "tsmiFileSaveText"))
        End Using
        DatabaseTests.Settings.Reload()
        Assert.Contains(vbTab & "QFE: KB976902", IO.File.ReadAllText(file))
    End Sub

    ' The text of each page of a PDF (pdftotext, with options), ligatures spelled out
    Private Shared Function PdfText(ByVal pdf As String, ByVal options As String) As String
        ' With "-" as its output file, pdftotext writes the text to standard output. That output
        ' is redirected here and read to the end.
        Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", options & " """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Ligature code points U+FB00 to U+FB04 are turned into letters by their offset from
        ' U+FB00. For example, U+FB01 gives index 1, which is "fi". This lets words drawn with
        ' ligatures compare equal to the report's text.
        Return Regex.Replace(p.StandardOutput.ReadToEnd, "[\uFB00-\uFB04]", Function(m) {"ff", "fi", "fl", "ffi", "ffl"}(AscW(m.Value) - &HFB00))
    End Function

    ' The non-blank lines, spaces folded (the report's Now line left out)
    Private Shared Function Lines(ByVal text As String) As String()
        ' CR, LF and form feed each split, so a CRLF leaves an empty piece, which the filter drops
        ' along with page breaks. Runs of whitespace fold to one space, so column padding and PDF
        ' spacing compare equal.
        Return text.Split({vbCr, vbLf, vbFormFeed}, StringSplitOptions.None).Select(Function(l) Regex.Replace(l, "\s+", " ").Trim).Where(Function(l) l <> "" And Not l.StartsWith("Report Date:")).ToArray
    End Function

    <Fact>
    Public Sub PrintWritesAPdfOfTheReport()
        ' every line in order, inside the margins of the page, portrait and landscape as Page Setup sets it
        Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        For Each landscape As Boolean In {False, True}
            ' Counts the PDFs already there, so the new print job is recognised when the count
            ' rises.
            Dim before As Integer = If(Directory.Exists(folder), Directory.GetFiles(folder, "*.pdf").Length, 0)
            Dim report As String, page As Drawing.Printing.PageSettings
            Using m As fmMain = Main(Collected())
                page = CType(DatabaseTests.Field(m, "PrintDocument1"), Drawing.Printing.PrintDocument).DefaultPageSettings
                page.Landscape = landscape
                Assert.Null(DatabaseTests.Click(m, "tsmiFilePrint"))
                ' The expected text is built from the same dataset and details flag that the print
                ' used.
                report = New TextReport(DatabaseTests.Field(m, "ds")).PrepareReport(DatabaseTests.Field(m, "DoDetails"))
            End Using
            Dim pdf As String = Nothing
            ' Polls sixty times at half-second intervals, thirty seconds in all, then takes the
            ' newest PDF by write time.
            For i As Integer = 1 To 60
                If Directory.Exists(folder) AndAlso Directory.GetFiles(folder, "*.pdf").Length > before Then
                    pdf = Directory.GetFiles(folder, "*.pdf").OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Last
                    Exit For
                End If
                Threading.Thread.Sleep(500)
            Next
            Assert.NotNull(pdf)
            ' Equal line lists mean every report line reached the PDF, in order, and nothing was
            ' added.
            Assert.Equal(Lines(report), Lines(PdfText(pdf, "")))
            ' each word's box in points (1/72 inch) on its page; the margins are in hundredths of an inch
            Dim width, height As Double
            ' In the -bbox output, a page element comes before that page's words. Groups 1 and 2
            ' capture a page's size, and groups 3 to 5 capture a word's xMin, yMin and xMax. So
            ' width and height always hold the size of the current word's page.
            For Each w As Match In Regex.Matches(PdfText(pdf, "-bbox"), "<page width=""([\d.]+)"" height=""([\d.]+)""|xMin=""([\d.]+)"" yMin=""([\d.]+)"" xMax=""([\d.]+)""")
                If w.Groups(1).Success Then
                    width = CDbl(w.Groups(1).Value)
                    height = CDbl(w.Groups(2).Value)
                    Assert.Equal(landscape, width > height)
                    Continue For
                End If
                ' Converts margins from hundredths of an inch to points by multiplying by 0.72, so
                ' a margin of 100 becomes 72 points. One point of slack allows for rounding of the
                ' word box.
                Assert.InRange(CDbl(w.Groups(3).Value), page.Margins.Left * 0.72 - 1, width)
                Assert.InRange(CDbl(w.Groups(5).Value), 0, width - page.Margins.Right * 0.72)
                ' a line starts inside them (the last one may end past the bottom margin, by less than a line)
                Assert.InRange(CDbl(w.Groups(4).Value), page.Margins.Top * 0.72 - 1, height - page.Margins.Bottom * 0.72)
            Next
        Next
    End Sub

    <Fact>
    Public Sub PageSetupOpensForThePrintDocument()
        Using m As fmMain = Main(Collected())
            ' The print preview item is the one that brings up page setup. After it, the dialog
            ' must be bound to the same PrintDocument instance that printing uses.
            Assert.Null(DatabaseTests.Click(m, "tsmiFilePrintPreview"))
            Assert.Same(DatabaseTests.Field(m, "PrintDocument1"), CType(DatabaseTests.Field(m, "PageSetupDialog1"), PageSetupDialog).Document)
        End Using
    End Sub

    <Fact>
    Public Sub NothingCollectedSaysSo()
        Using m As fmMain = Main(New BRAVONODataSet)
            ' With nothing collected, each command returns its message instead of opening a
            ' dialog. The three export items share one wording; saving and printing each have
            ' their own.
            Assert.Equal("There's no data to export", DatabaseTests.Click(m, "tsmiDataExport"))
            Assert.Equal("There's no data to export", DatabaseTests.Click(m, "tsmiDataExportSchema"))
            Assert.Equal("There's no data to export", DatabaseTests.Click(m, "tsmiDataAccess"))
            Assert.Equal("There's no data to save", DatabaseTests.Click(m, "tsmiFileSaveText"))
            Assert.Equal("There's no data to print", DatabaseTests.Click(m, "tsmiFilePrint"))
        End Using
    End Sub

End Class
