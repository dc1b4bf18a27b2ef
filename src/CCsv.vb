Imports System.Exception

''' <summary>
''' A CSV file: one line per row, the values separated by commas, each in double quotes with its
''' double quotes doubled.
''' </summary>
Public Class Ccsv

    Public filename
    Public Nrows As Integer

    Public Sub New(ByVal fn As String)
        filename = fn
    End Sub

    ''' <summary>
    ''' Starts the file anew with this row.
    ''' </summary>
    Public Sub AddHeader(ByVal rowVals() As String)
        File.WriteAllText(filename, Line(rowVals))
    End Sub

    Public Sub Add(ByVal rowVals() As String)
        File.AppendAllText(filename, Line(rowVals))
        Nrows += 1
    End Sub

    Private Function Line(ByVal rowVals() As String) As String
        Return String.Join(",", rowVals.Select(Function(v) """" & ("" & v).Replace("""", """""") & """")) & vbCrLf
    End Function

    Public Sub DeleteFile()
        File.Delete(filename)
    End Sub

End Class
