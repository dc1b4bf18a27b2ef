Module AXL_Funcs_Helper

    Public Function S(ByVal str As String) As String
        Return ""
    End Function

    Public Function NONE(ByVal str As String) As String
        Return ""
    End Function
    '#############################################################################################
    Public Function NoneUnlimited(ByVal str As String) As String
        Return ""
    End Function

    Public Function TF(ByVal str As String) As String
        Return ""
    End Function
    '############################# YES OR NO ########################################################
    Public Function YN(ByVal str As String) As String
        Return ""
    End Function

    Public Function TB(ByVal str As String) As String
        Return ""
    End Function

    Public Function TB(ByVal val As Boolean) As String
        Return ""
    End Function

    Public Function BoolEnabled(ByRef Boolstring As String) As String
        Return ""
    End Function

    Public Function GetTag(ByVal str As String, ByVal tagName As String) As String
        Return ""
    End Function
End Module
