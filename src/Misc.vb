' Gathers details about the local machine or a remote PC. It translates paths and environment
' strings for a remote PC, looks up accounts and SIDs through advapi32 calls, checks admin rights
' and session type, writes a file-based error log, mounts registry hives, parses monitor EDID
' data, names CPUs, rounds CPU speeds, and reads installed hotfixes into the QFE table of a
' BRAVONODataSet. An empty RemotePC, or one equal to the local machine name, means the local
' machine in the path and environment helpers. SID strings and native SID pointers pass through
' StringToSID, SidToName, SIDtoString and ReleaseSid, and ReleaseSid frees a pointer with the call
' that matches the OS-version branch that allocated it. Every QFE reader stamps its rows with
' ds.SOS(0).ID, so that row must exist before any of them runs, and each reader skips a hotfix
' already present under the same ID and name.
Option Explicit On

Imports System.Runtime.InteropServices

Public Class Misc

    ''' <summary>
    ''' Levels are ordered None &lt; Errors &lt; Full, and ErrorLog skips an entry when the
    ''' configured level is below the caller's level, so the numeric order is what matters; the
    ''' setting string must parse to one of these names or numbers.
    ''' </summary>
    Enum ErrLogLevel
        None = 0
        Errors = 1
        Full = 2
    End Enum

#Region " API Calls "

    ''' <summary>
    ''' IsRemoteAdmin calls this twice: first with a zero pointer and zero lengths to learn the
    ''' needed sizes, then with real buffers of those sizes.
    ''' </summary>
    Private Declare Auto Function LookupAccountName Lib "advapi32.dll" (ByVal lpSystemName As String, ByVal lpAccountName As String, ByVal Sid As IntPtr, ByRef cbSid As Integer, ByVal lpReferenceDomainName As String, ByRef cchReferencedDomainName As Integer, ByRef peUse As Integer) As Boolean

    ''' <summary>
    ''' The system allocates the returned string; SIDtoString copies it and then releases it with
    ''' Marshal.FreeHGlobal.
    ''' </summary>
    Private Declare Auto Function ConvertSidToStringSid Lib "advapi32.dll" (ByVal Sid As IntPtr, ByRef StringSid As IntPtr) As Boolean

    ''' <summary>
    ''' With SM_REMOTESESSION, GetSystemMetrics returns nonzero when the process runs in a remote
    ''' desktop session; IsRemoteSession only tests the result against zero.
    ''' </summary>
    Private Declare Function GetSystemMetrics Lib "User32" (ByVal nIndex As Integer) As Integer
    Private Const SM_REMOTESESSION As Integer = &H1000

#End Region

    ''' <summary>
    ''' Turns a local drive path into the admin share path on RemotePC by taking the drive letter,
    ''' appending "$" and keeping everything from the third character on; for example, RemotePC
    ''' "PC1" and Path "C:\Temp" give "\\PC1\C$\Temp". For the local machine (an empty name, or the
    ''' same name compared without case) the path comes back untouched, and a remote path of two
    ''' characters or fewer, such as "C:", yields "".
    ''' </summary>
    Public Shared Function ConvUNC(ByVal RemotePC As String, ByVal Path As String) As String

        If RemotePC = "" Or String.Compare(RemotePC, Environment.MachineName, True) = 0 Then
            Return Path
        Else
            Dim UName As String = ""
            If Path.Length > 2 Then
                UName = "\\" & RemotePC & "\" & Path.Substring(0, 1) & "$" & Path.Substring(2)
            End If
            Return UName
        End If
    End Function

    ''' <summary>
    ''' Locally this defers to Environment.ExpandEnvironmentVariables. For a remote PC it looks up
    ''' only the text between the first and second "%" in SystemPathVars, using the lower-cased name
    ''' as the key, and replaces each "%name%" written in the input's own case; for example,
    ''' "%WinDir%\system32" with key "windir" mapped to "C:\Windows" yields "C:\Windows\system32".
    ''' Later variables stay as they are, and an unknown name is logged at Full level while the
    ''' input is returned unchanged.
    ''' </summary>
    Public Shared Function ExpandEnv(ByVal RemotePC As String, ByVal Value As String, ByVal SystemPathVars As Specialized.StringDictionary) As String
        If RemotePC = "" Or String.Compare(RemotePC, Environment.MachineName, True) = 0 Then
            Return Environment.ExpandEnvironmentVariables(Value)
        Else
            Dim ev As String
            Dim newval As String = Value

            ' With no "%" the split gives one element, so the value is returned unchanged.
            Dim temp() As String = Value.Split("%"c)
            If temp.Length > 1 Then
                ev = temp(1)
                If SystemPathVars.ContainsKey(ev.ToLower) Then
                    newval = Value.Replace("%" & ev & "%", SystemPathVars(ev.ToLower))
                Else
                    Dim errMSG As New ArgumentException("Environmental Variable '" & ev & "' not found")
                    Misc.ErrorLog(errMSG, RemotePC, "ExpandEnv", ErrLogLevel.Full)
                End If
            End If
            Return newval
        End If
    End Function

    ''' <summary>
    ''' Finds the user at the console by treating each subkey of reg as a user SID; a SID counts as
    ''' logged on when it has a "Volatile Environment" child. The first such SID whose CLIENTNAME is
    ''' "Console" wins, and if none is, the last SID that had the child is used. The result is
    ''' "DOMAIN\name", or "RemotePC\name" when the domain comes back empty. It is "" when no SID is
    ''' found, explorer isn't running on RemotePC, the lookup fails or anything throws.
    ''' </summary>
    Public Shared Function GetRemoteUser(ByVal RemotePC As String, ByVal reg As RegistryKey) As String
        Dim UserSid As String = ""
        Try
            Dim found As Boolean = False
            For Each sK As String In reg.GetSubKeyNames
                Dim UK As RegistryKey = reg.OpenSubKey(sK, False)
                If Not IsNothing(UK) Then
                    If Array.IndexOf(UK.GetSubKeyNames, "Volatile Environment") >= 0 Then
                        UserSid = sK
                        Dim VolEnvKey As RegistryKey = UK.OpenSubKey("Volatile Environment")
                        If Not IsNothing(VolEnvKey) Then
                            ' ToString on the default "" keeps a missing CLIENTNAME value from
                            ' throwing.
                            If VolEnvKey.GetValue("CLIENTNAME", "").ToString = "Console" Then
                                found = True
                            End If
                            VolEnvKey.Close()
                        End If
                    End If
                    UK.Close()
                    ' Setting found ends the scan here; without it UserSid would move on to later
                    ' SIDs that also have the child key.
                    If found Then Exit For
                End If
            Next
            If UserSid = "" Then Return ""

            'check if explorer process is running
            If Diagnostics.Process.GetProcessesByName("explorer", RemotePC).Length = 0 Then
                Return ""
            End If

            ' The pointer from StringToSID is released by ReleaseSid right after the lookup,
            ' whether or not the lookup succeeded.
            Dim KeySID As IntPtr = StringToSID(UserSid)
            If IsNothing(KeySID) Then Return ""

            Dim nLen, dLen As Integer
            Dim intUse As Integer
            ' On entry nLen and dLen give the buffer capacities in characters. LookupAccountSid
            ' overwrites them with the lengths it wrote, and Left uses those lengths to cut the
            ' space-filled buffers. A name or domain longer than NAME_SIZE makes the lookup fail,
            ' and the method then returns "".
            nLen = Misc.NAME_SIZE
            dLen = Misc.NAME_SIZE

            Dim nBuff As String = Space(nLen)
            Dim dBuff As String = Space(dLen)

            Dim LookedUp As Boolean = LookupAccountSid(RemotePC, KeySID, nBuff, nLen, dBuff, dLen, intUse)
            ReleaseSid(KeySID)
            If Not LookedUp Then
                Return ""
            Else
                ' A zero domain length means the account resolved without a domain, so the remote
                ' PC name is used as the prefix instead.
                If dLen > 0 Then
                    Return Left(dBuff, dLen) & "\" & Left(nBuff, nLen)
                Else
                    Return RemotePC & "\" & Left(nBuff, nLen)
                End If
            End If


        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Shared Function IsRemoteSession() As Boolean
        If (GetSystemMetrics(SM_REMOTESESSION)) = 0 Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Sets the app domain's principal policy to WindowsPrincipal so that Thread.CurrentPrincipal
    ''' resolves to the Windows identity of the process, then asks whether that identity is in the
    ''' built-in Administrator role. If IsInRole throws, the empty Catch falls through to Return
    ''' Nothing, which converts to False for a Boolean result.
    ''' </summary>
    Public Shared Function IsAdmin() As Boolean
        AppDomain.CurrentDomain.SetPrincipalPolicy(Security.Principal.PrincipalPolicy.WindowsPrincipal)
        Dim CurrentUser As Security.Principal.WindowsPrincipal = CType(Threading.Thread.CurrentPrincipal, Security.Principal.WindowsPrincipal)
        Try
            If CurrentUser.IsInRole(Security.Principal.WindowsBuiltInRole.Administrator) Then
                Return True
            Else
                Return False
            End If
        Catch
        End Try
        Return Nothing
    End Function


    Public Shared Function IsRemoteAdmin(ByVal MachineName As String, ByVal reg As RegistryKey, ByVal UID As String) As Boolean
        Dim nLen, dLen, intUse As Integer
        If IsNothing(UID) OrElse UID.Length = 0 Then Return False
        Dim Temp() As String = UID.Split("\"c)
        If UBound(Temp) <> 1 Then Return False
        nLen = 0
        dLen = 0
        Dim UserSid, RefDomain As String
        Dim nullPTR As IntPtr = IntPtr.Zero
        RefDomain = ""
        ' This first call has a zero pointer and zero sizes, so it fills nLen with the SID's byte
        ' size and dLen with the domain name's character count; its Boolean result is not checked,
        ' and only those sizes are used.
        LookupAccountName(MachineName, UID, nullPTR, nLen, RefDomain, dLen, intUse)
        ' UserSid holds the referenced domain name buffer here, not a SID; it is sized from the
        ' dLen the first call returned.
        UserSid = Space(dLen)
        ' The SID's unmanaged memory is freed on the failure path and also right after conversion,
        ' before any registry access.
        Dim lpsid As IntPtr = Runtime.InteropServices.Marshal.AllocHGlobal(nLen)
        If Not LookupAccountName(MachineName, UID, lpsid, nLen, UserSid, dLen, intUse) Then
            Runtime.InteropServices.Marshal.FreeHGlobal(lpsid)
            Return False
        End If
        Dim TempSid As String = SIDtoString(lpsid)
        Runtime.InteropServices.Marshal.FreeHGlobal(lpsid)

        If IsNothing(TempSid) OrElse TempSid = "" Then Return False

        Dim found As Boolean = False
        Try
            ' The path is relative to reg, so reg must be a key whose subkeys are named by SID
            ' strings, as the Users root is.
            Dim GPmembersKey As RegistryKey = reg.OpenSubKey(TempSid & "\Software\Microsoft\Windows\CurrentVersion\Group Policy\GroupMembership")
            If Not IsNothing(GPmembersKey) Then
                For Each sK As String In GPmembersKey.GetValueNames
                    If sK.StartsWith("Group") Then
                        If GPmembersKey.GetValue(sK, "").ToString = "S-1-5-32-544" Then
                            found = True
                            Exit For
                        End If
                    End If
                Next
                GPmembersKey.Close()
            End If
            Return found
        Catch ex As Security.SecurityException
            Return False
        End Try
    End Function

    ''' <summary>
    ''' One lock shared by all callers of the exception overload of ErrorLog, so only one of them
    ''' writes the file at a time.
    ''' </summary>
    Private Shared ReadOnly ErrorLogLock As New Object

    ''' <summary>
    ''' The path setting is environment-expanded, and the level setting is parsed by name or number
    ''' into ErrLogLevel; an unrecognised setting makes Enum.Parse throw to the caller. For example,
    ''' a setting of "Errors" skips a call made with DetailLevel Full but writes one made with
    ''' Errors. A ThreadAbortException forces the level to Full, so it passes the level check
    ''' whenever a path is set. All text is built before the file is opened.
    ''' </summary>
    Public Shared Sub ErrorLog(ByVal ex As Exception, ByVal PC_Name As String, ByVal TableName As String, ByVal DetailLevel As ErrLogLevel)
        Dim sb As New Text.StringBuilder
        Dim myA As System.Reflection.Assembly
        Dim ErrorLogFileName As String = System.Environment.ExpandEnvironmentVariables(My.Settings.ErrorLog)
        Dim LogLevel As String = My.Settings.ErrorLogLevel
        Dim ErrorLogLevel As ErrLogLevel = CType([Enum].Parse(GetType(ErrLogLevel), LogLevel), ErrLogLevel)
        If TypeOf ex Is Threading.ThreadAbortException Then ErrorLogLevel = ErrLogLevel.Full
        ' An empty path or a configured level below DetailLevel ends the call before any text is
        ' built.
        If ErrorLogFileName = "" Or ErrorLogLevel < DetailLevel Then Exit Sub

        Do Until IsNothing(ex)
            ' A PC_Name that differs from this machine (compared with <>, so case matters under
            ' binary comparison) is logged as the target, with this machine as RemoteFrom;
            ' otherwise RemoteFrom is left blank.
            If PC_Name <> "" And PC_Name <> System.Environment.MachineName Then
                sb.Append("PCName: " & PC_Name & ControlChars.NewLine)
                sb.Append("RemoteFrom: " & System.Environment.MachineName & ControlChars.NewLine)
            Else
                sb.Append("PCName: " & System.Environment.MachineName & ControlChars.NewLine)
                sb.Append("RemoteFrom: " & ControlChars.NewLine)
            End If
            sb.Append("UserName: " & System.Environment.UserName.ToLower & ControlChars.NewLine)
            sb.Append("Date: " & Now & ControlChars.NewLine)
            myA = System.Reflection.Assembly.GetExecutingAssembly
            sb.Append("Version: " & myA.GetName.Name & " v" & myA.GetName.Version.ToString & " (" & myA.ImageRuntimeVersion & ")" & ControlChars.NewLine)
            sb.Append("Table: " & TableName & ControlChars.NewLine)
            sb.Append("DetailLevel: " & DetailLevel.ToString & ControlChars.NewLine)
            sb.Append("Exception: " & ex.GetType.ToString & ControlChars.NewLine)
            ' Trailing CR and LF characters are trimmed from the message so that the next field
            ' starts on its own line.
            sb.Append("Error: " & ex.Message.TrimEnd(ControlChars.NewLine.ToCharArray) & ControlChars.NewLine)
            sb.Append("Location: " & ex.StackTrace & ControlChars.NewLine)
            ' Moving to InnerException repeats the whole header block for each nested exception,
            ' outermost first, until the chain ends in Nothing.
            ex = ex.InnerException
        Loop

        Try
            ' The poll threads log at once, and the file takes one writer at a time.
            SyncLock ErrorLogLock
                ' FileMode.Append creates the file if it is missing and positions the stream at
                ' its end.
                Dim badf As New IO.FileStream(ErrorLogFileName, IO.FileMode.Append)
                Dim errout As New IO.StreamWriter(badf)
                errout.WriteLine(sb.ToString)
                errout.WriteLine("")
                ' Closing errout flushes the buffered text before badf is closed.
                errout.Close()
                badf.Close()
            End SyncLock
        Catch em As Exception
            ' Runs when the log can't be written. If the entry point's declaring type derives
            ' directly from Object, as a module or plain class does rather than a form, the text
            ' goes to the console with a beep and a five-second pause; otherwise a message box
            ' shows it.
            myA = System.Reflection.Assembly.GetExecutingAssembly
            If myA.EntryPoint.DeclaringType.BaseType Is GetType(System.Object) Then
                System.Console.WriteLine("Can't record the error message" & vbCr & em.GetType.ToString & vbCr & em.Message & vbCr & vbCr & sb.ToString)
                Beep()
                System.Threading.Thread.Sleep(5000)
            Else
                MsgBox("Can't record the error message" & vbCr & em.GetType.ToString & vbCr & em.Message & vbCr & vbCr & sb.ToString, MsgBoxStyle.Exclamation, "Unreportable Error")
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Appends one line prefixed with ";" followed by a blank line. Unlike the other overload, it
    ''' does not expand environment variables in the path, ignores the log level, does not take
    ''' ErrorLogLock and swallows every failure.
    ''' </summary>
    Public Shared Sub ErrorLog(ByVal Message As String)
        Try
            Dim badf As New IO.FileStream(My.Settings.ErrorLog, IO.FileMode.Append)
            Dim errout As New IO.StreamWriter(badf)
            errout.WriteLine(";" & Message)
            errout.WriteLine("")
            errout.Close()
            badf.Close()
        Catch em As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Win32 access-mask bit values; FILE_ALL_ACCESS here (&amp;H1F01FF) equals the 2032127 that
    ''' MaskToString reports as "Full Control".
    ''' </summary>
    Private Enum AccessType As Integer
        DELETE = &H10000
        READ_CONTROL = &H20000
        WRITE_DAC = &H40000
        WRITE_OWNER = &H80000
        SYNCHRONIZE = &H100000
        STANDARD_RIGHTS_REQUIRED = &HF0000
        STANDARD_RIGHTS_READ = &H20000
        STANDARD_RIGHTS_WRITE = &H20000
        STANDARD_RIGHTS_EXECUTE = &H20000
        STANDARD_RIGHTS_ALL = &H1F0000
        SPECIFIC_RIGHTS_ALL = &HFFFF
        ACCESS_SYSTEM_SECURITY = &H1000000
        MAXIMUM_ALLOWED = &H2000000
        GENERIC_READ = &H80000000
        GENERIC_WRITE = &H40000000
        GENERIC_EXECUTE = &H20000000
        GENERIC_ALL = &H10000000
        FILE_LIST_DIRECTORY = &H1
        FILE_ADD_FILE = &H2
        FILE_ADD_SUBDIRECTORY = &H4
        FILE_READ_EA = &H8
        FILE_WRITE_EA = &H10
        FILE_TRAVERSE = &H20
        FILE_DELETE_CHILD = &H40
        FILE_READ_ATTRIBUTES = &H80
        FILE_WRITE_ATTRIBUTES = &H100
        FILE_ALL_ACCESS = &H1F01FF
        FILE_GENERIC_READ = &H120089
        FILE_GENERIC_WRITE = &H120116
        FILE_GENERIC_EXECUTE = &H1200A0
    End Enum

    ''' <summary>
    ''' Flags that tell a Win32 security call which parts of a security descriptor to read or write.
    ''' </summary>
    Private Enum SECURITY_INFORMATION As Integer
        OWNER_SECURITY_INFORMATION = &H1
        GROUP_SECURITY_INFORMATION = &H2
        DACL_SECURITY_INFORMATION = &H4
        SACL_SECURITY_INFORMATION = &H8
        PROTECTED_SACL_SECURITY_INFORMATION = &H10
        PROTECTED_DACL_SECURITY_INFORMATION = &H20
        UNPROTECTED_SACL_SECURITY_INFORMATION = &H40
        UNPROTECTED_DACL_SECURITY_INFORMATION = &H80
    End Enum
    ''' <summary>
    ''' Win32 object kinds for security calls, numbered 0 to 12 in the order declared.
    ''' </summary>
    Private Enum SE_OBJECT_TYPE As Integer
        SE_UNKNOWN_OBJECT_TYPE = 0
        SE_FILE_OBJECT = 1
        SE_SERVICE = 2
        SE_PRINTER = 3
        SE_REGISTRY_KEY = 4
        SE_LMSHARE = 5
        SE_KERNEL_OBJECT = 6
        SE_WINDOW_OBJECT = 7
        SE_DS_OBJECT = 8
        SE_DS_OBJECT_ALL = 9
        SE_PROVIDER_DEFINED_OBJECT = 10
        SE_WMIGUID_OBJECT = 11
        SE_REGISTRY_WOW64_32 = 12
    End Enum

    ''' <summary>
    ''' SetPrivileges opens the process token with both of these bits so that it can query the token
    ''' and adjust its privileges.
    ''' </summary>
    Private Const TOKEN_QUERY As Integer = &H8
    Private Const TOKEN_ADJUST_PRIVILEGES As Integer = &H20
    ''' <summary>
    ''' Privilege names that LookupPrivilegeValue resolves to LUIDs in SetPrivileges.
    ''' </summary>
    Private Const SE_RESTORE_NAME As String = "SeRestorePrivilege"
    Private Const SE_BACKUP_NAME As String = "SeBackupPrivilege"
    Private Const SE_SECURITY_NAME As String = "SeSecurityPrivilege"
    ''' <summary>
    ''' This attribute marks a privilege entry in TOKEN_PRIVILEGES as enabled.
    ''' </summary>
    Private Const SE_PRIVILEGE_ENABLED As Integer = &H2
    ''' <summary>
    ''' Predefined Win32 handle value for the Users root key.
    ''' </summary>
    Private Const HKEY_USERS As Integer = &H80000003

    ''' <summary>
    ''' Allocates the binary SID itself; StringToSID hands out the pointer and ReleaseSid later
    ''' frees it with FreeHGlobal.
    ''' </summary>
    Private Declare Auto Function ConvertStringSidToSid Lib "advapi32.dll" (ByVal StringSid As String, ByRef Sid As IntPtr) As Boolean
    Private Declare Function OpenProcessToken Lib "advapi32.dll" (ByVal ProcessHandle As IntPtr, ByVal DesiredAccess As Integer, ByRef TokenHandle As IntPtr) As Boolean
    Private Declare Function CloseHandle Lib "kernel32.dll" (ByVal hObject As IntPtr) As Boolean
    ''' <summary>
    ''' The LUID comes back as a 64-bit Long, matching the Luid field of LUID_AND_ATTRIBUTES.
    ''' </summary>
    Private Declare Auto Function LookupPrivilegeValue Lib "advapi32.dll" (<MarshalAs(UnmanagedType.LPTStr)> ByVal lpSystemName As String, ByVal lpName As String, ByRef lpLuid As Long) As Boolean
    ''' <summary>
    ''' NewState is passed by reference. A BufferLength of 0 with a zero PreviousState means the
    ''' previous privilege settings are not copied back.
    ''' </summary>
    Private Declare Function AdjustTokenPrivileges Lib "advapi32.dll" (ByVal TokenHandle As IntPtr, ByVal DisableAllPrivileges As Boolean, ByRef NewState As TOKEN_PRIVILEGES, ByVal BufferLength As Integer, ByVal PreviousState As IntPtr, ByRef ReturnLength As Integer) As Boolean

    ''' <summary>
    ''' Pack 4 gives a 12-byte layout, with the 8-byte LUID at offset 0 and the 4-byte attributes at
    ''' offset 8, so the entries follow the 4-byte count without padding.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=4)> Private Structure LUID_AND_ATTRIBUTES
        Public Luid As Long
        Public Attributes As Integer
    End Structure

    ''' <summary>
    ''' Three inline entries are used in place of the Win32 variable-length array, so PrivilegeCount
    ''' must not exceed 3. The total size is 40 bytes (4 + 3 × 12).
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, Pack:=4)> Private Structure TOKEN_PRIVILEGES
        Public PrivilegeCount As Integer
        Public Privilege1 As LUID_AND_ATTRIBUTES
        Public Privilege2 As LUID_AND_ATTRIBUTES
        Public Privilege3 As LUID_AND_ATTRIBUTES
    End Structure

    ''' <summary>
    ''' Loads HiveFile as a subkey named keyname under the Users root of this machine (empty
    ''' RemotePC) or of RemotePC, then closes that root. UnMountHive unloads it by name, so both
    ''' calls must use the same keyname.
    ''' </summary>
    Public Shared Sub MountHive(ByVal RemotePC As String, ByVal keyname As String, ByVal HiveFile As String)
        Dim reg As RegistryKey
        If RemotePC = "" Then
            reg = Registry.Users
        Else
            reg = RegistryKey.OpenRemoteBaseKey(RegistryHive.Users, RemotePC)
        End If
        RegistryKey.LoadKey(reg, keyname, HiveFile)
        reg.Close()
    End Sub

    Public Shared Sub UnMountHive(ByVal RemotePC As String, ByVal keyname As String)
        Dim reg As RegistryKey
        If RemotePC = "" Then
            reg = Registry.Users
        Else
            reg = RegistryKey.OpenRemoteBaseKey(RegistryHive.Users, RemotePC)
        End If
        RegistryKey.UnLoadKey(reg, keyname)
        reg.Close()
    End Sub

    ''' <summary>
    ''' The six-byte authority field of a SID, marshalled by value; ConvertStringSidToSidNT gives
    ''' Value a fresh 6-byte array before filling it.
    ''' </summary>
    Private Structure SID_IDENTIFIER_AUTHORITY
        <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public Value() As Byte
    End Structure



