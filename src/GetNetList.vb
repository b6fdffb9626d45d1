' Lists computer and domain names as string arrays from three sources: the Windows network browse
' tree through the mpr.dll enumeration calls, the WinNT directory provider, and an LDAP search
' under an organizational unit. The browse-based lists share GetEnumNet, a recursive walker that
' reads entries in batches into an unmanaged buffer. It descends until the depth held in iDept
' reaches a target level, and adds the names found at that level to a caller's collection. Each
' public method applies an optional filter and copies the matches into an array, which is empty
' when nothing matches.
Imports System.DirectoryServices
Class GetNetList

#Region " Global Constants Declaration "
    Private Const RESOURCEDISPLAYTYPE_DOMAIN As Integer = &H1
    Private Const RESOURCEDISPLAYTYPE_NETWORK As Integer = &H6
    Private Const RESOURCE_GLOBALNET As Integer = &H2
    Private Const RESOURCEUSAGE_CONTAINER As Integer = &H2
    Private Const RESOURCETYPE_ANY As Integer = &H0
    ''' <summary>
    ''' WNetEnumResource returns this once the last batch has been read, and the read loop stops on
    ''' it.
    ''' </summary>
    Private Const ERROR_NO_MORE_ITEMS As Integer = 259

#End Region


#Region " Global Structures Declaration "

    ''' <summary>
    ''' Sequential layout keeps the native field order, so PtrToStructure can read consecutive
    ''' entries straight out of the enumeration buffer.
    ''' </summary>
    <Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Sequential, Pack:=4)> _
    Private Structure NETRESOURCE
        Public dwScope As Integer
        Public dwType As Integer
        Public dwDisplayType As Integer
        Public dwUsage As Integer
        Public lpLocalName As String
        Public lpRemoteName As String
        Public lpComment As String
        Public lpProvider As String
    End Structure

#End Region


#Region " Global Member Declaration "

    ' Note: 
    ' see the Winnet.h file under your VC98/Include directory for
    '  defines and values to be used on this declaration.
    Private Declare Function WNetOpenEnum Lib "mpr.dll" _
    Alias "WNetOpenEnumA" (ByVal dwScope As Integer, _
    ByVal dwType As Integer, ByVal dwUsage As Integer, _
    ByRef lpNetResource As NETRESOURCE, _
    ByRef lphEnum As IntPtr) As Integer

    '** Note: 
    '**  see the Winnet.h file under your VC98/Include directory for
    '**  defines and values to be used on this declaration.
    Private Declare Function WNetEnumResource Lib "mpr.dll" _
        Alias "WNetEnumResourceA" (ByVal hEnum As IntPtr, ByRef lpcCount As _
        Integer, ByVal lpBuffer As IntPtr, ByRef lpBufferSize As Integer) _
            As Integer

    Private Declare Function WNetCloseEnum Lib "mpr.dll" _
        (ByVal hEnum As IntPtr) As Integer
    ''' <summary>
    ''' Depth of the current GetEnumNet walk. Each top-level call resets it, and it is raised and
    ''' lowered around every recursive call, so two walks on one instance would share it.
    ''' </summary>
    Private iDept As Integer

