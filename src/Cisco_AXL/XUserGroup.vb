' Maps user groups, user credentials, vendor configuration and voice-mail records of one XML API
' namespace to classes that XmlSerializer reads and writes; every property only stores into or
' returns its private field. The attributes on the properties decide the XML shape: element or
' attribute, wrapped arrays, nillable elements, and choices where one property stands for several
' element names. Classes nest inside each other: a group holds member entries, and a voice-mail
' profile holds a pilot. Some refer to types declared elsewhere, such as XUser, XPhoneProfile,
' XLine, XDevice and XCallingSearchSpace. Boolean values that may be absent travel with a
' companion Specified flag, and that flag must be set for the value to be written.
Imports System.Xml.Serialization

Namespace Cisco_AXL

    ''' <summary>
    ''' Maps to a named type in the API namespace. Its child elements are unqualified, so they carry
    ''' no namespace of their own, and uuid is written as an attribute of the group element.
    ''' Serializable also admits binary serialization, and the debugger steps over the accessors
    ''' below instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")> _
    Public Class XUserGroup

        ''' <summary>
        ''' Backing store of name, kept exactly as given. The setter checks nothing, and the Name
        ''' data type on the property is applied by the serializer, not here.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Nothing and an empty array come out differently. Nothing writes a members element marked
        ''' xsi:nil, and an empty array writes an empty members element. Each entry becomes one
        ''' member child, in array order.
        ''' </summary>
        Private membersField() As XUserGroupMember

        ''' <summary>
        ''' Written as an attribute of the group element; when Nothing, the attribute is left out
        ''' rather than written empty.
        ''' </summary>
        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="Name")> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True), _
         System.Xml.Serialization.XmlArrayItemAttribute("member", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property members() As XUserGroupMember()
            Get
                ' Hands back the stored array itself, so a caller that changes its entries changes
                ' this group's members as well.
                Return Me.membersField
            End Get
            Set(ByVal value As XUserGroupMember())
                ' Keeps the caller's array reference, so later changes to entries of that array
                ' show through here.
                Me.membersField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")> _
    Public Class XUserGroupMember

        ''' <summary>
        ''' Holds either a String or an XUser. On writing, the runtime type picks the element:
        ''' userId for a String and user for an XUser. On reading, the element name decides which of
        ''' the two is created. A value of any other type makes serialization throw.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' uuid of the member entry itself, written as an attribute beside the userId or user
        ''' element and left out when Nothing.
        ''' </summary>
        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("userId", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("user", GetType(XUser), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                ' Any Object is accepted here; its type is checked only when the member is
                ' serialized.
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Class XUserPasswordCredentials

        ''' <summary>
        ''' Both allowed elements, pwdCredPolicyName and pwdCredPolicy, carry a String, so the
        ''' value's type cannot choose between them. The element name comes from
        ''' itemElementNameField instead, and the two fields have to be set as a pair for the
        ''' intended element to be written.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Choice identifier for Item, kept out of the XML; its enum value names the element. Until
        ''' it is set it holds the enum's zero value, and that value decides the element name on
        ''' writing.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType10

        ''' <summary>
        ''' A Boolean cannot be Nothing, so whether the element exists is kept in the matching
        ''' Specified field. With that flag False the element is omitted on writing. On reading, the
        ''' serializer sets the flag True when the element is present.
        ''' </summary>
        Private pwdCredUserCantChangeField As Boolean

        ''' <summary>
        ''' Starts False, so pwdCredUserCantChange stays out of the XML until a caller sets this
        ''' flag as well as the value, even when the value is True.
        ''' </summary>
        Private pwdCredUserCantChangeFieldSpecified As Boolean

        ''' <summary>
        ''' Same value-and-flag pair: setting only the value to True still writes nothing.
        ''' </summary>
        Private pwdCredUserMustChangeField As Boolean

        Private pwdCredUserMustChangeFieldSpecified As Boolean

        ''' <summary>
        ''' Paired with its Specified flag as well; a value of False with the flag True writes an
        ''' explicit false.
        ''' </summary>
        Private pwdCredDoesNotExpireField As Boolean

        Private pwdCredDoesNotExpireFieldSpecified As Boolean

        ''' <summary>
        ''' Kept as text exactly as received; nothing here parses it as a time. Nothing leaves the
        ''' element out, since strings need no Specified flag.
        ''' </summary>
        Private pwdCredTimeChangedField As String

        ''' <summary>
        ''' Text as received, omitted when Nothing.
        ''' </summary>
        Private pwdCredTimeAdminLockoutField As String

        ''' <summary>
        ''' Paired with the flag below; the serializer checks that flag before it writes this value.
        ''' </summary>
        Private pwdCredLockedByAdministratorField As Boolean

        Private pwdCredLockedByAdministratorFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("pwdCredPolicyName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("pwdCredPolicy", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                ' Setting Item leaves ItemElementName as it was. A new value therefore goes out
                ' under the previously chosen element name unless both are set.
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType10
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType10)
                ' After reading, this holds the name of the element actually met, so callers can
                ' tell which of the two forms the XML used.
                Me.itemElementNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pwdCredUserCantChange() As Boolean
            Get
                Return Me.pwdCredUserCantChangeField
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredUserCantChangeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pwdCredUserCantChangeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by
                ' its name, the property name followed by Specified, so renaming either one breaks
                ' the pairing.
                Return Me.pwdCredUserCantChangeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredUserCantChangeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pwdCredUserMustChange() As Boolean
            Get
                Return Me.pwdCredUserMustChangeField
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredUserMustChangeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pwdCredUserMustChangeSpecified() As Boolean
            Get
                Return Me.pwdCredUserMustChangeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredUserMustChangeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pwdCredDoesNotExpire() As Boolean
            Get
                Return Me.pwdCredDoesNotExpireField
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredDoesNotExpireField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pwdCredDoesNotExpireSpecified() As Boolean
            Get
                Return Me.pwdCredDoesNotExpireFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredDoesNotExpireFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pwdCredTimeChanged() As String
            Get
                Return Me.pwdCredTimeChangedField
            End Get
            Set(ByVal value As String)
                Me.pwdCredTimeChangedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pwdCredTimeAdminLockout() As String
            Get
                Return Me.pwdCredTimeAdminLockoutField
            End Get
            Set(ByVal value As String)
                Me.pwdCredTimeAdminLockoutField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pwdCredLockedByAdministrator() As Boolean
            Get
                Return Me.pwdCredLockedByAdministratorField
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredLockedByAdministratorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pwdCredLockedByAdministratorSpecified() As Boolean
            Get
                Return Me.pwdCredLockedByAdministratorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pwdCredLockedByAdministratorFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Class XUserPhoneProfiles

        ''' <summary>
        ''' No XmlArray wrapper is declared, so the entries are written straight into the parent
        ''' element as repeated profile and profileName elements, in array order. Each entry's
        ''' runtime type, XPhoneProfile or String, chooses its element, and the two kinds may be
        ''' mixed in one array. AnonymousType gives this class no schema type name of its own.
        ''' </summary>
        Private itemsField() As Object

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("profile", GetType(XPhoneProfile), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("profileName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set(ByVal value As Object())
                ' Stores the reference as given; a Nothing array writes no entries at all.
                Me.itemsField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Class XUserPinCredentials

        ''' <summary>
        ''' Mirrors the password credentials. Both pinCredPolicy and pinCredPolicyName are Strings,
        ''' so the ItemChoiceType11 value in itemElementNameField names the element to write.
        ''' </summary>
        Private itemField As String

        ''' <summary>
        ''' Set together with Item; on reading, it records which of the two elements was present.
        ''' </summary>
        Private itemElementNameField As ItemChoiceType11

        Private pinCredUserCantChangeField As Boolean

        Private pinCredUserCantChangeFieldSpecified As Boolean

        ''' <summary>
        ''' Typed Object and without a Specified flag. Nothing leaves the element out, and any other
        ''' value is written with an xsi:type marker taken from its runtime type, so a Boolean here
        ''' is written differently from the sibling Boolean fields. Content read back without such a
        ''' marker arrives as XML nodes rather than as a Boolean.
        ''' </summary>
        Private pinCredUserMustChangeField As Object

        ''' <summary>
        ''' Written only when its Specified flag is True, like the other Boolean fields in this
        ''' class.
        ''' </summary>
        Private pinCredDoesNotExpireField As Boolean

        Private pinCredDoesNotExpireFieldSpecified As Boolean

        ''' <summary>
        ''' Time text kept unparsed; Nothing omits the element.
        ''' </summary>
        Private pinCredTimeChangedField As String

        Private pinCredTimeAdminLockoutField As String

        ''' <summary>
        ''' Paired with the Specified field below, so setting only the value writes nothing.
        ''' </summary>
        Private pinCredLockedByAdministratorField As Boolean

        Private pinCredLockedByAdministratorFieldSpecified As Boolean

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("pinCredPolicy", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlElementAttribute("pinCredPolicyName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")> _
        Public Property Item() As String
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As String)
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ItemElementName() As ItemChoiceType11
            Get
                Return Me.itemElementNameField
            End Get
            Set(ByVal value As ItemChoiceType11)
                Me.itemElementNameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pinCredUserCantChange() As Boolean
            Get
                Return Me.pinCredUserCantChangeField
            End Get
            Set(ByVal value As Boolean)
                Me.pinCredUserCantChangeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pinCredUserCantChangeSpecified() As Boolean
            Get
                Return Me.pinCredUserCantChangeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pinCredUserCantChangeFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pinCredUserMustChange() As Object
            Get
                Return Me.pinCredUserMustChangeField
            End Get
            Set(ByVal value As Object)
                ' Accepts any object; whether its type can be serialized is found out only on
                ' writing.
                Me.pinCredUserMustChangeField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pinCredDoesNotExpire() As Boolean
            Get
                Return Me.pinCredDoesNotExpireField
            End Get
            Set(ByVal value As Boolean)
                Me.pinCredDoesNotExpireField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pinCredDoesNotExpireSpecified() As Boolean
            Get
                Return Me.pinCredDoesNotExpireFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pinCredDoesNotExpireFieldSpecified = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pinCredTimeChanged() As String
            Get
                Return Me.pinCredTimeChangedField
            End Get
            Set(ByVal value As String)
                Me.pinCredTimeChangedField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pinCredTimeAdminLockout() As String
            Get
                Return Me.pinCredTimeAdminLockoutField
            End Get
            Set(ByVal value As String)
                Me.pinCredTimeAdminLockoutField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property pinCredLockedByAdministrator() As Boolean
            Get
                Return Me.pinCredLockedByAdministratorField
            End Get
            Set(ByVal value As Boolean)
                Me.pinCredLockedByAdministratorField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property pinCredLockedByAdministratorSpecified() As Boolean
            Get
                Return Me.pinCredLockedByAdministratorFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.pinCredLockedByAdministratorFieldSpecified = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Class XUserRemoteDestinationProfile

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Class XUserUserGroup

        ''' <summary>
        ''' Unlike XUserGroup.name, no Name data type is given, so this is serialized as a plain
        ''' string. Nothing omits the element.
        ''' </summary>
        Private nameField As String

        ''' <summary>
        ''' Written as a userRoles wrapper holding one userRole element per entry. Nothing gives the
        ''' wrapper marked xsi:nil and an empty array gives an empty wrapper, the same as the
        ''' members array of XUserGroup.
        ''' </summary>
        Private userRolesField() As XUserUserGroupUserRolesUserRole

        ''' <summary>
        ''' Attribute of the user-group element, omitted when Nothing.
        ''' </summary>
        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("userRole", GetType(XUserUserGroupUserRolesUserRole), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property userRoles() As XUserUserGroupUserRolesUserRole()
            Get
                Return Me.userRolesField
            End Get
            Set(ByVal value As XUserUserGroupUserRolesUserRole())
                ' Keeps the caller's array reference; no copy is taken.
                Me.userRolesField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True)> _
    Public Class XUserUserGroupUserRolesUserRole

        ''' <summary>
        ''' The role entry carries only this attribute. It is written as an empty userRole element
        ''' with a uuid attribute, or as a bare userRole element when Nothing.
        ''' </summary>
        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")> _
    Public Class XVendorConfig

        ''' <summary>
        ''' XmlAnyElement without a name collects every child element, since no other member maps
        ''' any. Vendor content of any shape is therefore kept as DOM elements and written back as
        ''' it came; nothing in this class interprets it.
        ''' </summary>
        Private anyField() As System.Xml.XmlElement

        '''<remarks/>
        <System.Xml.Serialization.XmlAnyElementAttribute()> _
        Public Property Any() As System.Xml.XmlElement()
            Get
                Return Me.anyField
            End Get
            Set(ByVal value As System.Xml.XmlElement())
                ' Stores the element array as given; Nothing writes no children.
                Me.anyField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")> _
    Public Class XVoiceMailPilot

        ''' <summary>
        ''' IsNullable makes Nothing come out as an element marked xsi:nil rather than no element at
        ''' all, so the receiver sees an explicit empty value. description behaves the same way.
        ''' </summary>
        Private dirnField As String

        Private descriptionField As String

        ''' <summary>
        ''' Either a CSSName String or a CSS XCallingSearchSpace. It is chosen by runtime type on
        ''' writing and by element name on reading, and other types make serialization throw. Both
        ''' choices are nillable.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' Without a Specified flag a Boolean is always written, so an unset isDefault goes out as
        ''' false instead of being left out.
        ''' </summary>
        Private isDefaultField As Boolean

        ''' <summary>
        ''' Attribute of the pilot element, omitted when Nothing.
        ''' </summary>
        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property dirn() As String
            Get
                Return Me.dirnField
            End Get
            Set(ByVal value As String)
                Me.dirnField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("CSSName", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True), _
         System.Xml.Serialization.XmlElementAttribute("CSS", GetType(XCallingSearchSpace), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property isDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set(ByVal value As Boolean)
                Me.isDefaultField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")> _
    Public Class XVoiceMailPort
        Inherits XDevice

        ''' <summary>
        ''' Members inherited from XDevice are written before line, because the serializer puts
        ''' base-class members first. Nothing omits the line element.
        ''' </summary>
        Private lineField As XLine

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property line() As XLine
            Get
                Return Me.lineField
            End Get
            Set(ByVal value As XLine)
                Me.lineField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.cisco.com/AXL/API/1.0")> _
    Public Class XVoiceMailProfile

        ''' <summary>
        ''' Not nillable, unlike description and voiceMailboxMask. A Nothing name omits the element,
        ''' while those two write theirs marked xsi:nil.
        ''' </summary>
        Private nameField As String

        Private descriptionField As String

        ''' <summary>
        ''' Always written, as false when unset, since it has no Specified flag.
        ''' </summary>
        Private isDefaultField As Boolean

        Private voiceMailboxMaskField As String

        ''' <summary>
        ''' Written as a full nested pilot element with all of XVoiceMailPilot's content. The
        ''' reference is stored as given, so one pilot object may be shared by several profiles.
        ''' </summary>
        Private voiceMailPilotField As XVoiceMailPilot

        Private uuidField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set(ByVal value As String)
                Me.nameField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set(ByVal value As String)
                Me.descriptionField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property isDefault() As Boolean
            Get
                Return Me.isDefaultField
            End Get
            Set(ByVal value As Boolean)
                Me.isDefaultField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True)> _
        Public Property voiceMailboxMask() As String
            Get
                Return Me.voiceMailboxMaskField
            End Get
            Set(ByVal value As String)
                Me.voiceMailboxMaskField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property voiceMailPilot() As XVoiceMailPilot
            Get
                Return Me.voiceMailPilotField
            End Get
            Set(ByVal value As XVoiceMailPilot)
                Me.voiceMailPilotField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property uuid() As String
            Get
                Return Me.uuidField
            End Get
            Set(ByVal value As String)
                Me.uuidField = value
            End Set
        End Property
    End Class

End Namespace
