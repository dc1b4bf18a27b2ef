' Maps a phone device record in the AXL XML namespace onto .NET objects, so that XmlSerializer can
' turn it into request XML and read response XML back into it. XIPPhone is the root type. Its
' currentConfig, lines and blfDirectedCallParks members hold instances of the three smaller
' classes further down, and those classes are written as unnamed element types inside it. Every
' member is a plain field behind a get/set pair with no logic, so all behaviour comes from the
' attributes: element or attribute placement, choices decided by runtime type, Specified flags,
' declared defaults and nil handling. Callers fill properties before serializing and read them
' afterwards; the only pairing that matters is setting each Specified flag along with its value.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' XmlInclude registers XPhoneProfile, so an instance of that type can be stored wherever an
    ''' XIPPhone is declared; it is then written with an xsi:type marker naming it.
    ''' DebuggerStepThrough makes the debugger step over these accessors. Serializable lets runtime
    ''' formatters copy the private fields directly, so renaming a field changes that format even
    ''' though the XML names come from the properties.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategory("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XPhoneProfile))>  _
    Public Class XIPPhone
        
        ''' <summary>
        ''' Backing fields hold no logic; each property below reads and writes exactly one of them.
        ''' In practice the XML element order follows the order in which the properties are
        ''' declared, not the order of these fields, so moving a property moves its element.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Object-typed ItemN fields hold one of two alternative elements. The concrete type stored
        ''' here decides which element name is written; see the matching ItemN property.
        ''' </summary>
        Private itemField As Object
        
        Private item1Field As Object
        
        Private classField As String
        
        Private protocolField As String
        
        Private protocolSideField As String
        
        Private item2Field As Object
        
        Private item3Field As Object
        
        Private item4Field As Object
        
        Private networkLocationField As String
        
        Private item5Field As Object
        
        Private item6Field As Object
        
        Private networkHoldMOHAudioSourceIdField As String
        
        Private userHoldMOHAudioSourceIdField As String
        
        Private item7Field As Object
        
        Private item8Field As Object
        
        Private loadInformationField As XLoadInformation
        
        Private vendorConfigField As XVendorConfig
        
        Private versionStampField As String
        
        Private traceFlagField As Boolean
        
        ''' <summary>
        ''' A Boolean field can never be Nothing, so this flag is the only record of whether the
        ''' traceFlag element is present. It starts False, so the element is left out until a caller
        ''' or the serializer sets the flag.
        ''' </summary>
        Private traceFlagFieldSpecified As Boolean
        
        Private mlppDomainIdField As Integer
        
        ''' <summary>
        ''' Plays the same role for mlppDomainId: an Integer of 0 is otherwise indistinguishable
        ''' from an absent element.
        ''' </summary>
        Private mlppDomainIdFieldSpecified As Boolean
        
        Private mlppIndicationStatusField As String
        
        Private preemptionField As String
        
        Private retryVideoCallAsAudioField As Boolean
        
        Private item9Field As Object
        
        Private item10Field As Object
        
        Private item11Field As Object
        
        Private blfDirectedCallParksField() As XIPPhoneBlfDirectedCallPark
        
        Private addOnModulesField() As XAddOnModule
        
        Private userLocaleField As String
        
        Private networkLocaleField As String
        
        Private idleTimeoutField As String
        
        Private authenticationURLField As String
        
        Private directoryURLField As String
        
        Private idleURLField As String
        
        Private informationURLField As String
        
        Private messagesURLField As String
        
        Private proxyServerURLField As String
        
        Private servicesURLField As String
        
        Private servicesField() As XSubscribedService
        
        Private item12Field As Object
        
        Private loginUserIdField As String
        
        Private item13Field As Object
        
        Private enableExtensionMobilityField As Boolean
        
        Private item14Field As Object
        
        Private loginTimeField As String
        
        Private loginDurationField As String
        
        Private currentConfigField As XIPPhoneCurrentConfig
        
        Private builtInBridgeStatusField As String
        
        Private callInfoPrivacyStatusField As String
        
        Private hlogStatusField As String
        
        Private ownerUserIdField As String
        
        Private ignorePresentationIndicatorsField As Boolean
        
        Private packetCaptureModeField As String
        
        Private packetCaptureDurationField As String
        
        Private item15Field As Object
        
        Private item16Field As Object
        
        ''' <summary>
        ''' Nullable instead of paired with a Specified flag, so Nothing itself means "no value". It
        ''' starts as Nothing.
        ''' </summary>
        Private allowCtiControlFlagField As System.Nullable(Of Boolean)
        
        Private item17Field As Object
        
        Private unattendedPortField As Boolean
        
        Private certificateOperationField As String
        
        Private authenticationStringField As String
        
        Private certificateStatusField As String
        
        Private upgradeFinishTimeField As String
        
        Private deviceMobilityModeField As String
        
        Private roamingDevicePoolNameField As String
        
        Private remoteDeviceField As Boolean
        
        ''' <summary>
        ''' This enum field starts at the enum's zero value, and it is only sent when
        ''' dndOptionFieldSpecified is True.
        ''' </summary>
        Private dndOptionField As XDNDOption
        
        Private dndOptionFieldSpecified As Boolean
        
        Private dndRingSettingField As String
        
        Private dndStatusField As Boolean
        
        Private dndStatusFieldSpecified As Boolean
        
        Private isdualModeField As Boolean
        
        Private isdualModeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Both alternatives for this choice are strings, so the value alone cannot say which
        ''' element it came from; item18ElementNameField carries that.
        ''' </summary>
        Private item18Field As String
        
        Private item18ElementNameField As Item18ChoiceType
        
        ''' <summary>
        ''' This field starts at the enum's zero value, not at the default of 3 declared on the
        ''' phoneSuite property.
        ''' </summary>
        Private phoneSuiteField As XPhonePersonalization
        
        Private associatedPCField As String
        
        Private linesField As XIPPhoneLines
        
        Private numberOfButtonsField As String
        
        Private item19Field As Object
        
        Private speeddialsField() As XSpeeddial
        
        Private busyLampFieldsField() As XBusyLampField
        
        Private ctiidField As String
        
        Private uuidField As String
        
        ''' <summary>
        ''' Form Unqualified, repeated on every element in this file, writes child elements without
        ''' a namespace even though the enclosing type sits in the AXL namespace. DataType Name only
        ''' labels the schema type; the value stays a String and this class converts nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice between productInfo and product: the serializer picks the element from the
        ''' runtime type of the stored value. A String writes product, an XProductInfo writes
        ''' productInfo, and any other type makes serialization throw InvalidOperationException. On
        ''' read the property receives whichever element appeared, so test the type before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("productInfo", GetType(XProductInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("product", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same type-driven choice: a String becomes model and an XModelInfo becomes modelInfo.
        ''' Nothing omits both elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("modelInfo", GetType(XModelInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("model", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets are needed because class is a Visual Basic keyword; the XML element is still
        ''' named class, since no explicit name is given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [class]() As String
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any text is written as given; this class enforces no list of allowed protocol values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property protocol() As String
            Get
                Return Me.protocolField
            End Get
            Set
                Me.protocolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property protocolSide() As String
            Get
                Return Me.protocolSideField
            End Get
            Set
                Me.protocolSideField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String is written as callingSearchSpaceName, which is the only branch carrying
        ''' DataType Name; an XCallingSearchSpace object is written as callingSearchSpace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String value gives devicePoolName and an XDevicePool gives devicePool, so the same
        ''' slot can carry either a reference by name or a full object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("devicePoolName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("devicePool", GetType(XDevicePool), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item3() As Object
            Get
                Return Me.item3Field
            End Get
            Set
                Me.item3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both choices allow xsi:nil, so a nil element under either name reads back as Nothing,
        ''' the same as a missing element; the two cases cannot be told apart afterwards.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("commonDeviceConfig", GetType(XCommonDeviceConfig), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlElementAttribute("commonDeviceConfigName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property Item4() As Object
            Get
                Return Me.item4Field
            End Get
            Set
                Me.item4Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string; Nothing omits the element, since it is not nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property networkLocation() As String
            Get
                Return Me.networkLocationField
            End Get
            Set
                Me.networkLocationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice between a full XLocation object and the locationName string, selected by the
        ''' runtime type of the assigned value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("location", GetType(XLocation), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("locationName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item5() As Object
            Get
                Return Me.item5Field
            End Get
            Set
                Me.item5Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' An XMediaResourceList object writes mediaResourceList; a String writes
        ''' mediaResourceListName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("mediaResourceList", GetType(XMediaResourceList), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("mediaResourceListName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item6() As Object
            Get
                Return Me.item6Field
            End Get
            Set
                Me.item6Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a String although the schema type is nonNegativeInteger, so callers pass digits
        ''' such as "0" or "12". No numeric conversion or range check happens here, and Nothing
        ''' drops the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property networkHoldMOHAudioSourceId() As String
            Get
                Return Me.networkHoldMOHAudioSourceIdField
            End Get
            Set
                Me.networkHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same string representation as the network-hold source above; the two are
        ''' independent and neither is derived from the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property userHoldMOHAudioSourceId() As String
            Get
                Return Me.userHoldMOHAudioSourceIdField
            End Get
            Set
                Me.userHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice between the automatedAlternateRoutingCSS object form and its Name string form,
        ''' again decided by the value's runtime type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("automatedAlternateRoutingCSS", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("automatedAlternateRoutingCSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item7() As Object
            Get
                Return Me.item7Field
            End Get
            Set
                Me.item7Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' An XAARNeighborhood writes aarNeighborhood; a String writes aarNeighborhoodName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("aarNeighborhood", GetType(XAARNeighborhood), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("aarNeighborhoodName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item8() As Object
            Get
                Return Me.item8Field
            End Get
            Set
                Me.item8Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nested object: Nothing omits the element entirely, while a non-null instance writes a
        ''' loadInformation element with its own members inside.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property loadInformation() As XLoadInformation
            Get
                Return Me.loadInformationField
            End Get
            Set
                Me.loadInformationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a nested vendorConfig element whenever non-null; its contents are defined by
        ''' XVendorConfig.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vendorConfig() As XVendorConfig
            Get
                Return Me.vendorConfigField
            End Get
            Set
                Me.vendorConfigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Opaque string, passed through unchanged in both directions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property versionStamp() As String
            Get
                Return Me.versionStampField
            End Get
            Set
                Me.versionStampField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only written when traceFlagSpecified is True. Setting traceFlag = True alone sends
        ''' nothing; set both to get an element with the value true.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property traceFlag() As Boolean
            Get
                Return Me.traceFlagField
            End Get
            Set
                Me.traceFlagField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. The serializer recognises the name
        ''' pattern property + Specified, consults it before writing traceFlag, and sets it True
        ''' when a traceFlag element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property traceFlagSpecified() As Boolean
            Get
                Return Me.traceFlagFieldSpecified
            End Get
            Set
                Me.traceFlagFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: mlppDomainId = 0 with mlppDomainIdSpecified False writes no element; setting
        ''' mlppDomainIdSpecified True writes mlppDomainId with the value 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mlppDomainId() As Integer
            Get
                Return Me.mlppDomainIdField
            End Get
            Set
                Me.mlppDomainIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization this tells whether mlppDomainId came from the XML or is just the
        ''' Integer default of 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mlppDomainIdSpecified() As Boolean
            Get
                Return Me.mlppDomainIdFieldSpecified
            End Get
            Set
                Me.mlppDomainIdFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A free string, written whenever non-null.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mlppIndicationStatus() As String
            Get
                Return Me.mlppIndicationStatusField
            End Get
            Set
                Me.mlppIndicationStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A free string, written whenever non-null.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property preemption() As String
            Get
                Return Me.preemptionField
            End Get
            Set
                Me.preemptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(true) makes the serializer leave the element out when the value equals
        ''' True, so only False is ever written. The field begins as False, so a fresh instance
        ''' writes retryVideoCallAsAudio as false unless the caller sets True. On read, a missing
        ''' element leaves the property False, because the declared default is not applied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property retryVideoCallAsAudio() As Boolean
            Get
                Return Me.retryVideoCallAsAudioField
            End Get
            Set
                Me.retryVideoCallAsAudioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice by runtime type: a String writes securityProfileName and an
        ''' XIPPhoneSecurityProfile writes securityProfile.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("securityProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("securityProfile", GetType(XIPPhoneSecurityProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item9() As Object
            Get
                Return Me.item9Field
            End Get
            Set
                Me.item9Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String writes sipProfileName and an XIPPhoneSipProfile writes sipProfile.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("sipProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("sipProfile", GetType(XIPPhoneSipProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item10() As Object
            Get
                Return Me.item10Field
            End Get
            Set
                Me.item10Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both branches accept xsi:nil, so a nil element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cgpnTransformationCSS", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlElementAttribute("cgpnTransformationCSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property Item11() As Object
            Get
                Return Me.item11Field
            End Get
            Set
                Me.item11Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray adds a blfDirectedCallParks wrapper holding one blfDirectedCallPark element per
        ''' entry, in array order. A Nothing array omits the wrapper, and an empty array writes an
        ''' empty wrapper. Entries are XIPPhoneBlfDirectedCallPark, which carries its own index
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("blfDirectedCallPark", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property blfDirectedCallParks() As XIPPhoneBlfDirectedCallPark()
            Get
                Return Me.blfDirectedCallParksField
            End Get
            Set
                Me.blfDirectedCallParksField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other arrays here, this wrapper is nullable, so there are three wire forms:
        ''' Nothing gives an addOnModules element marked xsi:nil, an empty array gives an empty
        ''' wrapper, and a filled array gives one addOnModule child per entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlArrayItemAttribute("addOnModule", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property addOnModules() As XAddOnModule()
            Get
                Return Me.addOnModulesField
            End Get
            Set
                Me.addOnModulesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable means Nothing is written as an element marked xsi:nil instead of being
        ''' dropped, while an empty string writes an empty element; the two are distinct on the
        ''' wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property userLocale() As String
            Get
                Return Me.userLocaleField
            End Get
            Set
                Me.userLocaleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same nil rules as userLocale above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property networkLocale() As String
            Get
                Return Me.networkLocaleField
            End Get
            Set
                Me.networkLocaleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Combines both conventions: digits held as a String for nonNegativeInteger, and Nothing
        ''' written as a nil element rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=true)>  _
        Public Property idleTimeout() As String
            Get
                Return Me.idleTimeoutField
            End Get
            Set
                Me.idleTimeoutField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and the six URL properties that follow are anyURI strings with IsNullable. Values
        ''' are not parsed or validated here, and Nothing on any of them writes a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property authenticationURL() As String
            Get
                Return Me.authenticationURLField
            End Get
            Set
                Me.authenticationURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property directoryURL() As String
            Get
                Return Me.directoryURLField
            End Get
            Set
                Me.directoryURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property idleURL() As String
            Get
                Return Me.idleURLField
            End Get
            Set
                Me.idleURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property informationURL() As String
            Get
                Return Me.informationURLField
            End Get
            Set
                Me.informationURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property messagesURL() As String
            Get
                Return Me.messagesURLField
            End Get
            Set
                Me.messagesURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property proxyServerURL() As String
            Get
                Return Me.proxyServerURLField
            End Get
            Set
                Me.proxyServerURLField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI", IsNullable:=true)>  _
        Public Property servicesURL() As String
            Get
                Return Me.servicesURLField
            End Get
            Set
                Me.servicesURLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a services wrapper with one service child per XSubscribedService; a Nothing
        ''' array omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("service", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property services() As XSubscribedService()
            Get
                Return Me.servicesField
            End Get
            Set
                Me.servicesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String writes softkeyTemplateName and an XSoftkeyTemplate writes softkeyTemplate.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("softkeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("softkeyTemplate", GetType(XSoftkeyTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item12() As Object
            Get
                Return Me.item12Field
            End Get
            Set
                Me.item12Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string element, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property loginUserId() As String
            Get
                Return Me.loginUserIdField
            End Get
            Set
                Me.loginUserIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String writes defaultProfileName; an XProfile object writes defaultProfile.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("defaultProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("defaultProfile", GetType(XProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item13() As Object
            Get
                Return Me.item13Field
            End Get
            Set
                Me.item13Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean with no Specified flag and no declared default, so it is always written, as
        ''' false when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property enableExtensionMobility() As Boolean
            Get
                Return Me.enableExtensionMobilityField
            End Get
            Set
                Me.enableExtensionMobilityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute order lists the object form first, but the chosen element still depends
        ''' only on the runtime type: XProfile gives currentProfile and String gives
        ''' currentProfileName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("currentProfile", GetType(XProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("currentProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item14() As Object
            Get
                Return Me.item14Field
            End Get
            Set
                Me.item14Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nonNegativeInteger kept as a String; this class does no time arithmetic on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property loginTime() As String
            Get
                Return Me.loginTimeField
            End Get
            Set
                Me.loginTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same representation as loginTime, and independent of it; nothing here checks that the
        ''' two agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property loginDuration() As String
            Get
                Return Me.loginDurationField
            End Get
            Set
                Me.loginDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds an XIPPhoneCurrentConfig, written as a nested currentConfig element; Nothing omits
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property currentConfig() As XIPPhoneCurrentConfig
            Get
                Return Me.currentConfigField
            End Get
            Set
                Me.currentConfigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain status string, written as given when non-null.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property builtInBridgeStatus() As String
            Get
                Return Me.builtInBridgeStatusField
            End Get
            Set
                Me.builtInBridgeStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string; the same name also appears in XIPPhoneCurrentConfig, and nothing links
        ''' the two values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callInfoPrivacyStatus() As String
            Get
                Return Me.callInfoPrivacyStatusField
            End Get
            Set
                Me.callInfoPrivacyStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hlogStatus() As String
            Get
                Return Me.hlogStatusField
            End Get
            Set
                Me.hlogStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable element: Nothing writes an ownerUserId element marked xsi:nil instead of
        ''' omitting it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property ownerUserId() As String
            Get
                Return Me.ownerUserIdField
            End Get
            Set
                Me.ownerUserIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With DefaultValue(false), the element is only written when the value is True; a missing
        ''' element reads back as False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property ignorePresentationIndicators() As Boolean
            Get
                Return Me.ignorePresentationIndicatorsField
            End Get
            Set
                Me.ignorePresentationIndicatorsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string; no allowed values are enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property packetCaptureMode() As String
            Get
                Return Me.packetCaptureModeField
            End Get
            Set
                Me.packetCaptureModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String for positiveInteger, so a value such as "60" is sent as is; the class
        ''' does not check that it is above zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger")>  _
        Public Property packetCaptureDuration() As String
            Get
                Return Me.packetCaptureDurationField
            End Get
            Set
                Me.packetCaptureDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable choice: a String writes subscribeCallingSearchSpaceName and an
        ''' XCallingSearchSpace writes subscribeCallingSearchSpace; a nil element reads back as
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("subscribeCallingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlElementAttribute("subscribeCallingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property Item15() As Object
            Get
                Return Me.item15Field
            End Get
            Set
                Me.item15Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same nullable string-or-object choice as Item15, under the reroute element names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("rerouteCallingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlElementAttribute("rerouteCallingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property Item16() As Object
            Get
                Return Me.item16Field
            End Get
            Set
                Me.item16Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The field starts as Nothing, and IsNullable makes the serializer write a nil
        ''' allowCtiControlFlag element in that case, so a fresh instance sends nil unless True or
        ''' False is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true), _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property allowCtiControlFlag() As System.Nullable(Of Boolean)
            Get
                Return Me.allowCtiControlFlagField
            End Get
            Set
                Me.allowCtiControlFlagField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String writes presenceGroupName and an XPresenceGroup writes presenceGroup.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("presenceGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("presenceGroup", GetType(XPresenceGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item17() As Object
            Get
                Return Me.item17Field
            End Get
            Set
                Me.item17Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when True, because of DefaultValue(false).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property unattendedPort() As Boolean
            Get
                Return Me.unattendedPortField
            End Get
            Set
                Me.unattendedPortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A free string, written when non-null.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property certificateOperation() As String
            Get
                Return Me.certificateOperationField
            End Get
            Set
                Me.certificateOperationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType Name labels the schema type only; the string is held unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property authenticationString() As String
            Get
                Return Me.authenticationStringField
            End Get
            Set
                Me.authenticationStringField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property certificateStatus() As String
            Get
                Return Me.certificateStatusField
            End Get
            Set
                Me.certificateStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text; no date parsing or formatting happens in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property upgradeFinishTime() As String
            Get
                Return Me.upgradeFinishTimeField
            End Get
            Set
                Me.upgradeFinishTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted when Nothing or exactly "Default". The default check is a case-sensitive string
        ''' comparison, so "default" in lower case is still written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ComponentModel.DefaultValueAttribute("Default")>  _
        Public Property deviceMobilityMode() As String
            Get
                Return Me.deviceMobilityModeField
            End Get
            Set
                Me.deviceMobilityModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string, written whenever non-null.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property roamingDevicePoolName() As String
            Get
                Return Me.roamingDevicePoolNameField
            End Get
            Set
                Me.roamingDevicePoolNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only True is written; a missing element reads back as False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property remoteDevice() As Boolean
            Get
                Return Me.remoteDeviceField
            End Get
            Set
                Me.remoteDeviceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when dndOptionSpecified is True, because the enum field always holds some
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dndOption() As XDNDOption
            Get
                Return Me.dndOptionField
            End Get
            Set
                Me.dndOptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the serializer when dndOption is read, and left False when the element is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dndOptionSpecified() As Boolean
            Get
                Return Me.dndOptionFieldSpecified
            End Get
            Set
                Me.dndOptionFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable: Nothing is written as a nil dndRingSetting element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property dndRingSetting() As String
            Get
                Return Me.dndRingSettingField
            End Get
            Set
                Me.dndRingSettingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean here, but the same-named property on XIPPhoneCurrentConfig is a String, so
        ''' copying between them needs an explicit conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dndStatus() As Boolean
            Get
                Return Me.dndStatusField
            End Get
            Set
                Me.dndStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether dndStatus is written at all; it must be set True alongside a value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dndStatusSpecified() As Boolean
            Get
                Return Me.dndStatusFieldSpecified
            End Get
            Set
                Me.dndStatusFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with isdualModeSpecified; an unset flag drops the element whatever this value is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isdualMode() As Boolean
            Get
                Return Me.isdualModeField
            End Get
            Set
                Me.isdualModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this True when isdualMode is read from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isdualModeSpecified() As Boolean
            Get
                Return Me.isdualModeFieldSpecified
            End Get
            Set
                Me.isdualModeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both choices are strings, so the runtime type cannot pick the element.
        ''' XmlChoiceIdentifier points at Item18ElementName, whose enum value names the element to
        ''' write. For example, Item18 = "user1" is written under whichever of mobilityUserIdName or
        ''' mobilityUser that selector names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("mobilityUserIdName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("Item18ElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("mobilityUser", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property Item18() As String
            Get
                Return Me.item18Field
            End Get
            Set
                Me.item18Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the selector out of the XML. Callers must set it before serializing
        ''' Item18, otherwise it stays at the enum's zero value. On read the serializer fills it
        ''' with the element actually found.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Item18ElementName() As Item18ChoiceType
            Get
                Return Me.item18ElementNameField
            End Get
            Set
                Me.item18ElementNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified flag, so whether the element is written depends only on comparison with the
        ''' declared default of 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ComponentModel.DefaultValueAttribute(3)>  _
        Public Property phoneSuite() As XPhonePersonalization
            Get
                Return Me.phoneSuiteField
            End Get
            Set
                Me.phoneSuiteField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string element, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property associatedPC() As String
            Get
                Return Me.associatedPCField
            End Get
            Set
                Me.associatedPCField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds an XIPPhoneLines wrapper whose Items array becomes the children of the lines
        ''' element; Nothing omits lines entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property lines() As XIPPhoneLines
            Get
                Return Me.linesField
            End Get
            Set
                Me.linesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A positiveInteger kept as a String; nothing here compares it with the number of entries
        ''' in lines or speeddials.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger")>  _
        Public Property numberOfButtons() As String
            Get
                Return Me.numberOfButtonsField
            End Get
            Set
                Me.numberOfButtonsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An XPhoneTemplate writes phoneTemplate and a String writes phoneTemplateName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("phoneTemplate", GetType(XPhoneTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("phoneTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item19() As Object
            Get
                Return Me.item19Field
            End Get
            Set
                Me.item19Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a speeddials wrapper with one speeddial child per array entry, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("speeddial", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property speeddials() As XSpeeddial()
            Get
                Return Me.speeddialsField
            End Get
            Set
                Me.speeddialsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a busyLampFields wrapper with one busyLampField child per entry; a Nothing
        ''' array omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("busyLampField", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property busyLampFields() As XBusyLampField()
            Get
                Return Me.busyLampFieldsField
            End Get
            Set
                Me.busyLampFieldsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute places ctiid as an attribute on the XIPPhone element itself, not as a child
        ''' element; Nothing omits the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property ctiid() As String
            Get
                Return Me.ctiidField
            End Get
            Set
                Me.ctiidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also an attribute on the XIPPhone element, held as an unchecked string.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AnonymousType means this type has no schema name of its own and is written only as a
    ''' blfDirectedCallPark item, with no xsi:type. It inherits every member of
    ''' XBLFDirectedCallPark; the serializer writes base members before the index attribute added
    ''' here.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategory("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XIPPhoneBlfDirectedCallPark
        Inherits XBLFDirectedCallPark
        
        Private indexField As String
        
        ''' <summary>
        ''' Written as an attribute on each blfDirectedCallPark element, for example index="1".
        ''' Nothing ties it to the entry's position in the array, so the caller keeps index values
        ''' and array order consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property index() As String
            Get
                Return Me.indexField
            End Get
            Set
                Me.indexField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A separate anonymous type that reuses several XIPPhone element names. No code connects its
    ''' values to the parent's same-named properties, so any copying between them is manual.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategory("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XIPPhoneCurrentConfig
        
        ''' <summary>
        ''' Fields follow the same patterns as in XIPPhone: an Object for each type-decided choice,
        ''' a Specified flag for the Integer, and strings elsewhere.
        ''' </summary>
        Private userHoldMOHAudioSourceIdField As String
        
        Private itemField As Object
        
        Private mlppDomainIdField As Integer
        
        Private mlppDomainIdFieldSpecified As Boolean
        
        Private mlppIndicationStatusField As String
        
        Private preemptionField As String
        
        Private item1Field As Object
        
        Private ignorePresentationIndicatorsField As Boolean
        
        Private callInfoPrivacyStatusField As String
        
        ''' <summary>
        ''' A String here, although XIPPhone stores dndStatus as a Boolean.
        ''' </summary>
        Private dndStatusField As String
        
        Private dndRingSettingField As String
        
        ''' <summary>
        ''' A nonNegativeInteger held as a String; Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property userHoldMOHAudioSourceId() As String
            Get
                Return Me.userHoldMOHAudioSourceIdField
            End Get
            Set
                Me.userHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' In this class Item is the phone template choice, while XIPPhone.Item is the product
        ''' choice, so same property names do not mean same content across these classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("phoneTemplate", GetType(XPhoneTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("phoneTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when mlppDomainIdSpecified is True, as in XIPPhone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mlppDomainId() As Integer
            Get
                Return Me.mlppDomainIdField
            End Get
            Set
                Me.mlppDomainIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this when it reads mlppDomainId, and it must be set by hand before
        ''' writing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mlppDomainIdSpecified() As Boolean
            Get
                Return Me.mlppDomainIdFieldSpecified
            End Get
            Set
                Me.mlppDomainIdFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string, written when non-null.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mlppIndicationStatus() As String
            Get
                Return Me.mlppIndicationStatusField
            End Get
            Set
                Me.mlppIndicationStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string, written when non-null.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property preemption() As String
            Get
                Return Me.preemptionField
            End Get
            Set
                Me.preemptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Item1 here is the softkey template choice, unlike XIPPhone.Item1, which is the model
        ''' choice; the String form writes softkeyTemplateName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("softkeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("softkeyTemplate", GetType(XSoftkeyTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when True, because of DefaultValue(false).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property ignorePresentationIndicators() As Boolean
            Get
                Return Me.ignorePresentationIndicatorsField
            End Get
            Set
                Me.ignorePresentationIndicatorsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callInfoPrivacyStatus() As String
            Get
                Return Me.callInfoPrivacyStatusField
            End Get
            Set
                Me.callInfoPrivacyStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String with no Specified flag, so Nothing is how absence is expressed; any text is
        ''' passed through.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dndStatus() As String
            Get
                Return Me.dndStatusField
            End Get
            Set
                Me.dndStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable: Nothing writes a nil dndRingSetting element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property dndRingSetting() As String
            Get
                Return Me.dndRingSettingField
            End Get
            Set
                Me.dndRingSettingField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous wrapper type whose only purpose is to hold the children of a phone's lines
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategory("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XIPPhoneLines
        
        ''' <summary>
        ''' A mixed-type array; entries of different types may sit side by side.
        ''' </summary>
        Private itemsField() As Object
        
        ''' <summary>
        ''' Each entry becomes a direct child of lines, in array order, named by its runtime type:
        ''' XLineId as lineId, XLine as line, String as lineLabel and XNumplanIdentifier as
        ''' lineIdentifier. For example, an XLine, then "Main", then an XLine write line, lineLabel,
        ''' line. On read the array is rebuilt in document order, and any other entry type makes
        ''' serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lineId", GetType(XLineId), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("line", GetType(XLine), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineLabel", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineIdentifier", GetType(XNumplanIdentifier), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
End Namespace
