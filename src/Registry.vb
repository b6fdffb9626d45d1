' Wraps the Win32 registry functions in advapi32 behind a RegistryKey class that holds one raw key
' handle, plus a Registry class that hands out wrappers for the predefined local hives. Hive
' wrappers use the predefined handle directly. OpenSubKey and OpenRemoteBaseKey obtain new handles
' and build fresh instances around them. Reads and writes move value data through unmanaged
' buffers that are allocated per call and freed before returning. The access mask recorded by
' OpenSubKey is what SetValue checks before it writes.
Imports System, System.Text, System.ComponentModel, System.Runtime.InteropServices, Microsoft.Win32

''' <summary>
''' Owns one registry handle in hKey. IsRootHive marks predefined handles that must not be passed to
''' RegCloseKey, and Permissions keeps the access mask the handle was opened with.
''' </summary>
Public Class RegistryKey
    'Registry Key API functions
    Declare Auto Function RegOpenKeyEx Lib "Advapi32" (ByVal hKey As IntPtr, ByVal lpSubKey As String, ByVal ulOptions As Integer, ByVal samDesired As Integer, ByRef phkResults As IntPtr) As Integer
    Declare Function RegCloseKey Lib "Advapi32" (ByVal hKey As IntPtr) As Integer
    Declare Auto Function RegQueryValueEx Lib "Advapi32" (ByVal hKey As IntPtr, ByVal lpValueName As String, ByVal lpReserved As IntPtr, ByRef lpType As Integer, ByVal lpData As IntPtr, ByRef lpcbData As Integer) As Integer
    Declare Auto Function RegSetValueEx Lib "Advapi32" (ByVal hKey As IntPtr, ByVal lpValueName As String, ByVal Reserved As Integer, ByVal dwType As Integer, ByVal lpData As IntPtr, ByVal cbData As Integer) As Integer
    ''' <summary>
    ''' lpName is filled in place. lpcName goes in as the buffer size in characters and comes back
    ''' as the name length, so callers reset it before every call.
    ''' </summary>
    Declare Auto Function RegEnumKeyEx Lib "Advapi32" (ByVal hKey As IntPtr, ByVal dwIndex As Integer, ByVal lpName As StringBuilder, ByRef lpcName As Integer, ByVal lpReserved As IntPtr, ByVal lpClass As IntPtr, ByVal lpcClass As IntPtr, ByVal lpftLastWriteTime As IntPtr) As Integer
    Declare Auto Function RegEnumValue Lib "Advapi32" (ByVal hKey As IntPtr, ByVal dwIndex As Integer, ByVal lpValueName As StringBuilder, ByRef lpcValueName As Integer, ByVal lpReserved As IntPtr, ByVal lpType As IntPtr, ByVal lpData As IntPtr, ByVal lpcbData As IntPtr) As Integer
    Declare Auto Function RegConnectRegistry Lib "Advapi32" (ByVal lpMachineName As String, ByVal hKey As IntPtr, ByRef phkResult As IntPtr) As Integer

    'registry constants
    Const REG_NONE As Integer = 0, REG_SZ As Integer = 1, REG_EXPAND_SZ As Integer = 2, REG_BINARY As Integer = 3, REG_DWORD As Integer = 4, REG_DWORD_BIG_ENDIAN As Integer = 5, REG_LINK As Integer = 6, REG_MULTI_SZ As Integer = 7, REG_RESOURCE_LIST As Integer = 8, REG_FULL_RESOURCE_DESCRIPTOR As Integer = 9, REG_RESOURCE_REQUIREMENTS_LIST As Integer = 10, REG_QWORD As Integer = 11, ERROR_MORE_DATA As Integer = 234, MAX_REG_KEYNAME_SIZE As Integer = 255

    'member variables
    Private hKey As IntPtr = IntPtr.Zero, RegKeyName As String, IsRootHive As Boolean = False, Permissions As Integer

    ''' <summary>
    ''' Leaves hKey at zero, so the instance is unusable until a shared factory or OpenSubKey fills
    ''' its private fields.
    ''' </summary>
    Public Sub New()
    End Sub

    Public Sub New(ByVal Hive As RegistryHive)
        'opens a predefined local hive; Close leaves it open
        hKey = New IntPtr(CInt(Hive))
        RegKeyName = Hive.ToString
        IsRootHive = True
    End Sub

    Public ReadOnly Property Name() As String
        Get
            'returns just the name of the current key
            Return RegKeyName
        End Get
    End Property

    Public ReadOnly Property ValueCount() As Integer
        Get
            ' Enumerates every value name on each read, so the cost grows with the key's size, and
            ' it throws on a closed key just as GetValueNames does.
            Return GetValueNames.Length
        End Get
    End Property

    Public Sub Close()
        'closes the current registry key
        If Not IsRootHive Then
            RegCloseKey(hKey)
            ' Zeroing after the close makes later calls hit the closed-key checks instead of
            ' reusing a released handle.
            hKey = IntPtr.Zero
        End If
    End Sub

    Public Function GetSubKeyNames() As String()
        Dim strValues As New Specialized.StringCollection, Count As Integer, StrLen As Integer, StrBuff As StringBuilder, Ret As Integer
        StrBuff = New StringBuilder(MAX_REG_KEYNAME_SIZE + 1)
        GetSubKeyNames = New String() {}
        If hKey.Equals(IntPtr.Zero) Then
            Throw New System.ApplicationException("Cannot access a closed registry key")
        Else
            ' Walks subkeys by index from 0 and stops at the first nonzero return, which normally
            ' is the end-of-list code; any other error code ends the list the same way.
            Do
                ' Reset each pass because RegEnumKeyEx overwrites the count with the length of the
                ' name it returned.
                StrLen = MAX_REG_KEYNAME_SIZE + 1
                Ret = RegEnumKeyEx(hKey, Count, StrBuff, StrLen, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero)
                If Ret Then Exit Do
                strValues.Add(StrBuff.ToString)
                Count += 1
            Loop
            ' With no subkeys, the empty array assigned at the start is returned rather than
            ' Nothing.
            If strValues.Count > 0 Then
                ReDim GetSubKeyNames(strValues.Count - 1)
                strValues.CopyTo(GetSubKeyNames, 0)
            End If
        End If
    End Function

    Public Function GetValue(ByVal Name As String) As Object
        'obtains a value in the current key or returns nothing if there is no value
        Return GetValue(Name, Nothing, RegistryValueOptions.None)
    End Function

    Public Function GetValue(ByVal Name As String, ByVal DefaultValue As Object) As Object
        'obtains a value in the current key or returns the default value if there is no value present
        Return GetValue(Name, DefaultValue, RegistryValueOptions.None)
    End Function

    ''' <summary>
    ''' Reads in two RegQueryValueEx calls: the first, with no buffer, only learns the type and byte
    ''' size, and the second fills a buffer of exactly that size, which is then decoded by type.
    ''' </summary>
    Public Function GetValue(ByVal Name As String, ByVal DefaultValue As Object, ByVal Options As RegistryValueOptions) As Object
        'obtains a value in the current key or returns the default value if there is no value present
        Dim hPtr As IntPtr, RetVal As Integer, DataLen As Integer, DataType As Integer
        GetValue = Nothing
        If hKey.Equals(IntPtr.Zero) Then
            Throw New System.ApplicationException("Cannot access a closed registry key")
        Else
            DataLen = 0
            RetVal = RegQueryValueEx(hKey, Name, IntPtr.Zero, DataType, IntPtr.Zero, DataLen)
            ' A missing value, an access error and similar failures all fall back to DefaultValue.
            ' ERROR_MORE_DATA is tolerated because it still reports the size.
            If RetVal <> 0 And RetVal <> ERROR_MORE_DATA Then Return DefaultValue
            ' A zero-length value, such as an empty binary, also yields DefaultValue rather than
            ' an empty result.
            If DataLen = 0 Then Return DefaultValue
            hPtr = Marshal.AllocHGlobal(DataLen)
            RetVal = RegQueryValueEx(hKey, Name, IntPtr.Zero, DataType, hPtr, DataLen)
            ' The buffer is freed on every exit path, including this failure and the
            ' unsupported-type throw below.
            If RetVal <> 0 Then
                Marshal.FreeHGlobal(hPtr)
                Return DefaultValue
            End If
            Select Case DataType
                Case REG_SZ 'string
                    ' PtrToStringAuto stops at the first null character, so the stored terminator
                    ' is dropped.
                    Dim strData As String = Marshal.PtrToStringAuto(hPtr)
                    GetValue = strData

                Case REG_EXPAND_SZ
                    Dim strData As String = Marshal.PtrToStringAuto(hPtr)
                    ' Expansion runs unless the caller passes DoNotExpandEnvironmentNames; for
                    ' example, %SystemRoot% inside the data comes back replaced by the variable's
                    ' value.
                    If Options <> RegistryValueOptions.DoNotExpandEnvironmentNames Then
                        strData = Environment.ExpandEnvironmentVariables(strData)
                    End If
                    GetValue = strData

                Case REG_DWORD 'dword
                    Dim intData As Integer = Marshal.ReadInt32(hPtr)
                    GetValue = intData

                    'added to support 64-bit registry values
                Case REG_QWORD
                    Dim QuadWordValueData As Long = Marshal.ReadInt64(hPtr)
                    GetValue = QuadWordValueData

                Case REG_BINARY 'binary data
                    ' Copies the buffer byte by byte into a managed array of DataLen bytes, so the
                    ' result outlives the freed buffer.
                    Dim Bytes(DataLen - 1) As Byte, Cnt As Integer
                    For Cnt = 0 To DataLen - 1
                        Bytes(Cnt) = Marshal.ReadByte(hPtr, Cnt)
                    Next
                    GetValue = Bytes

                Case REG_MULTI_SZ 'multistring
                    Dim PtrVal As IntPtr, strRes As String, strValues As Specialized.StringCollection, strArr As String()
                    ReDim strArr(-1)
                    strValues = New Specialized.StringCollection
                    PtrVal = hPtr
                    ' Reads one null-terminated string at a time until an empty string marks the
                    ' final double null. With 2-byte characters and data "ab","c", the first
                    ' string starts at offset 0, the next at (2+1)*2 = 6, and the empty one at 6 +
                    ' (1+1)*2 = 10 ends the loop.
                    Do
                        strRes = Marshal.PtrToStringAuto(PtrVal)
                        If strRes.Length = 0 Then Exit Do
                        strValues.Add(strRes)
                        PtrVal = New IntPtr(PtrVal.ToInt64 + (strRes.Length + 1) * Marshal.SystemDefaultCharSize)
                    Loop
                    If strValues.Count > 0 Then
                        ReDim strArr(strValues.Count - 1)
                        strValues.CopyTo(strArr, 0)
                    End If
                    GetValue = strArr

                ' REG_NONE, REG_DWORD_BIG_ENDIAN, REG_LINK and the resource-list types reach here
                ' and throw after the buffer is released.
                Case Else
                    Marshal.FreeHGlobal(hPtr)
                    Throw New System.ApplicationException("Registry type of " & DataType & " is not supported")
            End Select
            Marshal.FreeHGlobal(hPtr)
        End If
    End Function

    Public Function GetValueNames() As String()
        'returns a list of all value names for the current key
        Dim strValues As New Specialized.StringCollection, Count As Integer, StrLen As Integer, StrBuff As StringBuilder, Ret As Integer
        StrBuff = New StringBuilder(MAX_REG_KEYNAME_SIZE + 1)
        GetValueNames = New String() {}
        If hKey.Equals(IntPtr.Zero) Then
            Throw New System.ApplicationException("Cannot access a closed registry key")
        Else
            Do
                ' The length is refreshed from the current capacity because RegEnumValue
                ' overwrites it, and the capacity may have doubled.
                StrLen = StrBuff.Capacity
                Ret = RegEnumValue(hKey, Count, StrBuff, StrLen, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero, IntPtr.Zero)
                ' A name longer than the buffer doubles the capacity (256, 512, 1024 and so on)
                ' and retries the same index, since Count is left unchanged.
                If Ret = ERROR_MORE_DATA Then
                    StrBuff = New StringBuilder(StrBuff.Capacity * 2)
                    Continue Do
                End If
                If Ret Then Exit Do
                strValues.Add(StrBuff.ToString)
                Count += 1
            Loop
            If strValues.Count > 0 Then
                ReDim GetValueNames(strValues.Count - 1)
                strValues.CopyTo(GetValueNames, 0)
            End If
        End If
    End Function

    ''' <summary>
    ''' Connects to the hive on another machine and wraps the returned handle; any error code from
    ''' RegConnectRegistry becomes a Win32Exception.
    ''' </summary>
    Public Shared Function OpenRemoteBaseKey(ByVal Hive As RegistryHive, ByVal RemotePC As String) As RegistryKey
        'opens a new RegistryHive on a remote computer
        Dim hKeyRemote As New IntPtr, errCode As Integer, hive2 As IntPtr, strCPU As String
        ' RegConnectRegistry takes a UNC-style machine name, so "PC1" becomes "\\PC1".
        strCPU = "\\" & RemotePC
        hive2 = New IntPtr(CInt(Hive))
        errCode = RegConnectRegistry(strCPU, hive2, hKeyRemote)
        If errCode <> 0 Then Throw New Win32Exception(errCode)
        OpenRemoteBaseKey = New RegistryKey
        With OpenRemoteBaseKey
            .hKey = hKeyRemote
            .RegKeyName = Hive.ToString
            ' Unlike local hive wrappers, this handle is a real connection, so Close releases it.
            .IsRootHive = False
            .Permissions = 0
        End With
    End Function

    Public Function OpenSubKey(ByVal Name As String) As RegistryKey
        'opens a subkey of the current registry object, or null if it doesn't exist
        Return OpenSubKey(Name, False, RegWow64Options.None)
    End Function

    Public Function OpenSubKey(ByVal Name As String, ByVal Writeable As Boolean) As RegistryKey
        'opens a subkey of the current registry object, or null if it doesn't exist
        Return OpenSubKey(Name, Writeable, RegWow64Options.None)
    End Function

    ''' <summary>
    ''' Opens Name relative to this key's handle and returns a new, independent wrapper that the
    ''' caller must Close, while this key stays open. A failed open, for any reason including access
    ''' denied, returns Nothing rather than throwing.
    ''' </summary>
    Public Function OpenSubKey(ByVal Name As String, ByVal Writeable As Boolean, ByVal Options As RegWow64Options) As RegistryKey
        'opens a subkey of the current registry object, or null if it doesn't exist
        Dim errCode As Integer, NewPermissions As Integer = &H20019, hKeySub As New IntPtr, OSVer As Double
        If hKey.Equals(IntPtr.Zero) Then
            Throw New System.ApplicationException("Cannot access a closed registry key")
        Else
            ' &H2001F is &H20019 plus the &H6 bits that SetValue checks, so a writable open is
            ' what lets SetValue pass its check.
            If Writeable Then NewPermissions = &H2001F

            ' Builds major.minor as text and parses it with the invariant culture so the dot reads
            ' as a decimal point in any locale. Version 5.0 gives 5 and drops the options; 5.1
            ' gives 5.1 and keeps them.
            OSVer = Double.Parse(Environment.OSVersion.Version.Major & "." & Environment.OSVersion.Version.Minor, System.Globalization.CultureInfo.InvariantCulture)
            If OSVer <= 5 Then Options = RegWow64Options.None

            ' The options are OR'd into the access mask rather than passed separately, and the
            ' combined mask is what gets stored in Permissions.
            errCode = RegOpenKeyEx(hKey, Name, 0, NewPermissions Or Options, hKeySub)
            If errCode Then Return Nothing
            OpenSubKey = New RegistryKey
            With OpenSubKey
                .hKey = hKeySub
                ' Name keeps only the relative path given here, not the parent's path.
                .RegKeyName = Name
                .IsRootHive = False
                .Permissions = NewPermissions Or Options
            End With
        End If
    End Function

    Public Sub SetValue(ByVal Name As String, ByVal Value As Object)
        'sets the value of the specified key field
        SetValue(Name, Value, RegistryValueKind.Unknown)
    End Sub

    ''' <summary>
    ''' Fills an unmanaged buffer in the layout RegSetValueEx expects for the chosen kind, makes one
    ''' call, and releases the buffer before throwing on an error code, so a failed write does not
    ''' leave the buffer allocated.
    ''' </summary>
    Public Sub SetValue(ByVal Name As String, ByVal Value As Object, ByVal RegType As RegistryValueKind)
        'sets the value of the specified key field
        Dim NewValue As IntPtr, DataSize As Integer, RetVal As Integer, bytVal As Byte(), PinHandle As GCHandle
        ' &H6 holds the KEY_SET_VALUE and KEY_CREATE_SUB_KEY bits. Keys from
        ' OpenRemoteBaseKey carry Permissions 0, so writing to them always throws here.
        If CBool(Permissions And &H6) = False Then Throw New System.ApplicationException("Cannot write to registry key")
        'did the programmer specify the Registry type?  If not, try to figure it out based on datatype of 'Value'.
        If RegType = RegistryValueKind.Unknown Then
            ' Inference matches the runtime type name exactly; any other type, such as a Boolean
            ' True, is stored as its ToString text "True".
            Select Case Value.GetType.ToString
                Case "System.String"
                    RegType = RegistryValueKind.String
                Case "System.Int32"
                    RegType = RegistryValueKind.DWord
                Case "System.Int64"
                    RegType = RegistryValueKind.QWord
                Case "System.String[]"
                    RegType = RegistryValueKind.MultiString
                Case "System.Byte[]"
                    RegType = RegistryValueKind.Binary
                Case Else
                    ' Default to normal String type
                    RegType = RegistryValueKind.String
                    Value = Value.ToString
            End Select
        End If
        'if we get to here, then the datatype of 'Value' can be written to the specified RegistryKey.RegType type.
        Select Case RegType
            Case RegistryValueKind.Binary
                bytVal = CType(Value, Byte())
                DataSize = bytVal.Length
                ' The array is pinned and its own memory is passed, so no copy is made; the pin is
                ' released after the call.
                PinHandle = GCHandle.Alloc(bytVal, GCHandleType.Pinned)
                NewValue = Marshal.UnsafeAddrOfPinnedArrayElement(bytVal, 0)

            Case RegistryValueKind.DWord
                Dim IntVal As Integer = CInt(Value)
                DataSize = 4
                NewValue = Marshal.AllocHGlobal(DataSize)
                Marshal.WriteInt32(NewValue, 0, IntVal)

            Case RegistryValueKind.ExpandString
                Dim strVal As String = CStr(Value)
                ' Size counts the terminating null, the same as for plain strings.
                DataSize = (strVal.Length + 1) * Marshal.SystemDefaultCharSize
                NewValue = Marshal.StringToHGlobalAuto(strVal)

            Case RegistryValueKind.MultiString
                Dim iCtr As Integer, strVal As String, CharArr As Char(), PtrVal As IntPtr, strVals As String()
                strVals = CType(Value, String())
                ' Size is each string plus its terminator, plus one more character for the final
                ' empty string; for {"ab","c"} with 2-byte characters that is 6 + 4 + 2 = 12
                ' bytes.
                DataSize = 0
                For Each strVal In strVals
                    DataSize += (strVal.Length + 1) * Marshal.SystemDefaultCharSize
                Next
                DataSize += Marshal.SystemDefaultCharSize
                NewValue = Marshal.AllocHGlobal(DataSize)
                ' Zero-filling first supplies every terminator, so the copy loop writes only the
                ' characters and steps over the gaps.
                For iCtr = 0 To DataSize - 1
                    Marshal.WriteByte(NewValue, iCtr, 0)
                Next
                iCtr = 0
                For Each strVal In strVals
                    CharArr = strVal.ToCharArray
                    PtrVal = New IntPtr(NewValue.ToInt64 + iCtr)
                    Marshal.Copy(CharArr, 0, PtrVal, CharArr.Length)
                    iCtr += (CharArr.Length + 1) * Marshal.SystemDefaultCharSize
                Next

                'added to support writing 64-bit registry values
            Case RegistryValueKind.QWord
                Dim QuadWordVal As Long = CLng(Value)
                DataSize = 8
                NewValue = Marshal.AllocHGlobal(DataSize)
                Marshal.WriteInt64(NewValue, 0, QuadWordVal)

            Case RegistryValueKind.String
                Dim strVal As String = CStr(Value)
                ' For example, "abc" with 2-byte characters gives (3+1)*2 = 8 bytes.
                DataSize = (strVal.Length + 1) * Marshal.SystemDefaultCharSize
                NewValue = Marshal.StringToHGlobalAuto(strVal)

            Case Else
                Throw New System.ApplicationException("Registry type of " & CInt(RegType) & " is not supported")
        End Select

        ' RegistryValueKind's numeric values match the REG_ type codes, so RegType is passed
        ' directly as dwType.
        RetVal = RegSetValueEx(hKey, Name, 0, RegType, NewValue, DataSize)

        'binary value is pinned and needs to be released, not unallocated
        If PinHandle.IsAllocated Then
            PinHandle.Free()
        Else
            ' Every other kind was allocated with AllocHGlobal or StringToHGlobalAuto, both of
            ' which FreeHGlobal releases.
            Marshal.FreeHGlobal(NewValue)
        End If
        If RetVal Then Throw New Win32Exception(RetVal)
    End Sub

    ''' <summary>
    ''' Mounts a hive file at MountPoint beneath the given key's handle and turns any nonzero result
    ''' into a Win32Exception; the key object itself is not changed.
    ''' </summary>
    Public Shared Sub LoadKey(ByVal key As RegistryKey, ByVal MountPoint As String, ByVal HivePath As String)
        Dim retVal As Integer = RegLoadKey(key.hKey, MountPoint, HivePath)
        If retVal <> 0 Then Throw New ComponentModel.Win32Exception(retVal)
    End Sub

    ''' <summary>
    ''' Reverses LoadKey for the same MountPoint under the same key handle, throwing Win32Exception
    ''' on failure.
    ''' </summary>
    Public Shared Sub UnLoadKey(ByVal Key As RegistryKey, ByVal MountPoint As String)
        Dim retVal As Integer = RegUnLoadKey(Key.hKey, MountPoint)
        If retVal <> 0 Then Throw New ComponentModel.Win32Exception(retVal)
    End Sub

    ''' <summary>
    ''' Used only by LoadKey and UnLoadKey.
    ''' </summary>
    Private Declare Auto Function RegLoadKey Lib "advapi32.dll" (ByVal hKey As IntPtr, ByVal lpSubKey As String, ByVal lpFile As String) As Integer
    Private Declare Auto Function RegUnLoadKey Lib "advapi32.dll" (ByVal hKey As IntPtr, ByVal lpSubKey As String) As Integer

End Class

''' <summary>
''' Each property builds a new root-hive wrapper on every access. Those wrappers ignore Close and
''' carry a Permissions of 0, so they serve as starting points for reads and for OpenSubKey.
''' </summary>
Public Class Registry

    Public Shared ReadOnly Property LocalMachine() As RegistryKey
        Get
            Return New RegistryKey(RegistryHive.LocalMachine)
        End Get
    End Property

    Public Shared ReadOnly Property ClassesRoot() As RegistryKey
        Get
            Return New RegistryKey(RegistryHive.ClassesRoot)
        End Get
    End Property

    Public Shared ReadOnly Property Users() As RegistryKey
        Get
            Return New RegistryKey(RegistryHive.Users)
        End Get
    End Property

    Public Shared ReadOnly Property CurrentUser() As RegistryKey
        Get
            Return New RegistryKey(RegistryHive.CurrentUser)
        End Get
    End Property

    Public Shared ReadOnly Property CurrentConfig() As RegistryKey
        Get
            Return New RegistryKey(RegistryHive.CurrentConfig)
        End Get
    End Property

End Class
