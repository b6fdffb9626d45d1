''' <summary>
''' Enum for registry value kind enumeration.
''' </summary>
Public Enum RegistryValueKind As Integer
    ''' <summary>
    ''' Values are the Win32 REG_ value type codes, e.g. DWORD is 4.
    ''' </summary>
    [Unknown] = &H0
    [String] = &H1
    [ExpandString] = &H2
    [Binary] = &H3
    [DWord] = &H4
    [MultiString] = &H7
    [QWord] = &HB
End Enum
