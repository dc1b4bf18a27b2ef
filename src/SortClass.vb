Public Class SortClass
    Implements IComparer

    ''' <summary>
    ''' Orders the entries of Cstats (StatEntry) by their key.
    ''' </summary>
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Return String.Compare(CType(x, StatEntry).key, CType(y, StatEntry).key)
    End Function
End Class
