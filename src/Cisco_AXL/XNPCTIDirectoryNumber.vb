' Defines the XML data classes for numbering-plan entries sent to and read from the AXL API:
' directory numbers with CTI and message-waiting variants, route patterns and hunt pilots under an
' abstract pattern base, and directed call park, meet-me and conference entries. None of them hold
' logic; each property reads or writes one private field, and XmlSerializer attributes decide
' element names, nil handling and which derived or alternative type an element maps to. Recurring
' rules: a value-type property is written only when its XmlIgnore'd Specified flag is True, and
' each Object-typed ItemN carries either a name string or a full object, chosen by its runtime
' type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Adds one more forward setting to everything XNPDirectoryNumber carries; the XmlInclude on
    ''' XNPDirectoryNumber is what lets an instance of this class stand where the base type is
    ''' declared, in which case the serializer tags the element with xsi:type and writes the base
    ''' members before callForwardCTIFailure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPCTIDirectoryNumber
        Inherits ReportTool.Cisco_AXL.XNPDirectoryNumber
        
        ''' <summary>
        ''' Left as Nothing by default, and because the element is not marked nullable, a Nothing
        ''' value is simply omitted from the XML rather than sent as an empty or nil element.
        ''' </summary>
        Private callForwardCTIFailureField As XCallForwardInfo
        
        ''' <summary>
        ''' No name is given in the attribute, so the element name is the property name as spelled
        ''' here; renaming the property changes the XML element and breaks the exchange with the
        ''' server.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardCTIFailure() As XCallForwardInfo
            Get
                Return Me.callForwardCTIFailureField
            End Get
            Set
                Me.callForwardCTIFailureField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Directed call park entry on the shared XNumPlan base; its own members are the retrieval
    ''' prefix, the reversion pattern and a calling search space that may be given either by name or
    ''' as a full object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPDirectedCallPark
        Inherits ReportTool.Cisco_AXL.XNumPlan
        
        ''' <summary>
        ''' Plain string elements: Nothing omits the element, while an empty string is still written
        ''' as an empty element, so the two are not interchangeable when sending.
        ''' </summary>
        Private retrievalPrefixField As String
        
        Private reversionPatternField As String
        
        Private item1Field As Object
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property retrievalPrefix() As String
            Get
                Return Me.retrievalPrefixField
            End Get
            Set
                Me.retrievalPrefixField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property reversionPattern() As String
            Get
                Return Me.reversionPatternField
            End Get
            Set
                Me.reversionPatternField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holds exactly one of two alternatives and the runtime type picks the element: a String
        ''' such as "CSS_A" is written as revertCSSName, an XNPDirectedCallParkRevertCSS instance as
        ''' revertCSS, and Nothing writes neither. Reading works the other way round, so callers
        ''' must test the type with TypeOf before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("revertCSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("revertCSS", GetType(XNPDirectedCallParkRevertCSS), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Adds no members to XCallingSearchSpace; it exists so the revertCSS alternative maps to its
    ''' own CLR type. The value stored in XNPDirectedCallPark.Item1 must be an instance of this
    ''' class, since a bare XCallingSearchSpace does not match either declared element type.
    ''' AnonymousType means it has no schema type name of its own and appears only as the content of
    ''' revertCSS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XNPDirectedCallParkRevertCSS
        Inherits ReportTool.Cisco_AXL.XCallingSearchSpace
    End Class
    
    ''' <summary>
    ''' Base for directory numbers; XmlInclude lists XNPMessageWaiting and XNPCTIDirectoryNumber so
    ''' a property declared as this type can carry either subclass and the serializer can read them
    ''' back from xsi:type. A subclass missing from these attributes would not be recognized when it
    ''' appears in place of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportTool.Cisco_AXL.XNPMessageWaiting)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportTool.Cisco_AXL.XNPCTIDirectoryNumber))>  _
    Public Class XNPDirectoryNumber
        Inherits ReportTool.Cisco_AXL.XNumPlan
        
        Private item1Field As Object
        
        Private aarDestinationMaskField As String
        
        ''' <summary>
        ''' The Boolean fields that have a companion ...FieldSpecified flag are sent only when that
        ''' flag is True; the value field alone has no effect on the output.
        ''' </summary>
        Private aarKeepCallHistoryField As Boolean
        
        Private aarKeepCallHistoryFieldSpecified As Boolean
        
        Private aarVoiceMailEnabledField As Boolean
        
        Private aarVoiceMailEnabledFieldSpecified As Boolean
        
        Private callForwardAllField As XCallForwardInfo
        
        Private callForwardBusyField As XCallForwardInfo
        
        Private callForwardBusyIntField As XCallForwardInfo
        
        Private callForwardNoAnswerField As XCallForwardInfo
        
        Private callForwardNoAnswerIntField As XCallForwardInfo
        
        Private callForwardNoCoverageField As XCallForwardInfo
        
        Private callForwardNoCoverageIntField As XCallForwardInfo
        
        Private callForwardOnFailureField As XCallForwardInfo
        
        Private callForwardAlternatePartyField As XCallForwardInfo
        
        Private callForwardNotRegisteredField As XCallForwardInfo
        
        Private callForwardNotRegisteredIntField As XCallForwardInfo
        
        Private item2Field As Object
        
        Private autoAnswerField As String
        
        Private networkHoldMOHAudioSourceIdField As String
        
        Private userHoldMOHAudioSourceIdField As String
        
        Private cfaCSSClauseField As String
        
        Private alertingNameField As String
        
        Private asciiAlertingNameField As String
        
        Private item3Field As Object
        
        Private item4Field As Object
        
        Private item5Field As Object
        
        Private patternPrecedenceField As String
        
        Private releaseCauseField As String
        
        Private hrDurationField As Long
        
        Private hrDurationFieldSpecified As Boolean
        
        Private hrIntervalField As Long
        
        Private hrIntervalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable enum so that "no policy" can be told apart from the enum's zero value; it
        ''' starts as Nothing because the constructor sets nothing.
        ''' </summary>
        Private cfaCSSPolicyField As Global.System.Nullable(Of XCFACSSActivationPolicy)
        
        ''' <summary>
        ''' Only chains to XNumPlan, so every field here keeps its type default: Nothing for
        ''' references and the nullable policy, False for the Booleans and Specified flags, 0 for
        ''' the Long fields. A freshly built instance therefore sends none of the Specified-gated or
        ''' Nothing-valued elements.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Either aarNeighborhoodName as a String or aarNeighborhood as an XAARNeighborhood, chosen
        ''' by runtime type; for example, setting "AAR_1" writes aarNeighborhoodName, and any other
        ''' runtime type makes serialization fail because no element is declared for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("aarNeighborhoodName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("aarNeighborhood", GetType(XAARNeighborhood), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable makes Nothing go out as an element marked xsi:nil="true" instead of being
        ''' dropped, so the server receives an explicit empty value; an incoming nil element reads
        ''' back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property aarDestinationMask() As String
            Get
                Return Me.aarDestinationMaskField
            End Get
            Set
                Me.aarDestinationMaskField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to True is not enough to send it: aarKeepCallHistorySpecified must also be
        ''' True, otherwise the element is left out entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property aarKeepCallHistory() As Boolean
            Get
                Return Me.aarKeepCallHistoryField
            End Get
            Set
                Me.aarKeepCallHistoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; the serializer consults it while writing and
        ''' sets it to True while reading whenever the aarKeepCallHistory element was present, so
        ''' after a read False means "absent", not "False".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aarKeepCallHistorySpecified() As Boolean
            Get
                Return Me.aarKeepCallHistoryFieldSpecified
            End Get
            Set
                Me.aarKeepCallHistoryFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property aarVoiceMailEnabled() As Boolean
            Get
                Return Me.aarVoiceMailEnabledField
            End Get
            Set
                Me.aarVoiceMailEnabledField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aarVoiceMailEnabledSpecified() As Boolean
            Get
                Return Me.aarVoiceMailEnabledFieldSpecified
            End Get
            Set
                Me.aarVoiceMailEnabledFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each call-forward setting is an independent XCallForwardInfo reference; Nothing omits
        ''' the element, and no property here copies or links one forward setting to another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardAll() As XCallForwardInfo
            Get
                Return Me.callForwardAllField
            End Get
            Set
                Me.callForwardAllField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardBusy() As XCallForwardInfo
            Get
                Return Me.callForwardBusyField
            End Get
            Set
                Me.callForwardBusyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The ...Int variants are separate fields from their plain counterparts, so setting
        ''' callForwardBusy leaves callForwardBusyInt untouched and each must be filled on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardBusyInt() As XCallForwardInfo
            Get
                Return Me.callForwardBusyIntField
            End Get
            Set
                Me.callForwardBusyIntField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoAnswer() As XCallForwardInfo
            Get
                Return Me.callForwardNoAnswerField
            End Get
            Set
                Me.callForwardNoAnswerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoAnswerInt() As XCallForwardInfo
            Get
                Return Me.callForwardNoAnswerIntField
            End Get
            Set
                Me.callForwardNoAnswerIntField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoCoverage() As XCallForwardInfo
            Get
                Return Me.callForwardNoCoverageField
            End Get
            Set
                Me.callForwardNoCoverageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNoCoverageInt() As XCallForwardInfo
            Get
                Return Me.callForwardNoCoverageIntField
            End Get
            Set
                Me.callForwardNoCoverageIntField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardOnFailure() As XCallForwardInfo
            Get
                Return Me.callForwardOnFailureField
            End Get
            Set
                Me.callForwardOnFailureField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardAlternateParty() As XCallForwardInfo
            Get
                Return Me.callForwardAlternatePartyField
            End Get
            Set
                Me.callForwardAlternatePartyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNotRegistered() As XCallForwardInfo
            Get
                Return Me.callForwardNotRegisteredField
            End Get
            Set
                Me.callForwardNotRegisteredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callForwardNotRegisteredInt() As XCallForwardInfo
            Get
                Return Me.callForwardNotRegisteredIntField
            End Get
            Set
                Me.callForwardNotRegisteredIntField = value
            End Set
        End Property
        
        ''' <summary>
        ''' One of callPickupGroupName (String) or callPickupGroup (XNPCallPickupGroup), picked by
        ''' the runtime type of the value, with Nothing writing neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("callPickupGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("callPickupGroup", GetType(XNPCallPickupGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as free text; no check on its content is made here, so whatever string is set is
        ''' written as is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property autoAnswer() As String
            Get
                Return Me.autoAnswerField
            End Get
            Set
                Me.autoAnswerField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type is nonNegativeInteger but the value is held as a String, so no numeric
        ''' range applies in this class; with IsNullable, Nothing is sent as a nil element rather
        ''' than being omitted.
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
        
        ''' <summary>
        ''' Follows the same rules as networkHoldMOHAudioSourceId and is stored separately, so both
        ''' must be set when the same source is meant for network and user hold.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger", IsNullable:=true)>  _
        Public Property userHoldMOHAudioSourceId() As String
            Get
                Return Me.userHoldMOHAudioSourceIdField
            End Get
            Set
                Me.userHoldMOHAudioSourceIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cfaCSSClause() As String
            Get
                Return Me.cfaCSSClauseField
            End Get
            Set
                Me.cfaCSSClauseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable element: Nothing becomes xsi:nil, which differs from an empty string written as
        ''' an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property alertingName() As String
            Get
                Return Me.alertingNameField
            End Get
            Set
                Me.alertingNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property asciiAlertingName() As String
            Get
                Return Me.asciiAlertingNameField
            End Get
            Set
                Me.asciiAlertingNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Either presenceGroup as an XPresenceGroup or presenceGroupName as a String, resolved by
        ''' runtime type like the other ItemN members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("presenceGroup", GetType(XPresenceGroup), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("presenceGroupName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item3() As Object
            Get
                Return Me.item3Field
            End Get
            Set
                Me.item3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Either shareLineAppearanceCSSName as a String or shareLineAppearanceCSS, which must be
        ''' an XNPDirectoryNumberShareLineAppearanceCSS instance rather than a plain
        ''' XCallingSearchSpace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("shareLineAppearanceCSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("shareLineAppearanceCSS", GetType(XNPDirectoryNumberShareLineAppearanceCSS), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item4() As Object
            Get
                Return Me.item4Field
            End Get
            Set
                Me.item4Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Either voiceMailProfile as an XVoiceMailProfile or voiceMailProfileName as a String,
        ''' chosen by runtime type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("voiceMailProfile", GetType(XVoiceMailProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("voiceMailProfileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item5() As Object
            Get
                Return Me.item5Field
            End Get
            Set
                Me.item5Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' This field and releaseCause are separate from the like-named members of XNPPattern; the
        ''' two class trees share only XNumPlan, so nothing links them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternPrecedence() As String
            Get
                Return Me.patternPrecedenceField
            End Get
            Set
                Me.patternPrecedenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property releaseCause() As String
            Get
                Return Me.releaseCauseField
            End Get
            Set
                Me.releaseCauseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Long value that is written only when hrDurationSpecified is True; setting it to 0 with
        ''' the flag on still sends an element with 0, while leaving the flag off sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hrDuration() As Long
            Get
                Return Me.hrDurationField
            End Get
            Set
                Me.hrDurationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serializer-only flag for hrDuration: set it together with the value when sending, and
        ''' read it after deserializing to learn whether the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hrDurationSpecified() As Boolean
            Get
                Return Me.hrDurationFieldSpecified
            End Get
            Set
                Me.hrDurationFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as hrDuration, with its own hrIntervalSpecified flag, so one can be sent
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hrInterval() As Long
            Get
                Return Me.hrIntervalField
            End Get
            Set
                Me.hrIntervalField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hrIntervalSpecified() As Boolean
            Get
                Return Me.hrIntervalFieldSpecified
            End Get
            Set
                Me.hrIntervalFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is written as a nil element because IsNullable is set, and a nil element reads
        ''' back as Nothing; a value carries the enum name of the XCFACSSActivationPolicy member.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property cfaCSSPolicy() As Global.System.Nullable(Of XCFACSSActivationPolicy)
            Get
                Return Me.cfaCSSPolicyField
            End Get
            Set
                Me.cfaCSSPolicyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Empty subclass of XCallingSearchSpace that gives the shareLineAppearanceCSS alternative of
    ''' XNPDirectoryNumber.Item4 its own CLR type; it has no schema type name and appears only
    ''' inside that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XNPDirectoryNumberShareLineAppearanceCSS
        Inherits ReportTool.Cisco_AXL.XCallingSearchSpace
    End Class
    
    ''' <summary>
    ''' Hunt pilot, one of the two concrete patterns under XNPPattern, adding a hunt-list
    ''' destination and two hunt forward settings to the inherited pattern members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPHuntPilot
        Inherits ReportTool.Cisco_AXL.XNPPattern
        
        ''' <summary>
        ''' The destination is wrapped in its own class, so the XML has a destination element
        ''' containing either huntListName or huntList.
        ''' </summary>
        Private destinationField As XNPHuntPilotDestination
        
        Private forwardHuntBusyField As XHuntForwardInfo
        
        Private forwardHuntNoAnswerField As XHuntForwardInfo
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destination() As XNPHuntPilotDestination
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is taken from the property name, so it is written with a capital F as
        ''' ForwardHuntBusy; ForwardHuntNoAnswer below follows the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ForwardHuntBusy() As XHuntForwardInfo
            Get
                Return Me.forwardHuntBusyField
            End Get
            Set
                Me.forwardHuntBusyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ForwardHuntNoAnswer() As XHuntForwardInfo
            Get
                Return Me.forwardHuntNoAnswerField
            End Get
            Set
                Me.forwardHuntNoAnswerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper with a single alternative, written as the content of the destination element of
    ''' XNPHuntPilot and having no schema type name of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XNPHuntPilotDestination
        
        Private itemField As Object
        
        ''' <summary>
        ''' A String goes out as huntListName and an XHuntList as huntList; Nothing leaves the
        ''' destination element empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("huntListName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("huntList", GetType(XHuntList), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Meet-me entry on the XNumPlan base whose own member is a minimum device security level.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPMeetMe
        Inherits ReportTool.Cisco_AXL.XNumPlan
        
        ''' <summary>
        ''' Enum field with no Specified flag, so it is always written; a new instance sends the
        ''' enum's zero value unless it is set.
        ''' </summary>
        Private minimumSecurityLevelField As XDeviceSecurityMode
        
        Public Sub New()
            MyBase.New
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property minimumSecurityLevel() As XDeviceSecurityMode
            Get
                Return Me.minimumSecurityLevelField
            End Get
            Set
                Me.minimumSecurityLevelField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Directory number variant for message waiting; it inherits every XNPDirectoryNumber member
    ''' and is listed in that class's XmlInclude so it can travel under the base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPMessageWaiting
        Inherits ReportTool.Cisco_AXL.XNPDirectoryNumber
        
        ''' <summary>
        ''' Written on every serialization because there is no Specified flag; a new instance sends
        ''' False.
        ''' </summary>
        Private isMessageWaitingOnField As Boolean
        
        ''' <summary>
        ''' Typed directly as XCallingSearchSpace, unlike the name-or-object ItemN members, so only
        ''' a full object can be given and Nothing omits it.
        ''' </summary>
        Private mwiCSSField As XCallingSearchSpace
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isMessageWaitingOn() As Boolean
            Get
                Return Me.isMessageWaitingOnField
            End Get
            Set
                Me.isMessageWaitingOnField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mwiCSS() As XCallingSearchSpace
            Get
                Return Me.mwiCSSField
            End Get
            Set
                Me.mwiCSSField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Abstract base for XNPRoutePattern and XNPHuntPilot; MustInherit means it is never
    ''' instantiated, so the serializer relies on the XmlInclude list and xsi:type to choose which
    ''' concrete class to build when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportTool.Cisco_AXL.XNPRoutePattern)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ReportTool.Cisco_AXL.XNPHuntPilot))>  _
    Public MustInherit Class XNPPattern
        Inherits ReportTool.Cisco_AXL.XNumPlan
        
        ''' <summary>
        ''' Boolean without a Specified flag, so it is always written and a new instance sends
        ''' False.
        ''' </summary>
        Private blockEnableField As Boolean
        
        Private calledPartyTransformationMaskField As String
        
        Private callingPartyTransformationMaskField As String
        
        Private useCallingPartyPhoneMaskField As String
        
        Private callingPartyPrefixDigitsField As String
        
        Private item1Field As Object
        
        Private dialPlanWizardGenIdField As String
        
        Private item2Field As Object
        
        Private messageWaitingField As String
        
        Private networkLocationField As String
        
        Private patternUrgencyField As Boolean
        
        Private patternUrgencyFieldSpecified As Boolean
        
        Private prefixDigitsOutField As String
        
        Private item3Field As Object
        
        Private callingLinePresentationBitField As String
        
        Private callingNamePresentationBitField As String
        
        Private connectedLinePresentationBitField As String
        
        Private connectedNamePresentationBitField As String
        
        Private supportOverlapSendingField As Boolean
        
        Private supportOverlapSendingFieldSpecified As Boolean
        
        Private patternPrecedenceField As String
        
        Private releaseCauseField As String
        
        Private allowDeviceOverrideField As Boolean
        
        Private provideOutsideDialtoneField As Boolean
        
        ''' <summary>
        ''' The XmlSerializer creates objects through this parameterless constructor, so these two
        ''' assignments are what make an absent element come back True. Without them a True value
        ''' would be omitted on write (see DefaultValue below) yet read back as False, losing it in
        ''' a round trip.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.allowDeviceOverrideField = true
            Me.provideOutsideDialtoneField = true
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property blockEnable() As Boolean
            Get
                Return Me.blockEnableField
            End Get
            Set
                Me.blockEnableField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property calledPartyTransformationMask() As String
            Get
                Return Me.calledPartyTransformationMaskField
            End Get
            Set
                Me.calledPartyTransformationMaskField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyTransformationMask() As String
            Get
                Return Me.callingPartyTransformationMaskField
            End Get
            Set
                Me.callingPartyTransformationMaskField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property useCallingPartyPhoneMask() As String
            Get
                Return Me.useCallingPartyPhoneMaskField
            End Get
            Set
                Me.useCallingPartyPhoneMaskField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callingPartyPrefixDigits() As String
            Get
                Return Me.callingPartyPrefixDigitsField
            End Get
            Set
                Me.callingPartyPrefixDigitsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Either dialPlan as an XDialPlan or dialPlanName as a String, chosen by runtime type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dialPlan", GetType(XDialPlan), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("dialPlanName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item1() As Object
            Get
                Return Me.item1Field
            End Get
            Set
                Me.item1Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' nonNegativeInteger held as a String and not marked nullable, so Nothing omits the
        ''' element instead of sending nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property dialPlanWizardGenId() As String
            Get
                Return Me.dialPlanWizardGenIdField
            End Get
            Set
                Me.dialPlanWizardGenIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Either digitDiscardInstruction as an XDigitDiscardInstruction or
        ''' digitDiscardInstructionName as a String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("digitDiscardInstruction", GetType(XDigitDiscardInstruction), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("digitDiscardInstructionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item2() As Object
            Get
                Return Me.item2Field
            End Get
            Set
                Me.item2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageWaiting() As String
            Get
                Return Me.messageWaitingField
            End Get
            Set
                Me.messageWaitingField = value
            End Set
        End Property
        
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
        ''' Written only when patternUrgencySpecified is True; supportOverlapSending below follows
        ''' the same pattern with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternUrgency() As Boolean
            Get
                Return Me.patternUrgencyField
            End Get
            Set
                Me.patternUrgencyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property patternUrgencySpecified() As Boolean
            Get
                Return Me.patternUrgencyFieldSpecified
            End Get
            Set
                Me.patternUrgencyFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prefixDigitsOut() As String
            Get
                Return Me.prefixDigitsOutField
            End Get
            Set
                Me.prefixDigitsOutField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Either routeFilterName as a String or routeFilter as an XRouteFilter, chosen by runtime
        ''' type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routeFilterName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeFilter", GetType(XRouteFilter), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Item3() As Object
            Get
                Return Me.item3Field
            End Get
            Set
                Me.item3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' This and the three following presentation settings are plain strings with no checking
        ''' here; each is omitted when Nothing.
        ''' </summary>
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
        Public Property callingNamePresentationBit() As String
            Get
                Return Me.callingNamePresentationBitField
            End Get
            Set
                Me.callingNamePresentationBitField = value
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
        Public Property connectedNamePresentationBit() As String
            Get
                Return Me.connectedNamePresentationBitField
            End Get
            Set
                Me.connectedNamePresentationBitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property supportOverlapSending() As Boolean
            Get
                Return Me.supportOverlapSendingField
            End Get
            Set
                Me.supportOverlapSendingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property supportOverlapSendingSpecified() As Boolean
            Get
                Return Me.supportOverlapSendingFieldSpecified
            End Get
            Set
                Me.supportOverlapSendingFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property patternPrecedence() As String
            Get
                Return Me.patternPrecedenceField
            End Get
            Set
                Me.patternPrecedenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property releaseCause() As String
            Get
                Return Me.releaseCauseField
            End Get
            Set
                Me.releaseCauseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(True) makes the serializer leave this element out whenever the value is
        ''' True, so the XML carries it only when it is False. The backing field starts as True, so
        ''' a new instance sends nothing unless the property is set to False, and a missing element
        ''' reads as True.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property allowDeviceOverride() As Boolean
            Get
                Return Me.allowDeviceOverrideField
            End Get
            Set
                Me.allowDeviceOverrideField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same rule as allowDeviceOverride applies: True is omitted from the XML and False is
        ''' written, and the field starts as True.
        ''' </summary>
        <System.ComponentModel.DefaultValueAttribute(true),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property provideOutsideDialtone() As Boolean
            Get
                Return Me.provideOutsideDialtoneField
            End Get
            Set
                Me.provideOutsideDialtoneField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Route pattern, the second concrete class under XNPPattern, adding a destination that needs
    ''' an explicit choice of element, authorization and client code settings, a tag pair and an
    ''' ISDN element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPRoutePattern
        Inherits ReportTool.Cisco_AXL.XNPPattern
        
        ''' <summary>
        ''' Nothing omits the destination element; when present, its content depends on both Item
        ''' and ItemElementName in XNPRoutePatternDestination.
        ''' </summary>
        Private destinationField As XNPRoutePatternDestination
        
        Private authorizationCodeRequiredField As Boolean
        
        Private authorizationCodeRequiredFieldSpecified As Boolean
        
        Private authorizationLevelRequiredField As String
        
        Private clientCodeRequiredField As Boolean
        
        Private clientCodeRequiredFieldSpecified As Boolean
        
        Private withTagField As String
        
        Private withValueClauseField As String
        
        Private isdnNSFInfoElementField As XNPRoutePatternIsdnNSFInfoElement
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property destination() As XNPRoutePatternDestination
            Get
                Return Me.destinationField
            End Get
            Set
                Me.destinationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sent only when authorizationCodeRequiredSpecified is True, and clientCodeRequired works
        ''' the same way with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property authorizationCodeRequired() As Boolean
            Get
                Return Me.authorizationCodeRequiredField
            End Get
            Set
                Me.authorizationCodeRequiredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property authorizationCodeRequiredSpecified() As Boolean
            Get
                Return Me.authorizationCodeRequiredFieldSpecified
            End Get
            Set
                Me.authorizationCodeRequiredFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Schema nonNegativeInteger held as a String and not nullable, so Nothing leaves the
        ''' element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")>  _
        Public Property authorizationLevelRequired() As String
            Get
                Return Me.authorizationLevelRequiredField
            End Get
            Set
                Me.authorizationLevelRequiredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property clientCodeRequired() As Boolean
            Get
                Return Me.clientCodeRequiredField
            End Get
            Set
                Me.clientCodeRequiredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property clientCodeRequiredSpecified() As Boolean
            Get
                Return Me.clientCodeRequiredFieldSpecified
            End Get
            Set
                Me.clientCodeRequiredFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property withTag() As String
            Get
                Return Me.withTagField
            End Get
            Set
                Me.withTagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property withValueClause() As String
            Get
                Return Me.withValueClauseField
            End Get
            Set
                Me.withValueClauseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable element: Nothing is sent as a nil isdnNSFInfoElement rather than being dropped,
        ''' and an incoming nil reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property isdnNSFInfoElement() As XNPRoutePatternIsdnNSFInfoElement
            Get
                Return Me.isdnNSFInfoElementField
            End Get
            Set
                Me.isdnNSFInfoElementField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has no schema type name of its own and is written as the content of the route pattern's
    ''' destination element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XNPRoutePatternDestination
        
        Private itemField As Object
        
        ''' <summary>
        ''' Names which of the four elements Item is written as; the serializer reads it while
        ''' writing and sets it while reading.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType3
        
        ''' <summary>
        ''' Two alternatives share the String type, so runtime type alone cannot tell gatewayName
        ''' from routeListName; XmlChoiceIdentifier makes the serializer use ItemElementName
        ''' instead. For example, Item = "GW1" with the gatewayName choice writes gatewayName, and a
        ''' value whose type does not match the chosen element, such as an XRouteList with
        ''' gatewayName, is rejected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("gatewayName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeList", GetType(XRouteList), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("gateway", GetType(XDevice), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("routeListName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set together with Item on every assignment; leaving it at its default when a
        ''' different element is meant writes the value under the wrong element name or fails on a
        ''' type mismatch.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType3
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Group of ISDN network-specific facility values, written as the content of isdnNSFInfoElement
    ''' and having no schema type name of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Public Class XNPRoutePatternIsdnNSFInfoElement
        
        Private cicField As Object
        
        Private networkServiceProtocolField As Object
        
        Private networkServiceField As Object
        
        Private paramValueField As Object
        
        ''' <summary>
        ''' Typed as Object, so whatever runtime value is set is written with an xsi:type, and after
        ''' reading the caller must check the runtime type before using it; IsNullable sends Nothing
        ''' as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property cic() As Object
            Get
                Return Me.cicField
            End Get
            Set
                Me.cicField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Object-typed, but not nullable, so Nothing omits the element; networkService and
        ''' paramValue below follow the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property networkServiceProtocol() As Object
            Get
                Return Me.networkServiceProtocolField
            End Get
            Set
                Me.networkServiceProtocolField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property networkService() As Object
            Get
                Return Me.networkServiceField
            End Get
            Set
                Me.networkServiceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paramValue() As Object
            Get
                Return Me.paramValueField
            End Get
            Set
                Me.paramValueField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Conference entry on the XNumPlan base whose own member is a single mixer string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Class XNPConference
        Inherits ReportTool.Cisco_AXL.XNumPlan

        Private mixerField As String

        ''' <summary>
        ''' Plain string element: Nothing leaves it out and an empty string is written as an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property mixer() As String
            Get
                Return Me.mixerField
            End Get
            Set
                Me.mixerField = value
            End Set
        End Property
    End Class

End Namespace
