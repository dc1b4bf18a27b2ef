''' <summary>
''' Checks the route-plan chapters of the generated report in the full format (index 0) and the
''' short one (index 1). It also calls the route list and calling search space builders directly.
''' Cells with several values, such as a number's devices or a list's groups, are joined with
''' &lt;br&gt;.
''' </summary>
Public Class RoutePlanTests
    <Fact>
    Public Sub RoutePlanChaptersInBothFormats()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Ui.ReadyForStandIn(f)
                   Ui.ChooseChapters(f, "Route Pattern", "Directory Number", "Call Park")
                   Dim html As String = Ui.Generate(f, f.B_Generate_CUCM_Report)
                   ' In the full format each route pattern row has five cells, ending with the
                   ' description and the route filter.
                   Assert.Contains("<td>9.@</td><td>PT_PSTN</td><td>RL_PSTN</td><td>National calls</td><td>RF_National</td>", html)
                   Assert.Contains("<td>7002</td>", html)
                   Assert.Contains("<td>1002</td><td>PT_Internal</td><td>Bob</td><td>Bob B</td><td>SEP001122334401<br>SEP001122334402<br>UDP_Alice<br>UDP_Bob</td>", html)
                   ' Number 1010 present, 1011 absent and the licence note shown together mean the
                   ' directory number table was cut by the unlicensed row limit.
                   Assert.Contains("<td>1010</td>", html)
                   Assert.DoesNotContain("<td>1011</td>", html)
                   Assert.Contains("needs a licence", html)
                   ' Index 1 selects the short format, which keeps only the first three cells of
                   ' these rows, so the route filter disappears.
                   f.CB_Format.SelectedIndex = 1
                   html = Ui.Generate(f, f.B_Generate_CUCM_Report)
                   Assert.Contains("<td>9.@</td><td>PT_PSTN</td><td>RL_PSTN</td></tr>", html)
                   Assert.DoesNotContain("RF_National", html)
                   Assert.Contains("<td>1002</td><td>PT_Internal</td><td>Bob</td></tr>", html)
               End Sub)
    End Sub

    <Fact>
    Public Sub RouteListGroupsAndCSSPartitionsInOrder()
        AXL_Init(AxlTests.Server, AxlTests.User, AxlTests.Password)
        Dim err As String = "", html As String = ""
        ' Both builders append to the same html and err. err must still be empty after both calls.
        L_CUCM_RouteList_RouteGroup(err, html, Nothing)
        ' Each route group is followed by its devices with their port scope, either all ports or a
        ' single port number.
        Assert.Contains("<td>RL_PSTN</td><td>Outside calls</td><td>RG_HQ<br>RG_Branch</td><td>GW_HQ (all ports), SIP_Provider (all ports)<br>GW_Branch (port 1)</td>", html)
        L_CUCM_CallingSearchSpace(err, html, Nothing)
        Assert.Contains("<td>CSS_National</td><td>Internal and national calls</td><td>PT_Internal<br>PT_PSTN</td>", html)
        Assert.Equal("", err)
    End Sub
End Class
