Class Cstats

    ''' <summary>
    ''' Nothing shown here creates entries, so it starts as Nothing.
    ''' </summary>
    Private entries As ArrayList

    Public Sub AddE(ByVal k As String)

    End Sub

    Public Sub Inc(ByVal k As String)

    End Sub

    Public Sub ListAll(ByRef out As String)

    End Sub
    Public Function GetSimpleTable(ByVal title As String) As String

    End Function

    Public Function GetVal(ByRef key As String) As Integer

    End Function

    Public Sub Sort()

    End Sub

    Public Function Total() As Integer

    End Function
End Class
