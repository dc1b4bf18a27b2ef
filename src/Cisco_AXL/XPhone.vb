' Defines the data classes exchanged as XML for phones, phone templates, number-plan patterns,
' pickup groups and hunt groups. Each class is only private fields behind public properties, with
' no logic of its own. XmlSerializer reads the attributes on each property to decide whether it
' becomes a child element, an XML attribute or element text, so these declarations fix the wire
' format; elements are written in declaration order, after any inherited ones. Members typed
' Object carry one of several alternatives, and the runtime type of the stored value picks the
' element name. Booleans paired with a Specified flag are written only when that flag is True, and
' the abstract number-plan base serializes only as one of the derived types it lists.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPMeetMe)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPHuntPilot)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPRoutePattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPPattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPCTIDirectoryNumber)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPConference)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPTransformationPattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPCallPark)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPDirectedCallPark)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPCallPickupGroup)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPDirectoryNumber)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(XNPMessageWaiting)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public MustInherit Class XNumPlan
        
        ''' <summary>
        ''' Kept as raw text with no format check here; because the element is not marked nullable,
        ''' Nothing leaves the pattern element out of the message instead of writing an empty one.
        ''' </summary>
        Private patternField As String
        
        ''' <summary>
        ''' Like pattern, a Nothing description is omitted from the output rather than sent as an
        ''' empty element.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Free text as far as this class goes; no rule here limits which usage strings may be
        ''' stored or sent.
        ''' </summary>
        Private usageField As String
        
        ''' <summary>
        ''' Holds one of two alternatives for the partition, a name as String or a full
        ''' XRoutePartition object; the Item property explains how the choice reaches the XML.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Mapped to an XML attribute on the owning element rather than to a child element, so
        ''' Nothing drops the attribute entirely.
        ''' </summary>
        Private uuidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pattern() As String
            Get
                Return Me.patternField
            End Get
            Set
                Me.patternField = value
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
        Public Property usage() As String
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' After reading, callers must test the returned type: a String means the message
                ' carried routePartitionName, an XRoutePartition means it carried routePartition,
                ' and Nothing means neither element was present.
                Return Me.itemField
            End Get
            Set
                ' On writing, the runtime type of the stored value chooses the element name,
                ' String becoming routePartitionName and XRoutePartition becoming routePartition;
                ' storing any other type makes serialization throw an InvalidOperationException.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                ' Returns Nothing for an object built in code until a caller assigns a uuid; after
                ' reading, it holds whatever the uuid attribute carried.
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPhone
        Inherits XDevice
        
        ''' <summary>
        ''' Because XPhone inherits XDevice, every XDevice element is written before associatedPC
        ''' and the members declared below; a Nothing value omits this element.
        ''' </summary>
        Private associatedPCField As String
        
        ''' <summary>
        ''' Holds the line list as a single wrapper object; its anonymous schema type means it is
        ''' written as the lines element with the line entries directly inside it.
        ''' </summary>
        Private linesField As XPhoneLines
        
        ''' <summary>
        ''' Kept as String although the schema type is positiveInteger, so arithmetic needs an
        ''' explicit parse; "12" fits the schema range while "0" or "-1" lie outside it.
        ''' </summary>
        Private numberOfButtonsField As String
        
        ''' <summary>
        ''' Holds the phone template either by name as a String or as a full XPhoneTemplate; see
        ''' Item12 for how the type selects the element.
        ''' </summary>
        Private item12Field As Object
        
        ''' <summary>
        ''' Array of speed dials written inside a speeddials wrapper, one speeddial element for each
        ''' entry, in array order.
        ''' </summary>
        Private speeddialsField() As XSpeeddial
        
        ''' <summary>
        ''' Array of busy lamp fields written inside a busyLampFields wrapper with one busyLampField
        ''' element for each entry, in array order.
        ''' </summary>
        Private busyLampFieldsField() As XBusyLampField
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property associatedPC() As String
            Get
                Return Me.associatedPCField
            End Get
            Set
                Me.associatedPCField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property lines() As XPhoneLines
            Get
                ' Returns the same XPhoneLines instance that was stored, so changes made through
                ' it show up in this phone's next serialization.
                Return Me.linesField
            End Get
            Set
                Me.linesField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="positiveInteger")>  _
        Public Property numberOfButtons() As String
            Get
                Return Me.numberOfButtonsField
            End Get
            Set
                ' The setter stores the text as given without checking digits or range, and the
                ' serializer then writes that text.
                Me.numberOfButtonsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("phoneTemplate", GetType(XPhoneTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("phoneTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item12() As Object
            Get
                ' A String result means the phone referenced its template by phoneTemplateName; an
                ' XPhoneTemplate result means the full phoneTemplate element was present.
                Return Me.item12Field
            End Get
            Set
                ' An XPhoneTemplate value is written as phoneTemplate and a String as
                ' phoneTemplateName; the order of the two attributes does not matter, only the
                ' value's type does.
                Me.item12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("speeddial", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property speeddials() As XSpeeddial()
            Get
                ' After reading, an absent speeddials wrapper leaves this Nothing, while an empty
                ' wrapper yields a zero-length array, so callers should check for both.
                Return Me.speeddialsField
            End Get
            Set
                ' Assigning Nothing omits the speeddials wrapper from the output, whereas
                ' assigning a zero-length array writes an empty wrapper element.
                Me.speeddialsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("busyLampField", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property busyLampFields() As XBusyLampField()
            Get
                ' The same Nothing versus empty-array distinction as speeddials applies when
                ' reading the busyLampFields wrapper.
                Return Me.busyLampFieldsField
            End Get
            Set
                ' Nothing drops the busyLampFields wrapper from the message; a zero-length array
                ' sends the wrapper with no children.
                Me.busyLampFieldsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPhoneProfile
        Inherits XIPPhone
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPhoneTemplate
        
        ''' <summary>
        ''' Template name; a Nothing value leaves the name element out of the message.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Holds the base template either as a name String or as a nested XPhoneTemplate, so one
        ''' template can embed another to any depth.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Defaults to False, and storing a value here does not by itself send it, because
        ''' isUserModifiableSpecified decides whether the element appears.
        ''' </summary>
        Private isUserModifiableField As Boolean
        
        ''' <summary>
        ''' The serializer sets this to True when it reads an isUserModifiable element, so False
        ''' after reading means the message lacked that element and isUserModifiable still holds the
        ''' default False.
        ''' </summary>
        Private isUserModifiableFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of buttons written inside a buttons wrapper with one button element for each
        ''' entry.
        ''' </summary>
        Private buttonsField() As XButton
        
        ''' <summary>
        ''' Written as an XML attribute of the template element, not as a child element.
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
        <System.Xml.Serialization.XmlElementAttribute("basePhoneTemplateName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("basePhoneTemplate", GetType(XPhoneTemplate), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' A String result came from basePhoneTemplateName and an XPhoneTemplate result
                ' from basePhoneTemplate; Nothing means the message named no base template.
                Return Me.itemField
            End Get
            Set
                ' The stored value's runtime type picks the element name: String becomes
                ' basePhoneTemplateName and XPhoneTemplate becomes basePhoneTemplate, so for
                ' example a nested template with its own base is written two levels deep.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isUserModifiable() As Boolean
            Get
                Return Me.isUserModifiableField
            End Get
            Set
                ' Setting True here alone leaves the element out of the message; callers must also
                ' set isUserModifiableSpecified to True for the value to be sent.
                Me.isUserModifiableField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isUserModifiableSpecified() As Boolean
            Get
                ' Excluded from the XML itself by XmlIgnore; the serializer reads it only as the
                ' on/off switch for the isUserModifiable element.
                Return Me.isUserModifiableFieldSpecified
            End Get
            Set
                ' Setting True while isUserModifiable is still False sends an explicit false,
                ' which differs from sending nothing at all.
                Me.isUserModifiableFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("button", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property buttons() As XButton()
            Get
                ' After reading, an absent buttons wrapper leaves Nothing while an empty wrapper
                ' gives a zero-length array.
                Return Me.buttonsField
            End Get
            Set
                ' Assigning Nothing omits the buttons wrapper; a zero-length array writes it
                ' empty.
                Me.buttonsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                ' Holds the uuid attribute value read from or written to the template element.
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPTransformationPattern
        Inherits XNumPlan
        
        ''' <summary>
        ''' As a derived type of XNumPlan, this class writes the inherited pattern, description,
        ''' usage and partition elements first, then the ones declared here. This mask is marked
        ''' nullable, so Nothing is written as an empty element flagged with xsi:nil instead of
        ''' being left out.
        ''' </summary>
        Private callingPartyTransformationMaskField As String
        
        ''' <summary>
        ''' Not nullable, so unlike the two mask and prefix fields a Nothing value here is simply
        ''' omitted.
        ''' </summary>
        Private useCallingPartyPhoneMaskField As String
        
        ''' <summary>
        ''' Holds the dial plan either as an XDialPlan object or by name as a String.
        ''' </summary>
        Private item1Field As Object
        
        ''' <summary>
        ''' With no Specified companion, this Boolean is written on every serialization, so an
        ''' untouched object sends patternUrgency as false rather than leaving it out.
        ''' </summary>
        Private patternUrgencyField As Boolean
        
        ''' <summary>
        ''' Nullable like the transformation mask: Nothing becomes an explicit nil element, which a
        ''' receiver can tell apart from an absent one.
        ''' </summary>
        Private callingPartyPrefixDigitsField As String
        
        ''' <summary>
        ''' Holds the route filter either as an XRouteFilter object or by name as a String.
        ''' </summary>
        Private item2Field As Object
        
        ''' <summary>
        ''' Stored as free text, not as a Boolean; this class does not restrict which strings it
        ''' accepts.
        ''' </summary>
        Private callingLinePresentationBitField As String
        
        ''' <summary>
        ''' Also free text; a Nothing value omits the element.
        ''' </summary>
        Private callingNamePresentationBitField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property callingPartyTransformationMask() As String
            Get
                Return Me.callingPartyTransformationMaskField
            End Get
            Set
                Me.callingPartyTransformationMaskField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useCallingPartyPhoneMask() As String
            Get
                Return Me.useCallingPartyPhoneMaskField
            End Get
            Set
                Me.useCallingPartyPhoneMaskField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("dialPlan", GetType(XDialPlan), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("dialPlanName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                ' An XDialPlan result came from dialPlan and a String result from dialPlanName.
                Return Me.item1Field
            End Get
            Set
                ' An XDialPlan value is written as dialPlan and a String as dialPlanName; any
                ' other type makes serialization fail.
                Me.item1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternUrgency() As Boolean
            Get
                Return Me.patternUrgencyField
            End Get
            Set
                ' No matching Specified flag exists in this class, so whatever is set here,
                ' including the default False, always appears in the output.
                Me.patternUrgencyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property callingPartyPrefixDigits() As String
            Get
                Return Me.callingPartyPrefixDigitsField
            End Get
            Set
                Me.callingPartyPrefixDigitsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("routeFilter", GetType(XRouteFilter), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeFilterName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                ' An XRouteFilter result came from routeFilter and a String result from
                ' routeFilterName.
                Return Me.item2Field
            End Get
            Set
                ' The value's type picks routeFilter for XRouteFilter or routeFilterName for
                ' String.
                Me.item2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingLinePresentationBit() As String
            Get
                Return Me.callingLinePresentationBitField
            End Get
            Set
                Me.callingLinePresentationBitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingNamePresentationBit() As String
            Get
                Return Me.callingNamePresentationBitField
            End Get
            Set
                Me.callingNamePresentationBitField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPTranslationPattern
        
        ''' <summary>
        ''' Stands alone rather than inheriting XNumPlan, so it repeats pattern, description, usage
        ''' and the partition choice itself and cannot be stored where an XNumPlan is expected.
        ''' </summary>
        Private patternField As String
        
        Private descriptionField As String
        
        Private usageField As String
        
        ''' <summary>
        ''' Partition choice, a routePartitionName String or an XRoutePartition object, handled the
        ''' same way as in XNumPlan.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Calling search space choice, a callingSearchSpaceName String or an XCallingSearchSpace
        ''' object.
        ''' </summary>
        Private item1Field As Object
        
        ''' <summary>
        ''' Written on every serialization because it has no Specified companion; an untouched
        ''' object sends false.
        ''' </summary>
        Private blockEnableField As Boolean
        
        ''' <summary>
        ''' Not marked nullable here, so Nothing omits the element, whereas in
        ''' XNPTransformationPattern the calling mask writes nil instead.
        ''' </summary>
        Private calledPartyTransformationMaskField As String
        
        ''' <summary>
        ''' In this class the calling mask is not nullable, so Nothing simply drops the element.
        ''' </summary>
        Private callingPartyTransformationMaskField As String
        
        Private useCallingPartyPhoneMaskField As String
        
        Private callingPartyPrefixDigitsField As String
        
        ''' <summary>
        ''' Dial plan choice, a dialPlanName String or an XDialPlan object.
        ''' </summary>
        Private item2Field As Object
        
        ''' <summary>
        ''' String carrying a nonNegativeInteger, so "0" is in range while "-1" is not; no check
        ''' here enforces that.
        ''' </summary>
        Private dialPlanWizardGenIdField As String
        
        ''' <summary>
        ''' Digit discard choice, a digitDiscardInstructionName String or an
        ''' XDigitDiscardInstruction object.
        ''' </summary>
        Private item3Field As Object
        
        Private messageWaitingField As String
        
        Private networkLocationField As String
        
        ''' <summary>
        ''' Unlike the transformation pattern, this urgency value is sent only when
        ''' patternUrgencySpecified is True.
        ''' </summary>
        Private patternUrgencyField As Boolean
        
        ''' <summary>
        ''' The serializer sets this to True when it reads a patternUrgency element; False after
        ''' reading means the element was absent.
        ''' </summary>
        Private patternUrgencyFieldSpecified As Boolean
        
        Private prefixDigitsOutField As String
        
        ''' <summary>
        ''' Route filter choice, a routeFilterName String or an XRouteFilter object.
        ''' </summary>
        Private item4Field As Object
        
        Private callingLinePresentationBitField As String
        
        Private callingNamePresentationBitField As String
        
        Private connectedLinePresentationBitField As String
        
        Private connectedNamePresentationBitField As String
        
        ''' <summary>
        ''' Sent only when supportOverlapSendingSpecified is True; otherwise the element is left out
        ''' whatever this holds.
        ''' </summary>
        Private supportOverlapSendingField As Boolean
        
        ''' <summary>
        ''' Switch for the supportOverlapSending element, set by the serializer during reading when
        ''' that element is present.
        ''' </summary>
        Private supportOverlapSendingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Precedence kept as free text; a Nothing value omits the element.
        ''' </summary>
        Private patternPrecedenceField As String
        
        ''' <summary>
        ''' Release cause kept as free text; a Nothing value omits the element.
        ''' </summary>
        Private releaseCauseField As String
        
        ''' <summary>
        ''' With DefaultValue(true) the serializer writes allowDeviceOverride only when it is False;
        ''' True leaves the element out. The field starts as True, so a message without the element
        ''' reads as True.
        ''' </summary>
        Private allowDeviceOverrideField As Boolean
        
        ''' <summary>
        ''' The same DefaultValue(true) rule as allowDeviceOverride applies: only False is written,
        ''' and an absent element reads as True.
        ''' </summary>
        Private provideOutsideDialtoneField As Boolean
        
        ''' <summary>
        ''' Written as the uuid attribute of the translation pattern element.
        ''' </summary>
        Private uuidField As String
        
        ''' <summary>
        ''' A fresh object that is sent without touching the two override properties writes neither
        ''' element, since both equal their DefaultValue of True; without these assignments a fresh
        ''' object would hold False and send an explicit false for both.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.allowDeviceOverrideField = true
            Me.provideOutsideDialtoneField = true
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pattern() As String
            Get
                Return Me.patternField
            End Get
            Set
                Me.patternField = value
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
        Public Property usage() As String
            Get
                Return Me.usageField
            End Get
            Set
                Me.usageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name"),  _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' A String result came from routePartitionName and an XRoutePartition result from
                ' routePartition.
                Return Me.itemField
            End Get
            Set
                ' The runtime type selects routePartitionName or routePartition, and any other
                ' type makes serialization fail.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("callingSearchSpaceName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callingSearchSpace", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                ' A String result came from callingSearchSpaceName and an XCallingSearchSpace
                ' result from callingSearchSpace.
                Return Me.item1Field
            End Get
            Set
                ' The runtime type of the value chooses between callingSearchSpaceName and
                ' callingSearchSpace when writing.
                Me.item1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property blockEnable() As Boolean
            Get
                Return Me.blockEnableField
            End Get
            Set
                ' Because no Specified flag pairs with blockEnable, a False set here is still
                ' written out explicitly.
                Me.blockEnableField = value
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useCallingPartyPhoneMask() As String
            Get
                Return Me.useCallingPartyPhoneMaskField
            End Get
            Set
                Me.useCallingPartyPhoneMaskField = value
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
        <System.Xml.Serialization.XmlElementAttribute("dialPlanName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("dialPlan", GetType(XDialPlan), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                ' A String result came from dialPlanName and an XDialPlan result from dialPlan.
                Return Me.item2Field
            End Get
            Set
                ' The runtime type chooses dialPlanName for String or dialPlan for XDialPlan.
                Me.item2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property dialPlanWizardGenId() As String
            Get
                Return Me.dialPlanWizardGenIdField
            End Get
            Set
                ' Stores the text without checking that it is a non-negative number.
                Me.dialPlanWizardGenIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("digitDiscardInstructionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("digitDiscardInstruction", GetType(XDigitDiscardInstruction), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item3() As Object
            Get
                ' A String result came from digitDiscardInstructionName and an
                ' XDigitDiscardInstruction result from digitDiscardInstruction.
                Return Me.item3Field
            End Get
            Set
                ' The runtime type chooses between the name element and the full
                ' digitDiscardInstruction element.
                Me.item3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageWaiting() As String
            Get
                Return Me.messageWaitingField
            End Get
            Set
                Me.messageWaitingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property networkLocation() As String
            Get
                Return Me.networkLocationField
            End Get
            Set
                Me.networkLocationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternUrgency() As Boolean
            Get
                Return Me.patternUrgencyField
            End Get
            Set
                ' Setting this does not send it; patternUrgencySpecified must also be True.
                Me.patternUrgencyField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property patternUrgencySpecified() As Boolean
            Get
                ' Excluded from the XML by XmlIgnore; the serializer uses it only to gate the
                ' patternUrgency element.
                Return Me.patternUrgencyFieldSpecified
            End Get
            Set
                Me.patternUrgencyFieldSpecified = value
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
        <System.Xml.Serialization.XmlElementAttribute("routeFilterName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeFilter", GetType(XRouteFilter), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item4() As Object
            Get
                ' A String result came from routeFilterName and an XRouteFilter result from
                ' routeFilter.
                Return Me.item4Field
            End Get
            Set
                ' The runtime type chooses routeFilterName or routeFilter when writing.
                Me.item4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingLinePresentationBit() As String
            Get
                Return Me.callingLinePresentationBitField
            End Get
            Set
                Me.callingLinePresentationBitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingNamePresentationBit() As String
            Get
                Return Me.callingNamePresentationBitField
            End Get
            Set
                Me.callingNamePresentationBitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedLinePresentationBit() As String
            Get
                Return Me.connectedLinePresentationBitField
            End Get
            Set
                Me.connectedLinePresentationBitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property connectedNamePresentationBit() As String
            Get
                Return Me.connectedNamePresentationBitField
            End Get
            Set
                Me.connectedNamePresentationBitField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property supportOverlapSending() As Boolean
            Get
                Return Me.supportOverlapSendingField
            End Get
            Set
                ' Setting True here without also setting supportOverlapSendingSpecified leaves the
                ' element out of the message.
                Me.supportOverlapSendingField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property supportOverlapSendingSpecified() As Boolean
            Get
                Return Me.supportOverlapSendingFieldSpecified
            End Get
            Set
                ' Setting this True with supportOverlapSending still False sends an explicit
                ' false.
                Me.supportOverlapSendingFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternPrecedence() As String
            Get
                Return Me.patternPrecedenceField
            End Get
            Set
                Me.patternPrecedenceField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property releaseCause() As String
            Get
                Return Me.releaseCauseField
            End Get
            Set
                Me.releaseCauseField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property allowDeviceOverride() As Boolean
            Get
                Return Me.allowDeviceOverrideField
            End Get
            Set
                Me.allowDeviceOverrideField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property provideOutsideDialtone() As Boolean
            Get
                Return Me.provideOutsideDialtoneField
            End Get
            Set
                Me.provideOutsideDialtoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                ' Holds the uuid attribute read from or written to the translation pattern
                ' element.
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNumplanIdentifier
        
        ''' <summary>
        ''' Identifies a line by directory number and partition name, both plain strings with no
        ''' uuid; XPhoneLines accepts it as the lineIdentifier alternative.
        ''' </summary>
        Private directoryNumberField As String
        
        ''' <summary>
        ''' A Nothing partition name omits that element, leaving only the directory number in the
        ''' identifier.
        ''' </summary>
        Private routePartitionNameField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property directoryNumber() As String
            Get
                Return Me.directoryNumberField
            End Get
            Set
                Me.directoryNumberField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property routePartitionName() As String
            Get
                Return Me.routePartitionNameField
            End Get
            Set
                Me.routePartitionNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XPhoneLines
        
        ''' <summary>
        ''' Mixed list whose entries may differ in type. Each entry's runtime type picks its element
        ''' name, and array order becomes document order, so Items = {an XLine, "Main"} writes a
        ''' line element followed by lineLabel with text Main.
        ''' </summary>
        Private itemsField() As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("line", GetType(XLine), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineId", GetType(XLineId), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineIdentifier", GetType(XNumplanIdentifier), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("lineLabel", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Items() As Object()
            Get
                ' Reading rebuilds the array in document order with each entry typed by its
                ' element, so callers must check each entry: String means lineLabel, XLineId means
                ' lineId, XNumplanIdentifier means lineIdentifier and XLine means line.
                Return Me.itemsField
            End Get
            Set
                ' An entry whose type is not one of the four listed makes serialization fail, and
                ' so does a Nothing entry mixed into the array.
                Me.itemsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPhysicalLocation
        
        ''' <summary>
        ''' Location name; a Nothing value omits the element.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Marked nullable, so Nothing is written as an explicit nil element, whereas the name
        ''' field is simply dropped.
        ''' </summary>
        Private descriptionField As String
        
        ''' <summary>
        ''' Mapped to the uuid attribute of the physical location element.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property description() As String
            Get
                ' After reading, Nothing can mean either a nil element or an absent one; this
                ' property does not tell the two apart.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XPickupGroupMemberPickupDNAndPartition
        
        ''' <summary>
        ''' Directory number pattern text; a Nothing value omits the element.
        ''' </summary>
        Private dnPatternField As String
        
        ''' <summary>
        ''' Holds the partition as one of three alternatives; two of them, routePartitionId and
        ''' routePartitionName, are both String, so the type alone cannot pick the element name and
        ''' ItemElementName decides.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Tells the serializer which element name goes with Item. The reader sets it to match the
        ''' element it found, and the writer must have it set to the name that fits Item.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType4
        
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
        <System.Xml.Serialization.XmlElementAttribute("routePartitionId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartition", GetType(XRoutePartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As Object
            Get
                ' After reading, check ItemElementName before treating a String result as either
                ' an id or a name, since both arrive as String.
                Return Me.itemField
            End Get
            Set
                ' When setting a String, also set ItemElementName to routePartitionId or
                ' routePartitionName; if the chosen name does not fit the value's type, for
                ' example routePartition with a String, serialization fails.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType4
            Get
                ' Excluded from the XML by XmlIgnore; it exists only to name the element that Item
                ' is written as or was read from.
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPickupGroupMember
        
        ''' <summary>
        ''' Priority kept as String although the schema type is nonNegativeInteger, so "0" is in
        ''' range and ordering by priority needs a numeric parse first.
        ''' </summary>
        Private priorityField As String
        
        ''' <summary>
        ''' Holds one of three alternatives: a pickupGroupName String, an
        ''' XPickupGroupMemberPickupDNAndPartition or an XPickupGroupMemberPickupGroup. Only one is
        ''' a String, so the type alone decides the element name.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Mapped to the uuid attribute of the member element.
        ''' </summary>
        Private uuidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property priority() As String
            Get
                Return Me.priorityField
            End Get
            Set
                Me.priorityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("pickupGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("pickupDNAndPartition", GetType(XPickupGroupMemberPickupDNAndPartition), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("pickupGroup", GetType(XPickupGroupMemberPickupGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' The result's type shows which alternative the message carried; a String came
                ' from pickupGroupName.
                Return Me.itemField
            End Get
            Set
                ' Any type other than the three listed makes serialization fail.
                Me.itemField = value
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
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XPickupGroupMemberPickupGroup
        
        ''' <summary>
        ''' Written as an attribute of the pickupGroup element, alongside the text that Value
        ''' carries.
        ''' </summary>
        Private uuidField As String
        
        ''' <summary>
        ''' Carries the element's text content, so one pickupGroup element holds both a uuid
        ''' attribute and a text value.
        ''' </summary>
        Private valueField As String
        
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
        <System.Xml.Serialization.XmlTextAttribute()>  _
        Public Property Value() As String
            Get
                ' After reading, holds the text between the pickupGroup tags; Nothing when the
                ' element had no text.
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPilotHuntGroupMember
        
        ''' <summary>
        ''' Sort order kept as a nonNegativeInteger String; comparing members by it needs a numeric
        ''' parse, because as strings "10" sorts before "9".
        ''' </summary>
        Private sortOrderField As String
        
        ''' <summary>
        ''' Holds either device member info or user member info; each is its own type, so the
        ''' runtime type picks deviceMemberInfo or userMemberInfo.
        ''' </summary>
        Private itemField As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property sortOrder() As String
            Get
                Return Me.sortOrderField
            End Get
            Set
                Me.sortOrderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("deviceMemberInfo", GetType(XPilotHuntGroupMemberDeviceMemberInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("userMemberInfo", GetType(XPilotHuntGroupMemberUserMemberInfo), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' Callers must check whether the result is XPilotHuntGroupMemberDeviceMemberInfo
                ' or XPilotHuntGroupMemberUserMemberInfo before using it.
                Return Me.itemField
            End Get
            Set
                ' Any value that is neither member-info type makes serialization fail.
                Me.itemField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XPilotHuntGroupMemberDeviceMemberInfo
        
        ''' <summary>
        ''' Sent only when alwaysRouteSpecified is True; its default False is otherwise never
        ''' written.
        ''' </summary>
        Private alwaysRouteField As Boolean
        
        ''' <summary>
        ''' The serializer sets this to True on reading an alwaysRoute element, so False after
        ''' reading means the message lacked it.
        ''' </summary>
        Private alwaysRouteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Typed as the concrete XNPDirectoryNumber, so it is written as a plain dirn element
        ''' holding the inherited XNumPlan elements followed by that type's own.
        ''' </summary>
        Private dirnField As XNPDirectoryNumber
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alwaysRoute() As Boolean
            Get
                Return Me.alwaysRouteField
            End Get
            Set
                ' Assigning this alone does not send it; alwaysRouteSpecified must also be True.
                Me.alwaysRouteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property alwaysRouteSpecified() As Boolean
            Get
                ' Excluded from the XML by XmlIgnore; it only switches the alwaysRoute element on
                ' or off.
                Return Me.alwaysRouteFieldSpecified
            End Get
            Set
                Me.alwaysRouteFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dirn() As XNPDirectoryNumber
            Get
                ' Nothing after reading means the message had no dirn element.
                Return Me.dirnField
            End Get
            Set
                Me.dirnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XPilotHuntGroupMemberUserMemberInfo
        
        ''' <summary>
        ''' Line index kept as a nonNegativeInteger String, so "0" is in range; nothing here checks
        ''' it.
        ''' </summary>
        Private lineIndexField As String
        
        ''' <summary>
        ''' Typed Object with no listed alternatives, so the value's runtime type decides how it is
        ''' written and read values may not come back as String; callers must check the type before
        ''' using it.
        ''' </summary>
        Private pilotUserIdField As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property lineIndex() As String
            Get
                Return Me.lineIndexField
            End Get
            Set
                Me.lineIndexField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pilotUserId() As Object
            Get
                ' Test the result's type rather than casting it straight to String.
                Return Me.pilotUserIdField
            End Get
            Set
                Me.pilotUserIdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XPilotHuntGroup
        
        ''' <summary>
        ''' Holds the pilot point either by pilotPointName as a String or as an
        ''' XPilotHuntGroupPilotPoint object.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Array of members written inside a members wrapper with one member element for each
        ''' entry, in array order.
        ''' </summary>
        Private membersField() As XPilotHuntGroupMember
        
        ''' <summary>
        ''' Mapped to the uuid attribute of the hunt group element.
        ''' </summary>
        Private uuidField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("pilotPointName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("pilotPoint", GetType(XPilotHuntGroupPilotPoint), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                ' A String result came from pilotPointName and an XPilotHuntGroupPilotPoint result
                ' from pilotPoint.
                Return Me.itemField
            End Get
            Set
                ' The runtime type chooses the pilot point element name, and any other type makes
                ' serialization fail.
                Me.itemField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property members() As XPilotHuntGroupMember()
            Get
                ' After reading, an absent members wrapper leaves Nothing while an empty wrapper
                ' gives a zero-length array.
                Return Me.membersField
            End Get
            Set
                ' Nothing omits the members wrapper and a zero-length array writes it empty; array
                ' order becomes member element order, which is separate from each member's
                ' sortOrder.
                Me.membersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                ' Holds the uuid attribute read from or written to the hunt group element.
                Return Me.uuidField
            End Get
            Set
                Me.uuidField = value
            End Set
        End Property
    End Class
End Namespace
