Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL

    ''' <summary>
    ''' Proxy for the AXL administration SOAP service. Every operation comes in three forms: a
    ''' synchronous call, a Begin/End pair, and an event-based ...Async call with a ...Completed
    ''' event. The XmlInclude list lets XmlSerializer read and write these derived types where a
    ''' member is declared as a base type. If one is dropped, serializing that subtype throws
    ''' InvalidOperationException because the type was not expected. DesignerCategory("code") makes
    ''' the class open in the code editor rather than the component designer, since
    ''' SoapHttpClientProtocol derives from Component. DebuggerStepThrough makes the debugger step
    ''' over these members. The binding namespace is not the same URI as the element namespace used
    ''' on every operation, and the two must not be merged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIRequest)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(APIResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNumPlan)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XTrunkInfo)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XRuleInstance)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XRuleError)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XDisplayInstance)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XSoftKeySet)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XBLFDirectedCallPark)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType([Error])),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XServiceDependency)),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AXLAPIBinding", [Namespace]:="http://www.cisco.com/AXLAPIService/")>  _
    Public Class AXLAPIService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' One SendOrPostCallback slot per operation, for the event-based form. Each slot has a
        ''' matching private On...OperationCompleted method with the SendOrPostCallback shape: a
        ''' single Object argument and no return value.
        ''' </summary>
        Private getAARGroupOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' None of these fields has an initializer, so this slot and the ones below start as
        ''' Nothing and hold a SendOrPostCallback only once something assigns them.
        ''' </summary>
        Private getPhoneOperationCompleted As System.Threading.SendOrPostCallback

        Private getCallerFilterListOperationCompleted As System.Threading.SendOrPostCallback

        Private getCommonDeviceConfigOperationCompleted As System.Threading.SendOrPostCallback

        Private getDeviceMobilityOperationCompleted As System.Threading.SendOrPostCallback

        Private getDeviceMobilityGroupOperationCompleted As System.Threading.SendOrPostCallback

        Private getPhysicalLocationOperationCompleted As System.Threading.SendOrPostCallback

        Private getSoftKeyTemplateOperationCompleted As System.Threading.SendOrPostCallback

        Private getSoftKeySetOperationCompleted As System.Threading.SendOrPostCallback

        Private getTranscoderOperationCompleted As System.Threading.SendOrPostCallback

        Private getMeetMeOperationCompleted As System.Threading.SendOrPostCallback

        Private getMOHServerOperationCompleted As System.Threading.SendOrPostCallback

        Private getConferenceBridgeOperationCompleted As System.Threading.SendOrPostCallback

        Private getAttendantConsoleUserOperationCompleted As System.Threading.SendOrPostCallback

        Private getAttendantConsoleHuntGroupOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' doDeviceLogin, doDeviceLogout, doDeviceReset and doAuthenticateUser begin with "do"
        ''' rather than "get", and their slots keep that prefix, so name-based lookups across slot,
        ''' method and event must use it too.
        ''' </summary>
        Private doDeviceLoginOperationCompleted As System.Threading.SendOrPostCallback

        Private doDeviceLogoutOperationCompleted As System.Threading.SendOrPostCallback

        Private doDeviceResetOperationCompleted As System.Threading.SendOrPostCallback

        Private doAuthenticateUserOperationCompleted As System.Threading.SendOrPostCallback

        Private getLineOperationCompleted As System.Threading.SendOrPostCallback

        Private getUserOperationCompleted As System.Threading.SendOrPostCallback

        Private getDeviceProfileOperationCompleted As System.Threading.SendOrPostCallback

        Private getTimePeriodOperationCompleted As System.Threading.SendOrPostCallback

        Private getTimeScheduleOperationCompleted As System.Threading.SendOrPostCallback

        Private getRoutePartitionOperationCompleted As System.Threading.SendOrPostCallback

        Private getCSSOperationCompleted As System.Threading.SendOrPostCallback

        Private getTransPatternOperationCompleted As System.Threading.SendOrPostCallback

        Private getTransformationPatternOperationCompleted As System.Threading.SendOrPostCallback

        Private getRoutePatternOperationCompleted As System.Threading.SendOrPostCallback

        Private getHuntPilotOperationCompleted As System.Threading.SendOrPostCallback

        Private getLineGroupOperationCompleted As System.Threading.SendOrPostCallback

        Private getRouteGroupOperationCompleted As System.Threading.SendOrPostCallback

        Private getRouteListOperationCompleted As System.Threading.SendOrPostCallback

        Private getHuntListOperationCompleted As System.Threading.SendOrPostCallback

        Private getCTIRoutePointOperationCompleted As System.Threading.SendOrPostCallback

        Private getDialPlanOperationCompleted As System.Threading.SendOrPostCallback

        Private getDialPlanTagOperationCompleted As System.Threading.SendOrPostCallback

        Private getCallParkOperationCompleted As System.Threading.SendOrPostCallback

        Private getDirectedCallParkOperationCompleted As System.Threading.SendOrPostCallback

        Private getCallPickupGroupOperationCompleted As System.Threading.SendOrPostCallback

        Private getDDIOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' The list operations get one slot each, exactly like the get operations; there is no
        ''' shared slot per request type, even where several operations share ListBySearchString.
        ''' </summary>
        Private listPhoneByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listPhoneByDescriptionOperationCompleted As System.Threading.SendOrPostCallback

        Private listUserByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listRoutePlanByTypeOperationCompleted As System.Threading.SendOrPostCallback

        Private getNumDevicesOperationCompleted As System.Threading.SendOrPostCallback

        Private listServiceParametersOperationCompleted As System.Threading.SendOrPostCallback

        Private listCSSByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private getDevicePoolOperationCompleted As System.Threading.SendOrPostCallback

        Private getCallManagerGroupOperationCompleted As System.Threading.SendOrPostCallback

        Private getVoiceMailPilotOperationCompleted As System.Threading.SendOrPostCallback

        Private getVoiceMailProfileOperationCompleted As System.Threading.SendOrPostCallback

        Private getVoiceMailPortOperationCompleted As System.Threading.SendOrPostCallback

        Private getGatewayEndpointOperationCompleted As System.Threading.SendOrPostCallback

        Private getRouteFilterOperationCompleted As System.Threading.SendOrPostCallback

        Private getServiceParameterOperationCompleted As System.Threading.SendOrPostCallback

        Private getLocationOperationCompleted As System.Threading.SendOrPostCallback

        Private getCMCInfoOperationCompleted As System.Threading.SendOrPostCallback

        Private getFACInfoOperationCompleted As System.Threading.SendOrPostCallback

        Private getRegionOperationCompleted As System.Threading.SendOrPostCallback

        Private getMGCPOperationCompleted As System.Threading.SendOrPostCallback

        Private getCallManagerOperationCompleted As System.Threading.SendOrPostCallback

        Private getProcessNodeOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' listAllProcessNodes, listProcessNodesByService and getProcessNodeService each have a
        ''' separate slot, so completions of these three never share a callback field.
        ''' </summary>
        Private listAllProcessNodesOperationCompleted As System.Threading.SendOrPostCallback

        Private listProcessNodesByServiceOperationCompleted As System.Threading.SendOrPostCallback

        Private getProcessNodeServiceOperationCompleted As System.Threading.SendOrPostCallback

        Private listRoutePartitionByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listDevicePoolByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listPhoneTemplateByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listDeviceByNameAndClassOperationCompleted As System.Threading.SendOrPostCallback

        Private listDeviceByServiceNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listMOHAudioSourceByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private getMOHAudioSourceOperationCompleted As System.Threading.SendOrPostCallback

        Private listMediaResourceListByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private getMediaResourceListOperationCompleted As System.Threading.SendOrPostCallback

        Private listMediaResourceGroupByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private getMediaResourceGroupOperationCompleted As System.Threading.SendOrPostCallback

        Private getUserGroupOperationCompleted As System.Threading.SendOrPostCallback

        Private listLocationByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listAARGroupByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listVoiceMailProfileByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private listGatekeeperByNameOperationCompleted As System.Threading.SendOrPostCallback

        Private getGatekeeperOperationCompleted As System.Threading.SendOrPostCallback

        Private getH323PhoneOperationCompleted As System.Threading.SendOrPostCallback

        Private getH323GatewayOperationCompleted As System.Threading.SendOrPostCallback

        Private getH323TrunkOperationCompleted As System.Threading.SendOrPostCallback

        Private getSIPTrunkOperationCompleted As System.Threading.SendOrPostCallback

        Private getSIPRealmOperationCompleted As System.Threading.SendOrPostCallback

        Private getRecordingProfileOperationCompleted As System.Threading.SendOrPostCallback

        Private getPilotPointOperationCompleted As System.Threading.SendOrPostCallback

        Private getLicenseCapabilitiesOperationCompleted As System.Threading.SendOrPostCallback

        Private getMobileVoiceAccessOperationCompleted As System.Threading.SendOrPostCallback

        Private getIVRUserLocaleOperationCompleted As System.Threading.SendOrPostCallback

        Private getMobilityOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' getCCMVersion's slot is kept separate like the others, although getCCMVersion is one of
        ''' the few operations whose synchronous form calls Invoke.
        ''' </summary>
        Private getCCMVersionOperationCompleted As System.Threading.SendOrPostCallback

        Private getPhoneTemplateOperationCompleted As System.Threading.SendOrPostCallback

        Private getCredentialPolicyOperationCompleted As System.Threading.SendOrPostCallback

        Private getRemoteDestinationOperationCompleted As System.Threading.SendOrPostCallback

        Private getRemoteDestinationProfileOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion slot for executeSQLQueryAsync. It pairs with
        ''' OnexecuteSQLQueryOperationCompleted and the executeSQLQueryCompleted event.
        ''' </summary>
        Private executeSQLQueryOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Completion slot for executeSQLUpdateAsync. It is kept apart from the query slot so that
        ''' a query and an update can be in flight at the same time, each with its own completion
        ''' path.
        ''' </summary>
        Private executeSQLUpdateOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Calls only the base constructor. No Url, credentials or timeout are set here, so
        ''' anything the transport needs has to be set on the instance before the first call.
        ''' </summary>
        Public Sub New()
            ' After this line only the SoapHttpClientProtocol defaults exist. Init supplies Url
            ' and Credentials, and GetWebRequest dereferences Credentials, so an instance used
            ' before Init fails there with a NullReferenceException.
            MyBase.New
        End Sub

        ''' <summary>
        ''' Has the RemoteCertificateValidationCallback shape: sender, certificate, chain and policy
        ''' errors in, Boolean out.
        ''' </summary>
        Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
            ' Accepts the server certificate only when SslPolicyErrors is None. A name mismatch,
            ' an untrusted or self-signed chain, or a missing certificate each set a flag, so the
            ' result is False and the TLS handshake is refused.
            Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
        End Function

        ''' <summary>
        ''' Sets the endpoint, the credentials and the process-wide certificate check in one step.
        ''' Call it once per instance before any operation, because the synchronous Invoke path
        ''' reads Url and Credentials on every request.
        ''' </summary>
        Public Sub Init(ByVal IP As String, ByVal user As String, ByVal pswd As String)
            Me.Url = "https://" & IP & ":8443/axl/"
            ' The NetworkCredential keeps user and pswd exactly as given. GetWebRequest reads them
            ' back through GetCredential to build the Basic header, so replacing Credentials later
            ' changes what the next request sends.
            Me.Credentials = New System.Net.NetworkCredential(user, pswd)
            ' ServicePointManager.ServerCertificateValidationCallback is a shared static setting.
            ' It governs HTTPS certificate checks for every ServicePointManager connection in the
            ' AppDomain, not only this proxy, and the last Init to run replaces any earlier
            ' callback. The delegate also keeps this instance reachable for as long as it stays
            ' assigned.
            System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate
        End Sub

        ''' <summary>
        ''' Overrides the hook the base protocol calls to build each outgoing HTTP request, so every
        ''' Invoke passes through here and gets an Authorization header before anything is sent.
        ''' </summary>
        Protected Overloads Overrides Function GetWebRequest(ByVal Uri As System.Uri) As System.Net.WebRequest
            ' The base version creates the request for Uri and applies the protocol's own settings
            ' such as Timeout and Credentials. The header below is then added to the object it
            ' built.
            Dim request As System.Net.WebRequest = MyBase.GetWebRequest(Uri)
            ' When Credentials is the NetworkCredential set by Init, GetCredential hands back that
            ' same credential for any Uri and scheme. If Credentials is a CredentialCache with no
            ' "Basic" entry for this Uri, the result is Nothing and the next line throws
            ' NullReferenceException.
            Dim credential As System.Net.NetworkCredential = Me.Credentials.GetCredential(Uri, "Basic")
            ' Writing the header directly sends credentials on the first request instead of
            ' waiting for a 401 challenge. Example: UserName "axl" and Password "pw" give
            ' "axl:pw", whose UTF-8 bytes encode to "YXhsOnB3", so the header is "Basic YXhsOnB3".
            ' A colon in the user name makes the split ambiguous for the server; a colon in the
            ' password does not, because the first colon divides the two.
            request.Headers("Authorization") = "Basic " & System.Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(credential.UserName & ":" & credential.Password))
            ' Returns the same request object the base created, now carrying the header, so the
            ' base can write the SOAP envelope into it.
            Return request
        End Function

        ''' <summary>
        ''' Completion events, one per operation, each typed by its own ...CompletedEventHandler
        ''' delegate. The names follow the operation names exactly, so renaming an operation means
        ''' renaming its event and delegate as well.
        ''' </summary>
        Public Event getAARGroupCompleted As getAARGroupCompletedEventHandler

        ''' <summary>
        ''' Declared with a named delegate type rather than an inline signature. In Visual Basic,
        ''' raising an event that has no handlers attached does nothing, so a completion with no
        ''' subscriber is simply dropped.
        ''' </summary>
        Public Event getPhoneCompleted As getPhoneCompletedEventHandler

        Public Event getCallerFilterListCompleted As getCallerFilterListCompletedEventHandler

        Public Event getCommonDeviceConfigCompleted As getCommonDeviceConfigCompletedEventHandler

        Public Event getDeviceMobilityCompleted As getDeviceMobilityCompletedEventHandler

        Public Event getDeviceMobilityGroupCompleted As getDeviceMobilityGroupCompletedEventHandler

        Public Event getPhysicalLocationCompleted As getPhysicalLocationCompletedEventHandler

        Public Event getSoftKeyTemplateCompleted As getSoftKeyTemplateCompletedEventHandler

        Public Event getSoftKeySetCompleted As getSoftKeySetCompletedEventHandler

        Public Event getTranscoderCompleted As getTranscoderCompletedEventHandler

        Public Event getMeetMeCompleted As getMeetMeCompletedEventHandler

        Public Event getMOHServerCompleted As getMOHServerCompletedEventHandler

        Public Event getConferenceBridgeCompleted As getConferenceBridgeCompletedEventHandler

        Public Event getAttendantConsoleUserCompleted As getAttendantConsoleUserCompletedEventHandler

        Public Event getAttendantConsoleHuntGroupCompleted As getAttendantConsoleHuntGroupCompletedEventHandler

        ''' <summary>
        ''' Login, logout and reset each have their own completion event, so a handler on
        ''' doDeviceLoginCompleted never receives the outcome of doDeviceLogoutAsync or
        ''' doDeviceResetAsync.
        ''' </summary>
        Public Event doDeviceLoginCompleted As doDeviceLoginCompletedEventHandler

        Public Event doDeviceLogoutCompleted As doDeviceLogoutCompletedEventHandler

        Public Event doDeviceResetCompleted As doDeviceResetCompletedEventHandler

        Public Event doAuthenticateUserCompleted As doAuthenticateUserCompletedEventHandler

        Public Event getLineCompleted As getLineCompletedEventHandler

        Public Event getUserCompleted As getUserCompletedEventHandler

        Public Event getDeviceProfileCompleted As getDeviceProfileCompletedEventHandler

        Public Event getTimePeriodCompleted As getTimePeriodCompletedEventHandler

        Public Event getTimeScheduleCompleted As getTimeScheduleCompletedEventHandler

        Public Event getRoutePartitionCompleted As getRoutePartitionCompletedEventHandler

        Public Event getCSSCompleted As getCSSCompletedEventHandler

        Public Event getTransPatternCompleted As getTransPatternCompletedEventHandler

        Public Event getTransformationPatternCompleted As getTransformationPatternCompletedEventHandler

        Public Event getRoutePatternCompleted As getRoutePatternCompletedEventHandler

        Public Event getHuntPilotCompleted As getHuntPilotCompletedEventHandler

        Public Event getLineGroupCompleted As getLineGroupCompletedEventHandler

        Public Event getRouteGroupCompleted As getRouteGroupCompletedEventHandler

        Public Event getRouteListCompleted As getRouteListCompletedEventHandler

        Public Event getHuntListCompleted As getHuntListCompletedEventHandler

        Public Event getCTIRoutePointCompleted As getCTIRoutePointCompletedEventHandler

        Public Event getDialPlanCompleted As getDialPlanCompletedEventHandler

        Public Event getDialPlanTagCompleted As getDialPlanTagCompletedEventHandler

        Public Event getCallParkCompleted As getCallParkCompletedEventHandler

        Public Event getDirectedCallParkCompleted As getDirectedCallParkCompletedEventHandler

        Public Event getCallPickupGroupCompleted As getCallPickupGroupCompletedEventHandler

        Public Event getDDICompleted As getDDICompletedEventHandler

        ''' <summary>
        ''' The list operations raise their own events, so a handler written for
        ''' listPhoneByNameCompleted does not see listPhoneByDescription results even though both
        ''' list phones.
        ''' </summary>
        Public Event listPhoneByNameCompleted As listPhoneByNameCompletedEventHandler

        Public Event listPhoneByDescriptionCompleted As listPhoneByDescriptionCompletedEventHandler

        Public Event listUserByNameCompleted As listUserByNameCompletedEventHandler

        Public Event listRoutePlanByTypeCompleted As listRoutePlanByTypeCompletedEventHandler

        Public Event getNumDevicesCompleted As getNumDevicesCompletedEventHandler

        Public Event listServiceParametersCompleted As listServiceParametersCompletedEventHandler

        Public Event listCSSByNameCompleted As listCSSByNameCompletedEventHandler

        Public Event getDevicePoolCompleted As getDevicePoolCompletedEventHandler

        Public Event getCallManagerGroupCompleted As getCallManagerGroupCompletedEventHandler

        Public Event getVoiceMailPilotCompleted As getVoiceMailPilotCompletedEventHandler

        Public Event getVoiceMailProfileCompleted As getVoiceMailProfileCompletedEventHandler

        Public Event getVoiceMailPortCompleted As getVoiceMailPortCompletedEventHandler

        Public Event getGatewayEndpointCompleted As getGatewayEndpointCompletedEventHandler

        Public Event getRouteFilterCompleted As getRouteFilterCompletedEventHandler

        Public Event getServiceParameterCompleted As getServiceParameterCompletedEventHandler

        Public Event getLocationCompleted As getLocationCompletedEventHandler

        Public Event getCMCInfoCompleted As getCMCInfoCompletedEventHandler

        Public Event getFACInfoCompleted As getFACInfoCompletedEventHandler

        Public Event getRegionCompleted As getRegionCompletedEventHandler

        Public Event getMGCPCompleted As getMGCPCompletedEventHandler

        Public Event getCallManagerCompleted As getCallManagerCompletedEventHandler

        Public Event getProcessNodeCompleted As getProcessNodeCompletedEventHandler

        Public Event listAllProcessNodesCompleted As listAllProcessNodesCompletedEventHandler

        Public Event listProcessNodesByServiceCompleted As listProcessNodesByServiceCompletedEventHandler

        Public Event getProcessNodeServiceCompleted As getProcessNodeServiceCompletedEventHandler

        Public Event listRoutePartitionByNameCompleted As listRoutePartitionByNameCompletedEventHandler

        Public Event listDevicePoolByNameCompleted As listDevicePoolByNameCompletedEventHandler

        Public Event listPhoneTemplateByNameCompleted As listPhoneTemplateByNameCompletedEventHandler

        Public Event listDeviceByNameAndClassCompleted As listDeviceByNameAndClassCompletedEventHandler

        Public Event listDeviceByServiceNameCompleted As listDeviceByServiceNameCompletedEventHandler

        Public Event listMOHAudioSourceByNameCompleted As listMOHAudioSourceByNameCompletedEventHandler

        Public Event getMOHAudioSourceCompleted As getMOHAudioSourceCompletedEventHandler

        Public Event listMediaResourceListByNameCompleted As listMediaResourceListByNameCompletedEventHandler

        Public Event getMediaResourceListCompleted As getMediaResourceListCompletedEventHandler

        Public Event listMediaResourceGroupByNameCompleted As listMediaResourceGroupByNameCompletedEventHandler

        Public Event getMediaResourceGroupCompleted As getMediaResourceGroupCompletedEventHandler

        Public Event getUserGroupCompleted As getUserGroupCompletedEventHandler

        Public Event listLocationByNameCompleted As listLocationByNameCompletedEventHandler

        Public Event listAARGroupByNameCompleted As listAARGroupByNameCompletedEventHandler

        Public Event listVoiceMailProfileByNameCompleted As listVoiceMailProfileByNameCompletedEventHandler

        Public Event listGatekeeperByNameCompleted As listGatekeeperByNameCompletedEventHandler

        Public Event getGatekeeperCompleted As getGatekeeperCompletedEventHandler

        Public Event getH323PhoneCompleted As getH323PhoneCompletedEventHandler

        Public Event getH323GatewayCompleted As getH323GatewayCompletedEventHandler

        ''' <summary>
        ''' Pairs with the operation whose End method is typed GetH323TrunkBase rather than a ...Res
        ''' type.
        ''' </summary>
        Public Event getH323TrunkCompleted As getH323TrunkCompletedEventHandler

        ''' <summary>
        ''' Pairs with getSIPTrunk, which, like the H.323 trunk, is declared with a ...Base result
        ''' type.
        ''' </summary>
        Public Event getSIPTrunkCompleted As getSIPTrunkCompletedEventHandler

        Public Event getSIPRealmCompleted As getSIPRealmCompletedEventHandler

        Public Event getRecordingProfileCompleted As getRecordingProfileCompletedEventHandler

        Public Event getPilotPointCompleted As getPilotPointCompletedEventHandler

        Public Event getLicenseCapabilitiesCompleted As getLicenseCapabilitiesCompletedEventHandler

        Public Event getMobileVoiceAccessCompleted As getMobileVoiceAccessCompletedEventHandler

        Public Event getIVRUserLocaleCompleted As getIVRUserLocaleCompletedEventHandler

        Public Event getMobilityCompleted As getMobilityCompletedEventHandler

        Public Event getCCMVersionCompleted As getCCMVersionCompletedEventHandler

        Public Event getPhoneTemplateCompleted As getPhoneTemplateCompletedEventHandler

        Public Event getCredentialPolicyCompleted As getCredentialPolicyCompletedEventHandler

        Public Event getRemoteDestinationCompleted As getRemoteDestinationCompletedEventHandler

        Public Event getRemoteDestinationProfileCompleted As getRemoteDestinationProfileCompletedEventHandler

        ''' <summary>
        ''' Raised for executeSQLQueryAsync. Handlers get the result through the delegate's
        ''' event-args type, not as a return value.
        ''' </summary>
        Public Event executeSQLQueryCompleted As executeSQLQueryCompletedEventHandler

        ''' <summary>
        ''' Raised for executeSQLUpdateAsync. It is separate from executeSQLQueryCompleted, so a
        ''' handler on one never sees the other's results.
        ''' </summary>
        Public Event executeSQLUpdateCompleted As executeSQLUpdateCompletedEventHandler

        ''' <summary>
        ''' SOAPAction getAARGroup. Literal use with Bare style means no wrapper element: the
        ''' NameAndGUIDRequest itself becomes the getAARGroup body element in the AXL namespace, and
        ''' the reply must be a getAARGroupResponse element. The element names in the XmlElement
        ''' attributes are what goes on the wire, so changing them breaks matching with the server.
        ''' NameAndGUIDRequest is shared by many operations below, so changing its members changes
        ''' all of them at once.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAARGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getAARGroup(<System.Xml.Serialization.XmlElementAttribute("getAARGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getAARGroup1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getAARGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> getAARGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form. callback runs when the call completes, and asyncState comes back as
        ''' IAsyncResult.AsyncState. Each Begin call pairs with exactly one EndgetAARGroup call that
        ''' receives the IAsyncResult returned here.
        ''' </summary>
        Public Function BegingetAARGroup(ByVal getAARGroup1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Takes only an IAsyncResult that came from BegingetAARGroup, not one from another
        ''' operation's Begin method, and returns the typed getAARGroupRes.
        ''' </summary>
        Public Function EndgetAARGroup(ByVal asyncResult As System.IAsyncResult) As getAARGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' The event-based overload with no userState. A call started this way has no state object
        ''' to name in CancelAsync(userState).
        ''' </summary>
        Public Overloads Sub getAARGroupAsync(ByVal getAARGroup1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState identifies this call. It is the key CancelAsync takes, so concurrent calls
        ''' that need to be told apart or cancelled one by one need distinct userState objects.
        ''' </summary>
        Public Overloads Sub getAARGroupAsync(ByVal getAARGroup1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getAARGroupAsync. arg is typed Object because SendOrPostCallback
        ''' takes a single Object.
        ''' </summary>
        Private Sub OngetAARGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getPhone. Unlike the name-only lookups, this takes its own GetPhoneReq and
        ''' maps the getPhoneResponse element to GetPhoneRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPhone", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPhone(<System.Xml.Serialization.XmlElementAttribute("getPhone", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getPhone1 As GetPhoneReq) As <System.Xml.Serialization.XmlElementAttribute("getPhoneResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetPhoneRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Same Begin/End pairing as the other operations: the IAsyncResult returned here goes only
        ''' to EndgetPhone.
        ''' </summary>
        Public Function BegingetPhone(ByVal getPhone1 As GetPhoneReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' EndgetPhone is declared to return GetPhoneRes, the type the synchronous getPhone maps
        ''' from the getPhoneResponse element, so both call styles yield one result type.
        ''' </summary>
        Public Function EndgetPhone(ByVal asyncResult As System.IAsyncResult) As GetPhoneRes
            Return Nothing
        End Function

        ''' <summary>
        ''' One-argument start that carries only the GetPhoneReq. Without a userState it cannot be
        ''' singled out later, so concurrent getPhone calls that may need cancelling should use the
        ''' two-argument overload.
        ''' </summary>
        Public Overloads Sub getPhoneAsync(ByVal getPhone1 As GetPhoneReq)
        End Sub

        ''' <summary>
        ''' userState is the handle CancelAsync uses for this particular getPhone call.
        ''' </summary>
        Public Overloads Sub getPhoneAsync(ByVal getPhone1 As GetPhoneReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Callback target named after getPhoneOperationCompleted and getPhoneCompleted. arg
        ''' arrives as Object to fit SendOrPostCallback, so code that reads it must cast it first.
        ''' </summary>
        Private Sub OngetPhoneOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCallerFilterList. Uses the shared NameAndGUIDRequest; the reply element
        ''' getCallerFilterListResponse maps to GetCallerFilterListRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCallerFilterList", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCallerFilterList(<System.Xml.Serialization.XmlElementAttribute("getCallerFilterList", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCallerFilterList1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getCallerFilterListResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCallerFilterListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over the shared NameAndGUIDRequest. callback and asyncState are the usual
        ''' AsyncCallback and state object, and the IAsyncResult returned is meant only for
        ''' EndgetCallerFilterList.
        ''' </summary>
        Public Function BegingetCallerFilterList(ByVal getCallerFilterList1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCallerFilterListRes, the type bound to getCallerFilterListResponse
        ''' on the synchronous method.
        ''' </summary>
        Public Function EndgetCallerFilterList(ByVal asyncResult As System.IAsyncResult) As GetCallerFilterListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Starts the call with only the request. NameAndGUIDRequest is taken by 42 operations in
        ''' this class, so a request built for any of them has the same shape here.
        ''' </summary>
        Public Overloads Sub getCallerFilterListAsync(ByVal getCallerFilterList1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState is typed Object, so Nothing compiles, but two calls started with Nothing share
        ''' the same key and cannot be told apart by it.
        ''' </summary>
        Public Overloads Sub getCallerFilterListAsync(ByVal getCallerFilterList1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Named to line up with getCallerFilterListOperationCompleted and
        ''' getCallerFilterListCompleted; renaming the operation means renaming all three together.
        ''' </summary>
        Private Sub OngetCallerFilterListOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCommonDeviceConfig. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetCommonDeviceConfigRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCommonDeviceConfig", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCommonDeviceConfig(<System.Xml.Serialization.XmlElementAttribute("getCommonDeviceConfig", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCommonDeviceConfig1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getCommonDeviceConfigResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCommonDeviceConfigRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getCommonDeviceConfig. It takes the same NameAndGUIDRequest instance a
        ''' synchronous call would, and its IAsyncResult is valid only for EndgetCommonDeviceConfig.
        ''' </summary>
        Public Function BegingetCommonDeviceConfig(ByVal getCommonDeviceConfig1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' The result type GetCommonDeviceConfigRes is the one bound to
        ''' getCommonDeviceConfigResponse, so the End path and the synchronous path agree.
        ''' </summary>
        Public Function EndgetCommonDeviceConfig(ByVal asyncResult As System.IAsyncResult) As GetCommonDeviceConfigRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only overload. Overload resolution picks it whenever a single argument is
        ''' passed, including a bare Nothing.
        ''' </summary>
        Public Overloads Sub getCommonDeviceConfigAsync(ByVal getCommonDeviceConfig1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' The userState overload. A distinct object for each pending getCommonDeviceConfig call is
        ''' what lets CancelAsync(userState) pick out one call.
        ''' </summary>
        Public Overloads Sub getCommonDeviceConfigAsync(ByVal getCommonDeviceConfig1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' SendOrPostCallback-shaped target paired by name with the
        ''' getCommonDeviceConfigOperationCompleted slot.
        ''' </summary>
        Private Sub OngetCommonDeviceConfigOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDeviceMobility. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetDeviceMobilityRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDeviceMobility", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDeviceMobility(<System.Xml.Serialization.XmlElementAttribute("getDeviceMobility", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDeviceMobility1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getDeviceMobilityResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDeviceMobilityRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking the shared NameAndGUIDRequest. The asyncState passed here is what the
        ''' returned IAsyncResult exposes as AsyncState.
        ''' </summary>
        Public Function BegingetDeviceMobility(ByVal getDeviceMobility1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Typed to GetDeviceMobilityRes. An IAsyncResult from BegingetDeviceMobilityGroup belongs
        ''' to a different operation despite the similar name and must not be passed here.
        ''' </summary>
        Public Function EndgetDeviceMobility(ByVal asyncResult As System.IAsyncResult) As GetDeviceMobilityRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start. getDeviceMobility and getDeviceMobilityGroup share the request type
        ''' but not the event, so handlers must subscribe to getDeviceMobilityCompleted
        ''' specifically.
        ''' </summary>
        Public Overloads Sub getDeviceMobilityAsync(ByVal getDeviceMobility1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' Two-argument start; userState is any Object the caller picks to label this
        ''' getDeviceMobility call.
        ''' </summary>
        Public Overloads Sub getDeviceMobilityAsync(ByVal getDeviceMobility1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getDeviceMobilityAsync, matched to its slot and event by name.
        ''' </summary>
        Private Sub OngetDeviceMobilityOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDeviceMobilityGroup. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetDeviceMobilityGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDeviceMobilityGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDeviceMobilityGroup(<System.Xml.Serialization.XmlElementAttribute("getDeviceMobilityGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDeviceMobilityGroup1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getDeviceMobilityGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDeviceMobilityGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form, separate from BegingetDeviceMobility even though both take
        ''' NameAndGUIDRequest; the SOAPAction differs.
        ''' </summary>
        Public Function BegingetDeviceMobilityGroup(ByVal getDeviceMobilityGroup1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetDeviceMobilityGroupRes, the getDeviceMobilityGroupResponse
        ''' mapping.
        ''' </summary>
        Public Function EndgetDeviceMobilityGroup(ByVal asyncResult As System.IAsyncResult) As GetDeviceMobilityGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only overload for getDeviceMobilityGroup; its result reaches handlers of
        ''' getDeviceMobilityGroupCompleted, not getDeviceMobilityCompleted.
        ''' </summary>
        Public Overloads Sub getDeviceMobilityGroupAsync(ByVal getDeviceMobilityGroup1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' Two-argument start; the request is the shared NameAndGUIDRequest and userState is
        ''' whatever Object the caller chooses to label this call.
        ''' </summary>
        Public Overloads Sub getDeviceMobilityGroupAsync(ByVal getDeviceMobilityGroup1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getDeviceMobilityGroupOperationCompleted and
        ''' getDeviceMobilityGroupCompleted.
        ''' </summary>
        Private Sub OngetDeviceMobilityGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getPhysicalLocation. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetPhysicalLocationRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPhysicalLocation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPhysicalLocation(<System.Xml.Serialization.XmlElementAttribute("getPhysicalLocation", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getPhysicalLocation1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getPhysicalLocationResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetPhysicalLocationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for the physical-location lookup; the callback receives the IAsyncResult this
        ''' method returns, which goes on to EndgetPhysicalLocation.
        ''' </summary>
        Public Function BegingetPhysicalLocation(ByVal getPhysicalLocation1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetPhysicalLocationRes, matching the synchronous getPhysicalLocation.
        ''' </summary>
        Public Function EndgetPhysicalLocation(ByVal asyncResult As System.IAsyncResult) As GetPhysicalLocationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start using the shared NameAndGUIDRequest.
        ''' </summary>
        Public Overloads Sub getPhysicalLocationAsync(ByVal getPhysicalLocation1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload; keep the object until the call completes if it will be needed for
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub getPhysicalLocationAsync(ByVal getPhysicalLocation1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getPhysicalLocationAsync; its single Object parameter is what lets
        ''' it be stored in the matching SendOrPostCallback slot.
        ''' </summary>
        Private Sub OngetPhysicalLocationOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getSoftKeyTemplate. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetSoftKeyTemplateRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSoftKeyTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getSoftKeyTemplate(<System.Xml.Serialization.XmlElementAttribute("getSoftKeyTemplate", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getSoftKeyTemplate1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getSoftKeyTemplateResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetSoftKeyTemplateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getSoftKeyTemplate; the template lookup and the soft key set lookup below
        ''' are separate actions with separate Begin/End pairs.
        ''' </summary>
        Public Function BegingetSoftKeyTemplate(ByVal getSoftKeyTemplate1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetSoftKeyTemplateRes; it is not interchangeable with GetSoftKeySetRes.
        ''' </summary>
        Public Function EndgetSoftKeyTemplate(ByVal asyncResult As System.IAsyncResult) As GetSoftKeyTemplateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start using the shared NameAndGUIDRequest.
        ''' </summary>
        Public Overloads Sub getSoftKeyTemplateAsync(ByVal getSoftKeyTemplate1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getSoftKeyTemplate.
        ''' </summary>
        Public Overloads Sub getSoftKeyTemplateAsync(ByVal getSoftKeyTemplate1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target tied by name to getSoftKeyTemplateOperationCompleted and
        ''' getSoftKeyTemplateCompleted.
        ''' </summary>
        Private Sub OngetSoftKeyTemplateOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getSoftKeySet. Uses the shared NameAndGUIDRequest. XSoftKeySet is in the
        ''' class's XmlInclude list, so that subtype can appear where its base type is declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSoftKeySet", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getSoftKeySet(<System.Xml.Serialization.XmlElementAttribute("getSoftKeySet", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getSoftKeySet1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getSoftKeySetResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetSoftKeySetRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getSoftKeySet; the IAsyncResult returned pairs only with
        ''' EndgetSoftKeySet.
        ''' </summary>
        Public Function BegingetSoftKeySet(ByVal getSoftKeySet1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetSoftKeySetRes, the same type the synchronous form maps from
        ''' getSoftKeySetResponse.
        ''' </summary>
        Public Function EndgetSoftKeySet(ByVal asyncResult As System.IAsyncResult) As GetSoftKeySetRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; same NameAndGUIDRequest as the template lookup above.
        ''' </summary>
        Public Overloads Sub getSoftKeySetAsync(ByVal getSoftKeySet1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload; a separate key per call keeps concurrent soft key set lookups apart.
        ''' </summary>
        Public Overloads Sub getSoftKeySetAsync(ByVal getSoftKeySet1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getSoftKeySetAsync.
        ''' </summary>
        Private Sub OngetSoftKeySetOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getTranscoder. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetTranscoderRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getTranscoder", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getTranscoder(<System.Xml.Serialization.XmlElementAttribute("getTranscoder", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getTranscoder1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getTranscoderResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetTranscoderRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getTranscoder over the shared NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetTranscoder(ByVal getTranscoder1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetTranscoderRes, matching the getTranscoderResponse mapping.
        ''' </summary>
        Public Function EndgetTranscoder(ByVal asyncResult As System.IAsyncResult) As GetTranscoderRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getTranscoder.
        ''' </summary>
        Public Overloads Sub getTranscoderAsync(ByVal getTranscoder1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getTranscoder.
        ''' </summary>
        Public Overloads Sub getTranscoderAsync(ByVal getTranscoder1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getTranscoderOperationCompleted and
        ''' getTranscoderCompleted.
        ''' </summary>
        Private Sub OngetTranscoderOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMeetMe. Takes its own GetMeetMeReq rather than the shared name request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMeetMe", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMeetMe(<System.Xml.Serialization.XmlElementAttribute("getMeetMe", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMeetMe1 As GetMeetMeReq) As <System.Xml.Serialization.XmlElementAttribute("getMeetMeResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMeetMeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetMeetMeReq, the operation's own request type, not the shared name
        ''' request.
        ''' </summary>
        Public Function BegingetMeetMe(ByVal getMeetMe1 As GetMeetMeReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetMeetMeRes, the type bound to getMeetMeResponse.
        ''' </summary>
        Public Function EndgetMeetMe(ByVal asyncResult As System.IAsyncResult) As GetMeetMeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the argument must be a GetMeetMeReq, so a NameAndGUIDRequest built
        ''' for the other lookups does not fit.
        ''' </summary>
        Public Overloads Sub getMeetMeAsync(ByVal getMeetMe1 As GetMeetMeReq)
        End Sub

        ''' <summary>
        ''' userState overload for getMeetMe.
        ''' </summary>
        Public Overloads Sub getMeetMeAsync(ByVal getMeetMe1 As GetMeetMeReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getMeetMeAsync.
        ''' </summary>
        Private Sub OngetMeetMeOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMOHServer. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetMOHServerRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMOHServer", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMOHServer(<System.Xml.Serialization.XmlElementAttribute("getMOHServer", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMOHServer1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getMOHServerResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMOHServerRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getMOHServer over the shared NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetMOHServer(ByVal getMOHServer1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetMOHServerRes, matching the synchronous form.
        ''' </summary>
        Public Function EndgetMOHServer(ByVal asyncResult As System.IAsyncResult) As GetMOHServerRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getMOHServer.
        ''' </summary>
        Public Overloads Sub getMOHServerAsync(ByVal getMOHServer1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getMOHServer; unrelated to the MOH audio source operations
        ''' further down, which have their own slots and events.
        ''' </summary>
        Public Overloads Sub getMOHServerAsync(ByVal getMOHServer1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getMOHServerOperationCompleted.
        ''' </summary>
        Private Sub OngetMOHServerOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getConferenceBridge. Takes its own GetConferenceBridgeReq.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getConferenceBridge", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getConferenceBridge(<System.Xml.Serialization.XmlElementAttribute("getConferenceBridge", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getConferenceBridge1 As GetConferenceBridgeReq) As <System.Xml.Serialization.XmlElementAttribute("getConferenceBridgeResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetConferenceBridgeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetConferenceBridgeReq, the operation's own request type.
        ''' </summary>
        Public Function BegingetConferenceBridge(ByVal getConferenceBridge1 As GetConferenceBridgeReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetConferenceBridgeRes.
        ''' </summary>
        Public Function EndgetConferenceBridge(ByVal asyncResult As System.IAsyncResult) As GetConferenceBridgeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the argument type is GetConferenceBridgeReq, not the shared name
        ''' request used by the MOH server and transcoder lookups.
        ''' </summary>
        Public Overloads Sub getConferenceBridgeAsync(ByVal getConferenceBridge1 As GetConferenceBridgeReq)
        End Sub

        ''' <summary>
        ''' userState overload for getConferenceBridge.
        ''' </summary>
        Public Overloads Sub getConferenceBridgeAsync(ByVal getConferenceBridge1 As GetConferenceBridgeReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getConferenceBridgeAsync.
        ''' </summary>
        Private Sub OngetConferenceBridgeOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getAttendantConsoleUser. Takes GetAttendantConsoleUserReq; the reply maps to
        ''' GetAttendantConsoleUserRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAttendantConsoleUser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getAttendantConsoleUser(<System.Xml.Serialization.XmlElementAttribute("getAttendantConsoleUser", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getAttendantConsoleUser1 As GetAttendantConsoleUserReq) As <System.Xml.Serialization.XmlElementAttribute("getAttendantConsoleUserResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetAttendantConsoleUserRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetAttendantConsoleUserReq; pairs only with
        ''' EndgetAttendantConsoleUser.
        ''' </summary>
        Public Function BegingetAttendantConsoleUser(ByVal getAttendantConsoleUser1 As GetAttendantConsoleUserReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetAttendantConsoleUserRes; the hunt group lookup below returns a
        ''' different type.
        ''' </summary>
        Public Function EndgetAttendantConsoleUser(ByVal asyncResult As System.IAsyncResult) As GetAttendantConsoleUserRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getAttendantConsoleUser.
        ''' </summary>
        Public Overloads Sub getAttendantConsoleUserAsync(ByVal getAttendantConsoleUser1 As GetAttendantConsoleUserReq)
        End Sub

        ''' <summary>
        ''' userState overload for getAttendantConsoleUser.
        ''' </summary>
        Public Overloads Sub getAttendantConsoleUserAsync(ByVal getAttendantConsoleUser1 As GetAttendantConsoleUserReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getAttendantConsoleUserCompleted.
        ''' </summary>
        Private Sub OngetAttendantConsoleUserOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getAttendantConsoleHuntGroup. Takes GetAttendantConsoleHuntGroupReq; the
        ''' reply maps to GetAttendantConsoleHuntGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getAttendantConsoleHuntGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getAttendantConsoleHuntGroup(<System.Xml.Serialization.XmlElementAttribute("getAttendantConsoleHuntGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getAttendantConsoleHuntGroup1 As GetAttendantConsoleHuntGroupReq) As <System.Xml.Serialization.XmlElementAttribute("getAttendantConsoleHuntGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetAttendantConsoleHuntGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetAttendantConsoleHuntGroupReq.
        ''' </summary>
        Public Function BegingetAttendantConsoleHuntGroup(ByVal getAttendantConsoleHuntGroup1 As GetAttendantConsoleHuntGroupReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetAttendantConsoleHuntGroupRes, the
        ''' getAttendantConsoleHuntGroupResponse mapping.
        ''' </summary>
        Public Function EndgetAttendantConsoleHuntGroup(ByVal asyncResult As System.IAsyncResult) As GetAttendantConsoleHuntGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getAttendantConsoleHuntGroup.
        ''' </summary>
        Public Overloads Sub getAttendantConsoleHuntGroupAsync(ByVal getAttendantConsoleHuntGroup1 As GetAttendantConsoleHuntGroupReq)
        End Sub

        ''' <summary>
        ''' userState overload for getAttendantConsoleHuntGroup.
        ''' </summary>
        Public Overloads Sub getAttendantConsoleHuntGroupAsync(ByVal getAttendantConsoleHuntGroup1 As GetAttendantConsoleHuntGroupReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getAttendantConsoleHuntGroupAsync.
        ''' </summary>
        Private Sub OngetAttendantConsoleHuntGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction doDeviceLogin. The reply type is DeviceLoginResponse, not the ...Res naming
        ''' most operations use, so look it up under that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("doDeviceLogin", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function doDeviceLogin(<System.Xml.Serialization.XmlElementAttribute("doDeviceLogin", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal doDeviceLogin1 As DeviceLoginReq) As <System.Xml.Serialization.XmlElementAttribute("doDeviceLoginResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> DeviceLoginResponse
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking DeviceLoginReq; the IAsyncResult goes only to EnddoDeviceLogin.
        ''' </summary>
        Public Function BegindoDeviceLogin(ByVal doDeviceLogin1 As DeviceLoginReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns DeviceLoginResponse, the same type as the synchronous doDeviceLogin, so code
        ''' moving between the two paths keeps one variable type.
        ''' </summary>
        Public Function EnddoDeviceLogin(ByVal asyncResult As System.IAsyncResult) As DeviceLoginResponse
            Return Nothing
        End Function

        ''' <summary>
        ''' Without a userState this login call cannot be cancelled on its own through CancelAsync.
        ''' </summary>
        Public Overloads Sub doDeviceLoginAsync(ByVal doDeviceLogin1 As DeviceLoginReq)
        End Sub

        ''' <summary>
        ''' userState overload; this is the form to use when a login call may need to be cancelled
        ''' on its own.
        ''' </summary>
        Public Overloads Sub doDeviceLoginAsync(ByVal doDeviceLogin1 As DeviceLoginReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with doDeviceLoginOperationCompleted and
        ''' doDeviceLoginCompleted.
        ''' </summary>
        Private Sub OndoDeviceLoginOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction doDeviceLogout. Takes DeviceLogoutReq; the reply maps to DeviceLogoutRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("doDeviceLogout", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function doDeviceLogout(<System.Xml.Serialization.XmlElementAttribute("doDeviceLogout", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal doDeviceLogout1 As DeviceLogoutReq) As <System.Xml.Serialization.XmlElementAttribute("doDeviceLogoutResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> DeviceLogoutRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking DeviceLogoutReq.
        ''' </summary>
        Public Function BegindoDeviceLogout(ByVal doDeviceLogout1 As DeviceLogoutReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result DeviceLogoutRes; unlike login, logout follows the ...Res naming.
        ''' </summary>
        Public Function EnddoDeviceLogout(ByVal asyncResult As System.IAsyncResult) As DeviceLogoutRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of doDeviceLogout.
        ''' </summary>
        Public Overloads Sub doDeviceLogoutAsync(ByVal doDeviceLogout1 As DeviceLogoutReq)
        End Sub

        ''' <summary>
        ''' userState overload for doDeviceLogout.
        ''' </summary>
        Public Overloads Sub doDeviceLogoutAsync(ByVal doDeviceLogout1 As DeviceLogoutReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for doDeviceLogoutAsync.
        ''' </summary>
        Private Sub OndoDeviceLogoutOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction doDeviceReset. Takes DeviceResetReq; the reply maps to DeviceResetRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("doDeviceReset", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function doDeviceReset(<System.Xml.Serialization.XmlElementAttribute("doDeviceReset", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal doDeviceReset1 As DeviceResetReq) As <System.Xml.Serialization.XmlElementAttribute("doDeviceResetResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> DeviceResetRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking DeviceResetReq; pairs with EnddoDeviceReset only.
        ''' </summary>
        Public Function BegindoDeviceReset(ByVal doDeviceReset1 As DeviceResetReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return DeviceResetRes.
        ''' </summary>
        Public Function EnddoDeviceReset(ByVal asyncResult As System.IAsyncResult) As DeviceResetRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of doDeviceReset.
        ''' </summary>
        Public Overloads Sub doDeviceResetAsync(ByVal doDeviceReset1 As DeviceResetReq)
        End Sub

        ''' <summary>
        ''' userState overload for doDeviceReset.
        ''' </summary>
        Public Overloads Sub doDeviceResetAsync(ByVal doDeviceReset1 As DeviceResetReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with doDeviceResetCompleted.
        ''' </summary>
        Private Sub OndoDeviceResetOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction doAuthenticateUser. The reply type is AuthenticateUserResponse, another
        ''' exception to the ...Res naming.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("doAuthenticateUser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function doAuthenticateUser(<System.Xml.Serialization.XmlElementAttribute("doAuthenticateUser", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal doAuthenticateUser1 As AuthenticateUserReq) As <System.Xml.Serialization.XmlElementAttribute("doAuthenticateUserResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> AuthenticateUserResponse
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking AuthenticateUserReq.
        ''' </summary>
        Public Function BegindoAuthenticateUser(ByVal doAuthenticateUser1 As AuthenticateUserReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns AuthenticateUserResponse, matching the synchronous doAuthenticateUser rather
        ''' than a ...Res type.
        ''' </summary>
        Public Function EnddoAuthenticateUser(ByVal asyncResult As System.IAsyncResult) As AuthenticateUserResponse
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of doAuthenticateUser.
        ''' </summary>
        Public Overloads Sub doAuthenticateUserAsync(ByVal doAuthenticateUser1 As AuthenticateUserReq)
        End Sub

        ''' <summary>
        ''' userState overload for doAuthenticateUser.
        ''' </summary>
        Public Overloads Sub doAuthenticateUserAsync(ByVal doAuthenticateUser1 As AuthenticateUserReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for doAuthenticateUserAsync.
        ''' </summary>
        Private Sub OndoAuthenticateUserOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getLine. Takes GetLineReq; the reply maps to GetLineRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getLine", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getLine(<System.Xml.Serialization.XmlElementAttribute("getLine", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getLine1 As GetLineReq) As <System.Xml.Serialization.XmlElementAttribute("getLineResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetLineRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetLineReq; the returned IAsyncResult belongs to getLine alone.
        ''' </summary>
        Public Function BegingetLine(ByVal getLine1 As GetLineReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetLineRes, bound to getLineResponse on the synchronous form.
        ''' </summary>
        Public Function EndgetLine(ByVal asyncResult As System.IAsyncResult) As GetLineRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getLine.
        ''' </summary>
        Public Overloads Sub getLineAsync(ByVal getLine1 As GetLineReq)
        End Sub

        ''' <summary>
        ''' userState overload for getLine.
        ''' </summary>
        Public Overloads Sub getLineAsync(ByVal getLine1 As GetLineReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getLineOperationCompleted and getLineCompleted.
        ''' </summary>
        Private Sub OngetLineOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getUser. Takes GetUserReq; the reply maps to GetUserRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getUser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getUser(<System.Xml.Serialization.XmlElementAttribute("getUser", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getUser1 As GetUserReq) As <System.Xml.Serialization.XmlElementAttribute("getUserResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetUserRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetUserReq.
        ''' </summary>
        Public Function BegingetUser(ByVal getUser1 As GetUserReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetUserRes; listUserByName further down returns a different,
        ''' list-shaped type.
        ''' </summary>
        Public Function EndgetUser(ByVal asyncResult As System.IAsyncResult) As GetUserRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getUser.
        ''' </summary>
        Public Overloads Sub getUserAsync(ByVal getUser1 As GetUserReq)
        End Sub

        ''' <summary>
        ''' userState overload for getUser.
        ''' </summary>
        Public Overloads Sub getUserAsync(ByVal getUser1 As GetUserReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getUserAsync.
        ''' </summary>
        Private Sub OngetUserOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDeviceProfile. Takes GetDeviceProfileReq; the reply maps to
        ''' GetDeviceProfileRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDeviceProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDeviceProfile(<System.Xml.Serialization.XmlElementAttribute("getDeviceProfile", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDeviceProfile1 As GetDeviceProfileReq) As <System.Xml.Serialization.XmlElementAttribute("getDeviceProfileResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDeviceProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetDeviceProfileReq.
        ''' </summary>
        Public Function BegingetDeviceProfile(ByVal getDeviceProfile1 As GetDeviceProfileReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetDeviceProfileRes.
        ''' </summary>
        Public Function EndgetDeviceProfile(ByVal asyncResult As System.IAsyncResult) As GetDeviceProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getDeviceProfile.
        ''' </summary>
        Public Overloads Sub getDeviceProfileAsync(ByVal getDeviceProfile1 As GetDeviceProfileReq)
        End Sub

        ''' <summary>
        ''' userState overload for getDeviceProfile.
        ''' </summary>
        Public Overloads Sub getDeviceProfileAsync(ByVal getDeviceProfile1 As GetDeviceProfileReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getDeviceProfileCompleted.
        ''' </summary>
        Private Sub OngetDeviceProfileOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getTimePeriod. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetTimePeriodRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getTimePeriod", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getTimePeriod(<System.Xml.Serialization.XmlElementAttribute("getTimePeriod", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getTimePeriod1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getTimePeriodResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetTimePeriodRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getTimePeriod over the shared NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetTimePeriod(ByVal getTimePeriod1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetTimePeriodRes; getTimeSchedule below is a separate action with its
        ''' own result type.
        ''' </summary>
        Public Function EndgetTimePeriod(ByVal asyncResult As System.IAsyncResult) As GetTimePeriodRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getTimePeriod.
        ''' </summary>
        Public Overloads Sub getTimePeriodAsync(ByVal getTimePeriod1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getTimePeriod.
        ''' </summary>
        Public Overloads Sub getTimePeriodAsync(ByVal getTimePeriod1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getTimePeriodAsync.
        ''' </summary>
        Private Sub OngetTimePeriodOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getTimeSchedule. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetTimeScheduleRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getTimeSchedule", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getTimeSchedule(<System.Xml.Serialization.XmlElementAttribute("getTimeSchedule", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getTimeSchedule1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getTimeScheduleResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetTimeScheduleRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getTimeSchedule, also over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetTimeSchedule(ByVal getTimeSchedule1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetTimeScheduleRes.
        ''' </summary>
        Public Function EndgetTimeSchedule(ByVal asyncResult As System.IAsyncResult) As GetTimeScheduleRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getTimeSchedule.
        ''' </summary>
        Public Overloads Sub getTimeScheduleAsync(ByVal getTimeSchedule1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getTimeSchedule.
        ''' </summary>
        Public Overloads Sub getTimeScheduleAsync(ByVal getTimeSchedule1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getTimeScheduleOperationCompleted.
        ''' </summary>
        Private Sub OngetTimeScheduleOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRoutePartition. Takes its own GetRoutePartitionReq, while the list form
        ''' further down takes ListBySearchString.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoutePartition", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoutePartition(<System.Xml.Serialization.XmlElementAttribute("getRoutePartition", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRoutePartition1 As GetRoutePartitionReq) As <System.Xml.Serialization.XmlElementAttribute("getRoutePartitionResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRoutePartitionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetRoutePartitionReq, the get form's own request, not the
        ''' ListBySearchString of the list form.
        ''' </summary>
        Public Function BegingetRoutePartition(ByVal getRoutePartition1 As GetRoutePartitionReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetRoutePartitionRes; listRoutePartitionByName returns
        ''' ListRoutePartitionRes instead.
        ''' </summary>
        Public Function EndgetRoutePartition(ByVal asyncResult As System.IAsyncResult) As GetRoutePartitionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRoutePartition.
        ''' </summary>
        Public Overloads Sub getRoutePartitionAsync(ByVal getRoutePartition1 As GetRoutePartitionReq)
        End Sub

        ''' <summary>
        ''' userState overload for getRoutePartition.
        ''' </summary>
        Public Overloads Sub getRoutePartitionAsync(ByVal getRoutePartition1 As GetRoutePartitionReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getRoutePartitionAsync.
        ''' </summary>
        Private Sub OngetRoutePartitionOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCSS. Uses the shared NameAndGUIDRequest; the list form listCSSByName takes
        ''' its own ListCSSByNameReq.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCSS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCSS(<System.Xml.Serialization.XmlElementAttribute("getCSS", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCSS1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getCSSResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCSSRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getCSS over the shared NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetCSS(ByVal getCSS1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCSSRes, the getCSSResponse mapping.
        ''' </summary>
        Public Function EndgetCSS(ByVal asyncResult As System.IAsyncResult) As GetCSSRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCSS.
        ''' </summary>
        Public Overloads Sub getCSSAsync(ByVal getCSS1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getCSS.
        ''' </summary>
        Public Overloads Sub getCSSAsync(ByVal getCSS1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getCSSCompleted.
        ''' </summary>
        Private Sub OngetCSSOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getTransPattern. Takes GetTransPatternReq; the reply maps to
        ''' GetTransPatternRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getTransPattern", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getTransPattern(<System.Xml.Serialization.XmlElementAttribute("getTransPattern", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getTransPattern1 As GetTransPatternReq) As <System.Xml.Serialization.XmlElementAttribute("getTransPatternResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetTransPatternRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetTransPatternReq.
        ''' </summary>
        Public Function BegingetTransPattern(ByVal getTransPattern1 As GetTransPatternReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetTransPatternRes; not the same type as GetTransformationPatternRes.
        ''' </summary>
        Public Function EndgetTransPattern(ByVal asyncResult As System.IAsyncResult) As GetTransPatternRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getTransPattern.
        ''' </summary>
        Public Overloads Sub getTransPatternAsync(ByVal getTransPattern1 As GetTransPatternReq)
        End Sub

        ''' <summary>
        ''' userState overload for getTransPattern.
        ''' </summary>
        Public Overloads Sub getTransPatternAsync(ByVal getTransPattern1 As GetTransPatternReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getTransPatternAsync.
        ''' </summary>
        Private Sub OngetTransPatternOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getTransformationPattern. This is a separate action and request type from
        ''' getTransPattern; the two are not aliases.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getTransformationPattern", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getTransformationPattern(<System.Xml.Serialization.XmlElementAttribute("getTransformationPattern", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getTransformationPattern1 As GetTransformationPatternReq) As <System.Xml.Serialization.XmlElementAttribute("getTransformationPatternResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetTransformationPatternRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetTransformationPatternReq; keep it apart from BegingetTransPattern
        ''' despite the similar name.
        ''' </summary>
        Public Function BegingetTransformationPattern(ByVal getTransformationPattern1 As GetTransformationPatternReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetTransformationPatternRes.
        ''' </summary>
        Public Function EndgetTransformationPattern(ByVal asyncResult As System.IAsyncResult) As GetTransformationPatternRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getTransformationPattern.
        ''' </summary>
        Public Overloads Sub getTransformationPatternAsync(ByVal getTransformationPattern1 As GetTransformationPatternReq)
        End Sub

        ''' <summary>
        ''' userState overload for getTransformationPattern.
        ''' </summary>
        Public Overloads Sub getTransformationPatternAsync(ByVal getTransformationPattern1 As GetTransformationPatternReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getTransformationPatternCompleted, not
        ''' getTransPatternCompleted.
        ''' </summary>
        Private Sub OngetTransformationPatternOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRoutePattern. Takes GetRoutePatternReq; the reply maps to
        ''' GetRoutePatternRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRoutePattern", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRoutePattern(<System.Xml.Serialization.XmlElementAttribute("getRoutePattern", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRoutePattern1 As GetRoutePatternReq) As <System.Xml.Serialization.XmlElementAttribute("getRoutePatternResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRoutePatternRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetRoutePatternReq.
        ''' </summary>
        Public Function BegingetRoutePattern(ByVal getRoutePattern1 As GetRoutePatternReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetRoutePatternRes.
        ''' </summary>
        Public Function EndgetRoutePattern(ByVal asyncResult As System.IAsyncResult) As GetRoutePatternRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRoutePattern.
        ''' </summary>
        Public Overloads Sub getRoutePatternAsync(ByVal getRoutePattern1 As GetRoutePatternReq)
        End Sub

        ''' <summary>
        ''' userState overload for getRoutePattern.
        ''' </summary>
        Public Overloads Sub getRoutePatternAsync(ByVal getRoutePattern1 As GetRoutePatternReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getRoutePatternAsync.
        ''' </summary>
        Private Sub OngetRoutePatternOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getHuntPilot. Takes GetHuntPilotReq; the reply maps to GetHuntPilotRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getHuntPilot", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getHuntPilot(<System.Xml.Serialization.XmlElementAttribute("getHuntPilot", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getHuntPilot1 As GetHuntPilotReq) As <System.Xml.Serialization.XmlElementAttribute("getHuntPilotResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetHuntPilotRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetHuntPilotReq.
        ''' </summary>
        Public Function BegingetHuntPilot(ByVal getHuntPilot1 As GetHuntPilotReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetHuntPilotRes.
        ''' </summary>
        Public Function EndgetHuntPilot(ByVal asyncResult As System.IAsyncResult) As GetHuntPilotRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getHuntPilot.
        ''' </summary>
        Public Overloads Sub getHuntPilotAsync(ByVal getHuntPilot1 As GetHuntPilotReq)
        End Sub

        ''' <summary>
        ''' userState overload for getHuntPilot.
        ''' </summary>
        Public Overloads Sub getHuntPilotAsync(ByVal getHuntPilot1 As GetHuntPilotReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getHuntPilotOperationCompleted.
        ''' </summary>
        Private Sub OngetHuntPilotOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getLineGroup. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetLineGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getLineGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getLineGroup(<System.Xml.Serialization.XmlElementAttribute("getLineGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getLineGroup1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getLineGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetLineGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getLineGroup over the shared NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetLineGroup(ByVal getLineGroup1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetLineGroupRes.
        ''' </summary>
        Public Function EndgetLineGroup(ByVal asyncResult As System.IAsyncResult) As GetLineGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getLineGroup.
        ''' </summary>
        Public Overloads Sub getLineGroupAsync(ByVal getLineGroup1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getLineGroup.
        ''' </summary>
        Public Overloads Sub getLineGroupAsync(ByVal getLineGroup1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getLineGroupAsync.
        ''' </summary>
        Private Sub OngetLineGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRouteGroup. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetRouteGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRouteGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRouteGroup(<System.Xml.Serialization.XmlElementAttribute("getRouteGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRouteGroup1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getRouteGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRouteGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getRouteGroup over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetRouteGroup(ByVal getRouteGroup1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetRouteGroupRes.
        ''' </summary>
        Public Function EndgetRouteGroup(ByVal asyncResult As System.IAsyncResult) As GetRouteGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRouteGroup.
        ''' </summary>
        Public Overloads Sub getRouteGroupAsync(ByVal getRouteGroup1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getRouteGroup.
        ''' </summary>
        Public Overloads Sub getRouteGroupAsync(ByVal getRouteGroup1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getRouteGroupCompleted.
        ''' </summary>
        Private Sub OngetRouteGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRouteList. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetRouteListRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRouteList", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRouteList(<System.Xml.Serialization.XmlElementAttribute("getRouteList", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRouteList1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getRouteListResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRouteListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getRouteList over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetRouteList(ByVal getRouteList1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetRouteListRes; getHuntList below is a separate action with its own
        ''' type.
        ''' </summary>
        Public Function EndgetRouteList(ByVal asyncResult As System.IAsyncResult) As GetRouteListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRouteList.
        ''' </summary>
        Public Overloads Sub getRouteListAsync(ByVal getRouteList1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getRouteList.
        ''' </summary>
        Public Overloads Sub getRouteListAsync(ByVal getRouteList1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getRouteListAsync.
        ''' </summary>
        Private Sub OngetRouteListOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getHuntList. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetHuntListRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getHuntList", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getHuntList(<System.Xml.Serialization.XmlElementAttribute("getHuntList", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getHuntList1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getHuntListResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetHuntListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getHuntList over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetHuntList(ByVal getHuntList1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetHuntListRes.
        ''' </summary>
        Public Function EndgetHuntList(ByVal asyncResult As System.IAsyncResult) As GetHuntListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getHuntList.
        ''' </summary>
        Public Overloads Sub getHuntListAsync(ByVal getHuntList1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getHuntList.
        ''' </summary>
        Public Overloads Sub getHuntListAsync(ByVal getHuntList1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getHuntListOperationCompleted.
        ''' </summary>
        Private Sub OngetHuntListOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCTIRoutePoint. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetCTIRoutePointRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCTIRoutePoint", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCTIRoutePoint(<System.Xml.Serialization.XmlElementAttribute("getCTIRoutePoint", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCTIRoutePoint1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getCTIRoutePointResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCTIRoutePointRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getCTIRoutePoint over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetCTIRoutePoint(ByVal getCTIRoutePoint1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetCTIRoutePointRes.
        ''' </summary>
        Public Function EndgetCTIRoutePoint(ByVal asyncResult As System.IAsyncResult) As GetCTIRoutePointRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCTIRoutePoint.
        ''' </summary>
        Public Overloads Sub getCTIRoutePointAsync(ByVal getCTIRoutePoint1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getCTIRoutePoint.
        ''' </summary>
        Public Overloads Sub getCTIRoutePointAsync(ByVal getCTIRoutePoint1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getCTIRoutePointAsync.
        ''' </summary>
        Private Sub OngetCTIRoutePointOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDialPlan. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetDialPlanRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDialPlan", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDialPlan(<System.Xml.Serialization.XmlElementAttribute("getDialPlan", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDialPlan1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getDialPlanResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDialPlanRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getDialPlan over NameAndGUIDRequest; getDialPlanTag below takes its own
        ''' lower-case request type instead.
        ''' </summary>
        Public Function BegingetDialPlan(ByVal getDialPlan1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetDialPlanRes.
        ''' </summary>
        Public Function EndgetDialPlan(ByVal asyncResult As System.IAsyncResult) As GetDialPlanRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getDialPlan.
        ''' </summary>
        Public Overloads Sub getDialPlanAsync(ByVal getDialPlan1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getDialPlan.
        ''' </summary>
        Public Overloads Sub getDialPlanAsync(ByVal getDialPlan1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getDialPlanCompleted.
        ''' </summary>
        Private Sub OngetDialPlanOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDialPlanTag. The request type is spelled getDialPlanTagReq with a
        ''' lower-case g, and references must use that exact spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDialPlanTag", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDialPlanTag(<System.Xml.Serialization.XmlElementAttribute("getDialPlanTag", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDialPlanTag1 As getDialPlanTagReq) As <System.Xml.Serialization.XmlElementAttribute("getDialPlanTagResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDialPlanTagRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking getDialPlanTagReq with its lower-case spelling, the same type the
        ''' synchronous and Async forms use.
        ''' </summary>
        Public Function BegingetDialPlanTag(ByVal getDialPlanTag1 As getDialPlanTagReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetDialPlanTagRes, capitalized unlike its request type.
        ''' </summary>
        Public Function EndgetDialPlanTag(ByVal asyncResult As System.IAsyncResult) As GetDialPlanTagRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the parameter type is the lower-case getDialPlanTagReq.
        ''' </summary>
        Public Overloads Sub getDialPlanTagAsync(ByVal getDialPlanTag1 As getDialPlanTagReq)
        End Sub

        ''' <summary>
        ''' userState overload for getDialPlanTag.
        ''' </summary>
        Public Overloads Sub getDialPlanTagAsync(ByVal getDialPlanTag1 As getDialPlanTagReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getDialPlanTagAsync.
        ''' </summary>
        Private Sub OngetDialPlanTagOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCallPark. Takes GetCallParkReq; the reply maps to GetCallParkRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCallPark", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCallPark(<System.Xml.Serialization.XmlElementAttribute("getCallPark", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCallPark1 As GetCallParkReq) As <System.Xml.Serialization.XmlElementAttribute("getCallParkResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCallParkRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetCallParkReq.
        ''' </summary>
        Public Function BegingetCallPark(ByVal getCallPark1 As GetCallParkReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCallParkRes; the directed call park result below is a different
        ''' type.
        ''' </summary>
        Public Function EndgetCallPark(ByVal asyncResult As System.IAsyncResult) As GetCallParkRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCallPark.
        ''' </summary>
        Public Overloads Sub getCallParkAsync(ByVal getCallPark1 As GetCallParkReq)
        End Sub

        ''' <summary>
        ''' userState overload for getCallPark.
        ''' </summary>
        Public Overloads Sub getCallParkAsync(ByVal getCallPark1 As GetCallParkReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getCallParkOperationCompleted.
        ''' </summary>
        Private Sub OngetCallParkOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDirectedCallPark. Takes GetDirectedCallParkReq. XBLFDirectedCallPark is in
        ''' the XmlInclude list for subtype handling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDirectedCallPark", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDirectedCallPark(<System.Xml.Serialization.XmlElementAttribute("getDirectedCallPark", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDirectedCallPark1 As GetDirectedCallParkReq) As <System.Xml.Serialization.XmlElementAttribute("getDirectedCallParkResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDirectedCallParkRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetDirectedCallParkReq.
        ''' </summary>
        Public Function BegingetDirectedCallPark(ByVal getDirectedCallPark1 As GetDirectedCallParkReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetDirectedCallParkRes.
        ''' </summary>
        Public Function EndgetDirectedCallPark(ByVal asyncResult As System.IAsyncResult) As GetDirectedCallParkRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getDirectedCallPark.
        ''' </summary>
        Public Overloads Sub getDirectedCallParkAsync(ByVal getDirectedCallPark1 As GetDirectedCallParkReq)
        End Sub

        ''' <summary>
        ''' userState overload for getDirectedCallPark.
        ''' </summary>
        Public Overloads Sub getDirectedCallParkAsync(ByVal getDirectedCallPark1 As GetDirectedCallParkReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getDirectedCallParkCompleted, separate from
        ''' getCallParkCompleted.
        ''' </summary>
        Private Sub OngetDirectedCallParkOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCallPickupGroup. Takes GetCallPickupGroupReq; the reply maps to
        ''' GetCallPickupGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCallPickupGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCallPickupGroup(<System.Xml.Serialization.XmlElementAttribute("getCallPickupGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCallPickupGroup1 As GetCallPickupGroupReq) As <System.Xml.Serialization.XmlElementAttribute("getCallPickupGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCallPickupGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetCallPickupGroupReq.
        ''' </summary>
        Public Function BegingetCallPickupGroup(ByVal getCallPickupGroup1 As GetCallPickupGroupReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCallPickupGroupRes.
        ''' </summary>
        Public Function EndgetCallPickupGroup(ByVal asyncResult As System.IAsyncResult) As GetCallPickupGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCallPickupGroup.
        ''' </summary>
        Public Overloads Sub getCallPickupGroupAsync(ByVal getCallPickupGroup1 As GetCallPickupGroupReq)
        End Sub

        ''' <summary>
        ''' userState overload for getCallPickupGroup.
        ''' </summary>
        Public Overloads Sub getCallPickupGroupAsync(ByVal getCallPickupGroup1 As GetCallPickupGroupReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getCallPickupGroupAsync.
        ''' </summary>
        Private Sub OngetCallPickupGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDDI. The request type getDDIReq also starts with a lower-case g.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDDI", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDDI(<System.Xml.Serialization.XmlElementAttribute("getDDI", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDDI1 As getDDIReq) As <System.Xml.Serialization.XmlElementAttribute("getDDIResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDDIRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking the lower-case getDDIReq.
        ''' </summary>
        Public Function BegingetDDI(ByVal getDDI1 As getDDIReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetDDIRes, capitalized although the request type is not.
        ''' </summary>
        Public Function EndgetDDI(ByVal asyncResult As System.IAsyncResult) As GetDDIRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the parameter type is getDDIReq.
        ''' </summary>
        Public Overloads Sub getDDIAsync(ByVal getDDI1 As getDDIReq)
        End Sub

        ''' <summary>
        ''' userState overload for getDDI.
        ''' </summary>
        Public Overloads Sub getDDIAsync(ByVal getDDI1 As getDDIReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getDDIOperationCompleted.
        ''' </summary>
        Private Sub OngetDDIOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listPhoneByName. Takes ListPhoneByNameReq; the reply maps to
        ''' ListPhoneByNameRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listPhoneByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listPhoneByName(<System.Xml.Serialization.XmlElementAttribute("listPhoneByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listPhoneByName1 As ListPhoneByNameReq) As <System.Xml.Serialization.XmlElementAttribute("listPhoneByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListPhoneByNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListPhoneByNameReq, the operation's own request rather than the shared
        ''' ListBySearchString.
        ''' </summary>
        Public Function BeginlistPhoneByName(ByVal listPhoneByName1 As ListPhoneByNameReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListPhoneByNameRes.
        ''' </summary>
        Public Function EndlistPhoneByName(ByVal asyncResult As System.IAsyncResult) As ListPhoneByNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listPhoneByName.
        ''' </summary>
        Public Overloads Sub listPhoneByNameAsync(ByVal listPhoneByName1 As ListPhoneByNameReq)
        End Sub

        ''' <summary>
        ''' userState overload for listPhoneByName.
        ''' </summary>
        Public Overloads Sub listPhoneByNameAsync(ByVal listPhoneByName1 As ListPhoneByNameReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listPhoneByNameAsync.
        ''' </summary>
        Private Sub OnlistPhoneByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listPhoneByDescription. Takes a request type of its own, not the by-name one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listPhoneByDescription", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listPhoneByDescription(<System.Xml.Serialization.XmlElementAttribute("listPhoneByDescription", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listPhoneByDescription1 As ListPhoneByDescriptionReq) As <System.Xml.Serialization.XmlElementAttribute("listPhoneByDescriptionResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListPhoneByDescriptionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListPhoneByDescriptionReq.
        ''' </summary>
        Public Function BeginlistPhoneByDescription(ByVal listPhoneByDescription1 As ListPhoneByDescriptionReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListPhoneByDescriptionRes; not the by-name result type.
        ''' </summary>
        Public Function EndlistPhoneByDescription(ByVal asyncResult As System.IAsyncResult) As ListPhoneByDescriptionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listPhoneByDescription.
        ''' </summary>
        Public Overloads Sub listPhoneByDescriptionAsync(ByVal listPhoneByDescription1 As ListPhoneByDescriptionReq)
        End Sub

        ''' <summary>
        ''' userState overload for listPhoneByDescription.
        ''' </summary>
        Public Overloads Sub listPhoneByDescriptionAsync(ByVal listPhoneByDescription1 As ListPhoneByDescriptionReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listPhoneByDescriptionCompleted.
        ''' </summary>
        Private Sub OnlistPhoneByDescriptionOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listUserByName. Takes ListUserByNameReq; the reply maps to ListUserByNameRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listUserByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listUserByName(<System.Xml.Serialization.XmlElementAttribute("listUserByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listUserByName1 As ListUserByNameReq) As <System.Xml.Serialization.XmlElementAttribute("listUserByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListUserByNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListUserByNameReq.
        ''' </summary>
        Public Function BeginlistUserByName(ByVal listUserByName1 As ListUserByNameReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListUserByNameRes, the list counterpart of getUser's GetUserRes.
        ''' </summary>
        Public Function EndlistUserByName(ByVal asyncResult As System.IAsyncResult) As ListUserByNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listUserByName.
        ''' </summary>
        Public Overloads Sub listUserByNameAsync(ByVal listUserByName1 As ListUserByNameReq)
        End Sub

        ''' <summary>
        ''' userState overload for listUserByName.
        ''' </summary>
        Public Overloads Sub listUserByNameAsync(ByVal listUserByName1 As ListUserByNameReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listUserByNameAsync.
        ''' </summary>
        Private Sub OnlistUserByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listRoutePlanByType. Takes ListRoutePlanByTypeReq; the reply maps to
        ''' ListRoutePlanByTypeRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listRoutePlanByType", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listRoutePlanByType(<System.Xml.Serialization.XmlElementAttribute("listRoutePlanByType", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listRoutePlanByType1 As ListRoutePlanByTypeReq) As <System.Xml.Serialization.XmlElementAttribute("listRoutePlanByTypeResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListRoutePlanByTypeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListRoutePlanByTypeReq.
        ''' </summary>
        Public Function BeginlistRoutePlanByType(ByVal listRoutePlanByType1 As ListRoutePlanByTypeReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListRoutePlanByTypeRes.
        ''' </summary>
        Public Function EndlistRoutePlanByType(ByVal asyncResult As System.IAsyncResult) As ListRoutePlanByTypeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listRoutePlanByType.
        ''' </summary>
        Public Overloads Sub listRoutePlanByTypeAsync(ByVal listRoutePlanByType1 As ListRoutePlanByTypeReq)
        End Sub

        ''' <summary>
        ''' userState overload for listRoutePlanByType.
        ''' </summary>
        Public Overloads Sub listRoutePlanByTypeAsync(ByVal listRoutePlanByType1 As ListRoutePlanByTypeReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listRoutePlanByTypeOperationCompleted.
        ''' </summary>
        Private Sub OnlistRoutePlanByTypeOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getNumDevices. Takes GetNumDevicesReq; the reply maps to GetNumDevicesRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getNumDevices", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getNumDevices(<System.Xml.Serialization.XmlElementAttribute("getNumDevices", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getNumDevices1 As GetNumDevicesReq) As <System.Xml.Serialization.XmlElementAttribute("getNumDevicesResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetNumDevicesRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetNumDevicesReq.
        ''' </summary>
        Public Function BegingetNumDevices(ByVal getNumDevices1 As GetNumDevicesReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetNumDevicesRes.
        ''' </summary>
        Public Function EndgetNumDevices(ByVal asyncResult As System.IAsyncResult) As GetNumDevicesRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getNumDevices.
        ''' </summary>
        Public Overloads Sub getNumDevicesAsync(ByVal getNumDevices1 As GetNumDevicesReq)
        End Sub

        ''' <summary>
        ''' userState overload for getNumDevices.
        ''' </summary>
        Public Overloads Sub getNumDevicesAsync(ByVal getNumDevices1 As GetNumDevicesReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getNumDevicesAsync.
        ''' </summary>
        Private Sub OngetNumDevicesOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listServiceParameters. Takes ListServiceParametersReq; the single-parameter
        ''' form getServiceParameter comes later.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listServiceParameters", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listServiceParameters(<System.Xml.Serialization.XmlElementAttribute("listServiceParameters", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listServiceParameters1 As ListServiceParametersReq) As <System.Xml.Serialization.XmlElementAttribute("listServiceParametersResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListServiceParametersRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListServiceParametersReq; the single-parameter lookup
        ''' getServiceParameter has its own Begin/End pair.
        ''' </summary>
        Public Function BeginlistServiceParameters(ByVal listServiceParameters1 As ListServiceParametersReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListServiceParametersRes, distinct from GetServiceParameterRes.
        ''' </summary>
        Public Function EndlistServiceParameters(ByVal asyncResult As System.IAsyncResult) As ListServiceParametersRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listServiceParameters.
        ''' </summary>
        Public Overloads Sub listServiceParametersAsync(ByVal listServiceParameters1 As ListServiceParametersReq)
        End Sub

        ''' <summary>
        ''' userState overload for listServiceParameters.
        ''' </summary>
        Public Overloads Sub listServiceParametersAsync(ByVal listServiceParameters1 As ListServiceParametersReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listServiceParametersCompleted.
        ''' </summary>
        Private Sub OnlistServiceParametersOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listCSSByName. Takes ListCSSByNameReq, not the shared ListBySearchString used
        ''' by the other by-name lists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listCSSByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listCSSByName(<System.Xml.Serialization.XmlElementAttribute("listCSSByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listCSSByName1 As ListCSSByNameReq) As <System.Xml.Serialization.XmlElementAttribute("listCSSByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListCSSByNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListCSSByNameReq.
        ''' </summary>
        Public Function BeginlistCSSByName(ByVal listCSSByName1 As ListCSSByNameReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListCSSByNameRes; this list result keeps "ByName" in its type name,
        ''' unlike the ListBySearchString lists.
        ''' </summary>
        Public Function EndlistCSSByName(ByVal asyncResult As System.IAsyncResult) As ListCSSByNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listCSSByName.
        ''' </summary>
        Public Overloads Sub listCSSByNameAsync(ByVal listCSSByName1 As ListCSSByNameReq)
        End Sub

        ''' <summary>
        ''' userState overload for listCSSByName.
        ''' </summary>
        Public Overloads Sub listCSSByNameAsync(ByVal listCSSByName1 As ListCSSByNameReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listCSSByNameAsync.
        ''' </summary>
        Private Sub OnlistCSSByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getDevicePool. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetDevicePoolRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getDevicePool", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getDevicePool(<System.Xml.Serialization.XmlElementAttribute("getDevicePool", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getDevicePool1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getDevicePoolResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetDevicePoolRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getDevicePool over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetDevicePool(ByVal getDevicePool1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetDevicePoolRes; listDevicePoolByName returns ListDevicePoolRes.
        ''' </summary>
        Public Function EndgetDevicePool(ByVal asyncResult As System.IAsyncResult) As GetDevicePoolRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getDevicePool.
        ''' </summary>
        Public Overloads Sub getDevicePoolAsync(ByVal getDevicePool1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getDevicePool.
        ''' </summary>
        Public Overloads Sub getDevicePoolAsync(ByVal getDevicePool1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getDevicePoolOperationCompleted.
        ''' </summary>
        Private Sub OngetDevicePoolOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCallManagerGroup. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetCallManagerGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCallManagerGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCallManagerGroup(<System.Xml.Serialization.XmlElementAttribute("getCallManagerGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCallManagerGroup1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getCallManagerGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCallManagerGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getCallManagerGroup over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetCallManagerGroup(ByVal getCallManagerGroup1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCallManagerGroupRes; getCallManager below returns a different
        ''' type.
        ''' </summary>
        Public Function EndgetCallManagerGroup(ByVal asyncResult As System.IAsyncResult) As GetCallManagerGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCallManagerGroup.
        ''' </summary>
        Public Overloads Sub getCallManagerGroupAsync(ByVal getCallManagerGroup1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getCallManagerGroup.
        ''' </summary>
        Public Overloads Sub getCallManagerGroupAsync(ByVal getCallManagerGroup1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getCallManagerGroupAsync.
        ''' </summary>
        Private Sub OngetCallManagerGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getVoiceMailPilot. Takes GetVoiceMailPilotReq, while the profile and port
        ''' lookups below use the shared name request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getVoiceMailPilot", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getVoiceMailPilot(<System.Xml.Serialization.XmlElementAttribute("getVoiceMailPilot", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getVoiceMailPilot1 As GetVoiceMailPilotReq) As <System.Xml.Serialization.XmlElementAttribute("getVoiceMailPilotResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetVoiceMailPilotRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetVoiceMailPilotReq.
        ''' </summary>
        Public Function BegingetVoiceMailPilot(ByVal getVoiceMailPilot1 As GetVoiceMailPilotReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetVoiceMailPilotRes.
        ''' </summary>
        Public Function EndgetVoiceMailPilot(ByVal asyncResult As System.IAsyncResult) As GetVoiceMailPilotRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the argument is GetVoiceMailPilotReq, unlike the profile and port
        ''' lookups.
        ''' </summary>
        Public Overloads Sub getVoiceMailPilotAsync(ByVal getVoiceMailPilot1 As GetVoiceMailPilotReq)
        End Sub

        ''' <summary>
        ''' userState overload for getVoiceMailPilot.
        ''' </summary>
        Public Overloads Sub getVoiceMailPilotAsync(ByVal getVoiceMailPilot1 As GetVoiceMailPilotReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getVoiceMailPilotCompleted.
        ''' </summary>
        Private Sub OngetVoiceMailPilotOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getVoiceMailProfile. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetVoiceMailProfileRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getVoiceMailProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getVoiceMailProfile(<System.Xml.Serialization.XmlElementAttribute("getVoiceMailProfile", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getVoiceMailProfile1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getVoiceMailProfileResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetVoiceMailProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getVoiceMailProfile over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetVoiceMailProfile(ByVal getVoiceMailProfile1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetVoiceMailProfileRes.
        ''' </summary>
        Public Function EndgetVoiceMailProfile(ByVal asyncResult As System.IAsyncResult) As GetVoiceMailProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getVoiceMailProfile.
        ''' </summary>
        Public Overloads Sub getVoiceMailProfileAsync(ByVal getVoiceMailProfile1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getVoiceMailProfile.
        ''' </summary>
        Public Overloads Sub getVoiceMailProfileAsync(ByVal getVoiceMailProfile1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getVoiceMailProfileAsync.
        ''' </summary>
        Private Sub OngetVoiceMailProfileOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getVoiceMailPort. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetVoiceMailPortRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getVoiceMailPort", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getVoiceMailPort(<System.Xml.Serialization.XmlElementAttribute("getVoiceMailPort", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getVoiceMailPort1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getVoiceMailPortResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetVoiceMailPortRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getVoiceMailPort over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetVoiceMailPort(ByVal getVoiceMailPort1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetVoiceMailPortRes.
        ''' </summary>
        Public Function EndgetVoiceMailPort(ByVal asyncResult As System.IAsyncResult) As GetVoiceMailPortRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getVoiceMailPort.
        ''' </summary>
        Public Overloads Sub getVoiceMailPortAsync(ByVal getVoiceMailPort1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getVoiceMailPort.
        ''' </summary>
        Public Overloads Sub getVoiceMailPortAsync(ByVal getVoiceMailPort1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getVoiceMailPortOperationCompleted.
        ''' </summary>
        Private Sub OngetVoiceMailPortOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getGatewayEndpoint. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetGatewayEndpointRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getGatewayEndpoint", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getGatewayEndpoint(<System.Xml.Serialization.XmlElementAttribute("getGatewayEndpoint", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getGatewayEndpoint1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getGatewayEndpointResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetGatewayEndpointRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getGatewayEndpoint over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetGatewayEndpoint(ByVal getGatewayEndpoint1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetGatewayEndpointRes.
        ''' </summary>
        Public Function EndgetGatewayEndpoint(ByVal asyncResult As System.IAsyncResult) As GetGatewayEndpointRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getGatewayEndpoint.
        ''' </summary>
        Public Overloads Sub getGatewayEndpointAsync(ByVal getGatewayEndpoint1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getGatewayEndpoint.
        ''' </summary>
        Public Overloads Sub getGatewayEndpointAsync(ByVal getGatewayEndpoint1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getGatewayEndpointAsync.
        ''' </summary>
        Private Sub OngetGatewayEndpointOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRouteFilter. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetRouteFilterRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRouteFilter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRouteFilter(<System.Xml.Serialization.XmlElementAttribute("getRouteFilter", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRouteFilter1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getRouteFilterResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRouteFilterRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getRouteFilter over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetRouteFilter(ByVal getRouteFilter1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetRouteFilterRes.
        ''' </summary>
        Public Function EndgetRouteFilter(ByVal asyncResult As System.IAsyncResult) As GetRouteFilterRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRouteFilter.
        ''' </summary>
        Public Overloads Sub getRouteFilterAsync(ByVal getRouteFilter1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getRouteFilter.
        ''' </summary>
        Public Overloads Sub getRouteFilterAsync(ByVal getRouteFilter1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getRouteFilterCompleted.
        ''' </summary>
        Private Sub OngetRouteFilterOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getServiceParameter. Takes GetServiceParameterReq; the reply maps to
        ''' GetServiceParameterRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getServiceParameter", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getServiceParameter(<System.Xml.Serialization.XmlElementAttribute("getServiceParameter", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getServiceParameter1 As GetServiceParameterReq) As <System.Xml.Serialization.XmlElementAttribute("getServiceParameterResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetServiceParameterRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetServiceParameterReq.
        ''' </summary>
        Public Function BegingetServiceParameter(ByVal getServiceParameter1 As GetServiceParameterReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetServiceParameterRes.
        ''' </summary>
        Public Function EndgetServiceParameter(ByVal asyncResult As System.IAsyncResult) As GetServiceParameterRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getServiceParameter.
        ''' </summary>
        Public Overloads Sub getServiceParameterAsync(ByVal getServiceParameter1 As GetServiceParameterReq)
        End Sub

        ''' <summary>
        ''' userState overload for getServiceParameter.
        ''' </summary>
        Public Overloads Sub getServiceParameterAsync(ByVal getServiceParameter1 As GetServiceParameterReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getServiceParameterAsync.
        ''' </summary>
        Private Sub OngetServiceParameterOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getLocation. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetLocationRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getLocation", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getLocation(<System.Xml.Serialization.XmlElementAttribute("getLocation", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getLocation1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getLocationResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetLocationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getLocation over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetLocation(ByVal getLocation1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetLocationRes; listLocationByName returns ListLocationRes.
        ''' </summary>
        Public Function EndgetLocation(ByVal asyncResult As System.IAsyncResult) As GetLocationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getLocation.
        ''' </summary>
        Public Overloads Sub getLocationAsync(ByVal getLocation1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getLocation.
        ''' </summary>
        Public Overloads Sub getLocationAsync(ByVal getLocation1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getLocationOperationCompleted.
        ''' </summary>
        Private Sub OngetLocationOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCMCInfo. The request type is CMCInfoReq, without the Get prefix.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCMCInfo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCMCInfo(<System.Xml.Serialization.XmlElementAttribute("getCMCInfo", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCMCInfo1 As CMCInfoReq) As <System.Xml.Serialization.XmlElementAttribute("getCMCInfoResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCMCInfoRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking CMCInfoReq, the request type without the Get prefix.
        ''' </summary>
        Public Function BegingetCMCInfo(ByVal getCMCInfo1 As CMCInfoReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCMCInfoRes, which does carry the Get prefix.
        ''' </summary>
        Public Function EndgetCMCInfo(ByVal asyncResult As System.IAsyncResult) As GetCMCInfoRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the parameter is CMCInfoReq.
        ''' </summary>
        Public Overloads Sub getCMCInfoAsync(ByVal getCMCInfo1 As CMCInfoReq)
        End Sub

        ''' <summary>
        ''' userState overload for getCMCInfo.
        ''' </summary>
        Public Overloads Sub getCMCInfoAsync(ByVal getCMCInfo1 As CMCInfoReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getCMCInfoAsync.
        ''' </summary>
        Private Sub OngetCMCInfoOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getFACInfo. Unlike getCMCInfo, this uses the shared NameAndGUIDRequest.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getFACInfo", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getFACInfo(<System.Xml.Serialization.XmlElementAttribute("getFACInfo", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getFACInfo1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getFACInfoResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetFACInfoRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getFACInfo over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetFACInfo(ByVal getFACInfo1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetFACInfoRes.
        ''' </summary>
        Public Function EndgetFACInfo(ByVal asyncResult As System.IAsyncResult) As GetFACInfoRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getFACInfo.
        ''' </summary>
        Public Overloads Sub getFACInfoAsync(ByVal getFACInfo1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getFACInfo.
        ''' </summary>
        Public Overloads Sub getFACInfoAsync(ByVal getFACInfo1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getFACInfoCompleted.
        ''' </summary>
        Private Sub OngetFACInfoOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRegion. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetRegionRes.
        ''' </summary>
        <TraceExtensionAttribute(), System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRegion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRegion(<System.Xml.Serialization.XmlElementAttribute("getRegion", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRegion1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getRegionResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRegionRes
            ' Invoke finds this method by the string "getRegion", reads its SoapDocumentMethod and
            ' XmlElement attributes through reflection, serializes getRegion1 as the bare
            ' getRegion element, sends it through GetWebRequest so the Basic header is added, and
            ' returns the decoded values as an Object array. The string has to equal this method's
            ' own name. A SOAP fault from the server is thrown from here as a SoapException.
            Dim results() As Object = Me.Invoke("getRegion", New Object() {getRegion1})
            ' results(0) is the return value and the only entry, since the method has a single
            ' ByVal parameter and no ByRef ones. The CType to GetRegionRes throws
            ' InvalidCastException if the array holds some other type.
            Return CType(results(0),GetRegionRes)
        End Function

        ''' <summary>
        ''' Begin form for getRegion, taking the same NameAndGUIDRequest as the synchronous call.
        ''' </summary>
        Public Function BegingetRegion(ByVal getRegion1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetRegionRes, the type the synchronous getRegion casts results(0) to.
        ''' </summary>
        Public Function EndgetRegion(ByVal asyncResult As System.IAsyncResult) As GetRegionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRegion.
        ''' </summary>
        Public Overloads Sub getRegionAsync(ByVal getRegion1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getRegion.
        ''' </summary>
        Public Overloads Sub getRegionAsync(ByVal getRegion1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getRegionOperationCompleted and getRegionCompleted.
        ''' </summary>
        Private Sub OngetRegionOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMGCP. Takes GetMGCPReq; the reply maps to GetMGCPRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMGCP", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMGCP(<System.Xml.Serialization.XmlElementAttribute("getMGCP", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMGCP1 As GetMGCPReq) As <System.Xml.Serialization.XmlElementAttribute("getMGCPResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMGCPRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetMGCPReq.
        ''' </summary>
        Public Function BegingetMGCP(ByVal getMGCP1 As GetMGCPReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetMGCPRes.
        ''' </summary>
        Public Function EndgetMGCP(ByVal asyncResult As System.IAsyncResult) As GetMGCPRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getMGCP.
        ''' </summary>
        Public Overloads Sub getMGCPAsync(ByVal getMGCP1 As GetMGCPReq)
        End Sub

        ''' <summary>
        ''' userState overload for getMGCP.
        ''' </summary>
        Public Overloads Sub getMGCPAsync(ByVal getMGCP1 As GetMGCPReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getMGCPAsync.
        ''' </summary>
        Private Sub OngetMGCPOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCallManager. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetCallManagerRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCallManager", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCallManager(<System.Xml.Serialization.XmlElementAttribute("getCallManager", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCallManager1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getCallManagerResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCallManagerRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getCallManager over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetCallManager(ByVal getCallManager1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCallManagerRes.
        ''' </summary>
        Public Function EndgetCallManager(ByVal asyncResult As System.IAsyncResult) As GetCallManagerRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCallManager.
        ''' </summary>
        Public Overloads Sub getCallManagerAsync(ByVal getCallManager1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getCallManager.
        ''' </summary>
        Public Overloads Sub getCallManagerAsync(ByVal getCallManager1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getCallManagerCompleted.
        ''' </summary>
        Private Sub OngetCallManagerOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getProcessNode. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetProcessNodeRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getProcessNode", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getProcessNode(<System.Xml.Serialization.XmlElementAttribute("getProcessNode", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getProcessNode1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getProcessNodeResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetProcessNodeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getProcessNode over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetProcessNode(ByVal getProcessNode1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetProcessNodeRes; getProcessNodeService returns
        ''' GetProcessNodeServiceRes.
        ''' </summary>
        Public Function EndgetProcessNode(ByVal asyncResult As System.IAsyncResult) As GetProcessNodeRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getProcessNode.
        ''' </summary>
        Public Overloads Sub getProcessNodeAsync(ByVal getProcessNode1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getProcessNode.
        ''' </summary>
        Public Overloads Sub getProcessNodeAsync(ByVal getProcessNode1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getProcessNodeAsync.
        ''' </summary>
        Private Sub OngetProcessNodeOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listAllProcessNodes. Takes ListAllProcessNodesReq; the reply maps to
        ''' ListAllProcessNodesRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listAllProcessNodes", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listAllProcessNodes(<System.Xml.Serialization.XmlElementAttribute("listAllProcessNodes", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listAllProcessNodes1 As ListAllProcessNodesReq) As <System.Xml.Serialization.XmlElementAttribute("listAllProcessNodesResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListAllProcessNodesRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListAllProcessNodesReq.
        ''' </summary>
        Public Function BeginlistAllProcessNodes(ByVal listAllProcessNodes1 As ListAllProcessNodesReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListAllProcessNodesRes.
        ''' </summary>
        Public Function EndlistAllProcessNodes(ByVal asyncResult As System.IAsyncResult) As ListAllProcessNodesRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listAllProcessNodes.
        ''' </summary>
        Public Overloads Sub listAllProcessNodesAsync(ByVal listAllProcessNodes1 As ListAllProcessNodesReq)
        End Sub

        ''' <summary>
        ''' userState overload for listAllProcessNodes.
        ''' </summary>
        Public Overloads Sub listAllProcessNodesAsync(ByVal listAllProcessNodes1 As ListAllProcessNodesReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listAllProcessNodesOperationCompleted.
        ''' </summary>
        Private Sub OnlistAllProcessNodesOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listProcessNodesByService. Takes ListProcessNodesByServiceReq; the reply maps
        ''' to ListProcessNodesByServiceRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listProcessNodesByService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listProcessNodesByService(<System.Xml.Serialization.XmlElementAttribute("listProcessNodesByService", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listProcessNodesByService1 As ListProcessNodesByServiceReq) As <System.Xml.Serialization.XmlElementAttribute("listProcessNodesByServiceResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListProcessNodesByServiceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListProcessNodesByServiceReq.
        ''' </summary>
        Public Function BeginlistProcessNodesByService(ByVal listProcessNodesByService1 As ListProcessNodesByServiceReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListProcessNodesByServiceRes.
        ''' </summary>
        Public Function EndlistProcessNodesByService(ByVal asyncResult As System.IAsyncResult) As ListProcessNodesByServiceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listProcessNodesByService.
        ''' </summary>
        Public Overloads Sub listProcessNodesByServiceAsync(ByVal listProcessNodesByService1 As ListProcessNodesByServiceReq)
        End Sub

        ''' <summary>
        ''' userState overload for listProcessNodesByService.
        ''' </summary>
        Public Overloads Sub listProcessNodesByServiceAsync(ByVal listProcessNodesByService1 As ListProcessNodesByServiceReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listProcessNodesByServiceAsync.
        ''' </summary>
        Private Sub OnlistProcessNodesByServiceOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getProcessNodeService. Takes GetProcessNodeServiceReq; the reply maps to
        ''' GetProcessNodeServiceRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getProcessNodeService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getProcessNodeService(<System.Xml.Serialization.XmlElementAttribute("getProcessNodeService", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getProcessNodeService1 As GetProcessNodeServiceReq) As <System.Xml.Serialization.XmlElementAttribute("getProcessNodeServiceResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetProcessNodeServiceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetProcessNodeServiceReq.
        ''' </summary>
        Public Function BegingetProcessNodeService(ByVal getProcessNodeService1 As GetProcessNodeServiceReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetProcessNodeServiceRes.
        ''' </summary>
        Public Function EndgetProcessNodeService(ByVal asyncResult As System.IAsyncResult) As GetProcessNodeServiceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getProcessNodeService.
        ''' </summary>
        Public Overloads Sub getProcessNodeServiceAsync(ByVal getProcessNodeService1 As GetProcessNodeServiceReq)
        End Sub

        ''' <summary>
        ''' userState overload for getProcessNodeService.
        ''' </summary>
        Public Overloads Sub getProcessNodeServiceAsync(ByVal getProcessNodeService1 As GetProcessNodeServiceReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getProcessNodeServiceCompleted.
        ''' </summary>
        Private Sub OngetProcessNodeServiceOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listRoutePartitionByName. Takes the shared ListBySearchString. The reply type
        ''' drops "ByName" and is ListRoutePartitionRes. Ten list operations share
        ''' ListBySearchString, so changing its members affects all of them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listRoutePartitionByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listRoutePartitionByName(<System.Xml.Serialization.XmlElementAttribute("listRoutePartitionByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listRoutePartitionByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listRoutePartitionByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListRoutePartitionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over the shared ListBySearchString.
        ''' </summary>
        Public Function BeginlistRoutePartitionByName(ByVal listRoutePartitionByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListRoutePartitionRes, without "ByName", matching the synchronous
        ''' mapping.
        ''' </summary>
        Public Function EndlistRoutePartitionByName(ByVal asyncResult As System.IAsyncResult) As ListRoutePartitionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the ListBySearchString passed here has the same type as the one the
        ''' other nine by-name lists take.
        ''' </summary>
        Public Overloads Sub listRoutePartitionByNameAsync(ByVal listRoutePartitionByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listRoutePartitionByName.
        ''' </summary>
        Public Overloads Sub listRoutePartitionByNameAsync(ByVal listRoutePartitionByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listRoutePartitionByNameAsync.
        ''' </summary>
        Private Sub OnlistRoutePartitionByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listDevicePoolByName. Uses the shared ListBySearchString; the reply type is
        ''' ListDevicePoolRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listDevicePoolByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listDevicePoolByName(<System.Xml.Serialization.XmlElementAttribute("listDevicePoolByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listDevicePoolByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listDevicePoolByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListDevicePoolRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistDevicePoolByName(ByVal listDevicePoolByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListDevicePoolRes.
        ''' </summary>
        Public Function EndlistDevicePoolByName(ByVal asyncResult As System.IAsyncResult) As ListDevicePoolRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listDevicePoolByName.
        ''' </summary>
        Public Overloads Sub listDevicePoolByNameAsync(ByVal listDevicePoolByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listDevicePoolByName.
        ''' </summary>
        Public Overloads Sub listDevicePoolByNameAsync(ByVal listDevicePoolByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listDevicePoolByNameCompleted.
        ''' </summary>
        Private Sub OnlistDevicePoolByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listPhoneTemplateByName. Uses the shared ListBySearchString; the reply type
        ''' is ListPhoneTemplateRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listPhoneTemplateByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listPhoneTemplateByName(<System.Xml.Serialization.XmlElementAttribute("listPhoneTemplateByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listPhoneTemplateByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listPhoneTemplateByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListPhoneTemplateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistPhoneTemplateByName(ByVal listPhoneTemplateByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListPhoneTemplateRes; getPhoneTemplate returns GetPhoneTemplateRes.
        ''' </summary>
        Public Function EndlistPhoneTemplateByName(ByVal asyncResult As System.IAsyncResult) As ListPhoneTemplateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listPhoneTemplateByName.
        ''' </summary>
        Public Overloads Sub listPhoneTemplateByNameAsync(ByVal listPhoneTemplateByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listPhoneTemplateByName.
        ''' </summary>
        Public Overloads Sub listPhoneTemplateByNameAsync(ByVal listPhoneTemplateByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listPhoneTemplateByNameAsync.
        ''' </summary>
        Private Sub OnlistPhoneTemplateByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listDeviceByNameAndClass. The reply type is the plain ListDeviceRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listDeviceByNameAndClass", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listDeviceByNameAndClass(<System.Xml.Serialization.XmlElementAttribute("listDeviceByNameAndClass", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listDeviceByNameAndClass1 As ListDeviceByNameAndClassReq) As <System.Xml.Serialization.XmlElementAttribute("listDeviceByNameAndClassResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListDeviceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListDeviceByNameAndClassReq, the request type listDeviceByServiceName
        ''' also takes.
        ''' </summary>
        Public Function BeginlistDeviceByNameAndClass(ByVal listDeviceByNameAndClass1 As ListDeviceByNameAndClassReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return the plain ListDeviceRes.
        ''' </summary>
        Public Function EndlistDeviceByNameAndClass(ByVal asyncResult As System.IAsyncResult) As ListDeviceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listDeviceByNameAndClass.
        ''' </summary>
        Public Overloads Sub listDeviceByNameAndClassAsync(ByVal listDeviceByNameAndClass1 As ListDeviceByNameAndClassReq)
        End Sub

        ''' <summary>
        ''' userState overload for listDeviceByNameAndClass.
        ''' </summary>
        Public Overloads Sub listDeviceByNameAndClassAsync(ByVal listDeviceByNameAndClass1 As ListDeviceByNameAndClassReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listDeviceByNameAndClassOperationCompleted.
        ''' </summary>
        Private Sub OnlistDeviceByNameAndClassOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listDeviceByServiceName. It takes the same ListDeviceByNameAndClassReq as
        ''' listDeviceByNameAndClass but returns ListDeviceByServiceNameRes, so a change to that
        ''' request type affects both operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listDeviceByServiceName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listDeviceByServiceName(<System.Xml.Serialization.XmlElementAttribute("listDeviceByServiceName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listDeviceByServiceName1 As ListDeviceByNameAndClassReq) As <System.Xml.Serialization.XmlElementAttribute("listDeviceByServiceNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListDeviceByServiceNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking ListDeviceByNameAndClassReq; the request type matches
        ''' listDeviceByNameAndClass but the SOAPAction does not.
        ''' </summary>
        Public Function BeginlistDeviceByServiceName(ByVal listDeviceByServiceName1 As ListDeviceByNameAndClassReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListDeviceByServiceNameRes, not the ListDeviceRes of the name-and-class
        ''' list.
        ''' </summary>
        Public Function EndlistDeviceByServiceName(ByVal asyncResult As System.IAsyncResult) As ListDeviceByServiceNameRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the argument type is ListDeviceByNameAndClassReq despite the
        ''' operation's name.
        ''' </summary>
        Public Overloads Sub listDeviceByServiceNameAsync(ByVal listDeviceByServiceName1 As ListDeviceByNameAndClassReq)
        End Sub

        ''' <summary>
        ''' userState overload for listDeviceByServiceName.
        ''' </summary>
        Public Overloads Sub listDeviceByServiceNameAsync(ByVal listDeviceByServiceName1 As ListDeviceByNameAndClassReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listDeviceByServiceNameAsync.
        ''' </summary>
        Private Sub OnlistDeviceByServiceNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listMOHAudioSourceByName. Uses the shared ListBySearchString; the reply type
        ''' is ListMOHAudioSourceRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listMOHAudioSourceByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listMOHAudioSourceByName(<System.Xml.Serialization.XmlElementAttribute("listMOHAudioSourceByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listMOHAudioSourceByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listMOHAudioSourceByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListMOHAudioSourceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistMOHAudioSourceByName(ByVal listMOHAudioSourceByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListMOHAudioSourceRes.
        ''' </summary>
        Public Function EndlistMOHAudioSourceByName(ByVal asyncResult As System.IAsyncResult) As ListMOHAudioSourceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listMOHAudioSourceByName.
        ''' </summary>
        Public Overloads Sub listMOHAudioSourceByNameAsync(ByVal listMOHAudioSourceByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listMOHAudioSourceByName.
        ''' </summary>
        Public Overloads Sub listMOHAudioSourceByNameAsync(ByVal listMOHAudioSourceByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listMOHAudioSourceByNameCompleted.
        ''' </summary>
        Private Sub OnlistMOHAudioSourceByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMOHAudioSource. Takes GetMOHAudioSourceByIDAndSourceReq, not the shared
        ''' name request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMOHAudioSource", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMOHAudioSource(<System.Xml.Serialization.XmlElementAttribute("getMOHAudioSource", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMOHAudioSource1 As GetMOHAudioSourceByIDAndSourceReq) As <System.Xml.Serialization.XmlElementAttribute("getMOHAudioSourceResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMOHAudioSourceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetMOHAudioSourceByIDAndSourceReq.
        ''' </summary>
        Public Function BegingetMOHAudioSource(ByVal getMOHAudioSource1 As GetMOHAudioSourceByIDAndSourceReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetMOHAudioSourceRes.
        ''' </summary>
        Public Function EndgetMOHAudioSource(ByVal asyncResult As System.IAsyncResult) As GetMOHAudioSourceRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start; the parameter is GetMOHAudioSourceByIDAndSourceReq, not
        ''' ListBySearchString as in the list form.
        ''' </summary>
        Public Overloads Sub getMOHAudioSourceAsync(ByVal getMOHAudioSource1 As GetMOHAudioSourceByIDAndSourceReq)
        End Sub

        ''' <summary>
        ''' userState overload for getMOHAudioSource.
        ''' </summary>
        Public Overloads Sub getMOHAudioSourceAsync(ByVal getMOHAudioSource1 As GetMOHAudioSourceByIDAndSourceReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getMOHAudioSourceAsync.
        ''' </summary>
        Private Sub OngetMOHAudioSourceOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listMediaResourceListByName. Uses the shared ListBySearchString; the reply
        ''' type is ListMediaResourceListRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listMediaResourceListByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listMediaResourceListByName(<System.Xml.Serialization.XmlElementAttribute("listMediaResourceListByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listMediaResourceListByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listMediaResourceListByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListMediaResourceListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistMediaResourceListByName(ByVal listMediaResourceListByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListMediaResourceListRes.
        ''' </summary>
        Public Function EndlistMediaResourceListByName(ByVal asyncResult As System.IAsyncResult) As ListMediaResourceListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listMediaResourceListByName.
        ''' </summary>
        Public Overloads Sub listMediaResourceListByNameAsync(ByVal listMediaResourceListByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listMediaResourceListByName.
        ''' </summary>
        Public Overloads Sub listMediaResourceListByNameAsync(ByVal listMediaResourceListByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listMediaResourceListByNameOperationCompleted.
        ''' </summary>
        Private Sub OnlistMediaResourceListByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMediaResourceList. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetMediaResourceListRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMediaResourceList", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMediaResourceList(<System.Xml.Serialization.XmlElementAttribute("getMediaResourceList", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMediaResourceList1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getMediaResourceListResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMediaResourceListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getMediaResourceList over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetMediaResourceList(ByVal getMediaResourceList1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetMediaResourceListRes.
        ''' </summary>
        Public Function EndgetMediaResourceList(ByVal asyncResult As System.IAsyncResult) As GetMediaResourceListRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getMediaResourceList.
        ''' </summary>
        Public Overloads Sub getMediaResourceListAsync(ByVal getMediaResourceList1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getMediaResourceList.
        ''' </summary>
        Public Overloads Sub getMediaResourceListAsync(ByVal getMediaResourceList1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getMediaResourceListAsync.
        ''' </summary>
        Private Sub OngetMediaResourceListOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listMediaResourceGroupByName. Uses the shared ListBySearchString; the reply
        ''' type is ListMediaResourceGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listMediaResourceGroupByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listMediaResourceGroupByName(<System.Xml.Serialization.XmlElementAttribute("listMediaResourceGroupByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listMediaResourceGroupByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listMediaResourceGroupByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListMediaResourceGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistMediaResourceGroupByName(ByVal listMediaResourceGroupByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListMediaResourceGroupRes; the resource list search above returns
        ''' ListMediaResourceListRes.
        ''' </summary>
        Public Function EndlistMediaResourceGroupByName(ByVal asyncResult As System.IAsyncResult) As ListMediaResourceGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listMediaResourceGroupByName.
        ''' </summary>
        Public Overloads Sub listMediaResourceGroupByNameAsync(ByVal listMediaResourceGroupByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listMediaResourceGroupByName.
        ''' </summary>
        Public Overloads Sub listMediaResourceGroupByNameAsync(ByVal listMediaResourceGroupByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listMediaResourceGroupByNameCompleted.
        ''' </summary>
        Private Sub OnlistMediaResourceGroupByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMediaResourceGroup. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetMediaResourceGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMediaResourceGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMediaResourceGroup(<System.Xml.Serialization.XmlElementAttribute("getMediaResourceGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMediaResourceGroup1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getMediaResourceGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMediaResourceGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getMediaResourceGroup over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetMediaResourceGroup(ByVal getMediaResourceGroup1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetMediaResourceGroupRes.
        ''' </summary>
        Public Function EndgetMediaResourceGroup(ByVal asyncResult As System.IAsyncResult) As GetMediaResourceGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getMediaResourceGroup.
        ''' </summary>
        Public Overloads Sub getMediaResourceGroupAsync(ByVal getMediaResourceGroup1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getMediaResourceGroup.
        ''' </summary>
        Public Overloads Sub getMediaResourceGroupAsync(ByVal getMediaResourceGroup1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getMediaResourceGroupAsync.
        ''' </summary>
        Private Sub OngetMediaResourceGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getUserGroup. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetUserGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getUserGroup", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getUserGroup(<System.Xml.Serialization.XmlElementAttribute("getUserGroup", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getUserGroup1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getUserGroupResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetUserGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getUserGroup over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetUserGroup(ByVal getUserGroup1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetUserGroupRes.
        ''' </summary>
        Public Function EndgetUserGroup(ByVal asyncResult As System.IAsyncResult) As GetUserGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getUserGroup.
        ''' </summary>
        Public Overloads Sub getUserGroupAsync(ByVal getUserGroup1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getUserGroup.
        ''' </summary>
        Public Overloads Sub getUserGroupAsync(ByVal getUserGroup1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getUserGroupOperationCompleted.
        ''' </summary>
        Private Sub OngetUserGroupOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listLocationByName. Uses the shared ListBySearchString; the reply type is
        ''' ListLocationRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listLocationByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listLocationByName(<System.Xml.Serialization.XmlElementAttribute("listLocationByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listLocationByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listLocationByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListLocationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistLocationByName(ByVal listLocationByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListLocationRes.
        ''' </summary>
        Public Function EndlistLocationByName(ByVal asyncResult As System.IAsyncResult) As ListLocationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listLocationByName.
        ''' </summary>
        Public Overloads Sub listLocationByNameAsync(ByVal listLocationByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listLocationByName.
        ''' </summary>
        Public Overloads Sub listLocationByNameAsync(ByVal listLocationByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listLocationByNameAsync.
        ''' </summary>
        Private Sub OnlistLocationByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listAARGroupByName. Uses the shared ListBySearchString; the reply type is
        ''' ListAARGroupRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listAARGroupByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listAARGroupByName(<System.Xml.Serialization.XmlElementAttribute("listAARGroupByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listAARGroupByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listAARGroupByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListAARGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistAARGroupByName(ByVal listAARGroupByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListAARGroupRes; getAARGroup returns getAARGroupRes with a lower-case
        ''' g.
        ''' </summary>
        Public Function EndlistAARGroupByName(ByVal asyncResult As System.IAsyncResult) As ListAARGroupRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listAARGroupByName.
        ''' </summary>
        Public Overloads Sub listAARGroupByNameAsync(ByVal listAARGroupByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listAARGroupByName.
        ''' </summary>
        Public Overloads Sub listAARGroupByNameAsync(ByVal listAARGroupByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listAARGroupByNameCompleted.
        ''' </summary>
        Private Sub OnlistAARGroupByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listVoiceMailProfileByName. Uses the shared ListBySearchString; the reply
        ''' type is ListVoiceMailProfileRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listVoiceMailProfileByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listVoiceMailProfileByName(<System.Xml.Serialization.XmlElementAttribute("listVoiceMailProfileByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listVoiceMailProfileByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listVoiceMailProfileByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListVoiceMailProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString.
        ''' </summary>
        Public Function BeginlistVoiceMailProfileByName(ByVal listVoiceMailProfileByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result ListVoiceMailProfileRes.
        ''' </summary>
        Public Function EndlistVoiceMailProfileByName(ByVal asyncResult As System.IAsyncResult) As ListVoiceMailProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listVoiceMailProfileByName.
        ''' </summary>
        Public Overloads Sub listVoiceMailProfileByNameAsync(ByVal listVoiceMailProfileByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listVoiceMailProfileByName.
        ''' </summary>
        Public Overloads Sub listVoiceMailProfileByNameAsync(ByVal listVoiceMailProfileByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for listVoiceMailProfileByNameAsync.
        ''' </summary>
        Private Sub OnlistVoiceMailProfileByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction listGatekeeperByName. Uses the shared ListBySearchString; the reply type is
        ''' ListGatekeeperRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("listGatekeeperByName", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function listGatekeeperByName(<System.Xml.Serialization.XmlElementAttribute("listGatekeeperByName", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal listGatekeeperByName1 As ListBySearchString) As <System.Xml.Serialization.XmlElementAttribute("listGatekeeperByNameResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ListGatekeeperRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form over ListBySearchString, the tenth and last by-name list in this class to
        ''' share it.
        ''' </summary>
        Public Function BeginlistGatekeeperByName(ByVal listGatekeeperByName1 As ListBySearchString, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ListGatekeeperRes.
        ''' </summary>
        Public Function EndlistGatekeeperByName(ByVal asyncResult As System.IAsyncResult) As ListGatekeeperRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of listGatekeeperByName.
        ''' </summary>
        Public Overloads Sub listGatekeeperByNameAsync(ByVal listGatekeeperByName1 As ListBySearchString)
        End Sub

        ''' <summary>
        ''' userState overload for listGatekeeperByName.
        ''' </summary>
        Public Overloads Sub listGatekeeperByNameAsync(ByVal listGatekeeperByName1 As ListBySearchString, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with listGatekeeperByNameOperationCompleted.
        ''' </summary>
        Private Sub OnlistGatekeeperByNameOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getGatekeeper. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetGatekeeperRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getGatekeeper", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getGatekeeper(<System.Xml.Serialization.XmlElementAttribute("getGatekeeper", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getGatekeeper1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getGatekeeperResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetGatekeeperRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getGatekeeper over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetGatekeeper(ByVal getGatekeeper1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetGatekeeperRes.
        ''' </summary>
        Public Function EndgetGatekeeper(ByVal asyncResult As System.IAsyncResult) As GetGatekeeperRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getGatekeeper.
        ''' </summary>
        Public Overloads Sub getGatekeeperAsync(ByVal getGatekeeper1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getGatekeeper.
        ''' </summary>
        Public Overloads Sub getGatekeeperAsync(ByVal getGatekeeper1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getGatekeeperAsync.
        ''' </summary>
        Private Sub OngetGatekeeperOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getH323Phone. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetH323PhoneRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getH323Phone", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getH323Phone(<System.Xml.Serialization.XmlElementAttribute("getH323Phone", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getH323Phone1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getH323PhoneResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetH323PhoneRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getH323Phone over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetH323Phone(ByVal getH323Phone1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetH323PhoneRes.
        ''' </summary>
        Public Function EndgetH323Phone(ByVal asyncResult As System.IAsyncResult) As GetH323PhoneRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getH323Phone.
        ''' </summary>
        Public Overloads Sub getH323PhoneAsync(ByVal getH323Phone1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getH323Phone.
        ''' </summary>
        Public Overloads Sub getH323PhoneAsync(ByVal getH323Phone1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getH323PhoneCompleted.
        ''' </summary>
        Private Sub OngetH323PhoneOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getH323Gateway. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetH323GatewayRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getH323Gateway", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getH323Gateway(<System.Xml.Serialization.XmlElementAttribute("getH323Gateway", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getH323Gateway1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getH323GatewayResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetH323GatewayRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getH323Gateway over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetH323Gateway(ByVal getH323Gateway1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetH323GatewayRes.
        ''' </summary>
        Public Function EndgetH323Gateway(ByVal asyncResult As System.IAsyncResult) As GetH323GatewayRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getH323Gateway.
        ''' </summary>
        Public Overloads Sub getH323GatewayAsync(ByVal getH323Gateway1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getH323Gateway.
        ''' </summary>
        Public Overloads Sub getH323GatewayAsync(ByVal getH323Gateway1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getH323GatewayAsync.
        ''' </summary>
        Private Sub OngetH323GatewayOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getH323Trunk. The declared return type is GetH323TrunkBase, not a ...Res
        ''' type, and the End method returns the same type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getH323Trunk", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getH323Trunk(<System.Xml.Serialization.XmlElementAttribute("getH323Trunk", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getH323Trunk1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getH323TrunkResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetH323TrunkBase
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getH323Trunk over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetH323Trunk(ByVal getH323Trunk1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetH323TrunkBase, so code written against a ...Res type for the other
        ''' lookups needs this different type here.
        ''' </summary>
        Public Function EndgetH323Trunk(ByVal asyncResult As System.IAsyncResult) As GetH323TrunkBase
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getH323Trunk.
        ''' </summary>
        Public Overloads Sub getH323TrunkAsync(ByVal getH323Trunk1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getH323Trunk.
        ''' </summary>
        Public Overloads Sub getH323TrunkAsync(ByVal getH323Trunk1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getH323TrunkOperationCompleted.
        ''' </summary>
        Private Sub OngetH323TrunkOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getSIPTrunk. Like the H.323 trunk, it returns the ...Base type
        ''' GetSIPTrunkBase. XTrunkInfo is in the XmlInclude list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSIPTrunk", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getSIPTrunk(<System.Xml.Serialization.XmlElementAttribute("getSIPTrunk", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getSIPTrunk1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getSIPTrunkResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetSIPTrunkBase
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getSIPTrunk over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetSIPTrunk(ByVal getSIPTrunk1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetSIPTrunkBase, the same ...Base pattern as the H.323 trunk.
        ''' </summary>
        Public Function EndgetSIPTrunk(ByVal asyncResult As System.IAsyncResult) As GetSIPTrunkBase
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getSIPTrunk.
        ''' </summary>
        Public Overloads Sub getSIPTrunkAsync(ByVal getSIPTrunk1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getSIPTrunk.
        ''' </summary>
        Public Overloads Sub getSIPTrunkAsync(ByVal getSIPTrunk1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getSIPTrunkAsync.
        ''' </summary>
        Private Sub OngetSIPTrunkOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getSIPRealm. Takes GetSIPRealmReq; the reply maps to GetSIPRealmRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getSIPRealm", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getSIPRealm(<System.Xml.Serialization.XmlElementAttribute("getSIPRealm", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getSIPRealm1 As GetSIPRealmReq) As <System.Xml.Serialization.XmlElementAttribute("getSIPRealmResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetSIPRealmRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetSIPRealmReq.
        ''' </summary>
        Public Function BegingetSIPRealm(ByVal getSIPRealm1 As GetSIPRealmReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetSIPRealmRes, a plain ...Res type unlike the SIP trunk lookup.
        ''' </summary>
        Public Function EndgetSIPRealm(ByVal asyncResult As System.IAsyncResult) As GetSIPRealmRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getSIPRealm.
        ''' </summary>
        Public Overloads Sub getSIPRealmAsync(ByVal getSIPRealm1 As GetSIPRealmReq)
        End Sub

        ''' <summary>
        ''' userState overload for getSIPRealm.
        ''' </summary>
        Public Overloads Sub getSIPRealmAsync(ByVal getSIPRealm1 As GetSIPRealmReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getSIPRealmCompleted.
        ''' </summary>
        Private Sub OngetSIPRealmOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRecordingProfile. Takes GetRecordingProfileReq; the reply maps to
        ''' GetRecordingProfileRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRecordingProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRecordingProfile(<System.Xml.Serialization.XmlElementAttribute("getRecordingProfile", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRecordingProfile1 As GetRecordingProfileReq) As <System.Xml.Serialization.XmlElementAttribute("getRecordingProfileResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRecordingProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetRecordingProfileReq.
        ''' </summary>
        Public Function BegingetRecordingProfile(ByVal getRecordingProfile1 As GetRecordingProfileReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetRecordingProfileRes.
        ''' </summary>
        Public Function EndgetRecordingProfile(ByVal asyncResult As System.IAsyncResult) As GetRecordingProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRecordingProfile.
        ''' </summary>
        Public Overloads Sub getRecordingProfileAsync(ByVal getRecordingProfile1 As GetRecordingProfileReq)
        End Sub

        ''' <summary>
        ''' userState overload for getRecordingProfile.
        ''' </summary>
        Public Overloads Sub getRecordingProfileAsync(ByVal getRecordingProfile1 As GetRecordingProfileReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getRecordingProfileAsync.
        ''' </summary>
        Private Sub OngetRecordingProfileOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getPilotPoint. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetPilotPointRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPilotPoint", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPilotPoint(<System.Xml.Serialization.XmlElementAttribute("getPilotPoint", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getPilotPoint1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getPilotPointResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetPilotPointRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getPilotPoint over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetPilotPoint(ByVal getPilotPoint1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetPilotPointRes.
        ''' </summary>
        Public Function EndgetPilotPoint(ByVal asyncResult As System.IAsyncResult) As GetPilotPointRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getPilotPoint.
        ''' </summary>
        Public Overloads Sub getPilotPointAsync(ByVal getPilotPoint1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getPilotPoint.
        ''' </summary>
        Public Overloads Sub getPilotPointAsync(ByVal getPilotPoint1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getPilotPointOperationCompleted.
        ''' </summary>
        Private Sub OngetPilotPointOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getLicenseCapabilities. Takes GetLicenseCapabilitiesReq; the reply maps to
        ''' GetLicenseCapabilitiesRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getLicenseCapabilities", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getLicenseCapabilities(<System.Xml.Serialization.XmlElementAttribute("getLicenseCapabilities", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getLicenseCapabilities1 As GetLicenseCapabilitiesReq) As <System.Xml.Serialization.XmlElementAttribute("getLicenseCapabilitiesResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetLicenseCapabilitiesRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetLicenseCapabilitiesReq.
        ''' </summary>
        Public Function BegingetLicenseCapabilities(ByVal getLicenseCapabilities1 As GetLicenseCapabilitiesReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetLicenseCapabilitiesRes.
        ''' </summary>
        Public Function EndgetLicenseCapabilities(ByVal asyncResult As System.IAsyncResult) As GetLicenseCapabilitiesRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getLicenseCapabilities.
        ''' </summary>
        Public Overloads Sub getLicenseCapabilitiesAsync(ByVal getLicenseCapabilities1 As GetLicenseCapabilitiesReq)
        End Sub

        ''' <summary>
        ''' userState overload for getLicenseCapabilities.
        ''' </summary>
        Public Overloads Sub getLicenseCapabilitiesAsync(ByVal getLicenseCapabilities1 As GetLicenseCapabilitiesReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getLicenseCapabilitiesAsync.
        ''' </summary>
        Private Sub OngetLicenseCapabilitiesOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMobileVoiceAccess. Takes GetMobileVoiceAccessReq; the reply maps to
        ''' GetMobileVoiceAccessRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMobileVoiceAccess", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMobileVoiceAccess(<System.Xml.Serialization.XmlElementAttribute("getMobileVoiceAccess", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMobileVoiceAccess1 As GetMobileVoiceAccessReq) As <System.Xml.Serialization.XmlElementAttribute("getMobileVoiceAccessResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMobileVoiceAccessRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetMobileVoiceAccessReq.
        ''' </summary>
        Public Function BegingetMobileVoiceAccess(ByVal getMobileVoiceAccess1 As GetMobileVoiceAccessReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetMobileVoiceAccessRes.
        ''' </summary>
        Public Function EndgetMobileVoiceAccess(ByVal asyncResult As System.IAsyncResult) As GetMobileVoiceAccessRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getMobileVoiceAccess.
        ''' </summary>
        Public Overloads Sub getMobileVoiceAccessAsync(ByVal getMobileVoiceAccess1 As GetMobileVoiceAccessReq)
        End Sub

        ''' <summary>
        ''' userState overload for getMobileVoiceAccess.
        ''' </summary>
        Public Overloads Sub getMobileVoiceAccessAsync(ByVal getMobileVoiceAccess1 As GetMobileVoiceAccessReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getMobileVoiceAccessCompleted.
        ''' </summary>
        Private Sub OngetMobileVoiceAccessOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getIVRUserLocale. Takes GetIVRUserLocaleReq; the reply maps to
        ''' GetIVRUserLocaleRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getIVRUserLocale", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getIVRUserLocale(<System.Xml.Serialization.XmlElementAttribute("getIVRUserLocale", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getIVRUserLocale1 As GetIVRUserLocaleReq) As <System.Xml.Serialization.XmlElementAttribute("getIVRUserLocaleResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetIVRUserLocaleRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetIVRUserLocaleReq.
        ''' </summary>
        Public Function BegingetIVRUserLocale(ByVal getIVRUserLocale1 As GetIVRUserLocaleReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetIVRUserLocaleRes.
        ''' </summary>
        Public Function EndgetIVRUserLocale(ByVal asyncResult As System.IAsyncResult) As GetIVRUserLocaleRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getIVRUserLocale.
        ''' </summary>
        Public Overloads Sub getIVRUserLocaleAsync(ByVal getIVRUserLocale1 As GetIVRUserLocaleReq)
        End Sub

        ''' <summary>
        ''' userState overload for getIVRUserLocale.
        ''' </summary>
        Public Overloads Sub getIVRUserLocaleAsync(ByVal getIVRUserLocale1 As GetIVRUserLocaleReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getIVRUserLocaleAsync.
        ''' </summary>
        Private Sub OngetIVRUserLocaleOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getMobility. Takes GetMobilityReq; the reply maps to GetMobilityRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getMobility", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getMobility(<System.Xml.Serialization.XmlElementAttribute("getMobility", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getMobility1 As GetMobilityReq) As <System.Xml.Serialization.XmlElementAttribute("getMobilityResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetMobilityRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetMobilityReq; unrelated to the getDeviceMobility actions, which have
        ''' their own types.
        ''' </summary>
        Public Function BegingetMobility(ByVal getMobility1 As GetMobilityReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetMobilityRes.
        ''' </summary>
        Public Function EndgetMobility(ByVal asyncResult As System.IAsyncResult) As GetMobilityRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getMobility.
        ''' </summary>
        Public Overloads Sub getMobilityAsync(ByVal getMobility1 As GetMobilityReq)
        End Sub

        ''' <summary>
        ''' userState overload for getMobility.
        ''' </summary>
        Public Overloads Sub getMobilityAsync(ByVal getMobility1 As GetMobilityReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getMobilityOperationCompleted.
        ''' </summary>
        Private Sub OngetMobilityOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCCMVersion. Takes GetCCMVersionReq; the reply maps to GetCCMVersionRes.
        ''' </summary>
        <TraceExtensionAttribute(), System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCCMVersion", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCCMVersion(<System.Xml.Serialization.XmlElementAttribute("getCCMVersion", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCCMVersion1 As GetCCMVersionReq) As <System.Xml.Serialization.XmlElementAttribute("getCCMVersionResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCCMVersionRes
            ' Same Invoke path as getRegion: the name "getCCMVersion" selects this method's
            ' attributes, getCCMVersion1 goes out as the bare getCCMVersion element through
            ' GetWebRequest, and a server fault surfaces here as a SoapException. Init has to have
            ' run first, or GetWebRequest fails on the missing Credentials.
            Dim results() As Object = Me.Invoke("getCCMVersion", New Object() {getCCMVersion1})
            ' The single entry in results is the decoded getCCMVersionResponse body; CType throws
            ' InvalidCastException if it is not a GetCCMVersionRes.
            Return CType(results(0),GetCCMVersionRes)
        End Function

        ''' <summary>
        ''' Begin form taking GetCCMVersionReq, the same request type the synchronous call sends.
        ''' </summary>
        Public Function BegingetCCMVersion(ByVal getCCMVersion1 As GetCCMVersionReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCCMVersionRes, the type the synchronous form casts results(0) to.
        ''' </summary>
        Public Function EndgetCCMVersion(ByVal asyncResult As System.IAsyncResult) As GetCCMVersionRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCCMVersion.
        ''' </summary>
        Public Overloads Sub getCCMVersionAsync(ByVal getCCMVersion1 As GetCCMVersionReq)
        End Sub

        ''' <summary>
        ''' userState overload for getCCMVersion.
        ''' </summary>
        Public Overloads Sub getCCMVersionAsync(ByVal getCCMVersion1 As GetCCMVersionReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getCCMVersionAsync.
        ''' </summary>
        Private Sub OngetCCMVersionOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getPhoneTemplate. Uses the shared NameAndGUIDRequest; the list form
        ''' listPhoneTemplateByName uses ListBySearchString.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getPhoneTemplate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getPhoneTemplate(<System.Xml.Serialization.XmlElementAttribute("getPhoneTemplate", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getPhoneTemplate1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getPhoneTemplateResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetPhoneTemplateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getPhoneTemplate over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetPhoneTemplate(ByVal getPhoneTemplate1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetPhoneTemplateRes.
        ''' </summary>
        Public Function EndgetPhoneTemplate(ByVal asyncResult As System.IAsyncResult) As GetPhoneTemplateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getPhoneTemplate.
        ''' </summary>
        Public Overloads Sub getPhoneTemplateAsync(ByVal getPhoneTemplate1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getPhoneTemplate.
        ''' </summary>
        Public Overloads Sub getPhoneTemplateAsync(ByVal getPhoneTemplate1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getPhoneTemplateCompleted.
        ''' </summary>
        Private Sub OngetPhoneTemplateOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getCredentialPolicy. Uses the shared NameAndGUIDRequest; the reply maps to
        ''' GetCredentialPolicyRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getCredentialPolicy", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getCredentialPolicy(<System.Xml.Serialization.XmlElementAttribute("getCredentialPolicy", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getCredentialPolicy1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getCredentialPolicyResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetCredentialPolicyRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getCredentialPolicy over NameAndGUIDRequest.
        ''' </summary>
        Public Function BegingetCredentialPolicy(ByVal getCredentialPolicy1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetCredentialPolicyRes.
        ''' </summary>
        Public Function EndgetCredentialPolicy(ByVal asyncResult As System.IAsyncResult) As GetCredentialPolicyRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getCredentialPolicy.
        ''' </summary>
        Public Overloads Sub getCredentialPolicyAsync(ByVal getCredentialPolicy1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getCredentialPolicy.
        ''' </summary>
        Public Overloads Sub getCredentialPolicyAsync(ByVal getCredentialPolicy1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getCredentialPolicyAsync.
        ''' </summary>
        Private Sub OngetCredentialPolicyOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRemoteDestination. Takes GetRemoteDestinationReq, while
        ''' getRemoteDestinationProfile below uses the shared name request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRemoteDestination", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRemoteDestination(<System.Xml.Serialization.XmlElementAttribute("getRemoteDestination", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRemoteDestination1 As GetRemoteDestinationReq) As <System.Xml.Serialization.XmlElementAttribute("getRemoteDestinationResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRemoteDestinationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form taking GetRemoteDestinationReq.
        ''' </summary>
        Public Function BegingetRemoteDestination(ByVal getRemoteDestination1 As GetRemoteDestinationReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared result GetRemoteDestinationRes; the profile lookup below returns
        ''' GetRemoteDestinationProfileRes.
        ''' </summary>
        Public Function EndgetRemoteDestination(ByVal asyncResult As System.IAsyncResult) As GetRemoteDestinationRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRemoteDestination.
        ''' </summary>
        Public Overloads Sub getRemoteDestinationAsync(ByVal getRemoteDestination1 As GetRemoteDestinationReq)
        End Sub

        ''' <summary>
        ''' userState overload for getRemoteDestination.
        ''' </summary>
        Public Overloads Sub getRemoteDestinationAsync(ByVal getRemoteDestination1 As GetRemoteDestinationReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with getRemoteDestinationOperationCompleted.
        ''' </summary>
        Private Sub OngetRemoteDestinationOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction getRemoteDestinationProfile. Uses the shared NameAndGUIDRequest; the reply
        ''' maps to GetRemoteDestinationProfileRes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("getRemoteDestinationProfile", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function getRemoteDestinationProfile(<System.Xml.Serialization.XmlElementAttribute("getRemoteDestinationProfile", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal getRemoteDestinationProfile1 As NameAndGUIDRequest) As <System.Xml.Serialization.XmlElementAttribute("getRemoteDestinationProfileResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> GetRemoteDestinationProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form for getRemoteDestinationProfile over NameAndGUIDRequest, the last of the 42
        ''' operations that take it.
        ''' </summary>
        Public Function BegingetRemoteDestinationProfile(ByVal getRemoteDestinationProfile1 As NameAndGUIDRequest, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return GetRemoteDestinationProfileRes.
        ''' </summary>
        Public Function EndgetRemoteDestinationProfile(ByVal asyncResult As System.IAsyncResult) As GetRemoteDestinationProfileRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of getRemoteDestinationProfile.
        ''' </summary>
        Public Overloads Sub getRemoteDestinationProfileAsync(ByVal getRemoteDestinationProfile1 As NameAndGUIDRequest)
        End Sub

        ''' <summary>
        ''' userState overload for getRemoteDestinationProfile.
        ''' </summary>
        Public Overloads Sub getRemoteDestinationProfileAsync(ByVal getRemoteDestinationProfile1 As NameAndGUIDRequest, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target for getRemoteDestinationProfileAsync.
        ''' </summary>
        Private Sub OngetRemoteDestinationProfileOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction executeSQLQuery. The request is ExecuteSQLQueryReq, serialized bare as the
        ''' executeSQLQuery element, and the reply element executeSQLQueryResponse maps to
        ''' ExecuteSQLQueryRes.
        ''' </summary>
        <TraceExtensionAttribute(), System.Web.Services.Protocols.SoapDocumentMethodAttribute("executeSQLQuery", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function executeSQLQuery(<System.Xml.Serialization.XmlElementAttribute("executeSQLQuery", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal executeSQLQuery1 As ExecuteSQLQueryReq) As <System.Xml.Serialization.XmlElementAttribute("executeSQLQueryResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ExecuteSQLQueryRes
            ' Invoke looks up this method by the name "executeSQLQuery", serializes
            ' executeSQLQuery1 as the bare executeSQLQuery element and posts it to Url through
            ' GetWebRequest, which adds the Basic header. A server-side fault, such as one the
            ' server returns for a query it rejects, is thrown here as a SoapException, so callers
            ' that need to continue should catch it around this call.
            Dim results() As Object = Me.Invoke("executeSQLQuery", New Object() {executeSQLQuery1})
            ' results(0) holds the decoded executeSQLQueryResponse; the CType to
            ' ExecuteSQLQueryRes throws InvalidCastException if it is another type.
            Return CType(results(0),ExecuteSQLQueryRes)
        End Function

        ''' <summary>
        ''' Begin form of the query. Pass the IAsyncResult returned here only to EndexecuteSQLQuery,
        ''' never to EndexecuteSQLUpdate.
        ''' </summary>
        Public Function BeginexecuteSQLQuery(ByVal executeSQLQuery1 As ExecuteSQLQueryReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ExecuteSQLQueryRes, the same type the synchronous form casts to, so
        ''' results read the same way on both paths.
        ''' </summary>
        Public Function EndexecuteSQLQuery(ByVal asyncResult As System.IAsyncResult) As ExecuteSQLQueryRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of a query; without a userState it cannot be cancelled apart from
        ''' other pending queries.
        ''' </summary>
        Public Overloads Sub executeSQLQueryAsync(ByVal executeSQLQuery1 As ExecuteSQLQueryReq)
        End Sub

        ''' <summary>
        ''' Give each concurrent query its own userState so that CancelAsync can target one without
        ''' touching the others.
        ''' </summary>
        Public Overloads Sub executeSQLQueryAsync(ByVal executeSQLQuery1 As ExecuteSQLQueryReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with executeSQLQueryOperationCompleted and
        ''' executeSQLQueryCompleted, never with the update's slot or event.
        ''' </summary>
        Private Sub OnexecuteSQLQueryOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' SOAPAction executeSQLUpdate. This is a different action and different types from
        ''' executeSQLQuery: ExecuteSQLUpdateReq in, ExecuteSQLUpdateRes out. Swapping the two
        ''' request types would send the wrong element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("executeSQLUpdate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare)>  _
        Public Function executeSQLUpdate(<System.Xml.Serialization.XmlElementAttribute("executeSQLUpdate", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ByVal executeSQLUpdate1 As ExecuteSQLUpdateReq) As <System.Xml.Serialization.XmlElementAttribute("executeSQLUpdateResponse", [Namespace]:="http://www.cisco.com/AXL/API/1.0")> ExecuteSQLUpdateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Begin form of the update. Its IAsyncResult pairs only with EndexecuteSQLUpdate.
        ''' </summary>
        Public Function BeginexecuteSQLUpdate(ByVal executeSQLUpdate1 As ExecuteSQLUpdateReq, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Nothing
        End Function

        ''' <summary>
        ''' Declared to return ExecuteSQLUpdateRes; a query's ExecuteSQLQueryRes is a different type
        ''' and does not flow through here.
        ''' </summary>
        Public Function EndexecuteSQLUpdate(ByVal asyncResult As System.IAsyncResult) As ExecuteSQLUpdateRes
            Return Nothing
        End Function

        ''' <summary>
        ''' Request-only start of an update; like the other one-argument forms, it leaves no
        ''' userState to name in CancelAsync.
        ''' </summary>
        Public Overloads Sub executeSQLUpdateAsync(ByVal executeSQLUpdate1 As ExecuteSQLUpdateReq)
        End Sub

        ''' <summary>
        ''' userState is the handle CancelAsync takes for this update call.
        ''' </summary>
        Public Overloads Sub executeSQLUpdateAsync(ByVal executeSQLUpdate1 As ExecuteSQLUpdateReq, ByVal userState As Object)
        End Sub

        ''' <summary>
        ''' Completion target paired with executeSQLUpdateOperationCompleted and
        ''' executeSQLUpdateCompleted, kept apart from the query's completion path.
        ''' </summary>
        Private Sub OnexecuteSQLUpdateOperationCompleted(ByVal arg As Object)
        End Sub

        ''' <summary>
        ''' Shadows hides the base class's CancelAsync by name and exposes it publicly here. A call
        ''' made through a reference typed as the base class binds to the base member, not to this
        ''' one. The argument is the userState given to one of the two-argument ...Async overloads.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
        End Sub

    End Class

End Namespace
