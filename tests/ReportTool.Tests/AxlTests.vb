''' <summary>
''' Against the CUCM stand-in (stubs/CucmStandIn, started by tests/run.sh) with its account.
''' </summary>
Public Class AxlTests
    Public Const Server As String = "127.0.0.1", User As String = "axladmin", Password As String = "axlpass"

    <Fact>
    Public Sub ConnectionTestButtonLogsTheServersVersion()
        Ui.Run(Sub()
                   Dim f As Form1 = Ui.MainWindow()
                   f.T_IP.Text = Server
                   f.T_User.Text = User
                   f.T_password.Text = Password
                   f.RTB_Logging.Clear()
                   f.TabControl1.SelectedTab = f.Generate
                   f.B_Test_AXL_Funcs.PerformClick()
                   Ui.WaitFor(Function() f.RTB_Logging.Text.Contains("version 6.1.2.1000-13 - test passed"))
                   ' The counter must have moved from 0 / 0, showing the test went through SOAP.
                   Ui.WaitFor(Function() f.SOAP_TxRxMsgs.Text <> "0 / 0")
               End Sub)
    End Sub

    <Fact>
    Public Sub ConnectionTestNamesTheFailure()
        Dim err As String = "", msg As String = "", version As String = "", passed As Boolean = True
        AXL_Init(Server, User, "wrong")
        TestCCMVersion(err, msg, version, passed)
        Assert.False(passed)
        Assert.Contains("refused the login", msg)
        err = ""
        AXL_Init("127.0.0.2", User, Password)
        TestCCMVersion(err, msg, version, passed)
        Assert.Contains("can't be reached", err)
    End Sub

    <Fact>
    Public Sub SqlHelpersReadRowsColumnsAndFailures()
        AXL_Init(Server, User, Password)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing, err As String = ""
        ' The regions are Branch and HQ (see the list check below), so both rows must come back;
        ' the apostrophe in the value checks that putting it in place of ? keeps the statement
        ' valid.
        GetSqlcmdArr("select name, pkid from region where name <> ? order by name", arr, h, err, {"It's none"})
        Assert.Equal("", err)
        Assert.Equal(2, arr.GetLength(0))
        ' h maps a column name to its index in arr, and the rows keep the order by name.
        Assert.Equal("Branch", arr(0, h("name")))
        Assert.Equal("r-hq", arr(1, h("pkid")))
        Assert.Contains("<td>HQ</td>", ArrDisplay(arr, h))

        GetSqlcmdArr("select name from region where name = 'none'", arr, h, err)
        ' No rows gives an empty array, not Nothing, and ArrDisplay shows the no-records text.
        Assert.Equal(0, arr.GetLength(0))
        Assert.Contains(CTable.strNoRecordsC, ArrDisplay(arr, h))

        Dim list As String = ""
        GetSqlcmdDoubleList("select name, pkid from region order by name", "name", "pkid", " / ", list, err)
        Assert.Equal("Branch / r-branch<br>HQ / r-hq", list)

        GetSqlcmdArr("select nosuchcolumn from region", arr, h, err)
        Assert.Contains("nosuchcolumn", err)
    End Sub

    <Fact>
    Public Sub ProxyTypesKeepTheSchemasDefaultsAndNames()
        Dim translation As Cisco_AXL.XNPTranslationPattern = RoundTrip(New Cisco_AXL.XNPTranslationPattern)
        Assert.True(translation.allowDeviceOverride And translation.provideOutsideDialtone)
        Dim pattern As Cisco_AXL.XNPRoutePattern = RoundTrip(New Cisco_AXL.XNPRoutePattern)
        Assert.True(pattern.allowDeviceOverride And pattern.provideOutsideDialtone)
        Dim w As New StringWriter
        Dim rule As New Cisco_AXL.XDynamicListRule
        rule.Multikey = True
        ' The element name is lower-case multikey although the property is Multikey.
        Call New Xml.Serialization.XmlSerializer(GetType(Cisco_AXL.XDynamicListRule)).Serialize(w, rule)
        Assert.Contains("<multikey>true</multikey>", w.ToString)
    End Sub

    Private Function RoundTrip(Of T)(ByVal value As T) As T
        Dim ser As New Xml.Serialization.XmlSerializer(GetType(T)), w As New StringWriter
        ser.Serialize(w, value)
        Return ser.Deserialize(New StringReader(w.ToString))
    End Function

    <Fact>
    Public Sub FormattersRules()
        Assert.Equal("Yes", YN("t"))
        Assert.Equal("No", YN("f"))
        Assert.Equal("True", TF("t"))
        Assert.Equal("&lt; None &gt;", NONE(""))
        Assert.Equal("&lt;b&gt;", NONE("<b>"))
        Assert.Equal("Unlimited", NoneUnlimited("0"))
        Assert.Equal("Disabled", BoolEnabled("f"))
        Assert.Equal("X", TB("t"))
        Assert.Equal("", TB(False))
        Assert.Equal("5", GetTag("<a><b>5</b></a>", "b"))
    End Sub
End Class
