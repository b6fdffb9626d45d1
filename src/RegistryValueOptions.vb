''' <summary>
''' Enum indicating if you wish to add %% to environment variables when saving them as registry values.
''' </summary>
Public Enum RegistryValueOptions As Integer
    None = &H0
    ''' <summary>
    ''' Stores the value without expanding %VAR% environment references.
    ''' </summary>
    DoNotExpandEnvironmentNames = &H1
End Enum
