' Stands in for Word's automation object "Word.Application" (what CreateObject("Word.Application")
' gives CWord): only the members CWord calls, working on files. A document is the text of the file it
' was made from; InsertFile puts a file's text at the selection; SaveAs writes the text.

<ProgId("Word.Application")>
Public Class Application
    Public ReadOnly Property Name As String = "Word stand-in"
    Public ReadOnly Property Version As String = "12.0"
    Public Property Visible As Boolean
    Public Property ScreenUpdating As Boolean = True
    Public ReadOnly Property Documents As New Documents
    Public ReadOnly Property Selection As Selection
        Get
            Return Documents.Active.Selection
        End Get
    End Property
    Public Sub Quit(Optional ByVal SaveChanges As Object = Nothing)
        Documents.Clear()
    End Sub
End Class

Public Class Documents
    Inherits List(Of Document)
    Public Active As Document
    Public Function Add(ByVal Template As String) As Document
        Active = New Document(File.ReadAllText(Template))
        MyBase.Add(Active)
        Return Active
    End Function
    Public Function Open(ByVal FileName As String) As Document
        Active = New Document(File.ReadAllText(FileName))
        MyBase.Add(Active)
        Return Active
    End Function
End Class

Public Class Document
    Public Text As StringBuilder
    Public ReadOnly Selection As New Selection(Me)
    Public Sub New(ByVal text As String)
        Me.Text = New StringBuilder(text)
    End Sub
    Public Sub SaveAs(ByVal FileName As String)
        File.WriteAllText(FileName, Text.ToString)
    End Sub
    Public Sub Close()
    End Sub
End Class

Public Class Selection
    Private ReadOnly doc As Document
    Private start As Integer
    Public Sub New(ByVal doc As Document)
        Me.doc = doc
    End Sub
    Public Sub InsertFile(ByVal FileName As String)
        Dim t As String = File.ReadAllText(FileName)
        doc.Text.Insert(start, t)
        start += t.Length
    End Sub
End Class
