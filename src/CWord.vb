Imports System.Xml.Serialization

Public Class CWord
    Public Shared Sub Display(ByVal filename As String)
        Try
            Dim word As Object = CreateObject("Word.Application")
            word.Documents.Open(Path.GetFullPath(filename))
            word.Visible = True
        Catch ex As Exception
            CLogger.Exc("Display " & filename, ex)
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
        WordName = "Word"
        version = ""
        Dim word As Object = Nothing
        Try
            ' Word resolves names against its own folder, so it gets full paths.
            fn = Path.GetFullPath(fnOut)
            word = CreateObject("Word.Application")
            WordName = word.Name
            version = word.Version
            word.Visible = False
            ' Deferred, Word does not lay out the screen while the body goes in.
            word.ScreenUpdating = Not DeferWordFormatting
            Dim doc As Object = word.Documents.Add(Path.GetFullPath(fnTemplate))
            word.Selection.InsertFile(Path.GetFullPath(fnBody))
            doc.SaveAs(fn)
            doc.Close()
            succesful = File.Exists(fn)
        Catch ex As Exception
            err = ex.Message
        Finally
            ' 0: close without saving what is still open.
            If word IsNot Nothing Then word.Quit(0)
        End Try
        If err <> "" Then LogMe(WordName & " " & version & " made no Word document: " & err)
    End Sub
    ''' <summary>
    ''' Word's version and name through its automation object; err is set when there is none.
    ''' Supported from version 9 (Word 2000), the first that reads HTML as its own format.
    ''' </summary>
    Public Shared Sub CheckWordVersion(ByRef err As String, ByRef version As String, ByRef WordName As String, ByRef supported As Boolean)
        supported = False
        Try
            Dim word As Object = CreateObject("Word.Application")
            version = word.Version
            WordName = word.Name
            word.Quit(0)
            supported = Val(version) >= 9
        Catch ex As Exception
            err = ex.Message
        End Try
    End Sub

End Class
