' Returns the computers of the WinNT domain typed in tbDomain, filtered by tbFilter.
Imports System.DirectoryServices
Public Class fmPoll_byNT
    Inherits BRAVONO.fmPoll_Base

    Public Overrides Function GetPCList() As String()
        Dim cGN As New GetNetList

        Return cGN.GetPCDomList(tbDomain.Text, tbFilter.Text)
    End Function
End Class
