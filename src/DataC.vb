' Holds the tool's saved settings in one binary-serializable object: the server login, output
' path, report title and comment, style sheet, format, and the report-option check boxes. ToString
' renders all of them as text for inspection.
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports ReportTool.Cisco_AXL


#Region "Class to Store the configuration and for loading and seting this data and initialize the TreeView"

<Serializable()> Public Class DataC
    Public AXLserver, AXLserverAdmin, AXLserverPwd As String
    Public T_outputPath As String
    Public N_Objects As Integer
    Public tree() As String
    Public T_Report, T_Comment As String
    Public CB_Report_CSS As String
    Public CB_Format As Integer
    Public CB_Report_SIDETOC As Boolean
    Public CB_Descriptions As Boolean
    Public CB_CreateCHM As Boolean
    Public CB_CreateWord As Boolean
    Public CB_DeleteTempFiles As Boolean

    Public CB_PI_ByModel As Boolean
    Public CB_PI_RegisteredFirst As Boolean
    Public CB_PI_Sort As Integer
    ''' <summary>
    ''' Excluded from binary serialization, so after loading it is False whatever it held when
    ''' saved.
    ''' </summary>
    <NonSerialized()> _
    Public Loading As Boolean

    Public Sub Show()
        Dim s As String = ToString()
    End Sub
    Public Overrides Function ToString() As String
        Dim s As String

        ' One label and value per line, joined with CR LF, with no break after the last line.
        ' Boolean fields print as True or False through string concatenation.
        s = "DataC: AXL Server=" & AXLserver & vbCrLf _
        & " AXL Server Admin=" & AXLserverAdmin & vbCrLf _
        & " AXL Server Pwd=" & AXLserverPwd & vbCrLf
        s &= " Output path=" & T_outputPath & vbCrLf _
        & " Object tree nodes=" & N_Objects & vbCrLf _
        & " Report=" & T_Report & vbCrLf _
        & " Comment=" & T_Comment & vbCrLf _
        & " Report_CSS index=" & CB_Report_CSS & vbCrLf _
        & " Format index=" & CB_Format & vbCrLf _
        & " Report_SIDETOC index=" & CB_Report_SIDETOC & vbCrLf _
        & " Descriptions=" & CB_Descriptions & vbCrLf _
        & " Create CHM=" & CB_CreateCHM & vbCrLf _
        & " Create WORD=" & CB_CreateWord & vbCrLf _
        & " Delete temp files=" & CB_DeleteTempFiles & vbCrLf _
        & " Phone Info by Model=" & CB_PI_ByModel & vbCrLf _
        & " Phone Info Registered First=" & CB_PI_RegisteredFirst & vbCrLf _
        & " Phone Info sort=" & CB_PI_Sort

        Return s

    End Function



End Class

#End Region
