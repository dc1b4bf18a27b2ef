''' <summary>
''' Checks the HTML that report generation writes. Only chapters ticked in the content dialog
''' appear, and in order. CTable cuts an unlicensed table to ten rows and adds a note. ChapterTable
''' turns a failing query into the error text. The first test drives the shared main window; the
''' other two call the table code directly.
''' </summary>
Public Class ReportTests
    <Fact>
    Public Sub ReportHoldsTheCheckedChaptersRowsAndNotTheOthers()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "Server", "Region", "Device Pool")
                   Dim html As String = Ui.Generate(f, f.B_Generate_CUCM_Report)
                   Assert.Contains("<td>127.0.0.2</td>", html)
                   Assert.Contains("<td>DP_Branch</td>", html)
                   Assert.Contains("<td>G.729</td>", html)
                   ' The Server heading must come before the Region heading in the output.
                   Assert.True(html.IndexOf(">Server</h3>") < html.IndexOf(">Region</h3>"))
                   Assert.DoesNotContain("<caption>Location</caption>", html)
                   Assert.DoesNotContain(">Location</h3>", html)
               End Sub)
    End Sub

    <Fact>
    Public Sub UnlicensedTableShowsTenRowsAndTheNote()
        ' The ten-row cut applies only while unlicensed, so this precondition guards the row
        ' assertions below.
        Assert.False(License.Licensed)
        ' Twelve rows go into a table declared for twelve. Row 10 is kept and row 11 is dropped.
        Dim t As New CTable(12, "Rows")
        t.AddHeader({"No"})
        For i As Integer = 1 To 12
            t.AddRow({"row" & i})
        Next
        t.Close()
        Assert.Contains("<td>row10</td>", t.html)
        Assert.DoesNotContain("<td>row11</td>", t.html)
        Assert.Contains("needs a licence", t.html)
    End Sub

    <Fact>
    Public Sub FailingChapterGivesTheErrorNote()
        AXL_Init(AxlTests.Server, AxlTests.User, AxlTests.Password)
        Dim err As String = ""
        ' AXL_Init must run first so the query reaches the server. The unknown column makes the
        ' query fail, the result becomes strErrorOccuredC, and err receives the message.
        Assert.Equal(strErrorOccuredC, ChapterTable("Broken", "select nosuchcolumn from region", {"x"}, {"S"}, err))
        Assert.NotEqual("", err)
    End Sub
End Class
