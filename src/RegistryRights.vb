''' <summary>
''' Enum used to open registry with read or write rights.
''' </summary>
Public Enum RegistryRights As Integer
    'Read-only rights
    ReadKey = &H20019

    'Read/write rights
    WriteKey = &H20006
End Enum