#Region " SID Routines "

    ''' <summary>
    ''' These declarations serve the hand-written SID routines that run on OS major version 4.
    ''' </summary>
    Private Declare Function IsValidSid Lib "advapi32.dll" (ByVal pSid As IntPtr) As Boolean
    ''' <summary>
    ''' The Get functions return pointers into the SID's own memory, so they are valid only while
    ''' that SID is.
    ''' </summary>
    Private Declare Function GetSidIdentifierAuthority Lib "advapi32.dll" (ByVal pSid As IntPtr) As IntPtr
    Private Declare Function GetSidSubAuthorityCount Lib "advapi32.dll" (ByVal pSid As IntPtr) As IntPtr
    Private Declare Function GetSidSubAuthority Lib "advapi32.dll" (ByVal pSid As IntPtr, ByVal nSubAuthority As Integer) As IntPtr
    Private Declare Function AllocateAndInitializeSid Lib "advapi32.dll" (ByRef pIdentifierAuthority As SID_IDENTIFIER_AUTHORITY, ByVal nSubAuthorityCount As Byte, ByVal dwSubAuthority0 As Integer, ByVal dwSubAuthority1 As Integer, ByVal dwSubAuthority2 As Integer, ByVal dwSubAuthority3 As Integer, ByVal dwSubAuthority4 As Integer, ByVal dwSubAuthority5 As Integer, ByVal dwSubAuthority6 As Integer, ByVal dwSubAuthority7 As Integer, ByRef pSid As IntPtr) As Boolean
    Private Declare Function FreeSid Lib "advapi32.dll" (ByVal pSid As IntPtr) As IntPtr

    ''' <summary>
    ''' SidToName and GetRemoteUser pass space-filled buffers; on return the count arguments hold
    ''' the number of characters written.
    ''' </summary>
    Private Declare Auto Function LookupAccountSid Lib "advapi32.dll" (ByVal lpSystemName As String, ByVal lpSid As IntPtr, ByVal lpName As String, ByRef cchName As Integer, ByVal lpReferenceDomainName As String, ByRef cchReferencedDomainName As Integer, ByRef peUse As Integer) As Boolean

    ''' <summary>
    ''' Returns "DOMAIN\name" when the account resolves on RemotePC, and "machine\name" when it
    ''' resolves with an empty domain; an empty RemotePC is replaced by the local machine name. When
    ''' the lookup fails it returns the SID's string form, so the caller still gets readable text.
    ''' </summary>
    Private Shared Function SidToName(ByVal RemotePC As String, ByVal sid As IntPtr) As String
        Dim nLen, dLen, ruse As Integer
        nLen = Misc.NAME_SIZE
        dLen = Misc.NAME_SIZE
        Dim nBuff As String = Space(nLen)
        Dim dBuff As String = Space(dLen)

        If Not LookupAccountSid(RemotePC, sid, nBuff, nLen, dBuff, dLen, ruse) Then
            Return SIDtoString(sid)
        Else
            If dLen > 0 Then
                Return Left(dBuff, dLen) & "\" & Left(nBuff, nLen)
            Else
                If RemotePC = "" Then RemotePC = System.Environment.MachineName
                Return RemotePC & "\" & Left(nBuff, nLen)
            End If
        End If
    End Function
    ''' <summary>
    ''' Pins the array so the garbage collector can't move it while native code reads its address;
    ''' the handle is freed once the lookup returns.
    ''' </summary>
    Public Shared Function SidToName(ByVal RemotePC As String, ByVal RawSid() As Byte) As String
        Dim handle As GCHandle = GCHandle.Alloc(RawSid, GCHandleType.Pinned)
        Dim ptr As IntPtr = Marshal.UnsafeAddrOfPinnedArrayElement(CType(RawSid, Array), 0)

        Dim ReturnVal As String = SidToName(RemotePC, ptr)
        handle.Free()
        Return ReturnVal
    End Function
    ''' <summary>
    ''' A SID string that can't be parsed comes back unchanged; a parsed one is resolved, and its
    ''' native copy is released afterwards.
    ''' </summary>
    Public Shared Function SidToName(ByVal RemotePC As String, ByVal sid_string As String) As String
        Dim ptr As IntPtr = StringToSID(sid_string)
        If ptr = IntPtr.Zero Then
            Return sid_string
        Else
            Dim ReturnVal As String = SidToName(RemotePC, ptr)
            ReleaseSid(ptr)
            Return ReturnVal
        End If
    End Function
    ''' <summary>
    ''' On major version 4 the SID came from AllocateAndInitializeSid and needs FreeSid; otherwise
    ''' it came from ConvertStringSidToSid and is freed with Marshal.FreeHGlobal, which calls
    ''' LocalFree. A zero pointer is ignored, so a failed StringToSID result can be passed without a
    ''' check.
    ''' </summary>
    Private Shared Sub ReleaseSid(ByVal sid As IntPtr)
        If sid = IntPtr.Zero Then Return
        If Environment.OSVersion.Version.Major = 4 Then
            FreeSid(sid)
        Else
            Marshal.FreeHGlobal(sid)
        End If
    End Sub
    ''' <summary>
    ''' On major version 4 the text is built by hand. Otherwise ConvertSidToStringSid allocates the
    ''' string, which is copied into a managed string and then freed.
    ''' </summary>
    Private Shared Function SIDtoString(ByVal sid As IntPtr) As String
        Dim str As IntPtr
        If Environment.OSVersion.Version.Major = 4 Then
            Return ConvertSidToStringSidNT(sid)
        End If

        ConvertSidToStringSid(sid, str)
        SIDtoString = Marshal.PtrToStringAuto(str)
        Marshal.FreeHGlobal(str)
    End Function

    ''' <summary>
    ''' Uses the same pinning as the byte-array SidToName, so the native call sees a fixed address
    ''' for the SID bytes.
    ''' </summary>
    Public Shared Function SIDtoString(ByVal sidbyte() As Byte) As String
        Dim handle As GCHandle = GCHandle.Alloc(sidbyte, GCHandleType.Pinned)
        Dim ptr As IntPtr = Marshal.UnsafeAddrOfPinnedArrayElement(CType(sidbyte, Array), 0)
        Dim ReturnVal As String = SIDtoString(ptr)
        handle.Free()
        Return ReturnVal
    End Function
    ''' <summary>
    ''' Returns IntPtr.Zero when parsing fails on either branch. A nonzero result owns native memory
    ''' and must be passed to ReleaseSid.
    ''' </summary>
    Public Shared Function StringToSID(ByVal buf As String) As IntPtr
        Dim ReturnVal, nullptr As IntPtr
        If Environment.OSVersion.Version.Major = 4 Then
            ReturnVal = ConvertStringSidToSidNT(buf)
        Else
            If Not ConvertStringSidToSid(buf, ReturnVal) Then Return nullptr
        End If
        Return ReturnVal
    End Function

    ''' <summary>
    ''' For example, authority bytes 00 00 00 00 00 05 with sub-authorities 21 and 1000 give
    ''' "S-1-5-21-1000". If either of the two top authority bytes is nonzero, all six bytes are
    ''' written in hex, the first after "0x" and each later one after "x"; so 01 02 03 04 05 06
    ''' gives "0x01x02x03x04x05x06". An invalid SID yields "".
    ''' </summary>
    Private Shared Function ConvertSidToStringSidNT(ByVal Sid As IntPtr) As String
        Dim nptr As IntPtr
        Dim count, SidRevision, SubAuthoritiesCount As Integer
        Dim value As Long
        Dim sb As New Text.StringBuilder
        If Not IsValidSid(Sid) Then Return ""
        sb.Append("S-1-")
        nptr = GetSidIdentifierAuthority(Sid)
        Dim mySID_IDENTIFIER_AUTHORITY As SID_IDENTIFIER_AUTHORITY = CType(Marshal.PtrToStructure(nptr, GetType(SID_IDENTIFIER_AUTHORITY)), SID_IDENTIFIER_AUTHORITY)

        nptr = GetSidSubAuthorityCount(Sid)
        SubAuthoritiesCount = CType(Marshal.ReadInt16(nptr), Integer)

        If mySID_IDENTIFIER_AUTHORITY.Value(0) <> 0 Or mySID_IDENTIFIER_AUTHORITY.Value(1) <> 0 Then
            sb.AppendFormat("0x{0:x2}", mySID_IDENTIFIER_AUTHORITY.Value(0))
            sb.AppendFormat("x{0:x2}", mySID_IDENTIFIER_AUTHORITY.Value(1))
            sb.AppendFormat("x{0:x2}", mySID_IDENTIFIER_AUTHORITY.Value(2))
            sb.AppendFormat("x{0:x2}", mySID_IDENTIFIER_AUTHORITY.Value(3))
            sb.AppendFormat("x{0:x2}", mySID_IDENTIFIER_AUTHORITY.Value(4))
            sb.AppendFormat("x{0:x2}", mySID_IDENTIFIER_AUTHORITY.Value(5))
        Else
            ' The decimal form reads bytes 2 to 5 as a big-endian number, since bytes 0 and 1 are
            ' zero on this branch; for example, 00 00 00 00 01 00 gives 256.
            value = mySID_IDENTIFIER_AUTHORITY.Value(5)
            value = value + mySID_IDENTIFIER_AUTHORITY.Value(4) * 256
            value = value + mySID_IDENTIFIER_AUTHORITY.Value(3) * 256 * 256
            value = value + mySID_IDENTIFIER_AUTHORITY.Value(2) * 256 * 256 * 256
            sb.Append(value.ToString)
        End If
        ' Each sub-authority is read as a 32-bit value and appended after "-" in signed decimal.
        For count = 0 To SubAuthoritiesCount - 1
            nptr = GetSidSubAuthority(Sid, count)
            SidRevision = CType(Marshal.ReadInt32(nptr), Integer)
            sb.Append("-" & SidRevision.ToString)
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Expects "S-1-authority-sub-..."; fewer than three dash-separated parts, or a start other
    ''' than "S-1", returns IntPtr.Zero. The authority is either "0x" followed by exactly 12 hex
    ''' digits (14 characters in all), read two digits per byte, or a decimal number that fits in 32
    ''' bits, stored big-endian in bytes 2 to 5. Up to eight sub-authorities fit in SubAuthorities,
    ''' and unused slots stay zero; a ninth throws IndexOutOfRangeException, and a value above
    ''' Int32.MaxValue throws from Convert.ToInt32.
    ''' </summary>
    Private Shared Function ConvertStringSidToSidNT(ByVal buf As String) As IntPtr
        Dim i As Integer
        Dim ByteBuff As Byte()
        Dim SubAuthorities(7) As Integer
        Dim pSID As IntPtr
        Dim nullreturn As IntPtr
        Dim SID_S As SID_IDENTIFIER_AUTHORITY
        Dim SubAuthoritiesCount As Integer
        Dim SplitString() As String = buf.Split("-"c)
        If SplitString.Length < 3 Then
            Return nullreturn
        End If
        If SplitString(0) <> "S" Or SplitString(1) <> "1" Then
            Return nullreturn
        End If
        SID_S.Value = New Byte(5) {}
        'get SID_IDENTIFIER_AUTHORITY, 6 bytes range from 0 to 281 474 976 710 656
        If SplitString(2).StartsWith("0x") And SplitString(2).Length = 14 Then
            i = 0
            Do While i < 6
                SID_S.Value(i) = CByte("&h" & SplitString(2).Substring((i * 2) + 2, 2))
                i = i + 1
            Loop
        Else
            ' BitConverter returns little-endian bytes on this platform, so copying ByteBuff(3)
            ' down to ByteBuff(0) into Value(2..5) gives big-endian order; for example, "5" gives
            ' bytes 05 00 00 00, and Value ends as 00 00 00 00 00 05.
            ByteBuff = BitConverter.GetBytes(Convert.ToUInt32(SplitString(2)))
            i = 2
            Do While i < 6
                SID_S.Value(i) = ByteBuff(5 - i)
                i = i + 1
            Loop
        End If
        SubAuthoritiesCount = SplitString.Length - 3 ' 4 possible to 7 subauthorities
        i = 0
        Do While i < (SubAuthoritiesCount)
            SubAuthorities(i) = Convert.ToInt32(SplitString(i + 3))
            i = i + 1
        Loop

        ' The count tells the API how many of the eight values passed are real. The SID it returns
        ' must be freed with FreeSid, which ReleaseSid does on version 4.
        If AllocateAndInitializeSid(SID_S, CByte(SubAuthoritiesCount), SubAuthorities(0), SubAuthorities(1), SubAuthorities(2), SubAuthorities(3), SubAuthorities(4), SubAuthorities(5), SubAuthorities(6), SubAuthorities(7), pSID) = False Then
            Return nullreturn
        End If

        Return pSID
    End Function
    ''' <summary>
    ''' Writes two uppercase hex digits per byte; for example, {&amp;H0A, &amp;HFF} gives "0AFF".
    ''' Nothing or an empty array returns Nothing rather than "".
    ''' </summary>
    Public Shared Function ByteArrayToString(ByVal b() As Byte) As String
        Dim i As Integer
        Dim MyBuf As New System.Text.StringBuilder
        If IsNothing(b) OrElse b.Length = 0 Then
            Return Nothing
        End If
        For i = 0 To b.Length - 1
            MyBuf.AppendFormat("{0:X2}", b(i))
        Next i
        Return MyBuf.ToString()
    End Function
