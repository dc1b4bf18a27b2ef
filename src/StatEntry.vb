''' <summary>
''' Pairs a key string with integer no, which starts at zero.
''' </summary>
Friend Class StatEntry
    Public key As String
    Public no As Integer

    Public Sub New(ByVal k As String)
        key = k
    End Sub
End Class
