Imports System.Collections.Concurrent
Imports System.Threading

''' <summary>
''' Runs test bodies on one long-lived UI thread, so the program's default form instances (kept per
''' thread) are the same window from test to test, as in the running program.
''' </summary>
Public Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Thread As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each a As Action In Work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' The program's main window, shown (Form1_Load has run).
    ''' </summary>
    Public Function MainWindow() As Form1
        Dim f As Form1 = Global.ReportTool.My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' The main window set to the stand-in's server and a new, empty output folder; returns the folder.
    ''' </summary>
    Public Function ReadyForStandIn(ByVal f As Form1) As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "reporttool-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        f.T_IP.Text = AxlTests.Server
        f.T_User.Text = AxlTests.User
        f.T_password.Text = AxlTests.Password
        f.T_OutputPath.Text = dir
        f.T_Report.Text = "Test report"
        f.CB_Format.SelectedIndex = 0
        f.RTB_Logging.Clear()
        Return dir
    End Function

    ''' <summary>
    ''' Checks in the report-content dialog, as a user does, only the chapters of these titles.
    ''' </summary>
    Public Sub ChooseChapters(ByVal f As Form1, ByVal ParamArray titles() As String)
        Dim dialog As FormReportContent = Global.ReportTool.My.MyProject.Forms.FormReportContent
        Dim choose As EventHandler = Sub()
                                         For Each g As TreeNode In dialog.TV_Content.Nodes(0).Nodes
                                             For Each c As TreeNode In g.Nodes
                                                 c.Checked = titles.Contains(c.Text)
                                             Next
                                         Next
                                         dialog.B_ReportContent_SaveClose.PerformClick()
                                     End Sub
        AddHandler dialog.Shown, choose
        f.TabControl1.SelectedTab = f.Config
        f.B_Show_ReportContents.PerformClick()
        RemoveHandler dialog.Shown, choose
        f.TabControl1.SelectedTab = f.Generate
    End Sub

    ''' <summary>
    ''' Presses a Generate-tab button and waits until the log names the file written; returns its text.
    ''' </summary>
    Public Function Generate(ByVal f As Form1, ByVal button As Button) As String
        f.TabControl1.SelectedTab = f.Generate
        button.PerformClick()
        WaitFor(Function() f.RTB_Logging.Text.Contains("written: ") OrElse f.RTB_Logging.Text.Contains("failed"))
        Dim m = Text.RegularExpressions.Regex.Match(f.RTB_Logging.Text, "Report written: (.*)")
        Assert.True(m.Success, f.RTB_Logging.Text)
        Return File.ReadAllText(m.Groups(1).Value.Trim())
    End Function

    ''' <summary>
    ''' Pumps the window's messages until done() or the timeout.
    ''' </summary>
    Public Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 60)
        Dim until As Date = Date.Now.AddSeconds(seconds)
        While Not done() AndAlso Date.Now < until
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Assert.True(done(), "timed out")
    End Sub
End Module
