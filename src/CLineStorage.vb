''' <summary>
''' A phone's lines: per line the phone and up to MaxVals values (at most CmaxLineVals), arr(0, i)
''' the phone of line i and arr(1.., i) its values; CreateTable writes the values as a table, a row
''' per line.
''' </summary>
Public Class CLineStorage
    Private Const CmaxLineVals As Integer = 5
    Public arr(,) As String
    Public MaxVals As Integer
    Public MaxIndex As Integer

    Sub New(ByVal MaxVals As Integer)
        Me.MaxVals = Math.Min(MaxVals, CmaxLineVals)
        MaxIndex = 0
    End Sub

    Public Sub Add(ByVal phone As String, ByVal Vals() As String)
        ReDim Preserve arr(MaxVals, MaxIndex)
        arr(0, MaxIndex) = phone
        For i As Integer = 0 To Math.Min(Vals.Length, MaxVals) - 1
            arr(i + 1, MaxIndex) = Vals(i)
        Next
        MaxIndex += 1
    End Sub

    ''' <summary>
    ''' Orders the lines by phone, keeping the order of each phone's lines.
    ''' </summary>
    Public Sub Sort()
        Dim order() As Integer = Enumerable.Range(0, MaxIndex).OrderBy(Function(i) arr(0, i)).ToArray()
        Dim sorted(MaxVals, MaxIndex - 1) As String
        For i As Integer = 0 To MaxIndex - 1
            For c As Integer = 0 To MaxVals
                sorted(c, i) = arr(c, order(i))
            Next
        Next
        arr = sorted
    End Sub

    Public Function CreateTable() As String
        Dim doc As New Cdoc
        doc.openTABLE("lines", 0)
        For i As Integer = 0 To MaxIndex - 1
            doc.openTR_TD()
            For c As Integer = 1 To MaxVals
                doc.writeTD(arr(c, i))
            Next
            doc.closeTR()
        Next
        doc.closeTABLE()
        Return doc.html
    End Function
End Class
