' Stand-in for System.DirectoryServices.DirectorySearcher and its results (an LDAP search of the
' domain controller on Windows): a subtree search below the search root of the stand-in domain
' (StandInDirectory.vb), keeping the entries the LDAP filter matches.
Imports System.Collections
Imports System.Collections.Generic

Namespace System.DirectoryServices

    Public Class DirectorySearcher
        Implements IDisposable
        Private root As DirectoryEntry
        Private searchFilter As String = "(objectClass=*)"
        Private size As Integer

        Public Sub New(ByVal searchRoot As DirectoryEntry)
            root = searchRoot
        End Sub

        Public Sub New(ByVal searchRoot As DirectoryEntry, ByVal filter As String)
            root = searchRoot
            Me.Filter = filter
        End Sub

        Public Property Filter() As String
            Get
                Return searchFilter
            End Get
            Set(ByVal value As String)
                searchFilter = value
            End Set
        End Property

        ' Every match comes back in one page here, so the page size changes nothing.
        Public Property PageSize() As Integer
            Get
                Return size
            End Get
            Set(ByVal value As Integer)
                size = value
            End Set
        End Property

        Public Function FindAll() As SearchResultCollection
            ' The library searches the current domain when no search root is set. Here FindAll
            ' binds the given root directly, so a missing one fails.
            Return New SearchResultCollection(StandInDirectory.Search(root.Bound(), searchFilter))
        End Function

        Public Function FindOne() As SearchResult
            For Each res As SearchResult In FindAll()
                Return res
            Next
            Return Nothing
        End Function

        ' The search root is the caller's, and stays open.
        Public Sub Dispose() Implements IDisposable.Dispose
            root = Nothing
        End Sub
    End Class

    Public Class SearchResultCollection
        Implements IEnumerable, IDisposable
        Private results As New List(Of SearchResult)

        Friend Sub New(ByVal nodes As List(Of DirNode))
            For Each n As DirNode In nodes
                results.Add(New SearchResult(n))
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return results.GetEnumerator
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            results.Clear()
        End Sub
    End Class

    Public Class SearchResult
        Private node As DirNode

        Friend Sub New(ByVal node As DirNode)
            Me.node = node
        End Sub

        Public Function GetDirectoryEntry() As DirectoryEntry
            Return New DirectoryEntry(node)
        End Function

        Public ReadOnly Property Properties() As ResultPropertyCollection
            Get
                ' The library's results also carry an adspath property; here only the entry's own
                ' attributes are there.
                Return New ResultPropertyCollection(node.Props)
            End Get
        End Property
    End Class

    Public Class ResultPropertyCollection
        Private props As Dictionary(Of String, List(Of Object))

        Friend Sub New(ByVal props As Dictionary(Of String, List(Of Object)))
            Me.props = props
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As ResultPropertyValueCollection
            Get
                Dim values As List(Of Object) = Nothing
                If Not props.TryGetValue(name, values) Then values = New List(Of Object)
                Return New ResultPropertyValueCollection(values)
            End Get
        End Property
    End Class

    Public Class ResultPropertyValueCollection
        Private values As List(Of Object)

        Friend Sub New(ByVal values As List(Of Object))
            Me.values = values
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As Object
            Get
                Return values(index)
            End Get
        End Property
    End Class

End Namespace
