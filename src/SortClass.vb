Public Class SortClass
    Implements IComparer

    ''' <summary>
    ''' Returns 0 for every pair. A sort then sees all items as equal, and their final order is not
    ''' defined.
    ''' </summary>
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Return 0
    End Function
End Class
