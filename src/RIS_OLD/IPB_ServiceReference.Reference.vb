' Client-side SOAP proxy and message types for a remote device-query service. Callers fill a
' selection-criteria object, call SelectCmDevice or SelectCtiItem on DeviceQueryService, and get
' back a result object that holds a total count and an array of nodes. The SoapType, SoapRpcMethod
' and SoapHeader attributes tell the .NET serializer how to encode each type and call, so their
' strings must match what the server expects. The Async methods follow the event-based pattern,
' and their CompletedEventArgs carry the return value at index 0 and StateInfo at index 1.
Option Strict Off
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIS_OLD
    
    ''' <summary>
    ''' Request filter passed to SelectCtiItem. Each property passes straight through to its backing
    ''' field with no validation, so MaxReturnedItems takes any UInt32 and every array may be left
    ''' Nothing. The SOAP encoder serializes these public properties, so renaming one changes the
    ''' element name sent to the server.
    ''' </summary>
    <Serializable(),  _
     DesignerCategory("code"),  _
     DebuggerStepThrough(),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CtiSelectionCriteria
        
        ''' <summary>
        ''' UInt32 keeps the count non-negative, with a range of 0 to 4294967295. It is encoded as
        ''' an unsigned int.
        ''' </summary>
        Private maxReturnedItemsField As UInt32
        
        Private ctiMgrClassField As CtiMgrClass
        
        Private statusField As CtiStatus
        
        Private nodeNameField As String
        
        Private selectAppByField As CtiSelectAppBy
        
        ''' <summary>
        ''' These arrays hold one-string wrapper objects rather than plain strings, so each element
        ''' is encoded as its own typed struct under the service namespace.
        ''' </summary>
        Private appItemsField() As SelectAppItem
        
        Private devNamesField() As SelectDevName
        
        Private dirNumbersField() As SelectDirNumber
        
        Public Property MaxReturnedItems() As UInt32
            Get
                Return Me.maxReturnedItemsField
            End Get
            Set
                Me.maxReturnedItemsField = value
            End Set
        End Property
        
        Public Property CtiMgrClass() As CtiMgrClass
            Get
                Return Me.ctiMgrClassField
            End Get
            Set
                Me.ctiMgrClassField = value
            End Set
        End Property
        
        Public Property Status() As CtiStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        Public Property NodeName() As String
            Get
                Return Me.nodeNameField
            End Get
            Set
                Me.nodeNameField = value
            End Set
        End Property
        
        Public Property SelectAppBy() As CtiSelectAppBy
            Get
                Return Me.selectAppByField
            End Get
            Set
                Me.selectAppByField = value
            End Set
        End Property
        
        Public Property AppItems() As SelectAppItem()
            Get
                Return Me.appItemsField
            End Get
            Set
                Me.appItemsField = value
            End Set
        End Property
        
        Public Property DevNames() As SelectDevName()
            Get
                Return Me.devNamesField
            End Get
            Set
                Me.devNamesField = value
            End Set
        End Property
        
        Public Property DirNumbers() As SelectDirNumber()
            Get
                Return Me.dirNumbersField
            End Get
            Set
                Me.dirNumbersField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Proxy for the service binding named RisBinding. SoapHttpClientProtocol does the HTTP posting
    ''' and the SOAP serialization, and this class adds the header property and the credential
    ''' tracking around Url.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="RisBinding", [Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class DeviceQueryService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Backs AstHeaderValue. The SoapHeader attributes on both calls name that property by
        ''' string, so renaming the property breaks the header binding at runtime instead of at
        ''' compile time.
        ''' </summary>
        Private astHeaderValueField As AstHeader
        
        ''' <summary>
        ''' Callback slot for the SelectCmDevice async completion. SendOrPostCallback is the
        ''' delegate shape posted back to the caller's synchronization context.
        ''' </summary>
        Private SelectCmDeviceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SelectCtiItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once a caller assigns UseDefaultCredentials through this class. The Url
        ''' setter reads it so that it never overrides a caller's own choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New(ByVal CCM_IP As String, ByVal CCM_User As String, ByVal CCM_Pswd As String)
        End Sub
        
        Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate, ByVal chain As System.Security.Cryptography.X509Certificates.X509Chain, ByVal sslPolicyErrors As System.Net.Security.SslPolicyErrors) As Boolean
        End Function
        
        Protected Overrides Function GetWebRequest(ByVal Uri As System.Uri) As System.Net.WebRequest
        End Function
        
        Public Property AstHeaderValue() As AstHeader
            Get
                Return Me.astHeaderValueField
            End Get
            Set
                Me.astHeaderValueField = value
            End Set
        End Property
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive SelectCmDeviceCompletedEventArgs. They should check Error and Cancelled
        ''' before reading Result or StateInfo, because both getters throw in those cases.
        ''' </summary>
        Public Event SelectCmDeviceCompleted As SelectCmDeviceCompletedEventHandler
        
        Public Event SelectCtiItemCompleted As SelectCtiItemCompletedEventHandler
        
        ''' <summary>
        ''' RPC-style encoding with this action URI. Because the header direction is InOut,
        ''' AstHeaderValue is sent with the request and may be replaced from the response. StateInfo
        ''' is ByRef, so the caller's variable can receive a value back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("http://schemas.cisco.com/ast/soap/action/#RisPort#SelectCmDevice", RequestNamespace:="http://schemas.cisco.com/ast/soap/", ResponseNamespace:="http://schemas.cisco.com/ast/soap/"),  _
         System.Web.Services.Protocols.SoapHeaderAttribute("AstHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut)>  _
        Public Function SelectCmDevice(ByRef StateInfo As String, ByVal CmSelectionCriteria As CmSelectionCriteria) As SelectCmDeviceResult
        End Function
        
        Public Sub SelectCmDeviceAsync(ByVal StateInfo As String, ByVal CmSelectionCriteria As CmSelectionCriteria)
        End Sub
        
        ''' <summary>
        ''' The userState overload lets several calls be told apart. The same object is the argument
        ''' CancelAsync takes, and it comes back as UserState on the completion args through their
        ''' base constructor.
        ''' </summary>
        Public Sub SelectCmDeviceAsync(ByVal StateInfo As String, ByVal CmSelectionCriteria As CmSelectionCriteria, ByVal userState As Object)
        End Sub
        
        Private Sub OnSelectCmDeviceOperationCompleted(ByVal arg As Object)
        End Sub
        
        <System.Web.Services.Protocols.SoapHeaderAttribute("AstHeaderValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.InOut),  _
         System.Web.Services.Protocols.SoapRpcMethodAttribute("http://schemas.cisco.com/ast/soap/action/#RisPort#SelectCtiItem", RequestNamespace:="http://schemas.cisco.com/ast/soap/", ResponseNamespace:="http://schemas.cisco.com/ast/soap/")>  _
        Public Function SelectCtiItem(ByRef StateInfo As String, ByVal CtiSelectionCriteria As CtiSelectionCriteria) As SelectCtiItemResult
        End Function
        
        Public Sub SelectCtiItemAsync(ByVal StateInfo As String, ByVal CtiSelectionCriteria As CtiSelectionCriteria)
        End Sub
        
        Public Sub SelectCtiItemAsync(ByVal StateInfo As String, ByVal CtiSelectionCriteria As CtiSelectionCriteria, ByVal userState As Object)
        End Sub
        
        Private Sub OnSelectCtiItemOperationCompleted(ByVal arg As Object)
        End Sub
        
        ''' <summary>
        ''' Shadows the base CancelAsync, so a call made through a base-class reference reaches the
        ''' base method and not this one.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        End Function
    End Class
    
    ''' <summary>
    ''' Signature for SelectCmDeviceCompleted handlers. The sender is the raising object, and e
    ''' carries the result, StateInfo, error and cancellation state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SelectCmDeviceCompletedEventHandler(ByVal sender As Object, ByVal e As SelectCmDeviceCompletedEventArgs)
    
    ''' <summary>
    ''' Completion data for the async SelectCmDevice call. The results array holds the result at
    ''' index 0 and StateInfo at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SelectCmDeviceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these args. The results array is kept
        ''' as the same reference it was given, so a later change to the caller's array shows
        ''' through both properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SelectCmDeviceResult
            Get
                ' Throws a TargetInvocationException that wraps Error if the call failed, and an
                ' InvalidOperationException if it was cancelled, before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is where the async call stores its return value. Index 1 is StateInfo.
                Return CType(Me.results(0),SelectCmDeviceResult)
            End Get
        End Property
        
        Public ReadOnly Property StateInfo() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The CType is a runtime cast, so a non-string at index 1 throws an
                ' InvalidCastException. An array shorter than two entries throws an
                ' IndexOutOfRangeException.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <Serializable(),  _
     DebuggerStepThrough(),  _
     DesignerCategory("code"),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/"),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42")>  _
    Public Class SelectCmDeviceResult
        
        ''' <summary>
        ''' Count reported by the service, held apart from CmNodes. Nothing here ties it to the
        ''' array's length, so code should not assume the two agree.
        ''' </summary>
        Private totalDevicesFoundField As UInt32
        
        Private cmNodesField() As CmNode
        
        Public Property TotalDevicesFound() As UInt32
            Get
                Return Me.totalDevicesFoundField
            End Get
            Set
                Me.totalDevicesFoundField = value
            End Set
        End Property
        
        Public Property CmNodes() As CmNode()
            Get
                Return Me.cmNodesField
            End Get
            Set
                Me.cmNodesField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SelectCtiItemCompletedEventHandler(ByVal sender As Object, ByVal e As SelectCtiItemCompletedEventArgs)
    
    ''' <summary>
    ''' Same layout as the SelectCmDevice args: result at index 0, StateInfo at index 1. Both
    ''' getters throw on failure or cancellation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Class SelectCtiItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Like the SelectCmDevice args, this keeps the results array by reference and passes
        ''' error, cancellation and userState to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SelectCtiItemResult
            Get
                ' Rethrows the stored error, or throws if the call was cancelled, so Result is
                ' only readable after a successful completion.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SelectCtiItemResult)
            End Get
        End Property
        
        Public ReadOnly Property StateInfo() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    <Serializable(),  _
     DesignerCategory("code"),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/"),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     DebuggerStepThrough()>  _
    Public Class SelectCtiItemResult
        
        ''' <summary>
        ''' Total reported by the service for the CTI query, kept separately from CtiNodes. No code
        ''' here checks the two against each other.
        ''' </summary>
        Private totalItemsFoundField As UInt32
        
        Private ctiNodesField() As CtiNode
        
        Public Property TotalItemsFound() As UInt32
            Get
                Return Me.totalItemsFoundField
            End Get
            Set
                Me.totalItemsFoundField = value
            End Set
        End Property
        
        Public Property CtiNodes() As CtiNode()
            Get
                Return Me.ctiNodesField
            End Get
            Set
                Me.ctiNodesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single-string wrapper with the same shape as SelectAppItem, SelectDevName and
    ''' SelectDirNumber. No type in this namespace holds an array of it.
    ''' </summary>
    <Serializable(),  _
     DebuggerStepThrough(),  _
     DesignerCategory("code"),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class SelectItem
        
        Private itemField As String
        
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One element of CtiSelectionCriteria.AppItems. Wrapping the string in a class lets the
    ''' encoder emit it as a named struct field instead of a bare array item.
    ''' </summary>
    <Serializable(),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/"),  _
     DesignerCategory("code"),  _
     DebuggerStepThrough()>  _
    Public Class SelectAppItem
        
        Private appItemField As String
        
        Public Property AppItem() As String
            Get
                Return Me.appItemField
            End Get
            Set
                Me.appItemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One element of CtiSelectionCriteria.DevNames, which holds one device name per instance.
    ''' </summary>
    <Serializable(),  _
     DebuggerStepThrough(),  _
     DesignerCategory("code"),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/"),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42")>  _
    Public Class SelectDevName
        
        Private devNameField As String
        
        Public Property DevName() As String
            Get
                Return Me.devNameField
            End Get
            Set
                Me.devNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One element of CtiSelectionCriteria.DirNumbers. The string is stored exactly as assigned,
    ''' with no format checks.
    ''' </summary>
    <Serializable(),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/"),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     DesignerCategory("code"),  _
     DebuggerStepThrough()>  _
    Public Class SelectDirNumber
        
        Private dirNumberField As String
        
        Public Property DirNumber() As String
            Get
                Return Me.dirNumberField
            End Get
            Set
                Me.dirNumberField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Ten string properties, each passing straight through to its field. No other type in this
    ''' file refers to H323Trunk.
    ''' </summary>
    <Serializable(),  _
     DesignerCategory("code"),  _
     DebuggerStepThrough(),  _
     SoapType([Namespace]:="http://schemas.cisco.com/ast/soap/"),  _
     GeneratedCodeAttribute("System.Xml", "2.0.50727.42")>  _
    Public Class H323Trunk
        
        Private configNameField As String
        
        Private techPrefixField As String
        
        Private zoneField As String
        
        Private remoteCmServer1Field As String
        
        Private remoteCmServer2Field As String
        
        Private remoteCmServer3Field As String
        
        Private altGkListField As String
        
        Private activeGkField As String
        
        Private callSignalAddrField As String
        
        Private rasAddrField As String
        
        Public Property ConfigName() As String
            Get
                Return Me.configNameField
            End Get
            Set
                Me.configNameField = value
            End Set
        End Property
        
        Public Property TechPrefix() As String
            Get
                Return Me.techPrefixField
            End Get
            Set
                Me.techPrefixField = value
            End Set
        End Property
        
        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
            End Set
        End Property
        
        Public Property RemoteCmServer1() As String
            Get
                Return Me.remoteCmServer1Field
            End Get
            Set
                Me.remoteCmServer1Field = value
            End Set
        End Property
        
        Public Property RemoteCmServer2() As String
            Get
                Return Me.remoteCmServer2Field
            End Get
            Set
                Me.remoteCmServer2Field = value
            End Set
        End Property
        
        Public Property RemoteCmServer3() As String
            Get
                Return Me.remoteCmServer3Field
            End Get
            Set
                Me.remoteCmServer3Field = value
            End Set
        End Property
        
        Public Property AltGkList() As String
            Get
                Return Me.altGkListField
            End Get
            Set
                Me.altGkListField = value
            End Set
        End Property
        
        Public Property ActiveGk() As String
            Get
                Return Me.activeGkField
            End Get
            Set
                Me.activeGkField = value
            End Set
        End Property
        
        Public Property CallSignalAddr() As String
            Get
                Return Me.callSignalAddrField
            End Get
            Set
                Me.callSignalAddrField = value
            End Set
        End Property
        
        Public Property RasAddr() As String
            Get
                Return Me.rasAddrField
            End Get
            Set
                Me.rasAddrField = value
            End Set
        End Property
    End Class
    
End Namespace
