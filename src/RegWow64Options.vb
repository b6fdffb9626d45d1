''' <summary>
''' Enum used to access specific 32 or 64 bit keys via the KeyWow64 value.
''' </summary>
Public Enum RegWow64Options As Integer
    None = &H0
    ''' <summary>
    ''' OR-ed into the access mask to select the 64-bit or 32-bit registry view.
    ''' </summary>
    KEY_WOW64_64KEY = &H100
    KEY_WOW64_32KEY = &H200
End Enum
