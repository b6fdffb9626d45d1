' Builds a replacement desktop wallpaper that shows the first SOS record's details over the user's
' current wallpaper. MakeWallPaper reads the current image path, style and background color from
' the user's registry, redraws that image onto a screen-sized bitmap the same way the desktop
' would, and writes WallPaperText's output near the top-right corner. The result is saved as a BMP
' under local application data and applied through SystemParametersInfo. The registry Wallpaper
' value is then set back to the source image path, so each later call starts from the source image
' again.
Imports Microsoft.Win32
Imports System.IO
Imports System.Text

''' <summary>
''' Class for setting text on a user's wallpaper.
''' </summary>
Public Class WallPaper
    ''' <summary>
    ''' Action code that tells SystemParametersInfo to set the desktop wallpaper from the file path
    ''' passed in lpvParam.
    ''' </summary>
    Private Const SPI_SETDESKWALLPAPER As Integer = 20
    ''' <summary>
    ''' The two SPIF flags are combined at the call so the change is written to the user profile and
    ''' broadcast to running windows.
    ''' </summary>
    Private Const SPIF_UPDATEINIFILE As Integer = 1
    Private Const SPIF_SENDWININICHANGE As Integer = 2
    Private Const X_Offset As Integer = 250 'Centering adjustment that determines the placement of the wallpaper text.
    Private Const Y_Offset As Integer = 5 'Moves the wallpaper text down.

    Private Declare Auto Function SystemParametersInfo Lib "user32.dll" ( _
        ByVal uAction As Integer, _
        ByVal uParam As Integer, _
        ByVal lpvParam As String, _
        ByVal fuWinIni As Integer) As Integer

    ''' <summary>
    ''' Publically callable method to add SOS information to the user's desktop wallpaper.
    ''' </summary>
    ''' <param name="ds">DataSet containing SOS information.</param>
    Public Sub MakeWallPaper(ByVal ds As BRAVONODataSet)
        'Make sure something was passed in.
        If Not IsNothing(ds) Then
            'Get all the information from the dataset.
            'Grab all the text to display.
            If ds.SOS.Count = 0 Then Exit Sub
            ' WallPaperText reads ds.SOS(0) without checking, which is why an empty SOS table
            ' exits first.
            Dim strWallPaperText As String = BRAVONO.WallPaper.WallPaperText(ds)
            'Determine the user's existing wallpaper.
            Dim rCUKey As RegistryKey = Registry.CurrentUser
            Dim rkReg As RegistryKey
            rkReg = rCUKey.OpenSubKey("Control Panel\Desktop", False)
            Dim sWallpaper As String = rkReg.GetValue("Wallpaper", "").ToString
            ' Falls back to OriginalWallpaper when the path in Wallpaper is not on disk.
            If Not File.Exists(sWallpaper) Then sWallpaper = rkReg.GetValue("OriginalWallpaper", "").ToString
            'Determine the user's wallpaper settings.
            Dim nWallpaperStyle As Integer = CInt(rkReg.GetValue("WallpaperStyle", 0))
            ' TileWallpaper is only consulted below when WallpaperStyle is 0.
            Dim nTileWallpaper As Integer = CInt(rkReg.GetValue("TileWallpaper", 0))
            rkReg.Close()
            rkReg = rCUKey.OpenSubKey("Control Panel\Colors", False)
            Dim sBackgroundColorRGB As String
            If IsNothing(rkReg) Then
                ' Used when the Colors key does not exist; when the key exists but has no
                ' Background value, "128 128 128" is used instead.
                sBackgroundColorRGB = "0 128 128"
            Else
                sBackgroundColorRGB = rkReg.GetValue("Background", "128 128 128").ToString
                rkReg.Close()
            End If
            'Setup the new wallpaper.
            Dim bWallPaper As Bitmap = Nothing
            Dim bNewwallpaper As Bitmap
            ' An empty or "(None)" path means there is no image, and style -1 selects the
            ' background-color-only drawing case.
            If sWallpaper = "" Or sWallpaper = "(None)" Then
                nWallpaperStyle = -1
            Else
                ' Reached when even the OriginalWallpaper fallback does not exist, so no seed
                ' image can be loaded.
                If Not File.Exists(sWallpaper) Then Throw New ApplicationException("Error loading wallpaper seed file '" & sWallpaper & "'")
                bWallPaper = New Bitmap(sWallpaper)
            End If
            ' Uses the bounds of the screen containing point (1,1), so the bitmap matches that
            ' screen's size.
            Dim screenBounds As Rectangle = Screen.GetBounds(New Point(1, 1))
            Dim screenHeight As Integer = screenBounds.Height
            Dim screenWidth As Integer = screenBounds.Width
            bNewwallpaper = New Bitmap(screenWidth, screenHeight)
            Dim gfx As Graphics = Graphics.FromImage(bNewwallpaper)

            ' Maps centered-plus-tile to the tile case, e.g. WallpaperStyle 0 with TileWallpaper 1
            ' gives 1; -1 is left alone because it is not 0.
            If nWallpaperStyle = 0 Then nWallpaperStyle += nTileWallpaper

            Dim nRed As Integer
            Dim nGreen As Integer
            Dim nBlue As Integer
            Select Case nWallpaperStyle
                'None
                Case -1
                    ' The background value is space-separated red, green and blue, e.g. "0 128
                    ' 128" gives 0, 128, 128, each converted implicitly to Integer.
                    Dim rgban() As String = sBackgroundColorRGB.Split(" ")
                    nRed = rgban(0)
                    nGreen = rgban(1)
                    nBlue = rgban(2)
                    Dim bkgBrush As Brush = New SolidBrush(Color.FromArgb(nRed, nGreen, nBlue))
                    gfx.FillRectangle(bkgBrush, 0, 0, screenWidth, screenHeight)
                    bkgBrush.Dispose()
                    'Center
                Case 0
                    Dim rgban() As String = sBackgroundColorRGB.Split(" ")
                    nRed = rgban(0)
                    nGreen = rgban(1)
                    nBlue = rgban(2)
                    Dim bkgBrush As Brush = New SolidBrush(Color.FromArgb(nRed, nGreen, nBlue))
                    gfx.FillRectangle(bkgBrush, 0, 0, screenWidth, screenHeight)
                    bkgBrush.Dispose()
                    ' Centers with integer division, e.g. a 1920-wide screen and an 800-wide image
                    ' put the image at x = 560.
                    gfx.DrawImage(bWallPaper, (screenWidth - bWallPaper.Width) \ 2, (screenHeight - bWallPaper.Height) \ 2, bWallPaper.Width, bWallPaper.Height)
                    'TileWallpaper
                Case 1
                    ' Steps by the image size until the screen edge, e.g. width 1920 and tile 800
                    ' draw at x = 0, 800 and 1600, and the last tile is clipped by the bitmap.
                    For x = 0 To screenWidth Step bWallPaper.Width
                        For y = 0 To screenHeight Step bWallPaper.Height
                            gfx.DrawImage(bWallPaper, x, y, bWallPaper.Width, bWallPaper.Height)
                        Next
                    Next
                    'Stretch   
                Case 2, 6, 10
                    ' Styles 2, 6 and 10 all draw the image scaled to the full screen size; styles
                    ' not listed get no background drawing.
                    gfx.DrawImage(bWallPaper, 0, 0, screenWidth, screenHeight)
            End Select

            'Write the string to the wallpaper.
            Dim font As New Font("Arial", 10, FontStyle.Regular, GraphicsUnit.Pixel)
            Dim shadow As New SolidBrush(Color.FromArgb(128, 0, 0, 0))
            Dim brush As New SolidBrush(Color.FromArgb(128, 255, 255, 255))
            gfx.TextRenderingHint = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
            ' The half-transparent black shadow is drawn one pixel right and down from the
            ' half-transparent white text so the text stays readable on light or dark images; both
            ' start X_Offset pixels left of the right edge.
            gfx.DrawString(strWallPaperText, font, shadow, screenWidth - X_Offset + 1, 6)
            gfx.DrawString(strWallPaperText, font, brush, screenWidth - X_Offset, 5)
            font.Dispose()
            shadow.Dispose()
            brush.Dispose()
            gfx.Save()
            ' SystemParametersInfo is given this file path, so the composed bitmap must be written
            ' here before the call.
            Dim sLocalFile As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\BRAVONO.bmp"
            bNewwallpaper.Save(sLocalFile, Imaging.ImageFormat.Bmp)
            ' Style -1 is the case where no source bitmap was loaded, so there is nothing to
            ' dispose.
            If nWallpaperStyle >= 0 Then
                bWallPaper.Dispose()
            End If
            bNewwallpaper.Dispose()
            gfx.Dispose()
            SystemParametersInfo(SPI_SETDESKWALLPAPER, 0, sLocalFile, SPIF_UPDATEINIFILE Or SPIF_SENDWININICHANGE)
            rkReg = rCUKey.OpenSubKey("Control Panel\Desktop", True)
            ' Puts back the source image path after SystemParametersInfo stored the composed
            ' file's path, so the next call reads the unmarked image instead of drawing over its
            ' own earlier text.
            rkReg.SetValue("Wallpaper", sWallpaper)
            rkReg.Close()
        End If
    End Sub

    ''' <summary>
    ''' Shared,private method to return a string that contains the text that should be placed on the wallpaper.
    ''' </summary>
    ''' <param name="ds">DataSet containing SOS information.</param>
    ''' <returns>String containing all the text for the wallpaper.</returns>
    Private Shared Function WallPaperText(ByVal ds As BRAVONODataSet) As String
        ' Builds one "Label: value" line per field, each ending in CRLF, always taken from the
        ' first row of each table.
        Dim sb As New StringBuilder
        'Add PC info, computer specs, and SOS program info to table.
        Dim SOSRow As DataRow = ds.SOS(0)

        'Add PC info to table.
        sb.Append("Name: " & SOSRow("PC_Name").ToString & vbCrLf)
        sb.Append("Domain: " & SOSRow("PC_Domain").ToString & vbCrLf)
        sb.Append("Model: " & SOSRow("PC_Model").ToString & vbCrLf)
        ' SystemInfo, BIOS, AutoUpdate and PC rows are optional, and their lines are only added
        ' when the table has at least one row; the SOS columns are always read.
        If ds.SystemInfo.Count > 0 Then sb.Append("Serial: " & ds.SystemInfo(0)("System_SerialNumber").ToString & vbCrLf)
        If ds.BIOS.Count > 0 Then sb.Append("BIOS_Version: " & ds.BIOS(0)("BIOS_Version").ToString & vbCrLf)
        sb.Append("User: " & SOSRow("UserName").ToString & vbCrLf)
        sb.Append("IsAdmin: " & SOSRow("IsAdmin").ToString & vbCrLf)
        sb.Append("Comment: " & SOSRow("PC_Comment").ToString & vbCrLf)
        sb.Append("Date: " & SOSRow("CurrentDate").ToString & vbCrLf)

        'Add network info to table.

        sb.Append("IP_Address: " & SOSRow("IP_Address").ToString & vbCrLf)
        sb.Append("DHCP: " & SOSRow("DHCP").ToString & vbCrLf)

        'Add computer specs info to table.
        sb.Append("OS: " & SOSRow("OS").ToString & vbCrLf)
        sb.Append("CPU_Type: " & SOSRow("CPU_Type").ToString & vbCrLf)
        sb.Append("CPU_Speed: " & SOSRow("CPU_Speed").ToString & vbCrLf)
        sb.Append("Memory: " & SOSRow("Memory").ToString & vbCrLf)
        sb.Append("Disk_Size: " & SOSRow("Disk_Size").ToString & vbCrLf)
        sb.Append("Disk_Free: " & SOSRow("Disk_Free").ToString & vbCrLf)

        'Add program info to table.
        sb.Append("Install_Rev: " & SOSRow("Install_Rev").ToString & vbCrLf)
        sb.Append("Install_Date: " & SOSRow("Install_Date").ToString & vbCrLf)
        sb.Append("MSOffice_Version: " & SOSRow("MSOffice_Version").ToString & vbCrLf)
        sb.Append("IE_Version: " & SOSRow("IE_Version").ToString & vbCrLf)
        sb.Append("Virus_Version: " & SOSRow("Virus_Version").ToString & vbCrLf)
        sb.Append("Virus_Defs: " & SOSRow("Virus_Defs").ToString & vbCrLf)
        sb.Append("Virus_Scan: " & SOSRow("Virus_Scan").ToString & vbCrLf)

        ' Both update lines come from the same first AutoUpdate row, so they are added or skipped
        ' together.
        If ds.AutoUpdate.Count > 0 Then
            sb.Append("LastQFE: " & ds.AutoUpdate(0)("AutoUpdate_LastQFE").ToString & vbCrLf)
            sb.Append("LastQFEDate: " & ds.AutoUpdate(0)("AutoUpdate_LastQFEDate").ToString & vbCrLf)
        End If
        If ds.PC.Count > 0 Then sb.Append("LastBoot: " & ds.PC(0)("PC_LastBoot").ToString & vbCrLf)
        Return sb.ToString()
    End Function
End Class
