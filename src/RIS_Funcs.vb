' Gathers phone details from two sources. GetPhonesByNames asks the RIS SOAP service, through
' RISService, for the records of named phones and flattens each device into a RISphoneInfo entry.
' GetValuesFromPhone downloads a phone's own web page, and TestValuesFromPhone scrapes nine
' labelled fields from that HTML into a PhoneInfo. The scraping goes through ValueBetween, which
' GetValue and its two variants call with a different label and tag pattern for each page layout,
' chosen by tkModel. Routines report failures in a ByRef err string and write it only when
' something goes wrong, so err must be empty on entry for a later check to mean anything.
Imports System
Imports System.Net.Security
Imports System.Net
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Microsoft.VisualBasic
Imports System.Security.Cryptography.X509Certificates
Imports ReportTool.RIS.RISService
Imports ReportTool.RIS

''' <summary>
''' Contains functions for doing stuff with Real-time Information Server
''' </summary>
Module RIS_Funcs

    ''' <summary>
    ''' Downloads a web page from the internet
    ''' </summary>
    Public Sub GetWebPage(ByVal URL As String, ByRef document As String, ByRef err As String)
        ' Any failure lands in err as the exception's message, whether a malformed URL, a timeout
        ' or an HTTP error status, which WebClient raises as a WebException. On failure document
        ' keeps whatever the caller passed in, and err is never cleared on success.
        Try
            ' Using disposes the WebClient even when DownloadString throws.
            Using client As New WebClient
                document = client.DownloadString(URL)
            End Using
        Catch ex As Exception
            err = ex.Message
        End Try
    End Sub

    Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Appends to RISphoneInfos rather than replacing its contents, so a reused list keeps its
    ''' earlier entries. Devices added before an exception also stay in the list. Names is only
    ''' read, although it is passed ByRef.
    ''' </summary>
    Public Sub GetPhonesByNames(ByRef Names As String(), ByRef RISphoneInfos As ArrayList, ByVal CCM_IP As String, ByRef CCM_User As String, ByRef CCM_Pswd As String, ByRef err As String)
        Try
            ' A new proxy is built on every call, so each call also reinstalls the process-wide
            ' certificate callback.
            Dim ris As New RISService(CCM_IP, CCM_User, CCM_Pswd)
            ' SelectCmDevice sends AstHeaderValue as a SOAP header, so a new header object is
            ' attached before the call.
            ris.AstHeaderValue = New AstHeader
            Dim criteria As New CmSelectionCriteria
            ' Asks for one result per requested name. The Integer length is converted to the
            ' criteria's count, and an empty array gives 0.
            criteria.MaxReturnedDevices = Names.Length
            criteria.Class = "Phone"
            criteria.Model = 255
            criteria.Status = "Any"
            criteria.SelectBy = "Name"
            ' Each name becomes one SelectItem, in the same order as Names.
            criteria.SelectItems = Names.Select(Function(n) New SelectItem With {.Item = n}).ToArray()
            ' Starts empty and is passed ByRef, so after the call it holds the StateInfo the
            ' server returned. This routine does not use it afterwards.
            Dim StateInfo As String = ""
            Dim result As SelectCmDeviceResult = ris.SelectCmDevice(StateInfo, criteria)
            ' An absent node list means there is nothing to report. RISphoneInfos stays as it was
            ' and err is left untouched.
            If result.CmNodes Is Nothing Then Exit Sub
            For Each node As CmNode In result.CmNodes
                ' A node without a device array is skipped, and the scan continues with the next
                ' node.
                If node.CmDevices Is Nothing Then Continue For
                For Each dev As CmDevice In node.CmDevices
                    Dim info As New RISphoneInfo
                    info.Name = dev.Name
                    ' Mid is 1-based, so this drops the first three characters of the device name:
                    ' "XYZ112233445566" gives "112233445566". A name of three characters or fewer
                    ' gives an empty string.
                    info.MAC = Mid(dev.Name, 4)
                    info.IP = dev.IpAddress
                    ' Concatenating with an empty string turns the numeric model into its text, so
                    ' 7 becomes "7".
                    info.Model = "" & dev.Model
                    ' Records the name of the node this device was listed under.
                    info.CCMregistered = node.Name
                    ' GetValueOrDefault turns a missing timestamp into 0, which TimestampToTime
                    ' shows as the start of the Unix epoch.
                    info.Timestamp = dev.TimeStamp.GetValueOrDefault()
                    ' Any status other than Registered counts as not registered.
                    info.registered = (dev.Status = CmDevRegStat.Registered)
                    RISphoneInfos.Add(info)
                Next
            Next
        Catch ex As Exception
            ' AxlError builds the message from the exception. The same text is logged with the
            ' routine's name as a prefix.
            err = AxlError(ex)
            CLogger.Err("GetPhonesByNames: " & err)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the actual value corresponding to the requested key
    ''' </summary>
    Public Sub GetValue(ByVal document As String, ByVal Key As String, ByRef Value As String, ByRef err As String)
        ' Bold layout: the label is "<b>Key</b>" and the value sits in the next bold pair. For
        ' "<b>Version</b><b> 9.4 </b>" the label ends at index 14 and the next "<b>" puts the
        ' start at 17. The closing "</b>" is found at 22, and the five characters " 9.4 " trim to
        ' "9.4".
        ValueBetween(document, "<b>" & Key & "</b>", "<b>", "</b>", Key, Value, err)
    End Sub

    Public Sub GetValue_7920(ByVal document As String, ByVal Key As String, ByRef Value As String, ByRef err As String)
        ' Definition-list layout: the label is the <dt> term and the value is the text of the
        ' following <dd>. For example, "<dt>Version</dt><dd>9.4</dd>" gives "9.4".
        ValueBetween(document, "<dt>" & Key & "</dt>", "<dd>", "</dd>", Key, Value, err)
    End Sub

    Public Sub GetValue_7937(ByVal document As String, ByVal Key As String, ByRef Value As String, ByRef err As String)
        ' Colon layout: the empty opening string matches right at the search start, because
        ' IndexOf of an empty string returns the start index. The value therefore runs from just
        ' after "Key:" up to the next "<br>", so "Version: 9.4<br>" gives "9.4" after trimming.
        ValueBetween(document, Key & ":", "", "<br>", Key, Value, err)
    End Sub

    ''' <summary>
    ''' The text between opening and closing that follows the label in the page, without spaces
    ''' around it and with its HTML entities decoded; a page without the label sets err.
    ''' </summary>
    Private Sub ValueBetween(ByVal document As String, ByVal label As String, ByVal opening As String, ByVal closing As String, ByVal Key As String, ByRef Value As String, ByRef err As String)
        ' Cleared first, so a missing label leaves an empty value rather than the caller's old
        ' one.
        Value = ""
        ' Ordinal, case-insensitive search. Only the first occurrence of the label counts, and
        ' later repeats on the page are ignored.
        Dim i As Integer = document.IndexOf(label, StringComparison.OrdinalIgnoreCase)
        If i < 0 Then
            ' Each missing key overwrites err, so when several keys are missing only the last
            ' message survives.
            err = "'" & Key & "' is not on the page"
            Exit Sub
        End If
        ' The search for the opening tag starts after the end of the label, and i lands on the
        ' first character past that tag.
        i = document.IndexOf(opening, i + label.Length, StringComparison.OrdinalIgnoreCase) + opening.Length
        Dim j As Integer = document.IndexOf(closing, i, StringComparison.OrdinalIgnoreCase)
        ' HtmlDecode turns entities such as "&amp;" into "&" before the surrounding whitespace is
        ' trimmed.
        Value = WebUtility.HtmlDecode(document.Substring(i, j - i)).Trim
    End Sub

    Public Sub GetValuesFromPhone(ByVal IP As String, ByRef PhoneInfo As PhoneInfo, ByVal tkModel As String, ByRef err As String)
        Dim document As String = ""
        ' Recorded before the download, so a failed page still shows which address was tried.
        PhoneInfo.device_IP = IP
        ' Requests the phone's root page over plain HTTP, so the certificate callback plays no
        ' part here.
        GetWebPage("http://" & IP & "/", document, err)
        ' Relies on err being empty on entry: a non-empty err from the caller is read as a failed
        ' download, and parsing is skipped.
        If err <> "" Then
            PhoneInfo.process_status = "Page not reachable"
            Exit Sub
        End If
        TestValuesFromPhone(document, PhoneInfo, tkModel, err)
    End Sub

    Public Sub TestValuesFromPhone(ByVal document As String, ByRef PhoneInfo As PhoneInfo, ByVal tkModel As String, ByRef err As String)
        ' The order here fixes the mapping below, since vals(i) holds the value for keys(i). A new
        ' key must be added in both places at the same index.
        Dim keys() As String = {"MAC Address", "Serial Number", "Model Number", "Hardware Revision", "Version", "Load Image", "Neighbor Device ID", "Neighbor IP Address", "Neighbor Port"}
        ' The declared upper bound keys.Length - 1 gives exactly one slot per key.
        Dim vals(keys.Length - 1) As String
        For i As Integer = 0 To keys.Length - 1
            ' tkModel picks the page layout. "30002" uses the <dt>/<dd> form and "431" uses the
            ' "Key:" form. Any other value, including an empty one, uses the bold form.
            Select Case tkModel
                Case "30002" : GetValue_7920(document, keys(i), vals(i), err)
                Case "431" : GetValue_7937(document, keys(i), vals(i), err)
                Case Else : GetValue(document, keys(i), vals(i), err)
            End Select
        Next
        ' A missing key leaves its field as an empty string, while the keys that were found still
        ' fill their fields.
        With PhoneInfo
            .MAC_Address = vals(0)
            .Serial_Number = vals(1)
            .Model_Number = vals(2)
            .Hardware_Revision = vals(3)
            .Version = vals(4)
            .Load_Image = vals(5)
            .neighbor_DeviceID = vals(6)
            .neighbor_IP = vals(7)
            .neighbor_Port = vals(8)
            ' Set to "OK" only when no key was missing and err was empty on entry. Otherwise the
            ' status carries err, which after a miss names the last key that was missing.
            .process_status = IIf(err = "", "OK", err)
        End With
    End Sub


    ''' <summary>
    ''' Treats unixTime as seconds after midnight UTC at the Unix epoch and formats the result with
    ''' the invariant culture, so digits and separators stay the same on any machine. For example,
    ''' 86400 gives the day after the epoch at 00:00:00, followed by " UTC". No conversion to local
    ''' time takes place, and every UInteger value fits within DateTime's range.
    ''' </summary>
    Public Function TimestampToTime(ByRef unixTime As UInteger) As String
        Return New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc).AddSeconds(unixTime).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & " UTC"
    End Function


