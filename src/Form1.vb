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

    ''' <summary>
    ''' The window that the UI thread shows (set in Form1_Load). The set_*_delegate methods are
    ''' Shared and reach it from any thread, never a thread's own default instance.
    ''' </summary>
    Private Shared MainWindow As Form1

    Private Shared Sub OnMainWindow(ByVal work As MethodInvoker)
        Dim f As Form1 = MainWindow
        If f Is Nothing OrElse f.IsDisposed OrElse Not f.IsHandleCreated Then Exit Sub
        If f.InvokeRequired Then
            f.BeginInvoke(work)
        Else
            work()
        End If
    End Sub
    Public Shared Sub set_Logging_Text_delegate(ByVal text As String)
        OnMainWindow(Sub() MainWindow.RTB_Logging.AppendText(text))
    End Sub
    Private Shared Sub SetSteps(ByVal pb As ProgressBar, ByVal maxSteps As Integer, ByVal reset As Boolean)
        pb.Maximum = Math.Max(maxSteps, 1)
        If reset Then pb.Value = 0
    End Sub
    Private Shared Sub StepText(ByVal pb As ProgressBar, ByVal l As Label, ByVal text As String, ByVal progress As Integer)
        l.Text = text
        pb.Value = Math.Min(pb.Maximum, pb.Value + progress)
    End Sub
    Public Shared Sub set_Detail_Steps_delegate(ByVal maxSteps As Integer, ByVal reset As Boolean)
        OnMainWindow(Sub() SetSteps(MainWindow.PB_Detail, maxSteps, reset))
    End Sub
    Public Shared Sub set_Detail_Steps_Text_delegate(ByVal text As String, ByVal progress As Integer)
        OnMainWindow(Sub() StepText(MainWindow.PB_Detail, MainWindow.L_Detail, text, progress))
    End Sub
    Public Shared Sub set_Total_Steps_delegate(ByVal maxSteps As Integer, ByVal reset As Boolean)
        OnMainWindow(Sub() SetSteps(MainWindow.PB_Total, maxSteps, reset))
    End Sub
    Public Shared Sub set_Total_Steps_Text_delegate(ByVal text As String, ByVal progress As Integer)
        OnMainWindow(Sub() StepText(MainWindow.PB_Total, MainWindow.L_Total, text, progress))
    End Sub

#Region "form code"


    Private fn_config As String
    Private ConfigData As ConfigC
    Dim HtmlFile As CHTMLfile
    Dim ChmFile As CHM_file
    Public Sub B_CfgSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CfgSave.Click


    End Sub
    Private Function CountOptionsSelected() As Integer

        Return 0

    End Function
    Private Sub B_CfgCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CfgCancel.Click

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

    Private Sub B_Generate_CUCM_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate_CUCM_Report.Click

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub OpenBrowser(ByVal sURL As String)

    End Sub
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
    Private Sub LinkLabelGetLicense_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelGetLicense.LinkClicked

    End Sub

    Private Sub LinkLabelEULA_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEULA.LinkClicked

    End Sub
    Private Sub B_ImportLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ImportLicense.Click

    End Sub
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

    End Sub

    Private Sub B_Generate_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate_Test.Click

    End Sub
    Private Sub T_IP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_IP.LostFocus


    End Sub
    Public Function IsIpAddressValid(ByVal Address As String) As Boolean
        Return True

    End Function
    Private Sub B_Test_AXL_Funcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Test_AXL_Funcs.Click

    End Sub
    Private Sub B_Dir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Dir.Click


    End Sub
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing


    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainWindow = Me

    End Sub

    Private Sub B_Generate_Inventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate_Inventory.Click


    End Sub

    ''' <summary>
    ''' This Handles clause binds to the WithEvents field LinkLabelReportTool in the designer file;
    ''' renaming that control means renaming it here too.
    ''' </summary>
    Private Sub LinkLabelReportTool_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelReportTool.LinkClicked

    End Sub

    Private Sub B_DirOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_DirOpen.Click

    End Sub

    Private Sub LinkLabel_ViewReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_ViewReport.LinkClicked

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

    Private Sub B_Show_ReportContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Show_ReportContents.Click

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
