''' <summary>
''' Builds a one-line description of the operating system, runtime, machine and user, and reads
''' single registry values as text. RegValue returns an empty string when the key or value is
''' missing or an exception occurs, and puts the reason in ErrInfo instead of throwing.
''' IsClassicTheme relies on that: any result other than "1", including the empty string returned on
''' failure, counts as the classic theme. For example, a missing ThemeActive value yields "" and
''' therefore True.
''' </summary>
Module SystemHelper

    Public Function ShowSystemInfo() As String
        Return "Operating system: " & Environment.OSVersion.ToString & ", runtime: " & Environment.Version.ToString &
               ", machine: " & Environment.MachineName & ", user: " & Environment.UserName
    End Function

    ''' <summary>
    ''' ErrInfo is optional and ByRef. A missing key or value, or a failure, returns an empty string
    ''' and says why in ErrInfo.
    ''' </summary>
    Public Function RegValue(ByVal Hive As Microsoft.Win32.RegistryHive, ByVal Key As String, ByVal ValueName As String, Optional ByRef ErrInfo As String = "") As String
        Try
            Using k As Microsoft.Win32.RegistryKey = Microsoft.Win32.RegistryKey.OpenBaseKey(Hive, Microsoft.Win32.RegistryView.Default).OpenSubKey(Key)
                If k Is Nothing Then
                    ErrInfo = "Registry key not found: " & Key
                    Return ""
                End If
                Dim v As Object = k.GetValue(ValueName)
                If v Is Nothing Then
                    ErrInfo = "Registry value not found: " & Key & "\" & ValueName
                    Return ""
                End If
                Return v.ToString
            End Using
        Catch ex As Exception
            ErrInfo = ex.Message
            Return ""
        End Try
    End Function

    Public Function IsClassicTheme() As Boolean
        Return RegValue(Microsoft.Win32.RegistryHive.CurrentUser, "Software\Microsoft\Windows\CurrentVersion\ThemeManager", "ThemeActive") <> "1"
    End Function
End Module
