' Serializable data type for one device record in SOAP messages. Each private field backs one
' public property whose getter and setter pass the value straight through with no checks, and the
' XML serializer reads and writes the record through those properties. Reference and Nullable
' members can be unset, while a few value-typed members always hold a value.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://schemas.cisco.com/ast/soap/")>  _
Public Class CmDevice
    
    Private nameField As String
    
    Private ipAddressField As String
    
    Private dirNumberField As String
    
    ''' <summary>
    ''' The Nullable wrapper separates an unset device class from every defined enum value, and
    ''' HasValue stays False until something is assigned.
    ''' </summary>
    Private classField As System.Nullable(Of DeviceClass)
    
    ''' <summary>
    ''' Model, product, box product and the later UInteger? fields all follow this Nullable pattern,
    ''' so zero stays a real value distinct from unset.
    ''' </summary>
    Private modelField As System.Nullable(Of UInteger)
    
    Private productField As System.Nullable(Of UInteger)
    
    Private boxProductField As System.Nullable(Of UInteger)
    
    Private httpdField As System.Nullable(Of CmDevHttpd)
    
    ''' <summary>
    ''' Plain UInteger, so a new instance reports zero attempts, and a missing count cannot be told
    ''' apart from a real zero.
    ''' </summary>
    Private registrationAttemptsField As UInteger
    
    ''' <summary>
    ''' Starts as False, and unlike the Nullable fields it cannot express unknown.
    ''' </summary>
    Private isCtiControllableField As Boolean
    
    Private loginUserIdField As String
    
    ''' <summary>
    ''' Not Nullable, so an unset status reads as whichever CmDevRegStat member has the underlying
    ''' value zero.
    ''' </summary>
    Private statusField As CmDevRegStat
    
    Private statusReasonField As System.Nullable(Of UInteger)
    
    Private perfMonObjectField As System.Nullable(Of UInteger)
    
    Private dChannelField As System.Nullable(Of UInteger)
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Reference type that stays Nothing until assigned; its property shares the name H323Trunk
    ''' with this type.
    ''' </summary>
    Private h323TrunkField As H323Trunk
    
    Private timeStampField As System.Nullable(Of UInteger)
    
    '''<remarks/>
    Public Property Name() As String
        Get
            ' Unlike the other string properties, Name carries no IsNullable marking.
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property IpAddress() As String
        Get
            ' IsNullable means a Nothing address is written as an explicit nil element.
            Return Me.ipAddressField
        End Get
        Set
            Me.ipAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property DirNumber() As String
        Get
            Return Me.dirNumberField
        End Get
        Set
            Me.dirNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property [Class]() As System.Nullable(Of DeviceClass)
        Get
            ' The brackets escape Class, a Visual Basic keyword, so it can serve as a property
            ' name.
            Return Me.classField
        End Get
        Set
            Me.classField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property Model() As System.Nullable(Of UInteger)
        Get
            Return Me.modelField
        End Get
        Set
            Me.modelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property Product() As System.Nullable(Of UInteger)
        Get
            Return Me.productField
        End Get
        Set
            Me.productField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property BoxProduct() As System.Nullable(Of UInteger)
        Get
            Return Me.boxProductField
        End Get
        Set
            Me.boxProductField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property Httpd() As System.Nullable(Of CmDevHttpd)
        Get
            Return Me.httpdField
        End Get
        Set
            Me.httpdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegistrationAttempts() As UInteger
        Get
            ' This is a value type with no IsNullable attribute, so there is no nil case for the
            ' serializer to write.
            Return Me.registrationAttemptsField
        End Get
        Set
            Me.registrationAttemptsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IsCtiControllable() As Boolean
        Get
            Return Me.isCtiControllableField
        End Get
        Set
            Me.isCtiControllableField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property LoginUserId() As String
        Get
            Return Me.loginUserIdField
        End Get
        Set
            Me.loginUserIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As CmDevRegStat
        Get
            ' Returns the stored enum directly, and a fresh record already holds the zero member,
            ' so a status check on an unfilled record still matches a member.
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property StatusReason() As System.Nullable(Of UInteger)
        Get
            Return Me.statusReasonField
        End Get
        Set
            Me.statusReasonField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property PerfMonObject() As System.Nullable(Of UInteger)
        Get
            Return Me.perfMonObjectField
        End Get
        Set
            Me.perfMonObjectField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property DChannel() As System.Nullable(Of UInteger)
        Get
            Return Me.dChannelField
        End Get
        Set
            Me.dChannelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property H323Trunk() As H323Trunk
        Get
            ' Returns the stored H323Trunk reference itself, so changes made through it show up in
            ' this record.
            Return Me.h323TrunkField
        End Get
        Set
            Me.h323TrunkField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property TimeStamp() As System.Nullable(Of UInteger)
        Get
            ' Like the other Nullable getters, this returns the wrapper, so callers should test
            ' HasValue before reading Value, since reading Value on an unset time stamp throws
            ' InvalidOperationException.
            Return Me.timeStampField
        End Get
        Set
            Me.timeStampField = value
        End Set
    End Property
End Class
End Namespace
