' Stand-in for the directory behind System.DirectoryServices on Windows (ADSI's WinNT:// and LDAP://
' providers and the domain controller they reach). It serves the stand-in network ($BRAVONO_NETWORK):
'   directory     the domain's computers, tab separated: NetBIOSDomain, DNSDomain, Computer,
'                 container DN, operatingSystem, operatingSystemVersion, objectSid (empty = absent)
'   <PC>/accounts a PC's local users, tab separated: Name, SID, FullName, Description, UserFlags
'   accounts      the domain's users, in the same form
' WinNT://<domain> holds the domain's computers and users, WinNT://<PC>,Computer the PC's users (the
' PC must be reachable: a folder, and no file "refuse" in it). LDAP://[server/]<DN> binds an entry of
' the tree built from the directory: the domain, its OUs and computers, and
' CN=Partitions,CN=Configuration with one crossRef per domain. Failures are the COMExceptions ADSI gives.
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices

Namespace System.DirectoryServices

    Friend Class DirNode
        Public Path As String
        Public Name As String
        Public SchemaClassName As String
        Public DN As String
        Public Props As New Dictionary(Of String, List(Of Object))(StringComparer.OrdinalIgnoreCase)

        Public Sub New(ByVal path As String, ByVal name As String, ByVal schemaClassName As String)
            Me.Path = path
            Me.Name = name
            Me.SchemaClassName = schemaClassName
        End Sub

        Public Sub Add(ByVal prop As String, ByVal value As Object)
            If Not Props.ContainsKey(prop) Then Props(prop) = New List(Of Object)
            Props(prop).Add(value)
        End Sub
    End Class

    Friend Class StandInDirectory
        Private Const IgnoreCase As StringComparison = StringComparison.OrdinalIgnoreCase

        Friend Shared Function Fail(ByVal code As Integer, ByVal message As String) As COMException
            Return New COMException(message, code)
        End Function

        Private Shared Function Network() As String
            Dim net As String = Environment.GetEnvironmentVariable("BRAVONO_NETWORK")
            If String.IsNullOrEmpty(net) OrElse Not Directory.Exists(net) Then
                Throw Fail(&H8007054B, "The specified domain either does not exist or could not be contacted.")
            End If
            Return net
        End Function

        Private Shared Function Rows() As List(Of String())
            Dim r As New List(Of String())
            Dim file As String = Path.Combine(Network(), "directory")
            If IO.File.Exists(file) Then
                For Each line As String In IO.File.ReadAllLines(file)
                    If line.Trim <> "" Then r.Add((line & New String(ControlChars.Tab, 6)).Split(ControlChars.Tab))
                Next
            End If
            Return r
        End Function

        ' The object's node, found by its ADSI path.
        Friend Shared Function Bind(ByVal adsPath As String) As DirNode
            If adsPath Is Nothing Then adsPath = ""
            If adsPath.StartsWith("WinNT://", IgnoreCase) Then
                Dim parts() As String = adsPath.Substring(8).Split(","c)
                If parts.Length > 1 AndAlso parts(1).Trim.Equals("Computer", IgnoreCase) Then Return Computer(parts(0))
                For Each r As String() In Rows()
                    If r(0).Equals(parts(0), IgnoreCase) OrElse r(1).Equals(parts(0), IgnoreCase) Then
                        Return New DirNode("WinNT://" & r(0), r(0), "Domain")
                    End If
                Next
                Throw Fail(&H8007054B, "The specified domain either does not exist or could not be contacted.")
            ElseIf adsPath.StartsWith("LDAP://", IgnoreCase) Then
                Dim rest As String = adsPath.Substring(7)
                Dim server As String = ""
                Dim dn As String = rest
                If rest.Contains("/") Then
                    server = rest.Substring(0, rest.IndexOf("/"c))
                    dn = rest.Substring(rest.IndexOf("/"c) + 1)
                ElseIf Not rest.Contains("=") Then
                    server = rest
                    dn = ""
                End If
                Dim tree As List(Of DirNode) = LdapTree(server)
                If tree.Count = 0 Then Throw Fail(&H8007203A, "The server is not operational.")
                ' With no DN the server's own domain (its default naming context) is bound.
                If dn = "" Then Return tree(0)
                For Each n As DirNode In tree
                    If Norm(n.DN) = Norm(dn) Then Return n
                Next
                Throw Fail(&H80072030, "There is no such object on the server.")
            End If
            Throw Fail(&H80005000, "An invalid directory pathname was passed")
        End Function

        ' A PC is reached by name; ".", localhost and this machine's name reach the local stand-in PC.
        Private Shared Function Computer(ByVal name As String) As DirNode
            Dim net As String = Network()
            Dim folder As String = name
            If name = "." OrElse name.Equals("localhost", IgnoreCase) OrElse name.Equals(Environment.MachineName, IgnoreCase) Then
                folder = IO.File.ReadAllText(Path.Combine(net, "local")).Trim
            End If
            folder = Path.Combine(net, folder.ToUpper)
            If Not Directory.Exists(folder) Then Throw Fail(&H80070035, "The network path was not found.")
            If IO.File.Exists(Path.Combine(folder, "refuse")) Then Throw Fail(&H80070005, "Access is denied.")
            Dim n As New DirNode("WinNT://" & name & ",Computer", name, "Computer")
            n.DN = folder
            Return n
        End Function

        Friend Shared Function Children(ByVal node As DirNode) As List(Of DirNode)
            Dim kids As New List(Of DirNode)
            If node.SchemaClassName = "Domain" Then
                For Each r As String() In Rows()
                    If r(0).Equals(node.Name, IgnoreCase) Then kids.Add(New DirNode("WinNT://" & r(0) & "/" & r(2), r(2), "Computer"))
                Next
                ' In ADSI a WinNT domain also lists its groups among its children; here only its
                ' computers and the users of the accounts file are given.
                Users(kids, Path.Combine(Network(), "accounts"), node.Name)
            ElseIf node.SchemaClassName = "Computer" AndAlso node.Path.StartsWith("WinNT://") Then
                If node.DN Is Nothing Then node = Computer(node.Name)
                ' ADSI also lists a computer's local groups and services among its children; here
                ' only the users of the PC's accounts file come back.
                Users(kids, Path.Combine(node.DN, "accounts"), node.Name)
            ElseIf node.DN IsNot Nothing Then
                For Each n As DirNode In LdapTree(node.Path.Substring(7, node.Path.IndexOf("/"c, 7) - 7))
                    If Norm(Parent(n.DN)) = Norm(node.DN) Then kids.Add(n)
                Next
            End If
            Return kids
        End Function

        ' The users of an accounts file (the domain's is $BRAVONO_NETWORK/accounts).
        Private Shared Sub Users(ByVal kids As List(Of DirNode), ByVal file As String, ByVal owner As String)
            If Not IO.File.Exists(file) Then Return
            For Each line As String In IO.File.ReadAllLines(file)
                Dim a() As String = (line & New String(ControlChars.Tab, 4)).Split(ControlChars.Tab)
                If a(0).Trim = "" Then Continue For
                Dim u As New DirNode("WinNT://" & owner & "/" & a(0), a(0), "User")
                u.Add("Name", a(0))
                u.Add("objectSID", SidBytes(a(1)))
                u.Add("FullName", a(2))
                u.Add("Description", a(3))
                u.Add("UserFlags", CInt(Val(a(4))))
                kids.Add(u)
            Next
        End Sub

        ' The entries at or below root whose attributes satisfy the filter.
        Friend Shared Function Search(ByVal root As DirNode, ByVal filter As String) As List(Of DirNode)
            If root.DN Is Nothing OrElse Not root.Path.StartsWith("LDAP://") Then Throw New NotSupportedException("The provider does not support searching and cannot search " & root.Path)
            Dim found As New List(Of DirNode)
            Dim base As String = Norm(root.DN)
            For Each n As DirNode In LdapTree(root.Path.Substring(7, root.Path.IndexOf("/"c, 7) - 7))
                Dim dn As String = Norm(n.DN)
                If (dn = base OrElse dn.EndsWith("," & base)) AndAlso LdapFilter.Match(filter, n.Props) Then found.Add(n)
            Next
            Return found
        End Function

        ' The tree of the domains the server names (its DNS or NetBIOS name; "" for any), domain first.
        Private Shared Function LdapTree(ByVal server As String) As List(Of DirNode)
            Dim tree As New List(Of DirNode)
            For Each r As String() In Rows()
                If server <> "" AndAlso Not (r(1).Equals(server, IgnoreCase) OrElse r(0).Equals(server, IgnoreCase)) Then Continue For
                Dim domainDN As String = "DC=" & String.Join(",DC=", r(1).Split("."c))
                Entry(tree, r(1), domainDN, domainDN)
                ' In Active Directory the Partitions container sits in the forest's configuration
                ' partition, a naming context of its own, so a subtree search of a domain never
                ' reaches it. Here it is made below each domain's DN, so Search below the domain
                ' also finds it and its containers.
                Dim cross As DirNode = Entry(tree, r(1), "CN=" & r(0) & ",CN=Partitions,CN=Configuration," & domainDN, domainDN, "crossRef")
                If Not cross.Props.ContainsKey("nCName") Then
                    cross.Add("nCName", domainDN)
                    cross.Add("nETBIOSName", r(0))
                    cross.Add("dnsRoot", r(1))
                End If
                Dim pc As DirNode = Entry(tree, r(1), "CN=" & r(2) & "," & r(3), domainDN, "computer")
                pc.Props("objectClass").InsertRange(1, New Object() {"person", "organizationalPerson", "user"})
                pc.Add("sAMAccountName", r(2) & "$")
                If r(4) <> "" Then pc.Add("operatingSystem", r(4))
                If r(5) <> "" Then pc.Add("operatingSystemVersion", r(5))
                If r(6) <> "" Then pc.Add("objectSid", SidBytes(r(6)))
            Next
            Return tree
        End Function

        ' The node of dn with its containers up to the domain, each made once.
        Private Shared Function Entry(ByVal tree As List(Of DirNode), ByVal server As String, ByVal dn As String, ByVal domainDN As String, Optional ByVal cls As String = "container") As DirNode
            For Each n As DirNode In tree
                If Norm(n.DN) = Norm(dn) Then Return n
            Next
            If Norm(dn).EndsWith("," & Norm(domainDN)) Then Entry(tree, server, Parent(dn), domainDN)
            Dim rdn() As String = dn.Split(","c)(0).Split("="c)
            If rdn(0).Trim.Equals("OU", IgnoreCase) Then cls = "organizationalUnit"
            If rdn(0).Trim.Equals("DC", IgnoreCase) Then cls = "domainDNS"
            Dim node As New DirNode("LDAP://" & server & "/" & dn, dn.Split(","c)(0), cls)
            node.DN = dn
            node.Add(rdn(0).Trim, rdn(1).Trim)
            node.Add("name", rdn(1).Trim)
            node.Add("distinguishedName", dn)
            node.Add("objectClass", "top")
            node.Add("objectClass", cls)
            node.Add("objectCategory", "CN=" & cls & ",CN=Schema,CN=Configuration," & domainDN)
            tree.Add(node)
            Return node
        End Function

        Private Shared Function Parent(ByVal dn As String) As String
            If Not dn.Contains(",") Then Return ""
            Return dn.Substring(dn.IndexOf(","c) + 1)
        End Function

        Private Shared Function Norm(ByVal dn As String) As String
            Dim parts() As String = dn.Split(","c)
            For i As Integer = 0 To parts.Length - 1
                parts(i) = parts(i).Trim
            Next
            Return String.Join(",", parts).ToLowerInvariant
        End Function

        ' "S-1-5-21-a-b-c-rid" as the binary SID Windows stores.
        Private Shared Function SidBytes(ByVal sid As String) As Byte()
            Dim p() As String = sid.Trim.Split("-"c)
            Dim b(7 + 4 * (p.Length - 3)) As Byte
            b(0) = CByte(p(1))
            b(1) = CByte(p.Length - 3)
            Dim authority As Long = CLng(p(2))
            For k As Integer = 0 To 5
                b(7 - k) = CByte((authority >> (8 * k)) And &HFF)
            Next
            For k As Integer = 3 To p.Length - 1
                BitConverter.GetBytes(CUInt(p(k))).CopyTo(b, 8 + 4 * (k - 3))
            Next
            Return b
        End Function
    End Class

    ' An RFC 4515 search filter ("(&(objectclass=computer)(cn=PC*))") evaluated on an entry's attributes:
    ' &, |, !, equality with * wildcards and presence. Values compare without case; an objectCategory
    ' also matches by its class name, as a domain controller maps "computer" to its category.
    Friend Class LdapFilter
        Private Const IgnoreCase As StringComparison = StringComparison.OrdinalIgnoreCase

        Friend Shared Function Match(ByVal filter As String, ByVal props As Dictionary(Of String, List(Of Object))) As Boolean
            Dim f As String = filter.Trim
            If Not f.StartsWith("(") Then f = "(" & f & ")"
            Dim i As Integer = 0
            Dim result As Boolean = Eval(f, i, props)
            If i <> f.Length Then Throw Invalid(filter)
            Return result
        End Function

        Private Shared Function Invalid(ByVal filter As String) As ArgumentException
            Return New ArgumentException("The (" & filter & ") search filter is invalid.")
        End Function

        Private Shared Function Eval(ByVal f As String, ByRef i As Integer, ByVal props As Dictionary(Of String, List(Of Object))) As Boolean
            If i >= f.Length - 1 OrElse f(i) <> "("c Then Throw Invalid(f)
            i += 1
            Dim result As Boolean
            Select Case f(i)
                Case "&"c, "|"c
                    Dim isAnd As Boolean = (f(i) = "&"c)
                    i += 1
                    result = isAnd
                    Do While i < f.Length AndAlso f(i) = "("c
                        Dim one As Boolean = Eval(f, i, props)
                        If isAnd Then result = result And one Else result = result Or one
                    Loop
                Case "!"c
                    i += 1
                    result = Not Eval(f, i, props)
                Case Else
                    Dim e As Integer = f.IndexOf(")"c, i)
                    If e < 0 Then Throw Invalid(f)
                    result = Item(f.Substring(i, e - i), props, f)
                    i = e
            End Select
            If i >= f.Length OrElse f(i) <> ")"c Then Throw Invalid(f)
            i += 1
            Return result
        End Function

        Private Shared Function Item(ByVal s As String, ByVal props As Dictionary(Of String, List(Of Object)), ByVal f As String) As Boolean
            Dim eq As Integer = s.IndexOf("="c)
            ' Active Directory also accepts >= and <= comparisons; here they are rejected as an
            ' invalid filter.
            If eq < 1 OrElse s(eq - 1) = ">"c OrElse s(eq - 1) = "<"c Then Throw Invalid(f)
            Dim attr As String = s.Substring(0, eq).TrimEnd("~"c).Trim
            Dim pattern() As String = s.Substring(eq + 1).Split("*"c)
            For k As Integer = 0 To pattern.Length - 1
                pattern(k) = Unescape(pattern(k))
            Next
            Dim values As List(Of Object) = Nothing
            If Not props.TryGetValue(attr, values) Then Return False
            For Each v As Object In values
                ' Only string values are tested, so binary attributes such as objectSid never
                ' match. That includes a presence test like (objectSid=*), which Active Directory
                ' answers for every entry that has one.
                If TypeOf v Is String Then
                    Dim text As String = CStr(v)
                    If Fits(text, pattern) Then Return True
                    If attr.Equals("objectCategory", IgnoreCase) AndAlso text.Contains("=") AndAlso _
                        Fits(text.Split(","c)(0).Substring(text.IndexOf("="c) + 1), pattern) Then Return True
                End If
            Next
            Return False
        End Function

        ' The value against the parts a filter value's *s separate: "*" alone is presence.
        Private Shared Function Fits(ByVal value As String, ByVal parts() As String) As Boolean
            If parts.Length = 1 Then Return value.Equals(parts(0), IgnoreCase)
            If Not value.StartsWith(parts(0), IgnoreCase) Then Return False
            Dim pos As Integer = parts(0).Length
            For k As Integer = 1 To parts.Length - 2
                Dim j As Integer = value.IndexOf(parts(k), pos, IgnoreCase)
                If j < 0 Then Return False
                pos = j + parts(k).Length
            Next
            Dim last As String = parts(parts.Length - 1)
            Return value.Length - pos >= last.Length AndAlso value.EndsWith(last, IgnoreCase)
        End Function

        Private Shared Function Unescape(ByVal s As String) As String
            Dim sb As New Text.StringBuilder
            Dim i As Integer = 0
            While i < s.Length
                If s(i) = "\"c AndAlso i + 2 < s.Length Then
                    sb.Append(ChrW(Convert.ToInt32(s.Substring(i + 1, 2), 16)))
                    i += 3
                Else
                    sb.Append(s(i))
                    i += 1
                End If
            End While
            Return sb.ToString
        End Function
    End Class

End Namespace
