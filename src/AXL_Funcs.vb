Imports System.Reflection
Imports System.Windows.Forms
Imports System.Security.Cryptography.X509Certificates


''' <summary>
''' Builds each chapter of the report as HTML from AXL calls, nearly all of them SQL queries sent
''' through GetSqlcmdArr. The chapter methods share one shape: err is only written on failure, and a
''' message in it turns the chapter into strErrorOccuredC. ChapterTable, GroupChapter, PairTables
''' and GroupRowsChapter differ only in how rows that share leading columns are folded together.
''' </summary>
Module AXL_Funcs
#Region " DATA DECLARATIONS "

    ''' <summary>
    ''' AXL_Init hands the address, user and password to this one instance, and every later query in
    ''' the module goes through it, GetRegionbyUUID included, since L_CUCM_Region passes it in.
    ''' </summary>
    Dim axl As New Cisco_AXL.AXLAPIService

    ''' <summary>
    ''' Returned in place of a chapter's table whenever its query fails. The message itself goes to
    ''' err and, from GetSqlcmdArr and GetCCMVersion, also to the log.
    ''' </summary>
    Public Const strErrorOccuredC As String = "<div class=""norecords"">An error occured - please see log</div>"

    ''' <summary>
    ''' Major versions of Unified CM that the report reads.
    ''' </summary>
    Const SupportedVersions As String = "5 6 7"

#End Region

#Region " AXL INITIALIZATION and GENERAL "
    '###################################################################################################################################################################################
    Function IsIpAddressValid(ByVal Address As String) As Boolean
        Dim parts() As String = Address.Trim.Split("."c)
        If parts.Length <> 4 Then Return False
        For Each p As String In parts
            ' OrElse stops at the first true test, and the length and digit tests come before
            ' CInt, so CInt only ever gets a short part made of digits.
            If p = "" OrElse p.Length > 3 OrElse Not p.All(AddressOf Char.IsDigit) OrElse CInt(p) > 255 Then Return False
        Next
        Return True
    End Function
    '###################################################################################################################################################################################
    ''' <summary>
    ''' The message for err and the log when an AXL call fails.
    ''' </summary>
    Function AxlError(ByVal ex As Exception) As String
        ' Only a WebException can carry an HTTP response; any other exception gives its own
        ' message unchanged.
        Dim wex As System.Net.WebException = TryCast(ex, System.Net.WebException)
        If wex Is Nothing Then Return ex.Message
        Dim r As System.Net.HttpWebResponse = TryCast(wex.Response, System.Net.HttpWebResponse)
        ' The IsNot Nothing test comes first because reading StatusCode from Nothing would throw.
        ' A 401 reply means the server answered but refused the user or password.
        If r IsNot Nothing AndAlso r.StatusCode = System.Net.HttpStatusCode.Unauthorized Then Return "The server refused the login: wrong user or password."
        ' No HTTP response at all means the request never got an answer, as with a refused
        ' connection or a timeout. An HTTP error other than 401 keeps the exception's own message
        ' below.
        If r Is Nothing Then Return "The server can't be reached: " & wex.Message
        Return wex.Message
    End Function

    ''' <summary>
    ''' Puts each value into the place of the next ? of SQLcmd, quoted, its single quotes doubled.
    ''' </summary>
    Function BindValues(ByVal SQLcmd As String, ByVal values() As String) As String
        ' With no values the text goes out as it is, even if it holds a ?.
        If values Is Nothing Then Return SQLcmd
        ' Split gives one more part than there are ? marks, so n marks need at least n values.
        ' Every ? counts, one inside a quoted literal too, so a query that binds values must not
        ' hold a literal ?.
        Dim parts() As String = SQLcmd.Split("?"c)
        Dim sql As String = parts(0)
        For i As Integer = 1 To parts.Length - 1
            ' Worked example: "where a = ? and b = ?" with {"x", "o'k"} becomes "where a = 'x' and
            ' b = 'o''k'". Doubling the quote keeps the value inside its literal, and numbers go
            ' in quoted too, so "1" is sent as '1'.
            sql &= "'" & values(i - 1).Replace("'", "''") & "'" & parts(i)
        Next
        Return sql
    End Function
    '###################################################################################################################################################################################
    Sub AXL_Init(ByVal CCM_IP As String, ByVal user As String, ByVal pswd As String)
        ' Nothing here checks the address or login, so a bad one first shows up as an error from
        ' the next call, worded by AxlError.
        axl.Init(CCM_IP, user, pswd)
    End Sub
#End Region

#Region " GET VERSION "
    '###################################################################################################################################################################################
    Sub GetCCMVersion(ByRef err As String, ByRef CCMVersion As String)
        ' err is written only on failure and never cleared, so a caller must start with err empty
        ' to tell success from failure. On failure CCMVersion keeps whatever it held.
        Try
            Dim res As Cisco_AXL.GetCCMVersionRes = axl.getCCMVersion(New Cisco_AXL.GetCCMVersionReq)
            ' If return or componentVersion is missing from the reply, reading through it throws,
            ' and the Catch turns that into err just like a network error.
            CCMVersion = res.return.componentVersion.version
        Catch ex As Exception
            err = AxlError(ex)
            CLogger.Err("GetCCMVersion: " & err)
        End Try
    End Sub

    Sub TestCCMVersion(ByRef err As String, ByRef msg As String, ByRef CCMVersion As String, ByRef TestPassed As Boolean)
        ' Reset first so that the early exit on a failed connection reports a failed test.
        TestPassed = False
        GetCCMVersion(err, CCMVersion)
        If err <> "" Then
            msg = "Connection test failed: " & err
            Exit Sub
        End If
        ' The major version is the text before the first dot, looked up with Contains in the
        ' space-separated SupportedVersions. For example, "7.1.5" gives "7", which is found, while
        ' "8.0.1" gives "8", which is not.
        TestPassed = SupportedVersions.Contains(CCMVersion.Split("."c)(0))
        ' IIf returns Object, which & turns back into text. The message names the version read
        ' whether the test passed or not.
        msg = "Unified CM version " & CCMVersion & IIf(TestPassed, " - test passed", " - test failed: the program does not report on this version")
    End Sub
#End Region

#Region " GET PHONES "
    '###################################################################################################################################################################################
    Sub GetPhones(ByRef err As String, ByRef PhoneAllInfo() As CPhoneAllInfo, ByVal licensed As String)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        ' Each row is one phone with only its first line (numplanindex = 1). The left joins keep
        ' phones without a line, whose extension and label then come back empty or missing.
        ' Ordering by name decides which phones stay when the list is cut below.
        GetSqlcmdArr("select d.name, m.name as model, d.description, d.tkmodel, d.tkdeviceprotocol, n.dnorpattern, l.label from device d join typemodel m on m.enum = d.tkmodel left join devicenumplanmap l on l.fkdevice = d.pkid and l.numplanindex = 1 left join numplan n on n.pkid = l.fknumplan where d.tkclass = 1 order by d.name", arr, h, err)
        ' If the query failed, GetSqlcmdArr has left arr as a 0 by 0 array, so count is 0 and
        ' PhoneAllInfo becomes an empty array while err carries the message.
        Dim count As Integer = arr.GetLength(0)
        ' licensed arrives as text and goes through CBool, so it must be text CBool accepts, such
        ' as "True" or "False". Without a licence, a result longer than CTable.UnlicensedRowsC is
        ' cut to exactly that many phones, and ListPhonesDetail_HTML later adds its licence notice
        ' when the count equals that limit.
        If Not CBool(licensed) AndAlso count > CTable.UnlicensedRowsC Then
            count = CTable.UnlicensedRowsC
            LogMe("Not licensed: the inventory holds the first " & count & " of " & arr.GetLength(0) & " phones; the rest needs a licence.")
        End If
        ' The bound is count - 1, so a count of 0 gives an empty array, not Nothing.
        PhoneAllInfo = New CPhoneAllInfo(count - 1) {}
        For r As Integer = 0 To count - 1
            ' Values are taken by position in the SELECT list: 0 name, 1 model, 2 description, 3
            ' tkmodel, 4 tkdeviceprotocol, 5 dnorpattern, 6 label. Changing the query's column
            ' order changes which field gets what.
            PhoneAllInfo(r) = New CPhoneAllInfo With {.Name = arr(r, 0), .Model = arr(r, 1), .Description = arr(r, 2), .tkModel = arr(r, 3), .tkDeviceProtocol = arr(r, 4), .Extension = arr(r, 5), .Label = arr(r, 6)}
        Next
    End Sub
#End Region

#Region " GET SQL CMDS AS ARRAY "
    ''' <summary>
    ''' Runs one SQL query through AXL and returns its rows as a row-by-column string array, with h
    ''' mapping each column name to its index. Every chapter query in the module goes through here,
    ''' and on failure err is set while arr stays empty.
    ''' </summary>
    Sub GetSqlcmdArr(ByVal SQLcmd As String, ByRef arr(,) As String, ByRef h As Hashtable, ByRef err As String, Optional ByVal values() As String = Nothing)
        ' Reset first so that a failure or an empty result leaves a 0 by 0 array and an empty map,
        ' not the caller's old data or Nothing. Callers can then loop to GetLength(0) without
        ' checking.
        arr = New String(-1, -1) {}
        h = New Hashtable
        Try
            Dim req As New Cisco_AXL.ExecuteSQLQueryReq
            ' Placeholders are filled in as quoted text here, before the request leaves (see
            ' BindValues).
            req.sql = BindValues(SQLcmd, values)
            Dim res As Cisco_AXL.ExecuteSQLQueryRes = axl.executeSQLQuery(req)
            Dim rows As New List(Of Xml.XmlElement())
            ' No return value in the reply means no rows.
            If res.return IsNot Nothing Then
                For Each row As Object In res.return
                    ' Each row arrives as an array of XML nodes. Keeping only XmlElements drops
                    ' text or whitespace nodes, leaving one element per column, named after the
                    ' selected column or its alias.
                    rows.Add(CType(row, Xml.XmlNode()).OfType(Of Xml.XmlElement).ToArray())
                Next
            End If
            ' With no rows there are no column names to learn, so h stays empty and arr stays 0 by
            ' 0.
            If rows.Count = 0 Then Exit Sub
            ' The first row fixes the columns: each new name gets the next index, so "select name,
            ' description" maps name to 0 and description to 1. Every selected column therefore
            ' needs its own name, which is why the queries alias clashing ones (as pt, as model,
            ' as css).
            For Each col As Xml.XmlElement In rows(0)
                h(col.LocalName) = h.Count
            Next
            ' Cells for columns a row doesn't send stay Nothing. S turns that into an empty string
            ' and NONE into "< None >".
            arr = New String(rows.Count - 1, h.Count - 1) {}
            For r As Integer = 0 To rows.Count - 1
                For Each col As Xml.XmlElement In rows(r)
                    ' Columns are matched by name, not position, so a later row that sends its
                    ' elements in another order, or leaves one out, still fills the right cells.
                    ' An element the first row didn't have is dropped.
                    If h.ContainsKey(col.LocalName) Then arr(r, h(col.LocalName)) = col.InnerText
                Next
            Next
        Catch ex As Exception
            ' The log line carries the query text as written, before its values are bound, and err
            ' is overwritten with the AxlError text.
            err = AxlError(ex)
            CLogger.Err("SQL: " & SQLcmd & " : " & err)
        End Try
    End Sub
    '###################################################################################################################################################################################
    Function ArrDisplay(ByRef arr(,) As String, ByVal h As Hashtable) As String
        ' Inverts h, whose values are column indexes, into header names by position: {name to 0,
        ' description to 1} gives {"name", "description"}.
        Dim names(h.Count - 1) As String
        For Each k As String In h.Keys
            names(h(k)) = k
        Next
        ' No caption, and NONE on every column, so empty cells read "< None >".
        Return ArrTable(arr, "", names, Enumerable.Repeat("NONE", names.Length).ToArray())
    End Function
    '###################################################################################################################################################################################
    ''' <summary>
    ''' The usual chapter: one query and a table of its rows, with the columns in the query's order,
    ''' each through the formatter that formats names. An error leaves err set and gives
    ''' strErrorOccuredC.
    ''' </summary>
    Function ChapterTable(ByVal caption As String, ByVal SQLcmd As String, ByVal headers() As String, ByVal formats() As String, ByRef err As String, Optional ByVal values() As String = Nothing) As String
        ' err is only ever set, never cleared. A message left in err by an earlier call that
        ' shares it therefore also makes this return strErrorOccuredC.
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        If err <> "" Then Return strErrorOccuredC
        ' Headers and formats are matched to the query's columns by position, so each needs one
        ' entry per shown column, in SELECT order.
        Return ArrTable(arr, caption, headers, formats)
    End Function

    ''' <summary>
    ''' A table of arr's rows under headers; each column through the formatter of AXL_Funcs_Helper
    ''' that formats names (S, NONE, NoneUnlimited, TF, YN, TB, BoolEnabled; "" keeps the value).
    ''' </summary>
    Function ArrTable(ByRef arr(,) As String, ByVal caption As String, ByVal headers() As String, ByVal formats() As String) As String
        ' arr needs at least headers.Length columns, and formats needs at least as many entries as
        ' headers. Columns past the header count are not shown, because the loop below stops
        ' there.
        Dim t As New CTable(arr.GetLength(0), caption)
        t.AddHeader(headers)
        For r As Integer = 0 To arr.GetLength(0) - 1
            ' Each cell goes through the formatter at its position. For example, formats {"S",
            ' "YN"} and the row {"Pool<1>", "t"} give {"Pool&lt;1&gt;", "Yes"}.
            Dim vals(headers.Length - 1) As String
            For c As Integer = 0 To headers.Length - 1
                vals(c) = FormatValue(formats(c), arr(r, c))
            Next
            t.AddRow(vals)
        Next
        ' Only an empty arr gets the no-records line; a table with rows never does.
        If arr.GetLength(0) = 0 Then t.NoRecords()
        t.Close()
        Return t.html
    End Function

    Function FormatValue(ByVal format As String, ByVal value As String) As String
        ' Names not listed, "S" among them, fall through to S at the end, so a misspelt format
        ' name still escapes its value rather than failing.
        Select Case format
            ' An empty name passes the value through unescaped. Callers use it for cells they have
            ' already built as HTML, such as lists joined with "<br>".
            Case "" : Return value
            Case "NONE" : Return NONE(value)
            Case "NoneUnlimited" : Return NoneUnlimited(value)
            Case "TF" : Return TF(value)
            Case "YN" : Return YN(value)
            Case "TB" : Return TB(value)
            Case "BoolEnabled" : Return BoolEnabled(value)
        End Select
        Return S(value)
    End Function
#End Region

#Region " GET SQL CMDS AS ONE STRING "
    Sub GetSqlcmdList(ByVal SQLcmd As String, ByVal param As String, ByRef list As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        ' Passing Nothing as param2 makes JoinRows list only column param, one value per row,
        ' joined with "<br>".
        GetSqlcmdDoubleList(SQLcmd, param, Nothing, "", list, err, values)
    End Sub

    Sub GetSqlcmdDoubleList(ByVal SQLcmd As String, ByVal param1 As String, ByVal param2 As String, ByVal separator As String, ByRef list As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        ' With skipEmpty False, a row whose param2 is empty still gets the separator, giving for
        ' example "2001 / ".
        JoinRows(SQLcmd, param1, param2, separator, False, list, err, values)
    End Sub

    ''' <summary>
    ''' Column param1 of every row, with separator and column param2 (none when param2 is Nothing,
    ''' or when skipEmpty and its value is empty), the rows joined with "<br>".
    ''' </summary>
    Private Sub JoinRows(ByVal SQLcmd As String, ByVal param1 As String, ByVal param2 As String, ByVal separator As String, ByVal skipEmpty As Boolean, ByRef list As String, ByRef err As String, ByVal values() As String)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        ' Cleared first, so a failed query and an empty one both give "", and only err tells them
        ' apart.
        list = ""
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        ' A failed query leaves arr 0 by 0, so the loop is skipped.
        For r As Integer = 0 To arr.GetLength(0) - 1
            If r > 0 Then list &= "<br>"
            ' param1 and param2 name columns as the SELECT list or its aliases spell them, and h
            ' turns them into indexes. Worked example with separator " / ": rows (2000, PT1) and
            ' (2001, empty) give "2000 / PT1<br>2001" when skipEmpty is True, and "2000 /
            ' PT1<br>2001 / " when it is False.
            list &= S(arr(r, h(param1)))
            ' A missing cell is Nothing, which VB's = treats as equal to "", so it is skipped just
            ' like an empty one.
            If param2 IsNot Nothing AndAlso Not (skipEmpty AndAlso arr(r, h(param2)) = "") Then list &= separator & S(arr(r, h(param2)))
        Next
    End Sub

    '###################################################################################################################################################################################
    Sub GetSqlcmdDNandPartitionList(ByVal SQLcmd As String, ByVal param1 As String, ByVal param2 As String, ByVal separator As String, ByRef list As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        ' Same as GetSqlcmdDoubleList, except that a row whose second column is empty shows
        ' without the separator.
        JoinRows(SQLcmd, param1, param2, separator, True, list, err, values)
    End Sub
#End Region

#Region " GET SQL ONE STRING OR TWO STRINGS "
    Sub GetSqlSingleVal(ByVal SQLcmd As String, ByRef val As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        ' The second value is read and thrown away.
        Dim val2 As String = ""
        GetSqlDoubleVal(SQLcmd, val, val2, err, values)
    End Sub

    Sub GetSqlDoubleVal(ByVal SQLcmd As String, ByRef val1 As String, ByRef val2 As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        ' Cleared first, so no rows and a failed query both give "", and only err tells them
        ' apart.
        val1 = ""
        val2 = ""
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        If arr.GetLength(0) = 0 Then Exit Sub
        ' Only the first row counts, read by position: column 0 and, when the query selects more
        ' than one column, column 1. Later rows are ignored.
        val1 = arr(0, 0)
        If arr.GetLength(1) > 1 Then val2 = arr(0, 1)
    End Sub
#End Region

#Region " LISTS - SYS. CONFIG. "

    Sub L_CUCM_Server(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Lists only non-system process nodes (systemnode = 'f'), the same filter
        ' L_CUPS_SysInfo_Test uses for its node names. Empty descriptions show as "< None >".
        HTMLstr = ChapterTable("Server", "select name, description from processnode where systemnode = 'f' order by name", {"Host name / IP address", "Description"}, {"S", "NONE"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_CiscoUnifiedCM(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' The left join keeps a Unified CM that has no process node; its Server cell then escapes
        ' Nothing to an empty string.
        HTMLstr = ChapterTable("Cisco Unified CM", "select c.name, c.description, p.name as server from callmanager c left join processnode p on p.pkid = c.fkprocessnode order by c.name",
                               {"Name", "Description", "Server"}, {"S", "NONE", "S"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_CiscoUnifiedCMGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' One row per member, ordered by priority within each group, since ChapterTable does no
        ' grouping. A group without members still gives one row, with an empty priority and "<
        ' None >" for the member. tftpdefault is a t/f flag shown as Yes/No.
        HTMLstr = ChapterTable("Cisco Unified CM Group", "select g.name, m.priority, c.name as callmanager, g.tftpdefault from callmanagergroup g left join callmanagergroupmember m on m.fkcallmanagergroup = g.pkid left join callmanager c on c.pkid = m.fkcallmanager order by g.name, m.priority",
                               {"Name", "Priority", "Cisco Unified CM", "Auto-registration default"}, {"S", "S", "NONE", "YN"}, err)
    End Sub

    Sub L_CUCM_PhoneNTPReference(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' The mode name is looked up by enum in typephonentpmode; an enum with no match leaves the
        ' cell empty, shown as "< None >".
        HTMLstr = ChapterTable("Phone NTP Reference", "select n.ipaddress, n.description, t.name as mode from phonentp n left join typephonentpmode t on t.enum = n.tkphonentpmode order by n.ipaddress",
                               {"IP address", "Description", "Mode"}, {"S", "NONE", "NONE"}, err)
    End Sub

    Sub L_CUCM_DateTimeGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Time zone and date format are shown as stored, escaped, with "< None >" for empty ones.
        HTMLstr = ChapterTable("Date/Time Group", "select name, timezone, dateformat from datetimesetting order by name", {"Name", "Time zone", "Date format"}, {"S", "NONE", "NONE"}, err)
    End Sub

    Sub L_CUCM_PresenceGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Presence Group", "select name, description from presencegroup order by name", {"Name", "Description"}, {"S", "NONE"}, err)
    End Sub

    ''' <summary>
    ''' Takes the client as an argument, which hides the module's axl field inside this function;
    ''' L_CUCM_Region passes that same field. If the reply lacks return or region, reading through
    ''' it throws, for the caller's Catch to handle.
    ''' </summary>
    Function GetRegionbyUUID(ByVal axl As Cisco_AXL.AXLAPIService, ByVal uuid As String) As Cisco_AXL.XRegion
        Dim req As New Cisco_AXL.NameAndGUIDRequest
        req.uuid = uuid
        Return axl.getRegion(req).return.region
    End Function

    Sub L_CUCM_Region(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Works in two stages. SQL supplies only the regions' pkids, in name order; then each
        ' region is fetched whole through getRegion to read its relations to other regions, and
        ' the table shows one row per relation.
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        GetSqlcmdArr("select pkid from region order by name", arr, h, err)
        If err <> "" Then
            HTMLstr = strErrorOccuredC
            Exit Sub
        End If
        ' The table is sized by the number of regions, while rows are added per related region.
        Dim t As New CTable(arr.GetLength(0), "Region")
        t.AddHeader({"Region", "To region", "Audio codec", "Video bandwidth (kbps)"})
        Try
            ' One AXL round trip per region, so the chapter's time grows with the region count.
            ' The first call that fails ends the loop, and the whole chapter becomes
            ' strErrorOccuredC.
            For r As Integer = 0 To arr.GetLength(0) - 1
                Dim region As Cisco_AXL.XRegion = GetRegionbyUUID(axl, arr(r, 0))
                For Each rel As Cisco_AXL.XRegionRelatedRegion In region.relatedRegions
                    ' bandwidth goes through NONE and videoBandwidth through NoneUnlimited, so a
                    ' video value of "0" reads "Unlimited".
                    t.AddRow({S(region.name), S(rel.regionName), NONE(rel.bandwidth), NoneUnlimited(rel.videoBandwidth)})
                Next
            Next
        Catch ex As Exception
            ' Unlike GetSqlcmdArr, this Catch writes nothing to the log.
            err = AxlError(ex)
            HTMLstr = strErrorOccuredC
            Exit Sub
        End Try
        ' A region with an empty relations list adds no rows, so the no-records line appears only
        ' when there are no regions at all.
        If arr.GetLength(0) = 0 Then t.NoRecords()
        t.Close()
        HTMLstr = t.html
    End Sub

    Sub L_CUCM_DevicePool(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Every join is a left join, so a pool missing any reference still shows, with "< None >"
        ' in that column.
        HTMLstr = ChapterTable("Device Pool", "select p.name, g.name as cmgroup, d.name as datetime, r.name as region, l.name as location from devicepool p left join callmanagergroup g on g.pkid = p.fkcallmanagergroup left join datetimesetting d on d.pkid = p.fkdatetimesetting left join region r on r.pkid = p.fkregion left join location l on l.pkid = p.fklocation order by p.name",
                               {"Name", "Cisco Unified CM Group", "Date/Time Group", "Region", "Location"}, {"S", "NONE", "NONE", "NONE", "NONE"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_DeviceMobilityGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Device Mobility Group", "select name, description from devicemobilitygroup order by name", {"Name", "Description"}, {"S", "NONE"}, err)
    End Sub

    Sub L_CUCM_DeviceMobilityInfo(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' One row per device pool mapped to the entry through devicepooldevicemobilitymap. The
        ' mask is shown as the stored bit count.
        HTMLstr = ChapterTable("Device Mobility Info", "select m.name, m.subnet, m.subnetmasksz, p.name as devicepool from devicemobility m left join devicepooldevicemobilitymap x on x.fkdevicemobility = m.pkid left join devicepool p on p.pkid = x.fkdevicepool order by m.name, p.name",
                               {"Name", "Subnet", "Subnet mask (bits)", "Device pool"}, {"S", "S", "S", "NONE"}, err)
    End Sub

    Sub L_CUCM_DHCPServer(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' The process node supplies the server's name; the other columns come from dhcpserver
        ' itself.
        HTMLstr = ChapterTable("DHCP Server", "select p.name, d.primarydnsipaddress, d.domainname, d.primarytftpserveripaddress from dhcpserver d left join processnode p on p.pkid = d.fkprocessnode order by p.name",
                               {"Server", "Primary DNS", "Domain name", "TFTP server"}, {"S", "NONE", "NONE", "NONE"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_DHCPSubnet(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Two left joins climb from subnet to DHCP server to process node to name the server. Rows
        ' sort by server, then by subnet address.
        HTMLstr = ChapterTable("DHCP Subnet", "select p.name, s.subnetipaddress, s.subnetmask, s.primarystartipaddress, s.primaryendipaddress, s.primaryrouteripaddress from dhcpsubnet s left join dhcpserver d on d.pkid = s.fkdhcpserver left join processnode p on p.pkid = d.fkprocessnode order by p.name, s.subnetipaddress",
                               {"Server", "Subnet", "Subnet mask", "First address", "Last address", "Router"}, {"S", "S", "S", "S", "S", "NONE"}, err)
    End Sub

    Sub L_CUCM_LDAPSystem(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings, ByRef SyncEnabled As Boolean)
        ' Besides the chapter, this reports through SyncEnabled whether LDAP synchronization is
        ' on.
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        GetSqlcmdArr("select c.syncenabled, t.name as servertype from ldapsystemconfig c left join typeldapserver t on t.enum = c.tkldapserver", arr, h, err)
        If err <> "" Then
            HTMLstr = strErrorOccuredC
            Exit Sub
        End If
        ' True only when a row exists and its first column, syncenabled, is "t"; no rows or "f"
        ' give False. On a failed query the method has already returned, and SyncEnabled keeps the
        ' caller's value.
        SyncEnabled = arr.GetLength(0) > 0 AndAlso arr(0, 0) = "t"
        ' BoolEnabled shows the same flag as Enabled or Disabled.
        HTMLstr = ArrTable(arr, "LDAP System", {"Synchronizing from LDAP server", "LDAP server type"}, {"BoolEnabled", "NONE"})
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_LDAPDirectory(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' One row per LDAP host of each directory, in host priority order, with SSL shown as
        ' Yes/No. A directory without hosts shows once, with "< None >" for the server.
        HTMLstr = ChapterTable("LDAP Directory", "select c.name, c.ldapdn, c.usersearchbase, h.hostname, h.portnumber, h.sslenabled from directorypluginconfig c left join directorypluginhost h on h.fkdirectorypluginconfig = c.pkid order by c.name, h.priority",
                               {"Name", "Manager DN", "User search base", "Server", "Port", "SSL"}, {"S", "S", "S", "NONE", "S", "YN"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_LDAPAuthentication(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Rows follow host priority only. Without any configuration row the table shows its
        ' no-records line.
        HTMLstr = ChapterTable("LDAP Authentication", "select a.ldapdn, a.usersearchbase, h.hostname, h.portnumber, h.sslenabled from ldapauthentication a left join ldapauthenticationhost h on h.fkldapauthentication = a.pkid order by h.priority",
                               {"Manager DN", "User search base", "Server", "Port", "SSL"}, {"S", "S", "NONE", "S", "YN"}, err)
    End Sub
    '###################################################################################################################################################################################


    Sub L_CUCM_Location(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Both bandwidths use NoneUnlimited: "0" shows as "Unlimited", an empty value as "< None
        ' >", and anything else escaped.
        HTMLstr = ChapterTable("Location", "select name, kbits, videokbits from location order by name", {"Name", "Audio bandwidth (kbps)", "Video bandwidth (kbps)"}, {"S", "NoneUnlimited", "NoneUnlimited"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_PhysicalLocation(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Physical Location", "select name, description from physicallocation order by name", {"Name", "Description"}, {"S", "NONE"}, err)
    End Sub

    Sub L_CUCM_SRST(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Ports go through S, so an empty port is an empty cell, while the addresses use NONE.
        HTMLstr = ChapterTable("SRST", "select name, ipaddress, port, sipnetworkipaddress, sipport from srst order by name",
                               {"Name", "IP address", "Port", "SIP network address", "SIP port"}, {"S", "NONE", "S", "NONE", "S"}, err)
    End Sub

    Sub L_CUCM_MLPPDomain(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("MLPP Domain", "select name, domainid from mlppdomain order by name", {"Name", "Domain ID"}, {"S", "S"}, err)
    End Sub

    '###################################################################################################################################################################################
    Sub L_CUCM_EnterpriseParameters(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Both parameter chapters read the same processconfig table. Binding systemnode to 't'
        ' keeps the parameters stored on system nodes, while L_CUCM_ServiceParameters binds 'f'
        ' and adds the server and service names.
        HTMLstr = ChapterTable("Enterprise Parameters", "select c.paramname, c.paramvalue from processconfig c join processnode p on p.pkid = c.fkprocessnode where p.systemnode = ? order by c.paramname",
                               {"Parameter", "Value"}, {"S", "NONE"}, err, {"t"})
    End Sub

    Sub L_CUCM_ServiceParameters(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Ordered by server, service and parameter. A tkservice with no match in typeservice
        ' leaves the service as "< None >".
        HTMLstr = ChapterTable("Service Parameters", "select p.name, s.name as service, c.paramname, c.paramvalue from processconfig c join processnode p on p.pkid = c.fkprocessnode left join typeservice s on s.enum = c.tkservice where p.systemnode = ? order by p.name, s.name, c.paramname",
                               {"Server", "Service", "Parameter", "Value"}, {"S", "NONE", "S", "NONE"}, err, {"f"})
    End Sub

#End Region

#Region " LISTS -  SECURITY "

    Sub L_CUCM_PhoneSecurityProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Security profiles of every kind share one table, and the class value bound on typemodel
        ' picks this chapter's rows. It binds "1", the class GetPhones filters devices on, while
        ' L_CUCM_SIPTrunkSecurityProfile binds "18".
        HTMLstr = ChapterTable("Phone Security Profile", "select s.name, s.description, m.name as model, p.name as protocol, d.name as securitymode from securityprofile s join typemodel m on m.enum = s.tkmodel left join typedeviceprotocol p on p.enum = s.tkdeviceprotocol left join typedevicesecuritymode d on d.enum = s.tkdevicesecuritymode where m.tkclass = ? order by s.name",
                               {"Name", "Description", "Phone model", "Protocol", "Device security mode"}, {"S", "NONE", "S", "S", "NONE"}, err, {"1"})
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_SIPTrunkSecurityProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Same table as the phone profiles, bound to class "18", the value L_CUCM_Trunk also uses
        ' for its devices. Digest authentication is a t/f flag shown as Yes/No.
        HTMLstr = ChapterTable("SIP Trunk Security Profile", "select s.name, s.description, d.name as securitymode, s.incomingport, s.enabledigestauthentication from securityprofile s join typemodel m on m.enum = s.tkmodel left join typedevicesecuritymode d on d.enum = s.tkdevicesecuritymode where m.tkclass = ? order by s.name",
                               {"Name", "Description", "Device security mode", "Incoming port", "Digest authentication"}, {"S", "NONE", "NONE", "S", "YN"}, err, {"18"})
    End Sub
#End Region

#Region " LISTS - SERVICE "
    '###################################################################################################################################################################################
    Sub L_CUCM_ApplicationServer(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' The server type is resolved through typeappserver; an empty address reads "< None >".
        HTMLstr = ChapterTable("Application Server", "select a.name, t.name as servertype, a.ipaddress from appserver a left join typeappserver t on t.enum = a.tkappserver order by a.name",
                               {"Name", "Type", "IP address"}, {"S", "NONE", "NONE"}, err)
    End Sub

    Sub L_CUCM_LicenseUnitReport(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' One row per licence feature, with units authorized and used shown as stored, escaped.
        HTMLstr = ChapterTable("License Unit Report", "select t.name, l.unitsauthorized, l.unitsused from licensedistributionused l left join typelicensefeature t on t.enum = l.tklicensefeature order by t.name",
                               {"Feature", "Units authorized", "Units used"}, {"S", "S", "S"}, err)
    End Sub

#End Region

#Region " LISTS - CALL ROUTING - CLASS OF CONTROL "
    '###################################################################################################################################################################################
    Sub L_CUCM_AARGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' A from-to matrix: one row per pair of AAR groups, with its prefix digits. A group with
        ' no matrix entries shows once, with "< None >" for the target.
        HTMLstr = ChapterTable("AAR Group", "select f.name, t.name as togroup, m.prefixdigits from aargroup f left join aargroupmatrix m on m.fkaargroup_from = f.pkid left join aargroup t on t.pkid = m.fkaargroup_to order by f.name, t.name",
                               {"Name", "To AAR group", "Prefix digits"}, {"S", "NONE", "NONE"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_ApplicationDialRules(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' The kind string must equal a typedialpattern name exactly, because DialRulesTable
        ' matches it with =.
        HTMLstr = DialRulesTable("Application Dial Rules", "Application", err)
    End Sub

    Sub L_CUCM_DirectoryLookupDialRules(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = DialRulesTable("Directory Lookup Dial Rules", "Directory Lookup", err)
    End Sub

    ''' <summary>
    ''' The dial rules of one kind (typedialpattern), each with its patterns' parameters in order.
    ''' </summary>
    Function DialRulesTable(ByVal caption As String, ByVal kind As String, ByRef err As String) As String
        ' kind is bound as a value, not spliced into the SQL. Each pattern parameter is a row in
        ' selectionorder, with the rule's name and description repeated on each. A rule without
        ' patterns gives one row with "< None >" for the parameter and an empty value.
        Return ChapterTable(caption, "select r.name, r.description, t.name as parameter, p.value from dialrules r join typedialpattern k on k.enum = r.tkdialpattern left join dialrulespatterns p on p.fkdialrules = r.pkid left join typedialparameter t on t.enum = p.tkdialparameter where k.name = ? order by r.name, p.selectionorder",
                            {"Name", "Description", "Parameter", "Value"}, {"S", "NONE", "NONE", "S"}, err, {kind})
    End Function

    Sub L_CUCM_SIPDialRules(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = DialRulesTable("SIP Dial Rules", "SIP", err)
    End Sub

    '###################################################################################################################################################################################

#End Region

#Region " LISTS - CALL ROUTING - ROUTE PLAN "

    ''' <summary>
    ''' A table of arr's rows (ordered by entry) as ArrTable makes it, but the rows of one entry (the
    ''' same first nKey values) make one row, the other columns' values joined with "<br>".
    ''' </summary>
    Function GroupTable(ByRef arr(,) As String, ByVal caption As String, ByVal headers() As String, ByVal formats() As String, ByVal nKey As Integer) As String
        ' Rows merge only when they are adjacent, so arr must be ordered by its first nKey
        ' columns; every query passed in here orders by those columns first.
        Dim t As New CTable(arr.GetLength(0), caption)
        t.AddHeader(headers)
        Dim vals() As String = Nothing, key As String = Nothing
        For r As Integer = 0 To arr.GetLength(0) - 1
            ' The key is the first nKey values, each followed by a tab, so ("a", "bc") and ("ab",
            ' "c") stay apart. A Nothing cell counts as empty.
            Dim k As String = ""
            For c As Integer = 0 To nKey - 1
                k &= arr(r, c) & vbTab
            Next
            ' When the key matches the row before, each non-key column appends "<br>" and this
            ' row's formatted value, so the values from one row stay aligned line by line across
            ' columns. Example with nKey 1: rows (A, x), (A, y), (B, z) give (A, x<br>y) and (B,
            ' z).
            If k = key Then
                ' When nKey is at least the header count this loop does nothing, so fully equal
                ' rows simply collapse into the first one.
                For c As Integer = nKey To headers.Length - 1
                    vals(c) &= "<br>" & FormatValue(formats(c), arr(r, c))
                Next
                Continue For
            End If
            ' A new key flushes the finished row; at the first row there is nothing to flush yet.
            If vals IsNot Nothing Then t.AddRow(vals)
            key = k
            ReDim vals(headers.Length - 1)
            For c As Integer = 0 To headers.Length - 1
                vals(c) = FormatValue(formats(c), arr(r, c))
            Next
        Next
        ' The last group is only added here, after the loop; vals still being Nothing means arr
        ' had no rows.
        If vals IsNot Nothing Then t.AddRow(vals) Else t.NoRecords()
        t.Close()
        Return t.html
    End Function

    ''' <summary>
    ''' ChapterTable with the rows of one entry grouped as GroupTable does.
    ''' </summary>
    Function GroupChapter(ByVal caption As String, ByVal SQLcmd As String, ByVal headers() As String, ByVal formats() As String, ByVal nKey As Integer, ByRef err As String, Optional ByVal values() As String = Nothing) As String
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        ' Same error rule as ChapterTable: any message in err, including one from an earlier call,
        ' gives strErrorOccuredC.
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        If err <> "" Then Return strErrorOccuredC
        Return GroupTable(arr, caption, headers, formats, nKey)
    End Function

    ''' <summary>
    ''' From one query the detail table of every column and the short one of the first nShort columns.
    ''' </summary>
    Sub PairTables(ByVal caption As String, ByVal SQLcmd As String, ByVal headers() As String, ByVal formats() As String, ByVal nKey As Integer, ByVal nShort As Integer,
                   ByRef err As String, ByRef HTMLdetail As String, ByRef HTMLshort As String, Optional ByVal values() As String = Nothing)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        ' One query serves both tables, and both get the same caption.
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        ' On failure both outputs get the error text, so neither table is left holding older
        ' content.
        If err <> "" Then
            HTMLdetail = strErrorOccuredC
            HTMLshort = strErrorOccuredC
            Exit Sub
        End If
        HTMLdetail = GroupTable(arr, caption, headers, formats, nKey)
        ' The short table shows the first nShort columns and keys on at most those. When nShort is
        ' no more than nKey, every shown column is a key, so rows that differ only in hidden
        ' columns collapse. With nKey 4 and nShort 3, the directory number chapters fold a
        ' number's per-device rows into one short row. Only the first nShort entries of formats
        ' are read.
        HTMLshort = GroupTable(arr, caption, headers.Take(nShort).ToArray(), formats, Math.Min(nKey, nShort))
    End Sub

    ''' <summary>
    ''' Several chapters share this query and differ only in the pattern usage bound to its one ?.
    ''' Only number, partition and description are selected.
    ''' </summary>
    Const PatternSqlC As String = "select n.dnorpattern, p.name as pt, n.description from numplan n left join routepartition p on p.pkid = n.fkroutepartition where n.tkpatternusage = ? order by n.dnorpattern, p.name"
    ''' <summary>
    ''' One row per device a number is mapped to, ordered so that a number's rows are adjacent for
    ''' GroupTable. A number on no device gives one row with no device.
    ''' </summary>
    Const DNSqlC As String = "select n.dnorpattern, p.name as pt, n.description, n.alertingname, d.name as devname from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join devicenumplanmap m on m.fknumplan = n.pkid left join device d on d.pkid = m.fkdevice where n.tkpatternusage = ? order by n.dnorpattern, p.name, d.name"
    ''' <summary>
    ''' The search space comes from the translation's own fkcallingsearchspace_translation.
    ''' blockenable is the t/f flag shown as Blocked.
    ''' </summary>
    Const TranslationSqlC As String = "select n.dnorpattern, p.name as pt, n.description, c.name as css, n.calledpartytransformationmask, n.prefixdigitsout, n.blockenable from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join callingsearchspace c on c.pkid = n.fkcallingsearchspace_translation where n.tkpatternusage = ? order by n.dnorpattern, p.name"
    ''' <summary>
    ''' Here the ? filters routepartition's own tkpatternusage, not numplan's.
    ''' </summary>
    Const PartitionSqlC As String = "select p.name, p.description, s.name as timeschedule from routepartition p left join timeschedule s on s.pkid = p.fktimeschedule where p.tkpatternusage = ? order by p.name"
    ''' <summary>
    ''' One row per member partition, in the search space's sortorder. Grouping on name and
    ''' description keeps that order in the partitions column.
    ''' </summary>
    Const CSSSqlC As String = "select c.name, c.description, p.name as pt from callingsearchspace c left join callingsearchspacemember m on m.fkcallingsearchspace = c.pkid left join routepartition p on p.pkid = m.fkroutepartition where c.tkpatternusage = ? order by c.name, m.sortorder"

    Sub L_CUCM_RouteFilter(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' The clause is shown as stored, escaped. A filter with no dial plan reads "< None >".
        HTMLstr = ChapterTable("Route Filter", "select f.name, d.name as dialplan, f.clause from routefilter f left join dialplan d on d.pkid = f.fkdialplan order by f.name",
                               {"Name", "Dial plan", "Clause"}, {"S", "NONE", "NONE"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_RouteList_RouteGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        ' Column 3 carries each route group's pkid only as the key for the member lookup below.
        ' The loop overwrites it with the member list, so the pkid is never shown.
        GetSqlcmdArr("select d.name, d.description, g.name as routegroup, g.pkid from device d join routelist l on l.fkdevice = d.pkid join routegroup g on g.pkid = l.fkroutegroup order by d.name, l.selectionorder", arr, h, err)
        For r As Integer = 0 To arr.GetLength(0) - 1
            Dim list As String = ""
            ' One extra query per route list and group pairing, bound to that group's pkid; a
            ' group that sits in several lists is looked up each time.
            MemberPortList("select d.name, m.port from routegroupdevicemap m join device d on d.pkid = m.fkdevice where m.fkroutegroup = ? order by m.deviceselectionorder", list, err, {arr(r, 3)})
            ' MemberPortList has already escaped the list, hence the "" format for this column
            ' below.
            arr(r, 3) = list
        Next
        ' err is checked only after all lookups, so a failure in the first query or in any member
        ' query makes the whole chapter strErrorOccuredC.
        If err <> "" Then
            HTMLstr = strErrorOccuredC
            Exit Sub
        End If
        ' Keyed on route list name and description, so each list is one row, with its groups and
        ' their members stacked with "<br>" in selectionorder.
        HTMLstr = GroupTable(arr, "Route List / Route Group", {"Route List", "Description", "Route Group", "Members"}, {"S", "NONE", "S", ""}, 2)
    End Sub

    ''' <summary>
    ''' The members of one route group (values: its pkid) with their ports, in order, joined with ", ".
    ''' </summary>
    Sub MemberPortList(ByVal SQLcmd As String, ByRef list As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        ' Cleared first; a failed lookup leaves "" and sets err for the caller to check.
        list = ""
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        For r As Integer = 0 To arr.GetLength(0) - 1
            If r > 0 Then list &= ", "
            ' Columns are read by position, name then port. Port "0" reads "(all ports)" and any
            ' other value "(port n)", so rows (GW1, 0) and (GW2, 3) give "GW1 (all ports), GW2
            ' (port 3)".
            list &= S(arr(r, 0)) & IIf(arr(r, 1) = "0", " (all ports)", " (port " & S(arr(r, 1)) & ")")
        Next
    End Sub

    Sub L_CUCM_RoutePattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
        ' The usage filter (5) is written into the SQL, not bound. nKey equals the eight headers,
        ' so only fully equal rows merge in the detail table, while the short table keys on
        ' pattern, partition and gateway or route list.
        PairTables("Route Pattern", "select n.dnorpattern, p.name as pt, d.name as devname, n.description, f.name as routefilter, n.blockenable, n.calledpartytransformationmask, n.prefixdigitsout from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join devicenumplanmap m on m.fknumplan = n.pkid left join device d on d.pkid = m.fkdevice left join routefilter f on f.pkid = n.fkroutefilter where n.tkpatternusage = 5 order by n.dnorpattern, p.name",
                   {"Route Pattern", "Partition", "Gateway / Route List", "Description", "Route Filter", "Blocked", "Called party mask", "Prefix digits"}, {"S", "NONE", "NONE", "NONE", "NONE", "YN", "NONE", "NONE"}, 8, 3, err, HTMLstr, HTMLshort)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_HP_HL_LG(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' The joins walk from the pilot to its hunt list device, the list's route entries, each
        ' line group and its numbers, ordered by list and line order. With five key columns, each
        ' pilot, list and line group combination is one row, and only the member numbers stack
        ' with "<br>".
        HTMLstr = GroupChapter("Hunt Pilot / Hunt List / Line Group", "select n.dnorpattern, p.name as pt, d.name as huntlist, g.name as linegroup, a.name as algorithm, mn.dnorpattern as member from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join devicenumplanmap dm on dm.fknumplan = n.pkid left join device d on d.pkid = dm.fkdevice left join routelist l on l.fkdevice = d.pkid left join linegroup g on g.pkid = l.fklinegroup left join typedistributealgorithm a on a.enum = g.tkdistributealgorithm left join linegroupnumplanmap gm on gm.fklinegroup = g.pkid left join numplan mn on mn.pkid = gm.fknumplan where n.tkpatternusage = 7 order by n.dnorpattern, p.name, l.selectionorder, gm.lineselectionorder",
                               {"Hunt Pilot", "Partition", "Hunt List", "Line Group", "Distribution", "Members"}, {"S", "NONE", "NONE", "NONE", "NONE", "NONE"}, 5, err)
    End Sub

    Sub L_CUCM_HuntPilot(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
        ' Six key columns for six headers, so the detail table only drops exact repeats. The short
        ' table shows pilot, partition and hunt list.
        PairTables("Hunt Pilot", "select n.dnorpattern, p.name as pt, d.name as huntlist, n.description, n.alertingname, n.blockenable from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join devicenumplanmap m on m.fknumplan = n.pkid left join device d on d.pkid = m.fkdevice where n.tkpatternusage = 7 order by n.dnorpattern, p.name",
                   {"Hunt Pilot", "Partition", "Hunt List", "Description", "Alerting name", "Blocked"}, {"S", "NONE", "NONE", "NONE", "NONE", "YN"}, 6, 3, err, HTMLstr, HTMLshort)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_SIPRoutePattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
        ' Works like L_CUCM_RoutePattern, with usage 9 and a SIP trunk as the mapped device.
        PairTables("SIP Route Pattern", "select n.dnorpattern, p.name as pt, d.name as devname, n.description, n.blockenable from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join devicenumplanmap m on m.fknumplan = n.pkid left join device d on d.pkid = m.fkdevice where n.tkpatternusage = 9 order by n.dnorpattern, p.name",
                   {"Pattern", "Partition", "SIP Trunk", "Description", "Blocked"}, {"S", "NONE", "NONE", "NONE", "YN"}, 5, 3, err, HTMLstr, HTMLshort)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_TimeScheduleAndPeriod(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Keyed on schedule name and description. Period name, start day and end day each stack
        ' with "<br>", so line n of every column belongs to the same period.
        HTMLstr = GroupChapter("Time Schedule / Time Period", "select s.name, s.description, t.name as timeperiod, ds.name as startday, de.name as endday from timeschedule s left join timescheduletimeperiodmap m on m.fktimeschedule = s.pkid left join timeperiod t on t.pkid = m.fktimeperiod left join typedayofweek ds on ds.enum = t.tkdayofweek_start left join typedayofweek de on de.enum = t.tkdayofweek_end order by s.name, t.name",
                               {"Time Schedule", "Description", "Time Period", "From", "To"}, {"S", "NONE", "NONE", "NONE", "NONE"}, 2, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_Partition(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Binds "2" to PartitionSqlC, the same value L_CUCM_CallingSearchSpace and
        ' L_CUCM_DirectoryNumber bind; the intercom chapters bind "13".
        HTMLstr = ChapterTable("Partition", PartitionSqlC, {"Name", "Description", "Time Schedule"}, {"S", "NONE", "NONE"}, err, {"2"})
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_CallingSearchSpace(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        ' Grouped on name and description, so each search space is one row, with its partitions
        ' stacked in sortorder.
        HTMLstr = GroupChapter("Calling Search Space", CSSSqlC, {"Name", "Description", "Partitions"}, {"S", "NONE", "NONE"}, 2, err, {"2"})
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_IntercomRoutePartition(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Intercom Route Partition", PartitionSqlC, {"Name", "Description", "Time Schedule"}, {"S", "NONE", "NONE"}, err, {"13"})
    End Sub

    Sub L_CUCM_IntercomCallingSearchSpace(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = GroupChapter("Intercom Calling Search Space", CSSSqlC, {"Name", "Description", "Partitions"}, {"S", "NONE", "NONE"}, 2, err, {"13"})
    End Sub

    Sub L_CUCM_IntercomDirectoryNumber(ByRef err As String, ByRef HTMLdetail As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
        ' Same query and layout as L_CUCM_DirectoryNumber, bound to "13" instead of "2".
        PairTables("Intercom Directory Number", DNSqlC, {"Directory Number", "Partition", "Description", "Alerting name", "Devices"}, {"S", "NONE", "NONE", "NONE", "NONE"}, 4, 3, err, HTMLdetail, HTMLshort, {"13"})
    End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_IntercomTranslationPattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
		' TranslationSqlC bound to "14"; L_CUCM_TranslationPattern binds "3". All seven columns
		' are keys, so the detail table only merges exact repeats, and the short table keeps
		' pattern, partition and description.
		PairTables("Intercom Translation Pattern", TranslationSqlC, {"Pattern", "Partition", "Description", "Calling Search Space", "Called party mask", "Prefix digits", "Blocked"},
		           {"S", "NONE", "NONE", "NONE", "NONE", "NONE", "YN"}, 7, 3, err, HTMLstr, HTMLshort, {"14"})
	End Sub

	'###################################################################################################################################################################################
	Sub L_CUCM_ClientMatterCodes(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Client Matter Codes", "select code, description from cmcinfo order by code", {"Code", "Description"}, {"S", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_ForcedAuthorizationCodes(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Forced Authorization Codes", "select name, code, authorizationlevel from facinfo order by name", {"Name", "Code", "Authorization level"}, {"S", "S", "S"}, err)
	End Sub

	Sub L_CUCM_TranslationPattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
		PairTables("Translation Pattern", TranslationSqlC, {"Pattern", "Partition", "Description", "Calling Search Space", "Called party mask", "Prefix digits", "Blocked"},
		           {"S", "NONE", "NONE", "NONE", "NONE", "NONE", "YN"}, 7, 3, err, HTMLstr, HTMLshort, {"3"})
	End Sub

	Sub L_CUCM_CallPark(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' PatternSqlC bound to "0". Directed Call Park binds "12" and Meet-Me binds "1", and all
		' three give the same three-column table.
		HTMLstr = ChapterTable("Call Park", PatternSqlC, {"Number", "Partition", "Description"}, {"S", "NONE", "NONE"}, err, {"0"})
	End Sub

	Sub L_CUCM_DirectedCallPark(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Directed Call Park", PatternSqlC, {"Number", "Partition", "Description"}, {"S", "NONE", "NONE"}, err, {"12"})
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_CallPickupGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Keyed on group name, pickup number and partition. The members are the group's line
		' numbers from pickupgrouplinemap, stacked in number order.
		HTMLstr = GroupChapter("Call Pickup Group", "select g.name, n.dnorpattern, p.name as pt, mn.dnorpattern as member from pickupgroup g left join numplan n on n.pkid = g.fknumplan_pickup left join routepartition p on p.pkid = n.fkroutepartition left join pickupgrouplinemap m on m.fkpickupgroup = g.pkid left join numplan mn on mn.pkid = m.fknumplan_line order by g.name, mn.dnorpattern",
		                       {"Name", "Number", "Partition", "Members"}, {"S", "NONE", "NONE", "NONE"}, 3, err)
	End Sub

	Sub L_CUCM_DirectoryNumber(ByRef err As String, ByRef HTMLdetail As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
		' The detail table is keyed on number, partition, description and alerting name, with the
		' devices stacked. The short table drops the alerting name and devices and collapses to
		' one row per number, partition and description.
		PairTables("Directory Number", DNSqlC, {"Directory Number", "Partition", "Description", "Alerting name", "Devices"}, {"S", "NONE", "NONE", "NONE", "NONE"}, 4, 3, err, HTMLdetail, HTMLshort, {"2"})
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_MeetMeNumberPattern(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Meet-Me Number/Pattern", PatternSqlC, {"Number / Pattern", "Partition", "Description"}, {"S", "NONE", "NONE"}, err, {"1"})
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_RoutePlanReport(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' No usage filter, so every numplan row appears, with its usage named through
		' typepatternusage. With four key columns, the devices a pattern leads to stack in the
		' last column.
		HTMLstr = GroupChapter("Route Plan Report", "select n.dnorpattern, p.name as pt, t.name as patternusage, n.description, d.name as devname from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join typepatternusage t on t.enum = n.tkpatternusage left join devicenumplanmap m on m.fknumplan = n.pkid left join device d on d.pkid = m.fkdevice order by n.dnorpattern, p.name, d.name",
		                       {"Pattern", "Partition", "Type", "Description", "Leads to"}, {"S", "NONE", "S", "NONE", "NONE"}, 4, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_TransformationPattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
		' Two usages, 15 and 20, are written into the SQL and both shown, each with its usage name
		' in the Type column.
		PairTables("Transformation Pattern", "select n.dnorpattern, p.name as pt, t.name as patternusage, n.description, n.callingpartytransformationmask, n.calledpartytransformationmask, n.prefixdigitsout from numplan n left join routepartition p on p.pkid = n.fkroutepartition left join typepatternusage t on t.enum = n.tkpatternusage where n.tkpatternusage = 15 or n.tkpatternusage = 20 order by n.dnorpattern, p.name",
		           {"Pattern", "Partition", "Type", "Description", "Calling party mask", "Called party mask", "Prefix digits"}, {"S", "NONE", "S", "NONE", "NONE", "NONE", "NONE"}, 7, 3, err, HTMLstr, HTMLshort)
	End Sub


#End Region

#Region " LISTS - MEDIA RESOURCES "

	Sub L_CUCM_MobilityConfiguration(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' cond is SQL text spliced into PatternTable's WHERE clause, so it refers to the numplan
		' alias n. Here both usages 16 and 17 are listed, sorted by usage name.
		HTMLstr = PatternTable("Mobility Configuration", "n.tkpatternusage in (16, 17)", err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Annunciator(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' MediaDevices binds the class value "19"; the other media resource chapters differ only
		' in that value and the caption.
		HTMLstr = MediaDevices("Annunciator", "19", err)
	End Sub

	Sub L_CUCM_ConferenceBridge(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = MediaDevices("Conference Bridge", "4", err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_MediaTerminationPoint(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = MediaDevices("Media Termination Point", "5", err)
	End Sub
	'###################################################################################################################################################################################

	Sub L_CUCM_MoHSources(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Sorted by audio source ID; an empty source file reads "< None >".
		HTMLstr = ChapterTable("Music On Hold Audio Source", "select sourceid, name, sourcefile from mohaudiosource order by sourceid",
		                       {"Audio source ID", "Name", "Source file"}, {"S", "S", "NONE"}, err)
	End Sub

	Sub L_CUCM_MoHServers(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The inner join keeps only MoH servers that have a device row, whose name, description
		' and pool are shown.
		HTMLstr = ChapterTable("Music On Hold Server", "select d.name, d.description, p.name as devicepool, s.maxunicastconnections, s.maxmulticastconnections from mohserver s join device d on d.pkid = s.fkdevice left join devicepool p on p.pkid = d.fkdevicepool order by d.name",
		                       {"Name", "Description", "Device pool", "Maximum half-duplex streams", "Maximum multicast connections"}, {"S", "NONE", "NONE", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Transcoder(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = MediaDevices("Transcoder", "22", err)
	End Sub
	'###################################################################################################################################################################################
	''' <summary>
	''' The rows of arr grouped by their first n columns (rows in the query's order): one row per group of
	''' those n columns and one more that holds the other columns of all its rows, each row's values
	''' escaped and joined with " / " (empty ones left out), the rows with "<br>".
	''' </summary>
	Function GroupRows(ByVal arr(,) As String, ByVal n As Integer) As String(,)
		' Groups are kept in the order they first appear. Each entry holds the n key values plus
		' one slot, index n, for the joined rest.
		Dim groups As New List(Of String())
		For r As Integer = 0 To arr.GetLength(0) - 1
			' Dim key(n) makes n + 1 slots, indexes 0 to n; the last one starts as Nothing and
			' only ever collects the joined values.
			Dim key(n) As String
			For c As Integer = 0 To n - 1
				key(c) = arr(r, c)
			Next
			' Only the n key values are compared, so a row starts a new group whenever they differ
			' from the previous group's. Rows with the same key that are not adjacent therefore
			' make separate groups, which is why the queries order by the key columns first.
			If groups.Count = 0 OrElse Not key.Take(n).SequenceEqual(groups.Last.Take(n)) Then groups.Add(key)
			Dim last() As String = groups.Last
			Dim vals As New List(Of String)
			For c As Integer = n To arr.GetLength(1) - 1
				' Empty cells are left out and the kept ones escaped here, so the result's last
				' column is already HTML; left-join misses add nothing.
				If arr(r, c) <> "" Then vals.Add(S(arr(r, c)))
			Next
			' Worked example with n 1: rows (G1, R1, MTP), (G1, R2, empty), (G2, empty, empty)
			' give G1 "R1 / MTP<br>R2", and G2 keeps Nothing because a row without values adds no
			' line. The = "" test is also true for Nothing, so the first line gets no leading
			' <br>.
			If vals.Count > 0 Then last(n) = If(last(n) = "", "", last(n) & "<br>") & String.Join(" / ", vals)
		Next
		' n + 1 columns: first the key values, unescaped so the caller's formatters can handle
		' them, then the joined column.
		Dim res(groups.Count - 1, n) As String
		For g As Integer = 0 To groups.Count - 1
			For c As Integer = 0 To n
				res(g, c) = groups(g)(c)
			Next
		Next
		Return res
	End Function

	''' <summary>
	''' ChapterTable of the rows grouped (GroupRows) by all but the last header's columns; formats name
	''' those columns' formatters, the last column holds the grouped rows.
	''' </summary>
	Function GroupRowsChapter(ByVal caption As String, ByVal SQLcmd As String, ByVal headers() As String, ByVal formats() As String, ByRef err As String, Optional ByVal values() As String = Nothing) As String
		Dim arr(,) As String = Nothing, h As Hashtable = Nothing
		GetSqlcmdArr(SQLcmd, arr, h, err, values)
		If err <> "" Then Return strErrorOccuredC
		' Grouping uses headers.Length - 1 key columns, so four headers group on three. The
		' appended "" format passes the already escaped last column through unchanged, which is
		' why formats lists one entry fewer than headers.
		Return ArrTable(GroupRows(arr, headers.Length - 1), caption, headers, formats.Concat({""}).ToArray())
	End Function

	''' <summary>
	''' The devices of class tkclass (media resources) with their type, device pool and location.
	''' </summary>
	Function MediaDevices(ByVal caption As String, ByVal tkclass As String, ByRef err As String) As String
		' Every device of the bound class, with its model name as the type. Missing pools and
		' locations read "< None >".
		Return ChapterTable(caption, "select d.name, d.description, m.name as model, p.name as devicepool, l.name as location from device d left join typemodel m on m.enum = d.tkmodel left join devicepool p on p.pkid = d.fkdevicepool left join location l on l.pkid = d.fklocation where d.tkclass = ? order by d.name",
		                    {"Name", "Description", "Type", "Device pool", "Location"}, {"S", "NONE", "NONE", "NONE", "NONE"}, err, {tkclass})
	End Function

	''' <summary>
	''' The numbers (numplan) whose pattern usage cond picks, with their usage and partition.
	''' </summary>
	Function PatternTable(ByVal caption As String, ByVal cond As String, ByRef err As String) As String
		' cond is spliced into the WHERE clause as SQL, not bound, so callers pass fixed
		' conditions. Rows sort by usage name, then by number.
		Return ChapterTable(caption, "select u.name as patternusage, n.dnorpattern, r.name as routepartition, n.description from numplan n join typepatternusage u on u.enum = n.tkpatternusage left join routepartition r on r.pkid = n.fkroutepartition where " & cond & " order by u.name, n.dnorpattern",
		                    {"Type", "Number", "Partition", "Description"}, {"S", "S", "NONE", "NONE"}, err)
	End Function
	'###################################################################################################################################################################################
	Sub L_CUCM_MediaResourceGroupsLists(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Groups on name, description and multicast; each member resource adds a line "name /
		' class".
		HTMLstr = GroupRowsChapter("Media Resource Group", "select g.name, g.description, g.multicast, d.name as resourcename, c.name as resourcetype from mediaresourcegroup g left join mediaresourcegroupmember m on m.fkmediaresourcegroup = g.pkid left join device d on d.pkid = m.fkdevice left join typeclass c on c.enum = d.tkclass order by g.name, d.name",
		                     {"Name", "Description", "Multicast", "Resources"}, {"S", "NONE", "YN"}, err)
		' The second chapter is appended to the first and gets the same err. Since err is never
		' cleared, a failed first query also makes this one strErrorOccuredC.
		HTMLstr &= GroupRowsChapter("Media Resource Group List", "select l.name, g.name as mediaresourcegroup from mediaresourcelist l left join mediaresourcelistmember m on m.fkmediaresourcelist = l.pkid left join mediaresourcegroup g on g.pkid = m.fkmediaresourcegroup order by l.name, m.sortorder",
		                     {"Name", "Media resource groups (in order)"}, {"S"}, err)
	End Sub
#End Region

#Region " LISTS - VOICE MAIL "
	'###################################################################################################################################################################################
	Sub L_CUCM_MobileVoiceAccess(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = PatternTable("Mobile Voice Access", "n.tkpatternusage = 18", err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_CiscoVoiceMailPort(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' DeviceLinesTable with class "8": each port is one row, with its lines stacked.
		HTMLstr = DeviceLinesTable("Voice Mail Port", "d.tkclass = ?", {"8"}, err)
	End Sub

	Sub L_CUCM_VoiceMailPilot_Profiles(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The pilot and profile chapters share err as L_CUCM_MediaResourceGroupsLists does, so a
		' failed pilot query also turns the profile table into the error text.
		HTMLstr = ChapterTable("Voice Mail Pilot", "select v.directorynumber, v.description, c.name as css, v.isdefault from voicemessagingpilot v left join callingsearchspace c on c.pkid = v.fkcallingsearchspace order by v.directorynumber",
		                       {"Voice mail pilot number", "Description", "Calling search space", "Default"}, {"S", "NONE", "NONE", "YN"}, err)
		' Each profile names its pilot by number through the left join; a profile with no pilot
		' reads "< None >".
		HTMLstr &= ChapterTable("Voice Mail Profile", "select p.name, p.description, v.directorynumber, p.voicemailboxmask, p.isdefault from voicemessagingprofile p left join voicemessagingpilot v on v.pkid = p.fkvoicemessagingpilot order by p.name",
		                       {"Name", "Description", "Voice mail pilot", "Voice mail box mask", "Default"}, {"S", "NONE", "NONE", "NONE", "YN"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_MWI(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = PatternTable("Message Waiting", "n.tkpatternusage = 6", err)
	End Sub
	'###################################################################################################################################################################################
#End Region

#Region " LISTS - DEVICE - GATEWAYS "

	'###################################################################################################################################################################################
	''' <summary>
	''' The devices that cond picks (over device d, its values as ?) with model, name, description,
	''' device pool, calling search space and each line (number / partition), by model, name and line.
	''' </summary>
	Function DeviceLinesSql(ByVal cond As String) As String
		' Seven columns: model, name, description, pool and CSS, then number and partition for
		' each line, one row per line in numplanindex order. A device without lines gives one row
		' with both left empty. cond is spliced in as SQL, while its ? marks are filled later from
		' values.
		Return "select m.name as model, d.name, d.description, p.name as devicepool, c.name as css, n.dnorpattern, r.name as routepartition from device d left join typemodel m on m.enum = d.tkmodel left join devicepool p on p.pkid = d.fkdevicepool left join callingsearchspace c on c.pkid = d.fkcallingsearchspace left join devicenumplanmap dm on dm.fkdevice = d.pkid left join numplan n on n.pkid = dm.fknumplan left join routepartition r on r.pkid = n.fkroutepartition where " & cond & " order by m.name, d.name, dm.numplanindex"
	End Function

	Function DeviceLinesTable(ByVal caption As String, ByVal cond As String, ByVal values() As String, ByRef err As String) As String
		' Six headers make GroupRows key on the first five columns, leaving the lines as "number /
		' partition" entries stacked with "<br>". For example, a second line with no partition
		' gives "1000 / PT1<br>1001".
		Return GroupRowsChapter(caption, DeviceLinesSql(cond), {"Type", "Name", "Description", "Device pool", "Calling search space", "Lines"}, {"NONE", "S", "NONE", "NONE", "NONE"}, err, values)
	End Function
	'###################################################################################################################################################################################
	Sub L_CUCM_CTIRoutePoint(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = DeviceLinesTable("CTI Route Point", "d.tkclass = ?", {"10"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Gatekeeper(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The left join keeps class-"15" devices that have no gatekeeper settings. enabledevice is
		' a t/f flag shown as Enabled or Disabled.
		HTMLstr = ChapterTable("Gatekeeper", "select d.name, d.description, g.rrqtimetolive, g.retrytimeout, g.enabledevice from device d left join gatekeeper g on g.fkdevice = d.pkid where d.tkclass = ? order by d.name",
		                       {"Host name / IP address", "Description", "Registration request time to live (s)", "Registration retry timeout (s)", "Device"}, {"S", "NONE", "NONE", "NONE", "BoolEnabled"}, err, {"15"})
	End Sub
	Sub L_CUCM_Gateway_MGCP(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' With eight headers, GroupRows keys on the seven gateway, slot and subunit columns, and
		' each endpoint adds a line "port / name / protocol". A subunit without endpoints adds no
		' line.
		HTMLstr = GroupRowsChapter("MGCP Gateway", "select g.domainname, g.description, cg.name as cmgroup, s.slot, sm.name as slotmodule, s.subunit, v.name as subunitmodule, dm.port, d.name as endpoint, p.name as protocol from mgcp g left join callmanagergroup cg on cg.pkid = g.fkcallmanagergroup left join mgcpslotconfig s on s.fkmgcp = g.pkid left join typemgcpslotmodule sm on sm.enum = s.tkmgcpslotmodule left join typemgcpvic v on v.enum = s.tkmgcpvic left join mgcpdevicemember dm on dm.fkmgcp = g.pkid and dm.slot = s.slot and dm.subunit = s.subunit left join device d on d.pkid = dm.fkdevice left join typedeviceprotocol p on p.enum = d.tkdeviceprotocol order by g.domainname, s.slot, s.subunit, dm.port",
		                     {"Domain name", "Description", "Cisco Unified CM Group", "Slot", "Module", "Subunit", "Subunit module", "Endpoints (port / name / protocol)"}, {"S", "NONE", "NONE", "NONE", "NONE", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Gateway_H323(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The two values fill the two ? marks in order: tkclass first, then tkdeviceprotocol.
		HTMLstr = ChapterTable("H.323 Gateway", "select d.name, d.description, p.name as devicepool, c.name as css, l.name as location from device d left join devicepool p on p.pkid = d.fkdevicepool left join callingsearchspace c on c.pkid = d.fkcallingsearchspace left join location l on l.pkid = d.fklocation where d.tkclass = ? and d.tkdeviceprotocol = ? order by d.name",
		                       {"Host name / IP address", "Description", "Device pool", "Calling search space", "Location"}, {"S", "NONE", "NONE", "NONE", "NONE"}, err, {"2", "2"})
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Gateway_Analog(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The same class "2" as H.323 but with protocol "99", shown with their lines through
		' DeviceLinesTable.
		HTMLstr = DeviceLinesTable("Analog Gateway", "d.tkclass = ? and d.tkdeviceprotocol = ?", {"2", "99"}, err)
	End Sub

#End Region

#Region " LISTS - DEVICE - PHONE "
	Sub ListPhonesDetail_HTML(ByRef err As String, ByRef D_HTMLstr As String, ByRef S_HTMLstr As String, ByRef CSVfilename As String)
		' One list of 19 headers feeds both the HTML table and the CSV file, so the order of vals
		' below must match it entry for entry.
		Dim headers() As String = {"Name", "Description", "Model", "Extension", "Label", "Registration", "IP address", "Node", "Time stamp", "MAC address", "Serial number",
		                           "Model number", "Hardware revision", "Version", "Load image", "Neighbor device ID", "Neighbor IP address", "Neighbor port", "Status"}
		Dim t As New CTable(Form1.Phones.Length, "Phones", -1)
		' Two Cstats collect each phone's model and registration text for the summary tables.
		Dim models As New Cstats, registration As New Cstats
		Try
			' The CSV writer is created inside the Try, so an exception from it ends the method's
			' loop before any row, and err gets the plain exception message, not AxlError's
			' wording.
			Dim csv As New Ccsv(CSVfilename)
			t.AddHeader(headers)
			csv.AddHeader(headers)
			For Each p As CPhoneAllInfo In Form1.Phones
				' A phone without RIS data gets an empty RISphoneInfo, so its IP address, node and
				' time stamp read as that object's defaults instead of failing.
				Dim r As RISphoneInfo = If(p.RISphoneInfo, New RISphoneInfo)
				Dim i As PhoneInfo = p.PhoneInfo
				' vals stays unescaped for the CSV, and the HTML row escapes each value through S.
				' The registration text comes from p.registered, and a time stamp of 0 shows
				' blank.
				Dim vals() As String = {p.Name, p.Description, p.Model, p.Extension, p.Label, IIf(p.registered, "Registered", "Unregistered"), r.IP, r.CCMregistered,
				                        IIf(r.Timestamp = 0, "", TimestampToTime(r.Timestamp)), i.MAC_Address, i.Serial_Number, i.Model_Number, i.Hardware_Revision, i.Version,
				                        i.Load_Image, i.neighbor_DeviceID, i.neighbor_IP, i.neighbor_Port, i.process_status}
				t.AddRow(vals.Select(AddressOf S).ToArray())
				csv.Add(vals)
				models.Inc(p.Model)
				' Registration is counted by its display text, vals(5), so the summary shows
				' "Registered" and "Unregistered".
				registration.Inc(vals(5))
			Next
		Catch ex As Exception
			' Any failure stops the loop. The rows added so far stay, and the table is still
			' closed and returned below.
			err = ex.Message
		End Try
		' This tests the phone count, not the rows added, so an early failure with phones present
		' shows no no-records line.
		If Form1.Phones.Length = 0 Then t.NoRecords()
		' Without a licence, GetPhones cuts the list to exactly CTable.UnlicensedRowsC, so equal
		' length is taken as the sign of a cut list. An unlicensed system with exactly that many
		' phones also gets the notice.
		If Not License.Licensed AndAlso Form1.Phones.Length = CTable.UnlicensedRowsC Then t.AddRowSpan("Without a licence only the first " & CTable.UnlicensedRowsC & " phones are listed: the rest needs a licence.")
		t.Close()
		D_HTMLstr = t.html
		' Only the model counts are sorted; registration keeps its order.
		models.Sort()
		S_HTMLstr = models.GetSimpleTable("Phones per model") & registration.GetSimpleTable("Registration")
	End Sub


	Sub L_CUCM_Phone(ByRef err As String, ByRef Titles As ArrayList, ByRef HTMLtables As ArrayList, ByRef PhoneCounters As ArrayList, ByRef settings As CobjSettings)
		' Binds class "1" and profile kind "0" for ModelTables, giving one table per model.
		ModelTables({"1", "0"}, err, Titles, HTMLtables, PhoneCounters)
	End Sub

	''' <summary>
	''' One title, table and count per model of the devices of class values(0) and profile kind values(1)
	''' (tkdeviceprofile), each device with its lines.
	''' </summary>
	Sub ModelTables(ByVal values() As String, ByRef err As String, ByRef Titles As ArrayList, ByRef HTMLtables As ArrayList, ByRef Counters As ArrayList)
		Dim arr(,) As String = Nothing, h As Hashtable = Nothing
		' One row per device line, ordered by model, name and line, with DeviceLinesSql's two ?
		' marks filled from values.
		GetSqlcmdArr(DeviceLinesSql("d.tkclass = ? and d.tkdeviceprofile = ?"), arr, h, err, values)
		' On failure nothing is added to the three lists.
		If err <> "" Then Exit Sub
		' Grouping on five columns (model, name, description, pool, CSS) gives one row per device,
		' with its lines in column 5.
		Dim g(,) As String = GroupRows(arr, 5)
		Dim first As Integer = 0
		' r runs one past the last row, and that extra step flushes the last model's run; AndAlso
		' keeps g(r, 0) from being read at that step. Worked example: models A, A, B flush at r =
		' 2 (rows 0 and 1, count 2) and at r = 3 (row 2, count 1). With no rows the loop doesn't
		' run and nothing is added.
		For r As Integer = 1 To g.GetLength(0)
			If r < g.GetLength(0) AndAlso g(r, 0) = g(first, 0) Then Continue For
			' Rows first to r - 1 with the model column dropped, so column c of part is column c +
			' 1 of g.
			Dim part(r - first - 1, 4) As String
			For i As Integer = 0 To r - first - 1
				For c As Integer = 0 To 4
					part(i, c) = g(first + i, c + 1)
				Next
			Next
			' Titles, HTMLtables and Counters grow in step, one entry per model, so index i of
			' each belongs together. They are appended to, never cleared.
			Titles.Add(g(first, 0))
			HTMLtables.Add(ArrTable(part, g(first, 0), {"Name", "Description", "Device pool", "Calling search space", "Lines"}, {"S", "NONE", "NONE", "NONE", ""}))
			' The count is of devices, not lines, because GroupRows has already folded each
			' device's lines into one row.
			Counters.Add(r - first)
			first = r
		Next
	End Sub
#End Region 'phones

#Region " LISTS - DEVICE - TRUNK "
	Sub L_CUCM_Trunk(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Class "18", the value L_CUCM_SIPTrunkSecurityProfile binds for its profiles. The trunk
		' type is the device's model name.
		HTMLstr = ChapterTable("Trunk", "select d.name, d.description, m.name as model, t.name as protocol, p.name as devicepool, c.name as css from device d left join typemodel m on m.enum = d.tkmodel left join typedeviceprotocol t on t.enum = d.tkdeviceprotocol left join devicepool p on p.pkid = d.fkdevicepool left join callingsearchspace c on c.pkid = d.fkcallingsearchspace where d.tkclass = ? order by d.name",
		                       {"Name", "Description", "Trunk type", "Protocol", "Device pool", "Calling search space"}, {"S", "NONE", "NONE", "NONE", "NONE", "NONE"}, err, {"18"})
	End Sub


	Sub L_CUCM_RemoteDestination(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' ismobilephone and enablemobileconnect are t/f flags shown as Yes/No. The profile is the
		' device the destination hangs on.
		HTMLstr = ChapterTable("Remote Destination", "select r.name, r.destination, d.name as profile, r.ismobilephone, r.enablemobileconnect from remotedestination r left join device d on d.pkid = r.fkdevice order by r.name",
		                       {"Name", "Destination number", "Remote destination profile", "Mobile phone", "Mobile connect"}, {"S", "S", "NONE", "YN", "YN"}, err)
	End Sub

#End Region 'trunk


#Region " LISTS - DEVICE - SETTINGS "

	Sub L_CUCM_DeviceDefaults(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' One row per model and protocol pair in defaults, with its default load, pool and button
		' template.
		HTMLstr = ChapterTable("Device Defaults", "select m.name as model, p.name as protocol, f.loadinformation, d.name as devicepool, t.name as phonetemplate from defaults f left join typemodel m on m.enum = f.tkmodel left join typedeviceprotocol p on p.enum = f.tkdeviceprotocol left join devicepool d on d.pkid = f.fkdevicepool left join phonetemplate t on t.pkid = f.fkphonetemplate order by m.name, p.name",
		                       {"Device type", "Protocol", "Load information", "Device pool", "Phone button template"}, {"S", "S", "NONE", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_FirmwareLoadInformation(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The class value is bound inside the join's ON clause, so defaults rows without matching
		' devices still show. Four headers group on model, protocol and load, and the device names
		' stack with "<br>".
		HTMLstr = GroupRowsChapter("Firmware Load Information", "select m.name as model, p.name as protocol, f.loadinformation, d.name from defaults f left join typemodel m on m.enum = f.tkmodel left join typedeviceprotocol p on p.enum = f.tkdeviceprotocol left join device d on d.tkmodel = f.tkmodel and d.tkdeviceprotocol = f.tkdeviceprotocol and d.tkclass = ? order by m.name, p.name, d.name",
		                     {"Device type", "Protocol", "Default load", "Devices"}, {"S", "S", "NONE"}, err, {"1"})
	End Sub
#End Region

#Region " LISTS - DEVICE SETTING - PHONE "

	Sub L_CUCM_DefaultDeviceProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Binds class "254" with profile kind "3". L_CUCM_DeviceProfile binds "254" with "1", and
		' L_CUCM_Phone binds "1" with "0".
		HTMLstr = ChapterTable("Default Device Profile", "select d.name, d.description, m.name as model, p.name as protocol from device d left join typemodel m on m.enum = d.tkmodel left join typedeviceprotocol p on p.enum = d.tkdeviceprotocol where d.tkclass = ? and d.tkdeviceprofile = ? order by d.name",
		                       {"Name", "Description", "Device type", "Protocol"}, {"S", "NONE", "NONE", "NONE"}, err, {"254", "3"})
	End Sub

	Sub L_CUCM_DeviceProfile(ByRef err As String, ByRef Titles As ArrayList, ByRef HTMLtables As ArrayList, ByRef PhoneCounters As ArrayList, ByRef settings As CobjSettings)
		' Same per-model tables as L_CUCM_Phone, from class "254" and profile kind "1".
		ModelTables({"254", "1"}, err, Titles, HTMLtables, PhoneCounters)
	End Sub


	Sub L_CUCM_PhoneButtonTemplate(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Phone Button Template", "select t.name, m.name as model, t.numofbuttons from phonetemplate t left join typemodel m on m.enum = t.tkmodel order by t.name",
		                       {"Name", "Device type", "Buttons"}, {"S", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_SoftkeyTemplate(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Softkey Template", "select name, description from softkeytemplate order by name",
		                       {"Name", "Description"}, {"S", "NONE"}, err)
	End Sub

	Sub L_CUCM_PhoneServices(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The service URL template is escaped like any other text; an empty one reads "< None >".
		HTMLstr = ChapterTable("Phone Services", "select name, description, urltemplate from telecasterservice order by name",
		                       {"Service name", "Description", "Service URL"}, {"S", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_SIPProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("SIP Profile", "select name, description, timerinvite, timerregister from sipprofile order by name",
		                       {"Name", "Description", "Timer invite expires (s)", "Timer register expires (s)"}, {"S", "NONE", "NONE", "NONE"}, err)
	End Sub
#End Region

#Region " LISTS - DEVICE SETTINGS - DEVICE SETTINGS "
	Sub L_CUCM_CommonDeviceConfiguration(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Both MoH columns join mohaudiosource by source ID rather than pkid, once for user hold
		' and once for network hold, under separate aliases.
		HTMLstr = ChapterTable("Common Device Configuration", "select c.name, u.name as userhold, n.name as networkhold from commondeviceconfig c left join mohaudiosource u on u.sourceid = c.userholdmohaudiosourceid left join mohaudiosource n on n.sourceid = c.networkholdmohaudiosourceid order by c.name",
		                       {"Name", "User hold MoH audio source", "Network hold MoH audio source"}, {"S", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_AccessList(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Groups on name, description and the allowed flag; each member DN mask becomes one line
		' of the last column.
		HTMLstr = GroupRowsChapter("Access List", "select a.name, a.description, a.isallowedtype, m.dnmask from accesslist a left join accesslistmember m on m.fkaccesslist = a.pkid order by a.name, m.dnmask",
		                     {"Name", "Description", "Allowed", "Members"}, {"S", "NONE", "YN"}, err)
	End Sub
#End Region


#Region " LISTS - USER - DEVICES "


	'###################################################################################################################################################################################
	Sub L_CUCM_CommonPhoneProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The DND option is the typedndoption name for the profile's enum.
		HTMLstr = ChapterTable("Common Phone Profile", "select c.name, c.description, t.name as dndoption from commonphoneconfig c left join typedndoption t on t.enum = c.tkdndoption order by c.name",
							   {"Name", "Description", "DND option"}, {"S", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_RemoteDestinationProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Class 20 is written into the SQL here rather than bound.
		HTMLstr = ChapterTable("Remote Destination Profile", "select d.name, d.description, p.name as devicepool, c.name as css from device d left join devicepool p on p.pkid = d.fkdevicepool left join callingsearchspace c on c.pkid = d.fkcallingsearchspace where d.tkclass = 20 order by d.name",
							   {"Name", "Description", "Device Pool", "Calling Search Space"}, {"S", "NONE", "NONE", "NONE"}, err)
	End Sub
#End Region

#Region " LISTS - USER - SETTINGS "
	'###################################################################################################################################################################################
	Sub L_CUCM_RecordingProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Recording Profile", "select r.name, c.name as css, r.recorderdestination from recordingprofile r left join callingsearchspace c on c.pkid = r.fkcallingsearchspace order by r.name",
							   {"Name", "Recording Calling Search Space", "Recording Destination Address"}, {"S", "NONE", "NONE"}, err)
	End Sub
#End Region

#Region " LISTS - USER - CApF "
	'###################################################################################################################################################################################
	Sub L_CUCM_AC_PilotPoint(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The inner join to device lists only pilot points that have a device row.
		HTMLstr = ChapterTable("Pilot Point", "select d.name, d.description, p.name as devicepool from pilotpoint pp join device d on d.pkid = pp.fkdevice left join devicepool p on p.pkid = d.fkdevicepool order by d.name",
							   {"Name", "Description", "Device Pool"}, {"S", "NONE", "NONE"}, err)
	End Sub
#End Region

#Region " LISTS - USER - CApF - AC PHONE PROFILE "
	'###################################################################################################################################################################################
	Sub L_CUCM_ACUser(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' A one-column table of user IDs.
		HTMLstr = ChapterTable("Attendant Console User", "select userid from attendantconsoleuser order by userid", {"User ID"}, {"S"}, err)
	End Sub
#End Region

#Region " LISTS - USER_MGT - PARAMETERS- CREDENTIAL POLICY"
	Sub L_CUCM_CredentialPolicyDefault(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' One row per credential user and credential type, with its three t/f flags shown as
		' Yes/No.
		HTMLstr = ChapterTable("Credential Policy Default", "select u.name as credentialuser, t.name as credential, p.name as policy, d.credmustchange, d.credusercantchange, d.creddoesnotexpire from credentialpolicydefault d left join typecredentialuser u on u.enum = d.tkcredentialuser left join typecredential t on t.enum = d.tkcredential left join credentialpolicy p on p.pkid = d.fkcredentialpolicy order by u.name, t.name",
							   {"Credential user", "Credential type", "Credential policy", "User must change at next login", "User cannot change", "Does not expire"}, {"S", "S", "NONE", "YN", "YN", "YN"}, err)
	End Sub

	'###################################################################################################################################################################################
	Sub L_CUCM_CredentialPolicy(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' Failed logon and expiry days go through NoneUnlimited, so "0" reads "Unlimited"; the
		' other limits are shown as stored.
		HTMLstr = ChapterTable("Credential Policy", "select name, failedlogon, resetfailedlogonminutes, lockoutduration, minimumlength, credexpiresafterdays from credentialpolicy order by name",
							   {"Name", "Failed logon", "Reset failed logon (minutes)", "Lockout duration (minutes)", "Minimum length", "Expires after (days)"}, {"S", "NoneUnlimited", "S", "S", "S", "NoneUnlimited"}, err)
	End Sub
#End Region

#Region "LISTS - USER_MGT - USERS - APPLICATION USER"
	Sub L_CUCM_ApplicationUser(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' isstandard and the two acceptance flags are t/f values shown as Yes/No.
		HTMLstr = ChapterTable("Application User", "select name, isstandard, aclpresencesubscription, acloodrefer from applicationuser order by name",
							   {"User ID", "Standard", "Accept presence subscription", "Accept out-of-dialog REFER"}, {"S", "YN", "YN", "YN"}, err)
	End Sub
#End Region

#Region "LISTS  - USER_MGT - USERS - END USER"
	Sub L_CUCM_EndUser(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("End User", "select userid, firstname, lastname, department, telephonenumber, mailid from enduser order by userid",
							   {"User ID", "First name", "Last name", "Department", "Telephone number", "Mail ID"}, {"S", "NONE", "NONE", "NONE", "NONE", "NONE"}, err)
	End Sub
#End Region

#Region "LISTS  - USER_MGT - USER GROUPS - ROLE"
	Sub L_CUCM_Role(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Role", "select name, description, isstandard from functionrole order by name", {"Name", "Description", "Standard"}, {"S", "NONE", "YN"}, err)
	End Sub

	Sub L_CUCM_UserGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		Dim arr(,) As String = Nothing, h As Hashtable = Nothing
		' Three independent left joins from each group multiply. A group with 2 roles, 3 end users
		' and 1 application user returns 2 × 3 × 1 = 6 rows, which the loop below folds back into
		' one.
		GetSqlcmdArr("select g.name, r.name as role, u.userid, a.name as appuser from dirgroup g left join functionroledirgroupmap rm on rm.fkdirgroup = g.pkid left join functionrole r on r.pkid = rm.fkfunctionrole left join enduserdirgroupmap um on um.fkdirgroup = g.pkid left join enduser u on u.pkid = um.fkenduser left join applicationuserdirgroupmap am on am.fkdirgroup = g.pkid left join applicationuser a on a.pkid = am.fkapplicationuser order by g.name, r.name, u.userid, a.name", arr, h, err)
		If err <> "" Then
			HTMLstr = strErrorOccuredC
			Exit Sub
		End If
		' one row per group; the join repeats roles and members, so each cell keeps every name once
		Dim groups As New List(Of String), cells As New Dictionary(Of String, List(Of String)())
		' groups keeps names in first-seen order, which is the query's name order. For each group,
		' cells holds three lists: roles, end users and application users. Unlike GroupRows, the
		' rows of one group need not be adjacent here.
		For r As Integer = 0 To arr.GetLength(0) - 1
			If Not cells.ContainsKey(arr(r, 0)) Then
				groups.Add(arr(r, 0))
				cells(arr(r, 0)) = {New List(Of String), New List(Of String), New List(Of String)}
			End If
			For c As Integer = 1 To 3
				' Values are escaped before the duplicate test and stored escaped. Empty and
				' missing cells are skipped, since VB's <> treats Nothing as equal to "".
				If arr(r, c) <> "" AndAlso Not cells(arr(r, 0))(c - 1).Contains(S(arr(r, c))) Then cells(arr(r, 0))(c - 1).Add(S(arr(r, c)))
			Next
		Next
		Dim t(groups.Count - 1, 3) As String
		For r As Integer = 0 To groups.Count - 1
			t(r, 0) = groups(r)
			For c As Integer = 1 To 3
				' An empty list shows NONE(""), which is "&lt; None &gt;", and a full one shows
				' its names joined with "<br>". Both are already HTML, hence the "" formats below.
				t(r, c) = If(cells(groups(r))(c - 1).Count = 0, NONE(""), String.Join("<br>", cells(groups(r))(c - 1)))
			Next
		Next
		HTMLstr = ArrTable(t, "User Group", {"Name", "Roles", "End users", "Application users"}, {"S", "", "", ""})
	End Sub
#End Region

#Region "LISTS  - USER_MGT - CAPF PROFILES"
	Sub L_CUCM_ApplicationUserCAPFProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' The inner join to applicationuser keeps only profiles of application users, with one row
		' per profile instance; L_CUCM_EndUserCAPFProfile does the same for end users.
		HTMLstr = ChapterTable("Application User CAPF Profile", "select u.name, c.instanceid, o.name as operation, m.name as authmode from capfprofile c join applicationuser u on u.pkid = c.fkapplicationuser left join typecertificateoperation o on o.enum = c.tkcertificateoperation left join typeauthenticationmode m on m.enum = c.tkauthenticationmode order by u.name, c.instanceid",
							   {"User ID", "Instance ID", "Certificate operation", "Authentication mode"}, {"S", "S", "NONE", "NONE"}, err)
	End Sub

	Sub L_CUCM_EndUserCAPFProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("End User CAPF Profile", "select u.userid, c.instanceid, o.name as operation, m.name as authmode from capfprofile c join enduser u on u.pkid = c.fkenduser left join typecertificateoperation o on o.enum = c.tkcertificateoperation left join typeauthenticationmode m on m.enum = c.tkauthenticationmode order by u.userid, c.instanceid",
							   {"User ID", "Instance ID", "Certificate operation", "Authentication mode"}, {"S", "S", "NONE", "NONE"}, err)
	End Sub


#End Region

#Region "LISTS  - BULK_ADMIN - UPDATE PHONES - SIP REALM"
	Sub L_CUCM_SIPRealm(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		' One row per realm and user pair, both shown as stored.
		HTMLstr = ChapterTable("SIP Realm", "select realm, userid from siprealm order by realm, userid", {"Realm", "User"}, {"S", "S"}, err)
	End Sub
#End Region


End Module