End Module

Namespace RIS_OLD
    ''' <summary>
    ''' Inherits SoapHeader, which is what allows a proxy property of this type to be named in a
    ''' SoapHeader attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
    System.SerializableAttribute(), _
    System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class AstHeader
        Inherits System.Web.Services.Protocols.SoapHeader

        Private sessionIdField As String

        Public Property SessionId() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' SoapType places this class under the same namespace URI that the RIS proxy's messages use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class CmDevice

        Private nameField As String

        Private ipAddressField As String

        Private dirNumberField As String

        Private classField As DeviceClass

        Private modelField As UInteger

        Private productField As UInteger

        Private boxProductField As UInteger

        Private httpdField As CmDevHttpd

        Private registrationAttemptsField As UInteger

        Private isCtiControllableField As Boolean

        Private loginUserIdField As String

        Private statusField As CmDevRegStat

        Private statusReasonField As UInteger

        Private perfMonObjectField As UInteger

        Private dChannelField As UInteger

        Private descriptionField As String

        Private h323TrunkField As H323Trunk

        Private timeStampField As UInteger

        Public Property Name() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property IpAddress() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property DirNumber() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property [Class]() As DeviceClass
            Get
                Return Nothing
            End Get
            Set(value As DeviceClass)
            End Set
        End Property

        Public Property Model() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property Product() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property BoxProduct() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property Httpd() As CmDevHttpd
            Get
                Return Nothing
            End Get
            Set(value As CmDevHttpd)
            End Set
        End Property

        Public Property RegistrationAttempts() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property IsCtiControllable() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)
            End Set
        End Property

        Public Property LoginUserId() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property Status() As CmDevRegStat
            Get
                Return Nothing
            End Get
            Set(value As CmDevRegStat)
            End Set
        End Property

        Public Property StatusReason() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property PerfMonObject() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property DChannel() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property Description() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property H323Trunk() As H323Trunk
            Get
                Return Nothing
            End Get
            Set(value As H323Trunk)
            End Set
        End Property

        Public Property TimeStamp() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Pairs a node name and return code with a no-change flag and an array of CmDevice entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CmNode

        Private returnCodeField As RisReturnCode

        Private nameField As String

        Private noChangeField As Boolean

        Private cmDevicesField() As CmDevice

        Public Property ReturnCode() As RisReturnCode
            Get
                Return Nothing
            End Get
            Set(value As RisReturnCode)
            End Set
        End Property

        Public Property Name() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property NoChange() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)
            End Set
        End Property

        Public Property CmDevices() As CmDevice()
            Get
                Return Nothing
            End Get
            Set(value As CmDevice())
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the same set of criteria that GetPhonesByNames fills in: device cap, class, model,
    ''' status, node name, selection mode and items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CmSelectionCriteria

        Private maxReturnedDevicesField As UInteger

        Private classField As DeviceClass

        Private modelField As UInteger

        Private statusField As CmDevRegStat

        Private nodeNameField As String

        Private selectByField As CmSelectBy

        Private selectItemsField() As SelectItem

        Public Property MaxReturnedDevices() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property [Class]() As DeviceClass
            Get
                Return Nothing
            End Get
            Set(value As DeviceClass)
            End Set
        End Property

        Public Property Model() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property Status() As CmDevRegStat
            Get
                Return Nothing
            End Get
            Set(value As CmDevRegStat)
            End Set
        End Property

        Public Property NodeName() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property SelectBy() As CmSelectBy
            Get
                Return Nothing
            End Get
            Set(value As CmSelectBy)
            End Set
        End Property

        Public Property SelectItems() As SelectItem()
            Get
                Return Nothing
            End Get
            Set(value As SelectItem())
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CtiDevice

        Private appControlsMediaField As Boolean

        Private deviceNameField As String

        Private deviceStatusField As CtiStatus

        Private deviceStatusReasonField As UInteger

        Private deviceTimeStampField As UInteger

        Public Property AppControlsMedia() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)
            End Set
        End Property

        Public Property DeviceName() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property DeviceStatus() As CtiStatus
            Get
                Return Nothing
            End Get
            Set(value As CtiStatus)
            End Set
        End Property

        Public Property DeviceStatusReason() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property DeviceTimeStamp() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Each item ties an application entry to one CtiDevice and one CtiLine, and CtiNode groups
    ''' these items under a node.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CtiItem

        Private appIdField As String

        Private providerNameField As String

        Private userIdField As String

        Private appIpAddrField As String

        Private appStatusField As CtiStatus

        Private appStatusReasonField As UInteger

        Private appTimeStampField As UInteger

        Private ctiDeviceField As CtiDevice

        Private ctiLineField As CtiLine

        Public Property AppId() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property ProviderName() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property UserId() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property AppIpAddr() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property AppStatus() As CtiStatus
            Get
                Return Nothing
            End Get
            Set(value As CtiStatus)
            End Set
        End Property

        Public Property AppStatusReason() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property AppTimeStamp() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property CtiDevice() As CtiDevice
            Get
                Return Nothing
            End Get
            Set(value As CtiDevice)
            End Set
        End Property

        Public Property CtiLine() As CtiLine
            Get
                Return Nothing
            End Get
            Set(value As CtiLine)
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CtiLine

        Private dirNumberField As String

        Private lineStatusField As CtiStatus

        Private lineStatusReasonField As UInteger

        Private lineTimeStampField As UInteger

        Public Property DirNumber() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property LineStatus() As CtiStatus
            Get
                Return Nothing
            End Get
            Set(value As CtiStatus)
            End Set
        End Property

        Public Property LineStatusReason() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        Public Property LineTimeStamp() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Same shape as CmNode, but holding CtiItem entries in place of devices.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class CtiNode

        Private returnCodeField As RisReturnCode

        Private nameField As String

        Private noChangeField As Boolean

        Private ctiItemsField() As CtiItem

        Public Property ReturnCode() As RisReturnCode
            Get
                Return Nothing
            End Get
            Set(value As RisReturnCode)
            End Set
        End Property

        Public Property Name() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property NoChange() As Boolean
            Get
                Return True
            End Get
            Set(value As Boolean)
            End Set
        End Property

        Public Property CtiItems() As CtiItem()
            Get
                Return Nothing
            End Get
            Set(value As CtiItem())
            End Set
        End Property
    End Class
End Namespace
