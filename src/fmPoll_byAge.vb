Public Class fmPoll_byAge
    Inherits BRAVONO.fmPoll_Base

    ''' <summary>
    ''' Returns the PCs whose newest SOS record (CurrentDate) is older than nudAge days. Only PCs
    ''' already in the database are listed. The age is compared here, so the SQL holds no values.
    ''' </summary>
    Public Overrides Function GetPCList() As String()
        Dim db As New Database
        Dim dt As New System.Data.DataTable
        Dim PCList As New List(Of String)
        Dim Oldest As Date = Now.AddDays(-nudAge.Value)

        db.Fill("Select PC_Name, max(CurrentDate) as CurrentDate from SOS group by PC_Name", dt)
        For Each dr As System.Data.DataRow In dt.Rows
            If Not IsDBNull(dr(1)) AndAlso CDate(dr(1)) < Oldest Then PCList.Add(CStr(dr(0)))
        Next

        Return PCList.ToArray
    End Function
End Class
