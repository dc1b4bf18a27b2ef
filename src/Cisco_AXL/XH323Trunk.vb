' Holds plain data classes that XmlSerializer writes as AXL SOAP message elements and reads back
' from them, covering trunks, hunt lists, hunt list members, hunt forwarding and integer rules.
' Every property only stores and returns a private field, so all behaviour comes from the
' serialization attributes. Those attributes set the element names, choose which alternative
' element a choice property emits, decide when a value is left out, and make some values XML
' attributes. The caller builds nested objects such as gatekeeperInfo, remoteServerInfo and hunt
' list members and assigns them to the parent before serializing, and the serializer creates them
' when reading. Numeric schema values are held as text, so no class here parses or range-checks
' them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Extends XH323Gateway with trunk-only settings. XmlSerializer writes the inherited members
    ''' before the ones declared here. The XmlType attribute fixes the type's XML name and
    ''' namespace, so the type is the same wherever it is embedded. No constructor is declared, so
    ''' VB supplies the implicit public parameterless one that the serializer needs.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XH323Trunk
        Inherits XH323Gateway
        
        ''' <summary>
        ''' Free text. When it is Nothing, the tunneledProtocol element is left out of the message
        ''' rather than sent empty, while an empty string is written as an empty element.
        ''' </summary>
        Private tunneledProtocolField As String
        
        ''' <summary>
        ''' Because the property carries DefaultValue(false), the serializer writes this element
        ''' only when it is True. An explicit False therefore cannot be sent, and a message without
        ''' the element reads back as False, the Boolean default.
        ''' </summary>
        Private pathReplacementSupportField As Boolean
        
        ''' <summary>
        ''' Choice between two elements, decided by the runtime type of the value. Assigning an
        ''' XH323TrunkGatekeeperInfo emits gatekeeperInfo, and assigning an
        ''' XH323TrunkRemoteServerInfo emits remoteServerInfo. Reading fills the property with
        ''' whichever object arrived, so callers must test it with TypeOf before casting. Any other
        ''' type makes serialization throw InvalidOperationException, and Nothing omits both
        ''' elements.
        ''' </summary>
        Private item12Field As Object
        
        ''' <summary>
        ''' Value half of the Specified pair below. Setting it alone changes nothing on the wire.
        ''' </summary>
        Private ictPassingPrecedenceLevelThroughUUIEField As Boolean
        
        ''' <summary>
        ''' Decides whether ictPassingPrecedenceLevelThroughUUIE is written at all. The serializer
        ''' recognizes the Specified suffix, and XmlIgnore keeps this flag itself out of the XML.
        ''' Example: setting the value to True but leaving this False sends no element. Reading a
        ''' message that contains the element with false sets this to True and the value to False,
        ''' which lets code tell an explicit False from an absent one.
        ''' </summary>
        Private ictPassingPrecedenceLevelThroughUUIEFieldSpecified As Boolean
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger, but the value is stored as a String. Text such as
        ''' "3" is sent exactly as assigned, and this class does no digit or range check of its own.
        ''' </summary>
        Private ictSecurityAccessLevelField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tunneledProtocol() As String
            Get
                Return Me.tunneledProtocolField
            End Get
            Set
                Me.tunneledProtocolField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property pathReplacementSupport() As Boolean
            Get
                Return Me.pathReplacementSupportField
            End Get
            Set
                Me.pathReplacementSupportField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("gatekeeperInfo", GetType(XH323TrunkGatekeeperInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("remoteServerInfo", GetType(XH323TrunkRemoteServerInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item12() As Object
            Get
                Return Me.item12Field
            End Get
            Set
                Me.item12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ictPassingPrecedenceLevelThroughUUIE() As Boolean
            Get
                Return Me.ictPassingPrecedenceLevelThroughUUIEField
            End Get
            Set
                Me.ictPassingPrecedenceLevelThroughUUIEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ictPassingPrecedenceLevelThroughUUIESpecified() As Boolean
            Get
                Return Me.ictPassingPrecedenceLevelThroughUUIEFieldSpecified
            End Get
            Set
                Me.ictPassingPrecedenceLevelThroughUUIEFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property ictSecurityAccessLevel() As String
            Get
                Return Me.ictSecurityAccessLevelField
            End Get
            Set
                Me.ictSecurityAccessLevelField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XH323TrunkGatekeeperInfo
        
        ''' <summary>
        ''' Choice between a nested gatekeeper object, emitted as gatekeeper, and a plain name
        ''' string, emitted as gatekeeperName. The element chosen follows the runtime type, so
        ''' assign either an XGatekeeper or a String. Nothing omits both, and any other type fails
        ''' at serialization.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' If terminal, technologyPrefix or zone is left as Nothing, that element is omitted. An
        ''' empty string is written as an empty element instead.
        ''' </summary>
        Private terminalField As String
        
        Private technologyPrefixField As String
        
        Private zoneField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' XmlSerializer calls this parameterless constructor to create the object while
            ' reading a gatekeeperInfo element, so one must stay if other constructors are added.
            ' XmlType marks the class anonymous, so it has no schema type name of its own and in
            ' this code is reached through XH323Trunk.Item12.
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("gatekeeper", GetType(XGatekeeper), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("gatekeeperName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property terminal() As String
            Get
                Return Me.terminalField
            End Get
            Set
                Me.terminalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property technologyPrefix() As String
            Get
                Return Me.technologyPrefixField
            End Get
            Set
                Me.technologyPrefixField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property zone() As String
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XH323TrunkRemoteServerInfo
        
        ''' <summary>
        ''' Up to three server entries are held as separate strings rather than a list. Any left as
        ''' Nothing are omitted, so setting only server1 produces a remoteServerInfo element with a
        ''' single child.
        ''' </summary>
        Private server1Field As String
        
        Private server2Field As String
        
        Private server3Field As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Parameterless constructor the serializer uses when a remoteServerInfo element is
            ' read. Like the gatekeeper class, this anonymous type is reached only through
            ' XH323Trunk.Item12 in this code.
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property server1() As String
            Get
                Return Me.server1Field
            End Get
            Set
                Me.server1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property server2() As String
            Get
                Return Me.server2Field
            End Get
            Set
                Me.server2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property server3() As String
            Get
                Return Me.server3Field
            End Get
            Set
                Me.server3Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XHuntForwardInfo
        
        ''' <summary>
        ''' Declares no constructor, so it relies on the implicit public parameterless one when
        ''' XmlSerializer reads a hunt forward element.
        ''' </summary>
        Private usePersonalPreferencesField As Boolean
        
        Private itemField As Object
        
        Private destinationField As String
        
        Private maxHuntdurationField As String
        
        ''' <summary>
        ''' DefaultValue(false) means usePersonalPreferences is written only when True. A missing
        ''' element reads back as False, so False and absent look the same to both sides.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(false)>  _
        Public Property usePersonalPreferences() As Boolean
            Get
                Return Me.usePersonalPreferencesField
            End Get
            Set
                Me.usePersonalPreferencesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' Choice between callingSearchSpace, for an XCallingSearchSpace object, and
                ' callingSearchSpaceName, for a String. The runtime type of the assigned value
                ' picks the element, and Nothing sends neither.
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destination() As String
            Get
                ' Destination is free text sent verbatim, and Nothing omits the element.
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property maxHuntduration() As String
            Get
                ' maxHuntduration is declared nonNegativeInteger but is held as text, so a value
                ' like "30" is written as given with no check here.
                Return Me.maxHuntdurationField
            End Get
            Set
                Me.maxHuntdurationField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XHuntList
        
        ''' <summary>
        ''' The schema type of name is Name, but it is held as a String and assigned and read
        ''' without conversion.
        ''' </summary>
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Choice between callManagerGroupName as a String and callManagerGroup as an
        ''' XCallManagerGroup object. Reading returns whichever arrived, so test the type before
        ''' use.
        ''' </summary>
        Private itemField As Object
        
        Private routeListEnabledField As Boolean
        
        ''' <summary>
        ''' Same Specified pattern as on the trunk. A hunt list built in code sends routeListEnabled
        ''' only after routeListEnabledSpecified is set True, and reading sets it True only when the
        ''' element was present.
        ''' </summary>
        Private routeListEnabledFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized as a members wrapper element with one member child per array entry. Example:
        ''' a two-entry array gives members containing two member elements, each carrying its own
        ''' uuid attribute. Nothing omits the wrapper, and an empty array writes an empty wrapper.
        ''' IsNullable false keeps Nothing entries from being written as nil elements. Arrays are
        ''' fixed size, so adding a member means building a new array and assigning it.
        ''' </summary>
        Private membersField() As XHuntListMember
        
        ''' <summary>
        ''' Written as a uuid attribute on the hunt list element rather than as a child element.
        ''' Nothing omits the attribute.
        ''' </summary>
        Private uuidField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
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
        <System.Xml.Serialization.XmlElementAttribute("callManagerGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callManagerGroup", GetType(XCallManagerGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property routeListEnabled() As Boolean
            Get
                Return Me.routeListEnabledField
            End Get
            Set
                Me.routeListEnabledField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property routeListEnabledSpecified() As Boolean
            Get
                Return Me.routeListEnabledFieldSpecified
            End Get
            Set
                Me.routeListEnabledFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property members() As XHuntListMember()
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XHuntListMember
        
        Private itemField As Object
        
        ''' <summary>
        ''' selectionOrder is nonNegativeInteger text sent verbatim. Nothing here checks that the
        ''' orders of members in one hunt list are distinct or in sequence.
        ''' </summary>
        Private selectionOrderField As String
        
        Private calledPartyTransformationMaskField As String
        
        Private callingPartyTransformationMaskField As String
        
        ''' <summary>
        ''' Three independent choice properties, Item, Item1 and Item2, each pick their element from
        ''' the runtime type of their own value. Each must be checked with TypeOf on its own after
        ''' reading.
        ''' </summary>
        Private item1Field As Object
        
        Private dialPlanWizardGenIdField As String
        
        ''' <summary>
        ''' The string alternative is written as digitDiscardInstructionName and the
        ''' XDigitDiscardInstruction object as digitDiscardInstruction. The DataType Name applies
        ''' only to the string element.
        ''' </summary>
        Private item2Field As Object
        
        Private prefixDigitsOutField As String
        
        Private callingPartyPrefixDigitsField As String
        
        ''' <summary>
        ''' Held as text rather than Boolean, so whatever string is assigned is written unchanged.
        ''' </summary>
        Private useFullyQualifiedCallingPartyNumberField As String
        
        ''' <summary>
        ''' Each member element carries its own uuid attribute, independent of the uuid on the
        ''' enclosing hunt list.
        ''' </summary>
        Private uuidField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' Parameterless constructor the serializer calls once for each member element it reads
            ' into the members array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lineGroup", GetType(XLineGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property selectionOrder() As String
            Get
                Return Me.selectionOrderField
            End Get
            Set
                Me.selectionOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPartyTransformationMask() As String
            Get
                Return Me.calledPartyTransformationMaskField
            End Get
            Set
                Me.calledPartyTransformationMaskField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyTransformationMask() As String
            Get
                Return Me.callingPartyTransformationMaskField
            End Get
            Set
                Me.callingPartyTransformationMaskField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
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
        <System.Xml.Serialization.XmlElementAttribute("digitDiscardInstructionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlElementAttribute("digitDiscardInstruction", GetType(XDigitDiscardInstruction), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefixDigitsOut() As String
            Get
                Return Me.prefixDigitsOutField
            End Get
            Set
                Me.prefixDigitsOutField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyPrefixDigits() As String
            Get
                Return Me.callingPartyPrefixDigitsField
            End Get
            Set
                Me.callingPartyPrefixDigitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useFullyQualifiedCallingPartyNumber() As String
            Get
                Return Me.useFullyQualifiedCallingPartyNumberField
            End Get
            Set
                Me.useFullyQualifiedCallingPartyNumberField = value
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
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XIntegerRule
        
        ''' <summary>
        ''' All three bounds are untyped strings written as assigned. Nothing enforces min ≤ default
        ''' ≤ max, so min "10" with max "1" is sent unchanged.
        ''' </summary>
        Private defaultField As String
        
        Private minField As String
        
        Private maxField As String
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [default]() As String
            Get
                ' The brackets escape the VB keyword Default. The element name comes from the
                ' member name without the brackets, so it is written as default.
                Return Me.defaultField
            End Get
            Set
                Me.defaultField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property min() As String
            Get
                ' min and max follow the same rule as default. Nothing leaves the element out, and
                ' the text is not parsed as a number by this class.
                Return Me.minField
            End Get
            Set
                Me.minField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property max() As String
            Get
                Return Me.maxField
            End Get
            Set
                Me.maxField = value
            End Set
        End Property
    End Class
End Namespace
