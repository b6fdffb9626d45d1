' Stands in for the WMI service of a Windows PC: reads the stand-in PC's instances from
' $BRAVONO_NETWORK/<PC>/wmi/ and answers GetInstances, the WQL the program sends, GetRelated and
' the methods it invokes.
'
' Finding the PC: no server, ".", "localhost" or this machine's name is the PC named in
' $BRAVONO_NETWORK/local (reported under this machine's name: every whole-word use of the PC's
' folder name in its string values reads as Environment.MachineName). Any other name or address
' is looked up in $BRAVONO_NETWORK/hosts ("NAME ADDRESS" lines). No such PC (or no folder, or the
' variable unset): COMException &H800706BA, as for an unreachable host. A folder holding a file
' named "refuse": ManagementException AccessDenied.
'
' Data: one file per class, wmi/<Class>.txt (a class without a file has no instances). Blocks are
' separated by blank lines; each block is one instance, lines starting with # are comments.
'     Name = WS7                    a property; the type is String unless given
'     DomainRole:UInt16 = 1         typed: Boolean Byte Int16 UInt16 Int32 UInt32 Int64 UInt64 String,
'                                   Ref (an object path, compared as one), Object (the label of an
'                                   embedded object); Type[] is an array, items separated by |
'     UserName                      a property the instance has, with no value (Nothing)
'     GetOwner.User = jsmith        an out parameter of a method, in order (ReturnValue is 0 unless
'                                   given); an instance without lines for a method throws NotFound
' A block whose first line is [label] is an embedded object, not an instance; Object values in the
' same file name it. Related instances (GetRelated) come from association classes: the instances
' of any class with Ref properties, one of which points at the object.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace System.Management

    Friend Class StandInPC
        Private ReadOnly folder As String
        Private ReadOnly pcName As String
        Private ReadOnly localName As String

        Private Sub New(ByVal folder As String, ByVal pcName As String, ByVal localName As String)
            Me.folder = folder
            Me.pcName = pcName
            Me.localName = localName
        End Sub

        Friend Shared Function Open(ByVal server As String) As StandInPC
            Dim net As String = Environment.GetEnvironmentVariable("BRAVONO_NETWORK")
            Dim name As String = Nothing
            Dim local As Boolean = server = "" Or server = "." Or Same(server, "localhost") Or Same(server, Environment.MachineName)
            If net <> "" AndAlso Directory.Exists(net) Then
                If local Then
                    name = File.ReadAllText(Path.Combine(net, "local")).Trim
                Else
                    For Each line As String In File.ReadAllLines(Path.Combine(net, "hosts"))
                        Dim f As String() = line.Split(New Char() {" "c, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries)
                        If f.Length >= 2 AndAlso (Same(f(0), server) Or f(1) = server) Then name = f(0)
                    Next
                End If
            End If
            If name Is Nothing OrElse Not Directory.Exists(Path.Combine(net, name)) Then
                Throw New COMException("The RPC server is unavailable. (Exception from HRESULT: 0x800706BA)", &H800706BA)
            End If
            If File.Exists(Path.Combine(net, name, "refuse")) Then Throw New ManagementException(ManagementStatus.AccessDenied, "Access denied ")
            Return New StandInPC(Path.Combine(net, name, "wmi"), name, If(local, Environment.MachineName, Nothing))
        End Function

        Private Shared Function Same(ByVal a As String, ByVal b As String) As Boolean
            Return String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
        End Function

        Friend Function Instances(ByVal className As String) As List(Of ManagementObject)
            If Directory.Exists(folder) Then
                For Each f As String In Directory.GetFiles(folder, "*.txt")
                    If Same(Path.GetFileNameWithoutExtension(f), className) Then Return Load(f)
                Next
            End If
            Return New List(Of ManagementObject)
        End Function

        ''' <summary>The instance an object path (Class.Key="value",...) names, or Nothing.</summary>
        Friend Function Resolve(ByVal objectPath As String) As ManagementObject
            Dim cls As String = Nothing
            Dim keys As Dictionary(Of String, String) = ParsePath(objectPath, cls)
            If keys.Count = 0 Then Return Nothing
            For Each obj As ManagementObject In Instances(cls)
                If PointsAt(objectPath, obj) Then Return obj
            Next
            Return Nothing
        End Function

        Friend Function Related(ByVal obj As ManagementObject, ByVal relatedClass As String) As List(Of ManagementObject)
            Dim result As New List(Of ManagementObject)
            For Each f As String In Directory.GetFiles(folder, "*.txt")
                If Not File.ReadAllText(f).Contains(":Ref") Then Continue For
                For Each assoc As ManagementObject In Load(f)
                    Dim refs As List(Of PropertyData) = assoc.Props.FindAll(Function(p) p.CimType = "Ref" AndAlso p.Value IsNot Nothing)
                    If Not refs.Exists(Function(p) PointsAt(CStr(p.Value), obj)) Then Continue For
                    For Each p As PropertyData In refs
                        Dim other As ManagementObject = Resolve(CStr(p.Value))
                        ' A related instance must belong to exactly the named class here. WMI's
                        ' ASSOCIATORS OF with a result class also returns instances of classes
                        ' derived from it.
                        If other IsNot Nothing AndAlso Same(other.ClassName, relatedClass) AndAlso Not PointsAt(CStr(p.Value), obj) Then result.Add(other)
                    Next
                Next
            Next
            Return result
        End Function

        ''' <summary>SELECT * | p1, p2 FROM Class [WHERE ...], with =, AND, OR, parentheses and quoted strings.</summary>
        Friend Function Query(ByVal wql As String) As List(Of ManagementObject)
            ' Only = comparisons joined by AND, OR and parentheses are understood. Other WQL
            ' operators such as <>, <, >, LIKE, NOT and IS NULL throw Failed here, as does any
            ' malformed query, whereas WMI accepts those operators and reports a bad query as
            ' InvalidQuery.
            Dim m As Match = Regex.Match(wql, "^\s*select\s+(.+?)\s+from\s+(\w+)(?:\s+where\s+(.+?))?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If Not m.Success Then Throw New ManagementException(ManagementStatus.Failed, "Invalid query ")
            Dim tokens As List(Of String) = Nothing
            If m.Groups(3).Success Then tokens = Tokenize(m.Groups(3).Value)
            Dim selected As String() = m.Groups(1).Value.Split(","c)
            Dim result As New List(Of ManagementObject)
            For Each obj As ManagementObject In Instances(m.Groups(2).Value)
                If tokens IsNot Nothing Then
                    Dim pos As Integer = 0
                    Dim match As Boolean = EvalOr(tokens, pos, obj)
                    If pos <> tokens.Count Then Throw New ManagementException(ManagementStatus.Failed, "Invalid query ")
                    If Not match Then Continue For
                End If
                If selected(0).Trim <> "*" Then
                    Dim kept As New ManagementObject With {.ClassName = obj.ClassName, .PC = Me}
                    For Each s As String In selected
                        Dim p As PropertyData = obj.Find(s.Trim)
                        If p Is Nothing Then Throw New ManagementException(ManagementStatus.Failed, "Invalid query ")
                        kept.Props.Add(p)
                    Next
                    obj = kept
                End If
                result.Add(obj)
            Next
            Return result
        End Function

        Private Shared Function Tokenize(ByVal text As String) As List(Of String)
            Dim tokens As New List(Of String)
            For Each t As Match In Regex.Matches(text, "\s*(""(?:\\.|[^""\\])*""|'(?:\\.|[^'\\])*'|[()=]|[^\s()=""']+)")
                tokens.Add(t.Groups(1).Value)
            Next
            Return tokens
        End Function

        Private Function EvalOr(ByVal tokens As List(Of String), ByRef pos As Integer, ByVal obj As ManagementObject) As Boolean
            Dim result As Boolean = EvalAnd(tokens, pos, obj)
            While pos < tokens.Count AndAlso Same(tokens(pos), "OR")
                pos += 1
                result = EvalAnd(tokens, pos, obj) Or result
            End While
            Return result
        End Function

        Private Function EvalAnd(ByVal tokens As List(Of String), ByRef pos As Integer, ByVal obj As ManagementObject) As Boolean
            Dim result As Boolean = EvalTerm(tokens, pos, obj)
            While pos < tokens.Count AndAlso Same(tokens(pos), "AND")
                pos += 1
                result = EvalTerm(tokens, pos, obj) And result
            End While
            Return result
        End Function

        Private Function EvalTerm(ByVal tokens As List(Of String), ByRef pos As Integer, ByVal obj As ManagementObject) As Boolean
            If pos < tokens.Count AndAlso tokens(pos) = "(" Then
                pos += 1
                Dim inner As Boolean = EvalOr(tokens, pos, obj)
                If pos >= tokens.Count OrElse tokens(pos) <> ")" Then Throw New ManagementException(ManagementStatus.Failed, "Invalid query ")
                pos += 1
                Return inner
            End If
            If pos + 2 >= tokens.Count OrElse tokens(pos + 1) <> "=" Then Throw New ManagementException(ManagementStatus.Failed, "Invalid query ")
            Dim p As PropertyData = obj.Find(tokens(pos))
            Dim literal As String = tokens(pos + 2)
            pos += 3
            If literal.StartsWith("'") Or literal.StartsWith("""") Then literal = Unescape(literal.Substring(1, literal.Length - 2))
            If p Is Nothing Then Throw New ManagementException(ManagementStatus.Failed, "Invalid query ")
            If p.Value Is Nothing Then Return False
            If p.CimType = "Ref" Then Return SamePath(CStr(p.Value), literal)
            Return Same(Convert.ToString(p.Value, CultureInfo.InvariantCulture), literal)
        End Function

        Private Shared Function Unescape(ByVal text As String) As String
            Return Regex.Replace(text, "\\(.)", "$1")
        End Function

        ''' <summary>The class and keys of \\SERVER\namespace:Class.Key1="v1",Key2='v2'.</summary>
        Private Shared Function ParsePath(ByVal objectPath As String, ByRef cls As String) As Dictionary(Of String, String)
            Dim keys As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim m As Match = Regex.Match(objectPath, "^(?:\\\\[^\\]*\\)?(?:[\w\\]*:)?(\w+)(?:\.(.*))?$", RegexOptions.Singleline)
            cls = m.Groups(1).Value
            For Each k As Match In Regex.Matches(m.Groups(2).Value, "(\w+)\s*=\s*(?:""((?:\\.|[^""\\])*)""|'((?:\\.|[^'\\])*)'|([^,]*))")
                keys(k.Groups(1).Value) = Unescape(k.Groups(2).Value & k.Groups(3).Value & k.Groups(4).Value)
            Next
            Return keys
        End Function

        Private Shared Function SamePath(ByVal a As String, ByVal b As String) As Boolean
            Dim clsA As String = Nothing, clsB As String = Nothing
            Dim keysA As Dictionary(Of String, String) = ParsePath(a, clsA)
            Dim keysB As Dictionary(Of String, String) = ParsePath(b, clsB)
            If Not Same(clsA, clsB) Or keysA.Count <> keysB.Count Then Return False
            For Each k As String In keysA.Keys
                If Not keysB.ContainsKey(k) OrElse Not Same(keysA(k), keysB(k)) Then Return False
            Next
            Return True
        End Function

        Private Shared Function PointsAt(ByVal objectPath As String, ByVal obj As ManagementObject) As Boolean
            Dim cls As String = Nothing
            Dim keys As Dictionary(Of String, String) = ParsePath(objectPath, cls)
            If Not Same(cls, obj.ClassName) Or keys.Count = 0 Then Return False
            For Each k As String In keys.Keys
                Dim p As PropertyData = obj.Find(k)
                If p Is Nothing OrElse Not Same(Convert.ToString(p.Value, CultureInfo.InvariantCulture), keys(k)) Then Return False
            Next
            Return True
        End Function

        ''' <summary>The instances of one class file; embedded objects are built as their labels are named.</summary>
        Private Function Load(ByVal file As String) As List(Of ManagementObject)
            Dim blocks As New List(Of List(Of String))
            Dim block As List(Of String) = Nothing
            For Each raw As String In IO.File.ReadAllLines(file)
                Dim line As String = raw.Trim
                If line = "" Then
                    block = Nothing
                ElseIf Not line.StartsWith("#") Then
                    If block Is Nothing Then
                        block = New List(Of String)
                        blocks.Add(block)
                    End If
                    block.Add(line)
                End If
            Next
            Dim labelled As New Dictionary(Of String, List(Of String))
            For Each b As List(Of String) In blocks
                If b(0).StartsWith("[") Then labelled(b(0).Trim("["c, "]"c)) = b
            Next
            Dim result As New List(Of ManagementObject)
            For Each b As List(Of String) In blocks
                If b(0).StartsWith("[") Then Continue For
                Dim obj As New ManagementObject With {.ClassName = Path.GetFileNameWithoutExtension(file), .PC = Me}
                Fill(obj, b, labelled)
                result.Add(obj)
            Next
            Return result
        End Function

        Private Sub Fill(ByVal obj As ManagementBaseObject, ByVal lines As List(Of String), ByVal labelled As Dictionary(Of String, List(Of String)))
            For Each line As String In lines
                If line.StartsWith("[") Then Continue For
                Dim eq As Integer = line.IndexOf("="c)
                Dim head As String = If(eq < 0, line, line.Substring(0, eq)).Trim
                Dim text As String = If(eq < 0, Nothing, line.Substring(eq + 1).Trim)
                Dim name As String = head.Split(":"c)(0)
                Dim cimType As String = If(head.Contains(":"), head.Split(":"c)(1), "String")
                Dim value As Object = If(text Is Nothing, Nothing, Typed(cimType, text, labelled))
                Dim dot As Integer = name.IndexOf("."c)
                If dot > 0 Then
                    Dim methods As Dictionary(Of String, List(Of PropertyData)) = DirectCast(obj, ManagementObject).Methods
                    If Not methods.ContainsKey(name.Substring(0, dot)) Then methods(name.Substring(0, dot)) = New List(Of PropertyData)
                    methods(name.Substring(0, dot)).Add(New PropertyData(name.Substring(dot + 1), cimType, value))
                Else
                    obj.Props.Add(New PropertyData(name, cimType, value))
                End If
            Next
        End Sub

        Private Function Typed(ByVal cimType As String, ByVal text As String, ByVal labelled As Dictionary(Of String, List(Of String))) As Object
            If cimType.EndsWith("[]") Then
                Dim itemType As String = cimType.Substring(0, cimType.Length - 2)
                Dim parts As String() = If(text = "", New String() {}, text.Split("|"c))
                Dim arr As Array = Array.CreateInstance(If(itemType = "Object", GetType(ManagementBaseObject), ClrType(itemType)), parts.Length)
                For i As Integer = 0 To parts.Length - 1
                    arr.SetValue(Typed(itemType, parts(i).Trim, labelled), i)
                Next
                Return arr
            End If
            If cimType = "Object" Then
                Dim embedded As New ManagementBaseObject
                Fill(embedded, labelled(text), labelled)
                Return embedded
            End If
            If localName IsNot Nothing And (cimType = "String" Or cimType = "Ref") Then
                text = Regex.Replace(text, "\b" & Regex.Escape(pcName) & "\b", localName, RegexOptions.IgnoreCase)
            End If
            Return Convert.ChangeType(text, ClrType(cimType), CultureInfo.InvariantCulture)
        End Function

        Private Shared Function ClrType(ByVal cimType As String) As Type
            If cimType = "Ref" Then Return GetType(String)
            Return Type.GetType("System." & cimType, True)
        End Function
    End Class

End Namespace
