#Region "Imports"

Imports System.IO.StringReader
Imports Microsoft.Win32
Imports System.Data.SqlTypes
Imports System.Resources
Imports BRAVONO.SOSCRYPT
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates
Imports ADODB
Imports ADOX
Imports System.Data.OracleClient
Imports System.Management

#End Region

#Region " fmConfigure "

Partial Public Class fmConfigure
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class

#End Region
