Public Class ChmWordTests
    Private Shared Sub Run(ByVal exe As String, ByVal args As String)
        ' Output is read to the end before WaitForExit so the tool can't stall on a full pipe.
        Using p As Process = Process.Start(New ProcessStartInfo(exe, args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            p.StandardOutput.ReadToEnd()
            p.WaitForExit()
        End Using
    End Sub

    <Fact>
    Public Sub ReportWritesTheChmAndTheWordDocument()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Dim dir As String = Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "Server", "Region")
                   Assert.Contains("12.0", f.L_WordVersion.Text)
                   f.CB_CreateCHM.Checked = True
                   f.CB_CreateWord.Checked = True
                   f.CB_DeleteTempFiles.Checked = True
                   Try
                       Ui.Generate(f, f.B_Generate_CUCM_Report)
                   Finally
                       f.CB_CreateCHM.Checked = False
                       f.CB_CreateWord.Checked = False
                   End Try
                   Dim chm As String = Directory.GetFiles(dir, "*.chm").Single()
                   Run("chmls", "extracttoc """ & chm & """ """ & chm & ".hhc""")
                   Dim toc As String = File.ReadAllText(chm & ".hhc")
                   Assert.Contains("Server", toc)
                   Assert.Contains("Region", toc)
                   Dim doc As String = File.ReadAllText(Directory.GetFiles(dir, "*.doc").Single())
                   Assert.Contains("<td>127.0.0.2</td>", doc)
                   Assert.Contains("<td>G.729</td>", doc)
                   Assert.False(Directory.Exists(Path.Combine(Path.GetTempPath(), Path.GetFileNameWithoutExtension(chm))))
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingCompilerIsLoggedAndTheHtmlStands()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Dim dir As String = Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "Server")
                   f.CB_CreateCHM.Checked = True
                   ' PATH keeps only directories without an hhc file, split on ':' as on Unix.
                   Environment.SetEnvironmentVariable("PATH", String.Join(":", oldPath.Split(":"c).Where(Function(p) Not File.Exists(Path.Combine(p, "hhc")))))
                   Try
                       Assert.Contains("<td>127.0.0.2</td>", Ui.Generate(f, f.B_Generate_CUCM_Report))
                   Finally
                       Environment.SetEnvironmentVariable("PATH", oldPath)
                       f.CB_CreateCHM.Checked = False
                   End Try
                   Assert.Contains("No CHM file: the HTML Help compiler hhc could not be started", f.RTB_Logging.Text)
                   Assert.Empty(Directory.GetFiles(dir, "*.chm"))
               End Sub)
    End Sub
End Class
