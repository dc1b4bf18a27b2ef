' Holds XML-serializable data classes with fields and pass-through properties only, so the
' attributes, not any code, decide how each object maps to elements of the schema namespace set on
' its type. XMGCP links to the deepest chain: its units property holds XMGCPUnits, whose unit
' array holds XMGCPUnit objects. Each unit has an XMGCPSubunits whose subunit array holds
' XMGCPSubunit objects, and each subunit has an XMGCPEndpoints listing device names or endpoint
' objects. The other classes cover MOH servers and audio sources, mobility numbers, model info,
' call park and pickup groups. Element names, choice elements, omitted defaults and Specified
' flags all come from the attributes, so editing them changes the wire format that XmlSerializer
' reads and writes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMGCP

        ''' <summary>
        ''' Each string field here becomes an unqualified child element; when it is Nothing the
        ''' serializer writes no element at all, so an unset value and an absent element read back
        ''' the same way.
        ''' </summary>
        Private domainNameField As String

        Private descriptionField As String

        Private productField As String

        Private modelField As String

        ''' <summary>
        ''' Holds either a String or an XCallManagerGroup; the attributes on Item turn the runtime
        ''' type of this value into an element name.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' Root of the unit, subunit and endpoint hierarchy for this object; leaving it Nothing
        ''' drops that whole subtree from the output.
        ''' </summary>
        Private unitsField As XMGCPUnits

        Private scratchField As String

        Private vendorConfigField As XVendorConfig

        Private versionStampField As String

        Private loadInformationField As XLoadInformation

        ''' <summary>
        ''' Backs an XML attribute rather than a child element; see the uuid property.
        ''' </summary>
        Private uuidField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property domainName() As String
            Get
                Return Me.domainNameField
            End Get
            Set(ByVal value As String)
                Me.domainNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property product() As String
            Get
                Return Me.productField
            End Get
            Set(ByVal value As String)
                Me.productField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property model() As String
            Get
                Return Me.modelField
            End Get
            Set(ByVal value As String)
                Me.modelField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer picks the element name from the runtime type: a String such as "G1" is
        ''' written as callManagerGroupName with text G1, and an XCallManagerGroup is written as a
        ''' callManagerGroup element with its own content. On reading, the element name decides
        ''' which type is created and stored here. Any other type assigned makes serialization
        ''' throw, and only one of the two elements can be carried because one field holds them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callManagerGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("callManagerGroup", GetType(XCallManagerGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a single units element whose children are the unit entries of XMGCPUnits;
        ''' replacing this object replaces everything written below it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property units() As XMGCPUnits
            Get
                Return Me.unitsField
            End Get
            Set(ByVal value As XMGCPUnits)
                Me.unitsField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property scratch() As String
            Get
                Return Me.scratchField
            End Get
            Set(ByVal value As String)
                Me.scratchField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property vendorConfig() As XVendorConfig
            Get
                Return Me.vendorConfigField
            End Get
            Set(ByVal value As XVendorConfig)
                Me.vendorConfigField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property versionStamp() As String
            Get
                Return Me.versionStampField
            End Get
            Set(ByVal value As String)
                Me.versionStampField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property loadInformation() As XLoadInformation
            Get
                Return Me.loadInformationField
            End Get
            Set(ByVal value As XLoadInformation)
                Me.loadInformationField = value
            End Set
        End Property

        ''' <summary>
        ''' Appears as a uuid attribute on the enclosing element and is skipped when Nothing; the
        ''' string passes through with no format check in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMGCPEndpoint
        Inherits XDevice

        ''' <summary>
        ''' Text field; the DefaultValue on its property governs when it is left out.
        ''' </summary>
        Private packetCaptureModeField As String

        Private packetCaptureDurationField As String

        ''' <summary>
        ''' With DefaultValue "None", XmlSerializer omits the element when the string equals "None"
        ''' exactly. A value of "None" and a value of Nothing both therefore produce no element,
        ''' while lowercase "none" differs and is written, because the comparison is an ordinary
        ''' case-sensitive string match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute("None")> _
        Public Property packetCaptureMode() As String
            Get
                Return Me.packetCaptureModeField
            End Get
            Set(ByVal value As String)
                Me.packetCaptureModeField = value
            End Set
        End Property

        ''' <summary>
        ''' The schema type is positiveInteger, but the value is kept as text, so no parsing or
        ''' range check happens in this property. The DefaultValue check compares strings, not
        ''' numbers: "60" is omitted, while "060" or "30" is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger"),  _
         System.ComponentModel.DefaultValueAttribute("60")> _
        Public Property packetCaptureDuration() As String
            Get
                Return Me.packetCaptureDurationField
            End Get
            Set(ByVal value As String)
                Me.packetCaptureDurationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMGCPEndpoints

        ''' <summary>
        ''' Mixed array in which each entry is a String or an XMGCPEndpointsEndpoint, kept in the
        ''' order given.
        ''' </summary>
        Private itemsField() As Object

        Private maxField As String

        ''' <summary>
        ''' Written as a flat run of sibling elements with no wrapper, each named by its entry's
        ''' type. For example, the array {"A", ep, "B"} yields deviceName A, then an endpoint
        ''' element for ep, then deviceName B, in that order. Reading maps each element name back to
        ''' its type and rebuilds the array in document order; entries of any other type make
        ''' serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("deviceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("endpoint", GetType(XMGCPEndpointsEndpoint), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value() As Object)
                Me.itemsField = value
            End Set
        End Property

        ''' <summary>
        ''' An attribute typed positiveInteger in the schema but held as text; nothing in this class
        ''' compares it with the length of Items.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
        Public Property max() As String
            Get
                Return Me.maxField
            End Get
            Set(ByVal value As String)
                Me.maxField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Partial Public Class XMGCPEndpointsEndpoint
        Inherits XGateway

        ''' <summary>
        ''' The class carries AnonymousType, so it stands for the inline type of the endpoint
        ''' element under XMGCPEndpoints rather than a named schema type. It extends XGateway with
        ''' only this index.
        ''' </summary>
        Private indexField As String

        ''' <summary>
        ''' Written as an attribute on the endpoint element and kept as text; nothing checks that it
        ''' matches the entry's position in the Items array or is unique among siblings.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")> _
        Public Property index() As String
            Get
                Return Me.indexField
            End Get
            Set(ByVal value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMGCPSubunit

        ''' <summary>
        ''' Product text for this subunit, independent of the product fields on XMGCPUnit and XMGCP.
        ''' </summary>
        Private productField As String

        ''' <summary>
        ''' Lowest link of the hierarchy, holding the device names and endpoints of this subunit;
        ''' Nothing writes no endpoints element.
        ''' </summary>
        Private endpointsField As XMGCPEndpoints

        Private indexField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property product() As String
            Get
                Return Me.productField
            End Get
            Set(ByVal value As String)
                Me.productField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property endpoints() As XMGCPEndpoints
            Get
                Return Me.endpointsField
            End Get
            Set(ByVal value As XMGCPEndpoints)
                Me.endpointsField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute typed nonNegativeInteger but held as text, so "0" or "3" passes through as
        ''' given; uniqueness among sibling subunits is not enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")> _
        Public Property index() As String
            Get
                Return Me.indexField
            End Get
            Set(ByVal value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMGCPSubunits

        ''' <summary>
        ''' Array for the subunit entries of one container; order in the array is the order written.
        ''' </summary>
        Private subunitField() As XMGCPSubunit

        Private indexField As String

        ''' <summary>
        ''' Uses XmlElementAttribute rather than XmlArrayAttribute, so each entry becomes a subunit
        ''' element directly inside the subunits element with no extra wrapper. Both a Nothing array
        ''' and an empty array write no subunit children, and reading back an element with no
        ''' children leaves this property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("subunit", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property subunit() As XMGCPSubunit()
            Get
                Return Me.subunitField
            End Get
            Set(ByVal value() As XMGCPSubunit)
                Me.subunitField = value
            End Set
        End Property

        ''' <summary>
        ''' An index on the subunits container itself, separate from the index each XMGCPSubunit
        ''' carries; it is kept as text.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")> _
        Public Property index() As String
            Get
                Return Me.indexField
            End Get
            Set(ByVal value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMGCPUnit

        ''' <summary>
        ''' Product text for this unit, written before its subunits.
        ''' </summary>
        Private productField As String

        ''' <summary>
        ''' Middle step of the chain: a unit reaches its subunits through this container, which in
        ''' turn holds the subunit array.
        ''' </summary>
        Private subunitsField As XMGCPSubunits

        Private indexField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property product() As String
            Get
                Return Me.productField
            End Get
            Set(ByVal value As String)
                Me.productField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property subunits() As XMGCPSubunits
            Get
                Return Me.subunitsField
            End Get
            Set(ByVal value As XMGCPSubunits)
                Me.subunitsField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute typed nonNegativeInteger, held as text with no check against the unit's
        ''' position in XMGCPUnits.unit.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")> _
        Public Property index() As String
            Get
                Return Me.indexField
            End Get
            Set(ByVal value As String)
                Me.indexField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMGCPUnits

        ''' <summary>
        ''' The unit entries owned by one XMGCP object through its units property.
        ''' </summary>
        Private unitField() As XMGCPUnit

        Private maxField As String

        ''' <summary>
        ''' Written as repeated unit elements directly under units, with no wrapper, for the same
        ''' reason as XMGCPSubunits.subunit.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("unit", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property unit() As XMGCPUnit()
            Get
                Return Me.unitField
            End Get
            Set(ByVal value() As XMGCPUnit)
                Me.unitField = value
            End Set
        End Property

        ''' <summary>
        ''' A positiveInteger attribute held as text; nothing here limits the unit array to that
        ''' count or fills it in from the array.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="positiveInteger")> _
        Public Property max() As String
            Get
                Return Me.maxField
            End Get
            Set(ByVal value As String)
                Me.maxField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMobileVoiceAccess

        Private patternField As String

        ''' <summary>
        ''' Holds a String or an XRoutePartition; see Item for how the type picks the element.
        ''' </summary>
        Private itemField As Object

        Private uuidField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pattern() As String
            Get
                Return Me.patternField
            End Get
            Set(ByVal value As String)
                Me.patternField = value
            End Set
        End Property

        ''' <summary>
        ''' A String is written as routePartitionName and an XRoutePartition as routePartition. The
        ''' DataType Name applies only to the string choice, and reading sets whichever type matches
        ''' the element found.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"), _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(AddMobilityReq))>  _
    Partial Public Class XMobility

        ''' <summary>
        ''' The class carries XmlInclude for AddMobilityReq, so an AddMobilityReq instance can sit
        ''' where an XMobility is declared and is written with an xsi:type attribute naming it. This
        ''' field is an element whose uuid attribute and text come from XMobilityHandoffNumber.
        ''' </summary>
        Private handoffNumberField As XMobilityHandoffNumber

        ''' <summary>
        ''' Partition choice that sits with the handoff number, as a String name or an
        ''' XRoutePartition object.
        ''' </summary>
        Private itemField As Object

        Private dTMFNumberField As XMobilityDTMFNumber

        ''' <summary>
        ''' A second choice slot with its own element names, DTMFPartitionName and DTMFPartition, so
        ''' it cannot share itemField.
        ''' </summary>
        Private item1Field As Object

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property handoffNumber() As XMobilityHandoffNumber
            Get
                Return Me.handoffNumberField
            End Get
            Set(ByVal value As XMobilityHandoffNumber)
                Me.handoffNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' A String becomes handoffPartitionName and an XRoutePartition becomes handoffPartition.
        ''' This choice is independent of Item1, so one property can hold a name while the other
        ''' holds an object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("handoffPartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("handoffPartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property DTMFNumber() As XMobilityDTMFNumber
            Get
                Return Me.dTMFNumberField
            End Get
            Set(ByVal value As XMobilityDTMFNumber)
                Me.dTMFNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as Item but with the DTMF element names: a String is written as
        ''' DTMFPartitionName and an XRoutePartition as DTMFPartition; other types make
        ''' serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DTMFPartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("DTMFPartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set(ByVal value As Object)
                Me.item1Field = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Partial Public Class XMobilityDTMFNumber

        ''' <summary>
        ''' Attribute of the DTMFNumber element, written only when not Nothing.
        ''' </summary>
        Private uuidField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlText makes this string the element's text content. With uuid "u" and Value "5", the
        ''' result is &lt;DTMFNumber uuid="u"&gt;5&lt;/DTMFNumber&gt;; the element name comes from
        ''' the XMobility property that refers to this object.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Partial Public Class XMobilityHandoffNumber

        ''' <summary>
        ''' Attribute of the handoffNumber element; the class is anonymous, so it only appears
        ''' inside XMobility.
        ''' </summary>
        Private uuidField As String

        Private valueField As String

        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as the text of the handoffNumber element beside the uuid attribute. A Nothing
        ''' value with a uuid set gives an element that has the attribute and no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()> _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XModelInfo

        ''' <summary>
        ''' Backs the property named class; the field name avoids the keyword.
        ''' </summary>
        Private classField As String

        Private defaultDTMFCapabilityField As String

        ''' <summary>
        ''' Feature strings, written inside a features wrapper; see the features property.
        ''' </summary>
        Private featuresField() As String

        ''' <summary>
        ''' Each Boolean field below is paired with a ...FieldSpecified flag, because a Boolean
        ''' cannot be Nothing and the flag is what marks it as present or absent.
        ''' </summary>
        Private hasFirmwardLoadField As Boolean

        Private hasFirmwardLoadFieldSpecified As Boolean

        Private hasPhoneTemplateField As Boolean

        Private hasPhoneTemplateFieldSpecified As Boolean

        Private numberOfButtonsField As String

        Private phoneTemplateIsUserModifiableField As Boolean

        Private phoneTemplateIsUserModifiableFieldSpecified As Boolean

        Private showInDeviceDefaultsField As Boolean

        Private showInDeviceDefaultsFieldSpecified As Boolean

        Private nameField As String

        ''' <summary>
        ''' The brackets escape the Visual Basic keyword Class, so the property and the element it
        ''' maps to can both be named class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [class]() As String
            Get
                Return Me.classField
            End Get
            Set(ByVal value As String)
                Me.classField = value
            End Set
        End Property

        ''' <summary>
        ''' Schema type nonNegativeInteger, but stored and written as the given text without
        ''' conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")> _
        Public Property defaultDTMFCapability() As String
            Get
                Return Me.defaultDTMFCapabilityField
            End Get
            Set(ByVal value As String)
                Me.defaultDTMFCapabilityField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes a features wrapper element with one feature child per entry, and
        ''' IsNullable False keeps Nothing entries from becoming nil elements. A Nothing array omits
        ''' the wrapper, while an empty array writes an empty features element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("feature", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property features() As String()
            Get
                Return Me.featuresField
            End Get
            Set(ByVal value() As String)
                Me.featuresField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when hasFirmwardLoadSpecified is True. For example, a value of True with
        ''' Specified left False writes nothing, and a document containing this element with false
        ''' reads back as False with Specified True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property hasFirmwardLoad() As Boolean
            Get
                Return Me.hasFirmwardLoadField
            End Get
            Set(ByVal value As Boolean)
                Me.hasFirmwardLoadField = value
            End Set
        End Property

        ''' <summary>
        ''' Never serialized itself. XmlSerializer pairs it with hasFirmwardLoad by the property
        ''' name plus Specified, so renaming either one silently breaks the pairing and changes
        ''' whether the element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property hasFirmwardLoadSpecified() As Boolean
            Get
                Return Me.hasFirmwardLoadFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.hasFirmwardLoadFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Gated by hasPhoneTemplateSpecified in the same way; setting only this value has no
        ''' effect on the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property hasPhoneTemplate() As Boolean
            Get
                Return Me.hasPhoneTemplateField
            End Get
            Set(ByVal value As Boolean)
                Me.hasPhoneTemplateField = value
            End Set
        End Property

        ''' <summary>
        ''' Flag read and set by the serializer for hasPhoneTemplate; callers must set it to True to
        ''' send the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property hasPhoneTemplateSpecified() As Boolean
            Get
                Return Me.hasPhoneTemplateFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.hasPhoneTemplateFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Button count kept as text under a nonNegativeInteger schema type; no numeric check
        ''' happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")> _
        Public Property numberOfButtons() As String
            Get
                Return Me.numberOfButtonsField
            End Get
            Set(ByVal value As String)
                Me.numberOfButtonsField = value
            End Set
        End Property

        ''' <summary>
        ''' Gated by phoneTemplateIsUserModifiableSpecified, so False and absent are told apart only
        ''' through that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property phoneTemplateIsUserModifiable() As Boolean
            Get
                Return Me.phoneTemplateIsUserModifiableField
            End Get
            Set(ByVal value As Boolean)
                Me.phoneTemplateIsUserModifiableField = value
            End Set
        End Property

        ''' <summary>
        ''' Pairing flag for phoneTemplateIsUserModifiable; it is set to True when the element is
        ''' found on reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property phoneTemplateIsUserModifiableSpecified() As Boolean
            Get
                Return Me.phoneTemplateIsUserModifiableFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.phoneTemplateIsUserModifiableFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Gated by showInDeviceDefaultsSpecified, the last of the four Boolean and flag pairs in
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property showInDeviceDefaults() As Boolean
            Get
                Return Me.showInDeviceDefaultsField
            End Get
            Set(ByVal value As Boolean)
                Me.showInDeviceDefaultsField = value
            End Set
        End Property

        ''' <summary>
        ''' Pairing flag for showInDeviceDefaults, ignored as XML and matched by name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property showInDeviceDefaultsSpecified() As Boolean
            Get
                Return Me.showInDeviceDefaultsFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.showInDeviceDefaultsFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute on the model element, not a child element; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMOHAudioSource

        ''' <summary>
        ''' Held as text under a nonNegativeInteger schema type, unlike
        ''' XMOHServerAudioSource.sourceId, which is a ULong.
        ''' </summary>
        Private sourceIdField As String

        Private nameField As String

        Private sourceFileField As String

        ''' <summary>
        ''' These Booleans have no Specified flag and no DefaultValue, so each is always written,
        ''' with False written as false.
        ''' </summary>
        Private multicastField As Boolean

        Private repeatField As Boolean

        Private uuidField As String

        ''' <summary>
        ''' Text identifier kept as given; no parsing into a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")> _
        Public Property sourceId() As String
            Get
                Return Me.sourceIdField
            End Get
            Set(ByVal value As String)
                Me.sourceIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Name text for the audio source; Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' File name text passed through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property sourceFile() As String
            Get
                Return Me.sourceFileField
            End Get
            Set(ByVal value As String)
                Me.sourceFileField = value
            End Set
        End Property

        ''' <summary>
        ''' Always present in the output because a Boolean without a Specified partner cannot be
        ''' left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property multicast() As Boolean
            Get
                Return Me.multicastField
            End Get
            Set(ByVal value As Boolean)
                Me.multicastField = value
            End Set
        End Property

        ''' <summary>
        ''' Always written, like multicast.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property repeat() As Boolean
            Get
                Return Me.repeatField
            End Get
            Set(ByVal value As Boolean)
                Me.repeatField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as the uuid attribute of the element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMOHServer

        Private mohServerNameField As String

        Private descriptionField As String

        ''' <summary>
        ''' The three item fields each hold either a name String or an object; the attributes on
        ''' Item, Item1 and Item2 choose the element names.
        ''' </summary>
        Private itemField As Object

        Private item1Field As Object

        Private item2Field As Object

        ''' <summary>
        ''' Both connection limits are ULong and start at 0 in a new instance, not at the values in
        ''' their DefaultValue attributes.
        ''' </summary>
        Private maxUnicastConnectionsField As ULong

        Private maxMulticastConnectionsField As ULong

        Private fixedAudioSourceDeviceField As String

        ''' <summary>
        ''' Starts as True through the constructor below, matching its DefaultValue.
        ''' </summary>
        Private runFlagField As Boolean

        Private isMultiCastEnabledField As Boolean

        ''' <summary>
        ''' Marks whether isMultiCastEnabled is written; it starts False.
        ''' </summary>
        Private isMultiCastEnabledFieldSpecified As Boolean

        Private baseMulticastIPaddressField As String

        Private baseMulticastPortField As ULong

        Private multicastIncrementOnIPField As Boolean

        ''' <summary>
        ''' Per-server audio source entries, written inside an audioSources wrapper.
        ''' </summary>
        Private audioSourcesField() As XMOHServerAudioSource

        Private uuidField As String

        ''' <summary>
        ''' Sets runFlag to True to match its DefaultValue(True), so a new instance omits runFlag
        ''' when written. Because XmlSerializer runs this constructor before filling fields, a
        ''' document without a runFlag element also reads back as True. The other defaulted fields
        ''' get no such assignment and start at 0, Nothing or False.
        ''' </summary>
        Public Sub New()
            Me.runFlagField = True
        End Sub

        ''' <summary>
        ''' DataType Name marks the schema type of this element; the string itself is passed through
        ''' by the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")> _
        Public Property mohServerName() As String
            Get
                Return Me.mohServerNameField
            End Get
            Set(ByVal value As String)
                Me.mohServerNameField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable True means Nothing is written as an empty description element with
        ''' xsi:nil="true" instead of being left out, and a nil element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        ''' <summary>
        ''' A String is written as processNodeName and an XProcessNode as processNode; the element
        ''' found on reading decides which type is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("processNode", GetType(XProcessNode), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' A String is written as devicePoolName and an XDevicePool as devicePool.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("devicePoolName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("devicePool", GetType(XDevicePool), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set(ByVal value As Object)
                Me.item1Field = value
            End Set
        End Property

        ''' <summary>
        ''' A String is written as locationName and an XLocation as location; unlike Item and Item1,
        ''' both choices here are marked nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("locationName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True), _
         System.Xml.Serialization.XmlElementAttribute("location", GetType(XLocation), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set(ByVal value As Object)
                Me.item2Field = value
            End Set
        End Property

        ''' <summary>
        ''' The element is omitted only when the value equals the DefaultValue of 250. Since the
        ''' field starts at 0, a new instance writes 0 unless this property is assigned, and 250
        ''' must be set explicitly to be left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(GetType(ULong), "250")> _
        Public Property maxUnicastConnections() As ULong
            Get
                Return Me.maxUnicastConnectionsField
            End Get
            Set(ByVal value As ULong)
                Me.maxUnicastConnectionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule with a DefaultValue of 30: 30 is omitted, while the starting value of 0 is
        ''' written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(GetType(ULong), "30")> _
        Public Property maxMulticastConnections() As ULong
            Get
                Return Me.maxMulticastConnectionsField
            End Get
            Set(ByVal value As ULong)
                Me.maxMulticastConnectionsField = value
            End Set
        End Property

        ''' <summary>
        ''' Nullable like description: Nothing is sent as an xsi:nil element rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property fixedAudioSourceDevice() As String
            Get
                Return Me.fixedAudioSourceDeviceField
            End Get
            Set(ByVal value As String)
                Me.fixedAudioSourceDeviceField = value
            End Set
        End Property

        ''' <summary>
        ''' With the constructor starting this at True and DefaultValue True, only False is ever
        ''' written as an element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(True)> _
        Public Property runFlag() As Boolean
            Get
                Return Me.runFlagField
            End Get
            Set(ByVal value As Boolean)
                Me.runFlagField = value
            End Set
        End Property

        ''' <summary>
        ''' Written only when isMultiCastEnabledSpecified is True; otherwise the value is not sent,
        ''' whatever it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property isMultiCastEnabled() As Boolean
            Get
                Return Me.isMultiCastEnabledField
            End Get
            Set(ByVal value As Boolean)
                Me.isMultiCastEnabledField = value
            End Set
        End Property

        ''' <summary>
        ''' Pairing flag matched to isMultiCastEnabled by name; reading sets it to True when the
        ''' element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property isMultiCastEnabledSpecified() As Boolean
            Get
                Return Me.isMultiCastEnabledFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isMultiCastEnabledFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Compared with its DefaultValue as a plain string, so only an exact match is omitted. The
        ''' field starts as Nothing and is not written until set, and the text is not parsed as an
        ''' address here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute("239.1.1.1")> _
        Public Property baseMulticastIPaddress() As String
            Get
                Return Me.baseMulticastIPaddressField
            End Get
            Set(ByVal value As String)
                Me.baseMulticastIPaddressField = value
            End Set
        End Property

        ''' <summary>
        ''' A ULong with a DefaultValue: that exact number is omitted, but the starting value of 0
        ''' is written unless the property is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(GetType(ULong), "16384")> _
        Public Property baseMulticastPort() As ULong
            Get
                Return Me.baseMulticastPortField
            End Get
            Set(ByVal value As ULong)
                Me.baseMulticastPortField = value
            End Set
        End Property

        ''' <summary>
        ''' Both the DefaultValue and the field start at False, so a new instance omits this element
        ''' and only True is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(False)> _
        Public Property multicastIncrementOnIP() As Boolean
            Get
                Return Me.multicastIncrementOnIPField
            End Get
            Set(ByVal value As Boolean)
                Me.multicastIncrementOnIPField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlArray writes an audioSources wrapper with one audioSource child per entry, and
        ''' Nothing entries are skipped because IsNullable is False. A Nothing array omits the
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("audioSource", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property audioSources() As XMOHServerAudioSource()
            Get
                Return Me.audioSourcesField
            End Get
            Set(ByVal value() As XMOHServerAudioSource)
                Me.audioSourcesField = value
            End Set
        End Property

        ''' <summary>
        ''' Attribute of the MOH server element; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Partial Public Class XMOHServerAudioSource

        ''' <summary>
        ''' A ULong with no DefaultValue, so it is always written, with 0 written when unset.
        ''' </summary>
        Private sourceIdField As ULong

        Private maxHopsField As ULong

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property sourceId() As ULong
            Get
                Return Me.sourceIdField
            End Get
            Set(ByVal value As ULong)
                Me.sourceIdField = value
            End Set
        End Property

        ''' <summary>
        ''' Omitted when it equals the DefaultValue 2; a new instance holds 0, so 0 is written
        ''' unless the property is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(GetType(ULong), "2")> _
        Public Property maxHops() As ULong
            Get
                Return Me.maxHopsField
            End Get
            Set(ByVal value As ULong)
                Me.maxHopsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XNPCallPark
        Inherits XNumPlan

        ''' <summary>
        ''' Holds the text of whichever element Item1ElementName selects.
        ''' </summary>
        Private item1Field As String

        ''' <summary>
        ''' Enum naming the element for item1Field; the serializer reads and writes this value
        ''' through the choice identifier.
        ''' </summary>
        Private item1ElementNameField As Item1ChoiceType1

        ''' <summary>
        ''' Both choices are Strings, so the runtime type cannot pick the element and
        ''' XmlChoiceIdentifier defers to Item1ElementName. For example, Item1 "X" with
        ''' Item1ElementName set to the member named callManagerId writes
        ''' &lt;callManagerId&gt;X&lt;/callManagerId&gt;. Reading sets both properties from the
        ''' element found.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callManagerName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("callManagerId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("Item1ElementName")> _
        Public Property Item1() As String
            Get
                Return Me.item1Field
            End Get
            Set(ByVal value As String)
                Me.item1Field = value
            End Set
        End Property

        ''' <summary>
        ''' Excluded from the XML itself but required by the choice on Item1, so it must be set
        ''' together with Item1. If it is left unset, it holds the enum's zero value, and that value
        ''' picks the element name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property Item1ElementName() As Item1ChoiceType1
            Get
                Return Me.item1ElementNameField
            End Get
            Set(ByVal value As Item1ChoiceType1)
                Me.item1ElementNameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XNPCallPickupGroup
        Inherits XNumPlan

        ''' <summary>
        ''' Pickup group name; the property marks its schema type as Name.
        ''' </summary>
        Private nameField As String

        Private membersField() As XPickupGroupMember

        ''' <summary>
        ''' Enum value compared with its DefaultValue when writing.
        ''' </summary>
        Private pickupNotificationField As XPickupNotification

        Private pickupNotificationTimerField As String

        Private callInfoForPickupNotificationField As XNPCallPickupGroupCallInfoForPickupNotification

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a members wrapper with one member child per XPickupGroupMember; Nothing
        ''' entries are skipped, and a Nothing array omits the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property members() As XPickupGroupMember()
            Get
                Return Me.membersField
            End Get
            Set(ByVal value() As XPickupGroupMember)
                Me.membersField = value
            End Set
        End Property

        ''' <summary>
        ''' The element is omitted when the value equals XPickupNotification.None, so that setting
        ''' is never sent explicitly. Any other member is written by its enum name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(XPickupNotification.None)> _
        Public Property pickupNotification() As XPickupNotification
            Get
                Return Me.pickupNotificationField
            End Get
            Set(ByVal value As XPickupNotification)
                Me.pickupNotificationField = value
            End Set
        End Property

        ''' <summary>
        ''' Text compared with the DefaultValue "6" as a string: "6" is omitted, while "06" or "10"
        ''' is written; no numeric parsing happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger"),  _
         System.ComponentModel.DefaultValueAttribute("6")> _
        Public Property pickupNotificationTimer() As String
            Get
                Return Me.pickupNotificationTimerField
            End Get
            Set(ByVal value As String)
                Me.pickupNotificationTimerField = value
            End Set
        End Property

        ''' <summary>
        ''' Nested anonymous element holding two Booleans; Nothing omits the element and its
        ''' children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property callInfoForPickupNotification() As XNPCallPickupGroupCallInfoForPickupNotification
            Get
                Return Me.callInfoForPickupNotificationField
            End Get
            Set(ByVal value As XNPCallPickupGroupCallInfoForPickupNotification)
                Me.callInfoForPickupNotificationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)>  _
    Partial Public Class XNPCallPickupGroupCallInfoForPickupNotification

        ''' <summary>
        ''' Neither Boolean here has a Specified flag or DefaultValue, so whenever the parent object
        ''' is present both are written, False included.
        ''' </summary>
        Private callingPartyInfoField As Boolean

        Private calledPartyInfoField As Boolean

        ''' <summary>
        ''' Always written inside callInfoForPickupNotification, as true or false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property callingPartyInfo() As Boolean
            Get
                Return Me.callingPartyInfoField
            End Get
            Set(ByVal value As Boolean)
                Me.callingPartyInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' Written after callingPartyInfo under the same rule, with no way to omit it while the
        ''' parent object exists.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property calledPartyInfo() As Boolean
            Get
                Return Me.calledPartyInfoField
            End Get
            Set(ByVal value As Boolean)
                Me.calledPartyInfoField = value
            End Set
        End Property
    End Class
End Namespace
