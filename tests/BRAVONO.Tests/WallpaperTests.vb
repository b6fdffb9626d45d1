Imports System.Data
Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms

' Data > Save as Wallpaper: fmMain hands this PC's collection to WallPaper.MakeWallPaper, which
' draws the summary on a bitmap the size of the screen over the user's wallpaper or background
' colour (HKCU\Control Panel\Desktop and Colors), sets it on the desktop through user32 and writes
' the Wallpaper value back. The stand-in desktop names the file it shows in <local PC>\desktop.
<Collection("StandIn")>
Public Class WallpaperTests
    Implements IDisposable

    Private Shared ReadOnly BmpFile As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\BRAVONO.bmp"
    Private Shared ReadOnly Network As String = Environment.GetEnvironmentVariable("BRAVONO_NETWORK")
    Private Shared ReadOnly DesktopFile As String = Path.Combine(Network, File.ReadAllText(Path.Combine(Network, "local")).Trim, "desktop")
    Private ReadOnly Saved As New List(Of String())

    ' The registry stand-in keeps writes for the test run: each test puts back what it changed.
    Private Sub SetValue(ByVal key As String, ByVal name As String, ByVal value As String)
        Dim k As RegistryKey = Registry.CurrentUser.OpenSubKey("Control Panel\" & key, True)
        Dim old As Object = k.GetValue(name)
        Saved.Insert(0, New String() {key, name, If(old, "").ToString})
        k.SetValue(name, value)
        k.Close()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each s As String() In Saved
            Dim k As RegistryKey = Registry.CurrentUser.OpenSubKey("Control Panel\" & s(0), True)
            k.SetValue(s(1), s(2))
            k.Close()
        Next
    End Sub

    Private Shared Function ThisPC(ByVal model As String) As BRAVONODataSet
        Dim ds As New BRAVONODataSet
        Dim r As BRAVONODataSet.SOSRow = ds.SOS.NewSOSRow
        For Each c As DataColumn In ds.SOS.Columns
            If Not c.AllowDBNull Then r(c) = False
        Next
        r.ID = Environment.MachineName
        r.PC_Name = Environment.MachineName
        r.PC_Model = model
        r.OS = "Microsoft Windows 7 Professional"
        ds.SOS.AddSOSRow(r)
        Return ds
    End Function

    Private Shared Function LoadBitmap() As Bitmap
        Using b As New Bitmap(BmpFile)
            Return New Bitmap(b)
        End Using
    End Function

    ' Clicks Data > Save as Wallpaper in a main window holding ds; returns the message box text
    ' the click shows, or Nothing when it shows none.
    Private Shared Function ClickWallpaper(ByVal ds As BRAVONODataSet) As String
        Dim main As New fmMain
        GetType(fmMain).GetField("ds", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(main, ds)
        Dim item As ToolStripMenuItem = GetType(fmMain).GetProperty("tsmiDataWallpaper", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main)
        Dim message As String = Nothing
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                                   Dim f As Form = Application.OpenForms(i)
                                   If f.GetType.Name = "MessageBoxForm" Then
                                       message = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        item.PerformClick()
        t.Dispose()
        main.Dispose()
        Return message
    End Function

    <Fact>
    Public Sub WallpaperWithThisPCsSummaryIsShownOnTheDesktop()
        File.Delete(DesktopFile)
        Assert.Null(ClickWallpaper(ThisPC("Model A")))
        Assert.Equal(Path.GetFullPath(BmpFile), File.ReadAllText(DesktopFile).Trim)
        Dim first As Bitmap = LoadBitmap()
        Assert.Equal(Screen.GetBounds(New Point(1, 1)).Size, first.Size)

        ' Another summary changes only the text in the top right corner.
        Assert.Null(ClickWallpaper(ThisPC("Model B with a longer name")))
        Dim second As Bitmap = LoadBitmap()
        Dim textChanged As Boolean = False
        For x As Integer = first.Width - 250 To first.Width - 1
            For y As Integer = 0 To 100
                textChanged = textChanged Or first.GetPixel(x, y) <> second.GetPixel(x, y)
            Next
        Next
        Assert.True(textChanged)
        Assert.Equal(first.GetPixel(0, first.Height - 1), second.GetPixel(0, first.Height - 1))
    End Sub

    <Fact>
    Public Sub AnotherPCsDataIsRefused()
        File.Delete(DesktopFile)
        File.Delete(BmpFile)
        Dim ds As BRAVONODataSet = ThisPC("Model A")
        ds.SOS(0).PC_Name = "SRV1"
        Assert.Equal("You can only make wallpaper with data from your own PC", ClickWallpaper(ds))
        Assert.False(File.Exists(BmpFile))
        Assert.False(File.Exists(DesktopFile))
    End Sub

    <Fact>
    Public Sub NoWallpaperGivesTheBackgroundColour()
        SetValue("Desktop", "Wallpaper", "")
        SetValue("Desktop", "OriginalWallpaper", "")
        SetValue("Colors", "Background", "10 20 30")
        Call New WallPaper().MakeWallPaper(ThisPC("Model A"))
        Dim b As Bitmap = LoadBitmap()
        Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb, b.GetPixel(b.Width \ 4, b.Height \ 2).ToArgb)
    End Sub

    <Fact>
    Public Sub MissingWallpaperFallsBackToTheOriginalBitmap()
        Using seed As New Bitmap(8, 8)
            Graphics.FromImage(seed).Clear(Color.Red)
            seed.Save("seed.bmp", Imaging.ImageFormat.Bmp)
        End Using
        SetValue("Desktop", "Wallpaper", "gone.bmp")
        SetValue("Desktop", "OriginalWallpaper", "gone too.bmp")
        SetValue("Desktop", "WallpaperStyle", "2")
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Sub() Call New WallPaper().MakeWallPaper(ThisPC("Model A")))
        Assert.Contains("gone too.bmp", ex.Message)

        ' The stretched original is drawn, and it is the value written back.
        SetValue("Desktop", "OriginalWallpaper", "seed.bmp")
        Call New WallPaper().MakeWallPaper(ThisPC("Model A"))
        Dim b As Bitmap = LoadBitmap()
        Assert.Equal(Color.Red.ToArgb, b.GetPixel(b.Width \ 4, b.Height \ 2).ToArgb)
        Assert.Equal("seed.bmp", Registry.CurrentUser.OpenSubKey("Control Panel\Desktop").GetValue("Wallpaper"))
    End Sub
End Class
