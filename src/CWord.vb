Imports System.Xml.Serialization

Public Class CWord
    Public Shared Sub Display(ByVal filename As String)
        Try

        Catch ex As Exception
        End Try

    End Sub

    Public Shared Sub WordActions(ByVal fnTemplate As String, _
                                  ByVal fnBody As String, _
                                  ByVal fnOut As String, _
                                  ByVal DeferWordFormatting As Boolean, ByRef succesful As Boolean)
        Dim err As String
        Dim fn, WordName, version As String

        ' Cleared first, so every return before success is recorded reports failure.
        succesful = False
        err = ""

    End Sub
    Public Shared Sub CheckWordVersion(ByRef err As String, ByRef version As String, ByRef WordName As String, ByRef supported As Boolean)
    End Sub

End Class
