' Defines plain data classes that XmlSerializer maps to and from XML elements in the AXL
' namespace: pilot points, process configuration and nodes, per-node service trace settings,
' presence groups, product info, PRI gateway settings, pilot users, device profiles and recording
' profiles. Each class is a set of backing fields behind get/set properties whose attributes
' decide the XML shape: element or attribute, element name, schema data type, nullability and
' whether the value is written at all. Several properties typed Object carry a choice between a
' plain name string and a full object, and the runtime type picks the element name. The classes
' hold no logic and do no validation; the serializer walks the properties in declaration order, so
' that order is also the order of the child elements.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Describes a pilot point as an XML type in the AXL namespace. Serializable allows runtime
    ''' serialization, DebuggerStepThrough makes the debugger step over the trivial accessors, and
    ''' DesignerCategory("code") keeps the designer in code view. Every child element uses Form
    ''' Unqualified, so children carry no namespace even though the type itself is namespaced.
    ''' XmlSerializer emits the children in the order the properties are declared (name, device
    ''' pool, partition, calling search space, pilotNumber, useFirstAvailable, location), so moving
    ''' a property changes the element order on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPilotPoint
        
        Private nameField As String
        
        ''' <summary>
        ''' Backing store for the device pool choice. It holds either a String or an XDevicePool,
        ''' never both, and the type of what is stored decides which element name is written.
        ''' </summary>
        Private itemField As Object
        
        Private item1Field As Object
        
        Private item2Field As Object
        
        Private pilotNumberField As String
        
        Private useFirstAvailableField As Boolean
        
        Private item3Field As Object
        
        ''' <summary>
        ''' DataType "Name" maps the string to the schema type xs:Name rather than plain xs:string.
        ''' A Nothing value causes the element to be left out.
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
        
        ''' <summary>
        ''' Choice property. Setting a String writes a devicePoolName element; setting an
        ''' XDevicePool writes a nested devicePool element. On read, the serializer creates a String
        ''' or an XDevicePool depending on which element name appears, so callers must test the
        ''' runtime type (TypeOf ... Is) before casting. Assigning any other type makes Serialize
        ''' throw InvalidOperationException, and Nothing leaves both elements out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("devicePoolName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("devicePool", GetType(XDevicePool), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same choice pattern as Item: an XRoutePartition writes routePartition and a String
        ''' writes routePartitionName. Note that the element attributes are listed object-first here
        ''' but string-first in Item; the order of the attributes does not affect which name is
        ''' chosen, because the runtime type alone selects it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice between callingSearchSpaceName (a String) and callingSearchSpace (an
        ''' XCallingSearchSpace). DataType "Name" is attached only to the string branch, so only the
        ''' name form is typed as xs:Name; the object branch is written as a nested element with its
        ''' own members.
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
        ''' Plain string element with no data type constraint, so whatever text is assigned,
        ''' including an empty string, is written unchanged; only Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pilotNumber() As String
            Get
                Return Me.pilotNumberField
            End Get
            Set
                Me.pilotNumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean with no matching Specified flag and no DefaultValue, so it is written on every
        ''' serialization: a new instance sends useFirstAvailable as false rather than leaving it
        ''' out. When the element is missing on read, the property keeps its default of False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useFirstAvailable() As Boolean
            Get
                Return Me.useFirstAvailableField
            End Get
            Set
                Me.useFirstAvailableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice between locationName (a String) and location (an XLocation), handled like the
        ''' other Item properties; it is the last child element because it is declared last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("locationName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("location", GetType(XLocation), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item3() As Object
            Get
                Return Me.item3Field
            End Get
            Set
                Me.item3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline (anonymous) XML type that extends XPilotPoint with a uuid attribute. AnonymousType
    ''' means it is not emitted as a named schema type; it describes the content of an enclosing
    ''' element. Because it inherits XPilotPoint, the serializer writes all the base child elements
    ''' first, and the uuid lands on the start tag of the same element, for example a tag carrying
    ''' uuid="..." and then name, devicePoolName and so on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XPilotHuntGroupPilotPoint
        Inherits XPilotPoint
        
        Private uuidField As String
        
        ''' <summary>
        ''' XmlAttribute puts uuid on the element's start tag rather than as a child element. A
        ''' Nothing value leaves the attribute off, which the serializer does for null
        ''' reference-type attributes.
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
    ''' Process configuration entry in the AXL namespace. Its children appear in declaration order:
    ''' the process node choice, then name, service, value, valueType, primaryData; the uuid goes on
    ''' the start tag as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XProcessConfig
        
        Private itemField As Object
        
        Private nameField As String
        
        Private serviceField As String
        
        Private valueField As String
        
        Private valueTypeField As String
        
        Private primaryDataField As Boolean
        
        Private uuidField As String
        
        ''' <summary>
        ''' Choice between processNodeName (a String) and processNode (an XProcessNode). Storing an
        ''' XProcessNode nests that object's name, description and mac elements along with its own
        ''' uuid attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNode", GetType(XProcessNode), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable changes how Nothing is written: instead of dropping the element, the
        ''' serializer writes value as an empty element marked xsi:nil="true". So Nothing and an
        ''' empty string are distinct on the wire, and a nil element read back sets the property to
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside the setter, value names the implicit setter parameter, which shadows the
                ' property of the same name, so this line stores the incoming text and does not
                ' call the property again.
                Me.valueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valueType() As String
            Get
                Return Me.valueTypeField
            End Get
            Set
                Me.valueTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, as false when never set, because there is no Specified companion to
        ''' suppress it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property primaryData() As Boolean
            Get
                Return Me.primaryDataField
            End Get
            Set
                Me.primaryDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identifier carried as an attribute; Nothing omits it, and the serializer does not check
        ''' its text format.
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
    ''' Process node description with name, description and mac as child elements and uuid as an
    ''' attribute. It is the object form of the processNode choice used by XProcessConfig and
    ''' XProcessNodeService.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XProcessNode
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private macField As String
        
        Private uuidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        ''' Stored and written exactly as given; no format or length check is done on the text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mac() As String
            Get
                Return Me.macField
            End Get
            Set
                Me.macField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the processNode start tag when the node is written in its object form;
        ''' Nothing leaves it off.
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
    ''' Trace settings for one service on a process node. The serializer emits the node choice
    ''' first, then the service, trace file and limits, then the seven Boolean flags interleaved
    ''' with serverName, and uuid as an attribute. Every Boolean here lacks a Specified flag, so all
    ''' seven are always written, as false when never set, and an update built from a new instance
    ''' sends them all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XProcessNodeService
        
        Private itemField As Object
        
        Private serviceField As String
        
        Private fileNameField As String
        
        Private traceLevelField As String
        
        Private userCategoriesField As String
        
        Private enableField As Boolean
        
        Private numFilesField As String
        
        Private numLinesField As String
        
        Private numMinutesField As String
        
        Private includeNonDeviceTracesField As Boolean
        
        Private useXMLField As Boolean
        
        Private serverNameField As String
        
        Private deviceNameMonitorFlagField As Boolean
        
        Private deviceTypeMonitorFlagField As Boolean
        
        Private fileTraceFlagField As Boolean
        
        Private outputDebugStringFlagField As Boolean
        
        Private uuidField As String
        
        ''' <summary>
        ''' Chooses between processNodeName (a String) and processNode (an XProcessNode) by the
        ''' runtime type of the stored value, exactly as in XProcessConfig.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNode", GetType(XProcessNode), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fileName() As String
            Get
                Return Me.fileNameField
            End Get
            Set
                Me.fileNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed xs:nonNegativeInteger in the schema but held as a String, so the caller supplies
        ''' digit text such as "3" and the serializer writes it through unchanged. The setter
        ''' accepts any text, including "-1" or "abc"; nothing on this side rejects it before
        ''' sending.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property traceLevel() As String
            Get
                Return Me.traceLevelField
            End Get
            Set
                Me.traceLevelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Another nonNegativeInteger carried as text; because it is a String rather than a number,
        ''' callers must format and parse it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property userCategories() As String
            Get
                Return Me.userCategoriesField
            End Get
            Set
                Me.userCategoriesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written; a false here is sent explicitly rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property enable() As Boolean
            Get
                Return Me.enableField
            End Get
            Set
                Me.enableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text for xs:nonNegativeInteger; numLines and numMinutes below follow the same
        ''' pattern, so none of the three is range-checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property numFiles() As String
            Get
                Return Me.numFilesField
            End Get
            Set
                Me.numFilesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property numLines() As String
            Get
                Return Me.numLinesField
            End Get
            Set
                Me.numLinesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property numMinutes() As String
            Get
                Return Me.numMinutesField
            End Get
            Set
                Me.numMinutesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property includeNonDeviceTraces() As Boolean
            Get
                Return Me.includeNonDeviceTracesField
            End Get
            Set
                Me.includeNonDeviceTracesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always emitted, like every Boolean in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useXML() As Boolean
            Get
                Return Me.useXMLField
            End Get
            Set
                Me.useXMLField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string element; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property serverName() As String
            Get
                Return Me.serverNameField
            End Get
            Set
                Me.serverNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This flag and the next three are plain Boolean elements with no Specified companions, so
        ''' each one goes out on every serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property deviceNameMonitorFlag() As Boolean
            Get
                Return Me.deviceNameMonitorFlagField
            End Get
            Set
                Me.deviceNameMonitorFlagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property deviceTypeMonitorFlag() As Boolean
            Get
                Return Me.deviceTypeMonitorFlagField
            End Get
            Set
                Me.deviceTypeMonitorFlagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fileTraceFlag() As Boolean
            Get
                Return Me.fileTraceFlagField
            End Get
            Set
                Me.fileTraceFlagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property outputDebugStringFlag() As Boolean
            Get
                Return Me.outputDebugStringFlagField
            End Get
            Set
                Me.outputDebugStringFlagField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identifier written as an attribute on the start tag; Nothing omits it.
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
    ''' Presence group with name, description and matrix as string elements and an optional
    ''' isStandard flag whose presence is controlled by isStandardSpecified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPresenceGroup
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private matrixField As String
        
        Private isStandardField As Boolean
        
        Private isStandardFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property matrix() As String
            Get
                Return Me.matrixField
            End Get
            Set
                Me.matrixField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only while isStandardSpecified is True; otherwise the element is omitted,
        ''' whatever this property holds. Example: setting isStandard = True alone sends nothing for
        ''' it; it takes isStandard = True plus isStandardSpecified = True to send isStandard as
        ''' true. On read, the serializer sets isStandardSpecified to True when the element is
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isStandard() As Boolean
            Get
                Return Me.isStandardField
            End Get
            Set
                Me.isStandardField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; the serializer treats a Boolean
        ''' property named after another member plus "Specified" as that member's presence switch.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isStandardSpecified() As Boolean
            Get
                Return Me.isStandardFieldSpecified
            End Get
            Set
                Me.isStandardFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Product information in which model, maxPorts and showInDropDown are child elements, while
    ''' name is written as an attribute on the start tag despite being declared last.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XProductInfo
        
        Private modelField As String
        
        Private maxPortsField As String
        
        Private showInDropDownField As Boolean
        
        Private showInDropDownFieldSpecified As Boolean
        
        Private nameField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' xs:nonNegativeInteger stored as text; the caller must format it, and any text is passed
        ''' through.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property maxPorts() As String
            Get
                Return Me.maxPortsField
            End Get
            Set
                Me.maxPortsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted only when showInDropDownSpecified is True, so a bare True assigned here is not
        ''' sent on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property showInDropDown() As Boolean
            Get
                Return Me.showInDropDownField
            End Get
            Set
                Me.showInDropDownField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for showInDropDown, excluded from the XML by XmlIgnore; the serializer
        ''' sets it to True when it reads the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property showInDropDownSpecified() As Boolean
            Get
                Return Me.showInDropDownFieldSpecified
            End Get
            Set
                Me.showInDropDownFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute rather than element, so it appears on the start tag and is never nested among
        ''' the child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' PRI gateway settings layered on XDigitalGateway. The serializer writes the base class
    ''' members first and then these in declaration order. Most Booleans here have no Specified flag
    ''' and are therefore always sent, as false when never set; passingPrecedenceLevelThroughUUIE is
    ''' the only one that can be left out. Numeric schema types (nonNegativeInteger,
    ''' positiveInteger) are carried as Strings, so values pass through as text without range
    ''' checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPRIGateway
        Inherits XDigitalGateway
        
        ''' <summary>
        ''' Backing fields for the gateway settings. Each is read and written only through the
        ''' property of the same stem below, and none is initialized, so strings start as Nothing
        ''' (and are omitted) and Booleans start as False (and are still written).
        ''' </summary>
        Private acceptInboundRDNISField As Boolean
        
        Private calledPlanField As String
        
        Private calledPriField As String
        
        Private callerIDDNField As String
        
        Private callingPartySelectionField As String
        
        Private callingPlanField As String
        
        Private callingPriField As String
        
        Private chanIEField As String
        
        Private clockReferenceField As String
        
        Private csuParamField As String
        
        Private dChannelEnableField As Boolean
        
        Private directionField As Boolean
        
        Private displayIEField As Boolean
        
        Private encodeField As String
        
        Private fdlChannelField As String
        
        Private firstDelayField As String
        
        ''' <summary>
        ''' Holds an object rather than a bare value, because interfaceId carries both text content
        ''' and an optional present attribute; Nothing leaves the element out.
        ''' </summary>
        Private interfaceIdField As XPRIGatewayInterfaceId
        
        Private intraDelayField As String
        
        Private mcdnEnableField As Boolean
        
        Private numberIEField As Boolean
        
        Private numDigitsField As String
        
        Private passingPrecedenceLevelThroughUUIEField As Boolean
        
        Private passingPrecedenceLevelThroughUUIEFieldSpecified As Boolean
        
        Private prefixField As String
        
        Private callingLinePresentationBitField As String
        
        Private connectedLinePresentationBitField As String
        
        Private connectedPBXField As String
        
        Private priProtocolField As String
        
        Private securityAccessLevelField As String
        
        Private sendCallingNameInFacilityIEField As Boolean
        
        Private sendEXLeadingCharInDispIEField As Boolean
        
        Private sendRestartField As Boolean
        
        Private setupNonISDNPIField As Boolean
        
        Private sigDigitsField As Boolean
        
        Private spanField As String
        
        Private statusPollField As Boolean
        
        Private stripCountOutField As String
        
        Private trunkPadRxField As String
        
        Private trunkPadTxField As String
        
        Private trunkLevelField As String
        
        Private yellowAlarmField As String
        
        Private zeroSuppressionField As String
        
        Private sMDIBasePortField As String
        
        Private protocolProfile91NameOnlyField As Boolean
        
        Private helpURLField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property acceptInboundRDNIS() As Boolean
            Get
                Return Me.acceptInboundRDNISField
            End Get
            Set
                Me.acceptInboundRDNISField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPlan() As String
            Get
                Return Me.calledPlanField
            End Get
            Set
                Me.calledPlanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPri() As String
            Get
                Return Me.calledPriField
            End Get
            Set
                Me.calledPriField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerIDDN() As String
            Get
                Return Me.callerIDDNField
            End Get
            Set
                Me.callerIDDNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartySelection() As String
            Get
                Return Me.callingPartySelectionField
            End Get
            Set
                Me.callingPartySelectionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPlan() As String
            Get
                Return Me.callingPlanField
            End Get
            Set
                Me.callingPlanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPri() As String
            Get
                Return Me.callingPriField
            End Get
            Set
                Me.callingPriField = value
            End Set
        End Property
        
        ''' <summary>
        ''' xs:nonNegativeInteger stored as text; firstDelay, intraDelay, numDigits,
        ''' securityAccessLevel, span and stripCountOut use the same String-for-integer mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property chanIE() As String
            Get
                Return Me.chanIEField
            End Get
            Set
                Me.chanIEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property clockReference() As String
            Get
                Return Me.clockReferenceField
            End Get
            Set
                Me.clockReferenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property csuParam() As String
            Get
                Return Me.csuParamField
            End Get
            Set
                Me.csuParamField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dChannelEnable() As Boolean
            Get
                Return Me.dChannelEnableField
            End Get
            Set
                Me.dChannelEnableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Boolean here, so the schema allows only true or false; like the other plain
        ''' Booleans it is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property direction() As Boolean
            Get
                Return Me.directionField
            End Get
            Set
                Me.directionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property displayIE() As Boolean
            Get
                Return Me.displayIEField
            End Get
            Set
                Me.displayIEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property encode() As String
            Get
                Return Me.encodeField
            End Get
            Set
                Me.encodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fdlChannel() As String
            Get
                Return Me.fdlChannelField
            End Get
            Set
                Me.fdlChannelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property firstDelay() As String
            Get
                Return Me.firstDelayField
            End Get
            Set
                Me.firstDelayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an interfaceId element whose text comes from XPRIGatewayInterfaceId.Value
        ''' and whose optional present attribute comes from that object, as in an interfaceId tag
        ''' with present="true" and text 0 inside.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property interfaceId() As XPRIGatewayInterfaceId
            Get
                Return Me.interfaceIdField
            End Get
            Set
                Me.interfaceIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property intraDelay() As String
            Get
                Return Me.intraDelayField
            End Get
            Set
                Me.intraDelayField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mcdnEnable() As Boolean
            Get
                Return Me.mcdnEnableField
            End Get
            Set
                Me.mcdnEnableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property numberIE() As Boolean
            Get
                Return Me.numberIEField
            End Get
            Set
                Me.numberIEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property numDigits() As String
            Get
                Return Me.numDigitsField
            End Get
            Set
                Me.numDigitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only while passingPrecedenceLevelThroughUUIESpecified is True; with the flag False
        ''' the element is omitted even if this holds True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property passingPrecedenceLevelThroughUUIE() As Boolean
            Get
                Return Me.passingPrecedenceLevelThroughUUIEField
            End Get
            Set
                Me.passingPrecedenceLevelThroughUUIEField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch hidden from the XML by XmlIgnore. It is the only Specified flag in this
        ''' class, so every other Boolean is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property passingPrecedenceLevelThroughUUIESpecified() As Boolean
            Get
                Return Me.passingPrecedenceLevelThroughUUIEFieldSpecified
            End Get
            Set
                Me.passingPrecedenceLevelThroughUUIEFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefix() As String
            Get
                Return Me.prefixField
            End Get
            Set
                Me.prefixField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingLinePresentationBit() As String
            Get
                Return Me.callingLinePresentationBitField
            End Get
            Set
                Me.callingLinePresentationBitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedLinePresentationBit() As String
            Get
                Return Me.connectedLinePresentationBitField
            End Get
            Set
                Me.connectedLinePresentationBitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedPBX() As String
            Get
                Return Me.connectedPBXField
            End Get
            Set
                Me.connectedPBXField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property priProtocol() As String
            Get
                Return Me.priProtocolField
            End Get
            Set
                Me.priProtocolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property securityAccessLevel() As String
            Get
                Return Me.securityAccessLevelField
            End Get
            Set
                Me.securityAccessLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sendCallingNameInFacilityIE() As Boolean
            Get
                Return Me.sendCallingNameInFacilityIEField
            End Get
            Set
                Me.sendCallingNameInFacilityIEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sendEXLeadingCharInDispIE() As Boolean
            Get
                Return Me.sendEXLeadingCharInDispIEField
            End Get
            Set
                Me.sendEXLeadingCharInDispIEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sendRestart() As Boolean
            Get
                Return Me.sendRestartField
            End Get
            Set
                Me.sendRestartField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property setupNonISDNPI() As Boolean
            Get
                Return Me.setupNonISDNPIField
            End Get
            Set
                Me.setupNonISDNPIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sigDigits() As Boolean
            Get
                Return Me.sigDigitsField
            End Get
            Set
                Me.sigDigitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Span number carried as nonNegativeInteger text; any string is accepted by the setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property span() As String
            Get
                Return Me.spanField
            End Get
            Set
                Me.spanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property statusPoll() As Boolean
            Get
                Return Me.statusPollField
            End Get
            Set
                Me.statusPollField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property stripCountOut() As String
            Get
                Return Me.stripCountOutField
            End Get
            Set
                Me.stripCountOutField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkPadRx() As String
            Get
                Return Me.trunkPadRxField
            End Get
            Set
                Me.trunkPadRxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkPadTx() As String
            Get
                Return Me.trunkPadTxField
            End Get
            Set
                Me.trunkPadTxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunkLevel() As String
            Get
                Return Me.trunkLevelField
            End Get
            Set
                Me.trunkLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property yellowAlarm() As String
            Get
                Return Me.yellowAlarmField
            End Get
            Set
                Me.yellowAlarmField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zeroSuppression() As String
            Get
                Return Me.zeroSuppressionField
            End Get
            Set
                Me.zeroSuppressionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed xs:positiveInteger, so the schema excludes "0", unlike the nonNegativeInteger
        ''' fields above; it is held as a String, and that rule is not enforced on this side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger")>  _
        Public Property sMDIBasePort() As String
            Get
                Return Me.sMDIBasePortField
            End Get
            Set
                Me.sMDIBasePortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property protocolProfile91NameOnly() As Boolean
            Get
                Return Me.protocolProfile91NameOnlyField
            End Get
            Set
                Me.protocolProfile91NameOnlyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType anyURI maps the string to xs:anyURI; it is stored as text and Nothing omits the
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
        Public Property helpURL() As String
            Get
                Return Me.helpURLField
            End Get
            Set
                Me.helpURLField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inline (anonymous) type for the interfaceId element: its Value becomes the element's text
    ''' and present becomes an optional attribute. Example: with Value = "2", present = True and
    ''' presentSpecified = True, the serializer writes an interfaceId element with present="true"
    ''' and text 2; with presentSpecified False, only the text 2 is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XPRIGatewayInterfaceId
        
        Private presentField As Boolean
        
        Private presentFieldSpecified As Boolean
        
        Private valueField As String
        
        ''' <summary>
        ''' Attribute on the interfaceId tag, written only when presentSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property present() As Boolean
            Get
                Return Me.presentField
            End Get
            Set
                Me.presentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Presence switch for the present attribute, excluded from the XML by XmlIgnore and set to
        ''' True on read when the attribute appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property presentSpecified() As Boolean
            Get
                Return Me.presentFieldSpecified
            End Get
            Set
                Me.presentFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlText makes this string the element's character content instead of a child element;
        ''' DataType nonNegativeInteger describes that content, but any text is stored. In the
        ''' setter, value is the implicit parameter, which shadows this property, so the assignment
        ''' stores the new text without recursion.
        ''' </summary>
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
    
    ''' <summary>
    ''' Pilot user credentials in the AXL namespace, with userId and password as elements and uuid
    ''' as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPilotUser
        
        Private userIdField As String
        
        Private passwordField As String
        
        Private uuidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property userId() As String
            Get
                Return Me.userIdField
            End Get
            Set
                Me.userIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable means a Nothing password is sent as an element marked xsi:nil="true" rather
        ''' than dropped, and a nil element on read sets it back to Nothing. The value is held and
        ''' serialized as plain text in memory and in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identifier written on the start tag; Nothing omits it.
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
    ''' Device profile extending XDevice: the base device members serialize first, then these
    ''' profile and login members in declaration order. allowHoteling is always written;
    ''' ignorePresentationIndicators is written only when True, because of its DefaultValue.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XProfile
        Inherits XDevice
        
        Private deviceProfileField As String
        
        Private loginUseridField As String
        
        Private loginTimeField As String
        
        Private loginDurationField As String
        
        Private allowHotelingField As Boolean
        
        Private defaultProfileIdField As String
        
        Private ignorePresentationIndicatorsField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property deviceProfile() As String
            Get
                Return Me.deviceProfileField
            End Get
            Set
                Me.deviceProfileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property loginUserid() As String
            Get
                Return Me.loginUseridField
            End Get
            Set
                Me.loginUseridField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Login time is carried as an untyped string, so no date or time parsing happens here;
        ''' callers must interpret the text themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property loginTime() As String
            Get
                Return Me.loginTimeField
            End Get
            Set
                Me.loginTimeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as xs:nonNegativeInteger text and passed through unchecked.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property allowHoteling() As Boolean
            Get
                Return Me.allowHotelingField
            End Get
            Set
                Me.allowHotelingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property defaultProfileId() As String
            Get
                Return Me.defaultProfileIdField
            End Get
            Set
                Me.defaultProfileIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(false) tells XmlSerializer to omit the element when the value equals false,
        ''' so it is written only when True. When the element is absent on read the field simply
        ''' stays False, so false and absent give the same property value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property ignorePresentationIndicators() As Boolean
            Get
                Return Me.ignorePresentationIndicatorsField
            End Get
            Set
                Me.ignorePresentationIndicatorsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Recording profile with a name, a calling search space choice that may be nil, and a recorder
    ''' destination string, written in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XRecordingProfile
        
        Private nameField As String
        
        Private itemField As Object
        
        Private recorderDestinationField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice between recordingCSS (an XCallingSearchSpace) and recordingCSSName (a String
        ''' typed xs:Name), picked by the stored value's runtime type. Both branches are nullable,
        ''' so an element marked xsi:nil is accepted, and reading one leaves Item as Nothing. Any
        ''' other runtime type makes serialization throw InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("recordingCSS", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlElementAttribute("recordingCSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name", IsNullable:=true)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string element with no format check; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property recorderDestination() As String
            Get
                Return Me.recorderDestinationField
            End Get
            Set
                Me.recorderDestinationField = value
            End Set
        End Property
    End Class
    
End Namespace
