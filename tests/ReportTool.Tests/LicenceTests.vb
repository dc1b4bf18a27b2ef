''' <summary>
''' Checks the licence and version parts of the program through the main window. It covers the About
''' tab's licence label and hardware ID, the EULA link, the version notifier, and RegValue's answer
''' for a missing registry key. Each UI test passes its body to Ui.Run, so every test gets the same
''' Form1 instance, and a state change made in one test is seen by the next.
''' </summary>
Public Class LicenceTests
    <Fact>
    Public Sub AboutTabShowsNotLicensedAndAnImportLeavesIt()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Assert.Equal("Not licensed", f.L_License.Text)
                   Assert.Equal(License.HardwareID, f.T_HID.Text)
                   Assert.Equal("Version 6.0.1 of 18 July 2008", f.L_Version.Text)
                   ' A file holding a single key line must not count as a licence. After
                   ' LoadLicense, Licensed stays False, and DisplayLicenseStatus leaves the label
                   ' reading Not licensed.
                   Dim licenceFile As String = Path.GetTempFileName()
                   File.WriteAllText(licenceFile, "IP=127.0.0.1")
                   License.LoadLicense(licenceFile)
                   f.DisplayLicenseStatus()
                   Assert.False(License.Licensed)
                   Assert.Equal("Not licensed", f.L_License.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub LinkHandsItsAddressToTheBrowser()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Dim opened As String = Path.GetTempFileName()
                   ' The test expects the address opened for the link to be written to the file
                   ' named by XDG_OPEN_LOG. It polls that file for up to ten seconds.
                   Environment.SetEnvironmentVariable("XDG_OPEN_LOG", opened)
                   ' OnLinkClicked is protected, so reflection raises the click as a user's click
                   ' would, passing the control's first link.
                   GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                       .Invoke(f.LinkLabelEULA, {New LinkLabelLinkClickedEventArgs(f.LinkLabelEULA.Links(0))})
                   Ui.WaitFor(Function() File.ReadAllText(opened).Contains(Global.ReportTool.My.MySettings.Default.URL_EULA), 10)
               End Sub)
    End Sub

    <Fact>
    Public Sub NotifierTellsOnlyOfANewerVersion()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Dim versionFile As String = Path.GetTempFileName()
                   ' Pointing URL_VersionCheck at a local file URI lets the test set the published
                   ' version just by rewriting that file.
                   Global.ReportTool.My.MySettings.Default("URL_VersionCheck") = New Uri(versionFile).AbsoluteUri
                   f.RTB_Logging.Clear()
                   File.WriteAllText(versionFile, "6.0.1")
                   ' The first check sees a version equal to the running one and must log nothing.
                   ' The second sees a higher one and must log it. Only the second is waited for,
                   ' because the log assertions below cover both.
                   VersionNotifier.Notifier()
                   File.WriteAllText(versionFile, "6.1.0")
                   VersionNotifier.Notifier()
                   Ui.WaitFor(Function() f.RTB_Logging.Text.Contains("newer version"), 10)
                   Assert.DoesNotContain("6.0.1", f.RTB_Logging.Text)
                   Assert.Contains("6.1.0", f.RTB_Logging.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub RegValueSaysWhyItFoundNothing()
        Dim info As String = ""
        ' For an absent key, RegValue returns an empty string and puts the reason in info.
        Assert.Equal("", RegValue(Microsoft.Win32.RegistryHive.CurrentUser, "Software\NoSuchKeyOfReportTool", "x", info))
        Assert.Contains("not found", info)
    End Sub
End Class
