' The stand-in network the tests run against, made as the start command makes it: test.sh sources
' stubs/env.sh (BRAVONO_NETWORK, MONO_EVENTLOG_TYPE, PATH, the Windows variables) and makes the
' admin-share working folder BRAVONO_SHARE. Every test class joins this collection:
'     <Collection("StandIn")> Public Class XxxTests
' so the tests run one after another in that folder, as the program runs in it.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<CollectionDefinition("StandIn")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class

Public Class StandIn
    Public Sub New()
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("BRAVONO_SHARE")
    End Sub
End Class

' Helpers the test classes share.
Friend Module StandInHelpers

    ' a control of a form or dialog, found by name
    Friend Function Box(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ' a row of the table matches
    Friend Function Has(ByVal table As DataTable, ByVal match As Func(Of Object, Boolean)) As Boolean
        For Each r As Object In table.Rows
            If match(r) Then Return True
        Next
        Return False
    End Function

    ' a typed table's rows (the generated tables are not generic)
    Friend Function Rows(Of T As DataRow)(ByVal dt As DataTable) As IEnumerable(Of T)
        Return dt.Rows.Cast(Of T)()
    End Function

End Module
