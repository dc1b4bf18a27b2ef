Imports System.Reflection
Imports System.Windows.Forms
Imports System.Security.Cryptography.X509Certificates


Module AXL_Funcs
#Region " DATA DECLARATIONS "

    Dim axl As New Cisco_AXL.AXLAPIService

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
            If p = "" OrElse p.Length > 3 OrElse Not p.All(AddressOf Char.IsDigit) OrElse CInt(p) > 255 Then Return False
        Next
        Return True
    End Function
    '###################################################################################################################################################################################
    ''' <summary>
    ''' The message for err and the log when an AXL call fails.
    ''' </summary>
    Function AxlError(ByVal ex As Exception) As String
        Dim wex As System.Net.WebException = TryCast(ex, System.Net.WebException)
        If wex Is Nothing Then Return ex.Message
        Dim r As System.Net.HttpWebResponse = TryCast(wex.Response, System.Net.HttpWebResponse)
        If r IsNot Nothing AndAlso r.StatusCode = System.Net.HttpStatusCode.Unauthorized Then Return "The server refused the login: wrong user or password."
        If r Is Nothing Then Return "The server can't be reached: " & wex.Message
        Return wex.Message
    End Function

    ''' <summary>
    ''' Puts each value into the place of the next ? of SQLcmd, quoted, its single quotes doubled.
    ''' </summary>
    Function BindValues(ByVal SQLcmd As String, ByVal values() As String) As String
        If values Is Nothing Then Return SQLcmd
        Dim parts() As String = SQLcmd.Split("?"c)
        Dim sql As String = parts(0)
        For i As Integer = 1 To parts.Length - 1
            sql &= "'" & values(i - 1).Replace("'", "''") & "'" & parts(i)
        Next
        Return sql
    End Function
    '###################################################################################################################################################################################
    Sub AXL_Init(ByVal CCM_IP As String, ByVal user As String, ByVal pswd As String)
        axl.Init(CCM_IP, user, pswd)
    End Sub
#End Region

#Region " GET VERSION "
    '###################################################################################################################################################################################
    Sub GetCCMVersion(ByRef err As String, ByRef CCMVersion As String)
        Try
            Dim res As Cisco_AXL.GetCCMVersionRes = axl.getCCMVersion(New Cisco_AXL.GetCCMVersionReq)
            CCMVersion = res.return.componentVersion.version
        Catch ex As Exception
            err = AxlError(ex)
            CLogger.Err("GetCCMVersion: " & err)
        End Try
    End Sub

    Sub TestCCMVersion(ByRef err As String, ByRef msg As String, ByRef CCMVersion As String, ByRef TestPassed As Boolean)
        TestPassed = False
        GetCCMVersion(err, CCMVersion)
        If err <> "" Then
            msg = "Connection test failed: " & err
            Exit Sub
        End If
        TestPassed = SupportedVersions.Contains(CCMVersion.Split("."c)(0))
        msg = "Unified CM version " & CCMVersion & IIf(TestPassed, " - test passed", " - test failed: the program does not report on this version")
    End Sub
#End Region

#Region " GET PHONES "
    '###################################################################################################################################################################################
    Sub GetPhones(ByRef err As String, ByRef PhoneAllInfo() As CPhoneAllInfo, ByVal licensed As String)
    End Sub
#End Region

