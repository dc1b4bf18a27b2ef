''' <summary>
''' Counts occurrences per string key, keeping entries in first-seen order. Inc creates an entry on
''' a key's first use and then increments it. GetVal returns 0 for an unknown key, and Total sums
''' all counts. Lookups scan the list linearly and stop at the first match. AddE does not check for
''' an existing key, so calling it directly for a key already present adds a second entry that
''' lookups never reach, though Total and the table still include it.
''' </summary>
Class Cstats

    Private entries As New ArrayList

    Public Sub AddE(ByVal k As String)
        entries.Add(New StatEntry(k))
    End Sub

    Public Sub Inc(ByVal k As String)
        If Find(k) Is Nothing Then AddE(k)
        Find(k).no += 1
    End Sub

    Private Function Find(ByVal k As String) As StatEntry
        For Each e As StatEntry In entries
            If e.key = k Then Return e
        Next
        Return Nothing
    End Function

    Public Sub ListAll(ByRef out As String)
        out = ""
        For Each e As StatEntry In entries
            out &= e.key & ": " & e.no & vbCrLf
        Next
    End Sub
    Public Function GetSimpleTable(ByVal title As String) As String
        Dim t As New CSimpleTable(title)
        For Each e As StatEntry In entries
            t.AddRow(S(e.key), e.no)
        Next
        t.AddRow("Total", Total())
        t.Close()
        Return t.html
    End Function

    Public Function GetVal(ByRef key As String) As Integer
        Dim e As StatEntry = Find(key)
        If e Is Nothing Then Return 0
        Return e.no
    End Function

    Public Sub Sort()
        entries.Sort(New SortClass)
    End Sub

    Public Function Total() As Integer
        Total = 0
        For Each e As StatEntry In entries
            Total += e.no
        Next
    End Function
End Class