#End Region

    ''' <summary>
    ''' LevelLimit 1 with no starting domain means the walk starts at depth 0 over the top-level
    ''' entries and recurses once into each. It collects their children, which are found at depth 1.
    ''' </summary>
    Public Function GetDomainList() As String()
        Dim ret() As String = New String() {}
        Dim sc As New Specialized.StringCollection

        ' Nothing for a structure parameter gives a default NETRESOURCE whose strings are Nothing,
        ' which GetEnumNet takes as a start from the root.
        GetEnumNet(Nothing, RESOURCEDISPLAYTYPE_DOMAIN, "", sc)
        If sc.Count > 0 Then
            ReDim ret(sc.Count - 1)
            sc.CopyTo(ret, 0)
        End If
        Return ret
    End Function

    ''' <summary>
    ''' A domain name makes GetEnumNet start at depth 2 on that domain's entries. With LevelLimit 2
    ''' (the value of RESOURCE_GLOBALNET), each entry is collected at once and none is recursed
    ''' into.
    ''' </summary>
    Public Function GetPCBrowseList(ByVal DomainName As String, Optional ByVal filter As String = "") As String()
        Dim ret() As String = New String() {}
        Dim sc As New Specialized.StringCollection
        Dim sc_return As New Specialized.StringCollection

        GetEnumNet(Nothing, RESOURCE_GLOBALNET, DomainName, sc)
        ' The filter is uppercased; a pattern such as "PC*" keeps the names it matches through
        ' Like, and an empty filter keeps every name.
        filter = filter.ToUpper()
        For Each s As String In sc
            If filter = "" OrElse (s = filter Or s Like filter) Then
                sc_return.Add(s)
            End If
        Next

        If sc_return.Count > 0 Then
            ReDim ret(sc_return.Count - 1)
            sc_return.CopyTo(ret, 0)
        End If
        Return ret
    End Function

    Public Function GetPCDomList(ByVal DomainName As String, Optional ByVal filter As String = "") As String()
        Dim ret() As String = New String() {}
        Dim sc_return As New Specialized.StringCollection
        Dim src As DirectoryEntry
        Dim dme As DirectoryEntry

        filter = filter.ToUpper

        ' The WinNT provider's children of the domain are walked, and only objects whose schema
        ' class is Computer are kept.
        dme = New DirectoryEntry("WinNT://" & DomainName)

        For Each src In dme.Children

            If src.SchemaClassName = "Computer" Then
                ' Because Or binds after the OrElse group, a name is kept when the filter is
                ' empty, equals the name, or matches it as a Like pattern.
                If (filter = "" OrElse src.Name = filter) Or src.Name Like filter Then
                    sc_return.Add(src.Name)
                End If
            End If
            src.Dispose()
        Next
        dme.Dispose()

        If sc_return.Count > 0 Then
            ReDim ret(sc_return.Count - 1)
            sc_return.CopyTo(ret, 0)
        End If
        Return ret
    End Function

    ''' <summary>
    ''' Computers are matched on their uppercased CN. With Svr_Only, a computer is kept only when
    ''' its operatingSystem attribute exists and contains "Server". The names are returned sorted.
    ''' </summary>
    Public Function GetPCOUList(ByVal DomainName As String, ByVal OU_Name As String, ByVal Filter As String, ByVal Svr_Only As Boolean) As String()

        Dim ret() As String = New String() {}
        Dim sc_return As New Specialized.StringCollection
        Dim PCName As String
        Dim pcde As DirectoryEntry
        Dim ouPath As String
        Dim ouDE As DirectoryEntry
        Dim Srch As DirectorySearcher = Nothing
        Dim res As SearchResult
        Dim OS_Name As String

        ouPath = "LDAP://" & DomainName & "/" & OU_Name
        ouDE = New DirectoryEntry(ouPath)

        Srch = New DirectorySearcher(ouDE)
        Srch.Filter = "(ObjectCategory=computer)"
        With Srch
            ' A non-zero page size makes the search paged, so results beyond a server's per-query
            ' size limit still arrive, in pages of 1000.
            .PageSize = 1000
        End With

        Filter = Filter.ToUpper()
        Using results As SearchResultCollection = Srch.FindAll
            For Each res In results
                pcde = res.GetDirectoryEntry()
                PCName = pcde.Properties("CN").Value.ToString
                If Filter = "" OrElse Filter = PCName.ToUpper Or PCName.ToUpper Like Filter Then
                    If Svr_Only Then
                        If pcde.Properties("operatingSystem").Count > 0 Then
                            OS_Name = pcde.Properties("operatingSystem").Value.ToString
                            If OS_Name Like "*Server*" Then
                                sc_return.Add(PCName)
                            End If
                        End If
                    Else
                        sc_return.Add(PCName)
                    End If
                End If
            Next
        End Using
        Srch.Dispose()
        ouDE.Dispose()

        If sc_return.Count > 0 Then
            ReDim ret(sc_return.Count - 1)
            sc_return.CopyTo(ret, 0)
            Array.Sort(ret)
        End If

        Return ret
    End Function

    ''' <summary>
    ''' The walk starts at StartingDomain (depth 2) or at the network root (depth 0) when Net has
    ''' neither a remote name nor a provider; otherwise Net is the container opened. Entries at
    ''' depth LevelLimit are added with every "\\" removed, so "\\PC01" becomes "PC01", and entries
    ''' above that depth are recursed into.
    ''' </summary>
    Private Sub GetEnumNet(ByRef Net As NETRESOURCE, ByVal LevelLimit As Integer, ByVal StartingDomain As String, ByRef sc As Specialized.StringCollection)
        Dim cEntries, i, BufferSize As Integer
        Dim lpBuffer As IntPtr
        Dim current_nr As IntPtr
        Dim hEnum As IntPtr
        Dim result As Integer
        Dim new_nr As New GetNetList.NETRESOURCE
        Dim NoErr As ComponentModel.Win32Exception
        Dim empty_net As New NETRESOURCE

        If Net.lpRemoteName Is Nothing AndAlso Net.lpProvider Is Nothing Then
            If StartingDomain <> "" Then
                iDept = 2
                new_nr.dwDisplayType = RESOURCEDISPLAYTYPE_DOMAIN
                new_nr.dwScope = RESOURCE_GLOBALNET
                new_nr.dwType = RESOURCETYPE_ANY
                new_nr.dwUsage = RESOURCEUSAGE_CONTAINER
                new_nr.lpProvider = "Microsoft Windows Network"
                new_nr.lpRemoteName = StartingDomain
                result = WNetOpenEnum(RESOURCE_GLOBALNET, RESOURCETYPE_ANY, 0, new_nr, hEnum)
            Else
                iDept = 0
                result = WNetOpenEnum(RESOURCE_GLOBALNET, RESOURCETYPE_ANY, RESOURCEUSAGE_CONTAINER, empty_net, hEnum)
            End If
        Else
            result = WNetOpenEnum(RESOURCE_GLOBALNET, RESOURCETYPE_ANY, 0, Net, hEnum)
        End If

        ' A failure to open is raised as an ApplicationException carrying the Win32 error text.
        If Not result = 0 Then
            NoErr = New ComponentModel.Win32Exception(result)
            Throw New ApplicationException(NoErr.Message)
        End If


        '            call the WNetEnumResources repeatedly until
        '                    there are no more resources (result = ERROR_NO_MORE_ITEMS)

        BufferSize = 16384
        ' Every batch on this level reuses one 16 KB buffer, and each recursive call allocates its
        ' own.
        lpBuffer = Runtime.InteropServices.Marshal.AllocHGlobal(BufferSize)
        Try

            '*** Keep calling EnumResource until result = No_More_Items
            Do
                ' -1 asks for as many entries as fit in the buffer; on return the variable holds
                ' the number actually written.
                cEntries = -1
                result = WNetEnumResource(hEnum, cEntries, lpBuffer, BufferSize)

                ' Any other error ends the loop without raising, and the names already added are
                ' kept.
                If (result <> 0) And (result <> ERROR_NO_MORE_ITEMS) Then
                    Exit Do
                End If

                For i = 0 To cEntries - 1
                    'Loop through the Buffer and store the contents in the structure Info
                    'Allocate a position within the buffer and copy the structure 
                    current_nr = New IntPtr(lpBuffer.ToInt64 +
                                        Runtime.InteropServices.Marshal.SizeOf(new_nr) * i)

                    ' Entry i lies at the buffer start plus i times the structure size. Its
                    ' strings are copied into managed memory before the next batch overwrites the
                    ' buffer.
                    new_nr = CType(Runtime.InteropServices.Marshal.PtrToStructure(current_nr, _
                                                       GetType(NETRESOURCE)), NETRESOURCE)


                    If iDept = LevelLimit Then
                        sc.Add(new_nr.lpRemoteName.Replace("\\", ""))
                    End If
                    ' Depth is raised before the recursive call and lowered after it, so all
                    ' sibling entries are judged at the same depth.
                    If iDept < LevelLimit Then
                        iDept = iDept + 1
                        GetEnumNet(new_nr, LevelLimit, StartingDomain, sc)
                        iDept = iDept - 1
                    End If
                Next

            Loop While (result <> ERROR_NO_MORE_ITEMS)

        Finally
            'Free the Allocated memory
            Runtime.InteropServices.Marshal.FreeHGlobal(lpBuffer)
            ' The handle is closed after the last batch has been read or when a nested level fails.
            WNetCloseEnum(hEnum)
        End Try

    End Sub

End Class
