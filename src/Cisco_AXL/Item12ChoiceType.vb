Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace Cisco_AXL
    
    ''' <summary>
    ''' Tells the XmlSerializer which of three alternative elements a choice member currently holds.
    ''' On write, the XmlEnum text of the current value gives the element name. On read, the value
    ''' is set from the element name found. IncludeInSchema false keeps the enum out of exported
    ''' schemas, because it only describes element names and is never sent as data itself.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item12ChoiceType
        
        ''' <summary>
        ''' The text after the colon is the element name matched on the wire, and the part before it
        ''' is empty. Changing this string changes which element is written or accepted; renaming
        ''' the member alone leaves the XML unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":processNode")>  _
        processNode
        
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeId")>  _
        processNodeId
        
        ''' <summary>
        ''' As the third member this has numeric value 2. Only the attribute text reaches the XML,
        ''' so reordering members shifts their numbers without altering any serialized element name.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":processNodeName")>  _
        processNodeName
    End Enum
    
    ''' <summary>
    ''' Two-way choice between the two element names below. A field of this type that is never
    ''' assigned holds 0, which is mobilityUser, so an unset identifier counts as the first
    ''' alternative.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item18ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":mobilityUser")>  _
        mobilityUser
        
        ''' <summary>
        ''' The serializer compares this text with incoming element names, so a reply carrying this
        ''' element sets the identifier to mobilityUserIdName.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":mobilityUserIdName")>  _
        mobilityUserIdName
    End Enum
    
    ''' <summary>
    ''' Four-way choice. Two members name list elements and two name elements carrying only a list
    ''' name, so the identifier tells the caller how to read the paired item.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item1ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":allowedAccessList")>  _
        allowedAccessList
        
        <System.Xml.Serialization.XmlEnumAttribute(":allowedAccessListName")>  _
        allowedAccessListName
        
        <System.Xml.Serialization.XmlEnumAttribute(":blockedAccessList")>  _
        blockedAccessList
        
        ''' <summary>
        ''' Fourth member, numeric value 3. Any value outside 0 to 3 has no XmlEnum text, so it
        ''' cannot be turned into an element name.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":blockedAccessListName")>  _
        blockedAccessListName
    End Enum
    
    ''' <summary>
    ''' Choice between an id element and a name element. Exactly one of the two is carried, and this
    ''' value records which.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item1ChoiceType1
        
        <System.Xml.Serialization.XmlEnumAttribute(":callManagerId")>  _
        callManagerId
        
        ''' <summary>
        ''' Default-valued fields sit on callManagerId (0), not on this member, so selecting the
        ''' name form requires assigning this value explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":callManagerName")>  _
        callManagerName
    End Enum
    
    ''' <summary>
    ''' Selects between profileId and profileName for the same choice item. The serializer needs the
    ''' identifier set to the right member before writing, or the item goes out under the other
    ''' name.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item1ChoiceType11
        
        <System.Xml.Serialization.XmlEnumAttribute(":profileId")>  _
        profileId
        
        <System.Xml.Serialization.XmlEnumAttribute(":profileName")>  _
        profileName
    End Enum
    
    ''' <summary>
    ''' Pairs the id and name forms of a route filter reference. Its value and the paired item must
    ''' be changed together to keep the written element consistent with the data.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item1ChoiceType14
        
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterId")>  _
        routeFilterId
        
        <System.Xml.Serialization.XmlEnumAttribute(":routeFilterName")>  _
        routeFilterName
    End Enum
    
    ''' <summary>
    ''' Same four element names as Item1ChoiceType, but a separate type. Each choice member refers
    ''' to its own identifier enum, so editing one enum leaves the other's members unchanged.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item1ChoiceType2
        
        <System.Xml.Serialization.XmlEnumAttribute(":allowedAccessList")>  _
        allowedAccessList
        
        <System.Xml.Serialization.XmlEnumAttribute(":allowedAccessListName")>  _
        allowedAccessListName
        
        <System.Xml.Serialization.XmlEnumAttribute(":blockedAccessList")>  _
        blockedAccessList
        
        <System.Xml.Serialization.XmlEnumAttribute(":blockedAccessListName")>  _
        blockedAccessListName
    End Enum
    
    ''' <summary>
    ''' Id or name alternative for a calling search space reference. Item1ChoiceType7 carries
    ''' identical members as an independent type.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item1ChoiceType25
        
        <System.Xml.Serialization.XmlEnumAttribute(":callingSearchSpaceId")>  _
        callingSearchSpaceId
        
        <System.Xml.Serialization.XmlEnumAttribute(":callingSearchSpaceName")>  _
        callingSearchSpaceName
    End Enum
    
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item1ChoiceType5
        
        ''' <summary>
        ''' The colon-prefixed text must match the element name exactly, including case, for a read
        ''' to select this member.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute(":DTMFNumber")>  _
        DTMFNumber
        
        <System.Xml.Serialization.XmlEnumAttribute(":DTMFUuid")>  _
        DTMFUuid
    End Enum
    
    ''' <summary>
    ''' Same two members as Item1ChoiceType5, declared as its own type, so either can change without
    ''' affecting the other.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item1ChoiceType6
        
        <System.Xml.Serialization.XmlEnumAttribute(":DTMFNumber")>  _
        DTMFNumber
        
        <System.Xml.Serialization.XmlEnumAttribute(":DTMFUuid")>  _
        DTMFUuid
    End Enum
    
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item1ChoiceType7
        
        <System.Xml.Serialization.XmlEnumAttribute(":callingSearchSpaceId")>  _
        callingSearchSpaceId
        
        <System.Xml.Serialization.XmlEnumAttribute(":callingSearchSpaceName")>  _
        callingSearchSpaceName
    End Enum
    
    ''' <summary>
    ''' Choice between a full securityProfile element and a securityProfileName element. The
    ''' identifier says which shape the paired item has.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item2ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":securityProfile")>  _
        securityProfile
        
        <System.Xml.Serialization.XmlEnumAttribute(":securityProfileName")>  _
        securityProfileName
    End Enum
    
    ''' <summary>
    ''' Id-or-name choice whose default value 0 is newHandoffPartitionId.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item2ChoiceType1
        
        <System.Xml.Serialization.XmlEnumAttribute(":newHandoffPartitionId")>  _
        newHandoffPartitionId
        
        <System.Xml.Serialization.XmlEnumAttribute(":newHandoffPartitionName")>  _
        newHandoffPartitionName
    End Enum
    
    ''' <summary>
    ''' Id-or-name choice for a device pool. Item2ChoiceType2 has identical members as a separate
    ''' type.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item2ChoiceType19
        
        <System.Xml.Serialization.XmlEnumAttribute(":devicePoolId")>  _
        devicePoolId
        
        <System.Xml.Serialization.XmlEnumAttribute(":devicePoolName")>  _
        devicePoolName
    End Enum
    
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item2ChoiceType2
        
        <System.Xml.Serialization.XmlEnumAttribute(":devicePoolId")>  _
        devicePoolId
        
        <System.Xml.Serialization.XmlEnumAttribute(":devicePoolName")>  _
        devicePoolName
    End Enum
    
    ''' <summary>
    ''' Selects which of the two partition elements below is written; reading sets it from whichever
    ''' element arrives.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item3ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":newDTMFPartitionId")>  _
        newDTMFPartitionId
        
        <System.Xml.Serialization.XmlEnumAttribute(":newDTMFPartitionName")>  _
        newDTMFPartitionName
    End Enum
    
    ''' <summary>
    ''' Choice between the id and name forms. The first member, commonDeviceConfigId, is what an
    ''' unassigned field holds.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item3ChoiceType1
        
        <System.Xml.Serialization.XmlEnumAttribute(":commonDeviceConfigId")>  _
        commonDeviceConfigId
        
        <System.Xml.Serialization.XmlEnumAttribute(":commonDeviceConfigName")>  _
        commonDeviceConfigName
    End Enum
    
    ''' <summary>
    ''' Two-way identifier whose element names both begin with the same prefix. Only the full text
    ''' after the colon is matched, so the two never collide.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item3ChoiceType15
        
        <System.Xml.Serialization.XmlEnumAttribute(":rerouteCallingSearchSpaceId")>  _
        rerouteCallingSearchSpaceId
        
        <System.Xml.Serialization.XmlEnumAttribute(":rerouteCallingSearchSpaceName")>  _
        rerouteCallingSearchSpaceName
    End Enum
    
    ''' <summary>
    ''' Id or name alternative. Numeric values are 0 for locationId and 1 for locationName, though
    ''' only the names appear in XML.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item4ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":locationId")>  _
        locationId
        
        <System.Xml.Serialization.XmlEnumAttribute(":locationName")>  _
        locationName
    End Enum
    
    ''' <summary>
    ''' Choice between the id and name forms of a calling party transformation reference, matched by
    ''' the element text below.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item4ChoiceType11
        
        <System.Xml.Serialization.XmlEnumAttribute(":cgpnTransformationCSSId")>  _
        cgpnTransformationCSSId
        
        <System.Xml.Serialization.XmlEnumAttribute(":cgpnTransformationCSSName")>  _
        cgpnTransformationCSSName
    End Enum
    
    ''' <summary>
    ''' Records whether the paired item was carried as mediaResourceListId or as
    ''' mediaResourceListName.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item5ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":mediaResourceListId")>  _
        mediaResourceListId
        
        <System.Xml.Serialization.XmlEnumAttribute(":mediaResourceListName")>  _
        mediaResourceListName
    End Enum
    
    ''' <summary>
    ''' Two-way identifier. Changing either XmlEnum string changes the element the serializer writes
    ''' and the only element it accepts for that member.
    ''' </summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42")>  _
    Public Enum Item6ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":automatedAlternateRoutingCSSId")>  _
        automatedAlternateRoutingCSSId
        
        <System.Xml.Serialization.XmlEnumAttribute(":automatedAlternateRoutingCSSName")>  _
        automatedAlternateRoutingCSSName
    End Enum
    
    ''' <summary>
    ''' Last identifier in this group. Like the others, its value and the choice item it pairs with
    ''' must agree for correct serialization.
    ''' </summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.cisco.com/AXL/API/1.0", IncludeInSchema:=false)>  _
    Public Enum Item7ChoiceType
        
        <System.Xml.Serialization.XmlEnumAttribute(":aarNeighborhoodId")>  _
        aarNeighborhoodId
        
        <System.Xml.Serialization.XmlEnumAttribute(":aarNeighborhoodName")>  _
        aarNeighborhoodName
    End Enum
    
End Namespace
