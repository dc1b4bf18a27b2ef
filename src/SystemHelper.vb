Module SystemHelper

    Public Function ShowSystemInfo() As String
        Return ""
    End Function

    ''' <summary>
    ''' ErrInfo is optional and ByRef. This returns an empty string for any hive, key or value name.
    ''' </summary>
    Public Function RegValue(ByVal Hive As Microsoft.Win32.RegistryHive, ByVal Key As String, ByVal ValueName As String, Optional ByRef ErrInfo As String = "") As String
        Return ""
    End Function

    Public Function IsClassicTheme() As Boolean
        Return True
    End Function
End Module
