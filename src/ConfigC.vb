Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports ReportTool.Cisco_AXL


Public Class ConfigC

    Public data As New DataC
    Public filename As String

    ''' <summary>
    ''' Lookup of the entries of data.tree, built on the first IsChecked and rebuilt after each Load
    ''' or Save clears Hinitialised.
    ''' </summary>
    Private H As Hashtable
    Private Hinitialised As Boolean

    Sub New(ByVal filename As String)
        Me.filename = filename
    End Sub

    Public Sub Load()
        ' A missing file leaves data and the lookup as they were.
        If File.Exists(filename) = True Then
            Dim fs As New FileStream(filename, FileMode.Open, FileAccess.Read)
            Try
                data = CType(New BinaryFormatter().Deserialize(fs), DataC)
            Finally
                fs.Close()
            End Try
            Hinitialised = False
        End If
    End Sub
    Public Sub Save()
        ' FileMode.Create replaces an existing file.
        Dim fs As New FileStream(filename, FileMode.Create, FileAccess.Write)
        Try
            Call New BinaryFormatter().Serialize(fs, data)
        Finally
            fs.Close()
        End Try
        Hinitialised = False
    End Sub

    Public Function IsChecked(ByVal obj As String) As Boolean
        If Hinitialised = False Then InitializeHashtable()
        ' True only for a string that was in data.tree when H was last built. The CobjSettings
        ' values are not read here.
        Return H.ContainsKey(obj)
    End Function

    ''' <summary>
    ''' tree must not be Nothing and its entries must be unique, because Hashtable.Add throws on
    ''' a duplicate key.
    ''' </summary>
    Public Sub InitializeHashtable()
        H = New Hashtable
        For Each s As String In data.tree
            H.Add(s, New CobjSettings)

        Next
        ' Set only after every entry is added, so a duplicate that throws leaves this False and
        ' the next IsChecked rebuilds from scratch.
        Hinitialised = True
    End Sub

End Class


Friend Module DLLcalls
End Module
