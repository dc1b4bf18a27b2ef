Public Class CLineStorage
    Private Const CmaxLineVals As Integer = 5
    ''' <summary>
    ''' Nothing shown here allocates arr, so it starts as Nothing.
    ''' </summary>
    Public arr(,) As String
    Public MaxVals As Integer
    Public MaxIndex As Integer

    Sub New(ByVal MaxVals As Integer)
    End Sub

    Public Sub Add(ByVal phone As String, ByVal Vals() As String)
    End Sub

    Public Sub Sort()
    End Sub

    Public Function CreateTable() As String
        Return ""
    End Function
End Class
