' Declares enumerations for messages in the SOAP namespace given on each type, marked with
' SoapTypeAttribute so that the SOAP-encoded serializer maps them by member name. No member
' carries a rename attribute, so each name is exactly the text exchanged, and renaming a member
' changes the wire format. These types are distinct from the like-named enums in the RIS_OLD
' namespace, so values cannot be assigned between them without conversion.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIS

    ''' <summary>
    ''' Unknown is the last member, with value 2, so a zero-initialized field reads Yes rather than
    ''' Unknown.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CmDevHttpd

        Yes

        No

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CmDevRegStat

        ''' <summary>
        ''' Any is the zero value here and in the other enums below that start with it, so an
        ''' unassigned field of those types holds Any.
        ''' </summary>
        Any

        Registered

        UnRegistered

        Rejected

        ''' <summary>
        ''' PartiallyRegistered sits before Unknown, which makes Unknown 5 rather than 4. Code that
        ''' stores or compares the integer must keep to this order.
        ''' </summary>
        PartiallyRegistered

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CmSingleLineStatus

        Any

        Registered

        UnRegistered

        Rejected

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CtiMgrClass

        ''' <summary>
        ''' Provider is the zero value, so an unassigned CtiMgrClass field reads Provider.
        ''' </summary>
        Provider

        Device

        Line
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CtiSelectAppBy

        AppId

        AppIpAddress

        UserId
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CtiStatus

        Any

        Open

        Closed

        OpenFailed

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum DeviceClass

        Any

        Phone

        Gateway

        H323

        Cti

        VoiceMail

        MediaResources

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum ProtocolType

        Any

        SCCP

        SIP

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.1433"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum RisReturnCode

        ''' <summary>
        ''' Ok is the zero value, so a return code that is never set reads as Ok.
        ''' </summary>
        Ok

        NotFound

        InvalidRequest

        InternalError

        NodeNotResponding

        InvalidNodeName
    End Enum

End Namespace
