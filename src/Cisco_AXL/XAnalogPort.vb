' Defines plain data classes that XmlSerializer writes to and reads from the XML elements of a
' SOAP API: XAnalogPort, XBRIGateway, XBusyLampField, XButton, XCallerFilterList,
' XCallingSearchSpace and the smaller types nested inside them. Each class keeps its state in
' private backing fields and exposes them through read/write properties. The attributes on those
' properties set the element or attribute name, whether a value becomes a child element, an XML
' attribute or element text, its XML Schema data type, and whether it is namespace-qualified.
' Classes nest inside one another, for example a port holding a final-digits object or a calling
' search space holding member arrays, so a caller builds a tree by setting properties and hands
' the root object to the serializer. Several properties typed Object or String stand for an XML
' choice; the serializer picks the element name either from the runtime type of the value or from
' a companion enum property.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XT1Port)),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Partial Public Class XAnalogPort

        ''' <summary>
        ''' Backing fields like this one are the only state XAnalogPort has. Each is reached solely
        ''' through its matching public property, which is what XmlSerializer reflects over, so the
        ''' field names never appear in the XML. The XmlInclude for XT1Port on the class lets a
        ''' serializer built for XAnalogPort also accept an XT1Port instance in its place, which is
        ''' then written with an xsi:type marker.
        ''' </summary>
        Private attendantDNField As String

        ''' <summary>
        ''' Works with DefaultValue(False) on unattendedPort: XmlSerializer leaves out the
        ''' unattendedPort element whenever the value equals False. A freshly built port therefore
        ''' sends nothing for it, and only True is ever written, for example setting True yields an
        ''' unattendedPort element containing true.
        ''' </summary>
        Private unattendedPortField As Boolean

        ''' <summary>
        ''' The element name comes from the property name callerIdDN exactly as spelled. XBRIGateway
        ''' below spells its similar member callerIDDN, so the two classes write differently cased
        ''' element names, and XML names are case-sensitive.
        ''' </summary>
        Private callerIdDNField As String

        ''' <summary>
        ''' Unlike unattendedPort, this Boolean has neither a DefaultValue attribute nor a Specified
        ''' companion, so it is always serialized. A new object therefore sends callerIdEnable as
        ''' false instead of omitting it.
        ''' </summary>
        Private callerIdEnableField As Boolean

        Private callingPartySelectionField As String

        Private digitSendingField As String

        ''' <summary>
        ''' Held as String although the property declares the schema type nonNegativeInteger. The
        ''' property stores whatever text it is given, so callers must supply decimal digits such as
        ''' "4". Nothing leaves the element out of the XML.
        ''' </summary>
        Private expectedDigitsField As String

        ''' <summary>
        ''' Holds an object rather than a plain value because finalDigits carries both text content
        ''' and a significant attribute; see XAnalogPortFinalDigits further down.
        ''' </summary>
        Private finalDigitsField As XAnalogPortFinalDigits

        ''' <summary>
        ''' Stands for an XML choice between a line element and a lineId element. The serializer
        ''' names the element after the runtime type stored here: an XLine is written as line and an
        ''' XLineId as lineId. On reading, the field receives whichever of the two was present. A
        ''' value of any other type cannot be serialized.
        ''' </summary>
        Private itemField As Object

        Private prefixDNField As String

        Private presentationBitField As String

        Private silenceSuppressionThresholdField As String

        Private smdiPortNumberField As String

        Private startDialProtocolField As XStartDialProtocol

        ''' <summary>
        ''' Serialized as a timers wrapper element with one timer child per array entry, each typed
        ''' nonNegativeInteger, in array order. For example, {"100", "250"} yields two timer
        ''' children, 100 then 250. A Nothing array leaves the wrapper out entirely.
        ''' </summary>
        Private timersField() As String

        Private trunkField As String

        Private trunkDirectionField As String

        Private trunkLevelField As String

        Private trunkPadRxField As String

        Private trunkPadTxField As String

        Private vendorConfigField As XVendorConfig

        ''' <summary>
        ''' Written as an XML attribute on the port element rather than as a child element, because
        ''' the property carries XmlAttribute. Nothing leaves the attribute off.
        ''' </summary>
        Private uuidField As String

        ''' <summary>
        ''' Also an attribute, with schema type positiveInteger, but kept as text and passed through
        ''' unchanged. The schema type expects a whole number of 1 or more, for example "1".
        ''' </summary>
        Private portNumberField As String

        ''' <summary>
        ''' The constructor's only own step is setting unattendedPortField, which keeps a new object
        ''' aligned with the DefaultValue attribute on unattendedPort.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' This value must stay equal to the DefaultValue(False) on unattendedPort. The
            ' serializer omits the element only when the current value matches that attribute, so
            ' changing one without the other changes what a new port sends.
            Me.unattendedPortField = False
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property attendantDN() As String
            Get
                ' Every element property of XAnalogPort uses Form Unqualified. Its child elements
                ' are therefore written without the namespace that the class's XmlType declares;
                ' only the containing type is bound to that namespace.
                Return Me.attendantDNField
            End Get
            Set
                Me.attendantDNField = value
            End Set
        End Property

        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(False),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property unattendedPort() As Boolean
            Get
                Return Me.unattendedPortField
            End Get
            Set
                Me.unattendedPortField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerIdDN() As String
            Get
                Return Me.callerIdDNField
            End Get
            Set
                Me.callerIdDNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerIdEnable() As Boolean
            Get
                Return Me.callerIdEnableField
            End Get
            Set
                Me.callerIdEnableField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartySelection() As String
            Get
                Return Me.callingPartySelectionField
            End Get
            Set
                Me.callingPartySelectionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property digitSending() As String
            Get
                Return Me.digitSendingField
            End Get
            Set
                Me.digitSendingField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property expectedDigits() As String
            Get
                Return Me.expectedDigitsField
            End Get
            Set
                ' The setter stores the string exactly as given, with no trimming or parsing, so
                ' surrounding spaces or a sign character would reach the XML unchanged.
                Me.expectedDigitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property finalDigits() As XAnalogPortFinalDigits
            Get
                ' Returns the stored reference to the nested object, so changes made through the
                ' returned object alter what this port will serialize.
                Return Me.finalDigitsField
            End Get
            Set
                Me.finalDigitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("line", GetType(XLine), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineId", GetType(XLineId), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' After deserialization, code reading Item has to test the runtime type of the
                ' result, XLine or XLineId, because either element may have been the one present.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefixDN() As String
            Get
                Return Me.prefixDNField
            End Get
            Set
                Me.prefixDNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentationBit() As String
            Get
                Return Me.presentationBitField
            End Get
            Set
                Me.presentationBitField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property silenceSuppressionThreshold() As String
            Get
                Return Me.silenceSuppressionThresholdField
            End Get
            Set
                Me.silenceSuppressionThresholdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property smdiPortNumber() As String
            Get
                Return Me.smdiPortNumberField
            End Get
            Set
                Me.smdiPortNumberField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property startDialProtocol() As XStartDialProtocol
            Get
                Return Me.startDialProtocolField
            End Get
            Set
                Me.startDialProtocolField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("timer", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property timers() As String()
            Get
                ' Returns the array itself, so replacing an entry of the returned array changes
                ' what will be serialized for this port.
                Return Me.timersField
            End Get
            Set
                Me.timersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunk() As String
            Get
                Return Me.trunkField
            End Get
            Set
                Me.trunkField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkDirection() As String
            Get
                Return Me.trunkDirectionField
            End Get
            Set
                Me.trunkDirectionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkLevel() As String
            Get
                Return Me.trunkLevelField
            End Get
            Set
                Me.trunkLevelField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkPadRx() As String
            Get
                Return Me.trunkPadRxField
            End Get
            Set
                Me.trunkPadRxField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkPadTx() As String
            Get
                Return Me.trunkPadTxField
            End Get
            Set
                Me.trunkPadTxField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property vendorConfig() As XVendorConfig
            Get
                Return Me.vendorConfigField
            End Get
            Set
                Me.vendorConfigField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property portNumber() As String
            Get
                Return Me.portNumberField
            End Get
            Set
                ' Because portNumber is an attribute, setting it to Nothing drops it from the
                ' element instead of writing an empty value.
                Me.portNumberField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class XAnalogPortFinalDigits

        ''' <summary>
        ''' XAnalogPortFinalDigits is an anonymous schema type, defined inline where finalDigits is
        ''' declared. It writes significant as an attribute and Value as the element's text. For
        ''' example, significant True and Value "3" produce a finalDigits element with
        ''' significant="true" and text 3.
        ''' </summary>
        Private significantField As Boolean

        ''' <summary>
        ''' This is the element's text content, schema type nonNegativeInteger but stored as a
        ''' string, so callers supply decimal digits.
        ''' </summary>
        Private valueField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property significant() As Boolean
            Get
                Return Me.significantField
            End Get
            Set
                ' The Boolean has no DefaultValue or Specified pair, so the significant attribute
                ' is always written, and False is sent explicitly.
                Me.significantField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Partial Public Class XApplicationToSoftKeyTemplate

        ''' <summary>
        ''' Both choice elements, softKeyTemplateId and softKeyTemplateName, are strings, so the
        ''' runtime type cannot tell them apart. XmlChoiceIdentifier points the serializer at
        ''' ItemElementName instead, and its ItemChoiceType8 value picks the element name. Set both
        ''' together: a template name in Item and the matching ItemChoiceType8 member in
        ''' ItemElementName.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Never written to the XML, because the property carries XmlIgnore; it only steers which
        ''' element name Item uses. On reading, the serializer fills it with the element actually
        ''' found. Until it is set, it holds the enum's zero value, which then decides the element
        ''' name.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType8

        ''' <summary>
        ''' A second choice, this one told apart by type alone. An XSoftkeyTemplate object is
        ''' written as standardSoftKeyTemplate and a String as standardSoftKeyTemplateName.
        ''' </summary>
        Private item1Field As Object

        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("softKeyTemplateId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("softKeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType8
            Get
                Return Me.itemElementNameField
            End Get
            Set
                ' Changing only this value relabels the existing Item string under the other
                ' element name the next time the object is serialized.
                Me.itemElementNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("standardSoftKeyTemplate", GetType(XSoftkeyTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("standardSoftKeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property

        '''<remarks/>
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

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class XBLFDirectedCallPark

        ''' <summary>
        ''' IsNullable True on the label element means Nothing is sent as an empty label element
        ''' marked xsi:nil instead of being omitted. A request can therefore state an explicit null
        ''' label.
        ''' </summary>
        Private labelField As String

        ''' <summary>
        ''' A choice told apart by type. An XBLFDirectedCallParkDirectedCallParkDNAndPartition
        ''' object is written as directedCallParkDNAndPartition, and a String as directedCallParkId.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' This field follows the same nil rule as label. The two are independent fields, and
        ''' nothing in this class keeps their values in step.
        ''' </summary>
        Private labelAsciiField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("directedCallParkDNAndPartition", GetType(XBLFDirectedCallParkDirectedCallParkDNAndPartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("directedCallParkId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property labelAscii() As String
            Get
                Return Me.labelAsciiField
            End Get
            Set
                Me.labelAsciiField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class XBLFDirectedCallParkDirectedCallParkDNAndPartition

        ''' <summary>
        ''' Anonymous nested type serialized as the directedCallParkDNAndPartition choice of
        ''' XBLFDirectedCallPark. dnPattern is an ordinary element, left out when Nothing.
        ''' </summary>
        Private dnPatternField As String

        ''' <summary>
        ''' The partition is given either as a String, written as routePartitionName with schema
        ''' type Name, or as an XRoutePartition object, written as routePartition. The serializer
        ''' chooses between them by the stored value's runtime type.
        ''' </summary>
        Private itemField As Object

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dnPattern() As String
            Get
                Return Me.dnPatternField
            End Get
            Set
                Me.dnPatternField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name", IsNullable:=true),  _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Partial Public Class XBooleanRule

        ''' <summary>
        ''' The property is named [default] in brackets because Default is a Visual Basic keyword.
        ''' The brackets are not part of the name, so the element is written as default. With no
        ''' DefaultValue attribute, False is always sent explicitly.
        ''' </summary>
        Private defaultField As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [default]() As Boolean
            Get
                Return Me.defaultField
            End Get
            Set
                Me.defaultField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Partial Public Class XBRIGateway
        Inherits XDigitalGateway

        ''' <summary>
        ''' XBRIGateway extends XDigitalGateway, so serializing it writes the base class's members
        ''' together with the ones declared here under the same element. Every field below belongs
        ''' to this class alone, even where XAnalogPort has a member of the same name.
        ''' </summary>
        Private acceptInboundRDNISField As Boolean

        ''' <summary>
        ''' Plain text element; the property applies no list of allowed values, so the value is sent
        ''' exactly as set.
        ''' </summary>
        Private briProtocolField As String

        Private calledPlanField As String

        Private calledPriField As String

        ''' <summary>
        ''' Spelled callerIDDN, with capital ID, so it serializes as a callerIDDN element. This
        ''' differs from XAnalogPort's callerIdDN because element names are taken from the property
        ''' names and XML is case-sensitive.
        ''' </summary>
        Private callerIDDNField As String

        Private callingPartySelectionField As String

        Private callingPlanField As String

        Private callingPriField As String

        ''' <summary>
        ''' Typed nonNegativeInteger in the schema but held as text, so callers supply decimal
        ''' digits. Nothing omits the element.
        ''' </summary>
        Private chanIEField As String

        Private clockReferenceField As String

        Private csuParamField As String

        ''' <summary>
        ''' This Boolean and every other Boolean field of XBRIGateway has no DefaultValue or
        ''' Specified pair, so each is always written. A new gateway sends false for all of them
        ''' until they are set.
        ''' </summary>
        Private dChannelEnableField As Boolean

        Private directionField As Boolean

        Private displayIEField As Boolean

        Private encodeField As String

        Private fdlChannelField As String

        ''' <summary>
        ''' firstDelay, intraDelay, numDigits and stripCountOut all declare nonNegativeInteger while
        ''' storing strings. The properties do no parsing, so a value such as "2" is copied into the
        ''' XML as typed.
        ''' </summary>
        Private firstDelayField As String

        Private framingField As String

        Private intraDelayField As String

        Private numberIEField As Boolean

        Private numDigitsField As String

        Private prefixField As String

        Private presentationBitField As String

        Private sendRestartField As Boolean

        Private setupNonISDNPIField As Boolean

        Private sigDigitsField As Boolean

        Private stableIn4Field As Boolean

        Private statusPollField As Boolean

        Private stripCountOutField As String

        ''' <summary>
        ''' Shares element names with the trunk pad and trunk level members of XAnalogPort, but
        ''' these are separate fields of an unrelated class, and setting one never affects the
        ''' other.
        ''' </summary>
        Private trunkPadRxField As String

        Private trunkPadTxField As String

        Private trunkLevelField As String

        Private yellowAlarmField As String

        ''' <summary>
        ''' Last field of XBRIGateway. Like the other string fields here, it is omitted from the XML
        ''' when left as Nothing.
        ''' </summary>
        Private zeroSuppressionField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property acceptInboundRDNIS() As Boolean
            Get
                Return Me.acceptInboundRDNISField
            End Get
            Set
                Me.acceptInboundRDNISField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property briProtocol() As String
            Get
                Return Me.briProtocolField
            End Get
            Set
                Me.briProtocolField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPlan() As String
            Get
                Return Me.calledPlanField
            End Get
            Set
                Me.calledPlanField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPri() As String
            Get
                Return Me.calledPriField
            End Get
            Set
                Me.calledPriField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerIDDN() As String
            Get
                Return Me.callerIDDNField
            End Get
            Set
                Me.callerIDDNField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartySelection() As String
            Get
                Return Me.callingPartySelectionField
            End Get
            Set
                Me.callingPartySelectionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPlan() As String
            Get
                Return Me.callingPlanField
            End Get
            Set
                Me.callingPlanField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPri() As String
            Get
                Return Me.callingPriField
            End Get
            Set
                Me.callingPriField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property chanIE() As String
            Get
                Return Me.chanIEField
            End Get
            Set
                Me.chanIEField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property clockReference() As String
            Get
                Return Me.clockReferenceField
            End Get
            Set
                Me.clockReferenceField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property csuParam() As String
            Get
                Return Me.csuParamField
            End Get
            Set
                Me.csuParamField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dChannelEnable() As Boolean
            Get
                Return Me.dChannelEnableField
            End Get
            Set
                Me.dChannelEnableField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property direction() As Boolean
            Get
                Return Me.directionField
            End Get
            Set
                Me.directionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property displayIE() As Boolean
            Get
                Return Me.displayIEField
            End Get
            Set
                Me.displayIEField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property encode() As String
            Get
                Return Me.encodeField
            End Get
            Set
                Me.encodeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fdlChannel() As String
            Get
                Return Me.fdlChannelField
            End Get
            Set
                Me.fdlChannelField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property firstDelay() As String
            Get
                Return Me.firstDelayField
            End Get
            Set
                Me.firstDelayField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property framing() As String
            Get
                Return Me.framingField
            End Get
            Set
                Me.framingField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property intraDelay() As String
            Get
                Return Me.intraDelayField
            End Get
            Set
                Me.intraDelayField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property numberIE() As Boolean
            Get
                Return Me.numberIEField
            End Get
            Set
                Me.numberIEField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property numDigits() As String
            Get
                Return Me.numDigitsField
            End Get
            Set
                Me.numDigitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentationBit() As String
            Get
                Return Me.presentationBitField
            End Get
            Set
                Me.presentationBitField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sendRestart() As Boolean
            Get
                Return Me.sendRestartField
            End Get
            Set
                Me.sendRestartField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property setupNonISDNPI() As Boolean
            Get
                Return Me.setupNonISDNPIField
            End Get
            Set
                Me.setupNonISDNPIField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sigDigits() As Boolean
            Get
                Return Me.sigDigitsField
            End Get
            Set
                Me.sigDigitsField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stableIn4() As Boolean
            Get
                Return Me.stableIn4Field
            End Get
            Set
                Me.stableIn4Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property statusPoll() As Boolean
            Get
                Return Me.statusPollField
            End Get
            Set
                Me.statusPollField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property stripCountOut() As String
            Get
                Return Me.stripCountOutField
            End Get
            Set
                Me.stripCountOutField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkPadRx() As String
            Get
                Return Me.trunkPadRxField
            End Get
            Set
                Me.trunkPadRxField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkPadTx() As String
            Get
                Return Me.trunkPadTxField
            End Get
            Set
                Me.trunkPadTxField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkLevel() As String
            Get
                Return Me.trunkLevelField
            End Get
            Set
                Me.trunkLevelField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yellowAlarm() As String
            Get
                Return Me.yellowAlarmField
            End Get
            Set
                Me.yellowAlarmField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zeroSuppression() As String
            Get
                Return Me.zeroSuppressionField
            End Get
            Set
                Me.zeroSuppressionField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Partial Public Class XBusyLampField

        ''' <summary>
        ''' A choice between blfDirn and blfDest, both strings, selected through ItemElementName of
        ''' type ItemChoiceType5. Only blfDest carries the nonNegativeInteger data type, so a value
        ''' meant for it should be plain digits.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Not serialized itself. On reading, it is set to the element that actually appeared, so
        ''' check it before interpreting Item.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType5

        ''' <summary>
        ''' An ordinary element without IsNullable, so Nothing omits the label here. This differs
        ''' from XBLFDirectedCallPark.label, which writes xsi:nil instead.
        ''' </summary>
        Private labelField As String

        ''' <summary>
        ''' Written as an attribute with schema type positiveInteger but kept as text, for example
        ''' "1" for the first entry.
        ''' </summary>
        Private indexField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("blfDirn", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("blfDest", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType5
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property

        '''<remarks/>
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

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class XButton

        ''' <summary>
        ''' XButton holds one button. feature and label become child elements, while uuid and
        ''' buttonNumber become attributes on the same element.
        ''' </summary>
        Private featureField As String

        Private labelField As String

        Private uuidField As String

        ''' <summary>
        ''' This attribute has schema type positiveInteger, so a valid value starts at "1". The
        ''' setter stores any string it receives.
        ''' </summary>
        Private buttonNumberField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property feature() As String
            Get
                Return Me.featureField
            End Get
            Set
                Me.featureField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")>  _
        Public Property buttonNumber() As String
            Get
                Return Me.buttonNumberField
            End Get
            Set
                Me.buttonNumberField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class XCallerFilterList

        ''' <summary>
        ''' An ordinary element with no Name data type, unlike XCallingSearchSpace.name, so any text
        ''' is carried.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' IsNullable True, so a Nothing description is sent as an xsi:nil element rather than left
        ''' out.
        ''' </summary>
        Private descriptionField As String

        ''' <summary>
        ''' Always serialized, because there is no DefaultValue or Specified pair; a new list sends
        ''' isAllowedType as false.
        ''' </summary>
        Private isAllowedTypeField As Boolean

        ''' <summary>
        ''' A choice between endUserIdName, schema type Name, and endUser, both strings.
        ''' ItemElementName of type ItemChoiceType6 decides which element name is written and must
        ''' be set together with this value.
        ''' </summary>
        Private itemField As String

        Private itemElementNameField As ItemChoiceType6

        ''' <summary>
        ''' Written as a members wrapper holding one member element per XCallerFilterListMember, in
        ''' array order. A Nothing array omits the wrapper.
        ''' </summary>
        Private membersField() As XCallerFilterListMember

        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isAllowedType() As Boolean
            Get
                Return Me.isAllowedTypeField
            End Get
            Set
                Me.isAllowedTypeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("endUserIdName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("endUser", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType6
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property members() As XCallerFilterListMember()
            Get
                Return Me.membersField
            End Get
            Set
                Me.membersField = value
            End Set
        End Property

        '''<remarks/>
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

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class XCallerFilterListMember

        ''' <summary>
        ''' XCallerFilterListMember is one entry of XCallerFilterList.members. Its own uuid
        ''' attribute is separate from the list's uuid.
        ''' </summary>
        Private dnMaskField As String

        ''' <summary>
        ''' Holds a nested XCallerFilterMask value written as a callerFilterMask child element.
        ''' There is no Specified companion, so this class gives no way to suppress it other than
        ''' what its type allows.
        ''' </summary>
        Private callerFilterMaskField As XCallerFilterMask

        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dnMask() As String
            Get
                Return Me.dnMaskField
            End Get
            Set
                Me.dnMaskField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerFilterMask() As XCallerFilterMask
            Get
                Return Me.callerFilterMaskField
            End Get
            Set
                Me.callerFilterMaskField = value
            End Set
        End Property

        '''<remarks/>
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

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class XCallForwardInfo

        ''' <summary>
        ''' Paired with DefaultValue(False) on forwardToVoiceMail, the same way as unattendedPort in
        ''' XAnalogPort: the element is omitted while the value is False and written only when True.
        ''' </summary>
        Private forwardToVoiceMailField As Boolean

        ''' <summary>
        ''' A choice by type. An XCallingSearchSpace object is written as callingSearchSpace and a
        ''' String as callingSearchSpaceName.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' Works the same way as Item but for the secondary search space: an XCallingSearchSpace
        ''' object is written as secondaryCallingSearchSpace and a String as
        ''' secondaryCallingSearchSpaceName. The two fields are independent, so either may hold an
        ''' object while the other holds a name.
        ''' </summary>
        Private item1Field As Object

        Private destinationField As String

        ''' <summary>
        ''' Declared nonNegativeInteger but held as text, so the value is sent exactly as stored,
        ''' for example "20".
        ''' </summary>
        Private durationField As String

        ''' <summary>
        ''' The constructor sets forwardToVoiceMailField to False explicitly, matching the
        ''' DefaultValue on the property so that a new object omits the element.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.forwardToVoiceMailField = False
        End Sub

        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute(False),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property forwardToVoiceMail() As Boolean
            Get
                Return Me.forwardToVoiceMailField
            End Get
            Set
                Me.forwardToVoiceMailField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("secondaryCallingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("secondaryCallingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destination() As String
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property duration() As String
            Get
                Return Me.durationField
            End Get
            Set
                Me.durationField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class XCallingSearchSpace

        ''' <summary>
        ''' Schema type Name, which does not allow spaces and must begin with a letter, underscore
        ''' or colon. The property itself does not check this.
        ''' </summary>
        Private nameField As String

        Private descriptionField As String

        Private clauseField As String

        ''' <summary>
        ''' Typed nonNegativeInteger in the schema but stored as a string, so callers supply decimal
        ''' digits.
        ''' </summary>
        Private dialPlanWizardGenIdField As String

        ''' <summary>
        ''' Written as a members wrapper with one member child per XCallingSearchSpaceMember, in
        ''' array order. Entries are not nullable, and a Nothing array omits the wrapper.
        ''' </summary>
        Private membersField() As XCallingSearchSpaceMember

        ''' <summary>
        ''' Nullable so it can hold no value at all. Combined with IsNullable True on the element, a
        ''' Nothing value is written as xsi:nil, but only when partitionUsageSpecified is True.
        ''' </summary>
        Private partitionUsageField As System.Nullable(Of XPartitionUsage)

        ''' <summary>
        ''' Drives the serializer's Specified pattern for partitionUsage. When False, the element is
        ''' omitted whatever partitionUsage holds. When True and partitionUsage is Nothing, an
        ''' xsi:nil element is written. When True and a value is set, that value is written. On
        ''' reading, the serializer sets this True if the element was present.
        ''' </summary>
        Private partitionUsageFieldSpecified As Boolean

        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property clause() As String
            Get
                Return Me.clauseField
            End Get
            Set
                Me.clauseField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property dialPlanWizardGenId() As String
            Get
                Return Me.dialPlanWizardGenIdField
            End Get
            Set
                Me.dialPlanWizardGenIdField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property members() As XCallingSearchSpaceMember()
            Get
                Return Me.membersField
            End Get
            Set
                Me.membersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property partitionUsage() As System.Nullable(Of XPartitionUsage)
            Get
                Return Me.partitionUsageField
            End Get
            Set
                ' Setting partitionUsage does not touch partitionUsageSpecified. Callers must also
                ' set partitionUsageSpecified to True, or the value is silently left out of the
                ' XML.
                Me.partitionUsageField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property partitionUsageSpecified() As Boolean
            Get
                Return Me.partitionUsageFieldSpecified
            End Get
            Set
                Me.partitionUsageFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                ' uuid is an XML attribute on the search space element, kept apart from the uuid
                ' attributes of its members.
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class

End Namespace
