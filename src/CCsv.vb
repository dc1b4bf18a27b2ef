Imports System.Exception

Public Class Ccsv

    Public filename
    Public Nrows As Integer

    Public Sub New(ByVal fn As String)
    End Sub

    Public Sub AddHeader(ByVal rowVals() As String)
    End Sub

    Public Sub Add(ByVal rowVals() As String)
    End Sub

    Public Sub DeleteFile()
    End Sub

End Class
