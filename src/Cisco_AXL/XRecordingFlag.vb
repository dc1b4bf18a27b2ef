' Defines enumerations that XmlSerializer maps to and from the text of AXL messages, in the XML
' namespace given on each type. A member's wire text is its XmlEnumAttribute string where one is
' given, otherwise the member name itself. The integer values exist only inside the program and
' never appear on the wire. When a response is read, XmlSerializer fails on any string not listed
' here.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Cisco_AXL

    ''' <summary>
    ''' These wire strings contain spaces, so XmlEnumAttribute supplies them. Renaming a member
    ''' leaves the wire text unchanged, but editing the attribute string changes what is sent and
    ''' accepted.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Public Enum XRecordingFlag

        ''' <summary>
        ''' Members carry no explicit values, so they are numbered from zero in order:
        ''' CallRecordingDisabled is 0, AutomaticCallRecordingEnabled is 1 and
        ''' ApplicationInvokedCallRecordingEnabled is 2. Inserting a member shifts the numbers of
        ''' every member after it.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Call Recording Disabled")> _
        CallRecordingDisabled

        <System.Xml.Serialization.XmlEnumAttribute("Automatic Call Recording Enabled")> _
        AutomaticCallRecordingEnabled

        <System.Xml.Serialization.XmlEnumAttribute("Application Invoked Call Recording Enabled")> _
        ApplicationInvokedCallRecordingEnabled
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Public Enum XRevertPriority

        ''' <summary>
        ''' Default is bracketed because it is a Visual Basic keyword. The brackets are not part of
        ''' the name, so the serialized text is Default.
        ''' </summary>
        [Default]

        Highest
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Public Enum XSoftkey

        ''' <summary>
        ''' Undefined is listed first, so it is the zero value and what an unassigned XSoftkey field
        ''' holds.
        ''' </summary>
        Undefined

        Redial

        NewCall

        Hold

        Transfer

        ''' <summary>
        ''' ForwardAll is sent as the spaced text Forward All. A member without the attribute, such
        ''' as Hold above, is sent under its own name.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Forward All")> _
        ForwardAll

        <System.Xml.Serialization.XmlEnumAttribute("Forward Busy")> _
        ForwardBusy

        <System.Xml.Serialization.XmlEnumAttribute("Forward No Answer")> _
        ForwardNoAnswer

        Backward

        <System.Xml.Serialization.XmlEnumAttribute("End Call")> _
        EndCall

        ''' <summary>
        ''' Resume, and Select further down, are bracketed only because they are keywords. They
        ''' serialize as Resume and Select.
        ''' </summary>
        [Resume]

        Answer

        Info

        Conference

        Park

        Join

        <System.Xml.Serialization.XmlEnumAttribute("Meet Me")> _
        MeetMe

        <System.Xml.Serialization.XmlEnumAttribute("Pick Up")> _
        PickUp

        <System.Xml.Serialization.XmlEnumAttribute("Group Pick Up")> _
        GroupPickUp

        <System.Xml.Serialization.XmlEnumAttribute("Remove Last Conference Party")> _
        RemoveLastConferenceParty

        <System.Xml.Serialization.XmlEnumAttribute("Call Back")> _
        CallBack

        Barge

        <System.Xml.Serialization.XmlEnumAttribute("Quality Report Tool")> _
        QualityReportTool

        <System.Xml.Serialization.XmlEnumAttribute("Toggle Malicious Call Trace")> _
        ToggleMaliciousCallTrace

        <System.Xml.Serialization.XmlEnumAttribute("Direct Transfer")> _
        DirectTransfer

        [Select]

        <System.Xml.Serialization.XmlEnumAttribute("Conference List")> _
        ConferenceList

        <System.Xml.Serialization.XmlEnumAttribute("Immediate Divert")> _
        ImmediateDivert

        <System.Xml.Serialization.XmlEnumAttribute("Conference Barge")> _
        ConferenceBarge

        <System.Xml.Serialization.XmlEnumAttribute("Video Mode Command")> _
        VideoModeCommand

        <System.Xml.Serialization.XmlEnumAttribute("Other Pickup")> _
        OtherPickup

        HLog

        Reject

        Mobility

        Redirect

        Intercept

        <System.Xml.Serialization.XmlEnumAttribute("Toggle Watch On/Off")> _
        ToggleWatchOnOff

        ''' <summary>
        ''' The member name differs in letter case from the wire text Transfer to Voice Mail. Only
        ''' the attribute string reaches the wire, so the name can stay as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Transfer to Voice Mail")> _
        TransfertoVoiceMail

        <System.Xml.Serialization.XmlEnumAttribute("Toggle Do Not Disturb")> _
        ToggleDoNotDisturb

        <System.Xml.Serialization.XmlEnumAttribute("Toggle Send All Calls")> _
        ToggleSendAllCalls
    End Enum

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0")> _
    Public Enum XStartDialProtocol

        ''' <summary>
        ''' NotSet is the zero value and the default of an unassigned field of this type. It is sent
        ''' as Not Set.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("Not Set")> _
        NotSet

        Immediate

        <System.Xml.Serialization.XmlEnumAttribute("Wink Start Feature Group B")> _
        WinkStartFeatureGroupB

        <System.Xml.Serialization.XmlEnumAttribute("Delay Dial")> _
        DelayDial

        <System.Xml.Serialization.XmlEnumAttribute("Wink Start Feature Group D")> _
        WinkStartFeatureGroupD
    End Enum

End Namespace
