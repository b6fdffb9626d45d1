' Stand-in for System.DirectoryServices.DirectoryEntry and its collections (ADSI objects on Windows):
' the members the program calls, reading the stand-in domain (StandInDirectory.vb). As ADSI does,
' an entry binds when first used, not when made, and a failed bind throws a COMException.
Imports System.Collections
Imports System.Collections.Generic

Namespace System.DirectoryServices

    Public Class DirectoryEntry
        Implements IDisposable
        Private adsPath As String
        Private node As DirNode

        ''' <summary>
        ''' With the library, an entry made without a path binds to the current domain's root. Here
        ''' the path stays Nothing, and the first use throws the invalid-pathname COMException.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(ByVal path As String)
            adsPath = path
        End Sub

        Friend Sub New(ByVal node As DirNode)
            Me.node = node
            adsPath = node.Path
        End Sub

        Public Property Path() As String
            Get
                Return adsPath
            End Get
            Set(ByVal value As String)
                adsPath = value
                node = Nothing
            End Set
        End Property

        Friend Function Bound() As DirNode
            If node Is Nothing Then node = StandInDirectory.Bind(adsPath)
            Return node
        End Function

        Public ReadOnly Property Name() As String
            Get
                Return Bound().Name
            End Get
        End Property

        Public ReadOnly Property SchemaClassName() As String
            Get
                Return Bound().SchemaClassName
            End Get
        End Property

        Public ReadOnly Property Children() As DirectoryEntries
            Get
                Return New DirectoryEntries(StandInDirectory.Children(Bound()))
            End Get
        End Property

        Public ReadOnly Property Properties() As PropertyCollection
            Get
                Return New PropertyCollection(Bound().Props)
            End Get
        End Property

        ' Lets go of the bound entry; a later use binds it again.
        Public Sub Dispose() Implements IDisposable.Dispose
            node = Nothing
        End Sub
    End Class

    Public Class DirectoryEntries
        Implements IEnumerable
        Private entries As New List(Of DirectoryEntry)

        Friend Sub New(ByVal nodes As List(Of DirNode))
            For Each n As DirNode In nodes
                entries.Add(New DirectoryEntry(n))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return entries.GetEnumerator
        End Function
    End Class

    Public Class PropertyCollection
        Private props As Dictionary(Of String, List(Of Object))

        Friend Sub New(ByVal props As Dictionary(Of String, List(Of Object)))
            Me.props = props
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As PropertyValueCollection
            Get
                Dim values As List(Of Object) = Nothing
                If Not props.TryGetValue(propertyName, values) Then values = New List(Of Object)
                Return New PropertyValueCollection(values)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Read-only here; the library's collection can also be changed and saved with CommitChanges.
    ''' </summary>
    Public Class PropertyValueCollection
        Private values As List(Of Object)

        Friend Sub New(ByVal values As List(Of Object))
            Me.values = values
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return values.Count
            End Get
        End Property

        ' Nothing when empty, the value when single, an array of them otherwise.
        Public ReadOnly Property Value() As Object
            Get
                If values.Count = 0 Then Return Nothing
                If values.Count = 1 Then Return values(0)
                Return values.ToArray
            End Get
        End Property
    End Class

End Namespace
