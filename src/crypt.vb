Imports System.Security.Cryptography
Imports System.IO
Imports System.Text
Imports System.Convert
Imports System.Reflection

''' <summary>
''' Encrypts and decrypts UTF-8 strings with DES and carries the ciphertext as uppercase hex. Each
''' instance gets its own copy of the key array, so the name-based changes do not leak between
''' instances.
''' </summary>
Public Class Crypt
    Private TheKey As Byte() = {&H1, &H2, &H3, &H4, &H5, &H6, &H7, &H8}
    Private Vector As Byte() = {&H11, &H12, &H13, &H14, &H15, &H16, &H17, &H18}

    Public Sub New()
        'Default constructor, uses the assemblyname to encrypt
        Dim a As String = Assembly.GetExecutingAssembly.GetName.Name
        Dim c() As Char = a.ToCharArray
        ' Only the first five characters count. An empty name gives last = -1, so the key is left
        ' unchanged.
        Dim last As Integer = IIf(c.Length < 5, c.Length - 1, 4)
        For idx As Integer = 0 To last
            ' Each key byte is ANDed with the character code. Convert.ToByte throws
            ' OverflowException for characters above 255.
            TheKey(idx) = TheKey(idx) And Convert.ToByte(c(idx))
        Next
    End Sub

    Public Sub New(ByVal AssemblyName As String)
        'this constructor should be used with a string equivalent to the assembly name 
        'to differentiate crypt keys between different applications
        Dim c() As Char = AssemblyName.ToCharArray
        Dim last As Integer = IIf(c.Length < 5, c.Length - 1, 4)
        For idx As Integer = 0 To last
            TheKey(idx) = TheKey(idx) And Convert.ToByte(c(idx))
        Next
    End Sub

    Public Function Encrypt(ByVal message As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim Memst As New MemoryStream

        ' Empty input returns "" without encrypting, the same result as a failed encryption.
        If message = "" Then Return ""
        Dim InputByteArray() As Byte = Encoding.UTF8.GetBytes(message)

        Try
            Dim crStream As New CryptoStream( _
                    Memst, des.CreateEncryptor(TheKey, Vector), _
                    CryptoStreamMode.Write)
            crStream.Write(InputByteArray, 0, InputByteArray.Length)
            crStream.FlushFinalBlock()
            Dim ByteResult As Byte() = Memst.ToArray
            Memst.Close() : crStream.Close()
            ' BitConverter yields text such as "0A-1B", and removing the dashes leaves two hex
            ' digits per byte.
            Return BitConverter.ToString(ByteResult).Replace("-", "")
        Catch crex As CryptographicException
            Return ""
        End Try
    End Function

    Public Function Decrypt(ByVal message As String) As String
        Dim des As New DESCryptoServiceProvider
        Dim Memst As New MemoryStream
        Dim InputByteArray() As Byte
        If message = "" Then Return ""
        Try
            'catch if the string in message is not hex
            ReDim InputByteArray(message.Length \ 2 - 1)
            For x As Integer = 0 To InputByteArray.Length - 1
                InputByteArray(x) = Byte.Parse(message.Substring(x * 2, 2), Globalization.NumberStyles.HexNumber)
            Next
        Catch fex As FormatException
            ' Any pair that is not hex makes the whole call return "".
            Return ""
        End Try

        Try
            Dim crStream As New CryptoStream( _
                   Memst, des.CreateDecryptor((TheKey), (Vector)), CryptoStreamMode.Write)
            crStream.Write(InputByteArray, 0, InputByteArray.Length)
            crStream.FlushFinalBlock()
            Dim ByteResult As Byte() = Memst.ToArray
            Memst.Close() : crStream.Close()
            Return Encoding.UTF8.GetString(ByteResult)
        Catch crex As CryptographicException
            ' Input made with a different key, or altered input, usually fails on padding and
            ' returns "" instead of throwing.
            Return ""
        End Try
    End Function
End Class
