' CUCM stand-in: a plain stand-in for the Cisco Unified CM server that ReportTool reads. It serves
' AXL (executeSQLQuery, getCCMVersion, getRegion) and RIS (SelectCmDevice) over HTTPS on
' 127.0.0.1:8443 with HTTP Basic authentication, doing the work on its own SQLite database, which is
' built fresh at start from cucm.sql beside it. It also stands in for the phones: each phone's
' device-information page on port 80 of the phone's own address (table standin_phone). Arguments:
' the SQL file, the server certificate (PKCS#12, password "standin").
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography.X509Certificates
Imports System.Threading
Imports Mono.Data.Sqlite

Module Program
    Const SoapEnv As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const AxlNs As String = "http://www.cisco.com/AXL/API/1.0"
    Const RisNs As String = "http://schemas.cisco.com/ast/soap/"

    Dim db As SqliteConnection
    Dim cert As X509Certificate2
    Dim account As String

    Class Reply
        Public Status As String = "200 OK"
        Public ContentType As String = "text/xml; charset=utf-8"
        Public Body As String = ""
        Public Headers As String = ""
    End Class

    Sub Main(ByVal args() As String)
        db = New SqliteConnection("Data Source=:memory:")
        db.Open()
        Using cmd As SqliteCommand = db.CreateCommand()
            cmd.CommandText = File.ReadAllText(args(0))
            cmd.ExecuteNonQuery()
        End Using
        Dim rows As List(Of Dictionary(Of String, String)) = Query("select username, password from standin_account")
        account = rows(0)("username") & ":" & rows(0)("password")
        cert = New X509Certificate2(args(1), "standin")
        Listen(New IPEndPoint(IPAddress.Loopback, 8443), True)
        For Each phone As Dictionary(Of String, String) In Query("select ipaddress from standin_phone where httpd = 't'")
            Listen(New IPEndPoint(IPAddress.Parse(phone("ipaddress")), 80), False)
        Next
        Console.WriteLine("CUCM stand-in listening on 127.0.0.1:8443")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    Sub Listen(ByVal ep As IPEndPoint, ByVal tls As Boolean)
        Dim listener As New TcpListener(ep)
        listener.Start()
        Dim t As New Thread(Sub()
                                While True
                                    Dim client As TcpClient = listener.AcceptTcpClient()
                                    Dim worker As New Thread(Sub() Serve(client, tls))
                                    worker.IsBackground = True
                                    worker.Start()
                                End While
                            End Sub)
        t.IsBackground = True
        t.Start()
    End Sub

    ''' <summary>
    ''' One HTTP request and its reply on one connection.
    ''' </summary>
    Sub Serve(ByVal client As TcpClient, ByVal tls As Boolean)
        Try
            Using client
                Dim stream As Stream = client.GetStream()
                If tls Then
                    Dim ssl As New SslStream(stream)
                    ssl.AuthenticateAsServer(cert, False, SslProtocols.Tls12, False)
                    stream = ssl
                End If
                Dim head As New StringBuilder
                While Not head.ToString.EndsWith(vbCrLf & vbCrLf)
                    Dim b As Integer = stream.ReadByte()
                    If b < 0 Then Exit Sub
                    head.Append(ChrW(b))
                End While
                Dim lines() As String = head.ToString.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each l As String In lines.Skip(1)
                    Dim i As Integer = l.IndexOf(":"c)
                    If i > 0 Then headers(l.Substring(0, i).Trim) = l.Substring(i + 1).Trim
                Next
                If headers.ContainsKey("Expect") Then WriteText(stream, "HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
                Dim body(CInt(If(headers.ContainsKey("Content-Length"), headers("Content-Length"), "0")) - 1) As Byte
                Dim read As Integer = 0
                While read < body.Length
                    Dim n As Integer = stream.Read(body, read, body.Length - read)
                    If n <= 0 Then Exit While
                    read += n
                End While
                Dim local As IPAddress = CType(client.Client.LocalEndPoint, IPEndPoint).Address
                Dim r As Reply = Handle(lines(0).Split(" "c)(1), headers, Encoding.UTF8.GetString(body), local)
                Dim data() As Byte = Encoding.UTF8.GetBytes(r.Body)
                ' Every reply carries Connection: close and the socket is disposed after it, so
                ' each connection serves one request; a real CUCM keeps HTTP/1.1 connections open
                ' for further requests.
                WriteText(stream, "HTTP/1.1 " & r.Status & vbCrLf & "Content-Type: " & r.ContentType & vbCrLf & r.Headers &
                          "Content-Length: " & data.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(data, 0, data.Length)
                stream.Flush()
            End Using
        Catch ex As Exception
            Console.WriteLine("connection: " & ex.Message)
        End Try
    End Sub

    Sub WriteText(ByVal stream As Stream, ByVal text As String)
        Dim b() As Byte = Encoding.ASCII.GetBytes(text)
        stream.Write(b, 0, b.Length)
    End Sub

    Function Handle(ByVal path As String, ByVal headers As Dictionary(Of String, String), ByVal body As String, ByVal local As IPAddress) As Reply
        Dim phone As List(Of Dictionary(Of String, String)) = Query("select d.name, d.tkmodel, p.* from standin_phone p join device d on d.pkid = p.fkdevice where p.ipaddress = @ip", "@ip", local.ToString)
        ' A connection to any phone address gets the device-information page whatever the path,
        ' method or credentials, whereas a real phone serves that page only at its own path and
        ' other pages elsewhere.
        If phone.Count > 0 Then Return New Reply With {.ContentType = "text/html", .Body = PhonePage(phone(0))}
        ' Only the first standin_account row is accepted, while a real CUCM accepts any user
        ' granted AXL access.
        If Not headers.ContainsKey("Authorization") OrElse headers("Authorization") <> "Basic " & Convert.ToBase64String(Encoding.UTF8.GetBytes(account)) Then
            Return New Reply With {.Status = "401 Unauthorized", .ContentType = "text/plain", .Body = "Unauthorized", .Headers = "WWW-Authenticate: Basic realm=""CUCM""" & vbCrLf}
        End If
        If path.StartsWith("/axl") Then Return Axl(body)
        If path.StartsWith("/realtimeservice/services/RisPort") Then Return Ris(body)
        Return New Reply With {.Status = "404 Not Found", .ContentType = "text/plain", .Body = "Not found"}
    End Function

    ''' <summary>
    ''' One AXL request: the operation is the first element of the SOAP body.
    ''' </summary>
    Function Axl(ByVal body As String) As Reply
        Try
            Dim doc As New XmlDocument
            doc.LoadXml(body)
            Dim op As XmlElement = doc.GetElementsByTagName("Body", SoapEnv)(0).ChildNodes.OfType(Of XmlElement).First()
            Dim result As New StringBuilder
            Select Case op.LocalName
                Case "executeSQLQuery"
                    ' The statement runs on SQLite, so it must follow SQLite's dialect rather than
                    ' that of the database a real CUCM queries, and column names come back
                    ' lower-cased by Query.
                    For Each row As Dictionary(Of String, String) In Query(Child(op, "sql"))
                        result.Append("<row>")
                        For Each col As KeyValuePair(Of String, String) In row
                            result.Append(Element(col.Key, col.Value))
                        Next
                        result.Append("</row>")
                    Next
                Case "getCCMVersion"
                    Dim v As List(Of Dictionary(Of String, String)) = Query("select version from componentversion where softwarecomponent = 'master'")
                    result.Append("<componentVersion>" & Element("version", v(0)("version")) & "</componentVersion>")
                Case "getRegion"
                    Dim region As List(Of Dictionary(Of String, String)) = Query("select pkid, name from region where name = @name or pkid = @uuid",
                                                                                 "@name", Child(op, "name"), "@uuid", Child(op, "uuid"))
                    If region.Count = 0 Then Return Fault("Region not found")
                    result.Append("<region uuid=""" & Esc(region(0)("pkid")) & """>" & Element("name", region(0)("name")) & "<relatedRegions>")
                    For Each rel As Dictionary(Of String, String) In Query("select r.name as regionname, m.bandwidth, m.videobandwidth from regionmatrix m join region r on r.pkid = m.fkregion_b where m.fkregion_a = @pkid order by r.name",
                                                                           "@pkid", region(0)("pkid"))
                        result.Append("<relatedRegion>" & Element("regionName", rel("regionname")) & Element("bandwidth", rel("bandwidth")) &
                                      Element("videoBandwidth", rel("videobandwidth")) & "</relatedRegion>")
                    Next
                    result.Append("</relatedRegions></region>")
                Case Else
                    ' Any other AXL operation gets a fault here, where a real CUCM would carry it
                    ' out.
                    Return Fault("Operation " & op.LocalName & " is not served by the stand-in")
            End Select
            Return New Reply With {.Body = Envelope("<axl:" & op.LocalName & "Response xmlns:axl=""" & AxlNs & """><return>" & result.ToString & "</return></axl:" & op.LocalName & "Response>")}
        Catch ex As Exception
            Return Fault(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' RIS SelectCmDevice (SOAP RPC/encoded): the registration of each phone whose name the
    ''' selection items give, grouped by node; names it doesn't know are left out. The AstHeader
    ''' session header goes back as it came.
    ''' </summary>
    Function Ris(ByVal body As String) As Reply
        Try
            Dim doc As New XmlDocument
            doc.LoadXml(body)
            ' Phones are chosen only by the Item names, matched exactly: the other selection
            ' criteria such as class, model, status and maximum count are ignored, and a wildcard
            ' name matches nothing, unlike real RIS.
            Dim names As List(Of String) = doc.GetElementsByTagName("Item").OfType(Of XmlElement).Where(Function(e) Not e.HasAttribute("href")).Select(Function(e) e.InnerText).ToList()
            Dim found As List(Of Dictionary(Of String, String)) = Query("select n.name as node, d.name, d.tkmodel, p.ipaddress, p.status, p.timestamp from standin_phone p join device d on d.pkid = p.fkdevice join processnode n on n.pkid = p.fkprocessnode order by n.name, d.name").
                Where(Function(r) names.Contains(r("name"))).ToList()
            Dim result As New StringBuilder
            result.Append("<ris:SelectCmDeviceResponse xmlns:ris=""" & RisNs & """ xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:soapenc=""http://schemas.xmlsoap.org/soap/encoding/"" soapenv:encodingStyle=""http://schemas.xmlsoap.org/soap/encoding/"">" &
                          "<SelectCmDeviceResult xsi:type=""ris:SelectCmDeviceResult"">" & Element("TotalDevicesFound", found.Count) &
                          "<CmNodes xsi:type=""soapenc:Array"" soapenc:arrayType=""ris:CmNode[" & found.Select(Function(r) r("node")).Distinct().Count() & "]"">")
            For Each node As IGrouping(Of String, Dictionary(Of String, String)) In found.GroupBy(Function(r) r("node"))
                result.Append("<item xsi:type=""ris:CmNode"">" & Element("ReturnCode", "Ok") & Element("Name", node.Key) & Element("NoChange", "false") &
                              "<CmDevices xsi:type=""soapenc:Array"" soapenc:arrayType=""ris:CmDevice[" & node.Count() & "]"">")
                For Each r As Dictionary(Of String, String) In node
                    result.Append("<item xsi:type=""ris:CmDevice"">" & Element("Name", r("name")) & Element("IpAddress", r("ipaddress")) & Element("Model", r("tkmodel")) &
                                  Element("Status", r("status")) & Element("TimeStamp", r("timestamp")) & "</item>")
                Next
                result.Append("</CmDevices></item>")
            Next
            ' StateInfo is always empty and NoChange always false, so a client can't use the state
            ' to ask for changes only, as it can with real RIS.
            result.Append("</CmNodes></SelectCmDeviceResult>" & Element("StateInfo", "") & "</ris:SelectCmDeviceResponse>")
            Dim header As XmlNode = doc.GetElementsByTagName("AstHeader", RisNs)(0)
            Return New Reply With {.Body = Envelope(result.ToString, If(header Is Nothing, "", header.OuterXml))}
        Catch ex As Exception
            Return Fault(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' A phone's device-information page, from its row: the 7920 (tkmodel 30002) and the 7937
    ''' (tkmodel 431) in their own layouts, every other model in the common one.
    ''' </summary>
    Function PhonePage(ByVal phone As Dictionary(Of String, String)) As String
        Dim items(,) As String = {{"MAC Address", phone("name").Substring(3)}, {"Host Name", phone("name")}, {"Serial Number", phone("serialnumber")},
            {"Model Number", phone("modelnumber")}, {"Hardware Revision", phone("hardwarerevision")}, {"Version", phone("version")}, {"Load Image", phone("loadimage")},
            {"Neighbor Device ID", phone("cdpdeviceid")}, {"Neighbor IP Address", phone("cdpipaddress")}, {"Neighbor Port", phone("cdpport")}}
        Dim page As New StringBuilder("<html><head><title>Device Information</title></head><body><h2>Device Information</h2>" & vbCrLf)
        Dim layout As String = phone("tkmodel")
        page.Append(If(layout = "30002", "<dl>", If(layout = "431", "<p>", "<table>")))
        For i As Integer = 0 To items.GetLength(0) - 1
            Select Case layout
                Case "30002" : page.Append("<dt>" & items(i, 0) & "</dt><dd>" & Esc(items(i, 1)) & "</dd>" & vbCrLf)
                Case "431" : page.Append(items(i, 0) & ": " & Esc(items(i, 1)) & "<br>" & vbCrLf)
                Case Else : page.Append("<tr><td><b>" & items(i, 0) & "</b></td><td width=20></td><td><b>" & Esc(items(i, 1)) & "</b></td></tr>" & vbCrLf)
            End Select
        Next
        Return page.ToString & If(layout = "30002", "</dl>", If(layout = "431", "</p>", "</table>")) & "</body></html>"
    End Function

    Function Child(ByVal op As XmlElement, ByVal name As String) As String
        Dim e As XmlElement = op.ChildNodes.OfType(Of XmlElement).FirstOrDefault(Function(x) x.LocalName = name)
        If e Is Nothing Then Return Nothing
        Return e.InnerText
    End Function

    Function Envelope(ByVal content As String, Optional ByVal header As String = "") As String
        Return "<?xml version=""1.0"" encoding=""utf-8""?><soapenv:Envelope xmlns:soapenv=""" & SoapEnv & """>" & If(header = "", "", "<soapenv:Header>" & header & "</soapenv:Header>") &
            "<soapenv:Body>" & content & "</soapenv:Body></soapenv:Envelope>"
    End Function

    Function Fault(ByVal message As String) As Reply
        ' Faults carry only a Server faultcode and the message, without the detail element with an
        ' error code that real AXL faults include.
        Return New Reply With {.Status = "500 Internal Server Error",
            .Body = Envelope("<soapenv:Fault><faultcode>soapenv:Server</faultcode><faultstring>" & Esc(message) & "</faultstring></soapenv:Fault>")}
    End Function

    Function Element(ByVal name As String, ByVal value As String) As String
        Return "<" & name & ">" & Esc(value) & "</" & name & ">"
    End Function

    Function Esc(ByVal s As String) As String
        If s Is Nothing Then Return ""
        Return Global.System.Security.SecurityElement.Escape(s)
    End Function

    ''' <summary>
    ''' Runs a statement on the database; each row maps its column names (lower case) to values.
    ''' args are parameter names and values in pairs.
    ''' </summary>
    Function Query(ByVal sql As String, ByVal ParamArray args() As String) As List(Of Dictionary(Of String, String))
        Dim rows As New List(Of Dictionary(Of String, String))
        SyncLock db
            Using cmd As SqliteCommand = db.CreateCommand()
                cmd.CommandText = sql
                For i As Integer = 0 To args.Length - 2 Step 2
                    cmd.Parameters.AddWithValue(args(i), If(args(i + 1), CObj(DBNull.Value)))
                Next
                Using reader As SqliteDataReader = cmd.ExecuteReader()
                    While reader.Read()
                        Dim row As New Dictionary(Of String, String)
                        For c As Integer = 0 To reader.FieldCount - 1
                            row(reader.GetName(c).ToLower) = If(reader.IsDBNull(c), "", Convert.ToString(reader.GetValue(c), Globalization.CultureInfo.InvariantCulture))
                        Next
                        rows.Add(row)
                    End While
                End Using
            End Using
        End SyncLock
        Return rows
    End Function
End Module
