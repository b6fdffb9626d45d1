Public Class fmPoll_byAD
    Inherits BRAVONO.fmPoll_Base

    ''' <summary>
    ''' Builds the poll list from the computers found below an OU of the Active Directory domain.
    ''' </summary>
    Public Overrides Function GetPCList() As String()
        Dim cGN As New GetNetList

        Return cGN.GetPCOUList(tbDomain.Text, tbOU.Text, tbFilter.Text, cbServersOnly.Checked)
    End Function
End Class
