Public Class DeviceChapterTests
    <Fact>
    Public Sub ReportHoldsMediaResourceListsAndGatewayEndpoints()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "Media Resource Group / List", "MGCP Gateway")
                   Dim html As String = Ui.Generate(f, f.B_Generate_CUCM_Report)
                   Assert.Contains("<td>MRGL_Branch</td><td>MRG_HQ<br>MRG_Branch</td>", html)
                   Assert.Contains("<td>CFB_Branch / Conference Bridge<br>XCODE_Branch / Transcoder</td>", html)
                   Assert.Contains("<td>0 / AALN/S1/SU0/0@HQ-2811 / MGCP<br>1 / AALN/S1/SU0/1@HQ-2811 / MGCP</td>", html)
               End Sub)
    End Sub

    <Fact>
    Public Sub PhonesSplitPerModelWithTheirCountsAndLines()
        AXL_Init(AxlTests.Server, AxlTests.User, AxlTests.Password)
        Dim err As String = "", titles As New ArrayList, tables As New ArrayList, counters As New ArrayList
        L_CUCM_Phone(err, titles, tables, counters, New CobjSettings)
        Assert.Equal("", err)
        Assert.Equal(6, titles.Count)
        ' Indexes are looked up by title because the order of the models isn't asserted.
        Dim i7960 As Integer = titles.IndexOf("Cisco 7960"), i7970 As Integer = titles.IndexOf("Cisco 7970")
        Assert.Equal(5, counters(i7960))
        Assert.Equal(2, counters(i7970))
        Assert.Contains("<td>1001 / PT_Internal<br>1002 / PT_Internal<br>8001 / PT_Intercom</td>", tables(i7960))
        Assert.Contains("<td>SEP00112233440C</td>", tables(i7970))
        ' SEP001122334401 is a 7960 (see InventoryTests), so it must stay out of the 7970 table.
        Assert.DoesNotContain("SEP001122334401", tables(i7970))
    End Sub
End Class
