Module AXL_CUPS_Funcs

    '###########################################################################################################################################
    Public Sub L_CUPS_SysInfo_Test(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

End Module
