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
        Try
            Using response As WebResponse = WebRequest.Create(URL).GetResponse()
                Using reader As New IO.StreamReader(response.GetResponseStream())
                    document = reader.ReadToEnd()
                End Using
            End Using
        Catch ex As Exception
            err = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Same rule as RISService.ValidateCertificate. It accepts only a certificate with no
    ''' policy errors. Both copies are Private, so each file keeps its own.
    ''' </summary>
    Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        Return sslPolicyErrors = System.Net.Security.SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Results come back through the ByRef arguments rather than a return value. RISphoneInfos
    ''' is an untyped ArrayList, so readers must cast each element. CCM_User and CCM_Pswd are
    ''' ByRef, which lets this routine reassign the caller's variables. CCM_IP is ByVal.
    ''' </summary>
    Public Sub GetPhonesByNames(ByRef Names As String(), ByRef RISphoneInfos As ArrayList, ByVal CCM_IP As String, ByRef CCM_User As String, ByRef CCM_Pswd As String, ByRef err As String)

    End Sub

    ''' <summary>
    ''' Returns the actual value corresponding to the requested key
    ''' </summary>
    Public Sub GetValue(ByVal document As String, ByVal Key As String, ByRef Value As String, ByRef err As String)

    End Sub

    ''' <summary>
    ''' Same parameters as GetValue. The found text is returned in Value and any problem in err.
    ''' </summary>
    Public Sub GetValue_7920(ByVal document As String, ByVal Key As String, ByRef Value As String, ByRef err As String)

    End Sub

    ''' <summary>
    ''' Same parameters as GetValue and GetValue_7920.
    ''' </summary>
    Public Sub GetValue_7937(ByVal document As String, ByVal Key As String, ByRef Value As String, ByRef err As String)

    End Sub

    ''' <summary>
    ''' Fills the caller's PhoneInfo from the device at IP. tkModel is passed through by value,
    ''' and errors are reported in err.
    ''' </summary>
    Public Sub GetValuesFromPhone(ByVal IP As String, ByRef PhoneInfo As PhoneInfo, ByVal tkModel As String, ByRef err As String)

    End Sub

    ''' <summary>
    ''' Takes the page text directly instead of an address. Otherwise it has the same outputs as
    ''' GetValuesFromPhone.
    ''' </summary>
    Public Sub TestValuesFromPhone(ByVal document As String, ByRef PhoneInfo As PhoneInfo, ByVal tkModel As String, ByRef err As String)

    End Sub


    ''' <summary>
    ''' The parameter is an unsigned 32-bit value, so it ranges from 0 to 4294967295 and can
    ''' never be negative. It is ByRef, so the routine may reassign the caller's variable.
    ''' </summary>
    Public Function TimestampToTime(ByRef unixTime As UInteger) As String
        Return ""
    End Function


End Module

Namespace RIS_OLD
    ''' <summary>
    ''' Derives from SoapHeader so that SoapHeaderAttribute can bind it to a property. SessionId is
    ''' its only field.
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
    ''' One device in a SelectCmDevice reply. Model, Product, BoxProduct, StatusReason and TimeStamp
    ''' are unsigned numbers exactly as the service sends them.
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

        ''' <summary>
        ''' Class is a Visual Basic keyword, so the property name is bracketed. The wire name is
        ''' still Class.
        ''' </summary>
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

        ''' <summary>
        ''' Unsigned 32-bit, the same type TimestampToTime accepts.
        ''' </summary>
        Public Property TimeStamp() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One node in a SelectCmDevice reply. ReturnCode and NoChange apply to this node only. Its
    ''' devices are listed under CmDevices.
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
    ''' Request filters for SelectCmDevice. MaxReturnedDevices is unsigned, so it cannot express a
    ''' negative limit. SelectBy is sent alongside SelectItems.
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

        ''' <summary>
        ''' Bracketed for the same keyword reason as CmDevice.Class.
        ''' </summary>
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

    ''' <summary>
    ''' Device part of a CtiItem. The status, reason and timestamp here are separate from the
    ''' application's own AppStatus fields.
    ''' </summary>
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

        ''' <summary>
        ''' Unsigned 32-bit, the same type TimestampToTime accepts.
        ''' </summary>
        Public Property DeviceTimeStamp() As UInteger
            Get
                Return 0
            End Get
            Set(value As UInteger)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One application entry in a SelectCtiItem reply. It can carry a device part, a line part, or
    ''' neither, each with its own status and timestamp.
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

        ''' <summary>
        ''' Unsigned 32-bit, the same type TimestampToTime accepts.
        ''' </summary>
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

    ''' <summary>
    ''' Line part of a CtiItem. The directory number, status, reason and timestamp describe the line
    ''' only.
    ''' </summary>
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
    ''' One node in a SelectCtiItem reply, laid out like CmNode. ReturnCode and NoChange apply to
    ''' this node's CtiItems.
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
