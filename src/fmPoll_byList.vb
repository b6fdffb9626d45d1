''' <summary>
''' Returns the non-empty lines of tbList as a string array.
''' </summary>
Public Class fmPoll_byList

    Public Overrides Function GetPCList() As String()

        Return Me.tbList.Text.Split(vbCrLf.ToCharArray, StringSplitOptions.RemoveEmptyEntries)

    End Function
End Class
