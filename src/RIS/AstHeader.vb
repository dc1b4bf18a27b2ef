' SOAP header type that carries a single session identifier string. Because it derives from
' SoapHeader, a web service client proxy can attach it to calls, and the SoapType attribute places
' it in the schemas.cisco.com ast soap namespace.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute(Namespace:="http://schemas.cisco.com/ast/soap/")>  _
Public Class AstHeader
    Inherits System.Web.Services.Protocols.SoapHeader
    
    Private sessionIdField As String
    
    '''<remarks/>
    Public Property SessionId() As String
        Get
            Return Me.sessionIdField
        End Get
        Set
            Me.sessionIdField = value
        End Set
    End Property
End Class
End Namespace
