' Defines plain data classes that XmlSerializer turns into XML elements and reads back from them,
' in the namespace set by each XmlType attribute. Each property stores and returns a private field
' with no checks, so attributes decide all of the XML shape: element or attribute names, and which
' element name an Object-typed slot uses. They also decide when optional members are left out and
' which subclasses may appear through xsi:type. Optional value-type members pair with a Specified
' flag that must be True before they are written. Anonymous nested types exist only inside their
' parent's element, and parameters can nest recursively.
Option Strict Off
Option Explicit On


Namespace Cisco_AXL
    
    ''' <summary>
    ''' Holds one dial plan tag reference plus an optional uuid attribute. DebuggerStepThrough, used
    ''' on every class here, makes the debugger step over these one-line accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XDigitDiscardInstructionMember
        
        ''' <summary>
        ''' Backing store for Item; it holds whichever of the two allowed forms was assigned last,
        ''' so assigning a name replaces an object set earlier.
        ''' </summary>
        Private itemField As Object
        
        Private uuidField As String
        
        ''' <summary>
        ''' XmlSerializer picks the element name from the runtime type of the value: an XDialPlanTag
        ''' is written as dialPlanTag, a String as dialPlanTagName, and Nothing writes neither.
        ''' Reading works the other way round, so callers must test the type with TypeOf before
        ''' casting. Assigning any other type makes serialization throw an
        ''' InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dialPlanTag", GetType(XDialPlanTag), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("dialPlanTagName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the enclosing element rather than as a child element; when
        ''' Nothing, the attribute is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes a display instance by name, version, author and description, followed by an
    ''' ordered mix of parameter arrays and uses references kept in Items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XDisplayInstance
        
        Private nameField As String
        
        Private versionField As String
        
        Private authorField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Array whose entries may be of two types; the order of entries matches the order of their
        ''' elements in the XML.
        ''' </summary>
        Private itemsField() As Object
        
        ''' <summary>
        ''' Unqualified form, used on nearly every child element in these classes, puts the element
        ''' in no namespace, even though the type itself belongs to the namespace declared on the
        ''' class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set(ByVal value As String)
                Me.versionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property author() As String
            Get
                Return Me.authorField
            End Get
            Set(ByVal value As String)
                Me.authorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is mapped by its runtime type. An XDisplayInstanceParameter array becomes a
        ''' parameters element, and a String becomes a uses element typed anyURI. To add a uses
        ''' reference, enlarge the array and append a String. An entry of any other type makes
        ''' serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("parameters", GetType(XDisplayInstanceParameter()), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("uses", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="anyURI")>  _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value As Object())
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Describes one parameter: text fields, two optional tri-state flags, an index, and one choice
    ''' slot that can hold further parameters through paramGroup, which makes the structure
    ''' recursive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XDisplayInstanceParameter
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private moduleComponentNameField As String
        
        Private nonClusterWideJustificationField As String
        
        Private displayNameField As String
        
        Private onChangeShowMessageField As String
        
        Private unitField As String
        
        ''' <summary>
        ''' Nullable, so three states exist: True, False and Nothing. Together with
        ''' hiddenFieldSpecified it decides whether hidden is left out, written with a value, or
        ''' written as nil.
        ''' </summary>
        Private hiddenField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Not serialized itself. XmlSerializer reads it to decide whether to write hidden, and
        ''' sets it True when incoming XML contains hidden.
        ''' </summary>
        Private hiddenFieldSpecified As Boolean
        
        Private indexField As String
        
        Private readOnlyField As System.Nullable(Of Boolean)
        
        Private readOnlyFieldSpecified As Boolean
        
        Private itemField As Object
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property moduleComponentName() As String
            Get
                Return Me.moduleComponentNameField
            End Get
            Set(ByVal value As String)
                Me.moduleComponentNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nonClusterWideJustification() As String
            Get
                Return Me.nonClusterWideJustificationField
            End Get
            Set(ByVal value As String)
                Me.nonClusterWideJustificationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as XSD normalizedString, which by definition excludes carriage returns, line feeds
        ''' and tabs; the property stores whatever string is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="normalizedString")>  _
        Public Property displayName() As String
            Get
                Return Me.displayNameField
            End Get
            Set(ByVal value As String)
                Me.displayNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property onChangeShowMessage() As String
            Get
                Return Me.onChangeShowMessageField
            End Get
            Set(ByVal value As String)
                Me.onChangeShowMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property unit() As String
            Get
                Return Me.unitField
            End Get
            Set(ByVal value As String)
                Me.unitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing value come out as an empty hidden element carrying
        ''' xsi:nil="true" instead of being dropped. For example, hidden = Nothing with
        ''' hiddenSpecified = True gives the nil element, while hiddenSpecified = False leaves the
        ''' element out whatever the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property hidden() As System.Nullable(Of Boolean)
            Get
                Return Me.hiddenField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.hiddenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hiddenSpecified() As Boolean
            Get
                Return Me.hiddenFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.hiddenFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String holding an XSD nonNegativeInteger. Because of DefaultValue "0", the
        ''' serializer leaves the element out only when the value is exactly "0"; "00" or "1" are
        ''' written. When index is absent on reading, the property stays Nothing rather than "0".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger"),  _
         System.ComponentModel.DefaultValueAttribute("0")>  _
        Public Property index() As String
            Get
                Return Me.indexField
            End Get
            Set(ByVal value As String)
                Me.indexField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed because ReadOnly is a Visual Basic keyword; the XML element is still named
        ''' readOnly. It follows the same Nothing-to-nil and Specified rules as hidden.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property [readOnly]() As System.Nullable(Of Boolean)
            Get
                Return Me.readOnlyField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.readOnlyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property readOnlySpecified() As Boolean
            Get
                Return Me.readOnlyFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.readOnlyFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds one of three forms, chosen by runtime type. A String becomes label, an
        ''' XDisplayInstanceParameter array becomes paramGroup, and a String array becomes rules.
        ''' Through paramGroup a parameter can contain parameters of its own type to any depth, so
        ''' code that walks it has to recurse. Because String and String array are distinct types,
        ''' label and rules stay apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("label", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("paramGroup", GetType(XDisplayInstanceParameter()), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("rules", GetType(String()), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups the settings of a dynamic list rule: a table name, key and description field names, a
    ''' default key, a filter and the multikey flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XDynamicListRule
        
        Private defaultKeyField As String
        
        Private tableNameField As String
        
        ''' <summary>
        ''' Nested choice object; when Nothing, no keyFieldName element is written.
        ''' </summary>
        Private keyFieldNameField As XDynamicListRuleKeyFieldName
        
        Private descFieldNameField As String
        
        Private multikeyField As Boolean
        
        Private filterField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property defaultKey() As String
            Get
                Return Me.defaultKeyField
            End Get
            Set(ByVal value As String)
                Me.defaultKeyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as XSD Name, which cannot begin with a digit or contain spaces; the property does
        ''' not check this, and descFieldName below has the same typing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property tableName() As String
            Get
                Return Me.tableNameField
            End Get
            Set(ByVal value As String)
                Me.tableNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property keyFieldName() As XDynamicListRuleKeyFieldName
            Get
                Return Me.keyFieldNameField
            End Get
            Set(ByVal value As XDynamicListRuleKeyFieldName)
                Me.keyFieldNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property descFieldName() As String
            Get
                Return Me.descFieldNameField
            End Get
            Set(ByVal value As String)
                Me.descFieldNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Boolean has no Specified flag or default, so it is always written, false included,
        ''' as the schema's element multikey.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("multikey", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Multikey() As Boolean
            Get
                Return Me.multikeyField
            End Get
            Set(ByVal value As Boolean)
                Me.multikeyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property filter() As String
            Get
                Return Me.filterField
            End Get
            Set(ByVal value As String)
                Me.filterField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous type, so it has no schema type name of its own and appears only as the content of
    ''' keyFieldName in XDynamicListRule. It holds one field name plus a discriminator that says
    ''' which of two element names carries it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XDynamicListRuleKeyFieldName
        
        Private itemField As String
        
        ''' <summary>
        ''' Discriminator for Item: its value, not the String in Item, decides the element name.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType12
        
        ''' <summary>
        ''' Both allowed elements carry a String, so the runtime type cannot tell them apart, and
        ''' XmlChoiceIdentifier hands the choice to ItemElementName. For example, Item = "id" with
        ''' ItemElementName set to the integerFieldName member writes
        ''' &lt;integerFieldName&gt;id&lt;/integerFieldName&gt;. Reading sets both properties from
        ''' whichever element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("integerFieldName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlElementAttribute("stringFieldName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept out of the XML itself. If never set, it keeps the enum's default value, so setting
        ''' Item alone still writes an element under whatever name that default maps to; set the two
        ''' together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType12
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType12)
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wraps a single user id, written as a userId child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XEnduserMember
        
        Private userIdField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property userId() As String
            Get
                Return Me.userIdField
            End Get
            Set(ByVal value As String)
                Me.userIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a name, a code and an authorization level as child elements, with uuid carried as an
    ''' attribute on the enclosing element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XFACInfo
        
        Private nameField As String
        
        Private codeField As String
        
        Private authorizationLevelField As String
        
        Private uuidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set(ByVal value As String)
                Me.codeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String holding an XSD nonNegativeInteger such as "10"; it must be parsed before any
        ''' numeric comparison.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property authorizationLevel() As String
            Get
                Return Me.authorizationLevelField
            End Get
            Set(ByVal value As String)
                Me.authorizationLevelField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds optional default, min and max values as Single, each paired with a Specified flag. A
    ''' Single cannot be Nothing, so only the flags mark a value as absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XFloatRule
        
        Private defaultField As Single
        
        ''' <summary>
        ''' False on a new instance, so a fresh XFloatRule writes none of its three elements until
        ''' the flags are set.
        ''' </summary>
        Private defaultFieldSpecified As Boolean
        
        Private minField As Single
        
        Private minFieldSpecified As Boolean
        
        Private maxField As Single
        
        Private maxFieldSpecified As Boolean
        
        ''' <summary>
        ''' Bracketed because Default is a Visual Basic keyword; the element is named default.
        ''' Assigning 2.5 here is not enough: defaultSpecified must also be True, or the element is
        ''' dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [default]() As Single
            Get
                Return Me.defaultField
            End Get
            Set(ByVal value As Single)
                Me.defaultField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property defaultSpecified() As Boolean
            Get
                Return Me.defaultFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.defaultFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' min = 0 with minSpecified = True writes &lt;min&gt;0&lt;/min&gt;, while min = 5 with
        ''' minSpecified = False writes nothing. A zero bound and a missing bound therefore differ
        ''' only in the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property min() As Single
            Get
                Return Me.minField
            End Get
            Set(ByVal value As Single)
                Me.minField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property minSpecified() As Boolean
            Get
                Return Me.minFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.minFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as min, here with maxSpecified. After reading XML, maxSpecified shows
        ''' whether a max element was actually present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property max() As Single
            Get
                Return Me.maxField
            End Get
            Set(ByVal value As Single)
                Me.maxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property maxSpecified() As Boolean
            Get
                Return Me.maxFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.maxFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a gatekeeper's name, description, two nonNegativeInteger settings kept as strings, an
    ''' optional enable flag and a uuid attribute. XH323PhoneGatekeeperInfo can embed a full
    ''' instance of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XGatekeeper
        
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Stored as a String for an XSD nonNegativeInteger, like retryTimeoutField below; a
        ''' Nothing value leaves the element out.
        ''' </summary>
        Private rrqTimeToLiveField As String
        
        Private retryTimeoutField As String
        
        Private enableDeviceField As Boolean
        
        Private enableDeviceFieldSpecified As Boolean
        
        Private uuidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property rrqTimeToLive() As String
            Get
                Return Me.rrqTimeToLiveField
            End Get
            Set(ByVal value As String)
                Me.rrqTimeToLiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property retryTimeout() As String
            Get
                Return Me.retryTimeoutField
            End Get
            Set(ByVal value As String)
                Me.retryTimeoutField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when enableDeviceSpecified is True, so an explicit False and an omitted
        ''' value are distinct in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property enableDevice() As Boolean
            Get
                Return Me.enableDeviceField
            End Get
            Set(ByVal value As Boolean)
                Me.enableDeviceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property enableDeviceSpecified() As Boolean
            Get
                Return Me.enableDeviceFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.enableDeviceFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds two packet capture settings to what it inherits. The XmlInclude list names five gateway
    ''' types for the serializer, so a value of one of them, held where an XGateway is expected, is
    ''' written with xsi:type and read back as that type.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XBRIGateway))>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XPRIGateway))>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XDigitalGateway))>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XT1Gateway))>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XAnalogGateway))>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XGateway
        Inherits XDevice
        
        Private packetCaptureModeField As String
        
        Private packetCaptureDurationField As String
        
        ''' <summary>
        ''' With DefaultValue "None", the serializer skips the element when the value is exactly
        ''' "None", case included. Reading XML without the element leaves Nothing, not "None".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute("None")>  _
        Public Property packetCaptureMode() As String
            Get
                Return Me.packetCaptureModeField
            End Get
            Set(ByVal value As String)
                Me.packetCaptureModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String for an XSD positiveInteger, so "0" falls outside the schema type. Because of
        ''' DefaultValue "60", a value of "60" is left out and "61" is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger"),  _
         System.ComponentModel.DefaultValueAttribute("60")>  _
        Public Property packetCaptureDuration() As String
            Get
                Return Me.packetCaptureDurationField
            End Get
            Set(ByVal value As String)
                Me.packetCaptureDurationField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds H.323 signalling settings to what it inherits. XmlInclude lists three subclasses, so
    ''' phones, gateways and trunks can be written with xsi:type where an XH323Device is expected.
    ''' Most Boolean settings pair with a Specified flag, while unattendedPort relies on
    ''' DefaultValue instead.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Phone))>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Gateway))>  _
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Trunk))>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XH323Device
        Inherits XDevice
        
        ''' <summary>
        ''' Unlike XGateway's property of the same name, this one has no DefaultValue, so "None" is
        ''' written like any other string that is not Nothing.
        ''' </summary>
        Private packetCaptureModeField As String
        
        Private packetCaptureDurationField As String
        
        Private srtpAllowedField As System.Nullable(Of Boolean)
        
        Private unattendedPortField As Boolean
        
        Private waitForFarEndH245TerminalSetField As Boolean
        
        Private waitForFarEndH245TerminalSetFieldSpecified As Boolean
        
        Private mtpRequiredField As Boolean
        
        Private mtpRequiredFieldSpecified As Boolean
        
        Private callerIdDNField As String
        
        Private callingPartySelectionField As String
        
        Private callingLineIdPresentationField As String
        
        Private displayIEDeliveryField As Boolean
        
        Private displayIEDeliveryFieldSpecified As Boolean
        
        Private redirectOutboundNumberIEField As Boolean
        
        Private redirectOutboundNumberIEFieldSpecified As Boolean
        
        Private redirectInboundNumberIEField As Boolean
        
        Private redirectInboundNumberIEFieldSpecified As Boolean
        
        Private enableInboundFaststartField As Boolean
        
        Private enableInboundFaststartFieldSpecified As Boolean
        
        Private enableOutboundFaststartField As Boolean
        
        Private enableOutboundFaststartFieldSpecified As Boolean
        
        Private codecForOutboundFaststartField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property packetCaptureMode() As String
            Get
                Return Me.packetCaptureModeField
            End Get
            Set(ByVal value As String)
                Me.packetCaptureModeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes a Nothing value produce a nil element instead of leaving it out, and
        ''' DefaultValue "60" makes "60" itself disappear. The possible results are a nil element,
        ''' no element, or the number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger", IsNullable:=true),  _
         System.ComponentModel.DefaultValueAttribute("60")>  _
        Public Property packetCaptureDuration() As String
            Get
                Return Me.packetCaptureDurationField
            End Get
            Set(ByVal value As String)
                Me.packetCaptureDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing value is written as an element with xsi:nil="true" rather than left out, and
        ''' the DefaultValue of False lets a False value be left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property srtpAllowed() As System.Nullable(Of Boolean)
            Get
                Return Me.srtpAllowedField
            End Get
            Set(ByVal value As System.Nullable(Of Boolean))
                Me.srtpAllowedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Boolean with DefaultValue(False) and no Specified flag. False is never written and
        ''' True always is, so the XML never states False explicitly, and an absent element reads
        ''' back as False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property unattendedPort() As Boolean
            Get
                Return Me.unattendedPortField
            End Get
            Set(ByVal value As Boolean)
                Me.unattendedPortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when waitForFarEndH245TerminalSetSpecified is True. The same flag rule
        ''' applies below to mtpRequired, displayIEDelivery, both redirect IE flags and both
        ''' faststart flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property waitForFarEndH245TerminalSet() As Boolean
            Get
                Return Me.waitForFarEndH245TerminalSetField
            End Get
            Set(ByVal value As Boolean)
                Me.waitForFarEndH245TerminalSetField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization this flag is True only if the element was present, which is how
        ''' callers tell a received False from a missing value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property waitForFarEndH245TerminalSetSpecified() As Boolean
            Get
                Return Me.waitForFarEndH245TerminalSetFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.waitForFarEndH245TerminalSetFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mtpRequired() As Boolean
            Get
                Return Me.mtpRequiredField
            End Get
            Set(ByVal value As Boolean)
                Me.mtpRequiredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mtpRequiredSpecified() As Boolean
            Get
                Return Me.mtpRequiredFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.mtpRequiredFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain strings such as this one, callingPartySelection and callingLineIdPresentation are
        ''' left out when Nothing and otherwise written as given; no allowed values are enforced
        ''' here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callerIdDN() As String
            Get
                Return Me.callerIdDNField
            End Get
            Set(ByVal value As String)
                Me.callerIdDNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartySelection() As String
            Get
                Return Me.callingPartySelectionField
            End Get
            Set(ByVal value As String)
                Me.callingPartySelectionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingLineIdPresentation() As String
            Get
                Return Me.callingLineIdPresentationField
            End Get
            Set(ByVal value As String)
                Me.callingLineIdPresentationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property displayIEDelivery() As Boolean
            Get
                Return Me.displayIEDeliveryField
            End Get
            Set(ByVal value As Boolean)
                Me.displayIEDeliveryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property displayIEDeliverySpecified() As Boolean
            Get
                Return Me.displayIEDeliveryFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.displayIEDeliveryFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property redirectOutboundNumberIE() As Boolean
            Get
                Return Me.redirectOutboundNumberIEField
            End Get
            Set(ByVal value As Boolean)
                Me.redirectOutboundNumberIEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property redirectOutboundNumberIESpecified() As Boolean
            Get
                Return Me.redirectOutboundNumberIEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.redirectOutboundNumberIEFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property redirectInboundNumberIE() As Boolean
            Get
                Return Me.redirectInboundNumberIEField
            End Get
            Set(ByVal value As Boolean)
                Me.redirectInboundNumberIEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property redirectInboundNumberIESpecified() As Boolean
            Get
                Return Me.redirectInboundNumberIEFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.redirectInboundNumberIEFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property enableInboundFaststart() As Boolean
            Get
                Return Me.enableInboundFaststartField
            End Get
            Set(ByVal value As Boolean)
                Me.enableInboundFaststartField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property enableInboundFaststartSpecified() As Boolean
            Get
                Return Me.enableInboundFaststartFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.enableInboundFaststartFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property enableOutboundFaststart() As Boolean
            Get
                Return Me.enableOutboundFaststartField
            End Get
            Set(ByVal value As Boolean)
                Me.enableOutboundFaststartField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property enableOutboundFaststartSpecified() As Boolean
            Get
                Return Me.enableOutboundFaststartFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.enableOutboundFaststartFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written independently of enableOutboundFaststart; nothing here ties the two, so a codec
        ''' can be set while that flag stays unspecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codecForOutboundFaststart() As String
            Get
                Return Me.codecForOutboundFaststartField
            End Get
            Set(ByVal value As String)
                Me.codecForOutboundFaststartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends XH323Device with digit handling and numbering settings. Its XmlInclude of XH323Trunk
    ''' lets a trunk be written with xsi:type where an XH323Gateway is expected.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XH323Trunk))>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XH323Gateway
        Inherits XH323Device
        
        ''' <summary>
        ''' Nested object that mixes an attribute with text content; Nothing leaves out the whole
        ''' significantDigits element.
        ''' </summary>
        Private significantDigitsField As XH323GatewaySignificantDigits
        
        Private prefixDNField As String
        
        ''' <summary>
        ''' This string and the three that follow are passed through unchecked, and each element is
        ''' left out when Nothing.
        ''' </summary>
        Private calledPartyIENumberTypeField As String
        
        Private callingPartyIENumberTypeField As String
        
        Private calledNumberingPlanField As String
        
        Private callingNumberingPlanField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property significantDigits() As XH323GatewaySignificantDigits
            Get
                Return Me.significantDigitsField
            End Get
            Set(ByVal value As XH323GatewaySignificantDigits)
                Me.significantDigitsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefixDN() As String
            Get
                Return Me.prefixDNField
            End Get
            Set(ByVal value As String)
                Me.prefixDNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPartyIENumberType() As String
            Get
                Return Me.calledPartyIENumberTypeField
            End Get
            Set(ByVal value As String)
                Me.calledPartyIENumberTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyIENumberType() As String
            Get
                Return Me.callingPartyIENumberTypeField
            End Get
            Set(ByVal value As String)
                Me.callingPartyIENumberTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledNumberingPlan() As String
            Get
                Return Me.calledNumberingPlanField
            End Get
            Set(ByVal value As String)
                Me.calledNumberingPlanField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingNumberingPlan() As String
            Get
                Return Me.callingNumberingPlanField
            End Get
            Set(ByVal value As String)
                Me.callingNumberingPlanField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous type used only as the content of significantDigits. enable becomes an attribute
    ''' and Value becomes the element text, so enable = True with Value = "10" serializes as
    ''' &lt;significantDigits enable="true"&gt;10&lt;/significantDigits&gt;.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XH323GatewaySignificantDigits
        
        Private enableField As Boolean
        
        Private valueField As String
        
        ''' <summary>
        ''' Plain Boolean attribute with no Specified flag, so it is always written, as
        ''' enable="false" when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property enable() As Boolean
            Get
                Return Me.enableField
            End Get
            Set(ByVal value As Boolean)
                Me.enableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Text node typed nonNegativeInteger. A Nothing value yields the element with its enable
        ''' attribute and no text.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set(ByVal value As String)
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds phone data to XH323Device: an owner, a signalling port, a subscribe calling search
    ''' space choice, gatekeeper registration info and a list of lines.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XH323Phone
        Inherits XH323Device
        
        Private hlogStatusField As String
        
        ''' <summary>
        ''' Holds the subscribe calling search space in either of its two forms, as described on
        ''' Item12.
        ''' </summary>
        Private item12Field As Object
        
        Private ownerUserIdField As String
        
        Private signalingPortField As String
        
        Private gatekeeperInfoField As XH323PhoneGatekeeperInfo
        
        Private linesField() As XLine
        
        Private ignorePresentationIndicatorsField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hlogStatus() As String
            Get
                Return Me.hlogStatusField
            End Get
            Set(ByVal value As String)
                Me.hlogStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The runtime type chooses the element: an XCallingSearchSpace object becomes
        ''' subscribeCallingSearchSpace, and a String name becomes subscribeCallingSearchSpaceName.
        ''' Reading fills the slot with whichever form arrived, so test the type before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("subscribeCallingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("subscribeCallingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item12() As Object
            Get
                Return Me.item12Field
            End Get
            Set(ByVal value As Object)
                Me.item12Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable means a Nothing value is sent as &lt;ownerUserId xsi:nil="true"/&gt; rather
        ''' than dropped, so leaving it Nothing still puts the element in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property ownerUserId() As String
            Get
                Return Me.ownerUserIdField
            End Get
            Set(ByVal value As String)
                Me.ownerUserIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as a String typed XSD nonNegativeInteger; convert it before any numeric use.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property signalingPort() As String
            Get
                Return Me.signalingPortField
            End Get
            Set(ByVal value As String)
                Me.signalingPortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property gatekeeperInfo() As XH323PhoneGatekeeperInfo
            Get
                Return Me.gatekeeperInfoField
            End Get
            Set(ByVal value As XH323PhoneGatekeeperInfo)
                Me.gatekeeperInfoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray and XmlArrayItem wrap the entries, so two lines serialize as
        ''' &lt;lines&gt;&lt;line&gt;…&lt;/line&gt;&lt;line&gt;…&lt;/line&gt;&lt;/lines&gt;. A
        ''' Nothing array leaves out the lines element, while an empty array writes an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("line", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property lines() As XLine()
            Get
                Return Me.linesField
            End Get
            Set(ByVal value As XLine())
                Me.linesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DefaultValue(False) pattern as unattendedPort: only True is written, and an absent
        ''' element reads back as False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property ignorePresentationIndicators() As Boolean
            Get
                Return Me.ignorePresentationIndicatorsField
            End Get
            Set(ByVal value As Boolean)
                Me.ignorePresentationIndicatorsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous type forming the gatekeeperInfo content of XH323Phone: a gatekeeper reference plus
    ''' e164, technology prefix and zone strings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XH323PhoneGatekeeperInfo
        
        Private itemField As Object
        
        Private e164Field As String
        
        Private technologyPrefixField As String
        
        Private zoneField As String
        
        ''' <summary>
        ''' Either a full XGatekeeper, written as gatekeeper with its own children and uuid
        ''' attribute, or only a name String, written as gatekeeperName; the runtime type alone
        ''' decides which.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("gatekeeper", GetType(XGatekeeper), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("gatekeeperName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' e164, technologyPrefix and zone are independent strings, and each is left out when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property e164() As String
            Get
                Return Me.e164Field
            End Get
            Set(ByVal value As String)
                Me.e164Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property technologyPrefix() As String
            Get
                Return Me.technologyPrefixField
            End Get
            Set(ByVal value As String)
                Me.technologyPrefixField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zone() As String
            Get
                Return Me.zoneField
            End Get
            Set(ByVal value As String)
                Me.zoneField = value
            End Set
        End Property
    End Class
    
End Namespace
