''' <summary>
''' Reads the Unified CM version through AXL and, only if that worked, the names of the non-system
''' process nodes joined with "&lt;br&gt;". Either failure turns the chapter into strErrorOccuredC;
''' otherwise it is a two-row System Information table.
''' </summary>
Module AXL_CUPS_Funcs

    '###########################################################################################################################################
    Public Sub L_CUPS_SysInfo_Test(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        Dim version As String = "", nodes As String = ""
        GetCCMVersion(err, version)
        If err = "" Then GetSqlcmdList("select name from processnode where systemnode = 'f' order by name", "name", nodes, err)
        If err <> "" Then
            HTMLstr = strErrorOccuredC
            Exit Sub
        End If
        HTMLstr = ArrTable(New String(,) {{"Unified CM version", S(version)}, {"Nodes", nodes}}, "System Information", {"Item", "Value"}, {"S", ""})
    End Sub

End Module
