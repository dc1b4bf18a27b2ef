Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports ReportTool.CUCMDBLib
Imports Microsoft.Win32
''' <summary>
''' The Inherits clause and every control field come from the Partial declaration in
''' Form1.Designer.vb; both parts build one class, so a member name may not be declared in both
''' files.
''' </summary>
Public Class Form1


    Public Const version As String = "6.0.1"
    Public Const ReleaseDate As String = "18 July 2008"

    Dim lasttab As Integer
    ''' <summary>
    ''' Shared, so there is one flag for every Form1 instance, and other code can read or set it
    ''' without holding a reference to the form.
    ''' </summary>
    Public Shared CancelGenerate As Boolean = False

#Region "form code"


    Private fn_config As String
    Private ConfigData As ConfigC
    Dim HtmlFile As CHTMLfile
    Dim ChmFile As CHM_file
    Public Sub B_CfgSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Function CountOptionsSelected() As Integer

        Return 0

    End Function
    Private Sub B_CfgCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Public Sub LoadGUIfromConfigData()

    End Sub
    Public Sub LoadReportStyleCB(ByRef filename As String)

    End Sub
    Public Sub DisplayLicenseStatus()

    End Sub
    ''' <summary>
    ''' All three parameters are ByRef, so the method can assign new values to the caller's
    ''' variables; pass variables, not literals, to get results back.
    ''' </summary>
    Public Sub Get_License_Details(ByRef IP As String, ByRef Version As String, ByRef err As String)

    End Sub

    Private Sub B_Generate_CUCM_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub OpenBrowser(ByVal sURL As String)

    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub LinkLabelGetLicense_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub LinkLabelEULA_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub B_ImportLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub B_Generate_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub T_IP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Public Function IsIpAddressValid(ByVal Address As String) As Boolean
        Return True

    End Function
    Private Sub B_Test_AXL_Funcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub B_Dir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub B_Generate_Inventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' This Handles clause binds to the WithEvents field LinkLabelReportTool in the designer file;
    ''' renaming that control means renaming it here too.
    ''' </summary>
    Private Sub LinkLabelReportTool_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelReportTool.LinkClicked

    End Sub

    Private Sub B_DirOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub LinkLabel_ViewReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    ''' <summary>
    ''' This binding depends on the WithEvents name LinkLabel_ReleaseNotes, the same as the handler
    ''' above.
    ''' </summary>
    Private Sub LinkLabel_ReleaseNotes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_ReleaseNotes.LinkClicked

    End Sub
    Private Sub LinkLabel_Datasheet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Datasheet.LinkClicked

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub B_Show_ReportContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' settings is ByRef, so the method may replace the caller's object, not only change its
    ''' fields.
    ''' </summary>
    Public Sub GetSettings(ByVal obj As String, ByRef settings As CobjSettings)

    End Sub
    Public Sub AddChapterToDocuments(ByVal title As String, ByVal level As Integer, ByVal html As String, Optional ByVal NoDescription As Boolean = False)

    End Sub
    Public Sub AddHeaderToDocuments(ByVal title As String, ByVal level As Integer)

    End Sub

#End Region

End Class
