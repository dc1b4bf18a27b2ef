' Data classes that the .NET XmlSerializer maps to and from elements in the AXL API namespace;
' each public property is backed by one private field and has no logic beyond get and set. Public
' properties become child elements, or XML attributes where marked. Members typed Object or String
' that can appear under several element names pick their name either from the runtime type of the
' value or from a companion choice enum. Optional value-type members pair with a Boolean
' xxxSpecified flag, which the serializer reads when writing and sets when reading. Classes nest
' one another: rule instances hold rules that may hold subrules, and soft key sets hold call
' states that hold soft keys.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Serializable allows runtime serialization of the private fields, and DebuggerStepThrough
    ''' makes the debugger step over these accessors. XmlType places the type in the AXL namespace,
    ''' while every element marked Unqualified below is written with no namespace of its own.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XRoutePartition
        
        ''' <summary>
        ''' Backs name; a Nothing value omits the element on write, because an XmlElement without
        ''' IsNullable skips null references rather than writing a nil marker.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger, but it is kept as String, so long digit strings
        ''' pass through without numeric overflow; nothing in this class checks that the text is
        ''' digits.
        ''' </summary>
        Private dialPlanWizardGenIdField As String
        
        ''' <summary>
        ''' Holds the text of either timeScheduleId or timeScheduleName. Both alternatives are
        ''' String, so the serializer cannot tell them apart by type, and itemElementNameField
        ''' decides which element name is written.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' The choice identifier for Item, an enum named by XmlChoiceIdentifier. Set it together
        ''' with Item before serializing; left unset, it keeps its zero default and that member
        ''' names the element. For example, Item "x" with the identifier set to the timeScheduleName
        ''' member writes &lt;timeScheduleName&gt;x&lt;/timeScheduleName&gt;.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType
        
        ''' <summary>
        ''' This value is written only when useOriginatingDeviceTimeZoneFieldSpecified is True, so
        ''' setting it to True alone sends nothing.
        ''' </summary>
        Private useOriginatingDeviceTimeZoneField As Boolean
        
        ''' <summary>
        ''' The serializer sets this to True when it reads the element, so after a read a False
        ''' value here with the flag False means the element was absent, not that the server sent
        ''' false.
        ''' </summary>
        Private useOriginatingDeviceTimeZoneFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain text element; no time zone format is checked here.
        ''' </summary>
        Private timeZoneField As String
        
        ''' <summary>
        ''' Nullable together with IsNullable:=true gives three states. If
        ''' partitionUsageFieldSpecified is False, the element is omitted. If it is True and the
        ''' value is Nothing, an element marked xsi:nil is written. If it is True and a value is
        ''' set, that enum value is written.
        ''' </summary>
        Private partitionUsageField As System.Nullable(Of XPartitionUsage)
        
        ''' <summary>
        ''' Controls whether partitionUsage is written at all; it is set to True on read when the
        ''' element, nil or not, is present.
        ''' </summary>
        Private partitionUsageFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as an attribute on the route partition element itself rather than as a child;
        ''' Nothing omits the attribute.
        ''' </summary>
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
        <System.Xml.Serialization.XmlElementAttribute("timeScheduleId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("timeScheduleName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                ' Assigning Item does not touch ItemElementName; callers keep the two in step.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType
            Get
                Return Me.itemElementNameField
            End Get
            Set
                ' During deserialization the serializer fills this from whichever of the two
                ' element names arrived, so it is the only way to learn whether Item holds an id
                ' or a name.
                Me.itemElementNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useOriginatingDeviceTimeZone() As Boolean
            Get
                Return Me.useOriginatingDeviceTimeZoneField
            End Get
            Set
                ' Setting the value leaves the Specified flag unchanged; the flag must be set
                ' separately for the value to be sent.
                Me.useOriginatingDeviceTimeZoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property useOriginatingDeviceTimeZoneSpecified() As Boolean
            Get
                Return Me.useOriginatingDeviceTimeZoneFieldSpecified
            End Get
            Set
                Me.useOriginatingDeviceTimeZoneFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property timeZone() As String
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property partitionUsage() As System.Nullable(Of XPartitionUsage)
            Get
                Return Me.partitionUsageField
            End Get
            Set
                ' Assigning a value here does not set partitionUsageSpecified, so without that
                ' flag even a non-null value is not serialized.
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
                ' Returns Nothing when the attribute was absent from the document that was read.
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XRule
        
        ''' <summary>
        ''' XRule carries one rule definition: name, description and author text, a typed rule body
        ''' in Item, an optional nullable flag, an optional nested subrule, and an enterprise
        ''' default name.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        Private authorField As String
        
        ''' <summary>
        ''' The runtime type selects one of nine element names. XURIRule writes uri, XStringRule
        ''' writes string, XScriptRule writes script, XIntegerRule writes integer, XListRule writes
        ''' list, XDateRule writes date, XFloatRule writes float, XDynamicListRule writes
        ''' dynamicList and XBooleanRule writes boolean. A value of any other type makes
        ''' serialization fail, and Nothing omits the body.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Sent only when nullableFieldSpecified is True; otherwise the element is omitted whatever
        ''' this holds.
        ''' </summary>
        Private nullableField As Boolean
        
        ''' <summary>
        ''' Set to True on read when a nullable element was present, which separates an explicit
        ''' false from an absent element.
        ''' </summary>
        Private nullableFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed as XRule itself, so rules nest to any depth and the serializer recurses into each
        ''' level. The chain has to end in Nothing, because a rule that leads back to itself would
        ''' never finish writing.
        ''' </summary>
        Private subruleField As XRule
        
        Private enterpriseDefaultNameField As String
        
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
        Public Property author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("uri", GetType(XURIRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("string", GetType(XStringRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("script", GetType(XScriptRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("integer", GetType(XIntegerRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("list", GetType(XListRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("date", GetType(XDateRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("float", GetType(XFloatRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("dynamicList", GetType(XDynamicListRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("boolean", GetType(XBooleanRule), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' Callers test the returned object with TypeOf to learn which of the nine rule
                ' bodies was read.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nullable() As Boolean
            Get
                Return Me.nullableField
            End Get
            Set
                Me.nullableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nullableSpecified() As Boolean
            Get
                Return Me.nullableFieldSpecified
            End Get
            Set
                Me.nullableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subrule() As XRule
            Get
                ' Returns Nothing when the rule has no nested subrule.
                Return Me.subruleField
            End Get
            Set
                Me.subruleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property enterpriseDefaultName() As String
            Get
                Return Me.enterpriseDefaultNameField
            End Get
            Set
                Me.enterpriseDefaultNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XRuleError
        
        ''' <summary>
        ''' XRuleError reports one broken rule: the rejected value, the rule's name, a numeric code
        ''' and a message, all kept as strings.
        ''' </summary>
        Private invalidValueField As String
        
        ''' <summary>
        ''' DataType Name restricts the text to an XML Name, but the property is a plain String and
        ''' this class does not enforce that restriction.
        ''' </summary>
        Private ruleBrokenField As String
        
        ''' <summary>
        ''' The schema type is integer, kept as String, so negative or very long codes survive as
        ''' received; parse the value before comparing codes numerically.
        ''' </summary>
        Private errorCodeField As String
        
        Private errorTextField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property invalidValue() As String
            Get
                Return Me.invalidValueField
            End Get
            Set
                Me.invalidValueField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property ruleBroken() As String
            Get
                Return Me.ruleBrokenField
            End Get
            Set
                Me.ruleBrokenField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer")>  _
        Public Property errorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorText() As String
            Get
                Return Me.errorTextField
            End Get
            Set
                Me.errorTextField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XRuleInstance
        
        ''' <summary>
        ''' XRuleInstance groups a named set of rules, with its own description and author, under a
        ''' rules wrapper element.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Here the author is typed as an XML Name, unlike the plain-text author in XRule.
        ''' </summary>
        Private authorField As String
        
        ''' <summary>
        ''' The array is written as &lt;rules&gt; containing one &lt;rule&gt; per entry. For
        ''' example, two XRule entries give
        ''' &lt;rules&gt;&lt;rule&gt;…&lt;/rule&gt;&lt;rule&gt;…&lt;/rule&gt;&lt;/rules&gt;. Nothing
        ''' omits the wrapper, and an empty array writes an empty &lt;rules/&gt;.
        ''' </summary>
        Private rulesField() As XRule
        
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property author() As String
            Get
                Return Me.authorField
            End Get
            Set
                Me.authorField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("rule", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property rules() As XRule()
            Get
                Return Me.rulesField
            End Get
            Set
                Me.rulesField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XScriptRule
        
        ''' <summary>
        ''' XScriptRule is one of the XRule body types and holds free comment text and the script
        ''' body as plain elements; this class neither parses nor runs the script.
        ''' </summary>
        Private commentField As String
        
        ''' <summary>
        ''' Held as raw text; any escaping needed for XML is applied by the serializer on write and
        ''' removed on read.
        ''' </summary>
        Private scriptField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property comment() As String
            Get
                Return Me.commentField
            End Get
            Set
                Me.commentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property script() As String
            Get
                Return Me.scriptField
            End Get
            Set
                Me.scriptField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XServerDevice
        Inherits XDevice
        
        ''' <summary>
        ''' XServerDevice adds one choice member to the members inherited from XDevice. Item12 is
        ''' processNodeName (a String typed as an XML Name), processNodeId (a String) or processNode
        ''' (an XProcessNode). Because two of the choices are String, the type alone cannot pick the
        ''' element name.
        ''' </summary>
        Private item12Field As Object
        
        ''' <summary>
        ''' The choice identifier for Item12. It names the element to write and must agree with the
        ''' value's type, so an XProcessNode pairs with the processNode member and a String with one
        ''' of the two text members.
        ''' </summary>
        Private item12ElementNameField As Item12ChoiceType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlElementAttribute("processNodeId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNode", GetType(XProcessNode), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("Item12ElementName")>  _
        Public Property Item12() As Object
            Get
                Return Me.item12Field
            End Get
            Set
                Me.item12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Item12ElementName() As Item12ChoiceType
            Get
                Return Me.item12ElementNameField
            End Get
            Set
                ' The serializer sets this on read from the element name found, so callers can
                ' tell a node name from a node id.
                Me.item12ElementNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XServiceDependency
        
        ''' <summary>
        ''' XServiceDependency describes one service: a URI-typed name, a list of the services it
        ''' depends on, help and warning text, and the service number as an attribute.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Written as &lt;dependencies&gt; containing one &lt;dependency&gt; per entry, each a
        ''' nonNegativeInteger kept as String. Nothing omits the wrapper, and an empty array writes
        ''' an empty wrapper.
        ''' </summary>
        Private dependenciesField() As String
        
        Private helpField As String
        
        Private warningField As String
        
        ''' <summary>
        ''' An XML attribute whose schema type is nonNegativeInteger, kept as String; Nothing omits
        ''' it.
        ''' </summary>
        Private serviceField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("dependency", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=false)>  _
        Public Property dependencies() As String()
            Get
                Return Me.dependenciesField
            End Get
            Set
                Me.dependenciesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property help() As String
            Get
                Return Me.helpField
            End Get
            Set
                Me.helpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property warning() As String
            Get
                Return Me.warningField
            End Get
            Set
                Me.warningField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>  _
        Public Property service() As String
            Get
                Return Me.serviceField
            End Get
            Set
                Me.serviceField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSIPRealm
        
        ''' <summary>
        ''' XSIPRealm carries three text elements: realm, user id and digest credentials. The class
        ''' applies no encoding or masking of its own to any of them.
        ''' </summary>
        Private realmField As String
        
        Private useridField As String
        
        ''' <summary>
        ''' Sent and received as plain element text, exactly as the property holds it.
        ''' </summary>
        Private digestCredentialsField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property realm() As String
            Get
                Return Me.realmField
            End Get
            Set
                Me.realmField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property userid() As String
            Get
                Return Me.useridField
            End Get
            Set
                Me.useridField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property digestCredentials() As String
            Get
                Return Me.digestCredentialsField
            End Get
            Set
                Me.digestCredentialsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSIPTrunk
        Inherits XDevice
        
        ''' <summary>
        ''' Because of DefaultValue(false), the serializer omits this element whenever the value is
        ''' False. An explicit false is therefore never written, and reading a document without the
        ''' element leaves the field at False.
        ''' </summary>
        Private unattendedPortField As Boolean
        
        ''' <summary>
        ''' Type-selected pair: a String writes subscribeCallingSearchSpaceName and an
        ''' XCallingSearchSpace writes subscribeCallingSearchSpace. No choice enum is needed because
        ''' the two alternatives differ in type; a value of any other type makes serialization fail.
        ''' </summary>
        Private item12Field As Object
        
        ''' <summary>
        ''' Same pattern for reroute: for example, the string "CSS-A" writes
        ''' &lt;rerouteCallingSearchSpaceName&gt;CSS-A&lt;/rerouteCallingSearchSpaceName&gt;, while
        ''' an XCallingSearchSpace object writes a nested rerouteCallingSearchSpace element.
        ''' </summary>
        Private item13Field As Object
        
        ''' <summary>
        ''' Refer search space, again chosen by the runtime type. The attributes list the object
        ''' form first, but selection still depends only on the type.
        ''' </summary>
        Private item14Field As Object
        
        ''' <summary>
        ''' Written only when mtpRequiredFieldSpecified is True.
        ''' </summary>
        Private mtpRequiredField As Boolean
        
        ''' <summary>
        ''' Set to True on read when mtpRequired was present, which distinguishes an absent element
        ''' from false.
        ''' </summary>
        Private mtpRequiredFieldSpecified As Boolean
        
        Private destinationaddressField As String
        
        ''' <summary>
        ''' DefaultValue(false) with no Specified flag, so False is never written, and True is sent
        ''' only by assigning it.
        ''' </summary>
        Private destAddrIsSRVField As Boolean
        
        ''' <summary>
        ''' The schema type is integer, kept as String, with DefaultValue "0". The exact text "0" is
        ''' omitted on write, while "5060" is written. "00" does not equal "0", so it would be
        ''' written. Reading a document that omits the element leaves Nothing, not "0".
        ''' </summary>
        Private destinationportField As String
        
        Private tkSipCodecField As String
        
        ''' <summary>
        ''' The element name comes from the property OutgoingTransportType, with a capital O, not
        ''' from this field, so renaming the property changes the XML.
        ''' </summary>
        Private outgoingTransportTypeField As String
        
        ''' <summary>
        ''' A nested element holding an enable attribute and numeric text; Nothing omits sigDigits
        ''' entirely.
        ''' </summary>
        Private sigDigitsField As XSIPTrunkSigDigits
        
        ''' <summary>
        ''' This and the following presentation, selection and caller fields are plain text elements
        ''' passed through exactly as given; none is validated here.
        ''' </summary>
        Private connectedNamePresentationField As String
        
        Private connectedPartyIdPresentationField As String
        
        Private callingPartySelectionField As String
        
        Private callingnameField As String
        
        Private callingLineIdPresentationField As String
        
        Private prefixDNField As String
        
        Private callerNameField As String
        
        Private callerIdDNField As String
        
        ''' <summary>
        ''' Written only when acceptInboundRDNISFieldSpecified is True.
        ''' </summary>
        Private acceptInboundRDNISField As Boolean
        
        Private acceptInboundRDNISFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written only when acceptOutboundRDNISFieldSpecified is True; its flag is independent of
        ''' the inbound one.
        ''' </summary>
        Private acceptOutboundRDNISField As Boolean
        
        Private acceptOutboundRDNISFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property unattendedPort() As Boolean
            Get
                Return Me.unattendedPortField
            End Get
            Set
                Me.unattendedPortField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("subscribeCallingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("subscribeCallingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item12() As Object
            Get
                Return Me.item12Field
            End Get
            Set
                Me.item12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("rerouteCallingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("rerouteCallingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item13() As Object
            Get
                Return Me.item13Field
            End Get
            Set
                Me.item13Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("referCallingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("referCallingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item14() As Object
            Get
                Return Me.item14Field
            End Get
            Set
                Me.item14Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mtpRequired() As Boolean
            Get
                Return Me.mtpRequiredField
            End Get
            Set
                Me.mtpRequiredField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mtpRequiredSpecified() As Boolean
            Get
                Return Me.mtpRequiredFieldSpecified
            End Get
            Set
                Me.mtpRequiredFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destinationaddress() As String
            Get
                Return Me.destinationaddressField
            End Get
            Set
                Me.destinationaddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property destAddrIsSRV() As Boolean
            Get
                Return Me.destAddrIsSRVField
            End Get
            Set
                Me.destAddrIsSRVField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.ComponentModel.DefaultValueAttribute("0"),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="integer")>  _
        Public Property destinationport() As String
            Get
                Return Me.destinationportField
            End Get
            Set
                Me.destinationportField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tkSipCodec() As String
            Get
                Return Me.tkSipCodecField
            End Get
            Set
                Me.tkSipCodecField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property OutgoingTransportType() As String
            Get
                Return Me.outgoingTransportTypeField
            End Get
            Set
                Me.outgoingTransportTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sigDigits() As XSIPTrunkSigDigits
            Get
                Return Me.sigDigitsField
            End Get
            Set
                Me.sigDigitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedNamePresentation() As String
            Get
                Return Me.connectedNamePresentationField
            End Get
            Set
                Me.connectedNamePresentationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedPartyIdPresentation() As String
            Get
                Return Me.connectedPartyIdPresentationField
            End Get
            Set
                Me.connectedPartyIdPresentationField = value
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
        Public Property callingname() As String
            Get
                Return Me.callingnameField
            End Get
            Set
                Me.callingnameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingLineIdPresentation() As String
            Get
                Return Me.callingLineIdPresentationField
            End Get
            Set
                Me.callingLineIdPresentationField = value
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
        Public Property callerName() As String
            Get
                Return Me.callerNameField
            End Get
            Set
                Me.callerNameField = value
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
        Public Property acceptInboundRDNIS() As Boolean
            Get
                Return Me.acceptInboundRDNISField
            End Get
            Set
                Me.acceptInboundRDNISField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property acceptInboundRDNISSpecified() As Boolean
            Get
                Return Me.acceptInboundRDNISFieldSpecified
            End Get
            Set
                Me.acceptInboundRDNISFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property acceptOutboundRDNIS() As Boolean
            Get
                Return Me.acceptOutboundRDNISField
            End Get
            Set
                Me.acceptOutboundRDNISField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property acceptOutboundRDNISSpecified() As Boolean
            Get
                Return Me.acceptOutboundRDNISFieldSpecified
            End Get
            Set
                Me.acceptOutboundRDNISFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSIPTrunkSigDigits
        
        ''' <summary>
        ''' AnonymousType means XSIPTrunkSigDigits exists only as the content of sigDigits. As a
        ''' Boolean with no Specified flag or default, enable is always written. For example, enable
        ''' True with Value "4" gives &lt;sigDigits enable="true"&gt;4&lt;/sigDigits&gt;.
        ''' </summary>
        Private enableField As Boolean
        
        ''' <summary>
        ''' Becomes the text content of the element rather than a child element. Its schema type is
        ''' nonNegativeInteger, kept as String.
        ''' </summary>
        Private valueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property enable() As Boolean
            Get
                Return Me.enableField
            End Get
            Set
                Me.enableField = value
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
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSoftKeySet
        
        ''' <summary>
        ''' XSoftKeySet names its template either by a String, written as softKeyTemplateName, or by
        ''' an XSoftkeyTemplate object, written as softKeyTemplate; the runtime type chooses.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Written as &lt;callStates&gt; with one &lt;callState&gt; per entry. Each entry carries
        ''' its own softKeys list, so the set forms a two-level tree.
        ''' </summary>
        Private callStatesField() As XSoftKeySetCallState
        
        ''' <summary>
        ''' An attribute on the soft key set element; Nothing omits it.
        ''' </summary>
        Private uuidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("softKeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("softKeyTemplate", GetType(XSoftkeyTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("callState", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property callStates() As XSoftKeySetCallState()
            Get
                Return Me.callStatesField
            End Get
            Set
                Me.callStatesField = value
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSoftKeySetCallState
        
        ''' <summary>
        ''' XSoftKeySetCallState pairs one call state with its soft keys. callStateName is a value
        ''' type with no Specified flag, so it is always written, and an unset field sends its zero
        ''' default.
        ''' </summary>
        Private callStateNameField As XCallState
        
        ''' <summary>
        ''' Written as &lt;softKeys&gt; with one &lt;softKey&gt; per entry. Nothing omits the
        ''' wrapper, and an empty array writes it empty.
        ''' </summary>
        Private softKeysField() As XSoftKeySetCallStateSoftKey
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callStateName() As XCallState
            Get
                Return Me.callStateNameField
            End Get
            Set
                Me.callStateNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("softKey", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property softKeys() As XSoftKeySetCallStateSoftKey()
            Get
                Return Me.softKeysField
            End Get
            Set
                Me.softKeysField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSoftKeySetCallStateSoftKey
        
        ''' <summary>
        ''' Position as a nonNegativeInteger kept as String; this class does not check that
        ''' positions are unique or ordered.
        ''' </summary>
        Private positionIdField As String
        
        Private softKeyNameField As XSoftkey
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property positionId() As String
            Get
                Return Me.positionIdField
            End Get
            Set
                Me.positionIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property softKeyName() As XSoftkey
            Get
                Return Me.softKeyNameField
            End Get
            Set
                Me.softKeyNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSoftkeyTemplate
        
        ''' <summary>
        ''' XSoftkeyTemplate describes one soft key template: name and description, an optional base
        ''' template, a nullable default flag, an application list and a uuid attribute.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' The base template, given either as a String (baseSoftkeyTemplateName) or as a nested
        ''' XSoftkeyTemplate (baseSoftkeyTemplate), chosen by type. The nested form can itself name
        ''' a base, so the chain must end in Nothing or a name.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Nullable(Of Boolean) with IsNullable:=true, used with isDefaultFieldSpecified. When the
        ''' flag is False, nothing is written; when it is True and the value is Nothing, the element
        ''' is written as nil; otherwise true or false is written.
        ''' </summary>
        Private isDefaultField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Set to True on read when isDefault was present, including when it was nil.
        ''' </summary>
        Private isDefaultFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written as &lt;applications&gt; with one &lt;application&gt; string per entry; Nothing
        ''' omits the wrapper.
        ''' </summary>
        Private applicationsField() As String
        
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
        <System.Xml.Serialization.XmlElementAttribute("baseSoftkeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("baseSoftkeyTemplate", GetType(XSoftkeyTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        Public Property isDefault() As System.Nullable(Of Boolean)
            Get
                Return Me.isDefaultField
            End Get
            Set
                Me.isDefaultField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isDefaultSpecified() As Boolean
            Get
                Return Me.isDefaultFieldSpecified
            End Get
            Set
                Me.isDefaultFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("application", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property applications() As String()
            Get
                Return Me.applicationsField
            End Get
            Set
                Me.applicationsField = value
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class XSpeeddial
        
        ''' <summary>
        ''' XSpeeddial holds one speed dial entry: the number to dial and its label as elements, and
        ''' its index as an attribute.
        ''' </summary>
        Private dirnField As String
        
        Private labelField As String
        
        ''' <summary>
        ''' The schema type is positiveInteger, kept as String and written as the index attribute,
        ''' for example index="1". The schema excludes 0, but this class does not check it.
        ''' </summary>
        Private indexField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dirn() As String
            Get
                Return Me.dirnField
            End Get
            Set
                Me.dirnField = value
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
    
End Namespace
