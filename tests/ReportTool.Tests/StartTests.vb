Public Class StartTests
    <Fact>
    Public Sub MainWindowStartsWithItsTabs()
        Dim f As Form1 = Global.ReportTool.My.MyProject.Forms.Form1
        f.Show()
        Application.DoEvents()
        Assert.Equal({"Generate", "Config", "About", "ReadMe"}, f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray())
        Assert.NotNull(f.RTB_Logging)
    End Sub
End Class
