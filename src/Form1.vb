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


    ''' <summary>
    ''' Only the version label set in Form1_Load reads this constant. The locals and parameters
    ''' named version in DisplayLicenseStatus, Connect, GenerateReport, GenerateInventory and the
    ''' connection-test thread shadow it.
    ''' </summary>
    Public Const version As String = "6.0.1"
    Public Const ReleaseDate As String = "18 July 2008"

    ''' <summary>
    ''' Holds the index of the tab selected last; TabControl1_SelectedIndexChanged keeps it current.
    ''' </summary>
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

    ''' <summary>
    ''' Runs work on the UI thread that owns MainWindow. BeginInvoke queues it and returns at once,
    ''' so a worker never waits for the screen, and the lambda's captured arguments are applied
    ''' later. Work is silently dropped before Form1_Load has set MainWindow, and after the window
    ''' is disposed or has no handle, so progress calls made then have no effect.
    ''' </summary>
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
        ' Each call is queued to the UI thread's message loop, so texts appended from one thread
        ' appear in the order they were sent.
        OnMainWindow(Sub() MainWindow.RTB_Logging.AppendText(text))
    End Sub
    Private Shared Sub SetSteps(ByVal pb As ProgressBar, ByVal maxSteps As Integer, ByVal reset As Boolean)
        ' The floor of 1 lets a count of zero or less (for example, no chapter checked) still give
        ' a usable bar. Without reset, the bar keeps its current Value.
        pb.Maximum = Math.Max(maxSteps, 1)
        If reset Then pb.Value = 0
    End Sub
    Private Shared Sub StepText(ByVal pb As ProgressBar, ByVal l As Label, ByVal text As String, ByVal progress As Integer)
        l.Text = text
        ' The sum is clamped to Maximum, so extra steps leave a full bar instead of throwing. For
        ' example, with Maximum 3, Value 3 and progress 1, Value stays 3.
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
        ' Uses the title c(2), not the routine name c(1). For example, "Devices|Phones|Phone
        ' List|…" gives "Content;Devices;Phone List". Form1_Load builds the tree from these same
        ' strings, and IsChecked is queried with them, so two chapters with the same group and
        ' title share one check state.
        Return "Content;" & c(0) & ";" & c(2)
    End Function

    ''' <summary>
    ''' Checks each node of the report-content tree that the settings hold.
    ''' </summary>
    Private Sub CheckTreeNodes(ByVal nodes As TreeNodeCollection)
        For Each nd As TreeNode In nodes
            ' Every node is set, not only the ones held, so nodes missing from the settings are
            ' unchecked. The recursion reaches group nodes and the root as well as chapters.
            nd.Checked = ConfigData.IsChecked(nd.FullPath)
            CheckTreeNodes(nd.Nodes)
        Next
    End Sub

    ''' <summary>
    ''' Full path of ReportTool.cfg beside the program, set in Form1_Load before ConfigData is built
    ''' from it.
    ''' </summary>
    Private fn_config As String
    Private ConfigData As ConfigC
    ''' <summary>
    ''' HtmlFile, ChmFile and WordFile are set by the worker-thread jobs and filled through
    ''' AddChapterToDocuments and AddHeaderToDocuments. ChmFile and WordFile stay Nothing unless
    ''' their option is chosen.
    ''' </summary>
    Dim HtmlFile As CHTMLfile
    Dim ChmFile As CHM_file
    ''' <summary>
    ''' The report body that the Word document is made from, in the temporary folder.
    ''' </summary>
    Dim WordFile As CHTMLfile
    ''' <summary>
    ''' Whether a supported Word was found at start.
    ''' </summary>
    Private WordSupported As Boolean
    ''' <summary>
    ''' File of the last report written, opened by LinkLabel_ViewReport.
    ''' </summary>
    Private ReportFile As String
    ''' <summary>
    ''' Whether LDAP synchronization is enabled, as the LDAP System chapter tells; the LDAP
    ''' Directory chapter follows it.
    ''' </summary>
    Private SyncEnabled As Boolean

    ''' <summary>
    ''' Takes every control of the Config tab into ConfigData.data.
    ''' </summary>
    Private Sub GUItoConfigData()
        ' Writes into the same object that the worker jobs read as d, so StartReport calls this
        ' first and a job runs with what is on screen even when it is unsaved.
        With ConfigData.data
            .AXLserver = T_IP.Text
            .AXLserverAdmin = T_User.Text
            .AXLserverPwd = T_password.Text
            .T_outputPath = T_OutputPath.Text
            .T_Report = T_Report.Text
            .T_Comment = T_Comment.Text
            .CB_Report_CSS = CB_Report_CSS.Text
            ' SelectedIndex is stored as is, including -1 when nothing is selected, and
            ' LoadGUIfromConfigData writes it straight back.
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
    End Sub
    Public Sub B_CfgSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CfgSave.Click
        ' Save stores the screen values; B_CfgCancel instead rereads the file and throws away
        ' unsaved edits.
        GUItoConfigData()
        ConfigData.Save()
    End Sub
    Private Function CountOptionsSelected() As Integer
        ' Gives the total step count for a full report. For example, with five chapters of which
        ' three are checked, the result is 3. A checked LDAPDirectory chapter counts even when it
        ' is only written as a placeholder, because GenerateReport steps for it before choosing.
        Dim n As Integer = 0
        For Each c As String() In Chapters
            If ConfigData.IsChecked(ChapterPath(c)) Then n += 1
        Next
        Return n
    End Function
    Private Sub B_CfgCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CfgCancel.Click
        ' Load rereads the file first, so the controls and tree checks below show the saved state.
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
            ' Word stays unchecked when no supported Word was found, whatever the file says. The
            ' next GUItoConfigData then stores False.
            CB_CreateWord.Checked = .CB_CreateWord AndAlso WordSupported
            CB_DeleteTempFiles.Checked = .CB_DeleteTempFiles
            CB_PI_ByModel.Checked = .CB_PI_ByModel
            CB_PI_RegisteredFirst.Checked = .CB_PI_RegisteredFirst
            CB_PI_Sort.SelectedIndex = .CB_PI_Sort
        End With
        ' Runs before CheckTreeNodes, which calls IsChecked for every node of the content tree.
        ConfigData.InitializeHashtable()
        CheckTreeNodes(FormReportContent.TV_Content.Nodes)
    End Sub
    Public Sub LoadReportStyleCB(ByRef filename As String)
        CB_Report_CSS.Items.Clear()
        ' Lists the .css files of the styles folder by file name only, the same form CssFile later
        ' combines with the folder.
        For Each css As String In Directory.GetFiles(Path.Combine(My.Application.Info.DirectoryPath, "styles"), "*.css")
            CB_Report_CSS.Items.Add(Path.GetFileName(css))
        Next
        ' "" & filename turns Nothing into "". A name that is not in the list gives IndexOf -1, so
        ' the first style is selected.
        CB_Report_CSS.SelectedIndex = Math.Max(CB_Report_CSS.Items.IndexOf("" & filename), 0)
    End Sub
    Public Sub DisplayLicenseStatus()
        If License.Licensed Then
            ' These locals are filled ByRef by Get_License_Details; err stays "" when the licence
            ' names a server.
            Dim ip As String = "", version As String = "", err As String = ""
            Get_License_Details(ip, version, err)
            L_License.Text = "Licensed"
            L_License_Register.Text = "For the server " & ip & ", version " & version & " " & err
        Else
            L_License.Text = "Not licensed"
            ' The row limit shown is CTable.UnlicensedRowsC, the same constant the tables use.
            L_License_Register.Text = "Without a licence the report tables and the inventory show their first " & CTable.UnlicensedRowsC & " rows only."
        End If
        T_HID.Text = License.HardwareID
    End Sub
    ''' <summary>
    ''' All three parameters are ByRef, so the method can assign new values to the caller's
    ''' variables; pass variables, not literals, to get results back.
    ''' </summary>
    Public Sub Get_License_Details(ByRef IP As String, ByRef Version As String, ByRef err As String)
        ' Both keys must be present. Otherwise IP and Version keep the caller's values, so
        ' DisplayLicenseStatus shows empty server and version fields followed by the error text.
        If License.KeyValueList.ContainsKey("IP") AndAlso License.KeyValueList.ContainsKey("Version") Then
            IP = License.KeyValueList("IP")
            Version = License.KeyValueList("Version")
        Else
            err = "The licence names no server."
        End If
    End Sub

    Private Sub B_Generate_CUCM_Report_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate_CUCM_Report.Click
        ' GenerateReport(False) writes the full report; B_Generate_Test passes True instead.
        StartReport(Sub() GenerateReport(False))
    End Sub
    Private Sub B_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Cancel.Click
        ' The jobs check this flag only between chapters or phones, so the chapter or phone being
        ' read when Cancel is pressed still finishes.
        CancelGenerate = True
    End Sub

    ''' <summary>
    ''' Checks the settings, then writes the report (or, with test, the short test report) on a
    ''' worker thread.
    ''' </summary>
    Private Sub StartReport(ByVal job As Threading.ThreadStart)
        ' Validation runs on the UI thread and logs its reason; either failure returns before the
        ' log is cleared or any thread is started.
        GUItoConfigData()
        If Not IsIpAddressValid(ConfigData.data.AXLserver) Then
            LogMe("No valid server address on the Config tab: nothing was generated.")
            Exit Sub
        End If
        If ConfigData.data.T_outputPath = "" OrElse Not Directory.Exists(ConfigData.data.T_outputPath) Then
            LogMe("The output folder '" & ConfigData.data.T_outputPath & "' does not exist: nothing was generated.")
            Exit Sub
        End If
        LogClear()
        CsoapStats.DeleteCounters()
        LinkLabel_ViewReport.Enabled = False
        ' The flag is reset just before the thread starts, so a Cancel pressed while idle, or left
        ' over from the last job, does not stop the new one.
        CancelGenerate = False
        Dim t As New Threading.Thread(job)
        ' A background thread does not keep the process alive when the window closes.
        t.IsBackground = True
        t.Start()
    End Sub

    ''' <summary>
    ''' The start of every job on the worker thread: AXL_Init with the settings and the connection
    ''' test, in the log; False when the job can't go on.
    ''' </summary>
    Private Function Connect(ByVal d As DataC, ByRef version As String) As Boolean
        Dim err As String = "", msg As String = ""
        Dim passed As Boolean
        ' AXL_Init must come before TestCCMVersion, which fills msg, version and passed ByRef.
        ' version goes back to the caller for the document headers.
        AXL_Init(d.AXLserver, d.AXLserverAdmin, d.AXLserverPwd)
        TestCCMVersion(err, msg, version, passed)
        LogMe(msg)
        If Not passed Then LogMe("Nothing was generated.")
        Return passed
    End Function

    ''' <summary>
    ''' The style sheet chosen on the Config tab, in the styles folder beside the program.
    ''' </summary>
    Private Shared Function CssFile(ByVal d As DataC) As String
        ' A Nothing style name becomes "", which yields the styles folder path itself.
        Return Path.Combine(My.Application.Info.DirectoryPath, "styles", "" & d.CB_Report_CSS)
    End Function

    ''' <summary>
    ''' The end of a job that wrote HtmlFile: the log names it and LinkLabel_ViewReport opens it.
    ''' </summary>
    Private Sub ReportWritten()
        ' This runs on the worker thread. The link is enabled through OnMainWindow because the
        ' control belongs to the UI thread, and ReportFile is read later by the link's click
        ' handler.
        ReportFile = HtmlFile.filename
        LogMe("Report written: " & ReportFile)
        OnMainWindow(Sub() MainWindow.LinkLabel_ViewReport.Enabled = True)
    End Sub

    Private Sub GenerateReport(ByVal test As Boolean)
        Dim d As DataC = ConfigData.data
        Dim version As String = ""
        Try
            CLogger.Info(ShowSystemInfo())
            If Not Connect(d, version) Then Exit Sub
            ' Set on every job, so a licence imported since the last run applies to the tables.
            CTable.licensed = License.Licensed
            ' Reset on every job. A chapter routine whose last parameter is Boolean overwrites it
            ' in RunChapter, so the LDAP System chapter must come before LDAPDirectory in
            ' ReportContent.txt to take effect.
            SyncEnabled = True
            Dim css As String = CssFile(d)
            HtmlFile = New CHTMLfile(d.T_outputPath, d.T_Report, d.T_Comment, d.AXLserver, version, css, d.CB_Report_SIDETOC)
            ' Named after the report, for example …\Report1.html gives a folder Report1 in the
            ' user's temporary folder. It is created only when a CHM or Word document needs it.
            Dim tempPath As String = Path.Combine(Path.GetTempPath(), Path.GetFileNameWithoutExtension(HtmlFile.filename))
            If d.CB_CreateCHM OrElse d.CB_CreateWord Then Directory.CreateDirectory(tempPath)
            ' Cleared on every job, so documents from a previous run get no chapters.
            ChmFile = Nothing
            WordFile = Nothing
            If d.CB_CreateCHM Then ChmFile = New CHM_file(tempPath, Path.ChangeExtension(HtmlFile.filename, ".chm"), d.T_Report, css)
            If d.CB_CreateWord Then WordFile = New CHTMLfile(tempPath, d.T_Report, d.T_Comment, d.AXLserver, version, css, False)
            If test Then
                SetTotalSteps(1)
                IncTotalSteps("System Information")
                AddHeaderToDocuments("Test", 1)
                RunChapter(GetType(AXL_CUPS_Funcs).GetMethod("L_CUPS_SysInfo_Test"), "System Information", New CobjSettings)
            Else
                SetTotalSteps(CountOptionsSelected())
                ' Distinct keeps the order in which groups first appear, and each group gathers
                ' all its chapters even when they are spread through the file. For example, groups
                ' A, B, A in the file give both A chapters and then B.
                For Each group As String In Chapters.Select(Function(c) c(0)).Distinct().ToArray()
                    Dim headerWritten As Boolean = False
                    For Each c As String() In Chapters.Where(Function(x) x(0) = group)
                        Dim settings As CobjSettings = Nothing
                        GetSettings(ChapterPath(c), settings)
                        ' Unchecked chapters are skipped before the cancel test, so a cancel is
                        ' noticed at the next checked chapter.
                        If Not settings.checked Then Continue For
                        If CancelGenerate Then
                            LogMe("Cancelled: the report holds the chapters written so far.")
                            ' This leaves only the inner loop; the test after it leaves the outer
                            ' loop. The report is still saved below with what was written so far.
                            Exit For
                        End If
                        ' A group with no checked chapter gets no header at all.
                        If Not headerWritten Then AddHeaderToDocuments(group, 1)
                        headerWritten = True
                        IncTotalSteps(c(2))
                        If c(1) = "LDAPDirectory" AndAlso Not SyncEnabled Then
                            AddChapterToDocuments(c(2), 2, "<div class=""norecords"">LDAP synchronization is not enabled</div>")
                        Else
                            ' GetMethod returns Nothing when there is no public L_CUCM_ routine of
                            ' that name. RunChapter then fails and the whole job ends in the Catch
                            ' below.
                            RunChapter(GetType(AXL_Funcs).GetMethod("L_CUCM_" & c(1)), c(2), settings)
                        End If
                    Next
                    If CancelGenerate Then Exit For
                Next
            End If
            HtmlFile.Save()
            If ChmFile IsNot Nothing Then
                ' An empty string means the compile succeeded; any other text is the reason it
                ' failed.
                Dim err As String = ChmFile.Compile()
                LogMe(IIf(err = "", "CHM file: " & ChmFile.filename, "No CHM file: " & err))
            End If
            If WordFile IsNot Nothing Then
                WordFile.Save()
                Dim fnWord As String = Path.ChangeExtension(HtmlFile.filename, ".doc")
                Dim ok As Boolean
                ' The Word document is built from ReportTemplate.rtf and the separate body file
                ' saved just above. ok is set ByRef, and only success is logged.
                CWord.WordActions(Path.Combine(My.Application.Info.DirectoryPath, "ReportTemplate.rtf"), WordFile.filename, fnWord, True, ok)
                If ok Then LogMe("Word document: " & fnWord)
            End If
            ' The temporary folder is kept unless the option is set, for example for inspecting
            ' the CHM sources.
            If d.CB_DeleteTempFiles AndAlso Directory.Exists(tempPath) Then Directory.Delete(tempPath, True)
            ReportWritten()
        Catch ex As Exception
            ' Any failure ends the job here. ReportWritten is skipped, so the view link stays
            ' disabled.
            CLogger.Exc("GenerateReport", ex)
            LogMe("The report failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Calls one chapter routine with the arguments its signature asks for and adds what it wrote:
    ''' the short table when the short format is chosen and the routine has one, and one sub-chapter
    ''' per title when it returns Titles, HTMLtables and PhoneCounters.
    ''' </summary>
    Private Sub RunChapter(ByVal m As Reflection.MethodInfo, ByVal title As String, ByVal settings As CobjSettings)
        ' Arguments are chosen by the element type of each ByRef parameter: strings start as "",
        ' Booleans as True and ArrayLists empty. A parameter passed ByVal has no element type and
        ' gets Nothing. After Invoke, the ByRef results are read back from args.
        Dim p() As Reflection.ParameterInfo = m.GetParameters()
        Dim args(p.Length - 1) As Object
        For i As Integer = 0 To p.Length - 1
            Select Case p(i).ParameterType.GetElementType()
                Case GetType(String) : args(i) = ""
                Case GetType(CobjSettings) : args(i) = settings
                Case GetType(Boolean) : args(i) = True
                Case GetType(ArrayList) : args(i) = New ArrayList
            End Select
        Next
        SetDetailSteps(1)
        SetDetailStepsText(title)
        ' The target is Nothing, so the routine must be Shared.
        m.Invoke(Nothing, args)
        ' The first parameter must be a ByRef String that carries the error; "" means success.
        Dim err As String = args(0)
        If err <> "" Then
            LogMe(title & ": " & err)
            AddChapterToDocuments(title, 2, strErrorOccuredC)
        ElseIf TypeOf args(1) Is ArrayList Then
            AddChapterToDocuments(title, 2, "")
            ' For example, Titles {"A","B"} with counters {12,3} give sub-chapters "A (12)" and "B
            ' (3)" at level 3, each with its table from args(2) and no description.
            For i As Integer = 0 To args(1).Count - 1
                AddChapterToDocuments(args(1)(i) & " (" & args(3)(i) & ")", 3, args(2)(i), True)
            Next
        Else
            ' The routine's result is taken only when the last argument is Boolean. A routine that
            ' leaves it alone keeps the default True.
            If TypeOf args(p.Length - 1) Is Boolean Then SyncEnabled = args(p.Length - 1)
            Dim html As String = args(1)
            ' Format index 1 selects the short table, and only when the third parameter is a ByRef
            ' String; otherwise the full HTML in args(1) is used.
            If p(2).ParameterType.GetElementType() Is GetType(String) AndAlso ConfigData.data.CB_Format = 1 Then html = args(2)
            AddChapterToDocuments(title, 2, html)
        End If
        IncDetailSteps(title)
    End Sub

    Public Sub OpenBrowser(ByVal sURL As String)
        ' On Unix the path or link goes to xdg-open in quotes. Elsewhere, Process.Start hands it
        ' to the shell, which opens links, folders and report files with their associated program.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", """" & sURL & """")
        Else
            Process.Start(sURL)
        End If
    End Sub
    Private Sub PB_Logo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB_Logo.Click
        OpenBrowser(My.Settings.URL_ReportTool)
    End Sub
    Private Sub LinkLabelGetLicense_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelGetLicense.LinkClicked
        OpenBrowser(My.Settings.URL_GetLicense)
    End Sub

    Private Sub LinkLabelEULA_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelEULA.LinkClicked
        OpenBrowser(My.Settings.URL_EULA)
    End Sub
    Private Sub B_ImportLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_ImportLicense.Click
        Using dialog As New OpenFileDialog
            If dialog.ShowDialog() <> DialogResult.OK Then Exit Sub
            License.LoadLicense(dialog.FileName)
            DisplayLicenseStatus()
            ' Overwrites the text DisplayLicenseStatus just wrote, so a rejected file is named
            ' instead of the general notice.
            If Not License.Licensed Then L_License_Register.Text = "The licence file " & dialog.FileName & " was not accepted: the program is still not licensed."
        End Using
    End Sub
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        lasttab = TabControl1.SelectedIndex
    End Sub

    Private Sub B_Generate_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate_Test.Click
        StartReport(Sub() GenerateReport(True))
    End Sub
    Private Sub T_IP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_IP.LostFocus
        ' This only warns; StartReport checks the address again before any job starts.
        If Not IsIpAddressValid(T_IP.Text) Then
            MsgBox("The server address '" & T_IP.Text & "' is not a valid IPv4 address.", MsgBoxStyle.Exclamation)
        End If
    End Sub
    Public Function IsIpAddressValid(ByVal Address As String) As Boolean
        Return AXL_Funcs.IsIpAddressValid(Address)
    End Function
    Private Sub B_Test_AXL_Funcs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Test_AXL_Funcs.Click
        ' The control texts are copied on the UI thread, because the worker must not read
        ' controls. This test does not touch ConfigData or CancelGenerate.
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
        ' Stops a running job at its next check; a background job thread does not keep the process
        ' alive.
        CancelGenerate = True
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must come first, so the set_*_delegate calls made from now on reach this window.
        MainWindow = Me
        CsoapStats.L_TxRxMsgs = SOAP_TxRxMsgs
        CsoapStats.L_TxRxBytes = SOAP_TxRxBytes
        ' Blank lines are skipped and the others are split on '|'. Each line needs at least three
        ' fields for ChapterPath, and four once descriptions are shown.
        Chapters = (From l In File.ReadAllLines(Path.Combine(My.Application.Info.DirectoryPath, "ReportContent.txt")) Where l.Trim <> "" Select l.Split("|"c)).ToArray()
        ' Each group path is added once, before its first chapter. For example, two Devices
        ' chapters give Content, Content;Devices, and then the two chapter paths.
        Dim paths As New List(Of String)({"Content"})
        For Each c As String() In Chapters
            If Not paths.Contains("Content;" & c(0)) Then paths.Add("Content;" & c(0))
            paths.Add(ChapterPath(c))
        Next
        FormReportContent.LoadTree(paths.ToArray())
        Dim err As String = "", wordVersion As String = "", wordName As String = ""
        ' WordSupported must be known before LoadGUIfromConfigData, which uses it for the Word
        ' option.
        CWord.CheckWordVersion(err, wordVersion, wordName, WordSupported)
        L_WordVersion.Text = IIf(err <> "", "not found", wordName & " " & wordVersion & IIf(WordSupported, " (supported)", " (not supported)"))
        CB_CreateWord.Enabled = WordSupported
        fn_config = Path.Combine(My.Application.Info.DirectoryPath, "ReportTool.cfg")
        ConfigData = New ConfigC(fn_config)
        ConfigData.Load()
        ' With no saved tree, the default is the whole content tree, and N_Objects is its number
        ' of paths.
        If ConfigData.data.tree Is Nothing Then
            ConfigData.data.tree = paths.ToArray()
            ConfigData.data.N_Objects = paths.Count
        End If
        LoadGUIfromConfigData()
        L_Version.Text = "Version " & version & " of " & ReleaseDate
        PB_LogoFix.Image = IIf(IsClassicTheme(), My.Resources.logofix2, My.Resources.logofix)
        DisplayLicenseStatus()
        StartNotifier()
    End Sub

    ''' <summary>
    ''' The phones of the inventory being written, read by ListPhonesDetail_HTML.
    ''' </summary>
    Public Shared Phones() As CPhoneAllInfo

    ''' <summary>
    ''' Checks the settings, then writes the phone inventory on a worker thread.
    ''' </summary>
    Private Sub B_Generate_Inventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Generate_Inventory.Click
        ' GenerateInventory is passed as the job, after the same checks as a report.
        StartReport(AddressOf GenerateInventory)
    End Sub

    ''' <summary>
    ''' Every phone (AXL), its registration (RIS) and, for a registered phone, the values of its web
    ''' page, sorted as the Config tab says, written as the inventory report and a CSV file beside it.
    ''' </summary>
    Private Sub GenerateInventory()
        Dim d As DataC = ConfigData.data
        Dim err As String = "", version As String = ""
        Try
            If Not Connect(d, version) Then Exit Sub
            ' Phones is filled ByRef. The RIS query runs only when AXL returned no error.
            GetPhones(err, Phones, License.Licensed)
            Dim RISphoneInfos As New ArrayList
            If err = "" Then GetPhonesByNames(Phones.Select(Function(p) p.Name).ToArray(), RISphoneInfos, d.AXLserver, d.AXLserverAdmin, d.AXLserverPwd, err)
            If err <> "" Then
                LogMe("The inventory failed: " & err)
                Exit Sub
            End If
            LogMe(Phones.Length & " phones, " & RISphoneInfos.Count & " found in RIS")
            SetTotalSteps(Phones.Length)
            For Each p As CPhoneAllInfo In Phones
                ' Unlike a report, a cancelled inventory writes nothing.
                If CancelGenerate Then
                    LogMe("Cancelled: the inventory was not written.")
                    Exit Sub
                End If
                IncTotalSteps(p.Name)
                p.PhoneInfo = New PhoneInfo
                ' A phone is matched by name. One missing from RIS gets Nothing and counts as not
                ' registered.
                p.RISphoneInfo = RISphoneInfos.Cast(Of RISphoneInfo).FirstOrDefault(Function(r) r.Name = p.Name)
                p.registered = p.RISphoneInfo IsNot Nothing AndAlso p.RISphoneInfo.registered
                If p.registered Then
                    err = ""
                    ' Only registered phones are asked for their web-page values, using their RIS
                    ' address. A failure is logged, and the loop goes on to the next phone.
                    GetValuesFromPhone(p.RISphoneInfo.IP, p.PhoneInfo, p.tkModel, err)
                    If err <> "" Then LogMe(p.Name & " (" & p.RISphoneInfo.IP & "): " & err)
                End If
            Next
            ' These Shared sort options must be set before Array.Sort, which orders Phones with
            ' CPhoneAllInfo's own comparison. Sort index 1 gives -1; any other index gives 1.
            CPhoneAllInfo.Sort_ByModel = d.CB_PI_ByModel
            CPhoneAllInfo.Sort_RegisteredFirst = d.CB_PI_RegisteredFirst
            CPhoneAllInfo.Sort_Value = IIf(d.CB_PI_Sort = 1, -1, 1)
            Array.Sort(Phones)
            ' Cleared so the inventory goes to the HTML file only, and AddChapterToDocuments skips
            ' the other documents.
            ChmFile = Nothing
            WordFile = Nothing
            HtmlFile = New CHTMLfile(d.T_outputPath, "Phone Inventory", d.T_Comment, d.AXLserver, version, CssFile(d), d.CB_Report_SIDETOC)
            Dim detail As String = "", summary As String = "", csv As String = Path.ChangeExtension(HtmlFile.filename, ".csv")
            err = ""
            ' Reads Phones, so it must follow the sort. The CSV path is built from the report
            ' name, for example …\Phone Inventory.html gives a .csv of the same name.
            ListPhonesDetail_HTML(err, detail, summary, csv)
            If err <> "" Then LogMe("Phone inventory: " & err)
            AddHeaderToDocuments("Phone Inventory", 1)
            AddChapterToDocuments("Summary", 2, summary, True)
            AddChapterToDocuments("Phones", 2, detail, True)
            HtmlFile.Save()
            LogMe("CSV file: " & csv)
            ReportWritten()
        Catch ex As Exception
            CLogger.Exc("GenerateInventory", ex)
            LogMe("The inventory failed: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This Handles clause binds to the WithEvents field LinkLabelReportTool in the designer file;
    ''' renaming that control means renaming it here too.
    ''' </summary>
    Private Sub LinkLabelReportTool_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabelReportTool.LinkClicked
        OpenBrowser(My.Settings.URL_ReportTool)
    End Sub

    Private Sub B_DirOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_DirOpen.Click
        ' The output folder opens in the shell, the same way a link does.
        OpenBrowser(T_OutputPath.Text)
    End Sub

    Private Sub LinkLabel_ViewReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_ViewReport.LinkClicked
        ' ReportFile holds the file of the last job that reached ReportWritten.
        OpenBrowser(ReportFile)
    End Sub

    ''' <summary>
    ''' This binding depends on the WithEvents name LinkLabel_ReleaseNotes, the same as the handler
    ''' above.
    ''' </summary>
    Private Sub LinkLabel_ReleaseNotes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_ReleaseNotes.LinkClicked
        OpenBrowser(My.Settings.URL_ReleaseNotes)
    End Sub
    Private Sub LinkLabel_Datasheet_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_Datasheet.LinkClicked
        OpenBrowser(My.Settings.URL_Datasheet)
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub B_Show_ReportContents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Show_ReportContents.Click
        ' Shown modally, so the tree is read back only after the dialog has closed.
        FormReportContent.ShowDialog()
        ' The dialog's buttons only hide it; under Mono that leaves this window disabled.
        Enabled = True
        ' The tree's state is copied into the settings, then the lookup is rebuilt so IsChecked
        ' matches the new selection at once.
        FormReportContent.GetTree(ConfigData.data.tree, ConfigData.data.N_Objects)
        ConfigData.InitializeHashtable()
    End Sub
    ''' <summary>
    ''' settings is ByRef, so the method may replace the caller's object, not only change its
    ''' fields.
    ''' </summary>
    Public Sub GetSettings(ByVal obj As String, ByRef settings As CobjSettings)
        ' A Nothing argument gets a new object. An existing one is kept and only its checked flag
        ' changes.
        If settings Is Nothing Then settings = New CobjSettings
        settings.checked = ConfigData.IsChecked(obj)
    End Sub
    Public Sub AddChapterToDocuments(ByVal title As String, ByVal level As Integer, ByVal html As String, Optional ByVal NoDescription As Boolean = False)
        Dim description As String = ""
        ' The description is found by matching the title against c(2). When titles repeat, the
        ' last matching chapter wins. Sub-chapters pass NoDescription.
        If ConfigData.data.CB_Descriptions AndAlso Not NoDescription Then
            For Each c As String() In Chapters
                If c(2) = title Then description = c(3)
            Next
        End If
        ' Each chapter goes to every document that exists, in the same order, so the HTML, CHM and
        ' Word outputs keep the same structure.
        HtmlFile.AddChapter(title, level, html, description)
        If ChmFile IsNot Nothing Then ChmFile.AddChapter(title, level, html, description)
        If WordFile IsNot Nothing Then WordFile.AddChapter(title, level, html, description)
    End Sub
    Public Sub AddHeaderToDocuments(ByVal title As String, ByVal level As Integer)
        ' Headers follow the same rule as chapters: HtmlFile always gets one, and the other
        ' documents only when they exist.
        HtmlFile.AddHeader(title, level)
        If ChmFile IsNot Nothing Then ChmFile.AddHeader(title, level)
        If WordFile IsNot Nothing Then WordFile.AddHeader(title, level)
    End Sub

#End Region

End Class
