''' <summary>
''' The permission check fmMain makes at start.
''' </summary>
Public Class TestPerm

    Public Function DoTestPerm() As Boolean
        'WMI, the registry API and the database need an assembly with full trust
        Return AppDomain.CurrentDomain.IsFullyTrusted
    End Function

End Class
