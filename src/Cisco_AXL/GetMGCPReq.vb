' Defines the XML message shapes for a set of SOAP lookups. Request classes name one target by one
' of two alternative identifiers. Response classes carry a single return wrapper that holds the
' fetched record. Completion-argument classes hand a finished asynchronous call's response to the
' caller. To build a request, set a choice value together with its element-name selector, and
' XmlSerializer writes the tag the selector picks. Responses are read into a Res object whose
' return property exposes the record, and each completion-argument Result rethrows any recorded
' failure before casting the first result slot.
Option Strict Off
Option Explicit On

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
    Public Partial Class GetMGCPReq
        Inherits APIRequest

        ''' <summary>
        ''' Holds the identifier text only; the element name it is written under comes from
        ''' itemElementNameField, so the same string can mean a uuid or a domain name.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Selector for Item, read by XmlSerializer through the ItemElementName choice identifier.
        ''' If never assigned it holds the enum's zero value, so the tag written is whichever member
        ''' has that value; set it explicitly whenever Item is set.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType73

        ''' <summary>
        ''' Written as either a uuid or a domainName element, never both. On write,
        ''' XmlChoiceIdentifier makes the serializer look up ItemElementName to choose the tag. On
        ''' read, it sets ItemElementName from the tag it found. Example: Item = "abc" with
        ''' ItemElementName on its domainName member gives &lt;domainName&gt;abc&lt;/domainName&gt;.
        ''' If Item is Nothing, no element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("domainName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the selector out of the XML, because its value is expressed as the tag
        ''' name of Item rather than as its own element. After deserialization, read it to learn
        ''' which identifier the message used.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType73
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType73)
                Me.itemElementNameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMGCPRes
        Inherits APIResponse

        ''' <summary>
        ''' Stays Nothing when the response body has no return element, so check it before reaching
        ''' into the record.
        ''' </summary>
        Private returnField As GetMGCPResReturn

        ''' <summary>
        ''' The brackets escape the VB keyword. With no name given, the element is serialized as
        ''' &lt;return&gt;, and Unqualified writes it without the namespace the type declares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetMGCPResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetMGCPResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetMGCPResReturn

        ''' <summary>
        ''' The enclosing type is marked AnonymousType, so it maps to an unnamed schema type nested
        ''' inside return. It is read purely by position under that element, not by a type name of
        ''' its own.
        ''' </summary>
        Private mgcpField As XMGCP

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property mgcp() As XMGCP
            Get
                Return Me.mgcpField
            End Get
            Set(ByVal value As XMGCP)
                Me.mgcpField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous mobile voice access fetch. They carry either the
    ''' call's result array or the error and cancellation state kept by AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getMobileVoiceAccessCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw outputs of the finished call, kept as the same array reference that was passed in.
        ''' Only slot 0 is ever read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can create instances. The base constructor records
        ''' exception, cancelled and userState, which Result consults before touching the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result first calls RaiseExceptionIfNecessary. That throws
        ''' TargetInvocationException wrapping Error if the call failed, or
        ''' InvalidOperationException if it was cancelled, so only a successful call reaches the
        ''' cast.
        ''' </summary>
        Public ReadOnly Property Result() As GetMobileVoiceAccessRes
            Get
                Me.RaiseExceptionIfNecessary()
                ' An empty array throws IndexOutOfRangeException, a Nothing array throws
                ' NullReferenceException, and an object of another type throws
                ' InvalidCastException. A Nothing entry comes back as Nothing.
                Return CType(Me.results(0), GetMobileVoiceAccessRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMobileVoiceAccessReq

        ''' <summary>
        ''' Identifier text whose meaning, uuid or pattern, is fixed by itemElementNameField.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Chooses between the uuid and pattern tags. Its zero default selects whichever member has
        ''' value zero, so assign it together with Item.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType19

        ''' <summary>
        ''' Exactly one of uuid or pattern is emitted, chosen by ItemElementName. Example: Item =
        ''' "1000" with the pattern member selected writes &lt;pattern&gt;1000&lt;/pattern&gt;.
        ''' Reading a message with a uuid element sets ItemElementName to the uuid member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("pattern", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Not serialized itself; the serializer turns it into the tag name of Item and sets it
        ''' back on read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType19
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType19)
                Me.itemElementNameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMobileVoiceAccessRes

        ''' <summary>
        ''' Nothing until a response containing a return element has been read into this object.
        ''' </summary>
        Private returnField As GetMobileVoiceAccessResReturn

        ''' <summary>
        ''' Serialized under the element name return, escaped here because it is a VB keyword, and
        ''' written unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetMobileVoiceAccessResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetMobileVoiceAccessResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetMobileVoiceAccessResReturn

        ''' <summary>
        ''' Filled from the single child element of return. The wrapper is an anonymous schema type,
        ''' so it has no xsi:type of its own.
        ''' </summary>
        Private mobileVoiceAccessField As XMobileVoiceAccess

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property mobileVoiceAccess() As XMobileVoiceAccess
            Get
                Return Me.mobileVoiceAccessField
            End Get
            Set(ByVal value As XMobileVoiceAccess)
                Me.mobileVoiceAccessField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous mobility fetch, pairing the result array with the
    ''' base class's error and cancellation state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getMobilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Result array from the finished call, stored by reference. Slot 0 is expected to hold a
        ''' GetMobilityRes.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Only this assembly can construct it. The base arguments are what
        ''' RaiseExceptionIfNecessary later inspects.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetMobilityRes
            Get
                ' Throws before the cast if the call failed or was cancelled, so a caller that
                ' reads Result on an errored call gets the exception rather than a Nothing result.
                Me.RaiseExceptionIfNecessary()
                ' Casts slot 0. It fails with IndexOutOfRangeException on an empty array and
                ' InvalidCastException on a foreign type.
                Return CType(Me.results(0), GetMobilityRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMobilityReq

        ''' <summary>
        ''' First identifier slot, holding either a handoff number or a handoff uuid depending on
        ''' itemElementNameField.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Selector for the handoff choice only. It has no effect on the DTMF choice, which has its
        ''' own selector.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType25

        ''' <summary>
        ''' Second, independent identifier slot, holding either a DTMF uuid or a DTMF number
        ''' depending on item1ElementNameField.
        ''' </summary>
        Private item1Field As String

        ''' <summary>
        ''' Selector for the DTMF choice. Like the other selector, its zero default picks the enum's
        ''' zero-valued member unless assigned.
        ''' </summary>
        Private item1ElementNameField As Item1ChoiceType5

        ''' <summary>
        ''' Emits handoffNumber or handoffUuid, as ItemElementName picks. Setting Item without its
        ''' selector can label a number as a uuid, because the text is never inspected.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("handoffNumber", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("handoffUuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Ignored as an element. The serializer reads it to name Item's tag and writes it back
        ''' when parsing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType25
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType25)
                Me.itemElementNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Emits DTMFUuid or DTMFNumber according to Item1ElementName. Example: Item1 = "42" with
        ''' the DTMFNumber member writes &lt;DTMFNumber&gt;42&lt;/DTMFNumber&gt;, alongside
        ''' whichever handoff element Item produced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("DTMFUuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("DTMFNumber", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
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
        ''' Bound to Item1 by the name given in its XmlChoiceIdentifier, so renaming this property
        ''' breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property Item1ElementName() As Item1ChoiceType5
            Get
                Return Me.item1ElementNameField
            End Get
            Set(ByVal value As Item1ChoiceType5)
                Me.item1ElementNameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMobilityRes
        Inherits APIResponse

        ''' <summary>
        ''' Holds the parsed return wrapper, or Nothing if none was present.
        ''' </summary>
        Private returnField As GetMobilityResReturn

        ''' <summary>
        ''' Element name return, with brackets only escaping the keyword, written unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetMobilityResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetMobilityResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetMobilityResReturn

        ''' <summary>
        ''' The record delivered inside return. Its fields are defined by XMobility.
        ''' </summary>
        Private mobilityField As XMobility

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property mobility() As XMobility
            Get
                Return Me.mobilityField
            End Get
            Set(ByVal value As XMobility)
                Me.mobilityField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMOHAudioSourceByIDAndSourceReq
        Inherits APIRequest

        ''' <summary>
        ''' Identifier text, read as a source id or a uuid depending on itemElementNameField.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Picks between the sourceId and uuid tags. Assign it with Item, since the zero default
        ''' may not be the intended one.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType79

        ''' <summary>
        ''' The sourceId alternative is declared as an XSD nonNegativeInteger but held as a String,
        ''' so a value such as "3" is passed through as text. The uuid alternative carries no data
        ''' type. Only one of the two tags is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("sourceId", GetType(String), DataType:="nonNegativeInteger", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Not written as XML. It becomes Item's tag name on write and is set from the tag found on
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType79
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType79)
                Me.itemElementNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous music-on-hold audio source fetch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getMOHAudioSourceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Outputs of the finished call, kept by reference. Only the first element is used.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Internal constructor. It records failure and cancellation state in the base class for
        ''' later checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetMOHAudioSourceRes
            Get
                ' Rethrows a recorded failure or cancellation before any cast is attempted.
                Me.RaiseExceptionIfNecessary()
                ' The first slot must be a GetMOHAudioSourceRes or Nothing. Any other object
                ' throws InvalidCastException.
                Return CType(Me.results(0), GetMOHAudioSourceRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMOHAudioSourceRes
        Inherits APIResponse

        ''' <summary>
        ''' Nothing unless the response contained a return element.
        ''' </summary>
        Private returnField As GetMOHAudioSourceResReturn

        ''' <summary>
        ''' Maps to an unqualified return element. The brackets escape the keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetMOHAudioSourceResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetMOHAudioSourceResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetMOHAudioSourceResReturn

        ''' <summary>
        ''' Record read from the single child of return, typed as XMOHAudioSource.
        ''' </summary>
        Private mohAudioSourceField As XMOHAudioSource

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property mohAudioSource() As XMOHAudioSource
            Get
                Return Me.mohAudioSourceField
            End Get
            Set(ByVal value As XMOHAudioSource)
                Me.mohAudioSourceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous music-on-hold server fetch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getMOHServerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Result array stored as given. Slot 0 carries the typed response.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend constructor. exception and cancelled decide whether Result throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetMOHServerRes
            Get
                ' Throws for a failed or cancelled call, so check Error or Cancelled first to
                ' avoid exceptions.
                Me.RaiseExceptionIfNecessary()
                ' Casts slot 0 to GetMOHServerRes. An empty array fails with
                ' IndexOutOfRangeException.
                Return CType(Me.results(0), GetMOHServerRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetMOHServerRes
        Inherits APIResponse

        ''' <summary>
        ''' Nothing until a return element has been read.
        ''' </summary>
        Private returnField As GetMOHServerResReturn

        ''' <summary>
        ''' Serialized as return, unqualified. The keyword is escaped with brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetMOHServerResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetMOHServerResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetMOHServerResReturn

        ''' <summary>
        ''' Record delivered inside return, typed as XMOHServer.
        ''' </summary>
        Private mohServerField As XMOHServer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property mohServer() As XMOHServer
            Get
                Return Me.mohServerField
            End Get
            Set(ByVal value As XMOHServer)
                Me.mohServerField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous device count query.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getNumDevicesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw call outputs. Only index 0 is consulted.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Constructible only inside this assembly. The base class keeps the error and cancellation
        ''' flags.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetNumDevicesRes
            Get
                ' Throws when the call failed or was cancelled, instead of returning a partial
                ' result.
                Me.RaiseExceptionIfNecessary()
                ' Casts slot 0 to GetNumDevicesRes. Foreign types throw InvalidCastException.
                Return CType(Me.results(0), GetNumDevicesRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetNumDevicesReq
        Inherits APIRequest

        ''' <summary>
        ''' Single filter value, sent as the element named class. There is no choice here, so no
        ''' selector is needed.
        ''' </summary>
        Private classField As String

        ''' <summary>
        ''' Brackets escape the VB keyword. The element name taken from the member is therefore
        ''' class, written unqualified. A Nothing value omits the element.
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
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetNumDevicesRes
        Inherits APIResponse

        ''' <summary>
        ''' Count kept as text, because the element is declared as an XSD nonNegativeInteger and is
        ''' mapped to a String.
        ''' </summary>
        Private returnField As String

        ''' <summary>
        ''' Callers parse the text themselves. Example: a response of
        ''' &lt;return&gt;25&lt;/return&gt; leaves "25" here, and Long.Parse turns it into 25.
        ''' Nothing means the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="nonNegativeInteger")> _
        Public Property [return]() As String
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As String)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetCallParkReq)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTransPatternReq)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetDirectedCallParkReq)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetRoutePatternReq)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetHuntPilotReq)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetTransformationPatternReq)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetMeetMeReq)), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(GetLineReq))> _
    Partial Public MustInherit Class GetNumPlanPattern
        Inherits APIRequest

        ''' <summary>
        ''' Plain uuid element, written independently of the choice slots. Both uuid and pattern may
        ''' be set in one request.
        ''' </summary>
        Private uuidField As String

        ''' <summary>
        ''' Plain pattern element. Like uuid it is omitted when Nothing.
        ''' </summary>
        Private patternField As String

        ''' <summary>
        ''' Route partition identifier, read as an id or a name according to itemElementNameField.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Selects routePartitionId versus routePartitionName. It defaults to the enum's
        ''' zero-valued member.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType52

        ''' <summary>
        ''' Route filter identifier, read as a name or an id according to item1ElementNameField.
        ''' </summary>
        Private item1Field As String

        ''' <summary>
        ''' Selects routeFilterName versus routeFilterId, independently of the partition selector.
        ''' </summary>
        Private item1ElementNameField As Item1ChoiceType14

        ''' <summary>
        ''' Inherited by every derived request named in the XmlInclude list. Those entries are what
        ''' let XmlSerializer handle them through this abstract base.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property

        ''' <summary>
        ''' The pattern text is written as given. No matching or validation happens in this class.
        ''' </summary>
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
        ''' Emits routePartitionId or routePartitionName as ItemElementName picks. Example: Item =
        ''' "P1" with the name member writes
        ''' &lt;routePartitionName&gt;P1&lt;/routePartitionName&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routePartitionId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("routePartitionName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Not serialized. It is bound to Item by name through XmlChoiceIdentifier.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType52
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType52)
                Me.itemElementNameField = value
            End Set
        End Property

        ''' <summary>
        ''' Emits routeFilterName or routeFilterId, driven by Item1ElementName and independent of
        ''' the partition choice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("routeFilterName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("routeFilterId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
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
        ''' Ignored as XML. The serializer sets it from the tag it reads for Item1.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property Item1ElementName() As Item1ChoiceType14
            Get
                Return Me.item1ElementNameField
            End Get
            Set(ByVal value As Item1ChoiceType14)
                Me.item1ElementNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous phone fetch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getPhoneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Call outputs kept by reference. Slot 0 holds the response.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend constructor. Failure and cancellation go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetPhoneRes
            Get
                ' Rethrows a failure wrapped in TargetInvocationException, or throws
                ' InvalidOperationException on cancellation.
                Me.RaiseExceptionIfNecessary()
                ' Casts slot 0 to GetPhoneRes. An empty or Nothing array fails before any cast.
                Return CType(Me.results(0), GetPhoneRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetPhoneReq
        Inherits APIRequest

        ''' <summary>
        ''' Phone identifier text, either an id or a name depending on itemElementNameField.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Picks between the phoneId and phoneName tags. Assign it with Item.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType29

        ''' <summary>
        ''' Only one of phoneId or phoneName is written. Example: Item = "SEP001" with the phoneName
        ''' member writes &lt;phoneName&gt;SEP001&lt;/phoneName&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("phoneId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("phoneName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept out of the XML. It names Item's tag on write and records it on read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType29
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType29)
                Me.itemElementNameField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetPhoneRes
        Inherits APIResponse

        ''' <summary>
        ''' Nothing until a response with a return element is read.
        ''' </summary>
        Private returnField As GetPhoneResReturn

        ''' <summary>
        ''' Unqualified return element. The brackets escape the keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetPhoneResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetPhoneResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetPhoneResReturn

        ''' <summary>
        ''' Device record read from return, typed as XIPPhone.
        ''' </summary>
        Private deviceField As XIPPhone

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property device() As XIPPhone
            Get
                Return Me.deviceField
            End Get
            Set(ByVal value As XIPPhone)
                Me.deviceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous phone template fetch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getPhoneTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Result array stored as passed. Only the first entry is used.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Internal constructor. It feeds error and cancellation state to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetPhoneTemplateRes
            Get
                ' Throws if the call failed or was cancelled, so Result is only usable after
                ' success.
                Me.RaiseExceptionIfNecessary()
                ' Casts slot 0 to GetPhoneTemplateRes. Foreign types throw InvalidCastException.
                Return CType(Me.results(0), GetPhoneTemplateRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetPhoneTemplateRes
        Inherits APIResponse

        ''' <summary>
        ''' Nothing unless the response carried return.
        ''' </summary>
        Private returnField As GetPhoneTemplateResReturn

        ''' <summary>
        ''' Serialized as return, unqualified, with the brackets escaping the keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetPhoneTemplateResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetPhoneTemplateResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetPhoneTemplateResReturn

        ''' <summary>
        ''' Template record read from the child of return, typed as XPhoneTemplate.
        ''' </summary>
        Private phoneTemplateField As XPhoneTemplate

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property phoneTemplate() As XPhoneTemplate
            Get
                Return Me.phoneTemplateField
            End Get
            Set(ByVal value As XPhoneTemplate)
                Me.phoneTemplateField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous physical location fetch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getPhysicalLocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw call outputs. Index 0 carries the response.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend constructor. The base class records exception, cancelled and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetPhysicalLocationRes
            Get
                ' Rethrows recorded failure or cancellation before the cast.
                Me.RaiseExceptionIfNecessary()
                ' Casts slot 0 to GetPhysicalLocationRes. An empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0), GetPhysicalLocationRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetPhysicalLocationRes
        Inherits APIResponse

        ''' <summary>
        ''' Nothing until a return element is parsed.
        ''' </summary>
        Private returnField As GetPhysicalLocationResReturn

        ''' <summary>
        ''' Maps to return, unqualified. The brackets escape the keyword.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetPhysicalLocationResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetPhysicalLocationResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetPhysicalLocationResReturn

        ''' <summary>
        ''' Location record from return, typed as XPhysicalLocation.
        ''' </summary>
        Private physicalLocationField As XPhysicalLocation

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property physicalLocation() As XPhysicalLocation
            Get
                Return Me.physicalLocationField
            End Get
            Set(ByVal value As XPhysicalLocation)
                Me.physicalLocationField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for the asynchronous pilot point fetch.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Public Class getPilotPointCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Outputs of the call, stored by reference. Only slot 0 is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Constructible only within this assembly. The base holds error and cancellation state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetPilotPointRes
            Get
                ' Throws on failure or cancellation, so callers should check Error or Cancelled
                ' first.
                Me.RaiseExceptionIfNecessary()
                ' Casts slot 0 to GetPilotPointRes. Any other type throws InvalidCastException.
                Return CType(Me.results(0), GetPilotPointRes)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Partial Public Class GetPilotPointRes
        Inherits APIResponse

        ''' <summary>
        ''' Nothing until the response's return element is read.
        ''' </summary>
        Private returnField As GetPilotPointResReturn

        ''' <summary>
        ''' Serialized as return, unqualified, with the keyword escaped by brackets.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property [return]() As GetPilotPointResReturn
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As GetPilotPointResReturn)
                Me.returnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Partial Public Class GetPilotPointResReturn

        ''' <summary>
        ''' Pilot point record read from the single child of return, typed as XPilotPoint.
        ''' </summary>
        Private pilotPointField As XPilotPoint

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pilotPoint() As XPilotPoint
            Get
                Return Me.pilotPointField
            End Get
            Set(ByVal value As XPilotPoint)
                Me.pilotPointField = value
            End Set
        End Property
    End Class

End Namespace