#Region " GET SQL CMDS AS ARRAY "
    Sub GetSqlcmdArr(ByVal SQLcmd As String, ByRef arr(,) As String, ByRef h As Hashtable, ByRef err As String, Optional ByVal values() As String = Nothing)
        arr = New String(-1, -1) {}
        h = New Hashtable
        Try
            Dim req As New Cisco_AXL.ExecuteSQLQueryReq
            req.sql = BindValues(SQLcmd, values)
            Dim res As Cisco_AXL.ExecuteSQLQueryRes = axl.executeSQLQuery(req)
            Dim rows As New List(Of Xml.XmlElement())
            If res.return IsNot Nothing Then
                For Each row As Object In res.return
                    rows.Add(CType(row, Xml.XmlNode()).OfType(Of Xml.XmlElement).ToArray())
                Next
            End If
            If rows.Count = 0 Then Exit Sub
            For Each col As Xml.XmlElement In rows(0)
                h(col.LocalName) = h.Count
            Next
            arr = New String(rows.Count - 1, h.Count - 1) {}
            For r As Integer = 0 To rows.Count - 1
                For Each col As Xml.XmlElement In rows(r)
                    If h.ContainsKey(col.LocalName) Then arr(r, h(col.LocalName)) = col.InnerText
                Next
            Next
        Catch ex As Exception
            err = AxlError(ex)
            CLogger.Err("SQL: " & SQLcmd & " : " & err)
        End Try
    End Sub
    '###################################################################################################################################################################################
    Function ArrDisplay(ByRef arr(,) As String, ByVal h As Hashtable) As String
        Dim names(h.Count - 1) As String
        For Each k As String In h.Keys
            names(h(k)) = k
        Next
        Return ArrTable(arr, "", names, Enumerable.Repeat("NONE", names.Length).ToArray())
    End Function
    '###################################################################################################################################################################################
    ''' <summary>
    ''' The usual chapter: one query and a table of its rows, with the columns in the query's order,
    ''' each through the formatter that formats names. An error leaves err set and gives
    ''' strErrorOccuredC.
    ''' </summary>
    Function ChapterTable(ByVal caption As String, ByVal SQLcmd As String, ByVal headers() As String, ByVal formats() As String, ByRef err As String, Optional ByVal values() As String = Nothing) As String
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        If err <> "" Then Return strErrorOccuredC
        Return ArrTable(arr, caption, headers, formats)
    End Function

    ''' <summary>
    ''' A table of arr's rows under headers; each column through the formatter of AXL_Funcs_Helper
    ''' that formats names (S, NONE, NoneUnlimited, TF, YN, TB, BoolEnabled; "" keeps the value).
    ''' </summary>
    Function ArrTable(ByRef arr(,) As String, ByVal caption As String, ByVal headers() As String, ByVal formats() As String) As String
        Dim t As New CTable(arr.GetLength(0), caption)
        t.AddHeader(headers)
        For r As Integer = 0 To arr.GetLength(0) - 1
            Dim vals(headers.Length - 1) As String
            For c As Integer = 0 To headers.Length - 1
                vals(c) = FormatValue(formats(c), arr(r, c))
            Next
            t.AddRow(vals)
        Next
        If arr.GetLength(0) = 0 Then t.NoRecords()
        t.Close()
        Return t.html
    End Function

    Function FormatValue(ByVal format As String, ByVal value As String) As String
        Select Case format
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
        GetSqlcmdDoubleList(SQLcmd, param, Nothing, "", list, err, values)
    End Sub

    Sub GetSqlcmdDoubleList(ByVal SQLcmd As String, ByVal param1 As String, ByVal param2 As String, ByVal separator As String, ByRef list As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        list = ""
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        For r As Integer = 0 To arr.GetLength(0) - 1
            If r > 0 Then list &= "<br>"
            list &= S(arr(r, h(param1)))
            If param2 IsNot Nothing Then list &= separator & S(arr(r, h(param2)))
        Next
    End Sub

    '###################################################################################################################################################################################
    Sub GetSqlcmdDNandPartitionList(ByVal SQLcmd As String, ByVal param1 As String, ByVal param2 As String, ByVal separator As String, ByRef list As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        list = ""
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        For r As Integer = 0 To arr.GetLength(0) - 1
            If r > 0 Then list &= "<br>"
            list &= S(arr(r, h(param1)))
            If arr(r, h(param2)) <> "" Then list &= separator & S(arr(r, h(param2)))
        Next
    End Sub
#End Region

#Region " GET SQL ONE STRING OR TWO STRINGS "
    Sub GetSqlSingleVal(ByVal SQLcmd As String, ByRef val As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        Dim val2 As String = ""
        GetSqlDoubleVal(SQLcmd, val, val2, err, values)
    End Sub

    Sub GetSqlDoubleVal(ByVal SQLcmd As String, ByRef val1 As String, ByRef val2 As String, ByRef err As String, Optional ByVal values() As String = Nothing)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        val1 = ""
        val2 = ""
        GetSqlcmdArr(SQLcmd, arr, h, err, values)
        If arr.GetLength(0) = 0 Then Exit Sub
        val1 = arr(0, 0)
        If arr.GetLength(1) > 1 Then val2 = arr(0, 1)
    End Sub
#End Region

#Region " LISTS - SYS. CONFIG. "

    Sub L_CUCM_Server(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Server", "select name, description from processnode where systemnode = 'f' order by name", {"Host name / IP address", "Description"}, {"S", "NONE"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_CiscoUnifiedCM(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Cisco Unified CM", "select c.name, c.description, p.name as server from callmanager c left join processnode p on p.pkid = c.fkprocessnode order by c.name",
                               {"Name", "Description", "Server"}, {"S", "NONE", "S"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_CiscoUnifiedCMGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Cisco Unified CM Group", "select g.name, m.priority, c.name as callmanager, g.tftpdefault from callmanagergroup g left join callmanagergroupmember m on m.fkcallmanagergroup = g.pkid left join callmanager c on c.pkid = m.fkcallmanager order by g.name, m.priority",
                               {"Name", "Priority", "Cisco Unified CM", "Auto-registration default"}, {"S", "S", "NONE", "YN"}, err)
    End Sub

    Sub L_CUCM_PhoneNTPReference(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_DateTimeGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Date/Time Group", "select name, timezone, dateformat from datetimesetting order by name", {"Name", "Time zone", "Date format"}, {"S", "NONE", "NONE"}, err)
    End Sub

    Sub L_CUCM_PresenceGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Function GetRegionbyUUID(ByVal axl As Cisco_AXL.AXLAPIService, ByVal uuid As String) As Cisco_AXL.XRegion
        Dim req As New Cisco_AXL.NameAndGUIDRequest
        req.uuid = uuid
        Return axl.getRegion(req).return.region
    End Function

    Sub L_CUCM_Region(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        Dim arr(,) As String = Nothing, h As Hashtable = Nothing
        GetSqlcmdArr("select pkid from region order by name", arr, h, err)
        If err <> "" Then
            HTMLstr = strErrorOccuredC
            Exit Sub
        End If
        Dim t As New CTable(arr.GetLength(0), "Region")
        t.AddHeader({"Region", "To region", "Audio codec", "Video bandwidth (kbps)"})
        Try
            For r As Integer = 0 To arr.GetLength(0) - 1
                Dim region As Cisco_AXL.XRegion = GetRegionbyUUID(axl, arr(r, 0))
                For Each rel As Cisco_AXL.XRegionRelatedRegion In region.relatedRegions
                    t.AddRow({S(region.name), S(rel.regionName), NONE(rel.bandwidth), NoneUnlimited(rel.videoBandwidth)})
                Next
            Next
        Catch ex As Exception
            err = AxlError(ex)
            HTMLstr = strErrorOccuredC
            Exit Sub
        End Try
        If arr.GetLength(0) = 0 Then t.NoRecords()
        t.Close()
        HTMLstr = t.html
    End Sub

    Sub L_CUCM_DevicePool(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Device Pool", "select p.name, g.name as cmgroup, d.name as datetime, r.name as region, l.name as location from devicepool p left join callmanagergroup g on g.pkid = p.fkcallmanagergroup left join datetimesetting d on d.pkid = p.fkdatetimesetting left join region r on r.pkid = p.fkregion left join location l on l.pkid = p.fklocation order by p.name",
                               {"Name", "Cisco Unified CM Group", "Date/Time Group", "Region", "Location"}, {"S", "NONE", "NONE", "NONE", "NONE"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_DeviceMobilityGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_DeviceMobilityInfo(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_DHCPServer(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_DHCPSubnet(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_LDAPSystem(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings, ByRef SyncEnabled As Boolean)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_LDAPDirectory(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_LDAPAuthentication(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################


    Sub L_CUCM_Location(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
        HTMLstr = ChapterTable("Location", "select name, kbits, videokbits from location order by name", {"Name", "Audio bandwidth (kbps)", "Video bandwidth (kbps)"}, {"S", "NoneUnlimited", "NoneUnlimited"}, err)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_PhysicalLocation(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_SRST(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_MLPPDomain(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    '###################################################################################################################################################################################
    Sub L_CUCM_EnterpriseParameters(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_ServiceParameters(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

#End Region

#Region " LISTS -  SECURITY "

    Sub L_CUCM_PhoneSecurityProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_SIPTrunkSecurityProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
#End Region

#Region " LISTS - SERVICE "
    '###################################################################################################################################################################################
    Sub L_CUCM_ApplicationServer(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_LicenseUnitReport(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

#End Region

#Region " LISTS - CALL ROUTING - CLASS OF CONTROL "
    '###################################################################################################################################################################################
    Sub L_CUCM_AARGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_ApplicationDialRules(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_DirectoryLookupDialRules(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_SIPDialRules(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    '###################################################################################################################################################################################

#End Region

#Region " LISTS - CALL ROUTING - ROUTE PLAN "

    Sub L_CUCM_RouteFilter(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_RouteList_RouteGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub MemberPortList(ByVal SQLcmd As String, ByRef list As String, ByRef err As String, Optional ByVal values() As String = Nothing)
    End Sub

    Sub L_CUCM_RoutePattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_HP_HL_LG(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_HuntPilot(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_SIPRoutePattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_TimeScheduleAndPeriod(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_Partition(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_CallingSearchSpace(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub
    '###################################################################################################################################################################################
    Sub L_CUCM_IntercomRoutePartition(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_IntercomCallingSearchSpace(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
    End Sub

    Sub L_CUCM_IntercomDirectoryNumber(ByRef err As String, ByRef HTMLdetail As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
    End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_IntercomTranslationPattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
	End Sub

	'###################################################################################################################################################################################
	Sub L_CUCM_ClientMatterCodes(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_ForcedAuthorizationCodes(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub

	Sub L_CUCM_TranslationPattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
	End Sub

	Sub L_CUCM_CallPark(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub

	Sub L_CUCM_DirectedCallPark(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_CallPickupGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub

	Sub L_CUCM_DirectoryNumber(ByRef err As String, ByRef HTMLdetail As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_MeetMeNumberPattern(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_RoutePlanReport(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_TransformationPattern(ByRef err As String, ByRef HTMLstr As String, ByRef HTMLshort As String, ByRef settings As CobjSettings)
	End Sub


#End Region

#Region " LISTS - MEDIA RESOURCES "

	Sub L_CUCM_MobilityConfiguration(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = PatternTable("Mobility Configuration", "n.tkpatternusage in (16, 17)", err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Annunciator(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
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
		HTMLstr = ChapterTable("Music On Hold Audio Source", "select sourceid, name, sourcefile from mohaudiosource order by sourceid",
		                       {"Audio source ID", "Name", "Source file"}, {"S", "S", "NONE"}, err)
	End Sub

	Sub L_CUCM_MoHServers(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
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
		Dim groups As New List(Of String())
		For r As Integer = 0 To arr.GetLength(0) - 1
			Dim key(n) As String
			For c As Integer = 0 To n - 1
				key(c) = arr(r, c)
			Next
			If groups.Count = 0 OrElse Not key.Take(n).SequenceEqual(groups.Last.Take(n)) Then groups.Add(key)
			Dim last() As String = groups.Last
			Dim vals As New List(Of String)
			For c As Integer = n To arr.GetLength(1) - 1
				If arr(r, c) <> "" Then vals.Add(S(arr(r, c)))
			Next
			If vals.Count > 0 Then last(n) = If(last(n) = "", "", last(n) & "<br>") & String.Join(" / ", vals)
		Next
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
	Function GroupTable(ByVal caption As String, ByVal SQLcmd As String, ByVal headers() As String, ByVal formats() As String, ByRef err As String, Optional ByVal values() As String = Nothing) As String
		Dim arr(,) As String = Nothing, h As Hashtable = Nothing
		GetSqlcmdArr(SQLcmd, arr, h, err, values)
		If err <> "" Then Return strErrorOccuredC
		Return ArrTable(GroupRows(arr, headers.Length - 1), caption, headers, formats.Concat({""}).ToArray())
	End Function

	''' <summary>
	''' The devices of class tkclass (media resources) with their type, device pool and location.
	''' </summary>
	Function MediaDevices(ByVal caption As String, ByVal tkclass As String, ByRef err As String) As String
		Return ChapterTable(caption, "select d.name, d.description, m.name as model, p.name as devicepool, l.name as location from device d left join typemodel m on m.enum = d.tkmodel left join devicepool p on p.pkid = d.fkdevicepool left join location l on l.pkid = d.fklocation where d.tkclass = ? order by d.name",
		                    {"Name", "Description", "Type", "Device pool", "Location"}, {"S", "NONE", "NONE", "NONE", "NONE"}, err, {tkclass})
	End Function

	''' <summary>
	''' The numbers (numplan) whose pattern usage cond picks, with their usage and partition.
	''' </summary>
	Function PatternTable(ByVal caption As String, ByVal cond As String, ByRef err As String) As String
		Return ChapterTable(caption, "select u.name as patternusage, n.dnorpattern, r.name as routepartition, n.description from numplan n join typepatternusage u on u.enum = n.tkpatternusage left join routepartition r on r.pkid = n.fkroutepartition where " & cond & " order by u.name, n.dnorpattern",
		                    {"Type", "Number", "Partition", "Description"}, {"S", "S", "NONE", "NONE"}, err)
	End Function
	'###################################################################################################################################################################################
	Sub L_CUCM_MediaResourceGroupsLists(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = GroupTable("Media Resource Group", "select g.name, g.description, g.multicast, d.name as resourcename, c.name as resourcetype from mediaresourcegroup g left join mediaresourcegroupmember m on m.fkmediaresourcegroup = g.pkid left join device d on d.pkid = m.fkdevice left join typeclass c on c.enum = d.tkclass order by g.name, d.name",
		                     {"Name", "Description", "Multicast", "Resources"}, {"S", "NONE", "YN"}, err)
		HTMLstr &= GroupTable("Media Resource Group List", "select l.name, g.name as mediaresourcegroup from mediaresourcelist l left join mediaresourcelistmember m on m.fkmediaresourcelist = l.pkid left join mediaresourcegroup g on g.pkid = m.fkmediaresourcegroup order by l.name, m.sortorder",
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
		HTMLstr = DeviceLinesTable("Voice Mail Port", "d.tkclass = ?", {"8"}, err)
	End Sub

	Sub L_CUCM_VoiceMailPilot_Profiles(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Voice Mail Pilot", "select v.directorynumber, v.description, c.name as css, v.isdefault from voicemessagingpilot v left join callingsearchspace c on c.pkid = v.fkcallingsearchspace order by v.directorynumber",
		                       {"Voice mail pilot number", "Description", "Calling search space", "Default"}, {"S", "NONE", "NONE", "YN"}, err)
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
		Return "select m.name as model, d.name, d.description, p.name as devicepool, c.name as css, n.dnorpattern, r.name as routepartition from device d left join typemodel m on m.enum = d.tkmodel left join devicepool p on p.pkid = d.fkdevicepool left join callingsearchspace c on c.pkid = d.fkcallingsearchspace left join devicenumplanmap dm on dm.fkdevice = d.pkid left join numplan n on n.pkid = dm.fknumplan left join routepartition r on r.pkid = n.fkroutepartition where " & cond & " order by m.name, d.name, dm.numplanindex"
	End Function

	Function DeviceLinesTable(ByVal caption As String, ByVal cond As String, ByVal values() As String, ByRef err As String) As String
		Return GroupTable(caption, DeviceLinesSql(cond), {"Type", "Name", "Description", "Device pool", "Calling search space", "Lines"}, {"NONE", "S", "NONE", "NONE", "NONE"}, err, values)
	End Function
	'###################################################################################################################################################################################
	Sub L_CUCM_CTIRoutePoint(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = DeviceLinesTable("CTI Route Point", "d.tkclass = ?", {"10"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Gatekeeper(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Gatekeeper", "select d.name, d.description, g.rrqtimetolive, g.retrytimeout, g.enabledevice from device d left join gatekeeper g on g.fkdevice = d.pkid where d.tkclass = ? order by d.name",
		                       {"Host name / IP address", "Description", "Registration request time to live (s)", "Registration retry timeout (s)", "Device"}, {"S", "NONE", "NONE", "NONE", "BoolEnabled"}, err, {"15"})
	End Sub
	Sub L_CUCM_Gateway_MGCP(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = GroupTable("MGCP Gateway", "select g.domainname, g.description, cg.name as cmgroup, s.slot, sm.name as slotmodule, s.subunit, v.name as subunitmodule, dm.port, d.name as endpoint, p.name as protocol from mgcp g left join callmanagergroup cg on cg.pkid = g.fkcallmanagergroup left join mgcpslotconfig s on s.fkmgcp = g.pkid left join typemgcpslotmodule sm on sm.enum = s.tkmgcpslotmodule left join typemgcpvic v on v.enum = s.tkmgcpvic left join mgcpdevicemember dm on dm.fkmgcp = g.pkid and dm.slot = s.slot and dm.subunit = s.subunit left join device d on d.pkid = dm.fkdevice left join typedeviceprotocol p on p.enum = d.tkdeviceprotocol order by g.domainname, s.slot, s.subunit, dm.port",
		                     {"Domain name", "Description", "Cisco Unified CM Group", "Slot", "Module", "Subunit", "Subunit module", "Endpoints (port / name / protocol)"}, {"S", "NONE", "NONE", "NONE", "NONE", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Gateway_H323(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("H.323 Gateway", "select d.name, d.description, p.name as devicepool, c.name as css, l.name as location from device d left join devicepool p on p.pkid = d.fkdevicepool left join callingsearchspace c on c.pkid = d.fkcallingsearchspace left join location l on l.pkid = d.fklocation where d.tkclass = ? and d.tkdeviceprotocol = ? order by d.name",
		                       {"Host name / IP address", "Description", "Device pool", "Calling search space", "Location"}, {"S", "NONE", "NONE", "NONE", "NONE"}, err, {"2", "2"})
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_Gateway_Analog(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = DeviceLinesTable("Analog Gateway", "d.tkclass = ? and d.tkdeviceprotocol = ?", {"2", "99"}, err)
	End Sub

#End Region

#Region " LISTS - DEVICE - PHONE "
	Sub ListPhonesDetail_HTML(ByRef err As String, ByRef D_HTMLstr As String, ByRef S_HTMLstr As String, ByRef CSVfilename As String)
	End Sub


	Sub L_CUCM_Phone(ByRef err As String, ByRef Titles As ArrayList, ByRef HTMLtables As ArrayList, ByRef PhoneCounters As ArrayList, ByRef settings As CobjSettings)
		ModelTables({"1", "0"}, err, Titles, HTMLtables, PhoneCounters)
	End Sub

	''' <summary>
	''' One title, table and count per model of the devices of class values(0) and profile kind values(1)
	''' (tkdeviceprofile), each device with its lines.
	''' </summary>
	Sub ModelTables(ByVal values() As String, ByRef err As String, ByRef Titles As ArrayList, ByRef HTMLtables As ArrayList, ByRef Counters As ArrayList)
		Dim arr(,) As String = Nothing, h As Hashtable = Nothing
		GetSqlcmdArr(DeviceLinesSql("d.tkclass = ? and d.tkdeviceprofile = ?"), arr, h, err, values)
		If err <> "" Then Exit Sub
		Dim g(,) As String = GroupRows(arr, 5)
		Dim first As Integer = 0
		For r As Integer = 1 To g.GetLength(0)
			If r < g.GetLength(0) AndAlso g(r, 0) = g(first, 0) Then Continue For
			Dim part(r - first - 1, 4) As String
			For i As Integer = 0 To r - first - 1
				For c As Integer = 0 To 4
					part(i, c) = g(first + i, c + 1)
				Next
			Next
			Titles.Add(g(first, 0))
			HTMLtables.Add(ArrTable(part, g(first, 0), {"Name", "Description", "Device pool", "Calling search space", "Lines"}, {"S", "NONE", "NONE", "NONE", ""}))
			Counters.Add(r - first)
			first = r
		Next
	End Sub
#End Region 'phones

#Region " LISTS - DEVICE - TRUNK "
	Sub L_CUCM_Trunk(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Trunk", "select d.name, d.description, m.name as model, t.name as protocol, p.name as devicepool, c.name as css from device d left join typemodel m on m.enum = d.tkmodel left join typedeviceprotocol t on t.enum = d.tkdeviceprotocol left join devicepool p on p.pkid = d.fkdevicepool left join callingsearchspace c on c.pkid = d.fkcallingsearchspace where d.tkclass = ? order by d.name",
		                       {"Name", "Description", "Trunk type", "Protocol", "Device pool", "Calling search space"}, {"S", "NONE", "NONE", "NONE", "NONE", "NONE"}, err, {"18"})
	End Sub


	Sub L_CUCM_RemoteDestination(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Remote Destination", "select r.name, r.destination, d.name as profile, r.ismobilephone, r.enablemobileconnect from remotedestination r left join device d on d.pkid = r.fkdevice order by r.name",
		                       {"Name", "Destination number", "Remote destination profile", "Mobile phone", "Mobile connect"}, {"S", "S", "NONE", "YN", "YN"}, err)
	End Sub

#End Region 'trunk


#Region " LISTS - DEVICE - SETTIGS "

	Sub L_CUCM_DeviceDefaults(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Device Defaults", "select m.name as model, p.name as protocol, f.loadinformation, d.name as devicepool, t.name as phonetemplate from defaults f left join typemodel m on m.enum = f.tkmodel left join typedeviceprotocol p on p.enum = f.tkdeviceprotocol left join devicepool d on d.pkid = f.fkdevicepool left join phonetemplate t on t.pkid = f.fkphonetemplate order by m.name, p.name",
		                       {"Device type", "Protocol", "Load information", "Device pool", "Phone button template"}, {"S", "S", "NONE", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_FirmwareLoadInformation(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = GroupTable("Firmware Load Information", "select m.name as model, p.name as protocol, f.loadinformation, d.name from defaults f left join typemodel m on m.enum = f.tkmodel left join typedeviceprotocol p on p.enum = f.tkdeviceprotocol left join device d on d.tkmodel = f.tkmodel and d.tkdeviceprotocol = f.tkdeviceprotocol and d.tkclass = ? order by m.name, p.name, d.name",
		                     {"Device type", "Protocol", "Default load", "Devices"}, {"S", "S", "NONE"}, err, {"1"})
	End Sub
#End Region

#Region " LISTS - DEVICE SETTING - PHONE "

	Sub L_CUCM_DefaultDeviceProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = ChapterTable("Default Device Profile", "select d.name, d.description, m.name as model, p.name as protocol from device d left join typemodel m on m.enum = d.tkmodel left join typedeviceprotocol p on p.enum = d.tkdeviceprotocol where d.tkclass = ? and d.tkdeviceprofile = ? order by d.name",
		                       {"Name", "Description", "Device type", "Protocol"}, {"S", "NONE", "NONE", "NONE"}, err, {"254", "3"})
	End Sub

	Sub L_CUCM_DeviceProfile(ByRef err As String, ByRef Titles As ArrayList, ByRef HTMLtables As ArrayList, ByRef PhoneCounters As ArrayList, ByRef settings As CobjSettings)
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
		HTMLstr = ChapterTable("Common Device Configuration", "select c.name, u.name as userhold, n.name as networkhold from commondeviceconfig c left join mohaudiosource u on u.sourceid = c.userholdmohaudiosourceid left join mohaudiosource n on n.sourceid = c.networkholdmohaudiosourceid order by c.name",
		                       {"Name", "User hold MoH audio source", "Network hold MoH audio source"}, {"S", "NONE", "NONE"}, err)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_AccessList(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
		HTMLstr = GroupTable("Access List", "select a.name, a.description, a.isallowedtype, m.dnmask from accesslist a left join accesslistmember m on m.fkaccesslist = a.pkid order by a.name, m.dnmask",
		                     {"Name", "Description", "Allowed", "Members"}, {"S", "NONE", "YN"}, err)
	End Sub
#End Region


#Region " LISTS - USER - DEVICES "


	'###################################################################################################################################################################################
	Sub L_CUCM_CommonPhoneProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
	'###################################################################################################################################################################################
	Sub L_CUCM_RemoteDestinationProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region " LISTS - USER - SETTINGS "
	'###################################################################################################################################################################################
	Sub L_CUCM_RecordingProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region " LISTS - USER - CApF "
	'###################################################################################################################################################################################
	Sub L_CUCM_AC_PilotPoint(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region " LISTS - USER - CApF - AC PHONE PROFILE "
	'###################################################################################################################################################################################
	Sub L_CUCM_ACUser(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region " LISTS - USER_MGT - PARAMETERS- CREDENTIAL POLICY"
	Sub L_CUCM_CredentialPolicyDefault(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub

	'###################################################################################################################################################################################
	Sub L_CUCM_CredentialPolicy(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region "LISTS - USER_MGT - USERS - APPLICATION USER"
	Sub L_CUCM_ApplicationUser(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region "LISTS  - USER_MGT - USERS - END USER"
	Sub L_CUCM_EndUser(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region "LISTS  - USER_MGT - USER GROUPS - ROLE"
	Sub L_CUCM_Role(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub

	Sub L_CUCM_UserGroup(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region

#Region "LISTS  - USER_MGT - USER GROUPS - ROLE"
	Sub L_CUCM_ApplicationUserCAPFProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub

	Sub L_CUCM_EndUserCAPFProfile(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub


#End Region

#Region "LISTS  - BULK_ADMIN - UPDATE PHONES - SIP REALM"
	Sub L_CUCM_SIPRealm(ByRef err As String, ByRef HTMLstr As String, ByRef settings As CobjSettings)
	End Sub
#End Region


End Module
