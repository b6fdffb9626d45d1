' Stands in for the Windows Script Host object model interop (wshom.ocx, namespace IWshRuntimeLibrary):
' the shell object's CreateShortcut and the shortcut's TargetPath, which Snoop.GetStartup calls.
' CreateShortcut on an existing shell link file (.lnk, the Shell Link Binary File Format) loads it:
' TargetPath is the target the link's LinkInfo names, its local base path followed by its common
' path suffix. A path with no file gives an empty shortcut.
Imports System.IO
Imports System.Text

Namespace IWshRuntimeLibrary

    Public Class IWshShell_Class
        Public Function CreateShortcut(ByVal PathLink As String) As Object
            Dim link As New IWshShortcut_Class
            If File.Exists(PathLink) Then
                Dim b() As Byte = File.ReadAllBytes(PathLink)
                Dim flags As Integer = BitConverter.ToInt32(b, &H14)
                Dim pos As Integer = BitConverter.ToInt32(b, 0)
                ' HasLinkTargetIDList: the ID list comes first, after its two-byte size.
                If (flags And 1) = 1 Then pos += 2 + BitConverter.ToUInt16(b, pos)
                ' HasLinkInfo, with VolumeIDAndLocalBasePath set in its flags.
                If (flags And 2) = 2 AndAlso (BitConverter.ToInt32(b, pos + 8) And 1) = 1 Then
                    link.TargetPath = AnsiZ(b, pos + BitConverter.ToInt32(b, pos + 16)) & AnsiZ(b, pos + BitConverter.ToInt32(b, pos + 24))
                End If
            End If
            Return link
        End Function

        Private Shared Function AnsiZ(ByVal b() As Byte, ByVal start As Integer) As String
            Return Encoding.Default.GetString(b, start, Array.IndexOf(b, CByte(0), start) - start)
        End Function
    End Class

    Public Class IWshShortcut_Class
        Public TargetPath As String = ""
    End Class

End Namespace
