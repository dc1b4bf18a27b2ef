' Wraps the Real-time Information Server SOAP endpoint as a client proxy. The constructor points
' the proxy at the server given by CCM_IP, stores a user name and password, and installs a
' certificate check. Every outgoing request passes through GetWebRequest, which adds a Basic
' Authorization header built from those stored credentials. SelectCmDevice then sends an RPC-style
' SOAP call through Invoke, carrying AstHeaderValue as an in/out header and copying the returned
' StateInfo back into the caller's variable. The reply is a SelectCmDeviceResult whose CmNodes
' array groups the found devices by node.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security
Imports System.Web

Namespace RIS
    ''' <summary>
    ''' The SoapInclude list lets the XmlSerializer behind this proxy recognise each listed type
    ''' when it turns up inside a SOAP-encoded message. The binding attribute names RisBinding and
    ''' the namespace that the SOAP actions below belong to. DebuggerStepThrough makes the debugger
    ''' step over these members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="RisBinding", [Namespace]:="http://schemas.cisco.com/ast/soap/"), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SelectDevName)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SelectDirNumber)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CmNode)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CmDevice)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SelectAppItem)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CmNodeSIP)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CmDeviceSIP)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CmDevSingleLineStatus)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(SelectItem)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ColumnValueType)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ColumnType)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CtiNode)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(CtiItem)), _
     System.Xml.Serialization.SoapIncludeAttribute(GetType(ServerInformation))> _
    Public Class RISService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Holds the AstHeader that SelectCmDevice sends as a SOAP header. Because the header
        ''' direction is InOut, after a reply it holds the header the server returned rather than
        ''' the one that was sent.
        ''' </summary>
        Private astHeaderValueField As AstHeader

        Private SelectCmDeviceOperationCompleted As System.Threading.SendOrPostCallback

        Private SelectCtiItemOperationCompleted As System.Threading.SendOrPostCallback

        Private ExecuteCCMSQLStatementOperationCompleted As System.Threading.SendOrPostCallback

        Private GetServerInfoOperationCompleted As System.Threading.SendOrPostCallback

        Private SelectCmDeviceSIPOperationCompleted As System.Threading.SendOrPostCallback

        ''' <summary>
        ''' Becomes True once a caller assigns UseDefaultCredentials, and is never reset for the
        ''' life of this proxy.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean

        Public Sub New(CCM_IP As String, CCM_User As String, CCM_Pswd As String)
            MyBase.New()
            ' Assigning through Me.Url runs the shadowing setter declared below, not the base
            ' class setter.
            Me.Url = "https://" & CCM_IP & ":8443/realtimeservice/services/RisPort"
            ' Stored as a NetworkCredential so that GetWebRequest can read the user name and
            ' password back out for every request.
            Me.Credentials = New System.Net.NetworkCredential(CCM_User, CCM_Pswd)
            ' ServicePointManager's callback is process-wide. Setting it here replaces any
            ' callback set elsewhere and governs every HTTPS connection in the process, not only
            ' this proxy's. It is assigned again each time a RISService is constructed.
            System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate
        End Sub

        ''' <summary>
        ''' Accepts the server certificate only when the platform reported no SSL policy errors. A
        ''' name mismatch, a chain error or a missing certificate each makes it return False, and
        ''' the connection then fails.
        ''' </summary>
        Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
            Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
        End Function

        ''' <summary>
        ''' The base class calls this once for each request. It attaches the Authorization header up
        ''' front, rather than waiting for a 401 challenge as a NetworkCredential alone would. For
        ''' user "a" and password "b" the header is "Basic YTpi", which is the Base64 of the UTF-8
        ''' bytes of "a:b".
        ''' </summary>
        Protected Overloads Overrides Function GetWebRequest(ByVal Uri As Uri) As System.Net.WebRequest
            Dim request As System.Net.WebRequest = MyBase.GetWebRequest(Uri)
            ' GetCredential on a NetworkCredential returns that same credential, so this depends
            ' on Credentials still holding the NetworkCredential set by the constructor.
            Dim credential As System.Net.NetworkCredential = Me.Credentials.GetCredential(Uri, "Basic")
            request.Headers("Authorization") = "Basic " & System.Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(credential.UserName & ":" & credential.Password))
            Return request
        End Function

        ''' <summary>
        ''' Must stay a public read/write property. The SoapHeader attributes name it as a string,
        ''' and Invoke reads the outgoing header from it and stores the incoming header into it.
        ''' </summary>
        Public Property AstHeaderValue() As AstHeader
            Get
                Return Me.astHeaderValueField
            End Get
            Set(value As AstHeader)
                Me.astHeaderValueField = value
            End Set
        End Property

        ''' <summary>
        ''' Declared with Shadows, so this setter runs only for calls made through a RISService
        ''' reference. Code that holds the object as a SoapHttpClientProtocol reaches the base Url
        ''' directly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set(value As String)
                ' Default credentials are switched off only when leaving a local-file URL for a
                ' non-local one while the caller has never set UseDefaultCredentials. In every
                ' case the new URL is stored afterwards.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = True) _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = False)) _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = False)) Then
                    MyBase.UseDefaultCredentials = False
                End If
                MyBase.Url = value
            End Set
        End Property

        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set(value As Boolean)
                MyBase.UseDefaultCredentials = value
                ' Flagged after the value is stored, so that from now on the Url setter leaves the
                ' caller's choice alone.
                Me.useDefaultCredentialsSetExplicitly = True
            End Set
        End Property

        Public Event SelectCmDeviceCompleted As SelectCmDeviceCompletedEventHandler

        Public Event SelectCtiItemCompleted As SelectCtiItemCompletedEventHandler

        Public Event ExecuteCCMSQLStatementCompleted As ExecuteCCMSQLStatementCompletedEventHandler

        Public Event GetServerInfoCompleted As GetServerInfoCompletedEventHandler

        Public Event SelectCmDeviceSIPCompleted As SelectCmDeviceSIPCompletedEventHandler

        ''' <summary>
        ''' This is an RPC-style call with its own SOAPAction URI and request and response
        ''' namespaces. The SoapHeader attribute binds AstHeaderValue to this call in both
        ''' directions.
        ''' </summary>
        <TraceExtensionAttribute(), System.Web.Services.Protocols.SoapRpcMethodAttribute("http://schemas.cisco.com/ast/soap/action/#RisPort#SelectCmDevice", RequestNamespace:="http://schemas.cisco.com/ast/soap/", ResponseNamespace:="http://schemas.cisco.com/ast/soap/"), _
         System.Web.Services.Protocols.SoapHeaderAttribute("AstHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
        Public Function SelectCmDevice(ByRef StateInfo As String, ByVal CmSelectionCriteria As CmSelectionCriteria) As SelectCmDeviceResult
            ' Invoke sends the arguments as RPC parameters in this order. The returned array holds
            ' the return value first, then each ByRef parameter in declaration order, so
            ' results(1) is the updated StateInfo. A SOAP fault or transport failure is thrown
            ' from Invoke, which leaves the caller's StateInfo unchanged.
            Dim results() As Object = Me.Invoke("SelectCmDevice", New Object() {StateInfo, CmSelectionCriteria})
            StateInfo = CType(results(1),String)
            Return CType(results(0),SelectCmDeviceResult)
        End Function

        Public Overloads Sub SelectCmDeviceAsync(ByVal StateInfo As String, ByVal CmSelectionCriteria As CmSelectionCriteria)

        End Sub

        Public Overloads Sub SelectCmDeviceAsync(ByVal StateInfo As String, ByVal CmSelectionCriteria As CmSelectionCriteria, ByVal userState As Object)

        End Sub

        Private Sub OnSelectCmDeviceOperationCompleted(ByVal arg As Object)

        End Sub

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://schemas.cisco.com/ast/soap/action/#RisPort#SelectCtiItem", RequestNamespace:="http://schemas.cisco.com/ast/soap/", ResponseNamespace:="http://schemas.cisco.com/ast/soap/"), _
         System.Web.Services.Protocols.SoapHeaderAttribute("AstHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
        Public Function SelectCtiItem(ByRef StateInfo As String, ByVal CtiSelectionCriteria As CtiSelectionCriteria) As SelectCtiItemResult
            Return Nothing
        End Function

        Public Overloads Sub SelectCtiItemAsync(ByVal StateInfo As String, ByVal CtiSelectionCriteria As CtiSelectionCriteria)

        End Sub

        Public Overloads Sub SelectCtiItemAsync(ByVal StateInfo As String, ByVal CtiSelectionCriteria As CtiSelectionCriteria, ByVal userState As Object)

        End Sub

        Private Sub OnSelectCtiItemOperationCompleted(ByVal arg As Object)

        End Sub

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://schemas.cisco.com/ast/soap/action/#PerfmonPort#ExecuteCCMSQLStatement", RequestNamespace:="http://schemas.cisco.com/ast/soap/", ResponseNamespace:="http://schemas.cisco.com/ast/soap/"), _
         System.Web.Services.Protocols.SoapHeaderAttribute("AstHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
        Public Function ExecuteCCMSQLStatement(ByVal ExecuteSQLInputData As String, ByVal GetColumns() As ColumnType) As <System.Xml.Serialization.SoapElementAttribute("ExcuteSQLOutputData")> ColumnValueType()
            Return Nothing
        End Function

        Public Overloads Sub ExecuteCCMSQLStatementAsync(ByVal ExecuteSQLInputData As String, ByVal GetColumns() As ColumnType)

        End Sub

        Public Overloads Sub ExecuteCCMSQLStatementAsync(ByVal ExecuteSQLInputData As String, ByVal GetColumns() As ColumnType, ByVal userState As Object)

        End Sub

        Private Sub OnExecuteCCMSQLStatementOperationCompleted(ByVal arg As Object)

        End Sub

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://schemas.cisco.com/ast/soap/action/#PerfmonPort#GetServerInfo", RequestNamespace:="http://schemas.cisco.com/ast/soap/", ResponseNamespace:="http://schemas.cisco.com/ast/soap/"), _
         System.Web.Services.Protocols.SoapHeaderAttribute("AstHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
        Public Function GetServerInfo(ByVal Hosts() As String) As <System.Xml.Serialization.SoapElementAttribute("ServerInfo")> ServerInformation()
            Return Nothing
        End Function

        Public Overloads Sub GetServerInfoAsync(ByVal Hosts() As String)

        End Sub

        Public Overloads Sub GetServerInfoAsync(ByVal Hosts() As String, ByVal userState As Object)

        End Sub

        Private Sub OnGetServerInfoOperationCompleted(ByVal arg As Object)

        End Sub

        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://schemas.cisco.com/ast/soap/action/#RisPort#SelectCmDeviceSIP", RequestNamespace:="http://schemas.cisco.com/ast/soap/", ResponseNamespace:="http://schemas.cisco.com/ast/soap/"), _
         System.Web.Services.Protocols.SoapHeaderAttribute("AstHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)> _
        Public Function SelectCmDeviceSIP(ByRef StateInfo As String, ByVal CmSelectionCriteriaSIP As CmSelectionCriteriaSIP) As <System.Xml.Serialization.SoapElementAttribute("SelectCmDeviceResultSIP")> SelectCmDeviceResultSIP
            Return Nothing
        End Function

        Public Overloads Sub SelectCmDeviceSIPAsync(ByVal StateInfo As String, ByVal CmSelectionCriteriaSIP As CmSelectionCriteriaSIP)

        End Sub

        Public Overloads Sub SelectCmDeviceSIPAsync(ByVal StateInfo As String, ByVal CmSelectionCriteriaSIP As CmSelectionCriteriaSIP, ByVal userState As Object)

        End Sub

        Private Sub OnSelectCmDeviceSIPOperationCompleted(ByVal arg As Object)

        End Sub

        Public Shadows Sub CancelAsync(ByVal userState As Object)

        End Sub

        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            Return True
        End Function
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class SelectAppItem

        Private appItemField As String

        Public Property AppItem() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SelectCmDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Declared Friend, so only code in this assembly can create one. The exception, cancelled
        ''' and userState arguments go to AsyncCompletedEventArgs, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub

        Public ReadOnly Property Result() As SelectCmDeviceResult
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property StateInfo() As String
            Get
                Return ""
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Reply type of SelectCmDevice: a device count plus the devices grouped under the nodes that
    ''' reported them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class SelectCmDeviceResult

        Private totalDevicesFoundField As UInteger

        Private cmNodesField() As CmNode

        Public Property TotalDevicesFound() As UInteger
            Get
                Return Me.totalDevicesFoundField
            End Get
            Set(value As UInteger)
                Me.totalDevicesFoundField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable lets an absent node list travel as a nil element, so CmNodes can be Nothing
        ''' after deserialisation. GetPhonesByNames checks for that case before it loops.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=True)> _
        Public Property CmNodes() As CmNode()
            Get
                Return Me.cmNodesField
            End Get
            Set(value As CmNode())
                Me.cmNodesField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class SelectCmDeviceResultSIP

        Private totalDevicesFoundField As UInteger

        Private cmNodesField() As CmNodeSIP

        Public Property TotalDevicesFound() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=True)> _
        Public Property CmNodes() As CmNodeSIP()
            Get
                Return Nothing
            End Get
            Set(value As CmNodeSIP())
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SelectCmDeviceSIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub

        Public ReadOnly Property Result() As SelectCmDeviceResultSIP
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property StateInfo() As String
            Get
                Return ""
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class SelectCtiItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
        End Sub

        Public ReadOnly Property Result() As SelectCtiItemResult
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property StateInfo() As String
            Get
                Return ""
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class SelectCtiItemResult

        Private totalItemsFoundField As UInteger

        Private ctiNodesField() As CtiNode

        Public Property TotalItemsFound() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=True)> _
        Public Property CtiNodes() As CtiNode()
            Get
                Return Nothing
            End Get
            Set(value As CtiNode())
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class SelectDevName

        Private devNameField As String

        Public Property DevName() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class SelectDirNumber

        Private dirNumberField As String

        Public Property DirNumber() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One entry of a selection list. GetPhonesByNames wraps each requested name in one of these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class SelectItem

        Private itemField As String

        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(value As String)
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Each SoapElement attribute below maps a hyphenated element name, which no Visual Basic
    ''' identifier can spell, onto the property beneath it. HostName and the two version properties
    ''' carry no attribute, so their property names are used on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Class ServerInformation

        Private hostNameField As String

        Private osnameField As String

        Private osversionField As String

        Private osarchField As String

        Private javaruntimeversionField As String

        Private javavmvendorField As String

        Private callmanagerversionField As String

        Private active_VersionsField As String

        Private in_Active_VersionsField As String

        Public Property HostName() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute("os-name")> _
        Public Property osname() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute("os-version")> _
        Public Property osversion() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute("os-arch")> _
        Public Property osarch() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute("java-runtime-version")> _
        Public Property javaruntimeversion() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute("java-vm-vendor")> _
        Public Property javavmvendor() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        <System.Xml.Serialization.SoapElementAttribute("call-manager-version")> _
        Public Property callmanagerversion() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property Active_Versions() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property

        Public Property In_Active_Versions() As String
            Get
                Return ""
            End Get
            Set(value As String)
            End Set
        End Property
    End Class
    ''' <summary>
    ''' These delegates fix the handler signatures for the proxy's completion events, each pairing a
    ''' sender with the matching completed-event arguments type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub SelectCmDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As SelectCmDeviceCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub SelectCtiItemCompletedEventHandler(ByVal sender As Object, ByVal e As SelectCtiItemCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub ExecuteCCMSQLStatementCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteCCMSQLStatementCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub GetServerInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetServerInfoCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433")> _
    Public Delegate Sub SelectCmDeviceSIPCompletedEventHandler(ByVal sender As Object, ByVal e As SelectCmDeviceSIPCompletedEventArgs)
End Namespace
