' Defines the XML shapes of requests and responses for a SOAP API's get operations, and the
' event-argument types that return their results from asynchronous calls. Request types carry the
' key to look up, either through their own choice members or through a GetNumPlanPattern base.
' Response types hold a single return element, and its anonymous inner type holds one payload
' object such as a pattern, realm, trunk or template. XmlSerializer does all the mapping from
' attributes: XmlType sets the namespace or marks a type as inline, and member attributes fix
' element names, attribute placement and unqualified form. Each completed-event type stores the
' raw results array of an asynchronous call and, when Result is read, throws if the call failed or
' was cancelled, then casts the first slot to the matching response type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetRoutePartitionResReturn
        
        ''' <summary>
        ''' Backing store for the routePartition element. It stays Nothing until a caller or
        ''' XmlSerializer sets it, and a Nothing value is left out of the XML when written.
        ''' AnonymousType on the class means the type has no schema name of its own, so it is
        ''' serialized only as the content of an enclosing element, never on its own.
        ''' </summary>
        Private routePartitionField As XRoutePartition
        
        ''' <summary>
        ''' Unqualified form writes &lt;routePartition&gt; in no namespace, even when the enclosing
        ''' type sits in the API namespace. Changing Form would change both the XML written and the
        ''' XML accepted on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property routePartition() As XRoutePartition
            Get
                Return Me.routePartitionField
            End Get
            Set
                Me.routePartitionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRoutePatternCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array handed to the constructor, not a copy. Result reads only index 0, so
        ''' after a successful call the array must have at least one element, and that element must
        ''' be the deserialized GetRoutePatternRes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, so only code in this project that completes
        ''' the asynchronous call can create these arguments. exception, cancelled and userState go
        ''' to AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing exception and cancelled to the base class is what lets
            ' RaiseExceptionIfNecessary decide later whether Result may be read at all.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed view of results(0). Reading it after a failed or cancelled call throws instead of
        ''' returning a value, so handlers should check Error or Cancelled first if they want to
        ''' avoid the exception.
        ''' </summary>
        Public ReadOnly Property Result() As GetRoutePatternRes
            Get
                ' RaiseExceptionIfNecessary checks Error first and throws a
                ' TargetInvocationException with Error as the inner exception. It then checks
                ' Cancelled and throws InvalidOperationException. Execution reaches the cast only
                ' when neither is set.
                Me.RaiseExceptionIfNecessary
                ' CType from Object is a checked cast, so a slot holding any other type throws
                ' InvalidCastException, and a Nothing slot yields Nothing. An empty array raises
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),GetRoutePatternRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRoutePatternReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRoutePatternRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Content of the return element. For this response it is a GetRoutePatternResReturn, so
        ''' callers reach the route pattern itself as [return].pattern.
        ''' </summary>
        Private returnField As GetRoutePatternResReturn
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return. XmlElement names no element, so XmlSerializer
        ''' uses the member name and the element is written and read as &lt;return&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetRoutePatternResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetRoutePatternResReturn
        
        ''' <summary>
        ''' Route-pattern payload of type XNPRoutePattern. Because the class is anonymous, it
        ''' appears only as the body of the return element of GetRoutePatternRes.
        ''' </summary>
        Private patternField As XNPRoutePattern
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pattern() As XNPRoutePattern
            Get
                Return Me.patternField
            End Get
            Set
                Me.patternField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getServiceParameterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same contract as the other completed-event types in this file: slot 0 is expected to
        ''' hold the GetServiceParameterRes produced by the asynchronous call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result in a completion handler is the only typed path to the service-parameter
        ''' response. It throws when the call failed or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetServiceParameterRes
            Get
                Me.RaiseExceptionIfNecessary
                ' This line runs only after the base check has passed. The value returned wraps an
                ' XProcessConfig, reached as [return].serviceParameter.
                Return CType(Me.results(0),GetServiceParameterRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetServiceParameterReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Values of the key elements to send. Each entry is written as one element, whose name
        ''' comes from the same position in ItemsElementName, and elements come out in array order.
        ''' </summary>
        Private itemsField() As String
        
        ''' <summary>
        ''' Parallel array to itemsField: entry i names the element for Items(i), so the two arrays
        ''' must stay the same length and aligned. Example: Items = {"node1", "svc"} with
        ''' ItemsElementName = {processNodeName, service} writes
        ''' &lt;processNodeName&gt;node1&lt;/processNodeName&gt; followed by
        ''' &lt;service&gt;svc&lt;/service&gt;.
        ''' </summary>
        Private itemsElementNameField() As ItemsChoiceType7
        
        ''' <summary>
        ''' All five element names share the String type, so XmlSerializer cannot choose between
        ''' them by type. XmlChoiceIdentifier points it at ItemsElementName, which picks each name
        ''' on write and records which name was found on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNodeName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("name", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("processNodeId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("service", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")>  _
        Public Property Items() As String()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this array out of the XML. It only steers the element names used for
        ''' Items, and XmlSerializer fills it in when a request is read back.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute(),  _
         System.Xml.Serialization.XmlElementAttribute("ItemsElementName")>  _
        Public Property ItemsElementName() As ItemsChoiceType7()
            Get
                Return Me.itemsElementNameField
            End Get
            Set
                Me.itemsElementNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetServiceParameterRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Service-parameter response body. The process configuration is reached through
        ''' [return].serviceParameter.
        ''' </summary>
        Private returnField As GetServiceParameterResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetServiceParameterResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetServiceParameterResReturn
        
        ''' <summary>
        ''' Anonymous type, serialized only inside the return element. Its XProcessConfig is written
        ''' as an unqualified &lt;serviceParameter&gt; child.
        ''' </summary>
        Private serviceParameterField As XProcessConfig
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property serviceParameter() As XProcessConfig
            Get
                Return Me.serviceParameterField
            End Get
            Set
                Me.serviceParameterField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getSIPRealmCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array of a SIP realm lookup, kept by reference. Index 0 is the only slot Result
        ''' reads.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Typed access to the realm response. Reading it throws if Error is set or the call was
        ''' cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetSIPRealmRes
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot that holds a GetSIPRealmRes subclass also passes this cast. A Nothing
                ' slot comes back as Nothing instead of throwing.
                Return CType(Me.results(0),GetSIPRealmRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetSIPRealmReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Single key value. Whether it is sent as &lt;realm&gt; or as &lt;uuid&gt; depends on
        ''' itemElementNameField, so set the two together.
        ''' </summary>
        Private itemField As String
        
        ''' <summary>
        ''' Choice selector for Item. XmlChoiceIdentifier needs an enum here, so this field always
        ''' holds some value; a request that never sets it writes Item under whatever element the
        ''' default member names.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType82
        
        ''' <summary>
        ''' realm and uuid are both String, so only the choice identifier decides the tag. Example:
        ''' Item = "abc" with ItemElementName set to uuid produces &lt;uuid&gt;abc&lt;/uuid&gt;, and
        ''' set to realm produces &lt;realm&gt;abc&lt;/realm&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("realm", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlElementAttribute("uuid", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ItemElementName() As ItemChoiceType82
            Get
                Return Me.itemElementNameField
            End Get
            Set
                Me.itemElementNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetSIPRealmRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Realm response body. The XSIPRealm payload is reached as [return].sipRealm.
        ''' </summary>
        Private returnField As GetSIPRealmResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetSIPRealmResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetSIPRealmResReturn
        
        ''' <summary>
        ''' XSIPRealm payload of the realm response, written as an unqualified &lt;sipRealm&gt;
        ''' element inside return.
        ''' </summary>
        Private sipRealmField As XSIPRealm
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sipRealm() As XSIPRealm
            Get
                Return Me.sipRealmField
            End Get
            Set
                Me.sipRealmField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetSIPTrunkBase
        Inherits APIResponse
        
        ''' <summary>
        ''' Serves as the trunk response type even though it is not named Res.
        ''' getSIPTrunkCompletedEventArgs.Result casts to this class, and its return element holds a
        ''' GetSIPTrunkBaseReturn.
        ''' </summary>
        Private returnField As GetSIPTrunkBaseReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetSIPTrunkBaseReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetSIPTrunkBaseReturn
        
        ''' <summary>
        ''' Trunk payload, reached as [return].trunk. It is Nothing when the response carried no
        ''' trunk element.
        ''' </summary>
        Private trunkField As XSIPTrunk
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trunk() As XSIPTrunk
            Get
                Return Me.trunkField
            End Get
            Set
                Me.trunkField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getSIPTrunkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw output of the trunk lookup. Result expects GetSIPTrunkBase in slot 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the base-named trunk response rather than a Res class, so a handler gets the
        ''' trunk through Result.[return].trunk.
        ''' </summary>
        Public ReadOnly Property Result() As GetSIPTrunkBase
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast target is GetSIPTrunkBase, so any subclass instance in the slot passes.
                ' Any other type throws InvalidCastException.
                Return CType(Me.results(0),GetSIPTrunkBase)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getSoftKeySetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results of the soft key set call. Slot 0 must hold a GetSoftKeySetRes for Result to
        ''' succeed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws when the call failed or was cancelled, and otherwise returns the soft key set
        ''' response.
        ''' </summary>
        Public ReadOnly Property Result() As GetSoftKeySetRes
            Get
                Me.RaiseExceptionIfNecessary
                ' Unlike most casts in this file, the target here does not derive from
                ' APIResponse, so code that handles responses through that base type will not
                ' accept this value.
                Return CType(Me.results(0),GetSoftKeySetRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetSoftKeySetRes
        
        ''' <summary>
        ''' This class has no base type, so everything it serializes is declared here: the return
        ''' element and the sequence attribute below.
        ''' </summary>
        Private returnField As GetSoftKeySetResReturn
        
        ''' <summary>
        ''' Value of the sequence attribute. Because it is ULong, its range is 0 to
        ''' 18446744073709551615, and 0 is also what it holds when no attribute was received.
        ''' </summary>
        Private sequenceField As ULong
        
        ''' <summary>
        ''' Presence flag for sequence. XmlSerializer writes the attribute only while this is True,
        ''' and sets it True when it reads the attribute. Without it, a missing attribute and
        ''' sequence="0" could not be told apart.
        ''' </summary>
        Private sequenceFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetSoftKeySetResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the response element, not as a child element. The attribute
        ''' name is the member name, sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property sequence() As ULong
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The member's name, sequence followed by Specified, is what ties this flag to sequence;
        ''' renaming either one breaks the link. Example: sequence = 7 with sequenceSpecified False
        ''' writes no attribute, and setting it True writes sequence="7".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sequenceSpecified() As Boolean
            Get
                Return Me.sequenceFieldSpecified
            End Get
            Set
                Me.sequenceFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetSoftKeySetResReturn
        
        ''' <summary>
        ''' Typed as the nested GetSoftKeySetResReturnSoftKeySet rather than XSoftKeySet directly.
        ''' That empty subclass is the inline type of the softKeySet element and serializes only the
        ''' members it inherits.
        ''' </summary>
        Private softKeySetField As GetSoftKeySetResReturnSoftKeySet
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property softKeySet() As GetSoftKeySetResReturnSoftKeySet
            Get
                Return Me.softKeySetField
            End Get
            Set
                Me.softKeySetField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetSoftKeySetResReturnSoftKeySet
        Inherits XSoftKeySet
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getSoftKeyTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results array of the soft key template call. Only index 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws for failed or cancelled calls, and otherwise returns the template response.
        ''' </summary>
        Public ReadOnly Property Result() As GetSoftKeyTemplateRes
            Get
                Me.RaiseExceptionIfNecessary
                ' The value returned exposes the template as [return].softKeyTemplate.
                Return CType(Me.results(0),GetSoftKeyTemplateRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetSoftKeyTemplateRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Template response body. Its return element holds GetSoftKeyTemplateResReturn, which in
        ''' turn holds the XSoftkeyTemplate.
        ''' </summary>
        Private returnField As GetSoftKeyTemplateResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetSoftKeyTemplateResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetSoftKeyTemplateResReturn
        
        ''' <summary>
        ''' XSoftkeyTemplate payload, written as an unqualified &lt;softKeyTemplate&gt; child of
        ''' return.
        ''' </summary>
        Private softKeyTemplateField As XSoftkeyTemplate
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property softKeyTemplate() As XSoftkeyTemplate
            Get
                Return Me.softKeyTemplateField
            End Get
            Set
                Me.softKeyTemplateField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTimePeriodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the time period lookup. Slot 0 must be a GetTimePeriodRes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before returning if the time period call ended with an error or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetTimePeriodRes
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only for GetTimePeriodRes or a subclass. The period itself is
                ' reached as [return].timePeriod.
                Return CType(Me.results(0),GetTimePeriodRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetTimePeriodRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Time period response body, with the payload under the return element.
        ''' </summary>
        Private returnField As GetTimePeriodResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetTimePeriodResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetTimePeriodResReturn
        
        ''' <summary>
        ''' XTimePeriod payload, present only when the response contained a timePeriod element.
        ''' </summary>
        Private timePeriodField As XTimePeriod
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property timePeriod() As XTimePeriod
            Get
                Return Me.timePeriodField
            End Get
            Set
                Me.timePeriodField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTimeScheduleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the time schedule lookup. Slot 0 must be a GetTimeScheduleRes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before returning if the schedule call ended with an error or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetTimeScheduleRes
            Get
                Me.RaiseExceptionIfNecessary
                ' The schedule itself is reached through the value returned here, as
                ' [return].timeSchedule.
                Return CType(Me.results(0),GetTimeScheduleRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetTimeScheduleRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Time schedule response body, with the payload under the return element.
        ''' </summary>
        Private returnField As GetTimeScheduleResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetTimeScheduleResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetTimeScheduleResReturn
        
        ''' <summary>
        ''' XTimeSchedule payload, written as an unqualified &lt;timeSchedule&gt; child of return.
        ''' </summary>
        Private timeScheduleField As XTimeSchedule
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property timeSchedule() As XTimeSchedule
            Get
                Return Me.timeScheduleField
            End Get
            Set
                Me.timeScheduleField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTranscoderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the transcoder lookup. Slot 0 must be a GetTranscoderRes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before returning if the transcoder call ended with an error or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetTranscoderRes
            Get
                Me.RaiseExceptionIfNecessary
                ' The transcoder is reached through the value returned here, as [return].device.
                Return CType(Me.results(0),GetTranscoderRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetTranscoderRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Transcoder response body. Its return element holds GetTranscoderResReturn.
        ''' </summary>
        Private returnField As GetTranscoderResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetTranscoderResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetTranscoderResReturn
        
        ''' <summary>
        ''' The element is named device but typed XTranscoder, so the XML tag and the .NET type name
        ''' differ. Renaming the property would change the tag.
        ''' </summary>
        Private deviceField As XTranscoder
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property device() As XTranscoder
            Get
                Return Me.deviceField
            End Get
            Set
                Me.deviceField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransformationPatternCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the transformation pattern lookup. Slot 0 must be a
        ''' GetTransformationPatternRes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before returning if the transformation pattern call ended with an error or was
        ''' cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetTransformationPatternRes
            Get
                Me.RaiseExceptionIfNecessary
                ' The pattern is reached through the value returned here, as [return].pattern.
                Return CType(Me.results(0),GetTransformationPatternRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetTransformationPatternReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetTransformationPatternRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Transformation pattern response body. Its return element holds
        ''' GetTransformationPatternResReturn.
        ''' </summary>
        Private returnField As GetTransformationPatternResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetTransformationPatternResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetTransformationPatternResReturn
        
        ''' <summary>
        ''' XNPTransformationPattern payload. It shares the element name pattern with the route and
        ''' translation pattern returns, but each class has its own payload type.
        ''' </summary>
        Private patternField As XNPTransformationPattern
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pattern() As XNPTransformationPattern
            Get
                Return Me.patternField
            End Get
            Set
                Me.patternField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getTransPatternCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the translation pattern lookup. Slot 0 must be a GetTransPatternRes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before returning if the translation pattern call ended with an error or was
        ''' cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetTransPatternRes
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast target is GetTransPatternRes, not GetTransformationPatternRes. The two
                ' names differ by only a few letters and are not interchangeable.
                Return CType(Me.results(0),GetTransPatternRes)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetTransPatternReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetTransPatternRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Translation pattern response body. Its return element holds GetTransPatternResReturn.
        ''' </summary>
        Private returnField As GetTransPatternResReturn
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetTransPatternResReturn
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetTransPatternResReturn
        
        ''' <summary>
        ''' XNPTranslationPattern payload, written as an unqualified &lt;pattern&gt; child of
        ''' return.
        ''' </summary>
        Private patternField As XNPTranslationPattern
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pattern() As XNPTranslationPattern
            Get
                Return Me.patternField
            End Get
            Set
                Me.patternField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results of the user lookup. Slot 0 must be a GetUserRes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before returning if the user call ended with an error or was cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As GetUserRes
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot yields Nothing, and any type other than GetUserRes or a subclass
                ' throws InvalidCastException.
                Return CType(Me.results(0),GetUserRes)
            End Get
        End Property
    End Class
    
End Namespace
