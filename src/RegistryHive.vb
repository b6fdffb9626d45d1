''' <summary>
''' Enum for registry key enumeration.
''' </summary>
Public Enum RegistryHive As Integer
    ''' <summary>
    ''' Values are the Win32 predefined HKEY handle constants.
    ''' </summary>
    ClassesRoot = &H80000000
    CurrentUser = &H80000001
    LocalMachine = &H80000002
    Users = &H80000003
    CurrentConfig = &H80000005
End Enum