#End Region

    ''' <summary>
    ''' Capacity in characters of the name and domain buffers passed to LookupAccountSid; a longer
    ''' name makes that lookup fail.
    ''' </summary>
    Private Const NAME_SIZE As Integer = 64

    ''' <summary>
    ''' Sorts dt in place: all rows are copied aside, dt is cleared, and the rows are imported back
    ''' in ascending colname order taken from Select. Tables with zero or one row are left alone.
    ''' colname goes straight into the sort expression, so a column name that needs brackets must be
    ''' passed with them.
    ''' </summary>
    Public Shared Sub DataTableSort(ByVal dt As DataTable, ByVal colname As String)
        If dt.Rows.Count > 1 Then
            Dim dt2 As DataTable = dt.Copy
            dt.Clear()
            Dim drs() As DataRow = dt2.Select(Nothing, colname & " ASC")
            For Each dr As DataRow In drs
                dt.ImportRow(dr)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns "" when the file doesn't exist. Commas in FileVersion become dots, so "5,1,2600,0"
    ''' gives "5.1.2600.0"; an empty FileVersion is rebuilt from the four numeric parts.
    ''' </summary>
    Public Shared Function GetVersion(ByVal file As String) As String
        Dim Version As String = ""
        If IO.File.Exists(file) Then
            Dim VER As Diagnostics.FileVersionInfo = Diagnostics.FileVersionInfo.GetVersionInfo(file)
            If VER.FileVersion <> "" Then
                Version = VER.FileVersion.Replace(",", ".")
            Else
                Version = VER.FileMajorPart & "." & VER.FileMinorPart & "." & VER.FileBuildPart & "." & VER.FilePrivatePart
            End If
        End If
        Return Version
    End Function

    ''' <summary>
    ''' s must be at least 15 characters long, because the characters at zero-based positions 11, 13
    ''' and 14 are each read as one hex digit from 0 to 15. The digit at 13, held in model, picks
    ''' the first-level branch, the digit at 14, held in family, picks the second, and stepping
    ''' refines only one case. Combinations with no listed name produce generic text; for example,
    ''' an unlisted vendor "V" with digits 6 and F gives "V 6, model 15".
    ''' </summary>
    Public Shared Function GetCPUType(ByVal vendor As String, ByVal s As String) As String
        Dim stepping, model, family As Integer
        stepping = CInt("&h" & s.Substring(11, 1))
        model = CInt("&h" & s.Substring(13, 1))
        family = CInt("&h" & s.Substring(14, 1))
        Dim _name As String = ""
        ' VB never falls through between Case blocks, so each Exit Select only leaves the
        ' innermost Select and the results would be the same without it.
        Select Case vendor
            Case "GenuineIntel"
                Select Case model
                    Case 4
                        _name = "80486"
                        Exit Select
                    Case 5
                        If family < 4 Then
                            _name = "Pentium"
                        Else
                            _name = "Pentium MMX"
                        End If
                        Exit Select
                    Case 6
                        Select Case family
                            Case 1
                                _name = "Pentium Pro"
                                Exit Select
                            Case 3, 5
                                _name = "Pentium II"
                                Exit Select
                            Case 6
                                _name = "Celeron"
                                Exit Select
                            Case 7
                                If stepping = 1 Then
                                    _name = "Core 2"
                                Else
                                    _name = "Pentium III"
                                End If
                                Exit Select
                            Case 8
                                _name = "Pentium III"
                                Exit Select
                            Case 9, 13
                                _name = "Pentium M"
                                Exit Select
                            Case 10
                                _name = "Pentium III Xeon"
                                Exit Select
                            Case 11
                                _name = "Pentium III M"
                                Exit Select
                            Case 14
                                _name = "Core"
                                Exit Select
                            Case 15
                                _name = "Core 2"
                                Exit Select
                            Case Else
                                _name = "Intel Family 6, model " & family
                                Exit Select
                        End Select
                        Exit Select
                    Case 15
                        _name = "Pentium 4"
                        Exit Select
                    Case Else
                        _name = "Intel Family " & model & ", model " & family
                        Exit Select
                End Select
            Case "AuthenticAMD"
                Select Case model
                    Case 4
                        _name = "Am486"
                        Exit Select
                    Case 5
                        Select Case family
                            Case 0, 1, 2, 3
                                _name = "K5"
                                Exit Select
                            Case 6, 7
                                _name = "K6"
                                Exit Select
                            Case 8
                                _name = "K6-2"
                                Exit Select
                            Case 9
                                _name = "K6-III"
                                Exit Select
                            Case Else
                                _name = "AMD Family 5, model " & family
                                Exit Select
                        End Select
                        Exit Select
                    Case 6
                        Select Case family
                            Case 1, 2, 4, 6
                                _name = "Athlon"
                                Exit Select
                            Case 3, 7
                                _name = "Duron"
                                Exit Select
                            Case 8, 10
                                _name = "Athlon XP"
                                Exit Select
                            Case Else
                                _name = "AMD Family 6, model " & family
                                Exit Select
                        End Select
                        Exit Select
                    Case 15
                        Select Case family
                            Case 2
                                _name = "Phenom"
                                Exit Select
                            Case 3, 11
                                _name = "Althon 64 x2"
                                Exit Select
                            Case 4
                                _name = "Althon 64"
                                Exit Select
                            Case 5
                                _name = "Operton"
                                Exit Select
                            Case 7
                                _name = "Althon 64 FX"
                                Exit Select
                            Case Else
                                _name = "AMD Family 15, model " & family
                                Exit Select
                        End Select
                        Exit Select
                    Case Else
                        _name = "AMD Family " & model & ", model " & family
                        Exit Select
                End Select
            Case "CyrixInstead"
                Select Case model
                    Case 4
                        _name = "MediaGX"
                        Exit Select
                    Case 5
                        _name = "6x86"
                        Exit Select
                    Case 6
                        _name = "6x86MX/MII"
                        Exit Select
                    Case Else
                        _name = "Cyrix Family " & model & ", model " & family
                        Exit Select
                End Select
            Case "CentaurHauls"
                ' This branch switches on family directly; model appears only in the fallback
                ' text.
                Select Case family
                    Case 4
                        _name = "WinChip"
                        Exit Select
                    Case 8
                        _name = "WinChip 2"
                        Exit Select
                    Case 9
                        _name = "WinChip 3"
                        Exit Select
                    Case 10
                        _name = "Via C7"
                        Exit Select
                    Case Else
                        _name = "IDT Family " & model & ", model " & family
                        Exit Select
                End Select
            Case "RiseRiseRise"
                ' This branch has no Select: a family below 3 gives one name, and any other value
                ' gives the other.
                If family < 3 Then
                    _name = "mP6"
                Else
                    _name = "mP6-II"
                End If
            Case "GenuineTMx86"
                Select Case model
                    Case 5
                        _name = "Transmeta TM5x00"
                        Exit Select
                    Case 15
                        _name = "Transmeta TM8x00"
                        Exit Select
                    Case Else
                        _name = "Transmeta Family " & model & ", model " & family
                        Exit Select
                End Select
            Case Else
                _name = vendor & " " & model & ", model " & family
                Exit Select
        End Select
        Return _name
    End Function

    ''' <summary>
    ''' Snaps a raw MHz reading to the nearest multiple of the bus clock chosen by divisor: 400 and
    ''' 800 map to the 100 and 200 steps, 532 and 533 map to 133.3333, and unknown divisors use
    ''' 33.3333. For example, raw 2394 with divisor 133 gives 2394 / 133.3333 ≈ 17.955, which rounds
    ''' to 18; 18 × 133.3333 ≈ 2399.9994 rounds to 2400. Math.Round uses banker's rounding, so an
    ''' exact .5 quotient goes to the even multiple.
    ''' </summary>
    Public Shared Function RoundCPUSpeed(ByVal raw As Integer, ByVal divisor As Integer) As Integer
        Dim realmultiplier, spd, rawspd As Double
        If raw = 0 Then
            Return 0
        Else
            Select Case divisor
                Case 100
                    realmultiplier = 100
                Case 133
                    realmultiplier = 133.3333
                Case 166
                    realmultiplier = 166.6666
                Case 200
                    realmultiplier = 200
                Case 400
                    realmultiplier = 100
                Case 532, 533
                    realmultiplier = 133.3333
                Case 800
                    realmultiplier = 200
                Case Else
                    realmultiplier = 33.3333
            End Select
            rawspd = raw / realmultiplier
            spd = Math.Round(rawspd)
            RoundCPUSpeed = CInt(Math.Round(spd * realmultiplier))
        End If
    End Function

    ''' <summary>
    ''' Reads the 256-byte EDID from the device's "Device Parameters" key under reg and fills in the
    ''' monitor name and diagonal size in dr. A missing key, a missing value, any other length, or a
    ''' sum of zero over the first 25 bytes leaves dr unchanged. The four 18-byte descriptor blocks
    ''' start at &amp;H36, &amp;H48, &amp;H5A and &amp;H6C, and Ufb holds the offset of each block's
    ''' tag byte, three bytes past its start.
    ''' </summary>
    Public Shared Sub Monitor_EDID(ByVal reg As RegistryKey, ByVal KeyName As String, ByVal dr As BRAVONODataSet.MonitorRow)
        Dim Ufb As Integer()
        Dim UPOS As Integer
        Dim UV As Integer

        Dim size_in_cm As Double
        Dim h_size As Double
        Dim v_size As Double
        Dim MONITOR_SERIAL As String
        Dim MONITOR_NAME As String
        Dim EDIDTMP As String
        Dim EDID() As Byte

        Ufb = New Integer() {&H39, &H4B, &H5D, &H6F}

        Dim a As RegistryKey = reg.OpenSubKey("SYSTEM\CurrentControlSet\Enum\" & KeyName & "\Device Parameters", False)
        If Not IsNothing(a) Then
            EDID = CType(a.GetValue("EDID"), Byte())
            If IsNothing(EDID) Then a.Close() : Exit Sub
            If EDID.Length <> 256 Then a.Close() : Exit Sub
            Dim Checksum As Integer
            Checksum = 0
            For UPOS = 0 To 24
                Checksum += EDID(UPOS)
            Next
            If Checksum = 0 Then a.Close() : Exit Sub
            MONITOR_NAME = ""
            MONITOR_SERIAL = ""
            For Each BlockPos As Integer In Ufb
                UPOS = BlockPos
                ' A tag of &HFC sends the block's text to MONITOR_NAME and &HFE sends it to
                ' MONITOR_SERIAL. The text starts two bytes after the tag and runs for at most 13
                ' bytes, stopping at a line feed (10) or a zero.
                If EDID(UPOS) = &HFC Then
                    For UV = UPOS + 2 To UPOS + 14
                        If EDID(UV) = 10 Or EDID(UV) = 0 Then Exit For
                        MONITOR_NAME = MONITOR_NAME & Chr(CInt(EDID(UV)))
                    Next
                End If
                If EDID(UPOS) = &HFE Then
                    For UV = UPOS + 2 To UPOS + 14
                        If EDID(UV) = 10 Or EDID(UV) = 0 Then Exit For
                        MONITOR_SERIAL = MONITOR_SERIAL & Chr(CInt(EDID(UV)))
                    Next
                End If
            Next
            ' When a detailed timing is present (byte &H36 nonzero), the 12-bit sizes in
            ' millimetres come from bytes &H42 and &H43, with their high nibbles in &H44.
            ' Otherwise bytes &H15 and &H16 give centimetres, multiplied by 10. Dividing by 25.4
            ' converts either result to inches.
            If EDID(&H36) <> 0 Then
                h_size = ((CInt(EDID(&H44)) >> 4) * 256 + EDID(&H42)) / 25.4
                v_size = ((CInt(EDID(&H44)) And &HF) * 256 + EDID(&H43)) / 25.4
            Else
                h_size = EDID(&H15) * 10 / 25.4
                v_size = EDID(&H16) * 10 / 25.4
            End If

            ' The diagonal comes from Pythagoras, rounded to one decimal, and stays in inches
            ' whatever the variable name says. For example, &H15 = 47 and &H16 = 30 give 18.504
            ' and 11.811, and sqrt(481.9) ≈ 21.95, which rounds to 22.0.
            size_in_cm = Math.Sqrt(h_size * h_size + v_size * v_size)
            size_in_cm = Math.Round(size_in_cm, 1)
            If MONITOR_SERIAL = "" And MONITOR_NAME = "" Then
                ' KeyName must contain at least one backslash here, or the index (1) throws; its
                ' second path segment becomes the name.
                EDIDTMP = Split(KeyName, "\")(1)
            Else
                EDIDTMP = MONITOR_SERIAL & " " & MONITOR_NAME
            End If
            ' An existing name is replaced only when it is empty or one of the listed generic
            ' names, so a more specific name is kept; the size is overwritten in every case.
            If dr.IsMonitorNull OrElse (dr.Monitor = "Default Monitor" Or dr.Monitor = "Plug and Play Monitor" Or dr.Monitor.StartsWith("ATI ")) Then
                dr.Monitor = EDIDTMP.Trim
            End If
            dr.Monitor_Size = size_in_cm
            a.Close()
        End If
    End Sub

    Public Shared Function Format_IP(ByVal ip As String) As String
        Dim sb As New Text.StringBuilder
        If Not IsNothing(ip) AndAlso ip <> "" Then
            sb.Append(ip)
            Dim parts() As String = Split(ip, ".")
            If UBound(parts) = 3 Then
                sb.Length = 0
                For i As Integer = 0 To 3
                    sb.AppendFormat("{0:000}", CInt(parts(i)))
                    If i <> 3 Then sb.Append(".")
                Next
            End If
            parts = Split(ip, ":")
            If UBound(parts) = 7 Then
                sb.Length = 0
                For i As Integer = 0 To 7
                    sb.Append(parts(i).PadLeft(4, "0"c))
                    If i <> 7 Then sb.Append(":")
                Next
            End If
        End If
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Walks KeyName and all its subkeys depth first, adding a QFE row for each key that has a
    ''' "Description" value. depth and Parent are Static, so every call of this method shares them.
    ''' Parent is set to the last segment of a key one level below the starting key and becomes the
    ''' category for everything beneath it. For example, starting at "R", the key
    ''' "R\Cat\KB1\Filelist" with a Description gives category "Cat" and QFE "KB1". The walk must
    ''' start with depth at 0, and keys at the starting level take whatever Parent an earlier walk
    ''' left behind.
    ''' </summary>
    Public Shared Sub GetQFE_2k(ByVal ds As BRAVONODataSet, ByVal reg As RegistryKey, ByVal KeyName As String, ByVal RegOptions As RegWow64Options)
        Static depth As Integer = 0
        Static Parent As String
        Dim ic As New Globalization.CultureInfo("en-US", True)
        Dim Row As BRAVONODataSet.QFERow
        Dim kpos As Integer
        Dim QFElevel As String
        Dim QFE_Output As String
        Dim a As RegistryKey = reg.OpenSubKey(KeyName, False, RegOptions)
        If IsNothing(a) Then Exit Sub
        If depth = 1 Then
            Parent = KeyName.Substring(InStrRev(KeyName, "\"))
        End If
        ' Only the value named Description triggers a row, so each key yields at most one row.
        For Each QFEV As String In a.GetValueNames
            QFElevel = QFEV
            If QFElevel = "Description" Then
                Row = ds.QFE.NewQFERow
                Row.ID_QFE = ds.SOS(0).ID
                kpos = InStrRev(KeyName, "\")
                QFE_Output = KeyName.Substring(kpos)
                ' A key named Filelist is reported under its parent's name, found by searching
                ' back for the previous backslash before kpos.
                If QFE_Output = "Filelist" Then
                    Dim temppos As Integer = InStrRev(KeyName, "\", kpos - 1)
                    Row.QFE = Left(Mid(KeyName, temppos + 1, kpos - temppos - 1), ds.QFE.QFEColumn.MaxLength)
                Else
                    Row.QFE = Left(QFE_Output, ds.QFE.QFEColumn.MaxLength)
                End If
                ' Left trims each field to its column's MaxLength so that the assignment fits the
                ' column.
                Row.QFE_Category = Left(Parent, ds.QFE.QFE_CategoryColumn.MaxLength)
                Row.QFE_Description = Left(a.GetValue(QFElevel).ToString, ds.QFE.QFE_DescriptionColumn.MaxLength)
                If Not IsNothing(a.GetValue("BuildDate")) AndAlso IsDate(a.GetValue("BuildDate")) Then
                    Row.QFE_InstallDate = Date.Parse(a.GetValue("BuildDate").ToString, ic)
                End If
                ' When both dates parse, InstalledDate is applied last and wins over BuildDate;
                ' both are parsed with en-US rules.
                If Not IsNothing(a.GetValue("InstalledDate")) AndAlso IsDate(a.GetValue("InstalledDate")) Then
                    Row.QFE_InstallDate = Date.Parse(a.GetValue("InstalledDate").ToString, ic)
                End If

                ' Rows are matched on the pair (ID_QFE, QFE), so a second key with the same name,
                ' from any of the QFE readers, is dropped.
                If IsNothing(ds.QFE.FindByID_QFEQFE(Row.ID_QFE, Row.QFE)) Then
                    ds.QFE.AddQFERow(Row)
                End If
            End If
        Next
        For Each KeySub As String In a.GetSubKeyNames
            QFElevel = KeySub
            ' depth is raised around each recursive call so that the child knows its level, and a
            ' child at level 1 resets Parent.
            depth += 1
            GetQFE_2k(ds, reg, KeyName & "\" & QFElevel, RegOptions)
            depth -= 1
        Next
        a.Close()
    End Sub

    ''' <summary>
    ''' Uses the same walk and the same kind of Static depth and Parent as GetQFE_2k, but any key
    ''' with at least one value becomes a row. The row is named after the key's last segment and
    ''' described by its default (unnamed) value or "unknown", and it has no install date.
    ''' </summary>
    Public Shared Sub GetQFE_9x(ByVal ds As BRAVONODataSet, ByVal reg As RegistryKey, ByVal KeyName As String)
        Static depth As Integer = 0
        Static Parent As String
        Dim Row As BRAVONODataSet.QFERow
        Dim KeySub As String
        Dim a As RegistryKey = reg.OpenSubKey(KeyName, False)
        If IsNothing(a) Then Exit Sub
        If depth = 1 Then
            Parent = KeyName.Substring(InStrRev(KeyName, "\"))
        End If
        If a.ValueCount > 0 Then
            Row = ds.QFE.NewQFERow
            Row.ID_QFE = ds.SOS(0).ID
            Row.QFE = Left(KeyName.Substring(InStrRev(KeyName, "\")), ds.QFE.QFEColumn.MaxLength)
            Row.QFE_Description = Left(a.GetValue("", "unknown").ToString, ds.QFE.QFE_DescriptionColumn.MaxLength)
            Row.QFE_Category = Left(Parent, ds.QFE.QFE_CategoryColumn.MaxLength)
            If IsNothing(ds.QFE.FindByID_QFEQFE(Row.ID_QFE, Row.QFE)) Then
                ds.QFE.AddQFERow(Row)
            End If
        End If
        For Each KeySub In a.GetSubKeyNames
            depth += 1
            GetQFE_9x(ds, reg, KeyName & "\" & KeySub)
            depth -= 1
        Next
        a.Close()
    End Sub

    ''' <summary>
    ''' Looks only one level deep: each direct subkey of KeyName becomes a "HotFix" row named after
    ''' the key, described by its Comments value or, when that is empty, by the key name.
    ''' </summary>
    Public Shared Sub GetQFE_NT(ByVal ds As BRAVONODataSet, ByVal reg As RegistryKey, ByVal KeyName As String)

        Dim Row As BRAVONODataSet.QFERow
        Dim baseKey As RegistryKey = reg.OpenSubKey(KeyName, False)
        If IsNothing(baseKey) Then Exit Sub
        Dim a As RegistryKey
        Dim Key As String
        For Each Key In baseKey.GetSubKeyNames
            a = baseKey.OpenSubKey(Key, False)
            If Not IsNothing(a) Then
                Dim QFE_Description As String = a.GetValue("Comments", "").ToString
                If QFE_Description = "" Then
                    QFE_Description = Key
                End If
                Row = ds.QFE.NewQFERow
                Row.ID_QFE = ds.SOS(0).ID
                Row.QFE = Left(Key, ds.QFE.QFEColumn.MaxLength)
                Row.QFE_Description = Left(QFE_Description, ds.QFE.QFE_DescriptionColumn.MaxLength)
                Row.QFE_Category = "HotFix"
                If IsNothing(ds.QFE.FindByID_QFEQFE(Row.ID_QFE, Row.QFE)) Then
                    ds.QFE.AddQFERow(Row)
                End If
                a.Close()
            End If
        Next
        baseKey.Close()
    End Sub

    ''' <summary>
    ''' Each subkey of KeyName is a product, and each child of its Patches key is a patch. The
    ''' product's DisplayName under InstallProperties becomes the category; it is "" when that value
    ''' is missing and the subkey name when InstallProperties itself is missing. A patch produces a
    ''' row only when its title contains "(KB" or "(Q" followed by six digits and ")", and that
    ''' token becomes the QFE.
    ''' </summary>
    Public Shared Sub GetQFE_Office(ByVal ds As BRAVONODataSet, ByVal reg As RegistryKey, ByVal KeyName As String, ByVal RegOptions As RegWow64Options)
        Dim ic As New Globalization.CultureInfo("en-US", True)

        Dim baseKey As RegistryKey = reg.OpenSubKey(KeyName, False, RegOptions)
        If IsNothing(baseKey) Then Exit Sub
        Dim Parent As String
        Dim KeySub2 As String
        Dim KeySub As String
        Dim a As RegistryKey
        Dim b As RegistryKey
        Dim c As RegistryKey
        Dim QFE As String
        Dim QFE_Description As String
        Dim sdateT As String
        Dim Row As BRAVONODataSet.QFERow

        For Each KeySub In baseKey.GetSubKeyNames
            Parent = KeySub
            b = baseKey.OpenSubKey(KeySub, False, RegOptions)
            If Not IsNothing(b) Then
                c = b.OpenSubKey("InstallProperties", False, RegOptions)
                If Not IsNothing(c) Then
                    Parent = c.GetValue("DisplayName", "").ToString
                    c.Close()
                End If
                a = b.OpenSubKey("Patches", False, RegOptions)
                If Not IsNothing(a) Then
                    For Each KeySub2 In a.GetSubKeyNames
                        c = a.OpenSubKey(KeySub2, False, RegOptions)
                        If Not IsNothing(c) Then
                            QFE_Description = c.GetValue("DisplayName", "").ToString
                            ' With no DisplayName, the product subkey name becomes the description
                            ' rather than the patch name, and it must still match a pattern for
                            ' the patch to be kept.
                            If QFE_Description = "" Then
                                QFE_Description = KeySub
                            End If
                            QFE = ""
                            ' For example, "Update (KB123456) x" matches: IndexOf finds "(KB", +1
                            ' skips the bracket, and 8 characters give "KB123456". If both
                            ' patterns match, the Q token from the second test replaces the KB
                            ' one.
                            If QFE_Description Like "*(KB######)*" Then
                                QFE = QFE_Description.Substring(QFE_Description.IndexOf("(KB") + 1, 8)
                            End If
                            If QFE_Description Like "*(Q######)*" Then
                                QFE = QFE_Description.Substring(QFE_Description.IndexOf("(Q") + 1, 7)
                            End If
                            If QFE <> "" Then
                                Row = ds.QFE.NewQFERow
                                Row.ID_QFE = ds.SOS(0).ID
                                Row.QFE = Left(QFE, ds.QFE.QFEColumn.MaxLength)
                                Row.QFE_Description = Left(QFE_Description, ds.QFE.QFE_DescriptionColumn.MaxLength)
                                sdateT = c.GetValue("Installed", "").ToString
                                ' An eight-digit Installed value in year-month-day order is
                                ' rearranged to month/day/year and parsed with en-US rules; a
                                ' value of any other length leaves the date unset.
                                If sdateT.Length = 8 Then
                                    sdateT = sdateT.Substring(4, 2) & "/" & sdateT.Substring(6, 2) & "/" & sdateT.Substring(0, 4)
                                    If IsDate(sdateT) Then Row.QFE_InstallDate = Date.Parse(sdateT, ic)
                                End If
                                Row.QFE_Category = Left(Parent, ds.QFE.QFE_CategoryColumn.MaxLength)
                                If IsNothing(ds.QFE.FindByID_QFEQFE(Row.ID_QFE, Row.QFE)) Then
                                    ds.QFE.AddQFERow(Row)
                                End If
                            End If
                            c.Close()
                        End If
                    Next
                    a.Close()
                End If
                b.Close()
            End If
        Next
        baseKey.Close()
    End Sub

    ''' <summary>
    ''' Reads each Package*.mum XML file directly in PackageDir, not in its subfolders, with the
    ''' "up" prefix bound to the manifest namespace. The package's identifier attribute becomes the
    ''' QFE, and the assemblyIdentity name under updateComponent or updateDriver becomes the
    ''' description; the driver match overrides when both exist. A row is added only when both are
    ''' found and is dated by the file's creation time. A malformed file makes Load throw out of the
    ''' loop.
    ''' </summary>
    Public Shared Sub GetQFE_Vista(ByVal ds As BRAVONODataSet, ByVal PackageDir As String)
        Dim Row As BRAVONODataSet.QFERow
        Dim QFE, QFE_Category, QFE_Description As String
        For Each fn As String In IO.Directory.GetFiles(PackageDir, "Package*.mum")
            Dim p As New Xml.XmlDocument
            p.Load(fn)
            Dim nmgr As New Xml.XmlNamespaceManager(p.NameTable)
            nmgr.AddNamespace("up", "urn:schemas-microsoft-com:asm.v3")
            QFE = ""
            QFE_Category = ""
            QFE_Description = ""
            Dim n As Xml.XmlNode = p.SelectSingleNode("//up:package", nmgr)
            If Not IsNothing(n) AndAlso Not IsNothing(n.Attributes("identifier")) Then
                QFE = n.Attributes("identifier").Value
            End If

            n = p.SelectSingleNode("//up:updateComponent/up:assemblyIdentity", nmgr)
            If Not IsNothing(n) AndAlso Not IsNothing(n.Attributes("name")) Then
                QFE_Category = "Component Update"
                QFE_Description = n.Attributes("name").Value
            End If

            n = p.SelectSingleNode("//up:updateDriver/up:assemblyIdentity", nmgr)
            If Not IsNothing(n) AndAlso Not IsNothing(n.Attributes("name")) Then
                QFE_Category = "Driver Update"
                QFE_Description = n.Attributes("name").Value
            End If
            If QFE <> "" And QFE_Description <> "" Then
                Row = ds.QFE.NewQFERow
                Row.ID_QFE = ds.SOS(0).ID
                Row.QFE = QFE
                Row.QFE_Category = QFE_Category
                Row.QFE_Description = QFE_Description
                Row.QFE_InstallDate = IO.File.GetCreationTime(fn)
                If IsNothing(ds.QFE.FindByID_QFEQFE(Row.ID_QFE, Row.QFE)) Then
                    ds.QFE.AddQFERow(Row)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Names only three exact masks: 2032127 (&amp;H1F01FF, the same as FILE_ALL_ACCESS above)
    ''' gives "Full Control", 1245631 gives "Change &amp; Read", and 1179817 gives "Read". Any other
    ''' value, including one of these with extra bits set, returns "Error".
    ''' </summary>
    Public Shared Function MaskToString(ByVal mask As Integer) As String
        Select Case mask
            Case 2032127
                Return "Full Control"
            Case 1245631
                Return "Change & Read"
            Case 1179817
                Return "Read"
        End Select
        Return "Error"
    End Function

    ''' <summary>
    ''' Enables the restore, backup and security privileges on the current process token in a single
    ''' AdjustTokenPrivileges call. It returns False when the token can't be opened, any LUID lookup
    ''' fails or the adjust call fails. The Finally closes the token even on the early Return False
    ''' statements inside Try, while a failed OpenProcessToken returns before Try with no handle to
    ''' close.
    ''' </summary>
    Shared Function SetPrivileges() As Boolean
        Dim tkhprocess As IntPtr
        Dim tkhtoken As IntPtr
        Dim rv As Integer
        Dim fdwrestore As Long
        Dim fdwbackup As Long
        Dim fdwsecurity As Long
        Dim tp As New TOKEN_PRIVILEGES

        tkhprocess = Diagnostics.Process.GetCurrentProcess.Handle
        tkhtoken = IntPtr.Zero

        If Not OpenProcessToken(tkhprocess, TOKEN_ADJUST_PRIVILEGES Or TOKEN_QUERY, tkhtoken) Then Return False
        Try

            'Get LUID for restore privilege
            fdwrestore = 0
            If Not LookupPrivilegeValue(Nothing, SE_RESTORE_NAME, fdwrestore) Then Return False

            'Get LUID for backup privilege
            fdwbackup = 0
            If Not LookupPrivilegeValue(Nothing, SE_BACKUP_NAME, fdwbackup) Then Return False

            'Get LUID for security privilege
            fdwsecurity = 0
            If Not LookupPrivilegeValue(Nothing, SE_SECURITY_NAME, fdwsecurity) Then Return False

            ' A PrivilegeCount of 3 matches the three filled slots of TOKEN_PRIVILEGES; a smaller
            ' count would make the call ignore the later slots.
            tp.PrivilegeCount = 3
            'restore privilege 
            tp.Privilege1.Luid = fdwrestore
            tp.Privilege1.Attributes = SE_PRIVILEGE_ENABLED
            'backup privilege 
            tp.Privilege2.Luid = fdwbackup
            tp.Privilege2.Attributes = SE_PRIVILEGE_ENABLED
            'security privilege 

            tp.Privilege3.Luid = fdwsecurity
            tp.Privilege3.Attributes = SE_PRIVILEGE_ENABLED

            'enable the privileges

            rv = 0
            ' BufferLength 0 and IntPtr.Zero ask for no copy of the previous state, so rv is not
            ' read afterwards.
            If Not AdjustTokenPrivileges(tkhtoken, False, tp, 0, IntPtr.Zero, rv) Then Return False

            Return True
        Finally
            CloseHandle(tkhtoken)
        End Try
    End Function

End Class
