' Holds SOAP-encoded data types for a real-time device and CTI status service, plus two
' event-argument classes that deliver the results of asynchronous calls. XmlSerializer maps all
' the data types into one shared SOAP namespace. The types nest: CmNodeSIP holds CmDeviceSIP
' records, and each of those holds CmDevSingleLineStatus entries and an H323Trunk; CtiNode holds
' CtiItem records, and each of those points at a CtiDevice and a CtiLine. The criteria classes
' bundle filter values and item lists. The data classes only store what they are given, with no
' validation, no shared state and no call order.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIS
    
    ''' <summary>
    ''' Carries one device's registration record. Reference and Nullable members marked IsNullable
    ''' are written as explicit nil elements when unset. The plain value-typed members
    ''' RegistrationAttempts, IsCtiControllable, Status, Protocol and NumOfLines are always written,
    ''' so a new, unfilled instance reports 0, False or each enum's default (zero) value rather than
    ''' nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CmDeviceSIP
        
        ''' <summary>
        ''' Name is the only string member of this class without IsNullable, so a Nothing name is
        ''' left out of the element instead of being sent as nil like IpAddress, DirNumber,
        ''' LoginUserId and Description.
        ''' </summary>
        Private nameField As String
        
        Private ipAddressField As String
        
        Private dirNumberField As String
        
        ''' <summary>
        ''' Kept as Nullable so a record with no class reads HasValue = False instead of the enum's
        ''' zero member. Reading .Value while HasValue is False throws InvalidOperationException, so
        ''' callers test HasValue or use GetValueOrDefault. The brackets on the [Class] property
        ''' escape the reserved word, so the member and its element are both named Class.
        ''' </summary>
        Private classField As System.Nullable(Of DeviceClass)
        
        ''' <summary>
        ''' Model, Product and BoxProduct are unsigned 32-bit codes, each Nullable, so a stored 0 is
        ''' a real value and stays distinct from an absent one (HasValue False).
        ''' </summary>
        Private modelField As System.Nullable(Of UInt32)
        
        Private productField As System.Nullable(Of UInt32)
        
        Private boxProductField As System.Nullable(Of UInt32)
        
        ''' <summary>
        ''' A Nullable enum, so "no value" is sent as nil rather than being forced to whichever
        ''' member has the value zero.
        ''' </summary>
        Private httpdField As System.Nullable(Of CmDevHttpd)
        
        ''' <summary>
        ''' A plain UInt32, so it is never nil in the message and starts at 0 on a new instance.
        ''' Under Option Strict, assigning an Integer needs an explicit conversion such as CUInt,
        ''' which throws OverflowException for negative input like -1.
        ''' </summary>
        Private registrationAttemptsField As UInt32
        
        Private isCtiControllableField As Boolean
        
        Private loginUserIdField As String
        
        ''' <summary>
        ''' Status is a plain enum while StatusReason is Nullable. A record can therefore carry a
        ''' status with no reason, but Status itself is always serialized, defaulting to the enum's
        ''' zero value when never set.
        ''' </summary>
        Private statusField As CmDevRegStat
        
        ''' <summary>
        ''' Nothing links this value to Status; each is stored as given, and setting one never
        ''' clears or checks the other.
        ''' </summary>
        Private statusReasonField As System.Nullable(Of UInt32)
        
        Private perfMonObjectField As System.Nullable(Of UInt32)
        
        Private dChannelField As System.Nullable(Of UInt32)
        
        Private descriptionField As String
        
        Private h323TrunkField As H323Trunk
        
        ''' <summary>
        ''' Stored as a raw unsigned number; no conversion to or from a date or time happens
        ''' anywhere in this class.
        ''' </summary>
        Private timeStampField As System.Nullable(Of UInt32)
        
        ''' <summary>
        ''' Protocol is not Nullable here, unlike the Protocol filter in CmSelectionCriteriaSIP.
        ''' Every record therefore states a protocol, defaulting to the enum's zero value when
        ''' unset.
        ''' </summary>
        Private protocolField As ProtocolType
        
        ''' <summary>
        ''' NumOfLines and LinesStatus are stored independently. Nothing keeps NumOfLines equal to
        ''' LinesStatus.Length, so a record may report, say, 3 lines with a 2-element array, and
        ''' readers that index by the count must bound it by the array length.
        ''' </summary>
        Private numOfLinesField As UInt32
        
        ''' <summary>
        ''' The array is neither marked IsNullable nor created by the class. It stays Nothing until
        ''' assigned, so callers check for Nothing before reading Length.
        ''' </summary>
        Private linesStatusField() As CmDevSingleLineStatus
        
        '''<remarks/>
        Public Property Name() As String
            Get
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
                ' Returns the Nullable as stored. Comparing it with a value while it has none
                ' yields Nothing in Visual Basic, which an If statement treats as False.
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Model() As System.Nullable(Of UInt32)
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Product() As System.Nullable(Of UInt32)
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property BoxProduct() As System.Nullable(Of UInt32)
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
        Public Property RegistrationAttempts() As UInt32
            Get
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
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property StatusReason() As System.Nullable(Of UInt32)
            Get
                Return Me.statusReasonField
            End Get
            Set
                Me.statusReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property PerfMonObject() As System.Nullable(Of UInt32)
            Get
                Return Me.perfMonObjectField
            End Get
            Set
                Me.perfMonObjectField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property DChannel() As System.Nullable(Of UInt32)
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
                ' Returns the stored H323Trunk reference itself, so changes made through it appear
                ' in this record.
                Return Me.h323TrunkField
            End Get
            Set
                Me.h323TrunkField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property TimeStamp() As System.Nullable(Of UInt32)
            Get
                Return Me.timeStampField
            End Get
            Set
                Me.timeStampField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Protocol() As ProtocolType
            Get
                Return Me.protocolField
            End Get
            Set
                Me.protocolField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NumOfLines() As UInt32
            Get
                Return Me.numOfLinesField
            End Get
            Set
                Me.numOfLinesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LinesStatus() As CmDevSingleLineStatus()
            Get
                ' Hands back the same array instance, not a copy, so writing to its elements
                ' alters this record.
                Return Me.linesStatusField
            End Get
            Set
                ' Stores the caller's array reference. Later changes the caller makes to that
                ' array show through here, and NumOfLines is left untouched.
                Me.linesStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CmDevSingleLineStatus
        
        ''' <summary>
        ''' Pairs a directory number with that line's status. Neither member is marked IsNullable,
        ''' and Status is a plain enum, so Status is always written and defaults to the enum's zero
        ''' value.
        ''' </summary>
        Private directoryNumberField As String
        
        Private statusField As CmSingleLineStatus
        
        '''<remarks/>
        Public Property DirectoryNumber() As String
            Get
                Return Me.directoryNumberField
            End Get
            Set
                Me.directoryNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As CmSingleLineStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups one node's result: a return code, the node name, a NoChange flag and a CmDevice
    ''' array. Only CmDevices is marked IsNullable, so an absent array is sent as nil, while
    ''' ReturnCode and NoChange, being value types, are always present.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CmNode
        
        Private returnCodeField As RisReturnCode
        
        Private nameField As String
        
        ''' <summary>
        ''' Defaults to False on a new instance. Nothing here clears or checks CmDevices when this
        ''' flag is True, so the flag and the array are stored independently.
        ''' </summary>
        Private noChangeField As Boolean
        
        Private cmDevicesField() As CmDevice
        
        '''<remarks/>
        Public Property ReturnCode() As RisReturnCode
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoChange() As Boolean
            Get
                Return Me.noChangeField
            End Get
            Set
                Me.noChangeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property CmDevices() As CmDevice()
            Get
                ' Returns the stored array by reference; callers that modify elements change this
                ' node's data.
                Return Me.cmDevicesField
            End Get
            Set
                Me.cmDevicesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as CmNode, with CmDeviceSIP records in place of CmDevice. The two classes share
    ''' no base type, so code that handles both must branch on the type or repeat the logic.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CmNodeSIP
        
        Private returnCodeField As RisReturnCode
        
        Private nameField As String
        
        Private noChangeField As Boolean
        
        ''' <summary>
        ''' Nothing, an empty array and a filled array are three distinct states here. Only Nothing
        ''' is sent as nil; an empty array goes out as an array element with zero items.
        ''' </summary>
        Private cmDevicesField() As CmDeviceSIP
        
        '''<remarks/>
        Public Property ReturnCode() As RisReturnCode
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoChange() As Boolean
            Get
                Return Me.noChangeField
            End Get
            Set
                Me.noChangeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property CmDevices() As CmDeviceSIP()
            Get
                Return Me.cmDevicesField
            End Get
            Set
                Me.cmDevicesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Bundles filter values: an optional cap on returned devices, class, model, status, node name,
    ''' a SelectBy string and SelectItem entries. Class and Status are plain strings, not enums, so
    ''' nothing checks their text. MaxReturnedDevices and Model are Nullable, so leaving them unset
    ''' differs from sending 0.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CmSelectionCriteria
        
        Private maxReturnedDevicesField As System.Nullable(Of UInt32)
        
        Private classField As String
        
        Private modelField As System.Nullable(Of UInt32)
        
        ''' <summary>
        ''' Status and SelectBy lack IsNullable here, so a Nothing value is omitted rather than sent
        ''' as nil. In CmSelectionCriteriaSIP, Status does carry IsNullable and is sent as nil
        ''' instead.
        ''' </summary>
        Private statusField As String
        
        Private nodeNameField As String
        
        Private selectByField As String
        
        ''' <summary>
        ''' Nothing and an empty array differ: Nothing is written as a nil element, while an empty
        ''' array is written as an element holding zero items.
        ''' </summary>
        Private selectItemsField() As SelectItem
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property MaxReturnedDevices() As System.Nullable(Of UInt32)
            Get
                Return Me.maxReturnedDevicesField
            End Get
            Set
                Me.maxReturnedDevicesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property [Class]() As String
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Model() As System.Nullable(Of UInt32)
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property NodeName() As String
            Get
                Return Me.nodeNameField
            End Get
            Set
                Me.nodeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SelectBy() As String
            Get
                Return Me.selectByField
            End Get
            Set
                Me.selectByField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property SelectItems() As SelectItem()
            Get
                Return Me.selectItemsField
            End Get
            Set
                Me.selectItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Repeats every member of CmSelectionCriteria and adds a Nullable Protocol filter. It does not
    ''' inherit from CmSelectionCriteria, so moving values between the two means copying each member
    ''' by hand.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CmSelectionCriteriaSIP
        
        Private maxReturnedDevicesField As System.Nullable(Of UInt32)
        
        Private classField As String
        
        Private modelField As System.Nullable(Of UInt32)
        
        Private statusField As String
        
        Private nodeNameField As String
        
        Private selectByField As String
        
        Private selectItemsField() As SelectItem
        
        ''' <summary>
        ''' When HasValue is False the value is sent as nil, which keeps "no protocol filter"
        ''' distinct from the enum's zero member.
        ''' </summary>
        Private protocolField As System.Nullable(Of ProtocolType)
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property MaxReturnedDevices() As System.Nullable(Of UInt32)
            Get
                Return Me.maxReturnedDevicesField
            End Get
            Set
                Me.maxReturnedDevicesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property [Class]() As String
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Model() As System.Nullable(Of UInt32)
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property NodeName() As String
            Get
                Return Me.nodeNameField
            End Get
            Set
                Me.nodeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SelectBy() As String
            Get
                Return Me.selectByField
            End Get
            Set
                Me.selectByField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property SelectItems() As SelectItem()
            Get
                Return Me.selectItemsField
            End Get
            Set
                Me.selectItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Protocol() As System.Nullable(Of ProtocolType)
            Get
                Return Me.protocolField
            End Get
            Set
                Me.protocolField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a single column name and nothing else. Name has no IsNullable, so a Nothing name is
    ''' omitted from the element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class ColumnType
        
        Private nameField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a column name with its value, both as plain strings, so every value is kept as text
    ''' and left for callers to parse. ExecuteCCMSQLStatementCompletedEventArgs.Result returns an
    ''' array of these.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class ColumnValueType
        
        Private nameField As String
        
        Private valueField As String
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every member is Nullable or a string marked IsNullable, so a completely empty instance is
    ''' valid and each missing value goes out as nil.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CtiDevice
        
        ''' <summary>
        ''' Three states: True, False, or no value (HasValue False). An If test on the bare Nullable
        ''' treats "no value" like False, so callers that must tell them apart check HasValue first.
        ''' </summary>
        Private appControlsMediaField As System.Nullable(Of Boolean)
        
        Private deviceNameField As String
        
        ''' <summary>
        ''' Nullable here, while CtiLine.LineStatus uses the same CtiStatus enum as a plain value,
        ''' so the two classes report a missing status differently.
        ''' </summary>
        Private deviceStatusField As System.Nullable(Of CtiStatus)
        
        Private deviceStatusReasonField As System.Nullable(Of UInt32)
        
        Private deviceTimeStampField As System.Nullable(Of UInt32)
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AppControlsMedia() As System.Nullable(Of Boolean)
            Get
                Return Me.appControlsMediaField
            End Get
            Set
                Me.appControlsMediaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property DeviceName() As String
            Get
                Return Me.deviceNameField
            End Get
            Set
                Me.deviceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property DeviceStatus() As System.Nullable(Of CtiStatus)
            Get
                Return Me.deviceStatusField
            End Get
            Set
                Me.deviceStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property DeviceStatusReason() As System.Nullable(Of UInt32)
            Get
                Return Me.deviceStatusReasonField
            End Get
            Set
                Me.deviceStatusReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property DeviceTimeStamp() As System.Nullable(Of UInt32)
            Get
                Return Me.deviceTimeStampField
            End Get
            Set
                Me.deviceTimeStampField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Ties application fields (id, user, IP address, status, reason and timestamp) to an optional
    ''' CtiDevice and an optional CtiLine. Either reference may be Nothing and is then sent as nil,
    ''' so readers test both before dereferencing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CtiItem
        
        Private appIdField As String
        
        Private userIdField As String
        
        Private appIpAddrField As String
        
        Private appStatusField As System.Nullable(Of CtiStatus)
        
        Private appStatusReasonField As System.Nullable(Of UInt32)
        
        Private appTimeStampField As System.Nullable(Of UInt32)
        
        ''' <summary>
        ''' Stores the CtiDevice by reference; the same instance may be shared by several items if a
        ''' caller assigns it that way.
        ''' </summary>
        Private ctiDeviceField As CtiDevice
        
        Private ctiLineField As CtiLine
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AppId() As String
            Get
                Return Me.appIdField
            End Get
            Set
                Me.appIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property UserId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AppIpAddr() As String
            Get
                Return Me.appIpAddrField
            End Get
            Set
                Me.appIpAddrField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AppStatus() As System.Nullable(Of CtiStatus)
            Get
                Return Me.appStatusField
            End Get
            Set
                Me.appStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AppStatusReason() As System.Nullable(Of UInt32)
            Get
                Return Me.appStatusReasonField
            End Get
            Set
                Me.appStatusReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AppTimeStamp() As System.Nullable(Of UInt32)
            Get
                Return Me.appTimeStampField
            End Get
            Set
                Me.appTimeStampField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property CtiDevice() As CtiDevice
            Get
                Return Me.ctiDeviceField
            End Get
            Set
                Me.ctiDeviceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property CtiLine() As CtiLine
            Get
                Return Me.ctiLineField
            End Get
            Set
                Me.ctiLineField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike CtiDevice, every member except DirNumber is a plain value type and none is marked
    ''' IsNullable. LineStatus, LineStatusReason and LineTimeStamp are therefore always present, a
    ''' fresh instance reports the enum's zero value and 0 for both numbers, and a genuine 0 cannot
    ''' be told apart from never set.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CtiLine
        
        Private dirNumberField As String
        
        Private lineStatusField As CtiStatus
        
        ''' <summary>
        ''' A plain UInt32 here, whereas CtiDevice.DeviceStatusReason and CtiItem.AppStatusReason
        ''' are Nullable, so code reading reasons across these classes must handle both forms.
        ''' </summary>
        Private lineStatusReasonField As UInt32
        
        Private lineTimeStampField As UInt32
        
        '''<remarks/>
        Public Property DirNumber() As String
            Get
                Return Me.dirNumberField
            End Get
            Set
                Me.dirNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LineStatus() As CtiStatus
            Get
                Return Me.lineStatusField
            End Get
            Set
                Me.lineStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LineStatusReason() As UInt32
            Get
                Return Me.lineStatusReasonField
            End Get
            Set
                Me.lineStatusReasonField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LineTimeStamp() As UInt32
            Get
                Return Me.lineTimeStampField
            End Get
            Set
                Me.lineTimeStampField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as CmNode, but its array holds CtiItem records. ReturnCode and NoChange are value
    ''' types and always serialized, while CtiItems is sent as nil when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CtiNode
        
        Private returnCodeField As RisReturnCode
        
        Private nameField As String
        
        Private noChangeField As Boolean
        
        Private ctiItemsField() As CtiItem
        
        '''<remarks/>
        Public Property ReturnCode() As RisReturnCode
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NoChange() As Boolean
            Get
                Return Me.noChangeField
            End Get
            Set
                Me.noChangeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property CtiItems() As CtiItem()
            Get
                Return Me.ctiItemsField
            End Get
            Set
                Me.ctiItemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds CTI filter values. Every member is Nullable or marked IsNullable, so each can be left
    ''' unset and sent as nil. The three arrays AppItems, DevNames and DirNumbers are independent,
    ''' and nothing here checks that the filled one matches SelectAppBy.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class CtiSelectionCriteria
        
        ''' <summary>
        ''' When HasValue is False no cap was set, while 0 is a real value that is sent as given.
        ''' </summary>
        Private maxReturnedItemsField As System.Nullable(Of UInt32)
        
        Private ctiMgrClassField As System.Nullable(Of CtiMgrClass)
        
        Private statusField As System.Nullable(Of CtiStatus)
        
        Private nodeNameField As String
        
        ''' <summary>
        ''' A Nullable enum, so leaving it unset is sent as nil rather than as the enum's zero
        ''' member.
        ''' </summary>
        Private selectAppByField As System.Nullable(Of CtiSelectAppBy)
        
        Private appItemsField() As SelectAppItem
        
        Private devNamesField() As SelectDevName
        
        Private dirNumbersField() As SelectDirNumber
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property MaxReturnedItems() As System.Nullable(Of UInt32)
            Get
                Return Me.maxReturnedItemsField
            End Get
            Set
                Me.maxReturnedItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property CtiMgrClass() As System.Nullable(Of CtiMgrClass)
            Get
                Return Me.ctiMgrClassField
            End Get
            Set
                Me.ctiMgrClassField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Status() As System.Nullable(Of CtiStatus)
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property NodeName() As String
            Get
                Return Me.nodeNameField
            End Get
            Set
                Me.nodeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property SelectAppBy() As System.Nullable(Of CtiSelectAppBy)
            Get
                Return Me.selectAppByField
            End Get
            Set
                Me.selectAppByField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AppItems() As SelectAppItem()
            Get
                Return Me.appItemsField
            End Get
            Set
                Me.appItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property DevNames() As SelectDevName()
            Get
                Return Me.devNamesField
            End Get
            Set
                Me.devNamesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property DirNumbers() As SelectDirNumber()
            Get
                Return Me.dirNumbersField
            End Get
            Set
                Me.dirNumbersField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ExecuteCCMSQLStatementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw result array passed in by the asynchronous call; Result reads only element
        ''' 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these. The exception, cancelled flag and
        ''' userState go to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ColumnValueType()
            Get
                ' Runs before any result is read. It throws a TargetInvocationException wrapping
                ' Error when the call failed, or InvalidOperationException when it was cancelled,
                ' so handlers check Error and Cancelled before touching Result.
                Me.RaiseExceptionIfNecessary
                ' Option Strict forbids the implicit narrowing from Object, hence the CType. A
                ' Nothing element gives Nothing, an element of another type throws
                ' InvalidCastException, and an empty results array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),ColumnValueType())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetServerInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Mirrors the SQL event arguments: the results array is kept as passed, and the base class
        ''' keeps the error, cancellation flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ServerInformation()
            Get
                ' The same guard as above: a failed call surfaces here as
                ' TargetInvocationException, and a cancelled one as InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to a ServerInformation array. If that element is Nothing the
                ' result is Nothing, so callers check it before reading Length.
                Return CType(Me.results(0),ServerInformation())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Ten trunk settings, all strings marked IsNullable, so each unset value is sent as nil and
    ''' every value is kept as text. Nothing in this class parses any of them. CmDeviceSIP.H323Trunk
    ''' holds one of these by reference.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")>  _
    Public Class H323Trunk
        
        Private configNameField As String
        
        Private techPrefixField As String
        
        Private zoneField As String
        
        ''' <summary>
        ''' RemoteCmServer1, 2 and 3 are three fixed members rather than an array, so at most three
        ''' such values fit, and any slot not assigned stays Nothing.
        ''' </summary>
        Private remoteCmServer1Field As String
        
        Private remoteCmServer2Field As String
        
        Private remoteCmServer3Field As String
        
        ''' <summary>
        ''' Stored as a single string, as passed in; nothing here splits or counts its contents.
        ''' </summary>
        Private altGkListField As String
        
        Private activeGkField As String
        
        Private callSignalAddrField As String
        
        Private rasAddrField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property ConfigName() As String
            Get
                Return Me.configNameField
            End Get
            Set
                Me.configNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property TechPrefix() As String
            Get
                Return Me.techPrefixField
            End Get
            Set
                Me.techPrefixField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property Zone() As String
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property RemoteCmServer1() As String
            Get
                Return Me.remoteCmServer1Field
            End Get
            Set
                Me.remoteCmServer1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property RemoteCmServer2() As String
            Get
                Return Me.remoteCmServer2Field
            End Get
            Set
                Me.remoteCmServer2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property RemoteCmServer3() As String
            Get
                Return Me.remoteCmServer3Field
            End Get
            Set
                Me.remoteCmServer3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property AltGkList() As String
            Get
                Return Me.altGkListField
            End Get
            Set
                Me.altGkListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property ActiveGk() As String
            Get
                Return Me.activeGkField
            End Get
            Set
                Me.activeGkField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property CallSignalAddr() As String
            Get
                Return Me.callSignalAddrField
            End Get
            Set
                Me.callSignalAddrField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property RasAddr() As String
            Get
                Return Me.rasAddrField
            End Get
            Set
                ' Like every setter in these classes, it assigns without checking, so an empty
                ' string and Nothing are both kept exactly as given.
                Me.rasAddrField = value
            End Set
        End Property
    End Class
    
End Namespace
