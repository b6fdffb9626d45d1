Public Class fmPoll_byBrowse
    Inherits BRAVONO.fmPoll_Base

    ''' <summary>
    ''' Offers the domains seen on the network. When the network can't be browsed the list stays
    ''' empty and the domain is typed.
    ''' </summary>
    Private Sub fmPoll_byBrowse_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            cmbDomain.Items.AddRange(New GetNetList().GetDomainList())
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Builds the poll list from the PCs the network browse list shows in the domain.
    ''' </summary>
    Public Overrides Function GetPCList() As String()
        Dim cGN As New GetNetList

        Return cGN.GetPCBrowseList(cmbDomain.Text, tbFilter.Text)
    End Function
End Class
