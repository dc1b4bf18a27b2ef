''' <summary>
''' Turns raw values from AXL SQL results into HTML table text, and AXL_Funcs.FormatValue picks one
''' of these by name for each column. Flags arrive as "t" or "f", and anything else falls back to
''' plain escaping. Apart from GetTag, every function returns escaped text or a fixed word.
''' </summary>
Module AXL_Funcs_Helper

    Public Function S(ByVal str As String) As String
        If str Is Nothing Then Return ""
        Return System.Net.WebUtility.HtmlEncode(str)
    End Function

    Public Function NONE(ByVal str As String) As String
        ' Whitespace-only counts as empty. The result is already encoded, so passing it through S
        ' again would show the entities as text.
        If str Is Nothing OrElse str.Trim = "" Then Return "&lt; None &gt;"
        Return S(str)
    End Function
    '#############################################################################################
    Public Function NoneUnlimited(ByVal str As String) As String
        If str = "0" Then Return "Unlimited"
        Return NONE(str)
    End Function

    Public Function TF(ByVal str As String) As String
        Select Case str
            Case "t" : Return "True"
            Case "f" : Return "False"
        End Select
        Return S(str)
    End Function
    '############################# YES OR NO ########################################################
    Public Function YN(ByVal str As String) As String
        Select Case str
            Case "t" : Return "Yes"
            Case "f" : Return "No"
        End Select
        Return S(str)
    End Function

    Public Function TB(ByVal str As String) As String
        ' Any value other than "t", Nothing included, gives an empty cell.
        Return TB(str = "t")
    End Function

    Public Function TB(ByVal val As Boolean) As String
        If val Then Return "X"
        Return ""
    End Function

    Public Function BoolEnabled(ByRef Boolstring As String) As String
        Select Case Boolstring
            Case "t" : Return "Enabled"
            Case "f" : Return "Disabled"
        End Select
        Return S(Boolstring)
    End Function

    Public Function GetTag(ByVal str As String, ByVal tagName As String) As String
        ' The match is non-greedy and Singleline: the first <tag>…</tag> pair, across line breaks,
        ' so "<a>1</a><a>2</a>" with "a" gives "1". tagName goes into the pattern unescaped.
        Dim m As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(str, "<" & tagName & ">(.*?)</" & tagName & ">", Text.RegularExpressions.RegexOptions.Singleline)
        If m.Success Then Return m.Groups(1).Value
        Return ""
    End Function
End Module
