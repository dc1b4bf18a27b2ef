' Declares SOAP-encoded enumerations for the namespace marked on each type, with each member
' serialized under its own name because none is renamed. The type names repeat those in the RIS
' namespace, but the member lists differ in places. Code moving data between the two must
' therefore convert by name and handle members that only one side has.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace RIS_OLD

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CmDevHttpd

        Yes

        No

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CmDevRegStat

        ''' <summary>
        ''' This list has no PartiallyRegistered, so Unknown is 4 here, not 5 as in the RIS
        ''' namespace. An integer cast between the two enums gives the wrong member.
        ''' </summary>
        Any

        Registered

        UnRegistered

        Rejected

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CmSelectBy

        ''' <summary>
        ''' Name is listed first, so it has value 0 and is what an unassigned CmSelectBy field
        ''' holds.
        ''' </summary>
        Name

        IpAddress

        DirNumber

        Description
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CtiMgrClass

        Provider

        Device

        Line
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CtiSelectAppBy

        AppId

        AppIpAddress

        UserId
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum CtiStatus

        Any

        Open

        Closed

        OpenFailed

        Unknown

        ''' <summary>
        ''' NotApplicable has no member of the same name in RIS.CtiStatus.
        ''' </summary>
        NotApplicable
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum DeviceClass

        Any

        Phone

        Gateway

        H323

        Cti

        VoiceMail

        MediaResources

        ''' <summary>
        ''' HuntList and SIPTrunk come before Unknown, which pushes Unknown to 9. RIS.DeviceClass
        ''' has neither, so neither has a match by name there.
        ''' </summary>
        HuntList

        SIPTrunk

        Unknown
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"), _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://schemas.cisco.com/ast/soap/")> _
    Public Enum RisReturnCode

        Ok

        NotFound

        InvalidRequest

        InternalError

        NodeNotResponding

        InvalidNodeName
    End Enum

End Namespace
