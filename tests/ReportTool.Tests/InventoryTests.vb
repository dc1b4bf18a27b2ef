''' <summary>
''' The phone inventory against the CUCM stand-in: AXL, RIS and each phone's own page.
''' </summary>
Public Class InventoryTests
    <Fact>
    Public Sub InventoryListsEveryPhoneWithRisAndPageValuesSortedAsConfigured()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   Dim dir As String = Ui.ReadyForStandIn(f)
                   ' One flat list instead of per-model sections, with registered phones ahead of
                   ' unregistered ones.
                   f.CB_PI_ByModel.Checked = False
                   f.CB_PI_RegisteredFirst.Checked = True
                   f.CB_PI_Sort.SelectedIndex = 0
                   Dim html As String = Ui.Generate(f, f.B_Generate_Inventory)
                   Dim csv() As String = File.ReadAllLines(Directory.GetFiles(dir, "*.csv").Single())
                   ' Unlicensed: the first 10 phones; registered ones first, then by name.
                   Assert.Equal(11, csv.Length)
                   Assert.StartsWith("""SEP001122334401"",""Alice phone"",""Cisco 7960"",""1001"",""Alice"",""Registered"",""127.0.0.11"",""127.0.0.1"",""2008-07-02 12:00:00 UTC"",""001122334401"",""INM10011001"",""CP-7960G""", csv(1))
                   Assert.Contains("""SW-HQ-1"",""127.0.0.201"",""FastEthernet0/1"",""OK""", csv(1))
                   Assert.StartsWith("""SEP001122334409"",""Ivan phone"",""Cisco 7960"",""1009"",""Ivan"",""Unregistered""", csv(10))
                   Assert.Contains("""SEP001122334404"",""Dave phone"",""Cisco 7940"",""1004"",""Dave"",""Registered"",""127.0.0.14""", csv(4))
                   Assert.EndsWith("""Page not reachable""", csv(4))
                   ' The 7920 row is read from the dl layout (tkmodel 30002), the 7937 row below
                   ' from the p layout (tkmodel 431).
                   Assert.Contains("""WAB10011005"",""CP-7920"",""4"",""3.0.2"",""cmterm_7920.3.0-02-06"",""AP-BR-1"",""127.0.0.204"",""Dot11Radio0"",""OK""", csv(5))
                   Assert.Contains("""PVT10011006"",""CP-7937G"",""1"",""1.1(1)"",""apollo-1-1-1"",""SW-HQ-1"",""127.0.0.201"",""FastEthernet0/6"",""OK""", csv(6))
                   Assert.Contains("<td>SEP001122334405</td>", html)
                   Assert.Contains("<td>Dot11Radio0</td>", html)
                   Assert.Contains("<tr valign=""top""><td width=""90"">Cisco 7960</td><td width=""160"">4</td>", html)
                   Assert.Contains(">Unregistered</td><td width=""160"">1</td>", html)
                   Assert.Contains("SEP001122334404 (127.0.0.14): ", f.RTB_Logging.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub GetValueReadsEachLayout()
        Dim value As String = "", err As String = ""
        ' Common layout: the label's row, with the value in the bold third cell.
        GetValue("<tr><td><b>Hardware Revision</b></td><td width=20></td><td><b>11</b></td></tr>" & vbCrLf &
                 "<tr><td><b>Version</b></td><td width=20></td><td><b>8.1(2.0)</b></td></tr>", "Version", value, err)
        Assert.Equal("8.1(2.0)", value)
        GetValue_7920("<dl><dt>Serial Number</dt><dd>WAB1</dd>" & vbCrLf & "<dt>Neighbor Port</dt><dd>Dot11Radio0</dd></dl>", "Neighbor Port", value, err)
        Assert.Equal("Dot11Radio0", value)
        GetValue_7937("<p>Model Number: CP-7937G<br>" & vbCrLf & "Load Image: apollo-1-1-1<br>", "Load Image", value, err)
        Assert.Equal("apollo-1-1-1", value)
        ' Three successful reads leave err empty.
        Assert.Equal("", err)
        ' A label that isn't on the page gives an empty value and an error naming it.
        GetValue_7937("<p>Model Number: CP-7937G<br>", "Serial Number", value, err)
        Assert.Equal("", value)
        Assert.Contains("Serial Number", err)
    End Sub

    <Fact>
    Public Sub PhonesSortByModelRegistrationAndName()
        Dim make = Function(name As String, model As String, registered As Boolean) New CPhoneAllInfo With {.Name = name, .registered = registered, .PhoneInfo = New PhoneInfo With {.Model_Number = model}}
        Dim phones() As CPhoneAllInfo = {make("b", "CP-7960G", False), make("C", "CP-7940G", True), make("a", "CP-7960G", True), make("d", "CP-7960G", True)}
        Dim order As Func(Of String) = Function()
                                           Array.Sort(phones)
                                           Return String.Join(" ", phones.Select(Function(p) p.Name))
                                       End Function
        CPhoneAllInfo.Sort_ByModel = True
        CPhoneAllInfo.Sort_RegisteredFirst = True
        CPhoneAllInfo.Sort_Value = 1
        ' Ascending: model CP-7940G before CP-7960G, then registered a and d before unregistered
        ' b.
        Assert.Equal("C a d b", order())
        CPhoneAllInfo.Sort_Value = -1
        ' Descending flips the model and registration order but not the names: 7960 first, b
        ' first, yet a still before d.
        Assert.Equal("b a d C", order())
        CPhoneAllInfo.Sort_ByModel = False
        ' Without models only registration and name count; names compare ignoring case, so C falls
        ' between a and d.
        Assert.Equal("b a C d", order())
        CPhoneAllInfo.Sort_RegisteredFirst = False
        Assert.Equal("a b C d", order())
    End Sub

    <Fact>
    Public Sub CsvQuotesEveryValueAndDoublesQuotes()
        Dim csv As New Ccsv(Path.GetTempFileName())
        csv.AddHeader({"Name", "Port"})
        csv.Add({"Lobby ""A""", "Fa0/1, uplink"})
        csv.Add({Nothing, ""})
        ' Each value is quoted, inner quotes are doubled, Nothing is written as an empty quoted
        ' value and every line ends with CRLF; the comma in the second value stays inside its
        ' quotes.
        Assert.Equal("""Name"",""Port""" & vbCrLf & """Lobby """"A"""""",""Fa0/1, uplink""" & vbCrLf & """"",""""" & vbCrLf, File.ReadAllText(csv.filename))
        csv.DeleteFile()
    End Sub

    <Fact>
    Public Sub TimestampToTimeGivesUtc()
        Assert.Equal("1970-01-01 00:00:00 UTC", TimestampToTime(0))
        Assert.Equal("2008-07-02 12:00:00 UTC", TimestampToTime(1215000000))
        ' UInteger.MaxValue, 4294967295 seconds, still converts, so the full unsigned range is
        ' handled.
        Assert.Equal("2106-02-07 06:28:15 UTC", TimestampToTime(UInteger.MaxValue))
    End Sub
End Class
