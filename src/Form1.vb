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


    ''' <summary>
    ''' The report content, from ReportContent.txt: group|name|title|description per chapter, in
    ''' report order; a chapter is the L_CUCM_ routine of its name in AXL_Funcs.
    ''' </summary>
    Public Shared Chapters As String()()

    Public Shared Function ChapterPath(ByVal c As String()) As String
        Return "Content;" & c(0) & ";" & c(2)
    End Function

    ''' <summary>
    ''' Checks each node of the report-content tree that the settings hold.
    ''' </summary>
    Private Sub CheckTreeNodes(ByVal nodes As TreeNodeCollection)
        For Each nd As TreeNode In nodes
            nd.Checked = ConfigData.IsChecked(nd.FullPath)
            CheckTreeNodes(nd.Nodes)
        Next
    End Sub

    Private fn_config As String
    Private ConfigData As ConfigC
    Dim HtmlFile As CHTMLfile
    Dim ChmFile As CHM_file
    Public Sub B_CfgSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CfgSave.Click
        With ConfigData.data
            .AXLserver = T_IP.Text
            .AXLserverAdmin = T_User.Text
            .AXLserverPwd = T_password.Text
            .T_outputPath = T_OutputPath.Text
            .T_Report = T_Report.Text
            .T_Comment = T_Comment.Text
            .CB_Report_CSS = CB_Report_CSS.Text
            .CB_Format = CB_Format.SelectedIndex
            .CB_Report_SIDETOC = CB_Report_SIDETOC.Checked
            .CB_Descriptions = CB_Descriptions.Checked
            .CB_CreateCHM = CB_CreateCHM.Checked
            .CB_CreateWord = CB_CreateWord.Checked
            .CB_DeleteTempFiles = CB_DeleteTempFiles.Checked
            .CB_PI_ByModel = CB_PI_ByModel.Checked
            .CB_PI_RegisteredFirst = CB_PI_RegisteredFirst.Checked
            .CB_PI_Sort = CB_PI_Sort.SelectedIndex
        End With
        ConfigData.Save()
    End Sub
    Private Function CountOptionsSelected() As Integer
        Dim n As Integer = 0
        For Each c As String() In Chapters
            If ConfigData.IsChecked(ChapterPath(c)) Then n += 1
        Next
        Return n
    End Function
    Private Sub B_CfgCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CfgCancel.Click
        ConfigData.Load()
        LoadGUIfromConfigData()
    End Sub
    Public Sub LoadGUIfromConfigData()
        With ConfigData.data
            T_IP.Text = .AXLserver
            T_User.Text = .AXLserverAdmin
            T_password.Text = .AXLserverPwd
            T_OutputPath.Text = .T_outputPath
            T_Report.Text = .T_Report
            T_Comment.Text = .T_Comment
            LoadReportStyleCB(.CB_Report_CSS)
            CB_Format.SelectedIndex = .CB_Format
            CB_Report_SIDETOC.Checked = .CB_Report_SIDETOC
            CB_Descriptions.Checked = .CB_Descriptions
            CB_CreateCHM.Checked = .CB_CreateCHM
            CB_CreateWord.Checked = .CB_CreateWord
            CB_DeleteTempFiles.Checked = .CB_DeleteTempFiles
            CB_PI_ByModel.Checked = .CB_PI_ByModel
            CB_PI_RegisteredFirst.Checked = .CB_PI_RegisteredFirst
            CB_PI_Sort.SelectedIndex = .CB_PI_Sort
        End With
        ConfigData.InitializeHashtable()
        CheckTreeNodes(FormReportContent.TV_Content.Nodes)
    End Sub
    Public Sub LoadReportStyleCB(ByRef filename As String)
        CB_Report_CSS.Items.Clear()
        For Each css As String In Directory.GetFiles(Path.Combine(My.Application.Info.DirectoryPath, "styles"), "*.css")
            CB_Report_CSS.Items.Add(Path.GetFileName(css))
        Next
        CB_Report_CSS.SelectedIndex = Math.Max(CB_Report_CSS.Items.IndexOf("" & filename), 0)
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
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & sURL & """")
        Else
            Process.Start(sURL)
        End If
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
        lasttab = TabControl1.SelectedIndex
    End Sub

    Private Sub B_Generate_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate_Test.Click

    End Sub
    Private Sub T_IP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_IP.LostFocus
        If Not IsIpAddressValid(T_IP.Text) Then
            MsgBox("The server address '" & T_IP.Text & "' is not a valid IPv4 address.", MsgBoxStyle.Exclamation)
        End If
    End Sub
    Public Function IsIpAddressValid(ByVal Address As String) As Boolean
        Return AXL_Funcs.IsIpAddressValid(Address)
    End Function
    Private Sub B_Test_AXL_Funcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Test_AXL_Funcs.Click
        Dim ip As String = T_IP.Text, user As String = T_User.Text, pswd As String = T_password.Text
        Dim t As New Threading.Thread(Sub()
                                          Dim err As String = "", msg As String = "", version As String = ""
                                          Dim passed As Boolean
                                          LogMe("Testing the connection to " & ip & " ...")
                                          AXL_Init(ip, user, pswd)
                                          TestCCMVersion(err, msg, version, passed)
                                          LogMe(msg)
                                      End Sub)
        t.IsBackground = True
        t.Start()
    End Sub
    Private Sub B_Dir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Dir.Click
        FolderBrowserDialog1.SelectedPath = T_OutputPath.Text
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then T_OutputPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CancelGenerate = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MainWindow = Me
        CsoapStats.L_TxRxMsgs = SOAP_TxRxMsgs
        CsoapStats.L_RxRxBytes = SOAP_TxRxBytes
        Chapters = (From l In File.ReadAllLines(Path.Combine(My.Application.Info.DirectoryPath, "ReportContent.txt")) Where l.Trim <> "" Select l.Split("|"c)).ToArray()
        Dim paths As New List(Of String)({"Content"})
        For Each c As String() In Chapters
            If Not paths.Contains("Content;" & c(0)) Then paths.Add("Content;" & c(0))
            paths.Add(ChapterPath(c))
        Next
        FormReportContent.LoadTree(paths.ToArray())
        fn_config = Path.Combine(My.Application.Info.DirectoryPath, "ReportTool.cfg")
        ConfigData = New ConfigC(fn_config)
        ConfigData.Load()
        If ConfigData.data.tree Is Nothing Then
            ConfigData.data.tree = paths.ToArray()
            ConfigData.data.N_Objects = paths.Count
        End If
        LoadGUIfromConfigData()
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
        OpenBrowser(T_OutputPath.Text)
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
        FormReportContent.ShowDialog()
        ' The dialog's buttons only hide it; under Mono that leaves this window disabled.
        Enabled = True
        FormReportContent.GetTree(ConfigData.data.tree, ConfigData.data.N_Objects)
        ConfigData.InitializeHashtable()
    End Sub
    ''' <summary>
    ''' settings is ByRef, so the method may replace the caller's object, not only change its
    ''' fields.
    ''' </summary>
    Public Sub GetSettings(ByVal obj As String, ByRef settings As CobjSettings)
        If settings Is Nothing Then settings = New CobjSettings
        settings.checked = ConfigData.IsChecked(obj)
    End Sub
    Public Sub AddChapterToDocuments(ByVal title As String, ByVal level As Integer, ByVal html As String, Optional ByVal NoDescription As Boolean = False)

    End Sub
    Public Sub AddHeaderToDocuments(ByVal title As String, ByVal level As Integer)

    End Sub

#End Region

End Class
