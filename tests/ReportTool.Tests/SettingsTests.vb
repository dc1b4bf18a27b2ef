''' <summary>
''' Checks that configuration survives a save. Values typed on the Config tab and chapter choices
''' made in the content dialog are saved by B_CfgSave. A fresh ConfigC then reads them back from
''' ReportTool.cfg in the program's folder, and they are not lost when later edits are cancelled.
''' The class also checks the content tree's save and load round trip and the rules for a valid
''' server address.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub SavedSettingsComeBackAfterARestart()
        Ui.Run(AddressOf SaveAndReload)
    End Sub

    Private Sub SaveAndReload()
        Dim f As Form1 = Ui.MainWindow()
        f.TabControl1.SelectedTab = f.Config
        f.T_IP.Text = "127.0.0.1"
        f.T_User.Text = "axladmin"
        f.T_password.Text = "secret"
        f.T_OutputPath.Text = "/tmp"
        f.CB_Format.SelectedIndex = 1
        f.CB_PI_Sort.SelectedIndex = 1
        f.CB_CreateCHM.Checked = True
        Dim dialog As FormReportContent = Global.ReportTool.My.MyProject.Forms.FormReportContent
        ' The handler ticks every chapter, unticks the second chapter under System, then saves and
        ' closes. The assertions below expect that unticked chapter to be Cisco Unified CM.
        AddHandler dialog.Shown, Sub()
                                     dialog.B_CheckAll.PerformClick()
                                     dialog.TV_Content.Nodes(0).Nodes(0).Nodes(1).Checked = False
                                     dialog.B_ReportContent_SaveClose.PerformClick()
                                 End Sub
        f.B_Show_ReportContents.PerformClick()
        f.B_CfgSave.PerformClick()
        ' Cancel must restore the last saved value and discard the unsaved edit.
        f.T_IP.Text = "10.0.0.1"
        f.B_CfgCancel.PerformClick()
        Assert.Equal("127.0.0.1", f.T_IP.Text)

        ' A separate ConfigC reading the file shows the values reached the file, not just the
        ' form.
        Dim cfg As New ConfigC(Path.Combine(Global.ReportTool.My.MyProject.Application.Info.DirectoryPath, "ReportTool.cfg"))
        cfg.Load()
        Assert.Equal("axladmin", cfg.data.AXLserverAdmin)
        Assert.Equal(1, cfg.data.CB_Format)
        Assert.Equal(1, cfg.data.CB_PI_Sort)
        Assert.True(cfg.data.CB_CreateCHM)
        ' A chapter is addressed by its node texts from the root, joined with semicolons.
        Assert.False(cfg.IsChecked("Content;System;Cisco Unified CM"))
        Assert.True(cfg.IsChecked("Content;System;Server"))
    End Sub

    <Fact>
    Public Sub ReportContentTreeRoundTrip()
        Ui.Run(Sub()
                   Dim dialog As New FormReportContent
                   Dim paths() As String = {"Content", "Content;System", "Content;System;Server", "Content;Route Plan", "Content;Route Plan;Partition"}
                   dialog.Show()
                   ' LoadTree builds nodes from semicolon paths. After check-all, GetTree gives
                   ' back the same five paths in the same order and a count of five.
                   dialog.LoadTree(paths)
                   dialog.B_CheckAll.PerformClick()
                   Dim back() As String = Nothing, n As Integer
                   dialog.GetTree(back, n)
                   Assert.Equal(paths, back)
                   Assert.Equal(5, n)
                   ' Loading one deep path creates its parent nodes, so the leaf ends up three
                   ' levels down under the first root.
                   dialog.LoadTree({"Content;System;Server"})
                   Assert.Equal("Content;System;Server", dialog.TV_Content.Nodes(0).Nodes(0).Nodes(0).FullPath)
               End Sub)
    End Sub

    <Fact>
    Public Sub ServerAddressRules()
        ' A valid address has four numeric parts, each at most 255. An empty string, three parts,
        ' a part of 256 and a host name are all rejected.
        Assert.True(AXL_Funcs.IsIpAddressValid("127.0.0.1"))
        Assert.False(AXL_Funcs.IsIpAddressValid(""))
        Assert.False(AXL_Funcs.IsIpAddressValid("127.0.0"))
        Assert.False(AXL_Funcs.IsIpAddressValid("127.0.0.256"))
        Assert.False(AXL_Funcs.IsIpAddressValid("cucm.example.com"))
    End Sub
End Class
