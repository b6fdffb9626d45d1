' Stands in for System.Management (WMI) when the program runs off Windows: the types and members
' BRAVONO calls, answered from the stand-in PCs' data under $BRAVONO_NETWORK (see StandInPC.vb).
Namespace System.Management

    Public Enum ManagementStatus
        Failed = &H80041001
        NotFound = &H80041002
        AccessDenied = &H80041003
        ProviderFailure = &H80041004
        Timedout = &H80043001
    End Enum

    Public Enum AuthenticationLevel
        Packet = 4
    End Enum

    Public Enum ImpersonationLevel
        Impersonate = 3
    End Enum

    Public Class ManagementException
        Inherits SystemException

        Private ReadOnly code As ManagementStatus

        Friend Sub New(ByVal code As ManagementStatus, ByVal message As String)
            MyBase.New(message)
            Me.code = code
        End Sub

        Public ReadOnly Property ErrorCode() As ManagementStatus
            Get
                Return code
            End Get
        End Property
    End Class

    Public Class ConnectionOptions
        Public Property Authentication As AuthenticationLevel
        Public Property Impersonation As ImpersonationLevel
    End Class

    ''' <summary>A namespace on one PC: \\NAME\root\cimv2, or the local PC without a server part.</summary>
    Public Class ManagementScope
        Private ReadOnly server As String
        Private pc As StandInPC

        Public Sub New(ByVal path As String)
            server = ""
            If path.StartsWith("\\") Then server = path.Substring(2).Split("\"c)(0)
            Options = New ConnectionOptions
        End Sub

        ''' <summary>
        ''' These options are never read in this stub, so authentication and impersonation settings
        ''' change nothing, unlike WMI, which applies them when connecting.
        ''' </summary>
        Public Property Options As ConnectionOptions

        ''' <summary>COMException &H800706BA for a PC that is not there, AccessDenied for one that refuses.</summary>
        Public Sub Connect()
            pc = StandInPC.Open(server)
        End Sub

        Friend ReadOnly Property Target() As StandInPC
            Get
                If pc Is Nothing Then Connect()
                Return pc
            End Get
        End Property
    End Class

    Public Class ManagementPath
        ''' <summary>A class name, or an instance path such as Win32_Share.Name="x".</summary>
        Public Property RelativePath As String
    End Class

    Public Class ObjectQuery
        Friend ReadOnly QueryString As String

        Public Sub New(ByVal query As String)
            QueryString = query
        End Sub
    End Class

    Public Class EnumerationOptions
        ''' <summary>
        ''' Every argument is ignored here, so a timeout never raises Timedout and returnImmediately
        ''' or rewindable change nothing, unlike WMI, which honours them during enumeration.
        ''' </summary>
        Public Sub New(ByVal context As Object, ByVal timeout As TimeSpan, ByVal blockSize As Integer, ByVal rewindable As Boolean, _
                       ByVal returnImmediatley As Boolean, ByVal useAmendedQualifiers As Boolean, ByVal ensureLocatable As Boolean, _
                       ByVal prototypeOnly As Boolean, ByVal directRead As Boolean, ByVal enumerateDeep As Boolean)
        End Sub
    End Class

    Public Class InvokeMethodOptions
        ''' <summary>
        ''' The context and timeout are ignored in this stub, while WMI applies the timeout to the
        ''' method call.
        ''' </summary>
        Public Sub New(ByVal context As Object, ByVal timeout As TimeSpan)
        End Sub
    End Class

    Public Class PropertyData
        Friend CimType As String
        Friend Value As Object

        Friend Sub New(ByVal name As String, ByVal cimType As String, ByVal value As Object)
            Me.Name = name
            Me.CimType = cimType
            Me.Value = value
        End Sub

        Public ReadOnly Property Name As String
    End Class

    Public Class PropertyDataCollection
        Implements IEnumerable

        Private ReadOnly items As List(Of PropertyData)

        Friend Sub New(ByVal items As List(Of PropertyData))
            Me.items = items
        End Sub

        Public Function GetEnumerator() As PropertyDataEnumerator
            Return New PropertyDataEnumerator(items)
        End Function

        Private Function GetObjectEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Public Class PropertyDataEnumerator
            Implements IEnumerator

            Private ReadOnly items As List(Of PropertyData)
            Private index As Integer = -1

            Friend Sub New(ByVal items As List(Of PropertyData))
                Me.items = items
            End Sub

            Public ReadOnly Property Current As PropertyData
                Get
                    Return items(index)
                End Get
            End Property

            Private ReadOnly Property CurrentObject As Object Implements IEnumerator.Current
                Get
                    Return Current
                End Get
            End Property

            Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
                index += 1
                Return index < items.Count
            End Function

            Public Sub Reset() Implements IEnumerator.Reset
                index = -1
            End Sub
        End Class
    End Class

    ''' <summary>An instance, an embedded object or a method's out parameters.</summary>
    Public Class ManagementBaseObject
        Friend ReadOnly Props As New List(Of PropertyData)

        ''' <summary>Names are matched without regard to case; one the object does not have throws NotFound.</summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim p As PropertyData = Find(propertyName)
                If p Is Nothing Then Throw New ManagementException(ManagementStatus.NotFound, "Not found ")
                Return p.Value
            End Get
        End Property

        Public ReadOnly Property Properties As PropertyDataCollection
            Get
                Return New PropertyDataCollection(Props)
            End Get
        End Property

        Friend Function Find(ByVal name As String) As PropertyData
            For Each p As PropertyData In Props
                If String.Equals(p.Name, name, StringComparison.OrdinalIgnoreCase) Then Return p
            Next
            Return Nothing
        End Function
    End Class

    Public Class ManagementObject
        Inherits ManagementBaseObject

        Friend ClassName As String
        Friend PC As StandInPC
        ''' <summary>Each method's out parameters (ReturnValue among them), in their order.</summary>
        Friend ReadOnly Methods As New Dictionary(Of String, List(Of PropertyData))(StringComparer.OrdinalIgnoreCase)

        Public Function GetRelated(ByVal relatedClass As String) As ManagementObjectCollection
            Return New ManagementObjectCollection(PC.Related(Me, relatedClass))
        End Function

        ''' <summary>The out values are copied into args by position, as far as args reaches; returns ReturnValue.</summary>
        Public Function InvokeMethod(ByVal methodName As String, ByVal args As Object()) As Object
            ' The values passed in args are never read, so the out values come from the data file
            ' whatever the inputs, unlike WMI, which hands the in parameters to the method.
            Dim result As ManagementBaseObject = Invoke(methodName)
            Dim i As Integer = 0
            For Each p As PropertyData In result.Props
                If p.Name <> "ReturnValue" Then
                    If args IsNot Nothing AndAlso i < args.Length Then args(i) = p.Value
                    i += 1
                End If
            Next
            Return result("ReturnValue")
        End Function

        Friend Function Invoke(ByVal methodName As String) As ManagementBaseObject
            If Not Methods.ContainsKey(methodName) Then Throw New ManagementException(ManagementStatus.NotFound, "Not found ")
            Dim result As New ManagementBaseObject
            result.Props.AddRange(Methods(methodName))
            If result.Find("ReturnValue") Is Nothing Then result.Props.Insert(0, New PropertyData("ReturnValue", "UInt32", 0UI))
            Return result
        End Function
    End Class

    Public Class ManagementClass
        Implements IDisposable

        Private ReadOnly _scope As ManagementScope
        Private ReadOnly _path As New ManagementPath

        ''' <summary>"Class" on the local PC, or "\\NAME\root\cimv2:Class".</summary>
        Public Sub New(ByVal path As String)
            Dim colon As Integer = path.IndexOf(":"c)
            If path.StartsWith("\\") And colon > 0 Then
                _scope = New ManagementScope(path.Substring(0, colon))
                _path.RelativePath = path.Substring(colon + 1)
            Else
                _scope = New ManagementScope("root\cimv2")
                _path.RelativePath = path
            End If
        End Sub

        Public ReadOnly Property Path As ManagementPath
            Get
                Return _path
            End Get
        End Property

        Public ReadOnly Property Scope As ManagementScope
            Get
                Return _scope
            End Get
        End Property

        Public Function GetInstances() As ManagementObjectCollection
            Return New ManagementObjectCollection(_scope.Target.Instances(_path.RelativePath.Split("."c)(0)))
        End Function

        ''' <summary>Runs a method of the instance the path names; NotFound when there is no such instance.</summary>
        Public Function InvokeMethod(ByVal methodName As String, ByVal inParameters As ManagementBaseObject, ByVal options As InvokeMethodOptions) As ManagementBaseObject
            ' A path with no keys, such as a bare class name, gives NotFound here, whereas the
            ' real ManagementClass.InvokeMethod runs the class's static method. inParameters and
            ' options are ignored as well.
            Dim target As ManagementObject = _scope.Target.Resolve(_path.RelativePath)
            If target Is Nothing Then Throw New ManagementException(ManagementStatus.NotFound, "Not found ")
            Return target.Invoke(methodName)
        End Function

        ''' <summary>
        ''' There is nothing to release in this stub, while the real class frees the WMI object it
        ''' wraps.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly scope As ManagementScope
        Private ReadOnly query As ObjectQuery

        Public Sub New(ByVal scope As ManagementScope, ByVal query As ObjectQuery)
            Me.scope = scope
            Me.query = query
        End Sub

        ''' <summary>
        ''' The enumeration options are dropped, so the search behaves as if defaults had been
        ''' given.
        ''' </summary>
        Public Sub New(ByVal scope As ManagementScope, ByVal query As ObjectQuery, ByVal options As EnumerationOptions)
            Me.New(scope, query)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection(scope.Target.Query(query.QueryString))
        End Function
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(ByVal items As List(Of ManagementObject))
            Me.items = items
        End Sub

        Public Function GetEnumerator() As ManagementObjectEnumerator
            Return New ManagementObjectEnumerator(items)
        End Function

        Private Function GetObjectEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Public Class ManagementObjectEnumerator
            Implements IEnumerator

            Private ReadOnly items As List(Of ManagementObject)
            Private index As Integer = -1

            Friend Sub New(ByVal items As List(Of ManagementObject))
                Me.items = items
            End Sub

            Public ReadOnly Property Current As ManagementBaseObject
                Get
                    Return items(index)
                End Get
            End Property

            Private ReadOnly Property CurrentObject As Object Implements IEnumerator.Current
                Get
                    Return Current
                End Get
            End Property

            Public Function MoveNext() As Boolean Implements IEnumerator.MoveNext
                index += 1
                Return index < items.Count
            End Function

            Public Sub Reset() Implements IEnumerator.Reset
                index = -1
            End Sub
        End Class
    End Class

    Public NotInheritable Class ManagementDateTimeConverter
        Private Sub New()
        End Sub

        ''' <summary>A DMTF date, yyyymmddHHMMSS.mmmmmmsUUU (UUU: minutes from UTC), as local time.</summary>
        Public Shared Function ToDateTime(ByVal dmtfDate As String) As DateTime
            Dim d As New DateTime(CInt(dmtfDate.Substring(0, 4)), CInt(dmtfDate.Substring(4, 2)), CInt(dmtfDate.Substring(6, 2)), _
                                  CInt(dmtfDate.Substring(8, 2)), CInt(dmtfDate.Substring(10, 2)), CInt(dmtfDate.Substring(12, 2)))
            d = d.AddTicks(CLng(dmtfDate.Substring(15, 6)) * 10)
            Dim offset As String = dmtfDate.Substring(21)
            If offset.Contains("*") Then Return d
            Return DateTime.SpecifyKind(d.AddMinutes(-CInt(offset)), DateTimeKind.Utc).ToLocalTime
        End Function
    End Class

End Namespace
