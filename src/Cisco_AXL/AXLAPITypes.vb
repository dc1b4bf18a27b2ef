' Declares the asynchronous-completion types and the XML-serializable message and data classes for
' an XML web service client in the Cisco_AXL namespace. Each completion pairs a Public delegate
' with an args class derived from AsyncCompletedEventArgs. That class's Friend constructor passes
' the error, cancel flag and caller token to the base and keeps the raw results array; whoever
' raises the event builds one args object and every attached handler reads it. Request and
' response classes inherit from APIRequest or APIResponse, and XmlSerializer maps them to the
' namespace URI given in each XmlTypeAttribute, while their properties write unqualified element
' names. Enums marked IncludeInSchema:=false list the alternative element names a choice member
' may take. Instances share no state; each object owns its own backing fields.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Handler type for notifications that carry doAuthenticateUserCompletedEventArgs. The sender
    ''' parameter is typed Object, so whatever raises the event can pass itself without needing a
    ''' shared base type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub doAuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As doAuthenticateUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class doAuthenticateUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results handed in by the creator, kept as an untyped Object array. It is Private, so
        ''' only members of this class, across all of its Partial declarations, can read it; derived
        ''' classes cannot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these args; outside code can only
        ''' receive them. Example: New({r}, Nothing, False, token) gives Error = Nothing, Cancelled
        ''' = False and UserState = token, so the base's RaiseExceptionIfNecessary then does
        ''' nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A Visual Basic constructor must call the base constructor as its first statement.
            ' The base keeps these three values behind its read-only Error, Cancelled and
            ' UserState properties.
            MyBase.New(exception, cancelled, userState)
            ' Me. is required because the parameter named results hides the field of the same
            ' name. Without it the line would assign the parameter to itself and leave the field
            ' Nothing.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' This is a multicast delegate type, so several handlers can be combined. On invocation they
    ''' run in the order they were added, and an exception thrown by one stops the later ones from
    ''' being called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub doDeviceLoginCompletedEventHandler(ByVal sender As Object, ByVal e As doDeviceLoginCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class doDeviceLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the same array object the constructor received, not a copy. Later writes to that
        ''' array by its creator are therefore visible through this field.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Failure example: New(Nothing, ex, False, Nothing) sets Error to ex. The base's
        ''' RaiseExceptionIfNecessary would then throw a TargetInvocationException whose
        ''' InnerException is ex.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the caller's token through unchanged, so a handler can tell which of several
            ' overlapping calls this completion belongs to.
            MyBase.New(exception, cancelled, userState)
            ' Runs only after the base constructor has finished, so Error, Cancelled and UserState
            ' are already set when the results are stored.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Under Visual Basic's relaxed delegate conversion, a method can still be attached as this
    ''' handler if its e parameter is declared as a base type such as AsyncCompletedEventArgs, or if
    ''' it omits both parameters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub doDeviceLogoutCompletedEventHandler(ByVal sender As Object, ByVal e As doDeviceLogoutCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class doDeviceLogoutCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' May be Nothing, since nothing here checks the argument. Code reading it must allow for a
        ''' missing array as well as an empty array of length 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancel example: New(Nothing, Nothing, True, s) leaves Error as Nothing but sets
        ''' Cancelled to True, so the base's RaiseExceptionIfNecessary would throw
        ''' InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base only stores the exception object; nothing here throws it. It surfaces only
            ' if a handler reads Error or calls RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' Stores a reference only. The elements are typed Object, so each keeps whatever
            ' runtime type the creator put into the array.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handlers return nothing because this is a Sub delegate. The only channel from the operation
    ''' to its listeners is the args object passed as e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub doDeviceResetCompletedEventHandler(ByVal sender As Object, ByVal e As doDeviceResetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class doDeviceResetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One-dimensional, zero-based array of Object. Each element needs a cast before typed use,
        ''' or, with Option Strict Off in this file, an implicit late-bound conversion.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' If both exception and cancelled are set, the base checks Error first. So New(x, ex,
        ''' True, s) makes RaiseExceptionIfNecessary throw TargetInvocationException rather than
        ''' InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must stay the first statement; moving it below the field assignment would not
            ' compile in Visual Basic.
            MyBase.New(exception, cancelled, userState)
            ' The Me. qualifier targets the field. Inside this body the bare name means the
            ' constructor parameter, which shadows the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Public even though the args constructor is Friend. Code outside the assembly may declare and
    ''' attach such handlers but cannot create executeSQLQueryCompletedEventArgs to invoke them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub executeSQLQueryCompletedEventHandler(ByVal sender As Object, ByVal e As executeSQLQueryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class executeSQLQueryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Not declared ReadOnly, so any member of this class could replace it later; in the code
        ''' shown only the constructor writes it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Parameter order is results, then error, then the cancel flag, then the caller's token.
        ''' The last three map one-to-one onto the base's Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes completion status to AsyncCompletedEventArgs. A success is represented by
            ' passing exception as Nothing and cancelled as False.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array as passed. An empty array and Nothing are stored as they are, with
            ' no conversion between them.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler shape for executeSQLUpdateCompletedEventArgs. RaiseEvent on an event of this type
    ''' does nothing when no handler is attached, whereas invoking a delegate variable that is
    ''' Nothing throws NullReferenceException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub executeSQLUpdateCompletedEventHandler(ByVal sender As Object, ByVal e As executeSQLUpdateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class executeSQLUpdateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private storage for whatever Object array the creator supplied; only code inside this
        ''' class can reach it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only callers inside this assembly can run this. Success example: New({}, Nothing, False,
        ''' Nothing) records an empty results array with no error, no cancellation and no token.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must precede every other statement in the constructor, so the base status is fixed
            ' before any field of this class is touched.
            MyBase.New(exception, cancelled, userState)
            ' The field and the parameter share a name, so Me. decides which one is written;
            ' dropping it would turn this into a self-assignment of the parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler type for getAARGroupCompletedEventArgs. Both parameters are passed ByVal, so a
    ''' handler that reassigns e affects only its own copy of the reference, not the object that
    ''' other handlers receive.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getAARGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getAARGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAARGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results array for this completion; whatever the creator passed, including
        ''' Nothing, is what is held here.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Example: with exception = ex and cancelled = False, the Error
        ''' property later returns ex and Cancelled returns False.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the status values read-only, so after construction nothing can change
            ' whether this completion counts as failed or cancelled.
            MyBase.New(exception, cancelled, userState)
            ' Copies only the reference; the array's contents are neither cloned nor inspected.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate taking getAttendantConsoleHuntGroupCompletedEventArgs. As a multicast type,
    ''' adding the same method twice makes it run twice per raise.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getAttendantConsoleHuntGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getAttendantConsoleHuntGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAttendantConsoleHuntGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array of Object rather than a typed array, so nothing at compile time limits what each
        ''' element holds.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Restricted to this assembly. A caller that passes cancelled = True should not expect
        ''' results to be used, because RaiseExceptionIfNecessary throws InvalidOperationException
        ''' in that case.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base call comes first, as Visual Basic requires; it stores the error, the cancel
            ' flag and the user token.
            MyBase.New(exception, cancelled, userState)
            ' Needs the Me. prefix because the parameter named results shadows the field inside
            ' the constructor.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Signature for handlers of getAttendantConsoleUserCompletedEventArgs; the sender is typed
    ''' Object so any raising object fits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getAttendantConsoleUserCompletedEventHandler(ByVal sender As Object, ByVal e As getAttendantConsoleUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getAttendantConsoleUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Held privately, so no subclass or outside code can read or replace it directly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New(arr, Nothing, False, "a") followed by New(arr2, Nothing, False, "b") lets
        ''' one handler use UserState "a" or "b" to tell the two completions apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The user token is stored by the base without inspection; any object, including
            ' Nothing, is accepted.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference after base initialisation; a Nothing argument leaves the
            ' field Nothing.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCallerFilterListCompletedEventArgs. A handler written with no
    ''' parameters can still be attached through Visual Basic's relaxed delegate conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCallerFilterListCompletedEventHandler(ByVal sender As Object, ByVal e As getCallerFilterListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCallerFilterListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped result slots; each entry's runtime type is whatever the creator supplied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope keeps construction inside the assembly. Failure example: exception = ex and
        ''' cancelled = False make Error return ex, and RaiseExceptionIfNecessary wraps ex in a
        ''' TargetInvocationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the completion status to the base class before this class sets any field of
            ' its own.
            MyBase.New(exception, cancelled, userState)
            ' Assigns the field; without Me. the shadowing parameter would be assigned to itself.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCallManagerCompletedEventArgs. When several handlers are attached,
    ''' one that throws stops the handlers added after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCallManagerCompletedEventHandler(ByVal sender As Object, ByVal e As getCallManagerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCallManagerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' No accessor or copy is made here, so the array object stays shared with whoever created
        ''' it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor callable only inside the assembly. Cancel example: cancelled = True with
        ''' exception = Nothing makes Cancelled True and leaves Error as Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this base call to be the constructor's first statement.
            MyBase.New(exception, cancelled, userState)
            ' Stores the same array reference the caller passed.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCallManagerGroupCompletedEventArgs; being a Sub, it returns nothing
    ''' to the raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCallManagerGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getCallManagerGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCallManagerGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' One-dimensional Object array; an empty array has Length 0 and is stored as such.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts any combination of status values, because the base does no validation. Example:
        ''' New(Nothing, Nothing, False, Nothing) is a success with no results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the exception without throwing it, so constructing args for a failed call
            ' never itself raises an error.
            MyBase.New(exception, cancelled, userState)
            ' Me. picks the field over the same-named parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCallParkCompletedEventArgs. Public, so code in other assemblies can
    ''' declare matching handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCallParkCompletedEventHandler(ByVal sender As Object, ByVal e As getCallParkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCallParkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw result array; Private, so it is reachable only from inside this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the four arguments are stored without checks, so an exception and a
        ''' cancel flag may both be present.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Forwards error, cancel flag and token to AsyncCompletedEventArgs, whose properties
            ' expose them read-only afterwards.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference; later changes to that array by the caller show
            ' up here.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCallPickupGroupCompletedEventArgs. RaiseEvent with no handlers
    ''' attached is a no-op, so raising code need not test for subscribers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCallPickupGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getCallPickupGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCallPickupGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds results as Object, so element conversions happen at the point of use.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor. Example: exception = ex and cancelled = True give Error = ex
        ''' and Cancelled = True; the error check runs first, so a TargetInvocationException
        ''' results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base call must come before the field assignment below; Visual Basic rejects it
            ' anywhere else in the body.
            MyBase.New(exception, cancelled, userState)
            ' Without the Me. qualifier the parameter, which shadows this field, would be the
            ' assignment target.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCCMVersionCompletedEventArgs; each attached handler receives the
    ''' same args instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCCMVersionCompletedEventHandler(ByVal sender As Object, ByVal e As getCCMVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCCMVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private results field; not ReadOnly, although only the constructor below assigns it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Success example: New({v}, Nothing, False, t) gives Error Nothing,
        ''' Cancelled False and UserState t.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status on unchanged; the base does not copy the exception or the token.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array as given, without copying it.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCMCInfoCompletedEventArgs; the sender is Object, so the handler must
    ''' cast it to use the raiser's members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCMCInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getCMCInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCMCInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array; a Nothing value here means the creator passed none.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only assembly code can call this. A cancelled completion is New(x, Nothing, True, s);
        ''' its Cancelled then reads True.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base initialisation first, as Visual Basic requires of constructors.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter results hides the field within this constructor.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCommonDeviceConfigCompletedEventArgs. Under relaxed delegate
    ''' conversion a handler may declare e as AsyncCompletedEventArgs instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCommonDeviceConfigCompletedEventHandler(ByVal sender As Object, ByVal e As getCommonDeviceConfigCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCommonDeviceConfigCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results as the creator passed them, Object-typed and unvalidated.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope keeps creation inside this assembly. Error example: exception = ex, so
        ''' Error returns ex and RaiseExceptionIfNecessary throws TargetInvocationException wrapping
        ''' ex.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the three status values, which cannot be changed after construction.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment; the array is not cloned.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getConferenceBridgeCompletedEventArgs; multicast, so attached handlers
    ''' run in the order they were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getConferenceBridgeCompletedEventHandler(ByVal sender As Object, ByVal e As getConferenceBridgeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getConferenceBridgeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so the array is reachable only through members of this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New(Nothing, Nothing, False, Nothing) is a valid success with neither results
        ''' nor token.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must be the first statement in the constructor.
            MyBase.New(exception, cancelled, userState)
            ' Writes the field through Me., because the parameter shadows it.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCredentialPolicyCompletedEventArgs; its Sub signature gives the
    ''' handler no return path.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCredentialPolicyCompletedEventHandler(ByVal sender As Object, ByVal e As getCredentialPolicyCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCredentialPolicyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object elements, so each needs a cast or a late-bound conversion before typed use.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; nothing stops a caller from passing an exception together
        ''' with non-empty results.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the status in the base, where UserState lets handlers match a completion to
            ' the call that started it.
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference as is.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCSSCompletedEventArgs; with no handler attached, RaiseEvent does
    ''' nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCSSCompletedEventHandler(ByVal sender As Object, ByVal e As getCSSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCSSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Zero-based Object array; Length 0 is possible, and so is Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancel example: cancelled = True and exception = Nothing make the base's
        ''' RaiseExceptionIfNecessary throw InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement, as Visual Basic requires for a base constructor call.
            MyBase.New(exception, cancelled, userState)
            ' Without Me., the assignment would target the shadowing parameter, not the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getCTIRoutePointCompletedEventArgs; handlers defined outside the
    ''' assembly can be attached because the type is Public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getCTIRoutePointCompletedEventHandler(ByVal sender As Object, ByVal e As getCTIRoutePointCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCTIRoutePointCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private results array, not ReadOnly; only this constructor writes it in the code shown.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Example: New({a, b}, Nothing, False, 7) stores two result entries
        ''' with UserState 7.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes error, cancel flag and token on to AsyncCompletedEventArgs.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference; later changes by the creator are shared with this object.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDDICompletedEventArgs; each handler gets the same args object, so
    ''' one handler's changes to the shared array are seen by the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDDICompletedEventHandler(ByVal sender As Object, ByVal e As getDDICompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDDICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results kept untyped, exactly as supplied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Restricted to the assembly. Both failed and cancelled flags may be given; the base then
        ''' reports the error first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic demands this call before any other statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed to reach the field that the parameter hides.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDeviceMobilityCompletedEventArgs; sender is Object, so any raiser
    ''' can pass itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDeviceMobilityCompletedEventHandler(ByVal sender As Object, ByVal e As getDeviceMobilityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDeviceMobilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private field, so neither subclasses nor other classes can read it directly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: exception Nothing and cancelled False mean RaiseExceptionIfNecessary
        ''' returns without throwing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the exception reference without throwing it.
            MyBase.New(exception, cancelled, userState)
            ' Plain reference assignment; Nothing stays Nothing.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDeviceMobilityGroupCompletedEventArgs; adding a handler twice makes
    ''' it run twice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDeviceMobilityGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getDeviceMobilityGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDeviceMobilityGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Object array given at construction.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; values go unvalidated, so the base accepts any token object,
        ''' including Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must come first in the body, as Visual Basic requires.
            MyBase.New(exception, cancelled, userState)
            ' Me. distinguishes the field from the parameter of the same name.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDevicePoolCompletedEventArgs; an exception in one attached handler
    ''' stops those added after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDevicePoolCompletedEventHandler(ByVal sender As Object, ByVal e As getDevicePoolCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDevicePoolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results; elements keep their runtime types.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New(r, ex, False, s) makes Error return ex, and RaiseExceptionIfNecessary
        ''' throws TargetInvocationException with InnerException ex.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the status in the base before anything else runs.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment only; the array is not copied.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDeviceProfileCompletedEventArgs; a parameterless method can also be
    ''' attached under relaxed delegate conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDeviceProfileCompletedEventHandler(ByVal sender As Object, ByVal e As getDeviceProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDeviceProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private array of Object; its Length may be 0 and it may be Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor. A cancelled completion sets Cancelled True, and with Error
        ''' Nothing the base's check throws InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First-statement base call required by Visual Basic.
            MyBase.New(exception, cancelled, userState)
            ' Without Me., the same-named parameter would be written instead of the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDialPlanCompletedEventArgs; public so external code can subscribe.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDialPlanCompletedEventHandler(ByVal sender As Object, ByVal e As getDialPlanCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDialPlanCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results kept unchecked and uncopied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Example: New({x}, Nothing, False, "id1") gives UserState "id1",
        ''' which a handler can compare against the token it passed when starting the call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Forwards the status to the base, whose properties are read-only afterwards.
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDialPlanTagCompletedEventArgs; the Sub signature returns nothing to
    ''' the raiser.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDialPlanTagCompletedEventHandler(ByVal sender As Object, ByVal e As getDialPlanTagCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDialPlanTagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array; only members of this class can reach it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructor visible only inside the assembly; exception and cancelled may both be set,
        ''' and the error check wins.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this before other statements.
            MyBase.New(exception, cancelled, userState)
            ' Me. targets the field that the parameter shadows.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getDirectedCallParkCompletedEventArgs; with several handlers attached,
    ''' they run in the order they were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getDirectedCallParkCompletedEventHandler(ByVal sender As Object, ByVal e As getDirectedCallParkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDirectedCallParkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array; no element type is enforced.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: New(arr, Nothing, False, Nothing) leaves Error and Cancelled clear, so
        ''' RaiseExceptionIfNecessary does nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the exception without throwing it.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy of the array.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getFACInfoCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getFACInfoCompletedEventHandler(ByVal sender As Object, ByVal e As getFACInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getFACInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly; only the constructor assigns it in the code shown.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; failure example: exception = ex gives Error = ex.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base call first, as Visual Basic demands.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter shadows the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getGatekeeperCompletedEventArgs; RaiseEvent with no subscribers does
    ''' nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getGatekeeperCompletedEventHandler(ByVal sender As Object, ByVal e As getGatekeeperCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getGatekeeperCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results as Object, converted only where used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only. Cancel example: cancelled = True gives Cancelled True.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the status to AsyncCompletedEventArgs.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference; Nothing is accepted.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getGatewayEndpointCompletedEventArgs; all handlers share one args
    ''' instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getGatewayEndpointCompletedEventHandler(ByVal sender As Object, ByVal e As getGatewayEndpointCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getGatewayEndpointCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private array held as passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; no argument is validated.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must be the first statement.
            MyBase.New(exception, cancelled, userState)
            ' Without Me., this would assign the parameter to itself.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getH323GatewayCompletedEventArgs; a handler whose e is declared as
    ''' AsyncCompletedEventArgs can also attach under relaxed delegate conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getH323GatewayCompletedEventHandler(ByVal sender As Object, ByVal e As getH323GatewayCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getH323GatewayCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New(Nothing, ex, True, s): the error check comes first, so
        ''' RaiseExceptionIfNecessary throws TargetInvocationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the status in the base.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getH323PhoneCompletedEventArgs; multicast invocation runs handlers in
    ''' order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getH323PhoneCompletedEventHandler(ByVal sender As Object, ByVal e As getH323PhoneCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getH323PhoneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array; Length 0 and Nothing are both possible.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; only assembly code creates these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement, as Visual Basic requires.
            MyBase.New(exception, cancelled, userState)
            ' Me. selects the field over the shadowing parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getH323TrunkCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getH323TrunkCompletedEventHandler(ByVal sender As Object, ByVal e As getH323TrunkCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getH323TrunkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results stored unchecked.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: exception Nothing and cancelled False, so the base reports no error.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base holds the token for handlers to match completions to calls.
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getHuntListCompletedEventArgs; adding the same method twice doubles its
    ''' calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getHuntListCompletedEventHandler(ByVal sender As Object, ByVal e As getHuntListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getHuntListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private field, reachable only within this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; a cancelled completion is New(x, Nothing, True, s).
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base call first.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter shadows the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getHuntPilotCompletedEventArgs; Sub signature, no return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getHuntPilotCompletedEventHandler(ByVal sender As Object, ByVal e As getHuntPilotCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getHuntPilotCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object array, so casts are needed at use.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; failure example: Error returns the ex passed in.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status on to the base.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy only.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getIVRUserLocaleCompletedEventArgs; public for outside subscribers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getIVRUserLocaleCompletedEventHandler(ByVal sender As Object, ByVal e As getIVRUserLocaleCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getIVRUserLocaleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private results; not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({}, Nothing, False, t) carries an empty results array of Length 0 and
        ''' UserState t.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must be the first statement.
            MyBase.New(exception, cancelled, userState)
            ' Without Me., the shadowing parameter would be the target.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getLicenseCapabilitiesCompletedEventArgs; one throwing handler stops
    ''' later handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getLicenseCapabilitiesCompletedEventHandler(ByVal sender As Object, ByVal e As getLicenseCapabilitiesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLicenseCapabilitiesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array kept as supplied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; exception and cancelled are not cross-checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the error without throwing it.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getLineCompletedEventArgs; the sender is Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getLineCompletedEventHandler(ByVal sender As Object, ByVal e As getLineCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLineCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; success when exception is Nothing and cancelled is False.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement, as Visual Basic requires.
            MyBase.New(exception, cancelled, userState)
            ' Me. writes the field, not the same-named parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getLineGroupCompletedEventArgs; RaiseEvent is a no-op with no handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getLineGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getLineGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLineGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results held without copying.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancel example: cancelled = True with no exception makes the base throw
        ''' InvalidOperationException when asked to check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the status in the base.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment; Nothing allowed.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getLocationCompletedEventArgs; handlers share one args object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getLocationCompletedEventHandler(ByVal sender As Object, ByVal e As getLocationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLocationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so only this class reads it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor. Failure example: exception = ex gives a
        ''' TargetInvocationException from the base's check.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must precede other statements.
            MyBase.New(exception, cancelled, userState)
            ' Me. resolves the shadowing by the parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getMediaResourceGroupCompletedEventArgs; a parameterless handler may
    ''' attach under relaxed conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMediaResourceGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getMediaResourceGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMediaResourceGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; no validation of any argument.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status to AsyncCompletedEventArgs.
            MyBase.New(exception, cancelled, userState)
            ' Stores the same array reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getMediaResourceListCompletedEventArgs; handlers run in the order they
    ''' were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMediaResourceListCompletedEventHandler(ByVal sender As Object, ByVal e As getMediaResourceListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMediaResourceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array; may be Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New(r, Nothing, False, 3) yields UserState 3 and no error.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Without Me., the assignment would hit the parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getMeetMeCompletedEventArgs; Sub, so no result flows back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMeetMeCompletedEventHandler(ByVal sender As Object, ByVal e As getMeetMeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMeetMeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results kept as Object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; cancelled True marks the completion as cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps these values read-only.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy of the array.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getMGCPCompletedEventArgs; the sender is typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMGCPCompletedEventHandler(ByVal sender As Object, ByVal e As getMGCPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getMGCPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; Error returns whatever exception is passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement in the constructor.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter shadows the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler shape for getMobileVoiceAccessCompletedEventArgs; the sender is Object, so any
    ''' raiser may pass itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMobileVoiceAccessCompletedEventHandler(ByVal sender As Object, ByVal e As getMobileVoiceAccessCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getMobilityCompletedEventArgs; as a multicast Sub, combined handlers each
    ''' run once per raise.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMobilityCompletedEventHandler(ByVal sender As Object, ByVal e As getMobilityCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getMOHAudioSourceCompletedEventArgs; public, so other assemblies can
    ''' subscribe.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMOHAudioSourceCompletedEventHandler(ByVal sender As Object, ByVal e As getMOHAudioSourceCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getMOHServerCompletedEventArgs; handlers return nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getMOHServerCompletedEventHandler(ByVal sender As Object, ByVal e As getMOHServerCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getNumDevicesCompletedEventArgs; an exception in one handler stops those
    ''' after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getNumDevicesCompletedEventHandler(ByVal sender As Object, ByVal e As getNumDevicesCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getPhoneCompletedEventArgs; RaiseEvent with no handlers attached does
    ''' nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getPhoneCompletedEventHandler(ByVal sender As Object, ByVal e As getPhoneCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getPhoneTemplateCompletedEventArgs; both parameters are ByVal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getPhoneTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As getPhoneTemplateCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getPhysicalLocationCompletedEventArgs; handlers run in the order they were
    ''' attached.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getPhysicalLocationCompletedEventHandler(ByVal sender As Object, ByVal e As getPhysicalLocationCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getPilotPointCompletedEventArgs; a handler with no parameters can attach
    ''' under relaxed conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getPilotPointCompletedEventHandler(ByVal sender As Object, ByVal e As getPilotPointCompletedEventArgs)
    
    ''' <summary>
    ''' Handler delegate for getProcessNodeCompletedEventArgs; the sender is Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getProcessNodeCompletedEventHandler(ByVal sender As Object, ByVal e As getProcessNodeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getProcessNodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array held as given.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor. Example: New(Nothing, Nothing, True, s) is a cancelled
        ''' completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base call first.
            MyBase.New(exception, cancelled, userState)
            ' Me. targets the field that the parameter hides.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getProcessNodeServiceCompletedEventArgs; all handlers see one args
    ''' instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getProcessNodeServiceCompletedEventHandler(ByVal sender As Object, ByVal e As getProcessNodeServiceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getProcessNodeServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; failure example: Error returns ex when ex is passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the status before this class sets anything.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRecordingProfileCompletedEventArgs; public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRecordingProfileCompletedEventHandler(ByVal sender As Object, ByVal e As getRecordingProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRecordingProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private array; Length 0 is possible.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: exception Nothing and cancelled False leave RaiseExceptionIfNecessary
        ''' silent.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement, as Visual Basic requires.
            MyBase.New(exception, cancelled, userState)
            ' Without Me., the parameter would be assigned to itself.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRegionCompletedEventArgs; Sub signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRegionCompletedEventHandler(ByVal sender As Object, ByVal e As getRegionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRegionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object array kept as supplied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; arguments are not validated.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the token unchanged.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference; not cloned.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRemoteDestinationCompletedEventArgs; handlers run in sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRemoteDestinationCompletedEventHandler(ByVal sender As Object, ByVal e As getRemoteDestinationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRemoteDestinationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private field for this class only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; with both exception and cancelled set, the error is reported first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must come first.
            MyBase.New(exception, cancelled, userState)
            ' Me. selects the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRemoteDestinationProfileCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRemoteDestinationProfileCompletedEventHandler(ByVal sender As Object, ByVal e As getRemoteDestinationProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRemoteDestinationProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results array, possibly Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({x}, Nothing, False, Nothing) is a success with one result entry.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status to the base.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRouteFilterCompletedEventArgs; RaiseEvent does nothing when there
    ''' are no handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRouteFilterCompletedEventHandler(ByVal sender As Object, ByVal e As getRouteFilterCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRouteFilterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; cancelled True gives Cancelled True.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Me. avoids self-assignment of the parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRouteGroupCompletedEventArgs; public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRouteGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getRouteGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRouteGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results held as passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; Error returns the passed exception.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the exception without throwing it.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRouteListCompletedEventArgs; handlers share the args instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRouteListCompletedEventHandler(ByVal sender As Object, ByVal e As getRouteListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRouteListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: neither error nor cancel, so the base's check passes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. writes the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getRoutePartitionCompletedEventArgs; one failing handler stops later
    ''' ones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRoutePartitionCompletedEventHandler(ByVal sender As Object, ByVal e As getRoutePartitionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getRoutePartitionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; no checks on its arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status to AsyncCompletedEventArgs.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler shape for getRoutePatternCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getRoutePatternCompletedEventHandler(ByVal sender As Object, ByVal e As getRoutePatternCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getServiceParameterCompletedEventArgs; returns nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getServiceParameterCompletedEventHandler(ByVal sender As Object, ByVal e As getServiceParameterCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getSIPRealmCompletedEventArgs; handlers run in the order they were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getSIPRealmCompletedEventHandler(ByVal sender As Object, ByVal e As getSIPRealmCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getSIPTrunkCompletedEventArgs; public for outside subscribers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getSIPTrunkCompletedEventHandler(ByVal sender As Object, ByVal e As getSIPTrunkCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getSoftKeySetCompletedEventArgs; RaiseEvent with no handlers does nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getSoftKeySetCompletedEventHandler(ByVal sender As Object, ByVal e As getSoftKeySetCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getSoftKeyTemplateCompletedEventArgs; both parameters ByVal.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getSoftKeyTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As getSoftKeyTemplateCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getTimePeriodCompletedEventArgs; multicast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getTimePeriodCompletedEventHandler(ByVal sender As Object, ByVal e As getTimePeriodCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getTimeScheduleCompletedEventArgs; an exception stops later handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getTimeScheduleCompletedEventHandler(ByVal sender As Object, ByVal e As getTimeScheduleCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getTranscoderCompletedEventArgs; a parameterless handler can attach under
    ''' relaxed conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getTranscoderCompletedEventHandler(ByVal sender As Object, ByVal e As getTranscoderCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getTransformationPatternCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getTransformationPatternCompletedEventHandler(ByVal sender As Object, ByVal e As getTransformationPatternCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getTransPatternCompletedEventArgs; Sub signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getTransPatternCompletedEventHandler(ByVal sender As Object, ByVal e As getTransPatternCompletedEventArgs)
    
    ''' <summary>
    ''' Handler shape for getUserCompletedEventArgs; all handlers share one args object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getUserCompletedEventHandler(ByVal sender As Object, ByVal e As getUserCompletedEventArgs)
    
    ''' <summary>
    ''' Handler delegate for getUserGroupCompletedEventArgs; public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getUserGroupCompletedEventHandler(ByVal sender As Object, ByVal e As getUserGroupCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getUserGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. Example: New(r, ex, False, s) gives Error = ex.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter shadows the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getVoiceMailPilotCompletedEventArgs; handlers run in sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getVoiceMailPilotCompletedEventHandler(ByVal sender As Object, ByVal e As getVoiceMailPilotCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVoiceMailPilotCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped results held as given.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; cancelled True marks the completion cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status to the base.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getVoiceMailPortCompletedEventArgs; sender is Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getVoiceMailPortCompletedEventHandler(ByVal sender As Object, ByVal e As getVoiceMailPortCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVoiceMailPortCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: New({}, Nothing, False, t) holds an empty array and token t.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. targets the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for getVoiceMailProfileCompletedEventArgs; Sub signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub getVoiceMailProfileCompletedEventHandler(ByVal sender As Object, ByVal e As getVoiceMailProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getVoiceMailProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object array; may be Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; arguments go unchecked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the exception without throwing it.
            MyBase.New(exception, cancelled, userState)
            ' Stores the same reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listAARGroupByNameCompletedEventArgs; multicast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listAARGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listAARGroupByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listAARGroupByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private results.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only. If both error and cancel are set, the base reports the error first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Me. avoids the shadowing parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listAllProcessNodesCompletedEventArgs; RaiseEvent with no handlers does
    ''' nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listAllProcessNodesCompletedEventHandler(ByVal sender As Object, ByVal e As listAllProcessNodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listAllProcessNodesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; failure example: Error returns ex.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status on.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listCSSByNameCompletedEventArgs; public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listCSSByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listCSSByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listCSSByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancel example: cancelled True with no error makes the base's check throw
        ''' InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. writes the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listDeviceByNameAndClassCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listDeviceByNameAndClassCompletedEventHandler(ByVal sender As Object, ByVal e As listDeviceByNameAndClassCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listDeviceByNameAndClassCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results as given.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; no validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the token for matching completions to calls.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listDeviceByServiceNameCompletedEventArgs; handlers run in order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listDeviceByServiceNameCompletedEventHandler(ByVal sender As Object, ByVal e As listDeviceByServiceNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listDeviceByServiceNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: no error and no cancel.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter shadows the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listDevicePoolByNameCompletedEventArgs; Sub signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listDevicePoolByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listDevicePoolByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listDevicePoolByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Object array; Length 0 possible.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; Error returns the exception passed in.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status to the base.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listGatekeeperByNameCompletedEventArgs; multicast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listGatekeeperByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listGatekeeperByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listGatekeeperByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private results.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; cancelled True is recorded.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. selects the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listLocationByNameCompletedEventArgs; public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listLocationByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listLocationByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listLocationByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New(r, Nothing, False, Nothing) is a success with no token.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the values read-only.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listMediaResourceGroupByNameCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listMediaResourceGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listMediaResourceGroupByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listMediaResourceGroupByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; no argument checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Me. avoids self-assignment.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listMediaResourceListByNameCompletedEventArgs; handlers run in order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listMediaResourceListByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listMediaResourceListByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listMediaResourceListByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results held as supplied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only; failure example: exception ex becomes Error.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status on.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listMOHAudioSourceByNameCompletedEventArgs; Sub signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listMOHAudioSourceByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listMOHAudioSourceByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listMOHAudioSourceByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancel example: Cancelled True, Error Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. writes the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listPhoneByDescriptionCompletedEventArgs; RaiseEvent with no handlers
    ''' does nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listPhoneByDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As listPhoneByDescriptionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listPhoneByDescriptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; success when no error and no cancel.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the status.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listPhoneByNameCompletedEventArgs; public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listPhoneByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listPhoneByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listPhoneByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; values unchecked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Me. is needed because the parameter shadows the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listPhoneTemplateByNameCompletedEventArgs; multicast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listPhoneTemplateByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listPhoneTemplateByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listPhoneTemplateByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results as passed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; Error returns the passed exception.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status on.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listProcessNodesByServiceCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listProcessNodesByServiceCompletedEventHandler(ByVal sender As Object, ByVal e As listProcessNodesByServiceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listProcessNodesByServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: with both error and cancel set, the base reports the error first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. targets the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listRoutePartitionByNameCompletedEventArgs; handlers run in order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listRoutePartitionByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listRoutePartitionByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listRoutePartitionByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores the token unchanged.
            MyBase.New(exception, cancelled, userState)
            ' Reference copy.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listRoutePlanByTypeCompletedEventArgs; Sub signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listRoutePlanByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As listRoutePlanByTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listRoutePlanByTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private Object array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; cancelled True is recorded.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires this first.
            MyBase.New(exception, cancelled, userState)
            ' Me. avoids the shadowing parameter.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listServiceParametersCompletedEventArgs; public.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listServiceParametersCompletedEventHandler(ByVal sender As Object, ByVal e As listServiceParametersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listServiceParametersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Results held as given.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success example: no exception and no cancel.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the status to the base.
            MyBase.New(exception, cancelled, userState)
            ' Stores the reference.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listUserByNameCompletedEventArgs; multicast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listUserByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listUserByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listUserByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, not ReadOnly.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Assembly-only constructor; failure sets Error.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' First statement.
            MyBase.New(exception, cancelled, userState)
            ' Me. writes the field.
            Me.results = results
        End Sub
    End Class
    
    ''' <summary>
    ''' Handler delegate for listVoiceMailProfileByNameCompletedEventArgs; sender typed Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Delegate Sub listVoiceMailProfileByNameCompletedEventHandler(ByVal sender As Object, ByVal e As listVoiceMailProfileByNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listVoiceMailProfileByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Untyped array, possibly Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; no validation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base keeps the status read-only.
            MyBase.New(exception, cancelled, userState)
            ' Reference assignment.
            Me.results = results
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class AddMobilityReq
        Inherits XMobility
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class AuthenticateUserReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class AuthenticateUserResponse
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class CMCInfoReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class DeviceLoginReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class DeviceLoginResponse
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class DeviceLogoutReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class DeviceLogoutRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class DeviceResetReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class DeviceResetRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class [Error]
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ExecuteSQLUpdateReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ExecuteSQLUpdateRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class getAARGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetAttendantConsoleHuntGroupReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetAttendantConsoleHuntGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetAttendantConsoleUserReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetAttendantConsoleUserRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCallerFilterListRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCallManagerGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCallManagerRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCallParkReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCallParkRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCallPickupGroupReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCallPickupGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCMCInfoRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCommonDeviceConfigRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetConferenceBridgeReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetConferenceBridgeRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCredentialPolicyRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCSSRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCTIRoutePointRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class getDDIReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDDIRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDeviceMobilityGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDeviceMobilityRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDevicePoolRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDeviceProfileReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDeviceProfileRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDialPlanRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class getDialPlanTagReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDialPlanTagRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDirectedCallParkReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetDirectedCallParkRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetFACInfoRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetGatekeeperRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetGatewayEndpointRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetH323GatewayRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetH323PhoneRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetH323TrunkBase
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetHuntListRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetHuntPilotReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetHuntPilotRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetIVRUserLocaleReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetIVRUserLocaleRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetLicenseCapabilitiesReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetLicenseCapabilitiesRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetLineGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetLineReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetLineRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetLocationRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetMediaResourceGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetMediaResourceListRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetMeetMeReq
        Inherits GetNumPlanPattern
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetMeetMeRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetProcessNodeRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetProcessNodeServiceReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetProcessNodeServiceRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRecordingProfileReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRecordingProfileRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRemoteDestinationProfileRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRemoteDestinationReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRemoteDestinationRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRouteFilterRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRouteGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRouteListRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRoutePartitionReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRoutePartitionRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetUserGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetUserReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetUserRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetVoiceMailPilotReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetVoiceMailPilotRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetVoiceMailPortRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetVoiceMailProfileRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListAARGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListAllProcessNodesReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListAllProcessNodesRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListBySearchString
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListCSSByNameReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListCSSByNameRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListDeviceByNameAndClassReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListDeviceByServiceNameRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListDevicePoolRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListDeviceRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListGatekeeperRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListLocationRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListMediaResourceGroupRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListMediaResourceListRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListMOHAudioSourceRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListPhoneByDescriptionReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListPhoneByDescriptionRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListPhoneByNameReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListPhoneByNameRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListPhoneTemplateRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListProcessNodesByServiceReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListProcessNodesByServiceRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListRoutePartitionRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListRoutePlanByTypeReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListRoutePlanByTypeRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListServiceParametersReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListServiceParametersRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListUserByNameReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListUserByNameRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ListVoiceMailProfileRes
        Inherits APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XAARNeighborhood
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XAddOnModule
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XAnalogGateway
        Inherits XGateway
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XCallerFilterMask
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XCallState
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDateRuleRestrictTo
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDevice
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDevicePool
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDeviceSecurityMode
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDialPlan
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDialPlanTag
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDigitalGateway
        Inherits XGateway
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDigitDiscardInstruction
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XDNDOption
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XIPPhoneSecurityProfile
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XIPPhoneSipProfile
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XLine
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XLineGroup
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XLineId
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XListRule
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XLoadInformation
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XLocation
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XMediaResourceList
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XPhonePersonalization
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XRouteFilter
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XRouteList
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XStringRule
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XSubscribedService
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XT1Gateway
        Inherits XGateway
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XT1Port
        Inherits XAnalogPort
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XTimePeriod
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XTimeSchedule
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XTranscoder
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XTrunkInfo
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XURIRule
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XUser
    End Class
    
    ''' <summary>
    ''' Lists the element names that a choice member typed with this enum can take.
    ''' IncludeInSchema:=false keeps the enum out of any exported schema, because it only tells the
    ''' serializer which name applies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType
        
        ''' <summary>
        ''' The text after the colon is the element's local name; the empty part before it means no
        ''' namespace. This member has ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":timeScheduleId")>  _
        timeScheduleId
        
        ''' <summary>
        ''' Ordinal 1; a value of 1 selects the timeScheduleName element.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":timeScheduleName")>  _
        timeScheduleName
    End Enum
    
    ''' <summary>
    ''' Same member names as ItemChoiceType4 but in a different order, so the numeric values differ:
    ''' routePartitionName is 0 here but 2 there. Converting between the two by number picks the
    ''' wrong member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType1
        
        ''' <summary>
        ''' Ordinal 0 in this enum.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartition")>  _
        routePartition
        
        ''' <summary>
        ''' Ordinal 2; written as the unqualified element routePartitionId.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
    End Enum
    
    ''' <summary>
    ''' Two-way choice enum with ordinals 0 and 1, kept out of the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType10
        
        ''' <summary>
        ''' Ordinal 0; maps to the unqualified element pwdCredPolicyName.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":pwdCredPolicyName")>  _
        pwdCredPolicyName
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":pwdCredPolicy")>  _
        pwdCredPolicy
    End Enum
    
    ''' <summary>
    ''' The order here is the reverse of ItemChoiceType10's pattern: the object form is 0 and the
    ''' name form is 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType11
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":pinCredPolicy")>  _
        pinCredPolicy
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":pinCredPolicyName")>  _
        pinCredPolicyName
    End Enum
    
    ''' <summary>
    ''' Choice between two field-name elements; ordinals 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType12
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":integerFieldName")>  _
        integerFieldName
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":stringFieldName")>  _
        stringFieldName
    End Enum
    
    ''' <summary>
    ''' uuid is ordinal 0 here; the same name has ordinal 1 in ItemChoiceType79 and
    ''' ItemChoiceType82.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType19
        
        ''' <summary>
        ''' Ordinal 0; maps to the unqualified uuid element.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":pattern")>  _
        pattern
    End Enum
    
    ''' <summary>
    ''' Two-member choice enum; ordinals 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType25
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":handoffNumber")>  _
        handoffNumber
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":handoffUuid")>  _
        handoffUuid
    End Enum
    
    ''' <summary>
    ''' Two-member choice; ordinals 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType29
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":phoneId")>  _
        phoneId
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":phoneName")>  _
        phoneName
    End Enum
    
    ''' <summary>
    ''' Four-member choice enum with ordinals 0 to 3, in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType3
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":gatewayName")>  _
        gatewayName
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routeList")>  _
        routeList
        
        ''' <summary>
        ''' Ordinal 2.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":gateway")>  _
        gateway
        
        ''' <summary>
        ''' Ordinal 3.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routeListName")>  _
        routeListName
    End Enum
    
    ''' <summary>
    ''' Reversed order compared with ItemChoiceType1: routePartitionId is 0 here and 2 there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType4
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartition")>  _
        routePartition
        
        ''' <summary>
        ''' Ordinal 2.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
    End Enum
    
    ''' <summary>
    ''' Two-member choice; ordinals 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType5
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":blfDirn")>  _
        blfDirn
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":blfDest")>  _
        blfDest
    End Enum
    
    ''' <summary>
    ''' Only the id and name forms, with ordinals 0 and 1; routePartition itself is not a member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType52
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionId")>  _
        routePartitionId
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":routePartitionName")>  _
        routePartitionName
    End Enum
    
    ''' <summary>
    ''' Two-member choice; ordinals 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType6
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":endUserIdName")>  _
        endUserIdName
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":endUser")>  _
        endUser
    End Enum
    
    ''' <summary>
    ''' uuid is ordinal 0 here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType73
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":domainName")>  _
        domainName
    End Enum
    
    ''' <summary>
    ''' uuid is ordinal 1 here, unlike in ItemChoiceType19 and ItemChoiceType73.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType79
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":sourceId")>  _
        sourceId
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    ''' <summary>
    ''' Two-member choice; ordinals 0 and 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType8
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":softKeyTemplateId")>  _
        softKeyTemplateId
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":softKeyTemplateName")>  _
        softKeyTemplateName
    End Enum
    
    ''' <summary>
    ''' uuid is ordinal 1 here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemChoiceType82
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":realm")>  _
        realm
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
    End Enum
    
    ''' <summary>
    ''' Five-member choice enum with ordinals 0 to 4 in declaration order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum ItemsChoiceType7
        
        ''' <summary>
        ''' Ordinal 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":uuid")>  _
        uuid
        
        ''' <summary>
        ''' Ordinal 1.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeName")>  _
        processNodeName
        
        ''' <summary>
        ''' Ordinal 2.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":name")>  _
        name
        
        ''' <summary>
        ''' Ordinal 3.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeId")>  _
        processNodeId
        
        ''' <summary>
        ''' Ordinal 4.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":service")>  _
        service
    End Enum
    
    ''' <summary>
    ''' Single-member enum that is part of the schema. Any text other than None in the XML makes
    ''' XmlSerializer fail with InvalidOperationException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XCFACSSActivationPolicy
        
        ''' <summary>
        ''' The brackets escape the identifier. With no XmlEnum attribute, the wire text is the
        ''' member name None, and the numeric value is 0.
        ''' </summary>
        [None]
    End Enum
    
    ''' <summary>
    ''' Single-member enum whose wire text differs from its member name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XDateRuleDateFormat
        
        ''' <summary>
        ''' An identifier cannot start with a digit, so the member is Item2 while the XML text is
        ''' "2"; its numeric value is 0.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("2")>  _
        Item2
    End Enum
    
    ''' <summary>
    ''' Single-member enum; only the text General deserializes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPartitionUsage
        
        ''' <summary>
        ''' Ordinal 0; serialized as General.
        ''' </summary>
        General
    End Enum
    
    ''' <summary>
    ''' Single-member enum; any other text fails deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Public Enum XPickupNotification
        
        ''' <summary>
        ''' Escaped identifier; serialized as None with value 0.
        ''' </summary>
        [None]
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class APIResponse
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class NameAndGUIDRequest
        Inherits APIRequest
        
        ''' <summary>
        ''' Backing store for name; it starts as Nothing, and Nothing leaves the element out of the
        ''' output.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Backing store for uuid; Nothing omits the element.
        ''' </summary>
        Private uuidField As String
        
        ''' <summary>
        ''' Form:=Unqualified writes the name element without a namespace, even though the type
        ''' itself has one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                ' Returns the stored string with no checks.
                Return Me.nameField
            End Get
            Set
                ' Accepts any string, including Nothing or an empty string.
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here uuid is an element; in XRegion it is an XML attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property uuid() As String
            Get
                ' Returns the stored value.
                Return Me.uuidField
            End Get
            Set
                ' Stores the value without validation.
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ExecuteSQLQueryReq
        Inherits APIRequest
        
        ''' <summary>
        ''' Backing store for the sql text.
        ''' </summary>
        Private sqlField As String
        
        ''' <summary>
        ''' Written as an unqualified sql element; characters such as &lt; and &amp; are escaped
        ''' when the XML is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sql() As String
            Get
                ' Returns the text as stored.
                Return Me.sqlField
            End Get
            Set
                ' Stores the text verbatim.
                Me.sqlField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class ExecuteSQLQueryRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Backing store for the rows, typed Object, so each row's shape is decided during
        ''' deserialization.
        ''' </summary>
        Private returnField As Object()
        
        ''' <summary>
        ''' XmlArray wraps the rows in a return element, and each item is a row element. Example: an
        ''' array of two entries produces return containing two row children. IsNullable:=false
        ''' means Nothing entries are not written.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("row", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property [return]() As Object()
            Get
                ' Returns the array reference.
                Return Me.returnField
            End Get
            Set
                ' Stores the array reference.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCCMVersionReq
        Inherits APIRequest
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetCCMVersionRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Backing store for the nested return object.
        ''' </summary>
        Private returnField As GetCCMVersionResReturn
        
        ''' <summary>
        ''' The brackets escape the keyword; the element name is return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetCCMVersionResReturn
            Get
                ' Returns the stored object.
                Return Me.returnField
            End Get
            Set
                ' Stores the object; Nothing omits the element.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetCCMVersionResReturn
        
        ''' <summary>
        ''' Backing store for componentVersion.
        ''' </summary>
        Private componentVersionField As XCCMVersion
        
        ''' <summary>
        ''' The owning class uses AnonymousType:=true, so its content is nested inside the element
        ''' rather than being a named schema type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property componentVersion() As XCCMVersion
            Get
                ' Returns the stored value.
                Return Me.componentVersionField
            End Get
            Set
                ' Stores the value.
                Me.componentVersionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class GetRegionRes
        Inherits APIResponse
        
        ''' <summary>
        ''' Backing store for the return wrapper.
        ''' </summary>
        Private returnField As GetRegionResReturn
        
        ''' <summary>
        ''' Element named return, unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As GetRegionResReturn
            Get
                ' Returns the stored wrapper.
                Return Me.returnField
            End Get
            Set
                ' Stores the wrapper; Nothing omits it.
                Me.returnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class GetRegionResReturn
        
        ''' <summary>
        ''' Backing store for region.
        ''' </summary>
        Private regionField As XRegion
        
        ''' <summary>
        ''' Unqualified region element inside the anonymous return content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property region() As XRegion
            Get
                ' Returns the stored object.
                Return Me.regionField
            End Get
            Set
                ' Stores the object.
                Me.regionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")>  _
    Partial Public Class XRegion
        
        ''' <summary>
        ''' Backing store for name.
        ''' </summary>
        Private nameField As String
        
        ''' <summary>
        ''' Backing store for the related-region array; Nothing omits the wrapper element.
        ''' </summary>
        Private relatedRegionsField As XRegionRelatedRegion()
        
        ''' <summary>
        ''' Backing store for the uuid attribute.
        ''' </summary>
        Private uuidField As String
        
        ''' <summary>
        ''' Unqualified name element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property name() As String
            Get
                ' Returns the name.
                Return Me.nameField
            End Get
            Set
                ' Stores the name unchecked.
                Me.nameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wraps the items in relatedRegions, each as a relatedRegion element. Example: three
        ''' entries produce three children. An empty wrapper deserializes to an array of Length 0.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.Xml.Serialization.XmlArrayItemAttribute("relatedRegion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property relatedRegions() As XRegionRelatedRegion()
            Get
                ' Returns the array reference.
                Return Me.relatedRegionsField
            End Get
            Set
                ' Stores the array reference.
                Me.relatedRegionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the region element, not as a child element; Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property uuid() As String
            Get
                ' Returns the attribute value.
                Return Me.uuidField
            End Get
            Set
                ' Stores the attribute value.
                Me.uuidField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true)>  _
    Partial Public Class XRegionRelatedRegion
        
        ''' <summary>
        ''' Backing store for regionName.
        ''' </summary>
        Private regionNameField As String
        
        ''' <summary>
        ''' Bandwidth kept as text; for example "64" stays the string "64" until a caller converts
        ''' it.
        ''' </summary>
        Private bandwidthField As String
        
        ''' <summary>
        ''' Video bandwidth, also kept as unparsed text.
        ''' </summary>
        Private videoBandwidthField As String
        
        ''' <summary>
        ''' Unqualified regionName element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property regionName() As String
            Get
                ' Returns the stored name.
                Return Me.regionNameField
            End Get
            Set
                ' Stores the name.
                Me.regionNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is a string, so a non-numeric value passes deserialization unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bandwidth() As String
            Get
                ' Returns the raw text.
                Return Me.bandwidthField
            End Get
            Set
                ' Stores the text without parsing it.
                Me.bandwidthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unqualified videoBandwidth element, also a string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property videoBandwidth() As String
            Get
                ' Returns the raw text.
                Return Me.videoBandwidthField
            End Get
            Set
                ' Stores the text unchecked.
                Me.videoBandwidthField = value
            End Set
        End Property
    End Class
End Namespace
