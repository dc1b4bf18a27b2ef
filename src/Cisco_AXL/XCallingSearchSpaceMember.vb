' Defines the XML data classes that carry call-control configuration records: calling search space
' members, call managers and their groups, version and info records, common device settings,
' conference bridges, credential policies, CTI route points, date rules and date/time settings.
' None of the classes has logic beyond storing values; XmlSerializer reads the attributes and maps
' each property to an element or attribute in the namespace declared on each type. Records nest by
' reference: a group holds an array of members, each member points to a call manager by object or
' by name, and a call manager holds its auto-registration and port settings. Callers must set each
' XxxSpecified flag and each choice-identifier property together with the value they govern, or
' the serializer drops or misnames that value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' One entry of a calling search space. It names a route partition in one of three element
    ''' forms and carries its position in the `index` attribute. The type sits in the declared
    ''' namespace, but its child elements are written unqualified.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCallingSearchSpaceMember
        
        ''' <summary>
        ''' Holds either a String (a partition name or id) or an XRoutePartition object. When it
        ''' holds a String, the element name comes from itemElementNameField.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Discriminator for itemField. The serializer reads it and never writes it to the XML.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType1
        
        Private indexField As String
        
        ''' <summary>
        ''' Three element forms share this one property. Two of them, routePartitionName and
        ''' routePartitionId, are both String, so the object's type alone cannot say which element
        ''' to write. XmlChoiceIdentifier makes the serializer take the element name from
        ''' ItemElementName instead. Whenever you assign Item, assign ItemElementName to the
        ''' matching choice as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName"),  _
         System.Xml.Serialization.XmlElementAttribute("routePartitionId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the discriminator out of the XML. On deserialization, the serializer
        ''' sets it from the element name it actually found, so readers can tell a partition name
        ''' from a partition id.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType1
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute typed positiveInteger, so the text must be 1 or greater (for
        ''' example "1" for the first entry). It is stored as a String, which puts no .NET numeric
        ''' range on it. A Nothing value leaves the attribute out.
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
    ''' A call manager record: name and description, auto-registration settings, port numbers and
    ''' the process node it runs on. `uuid` and `ctiid` are written as attributes, and the rest as
    ''' unqualified child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCallManager
        
        Private nameField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Nested object written as the autoRegistration element. Nothing leaves the element out.
        ''' </summary>
        Private autoRegistrationField As XCallManagerAutoRegistration
        
        Private portsField As XCallManagerPorts
        
        ''' <summary>
        ''' Holds an XProcessNode object or a process node name String.
        ''' </summary>
        Private itemField As Object
        
        Private uuidField As String
        
        Private ctiidField As String
        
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
        Public Property autoRegistration() As XCallManagerAutoRegistration
            Get
                Return Me.autoRegistrationField
            End Get
            Set
                Me.autoRegistrationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ports() As XCallManagerPorts
            Get
                Return Me.portsField
            End Get
            Set
                Me.portsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here the two choices have different .NET types (XProcessNode and String), so the runtime
        ''' type of Item picks the element name and no choice identifier is needed. For example, a
        ''' String is written as processNodeName. A value of any other type cannot be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("processNode", GetType(XProcessNode), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Identifier written as an XML attribute. When it is Nothing the attribute is omitted,
        ''' which is the normal case for new records.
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
        
        ''' <summary>
        ''' nonNegativeInteger kept as text, so "0" is valid. Nothing omits the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>  _
        Public Property ctiid() As String
            Get
                Return Me.ctiidField
            End Get
            Set
                Me.ctiidField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' AnonymousType means this class maps to the unnamed complex type inside XCallManager's
    ''' autoRegistration element. It has no schema type of its own and is used only through that
    ''' property.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCallManagerAutoRegistration
        
        ''' <summary>
        ''' startDN, endDN and nextDN are plain strings. The code does not check that they are
        ''' numeric or that the next value lies between start and end.
        ''' </summary>
        Private startDNField As String
        
        Private endDNField As String
        
        Private nextDNField As String
        
        ''' <summary>
        ''' Holds the route partition as an XRoutePartition object or as its name String.
        ''' </summary>
        Private itemField As Object
        
        Private e164MaskField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property startDN() As String
            Get
                Return Me.startDNField
            End Get
            Set
                Me.startDNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endDN() As String
            Get
                Return Me.endDNField
            End Get
            Set
                Me.endDNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nextDN() As String
            Get
                Return Me.nextDNField
            End Get
            Set
                Me.nextDNField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice picked by runtime type: an XRoutePartition is written as routePartition, and a
        ''' String as routePartitionName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property e164Mask() As String
            Get
                Return Me.e164MaskField
            End Get
            Set
                Me.e164MaskField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A named group of call managers with a TFTP-default flag. Its members array is written as a
    ''' members wrapper element that holds one member element per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCallManagerGroup
        
        Private nameField As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so whether it is sent is governed by
        ''' tftpDefaultFieldSpecified.
        ''' </summary>
        Private tftpDefaultField As Boolean
        
        Private tftpDefaultFieldSpecified As Boolean
        
        ''' <summary>
        ''' Ordered array of group members. Each entry's priority attribute carries its rank,
        ''' separately from its place in the array.
        ''' </summary>
        Private membersField() As XCallManagerMember
        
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
        
        ''' <summary>
        ''' Without the Specified companion, every group would send false even when the caller never
        ''' set the flag. Set tftpDefaultSpecified to True to write this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tftpDefault() As Boolean
            Get
                Return Me.tftpDefaultField
            End Get
            Set
                Me.tftpDefaultField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer follows the XxxSpecified naming rule. When this is False, tftpDefault is
        ''' omitted on write. When tftpDefault is present on read, the serializer sets this to True.
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tftpDefaultSpecified() As Boolean
            Get
                Return Me.tftpDefaultFieldSpecified
            End Get
            Set
                Me.tftpDefaultFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray writes a members wrapper element, and XmlArrayItem writes one member element
        ''' for each entry. IsNullable:=false means Nothing entries are skipped rather than written
        ''' as nil. A Nothing array omits the wrapper entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property members() As XCallManagerMember()
            Get
                Return Me.membersField
            End Get
            Set
                Me.membersField = value
            End Set
        End Property
        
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
    ''' One entry of a call manager group: a call manager given as a full object or by name, plus
    ''' its priority attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCallManagerMember
        
        Private itemField As Object
        
        Private priorityField As String
        
        ''' <summary>
        ''' The runtime type picks the element: an XCallManager object is written as callManager,
        ''' and a String as callManagerName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callManager", GetType(XCallManager), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callManagerName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger priority held as text, for example "0" or "1". Nothing omits the
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="nonNegativeInteger")>  _
        Public Property priority() As String
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous type nested inside XCallManager's ports element. It groups the port numbers and
    ''' the MGCP port settings.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCallManagerPorts
        
        Private analogAccessPortField As String
        
        Private digitalAccessPortField As String
        
        Private ethernetPhonePortField As String
        
        Private mgcpPortsField As XCallManagerPortsMgcpPorts
        
        ''' <summary>
        ''' Each port number is a String typed nonNegativeInteger. The serializer writes the text as
        ''' given, so the caller must supply digits only. A Nothing value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property analogAccessPort() As String
            Get
                Return Me.analogAccessPortField
            End Get
            Set
                Me.analogAccessPortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property digitalAccessPort() As String
            Get
                Return Me.digitalAccessPortField
            End Get
            Set
                Me.digitalAccessPortField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property ethernetPhonePort() As String
            Get
                Return Me.ethernetPhonePortField
            End Get
            Set
                Me.ethernetPhonePortField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nested object for the MGCP listen and keep-alive values. Nothing omits the whole
        ''' mgcpPorts element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mgcpPorts() As XCallManagerPortsMgcpPorts
            Get
                Return Me.mgcpPortsField
            End Get
            Set
                Me.mgcpPortsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous type nested inside mgcpPorts. Both of its values are nonNegativeInteger strings,
    ''' written as listen and keepAlive elements.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCallManagerPortsMgcpPorts
        
        Private listenField As String
        
        Private keepAliveField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property listen() As String
            Get
                Return Me.listenField
            End Get
            Set
                Me.listenField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property keepAlive() As String
            Get
                Return Me.keepAliveField
            End Get
            Set
                Me.keepAliveField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a single version string. A Nothing value leaves the version element out.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCCMVersion
        
        Private versionField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property version() As String
            Get
                Return Me.versionField
            End Get
            Set
                Me.versionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A code, a description and a uuid attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCMCInfo
        
        Private codeField As String
        
        Private descriptionField As String
        
        Private uuidField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=true means a Nothing description is written as an empty element with
        ''' xsi:nil="true" rather than being omitted. A reader can therefore tell an explicitly
        ''' cleared description from one that was never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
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
    ''' Common device configuration shared by devices: softkey template, locale, hold audio sources,
    ''' MLPP settings and preemption. Several of its elements are nillable, and one integer is
    ''' guarded by a Specified flag.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCommonDeviceConfig
        
        Private nameField As String
        
        ''' <summary>
        ''' Holds an XSoftkeyTemplate object or a template name String.
        ''' </summary>
        Private itemField As Object
        
        Private userLocaleField As String
        
        Private networkHoldMOHAudioSourceIdField As String
        
        Private userHoldMOHAudioSourceIdField As String
        
        Private mlppDomainIdField As Integer
        
        Private mlppDomainIdFieldSpecified As Boolean
        
        Private mlppIndicationStatusField As String
        
        Private preemptionField As String
        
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
        
        ''' <summary>
        ''' Choice by runtime type between softkeyTemplate and softkeyTemplateName. Both forms are
        ''' marked nillable, so the element may carry xsi:nil in either form.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("softkeyTemplate", GetType(XSoftkeyTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true),  _
         System.Xml.Serialization.XmlElementAttribute("softkeyTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nillable: Nothing is written as an xsi:nil element instead of being left out.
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
        ''' A nonNegativeInteger held as text and also nillable. Nothing writes xsi:nil, while "0"
        ''' writes a real zero value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=true)>  _
        Public Property networkHoldMOHAudioSourceId() As String
            Get
                Return Me.networkHoldMOHAudioSourceIdField
            End Get
            Set
                Me.networkHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=true)>  _
        Public Property userHoldMOHAudioSourceId() As String
            Get
                Return Me.userHoldMOHAudioSourceIdField
            End Get
            Set
                Me.userHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer defaults to 0, so it is only written when mlppDomainIdSpecified is True. For
        ''' example, mlppDomainId = 5 with the flag left False sends nothing.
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
        ''' Specified companion for mlppDomainId. The serializer sets it to True on read when the
        ''' element is present, and it is excluded from the XML itself.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mlppIndicationStatus() As String
            Get
                Return Me.mlppIndicationStatusField
            End Get
            Set
                Me.mlppIndicationStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property preemption() As String
            Get
                Return Me.preemptionField
            End Get
            Set
                Me.preemptionField = value
            End Set
        End Property
        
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
    ''' Conference bridge device record: identity, product, device pool, location, sub-unit, load
    ''' and vendor configuration, capacity and security profile. A constructor sets the capacity
    ''' default that the serializer also treats as its default value.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XConferenceBridge
        
        Private nameField As String
        
        Private descriptionField As String
        
        Private productField As String
        
        ''' <summary>
        ''' Holds the device pool as an XDevicePool object or a name String.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Holds the location as an XLocation object or a name String.
        ''' </summary>
        Private item1Field As Object
        
        Private subUnitField As String
        
        Private loadInformationField As XLoadInformation
        
        Private vendorConfigField As XVendorConfig
        
        Private maximumCapacityField As String
        
        ''' <summary>
        ''' Holds the security profile text. Whether it is written as securityProfile or
        ''' securityProfileName depends on item2ElementNameField.
        ''' </summary>
        Private item2Field As String
        
        Private item2ElementNameField As Item2ChoiceType
        
        Private uuidField As String
        
        ''' <summary>
        ''' Starts maximumCapacity at "32", the same value as its DefaultValueAttribute. When the
        ''' serializer omits that element because it equals the default, a reader building a fresh
        ''' object still gets "32" instead of Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.maximumCapacityField = "32"
        End Sub
        
        ''' <summary>
        ''' DataType "Name" declares the xsd:Name form, so the value should start with a letter,
        ''' underscore or colon and contain no spaces.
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
        ''' Nillable: a Nothing description is written as xsi:nil rather than omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property product() As String
            Get
                Return Me.productField
            End Get
            Set
                Me.productField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Choice by runtime type: a String is written as devicePoolName, and an XDevicePool as
        ''' devicePool.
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
        ''' Choice by runtime type: an XLocation is written as location, and a String as
        ''' locationName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("location", GetType(XLocation), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("locationName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nonNegativeInteger stored as text. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property subUnit() As String
            Get
                Return Me.subUnitField
            End Get
            Set
                Me.subUnitField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nillable nested object: Nothing is written as xsi:nil instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property loadInformation() As XLoadInformation
            Get
                Return Me.loadInformationField
            End Get
            Set
                Me.loadInformationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nillable like loadInformation: Nothing is written as an xsi:nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property vendorConfig() As XVendorConfig
            Get
                Return Me.vendorConfigField
            End Get
            Set
                Me.vendorConfigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue "32" makes the serializer skip this element when the value equals "32".
        ''' Setting "64" writes &lt;maximumCapacity&gt;64&lt;/maximumCapacity&gt;, while leaving it
        ''' at "32" writes nothing and the receiver must apply its own default. To send 32
        ''' explicitly, this attribute would have to change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger"),  _
         System.ComponentModel.DefaultValueAttribute("32")>  _
        Public Property maximumCapacity() As String
            Get
                Return Me.maximumCapacityField
            End Get
            Set
                Me.maximumCapacityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Both choices are String, so the element name comes from Item2ElementName through
        ''' XmlChoiceIdentifier. Set both properties together. Leaving the discriminator at its
        ''' default value picks whichever choice that enum value maps to.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("securityProfile", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("securityProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("Item2ElementName")>  _
        Public Property Item2() As String
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Discriminator for Item2. XmlIgnore keeps it out of the XML, and the serializer fills it
        ''' from the element name on read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property Item2ElementName() As Item2ChoiceType
            Get
                Return Me.item2ElementNameField
            End Get
            Set
                Me.item2ElementNameField = value
            End Set
        End Property
        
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
    ''' Credential policy: failed-logon limits, lockout, expiry, length and history rules. Three
    ''' tri-state Booleans each combine a Nullable value with a Specified flag. The numeric settings
    ''' are nonNegativeInteger strings, and one plain Boolean is always written.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCredentialPolicy
        
        Private nameField As String
        
        ''' <summary>
        ''' Nullable Boolean: together with its Specified flag it gives three outcomes on the wire:
        ''' omitted, xsi:nil, or true/false.
        ''' </summary>
        Private noLimitForFailedLogonField As System.Nullable(Of Boolean)
        
        Private noLimitForFailedLogonFieldSpecified As Boolean
        
        Private failedLogonField As String
        
        Private resetFailedLogonAttemptsField As String
        
        Private administratorMustUnlockField As System.Nullable(Of Boolean)
        
        Private administratorMustUnlockFieldSpecified As Boolean
        
        Private lockoutDurationField As String
        
        Private credChangeDurationField As String
        
        Private neverExpiresField As System.Nullable(Of Boolean)
        
        Private neverExpiresFieldSpecified As Boolean
        
        Private credExpiresAfterField As String
        
        Private minCredLengthField As String
        
        Private prevCredStoredNumField As String
        
        Private inactiveDaysAllowedField As String
        
        Private expiryWarningDaysField As String
        
        Private trivialCredCheckField As Boolean
        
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
        ''' With noLimitForFailedLogonSpecified False, the element is omitted. With it True and the
        ''' value Nothing, the serializer writes &lt;noLimitForFailedLogon xsi:nil="true"/&gt;. With
        ''' it True and the value True, it writes true.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property noLimitForFailedLogon() As System.Nullable(Of Boolean)
            Get
                Return Me.noLimitForFailedLogonField
            End Get
            Set
                Me.noLimitForFailedLogonField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gate for noLimitForFailedLogon. The serializer sets it to True on read when the element
        ''' appears, even when the element is nil.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property noLimitForFailedLogonSpecified() As Boolean
            Get
                Return Me.noLimitForFailedLogonFieldSpecified
            End Get
            Set
                Me.noLimitForFailedLogonFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Count settings like this one are kept as nonNegativeInteger text, so "0" is accepted.
        ''' The class does not relate this value to noLimitForFailedLogon.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property failedLogon() As String
            Get
                Return Me.failedLogonField
            End Get
            Set
                Me.failedLogonField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property resetFailedLogonAttempts() As String
            Get
                Return Me.resetFailedLogonAttemptsField
            End Get
            Set
                Me.resetFailedLogonAttemptsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same tri-state scheme as noLimitForFailedLogon: it depends on
        ''' administratorMustUnlockSpecified and allows xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property administratorMustUnlock() As System.Nullable(Of Boolean)
            Get
                Return Me.administratorMustUnlockField
            End Get
            Set
                Me.administratorMustUnlockField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property administratorMustUnlockSpecified() As Boolean
            Get
                Return Me.administratorMustUnlockFieldSpecified
            End Get
            Set
                Me.administratorMustUnlockFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property lockoutDuration() As String
            Get
                Return Me.lockoutDurationField
            End Get
            Set
                Me.lockoutDurationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property credChangeDuration() As String
            Get
                Return Me.credChangeDurationField
            End Get
            Set
                Me.credChangeDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tri-state expiry flag. The class does not enforce any link between this flag and
        ''' credExpiresAfter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property neverExpires() As System.Nullable(Of Boolean)
            Get
                Return Me.neverExpiresField
            End Get
            Set
                Me.neverExpiresField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property neverExpiresSpecified() As Boolean
            Get
                Return Me.neverExpiresFieldSpecified
            End Get
            Set
                Me.neverExpiresFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property credExpiresAfter() As String
            Get
                Return Me.credExpiresAfterField
            End Get
            Set
                Me.credExpiresAfterField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property minCredLength() As String
            Get
                Return Me.minCredLengthField
            End Get
            Set
                Me.minCredLengthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property prevCredStoredNum() As String
            Get
                Return Me.prevCredStoredNumField
            End Get
            Set
                Me.prevCredStoredNumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property inactiveDaysAllowed() As String
            Get
                Return Me.inactiveDaysAllowedField
            End Get
            Set
                Me.inactiveDaysAllowedField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property expiryWarningDays() As String
            Get
                Return Me.expiryWarningDaysField
            End Get
            Set
                Me.expiryWarningDaysField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the other Booleans here, this one has no Specified companion and is not Nullable.
        ''' It is therefore always written, as false when never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trivialCredCheck() As Boolean
            Get
                Return Me.trivialCredCheckField
            End Get
            Set
                Me.trivialCredCheckField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' CTI route point device. It adds a user locale and a lines collection to the members
    ''' inherited from XDevice. The serializer writes the base-class elements before these two.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCTIRoutePoint
        Inherits XDevice
        
        Private userLocaleField As String
        
        Private linesField As XCTIRoutePointLines
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property userLocale() As String
            Get
                Return Me.userLocaleField
            End Get
            Set
                Me.userLocaleField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nested anonymous lines element. Nothing omits the lines element entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property lines() As XCTIRoutePointLines
            Get
                Return Me.linesField
            End Get
            Set
                Me.linesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous type for the lines element of a CTI route point. It holds a mixed, ordered list of
    ''' line references.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XCTIRoutePointLines
        
        Private itemsField() As Object
        
        ''' <summary>
        ''' Each array entry is written as line, lineIdentifier or lineId according to its runtime
        ''' type (XLine, XNumplanIdentifier or XLineId). The array order is kept in the XML. There
        ''' is no extra wrapper, so these elements sit directly inside lines. An entry of any other
        ''' type cannot be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("line", GetType(XLine), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineIdentifier", GetType(XNumplanIdentifier), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineId", GetType(XLineId), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Rule for a date value: its display format, a default (a fixed date or "now"), optional min
    ''' and max bounds, and an optional restriction. Three of these values are guarded by Specified
    ''' flags.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XDateRule
        
        Private dateFormatField As XDateRuleDateFormat
        
        Private itemField As Object
        
        Private minField As Date
        
        Private minFieldSpecified As Boolean
        
        Private maxField As Date
        
        Private maxFieldSpecified As Boolean
        
        Private restrictToField As XDateRuleRestrictTo
        
        Private restrictToFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts dateFormat at the same value as its DefaultValueAttribute, so an object read from
        ''' XML without a dateFormat element keeps that value.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.dateFormatField = XDateRuleDateFormat.Item2
        End Sub
        
        ''' <summary>
        ''' DefaultValue makes the serializer omit dateFormat while it equals
        ''' XDateRuleDateFormat.Item2. Only other values reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(XDateRuleDateFormat.Item2)>  _
        Public Property dateFormat() As XDateRuleDateFormat
            Get
                Return Me.dateFormatField
            End Get
            Set
                Me.dateFormatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The runtime type picks the element: a Date is written as default in xsd:date form with
        ''' the time of day dropped, and a Boolean is written as defaultNow. Nothing omits both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("default", GetType(Date), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date"),  _
         System.Xml.Serialization.XmlElementAttribute("defaultNow", GetType(Boolean), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "date" writes only the calendar date, for example 2000-01-31, and discards the
        ''' time part. The element is written only when minSpecified is True, because Date cannot be
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date")>  _
        Public Property min() As Date
            Get
                Return Me.minField
            End Get
            Set
                Me.minField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property minSpecified() As Boolean
            Get
                Return Me.minFieldSpecified
            End Get
            Set
                Me.minFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same date-only handling as min. It is gated by maxSpecified. The class does not check
        ''' that max is later than min.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date")>  _
        Public Property max() As Date
            Get
                Return Me.maxField
            End Get
            Set
                Me.maxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property maxSpecified() As Boolean
            Get
                Return Me.maxFieldSpecified
            End Get
            Set
                Me.maxFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' An enum value. It is written only when restrictToSpecified is True, since otherwise it
        ''' would always send the enum's default member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property restrictTo() As XDateRuleRestrictTo
            Get
                Return Me.restrictToField
            End Get
            Set
                Me.restrictToField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property restrictToSpecified() As Boolean
            Get
                Return Me.restrictToFieldSpecified
            End Get
            Set
                Me.restrictToFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Date/time group record: a name, a date template, a time zone string and a uuid attribute.
    ''' Each value is a plain string, and a Nothing value is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Class XDateTimeSetting
        
        Private nameField As String
        
        Private dateTemplateField As String
        
        Private timeZoneField As String
        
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
        Public Property dateTemplate() As String
            Get
                Return Me.dateTemplateField
            End Get
            Set
                Me.dateTemplateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property timeZone() As String
            Get
                Return Me.timeZoneField
            End Get
            Set
                Me.timeZoneField = value
            End Set
        End Property
        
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
    
End Namespace
