' Holds the data classes that XmlSerializer turns into the XML of a SOAP web service: a pair of
' header classes, Request and Response, and request and result bodies for adding, deleting and
' retrieving address blocks, along with job cancel and directory entry records. Each class is a
' plain property bag, and every property only reads or writes one private field, with no checks,
' copies or locking. A request such as AddressBlockAddRequest holds an array of per-address
' entries, each storing either a BlockDestinationType or a String in an Item slot, and the
' matching result returns per-address BlockAddressRecStatusType records in the same two shapes.
' Optional values come in pairs with a ...Specified flag that must be True before the value is
' written, and that reading sets to True only when the value was present. Option Strict Off lets
' implicit narrowing conversions compile anywhere in these classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ExtDataFilterTypeExtSegmentFilterExtPropFilter
    
    ''' <summary>
    ''' Serialized as an attribute called name on this element; when the field is Nothing the
    ''' serializer writes no attribute at all.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Kept as a String, so nothing here parses it or checks its form; like name, it is written as
    ''' an attribute and left out while Nothing.
    ''' </summary>
    Private idnumField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            ' Stores the value exactly as given; XML escaping is done by the serializer when the
            ' attribute is written.
            Me.nameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property idnum() As String
        Get
            Return Me.idnumField
        End Get
        Set
            Me.idnumField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobCancelStatusType
    
    ''' <summary>
    ''' Written as the JobId child element, ahead of RecStatus, because the serializer follows the
    ''' order in which members are declared.
    ''' </summary>
    Private jobIdField As JobIdType
    
    ''' <summary>
    ''' The same RecStatusType that BlockAddressRecStatusType carries for each address, so any code
    ''' that reads a status can handle both records.
    ''' </summary>
    Private recStatusField As RecStatusType
    
    '''<remarks/>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set
            Me.recStatusField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobCancelItemType
    
    ''' <summary>
    ''' The job this cancel item refers to, written as the first child element.
    ''' </summary>
    Private jobIdField As JobIdType
    
    ''' <summary>
    ''' Written only while CancelTypeSpecified is True; otherwise the serializer leaves the
    ''' CancelType element out, whatever this field holds.
    ''' </summary>
    Private cancelTypeField As JobCancelType
    
    ''' <summary>
    ''' XmlSerializer finds this flag by its name. When reading, it becomes True only if a
    ''' CancelType element was present, so False after a read means the sender left the element out,
    ''' not that it sent the default value.
    ''' </summary>
    Private cancelTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as a NotificationAddress child element when set, between CancelType and the
    ''' notification choice.
    ''' </summary>
    Private notificationAddressField As DestinationType
    
    ''' <summary>
    ''' A choice slot in which the runtime type of the stored object picks the element name: a
    ''' DocDataType is written as NotificationText and a String as NotificationType. Storing any
    ''' other type makes serialization throw, and Nothing writes neither element.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CancelType() As JobCancelType
        Get
            Return Me.cancelTypeField
        End Get
        Set
            ' Assigning a value here does not send it on its own; CancelTypeSpecified must also be
            ' set to True.
            Me.cancelTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CancelTypeSpecified() As Boolean
        Get
            Return Me.cancelTypeFieldSpecified
        End Get
        Set
            ' The serializer sets this flag itself while reading, so callers only need to set it
            ' when they build an item to send.
            Me.cancelTypeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NotificationAddress() As DestinationType
        Get
            Return Me.notificationAddressField
        End Get
        Set
            Me.notificationAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("NotificationText", GetType(DocDataType)),  _
     System.Xml.Serialization.XmlElementAttribute("NotificationType", GetType(String))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' Any Object is accepted at compile time; the type is checked only when the serializer
            ' runs, which is when an unsupported type fails.
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DirectoryEntryType
    
    ''' <summary>
    ''' Written as a type attribute every time, because no Specified flag guards it. The property
    ''' name is bracketed because Type is a reserved word in Visual Basic.
    ''' </summary>
    Private typeField As EntryType
    
    ''' <summary>
    ''' A Date attribute written only while modifiedSpecified is True. An unset Date holds
    ''' #1/1/0001#, so the flag is the only way to tell a missing time from a real one.
    ''' </summary>
    Private modifiedField As Date
    
    ''' <summary>
    ''' Set to True by the reader when the modified attribute was present; check it before trusting
    ''' modified.
    ''' </summary>
    Private modifiedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Declared with the xsd integer data type but stored as a String, so values longer than a Long
    ''' can hold still fit. The property itself never parses the text or checks its range.
    ''' </summary>
    Private sizeField As String
    
    ''' <summary>
    ''' Becomes the text between the element's tags, next to the type, modified and size attributes.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property [type]() As EntryType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property modified() As Date
        Get
            Return Me.modifiedField
        End Get
        Set
            ' modifiedSpecified must also be set to True, or the serializer drops this attribute.
            Me.modifiedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property modifiedSpecified() As Boolean
        Get
            Return Me.modifiedFieldSpecified
        End Get
        Set
            Me.modifiedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property size() As String
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class BlockExtensionType
    
    ''' <summary>
    ''' A key and text pair: key is written as an attribute and Value as the element text, so each
    ''' BlockProperty element holds one key and one value.
    ''' </summary>
    Private keyField As String
    
    ''' <summary>
    ''' The text content of the element; Nothing writes an element with no text.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property key() As String
        Get
            Return Me.keyField
        End Get
        Set
            Me.keyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class BlockRetrieveInfoType
    
    ''' <summary>
    ''' Holds the blocked address in one of two shapes. A BlockDestinationType is written as
    ''' BlockAddress, carrying its own type and normalized attributes, and a String is written as
    ''' DomainBlockAddress. Code that reads a result must check the runtime type, for example TypeOf
    ''' Item Is String, before casting.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' Holds a real time only when BlockedTimeSpecified is True after a read; otherwise it keeps
    ''' the Date default of #1/1/0001#.
    ''' </summary>
    Private blockedTimeField As Date
    
    ''' <summary>
    ''' Set by the reader when a BlockedTime element was present, and read by the writer to decide
    ''' whether to emit one.
    ''' </summary>
    Private blockedTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' On its own, False is ambiguous: check ProtectedSpecified to learn whether the element was
    ''' actually sent.
    ''' </summary>
    Private protectedField As Boolean
    
    Private protectedFieldSpecified As Boolean
    
    ''' <summary>
    ''' Cref, JobNo, ItemRef and Reason are written in that order, each only when it is not Nothing.
    ''' The add-request address entry declares the same four in a different order (JobNo, Reason,
    ''' Cref, ItemRef), so code that copies between the two classes must match fields by name, not
    ''' by position.
    ''' </summary>
    Private crefField As String
    
    Private jobNoField As String
    
    Private itemRefField As String
    
    Private reasonField As String
    
    ''' <summary>
    ''' Written as repeated BlockProperty siblings with no wrapping element. For example, two
    ''' entries give two BlockProperty elements directly under this one, and Nothing writes none.
    ''' </summary>
    Private blockPropertyField() As BlockExtensionType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockAddress", GetType(BlockDestinationType)),  _
     System.Xml.Serialization.XmlElementAttribute("DomainBlockAddress", GetType(String))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' Only BlockDestinationType or String can be serialized from this slot.
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockedTime() As Date
        Get
            Return Me.blockedTimeField
        End Get
        Set
            Me.blockedTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BlockedTimeSpecified() As Boolean
        Get
            Return Me.blockedTimeFieldSpecified
        End Get
        Set
            Me.blockedTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Protected]() As Boolean
        Get
            Return Me.protectedField
        End Get
        Set
            Me.protectedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProtectedSpecified() As Boolean
        Get
            Return Me.protectedFieldSpecified
        End Get
        Set
            Me.protectedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Cref() As String
        Get
            Return Me.crefField
        End Get
        Set
            Me.crefField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property JobNo() As String
        Get
            Return Me.jobNoField
        End Get
        Set
            Me.jobNoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemRef() As String
        Get
            Return Me.itemRefField
        End Get
        Set
            Me.itemRefField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockProperty")>  _
    Public Property BlockProperty() As BlockExtensionType()
        Get
            ' Returns the stored array itself, not a copy, so changing its elements changes this
            ' object too.
            Return Me.blockPropertyField
        End Get
        Set
            Me.blockPropertyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class BlockDestinationType
    
    ''' <summary>
    ''' Written as an attribute only while typeSpecified is True; otherwise the address goes out
    ''' with no type attribute.
    ''' </summary>
    Private typeField As BlockAddressType
    
    ''' <summary>
    ''' Set to True by the reader only when the type attribute was present.
    ''' </summary>
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts as True to match DefaultValue(True). The serializer leaves the attribute out while
    ''' the value is True, and a reader that finds no attribute keeps this True, so only False ever
    ''' appears in the XML. Changing the initializer without changing the attribute would make a
    ''' missing attribute read back differently from what was written.
    ''' </summary>
    Private normalizedField As Boolean = true
    
    ''' <summary>
    ''' The address itself, held as the element's text content.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property [type]() As BlockAddressType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(),  _
     System.ComponentModel.DefaultValueAttribute(true)>  _
    Public Property normalized() As Boolean
        Get
            Return Me.normalizedField
        End Get
        Set
            ' Setting True writes nothing extra, while setting False adds normalized="false" to
            ' the element.
            Me.normalizedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class BlockRetrieveListType
    
    ''' <summary>
    ''' Written as repeated BlockRetrieveInfo elements directly under the list; every entry in one
    ''' list shares the single blockLevel attribute below.
    ''' </summary>
    Private blockRetrieveInfoField() As BlockRetrieveInfoType
    
    ''' <summary>
    ''' One level attribute for the whole list, written only while blockLevelSpecified is True. It
    ''' is spelled in lower case because it is an attribute here, whereas the request and result
    ''' classes use an element named BlockLevel.
    ''' </summary>
    Private blockLevelField As BlockLevelType
    
    ''' <summary>
    ''' Set by the reader when the blockLevel attribute was present.
    ''' </summary>
    Private blockLevelFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockRetrieveInfo")>  _
    Public Property BlockRetrieveInfo() As BlockRetrieveInfoType()
        Get
            Return Me.blockRetrieveInfoField
        End Get
        Set
            Me.blockRetrieveInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property blockLevel() As BlockLevelType
        Get
            Return Me.blockLevelField
        End Get
        Set
            Me.blockLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property blockLevelSpecified() As Boolean
        Get
            Return Me.blockLevelFieldSpecified
        End Get
        Set
            Me.blockLevelFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressFilterType
    
    ''' <summary>
    ''' Both arrays may be filled at once. Each string becomes its own DomainBlockAddress element,
    ''' and because this array is declared first, all domain entries are written before any
    ''' BlockAddress entries, whatever order the caller added them in.
    ''' </summary>
    Private domainBlockAddressField() As String
    
    ''' <summary>
    ''' Each BlockDestinationType becomes one BlockAddress element carrying its own attributes;
    ''' Nothing writes none.
    ''' </summary>
    Private blockAddressField() As BlockDestinationType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DomainBlockAddress")>  _
    Public Property DomainBlockAddress() As String()
        Get
            Return Me.domainBlockAddressField
        End Get
        Set
            Me.domainBlockAddressField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockAddress")>  _
    Public Property BlockAddress() As BlockDestinationType()
        Get
            Return Me.blockAddressField
        End Get
        Set
            Me.blockAddressField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class BlockAddressRecStatusType
    
    ''' <summary>
    ''' The outcome for one address, paired with that address in Item. AddBlockStatus and
    ''' DeleteBlockStatus are both made of these records.
    ''' </summary>
    Private recStatusField As RecStatusType
    
    ''' <summary>
    ''' The same two-shape choice as the request entries: BlockDestinationType is written as
    ''' BlockAddress and String as DomainBlockAddress, so domain and address results can arrive
    ''' mixed in one array.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set
            Me.recStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockAddress", GetType(BlockDestinationType)),  _
     System.Xml.Serialization.XmlElementAttribute("DomainBlockAddress", GetType(String))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class XDDSAuthType
    
    ''' <summary>
    ''' RequesterID, TargetID and Password are plain string elements written in that order; any of
    ''' them left Nothing is omitted.
    ''' </summary>
    Private requesterIDField As String
    
    Private targetIDField As String
    
    ''' <summary>
    ''' Held and written as ordinary element text, like the two ids above.
    ''' </summary>
    Private passwordField As String
    
    '''<remarks/>
    Public Property RequesterID() As String
        Get
            Return Me.requesterIDField
        End Get
        Set
            Me.requesterIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TargetID() As String
        Get
            Return Me.targetIDField
        End Get
        Set
            Me.targetIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02", IsNullable:=false)>  _
Public Class Request
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' Because Request derives from SoapHeader, a web service proxy can carry it in the SOAP header
    ''' rather than in the body. This field is typed as xsd anyURI but stored as a String, and no
    ''' URI parsing happens here.
    ''' </summary>
    Private senderKeyField As String
    
    ''' <summary>
    ''' Also held as an anyURI String and written only when it is not Nothing.
    ''' </summary>
    Private receiverKeyField As String
    
    ''' <summary>
    ''' Written only while ResponseRequiredSpecified is True.
    ''' </summary>
    Private responseRequiredField As RequiredType
    
    Private responseRequiredFieldSpecified As Boolean
    
    ''' <summary>
    ''' Independent of ResponseRequired: each value has its own Specified flag, so either one can be
    ''' sent without the other.
    ''' </summary>
    Private resultRequiredField As RequiredType
    
    Private resultRequiredFieldSpecified As Boolean
    
    ''' <summary>
    ''' A free-form string. Response has a field of the same name, and whatever this holds is the
    ''' value a reply can be matched against.
    ''' </summary>
    Private requestIDField As String
    
    ''' <summary>
    ''' Wraps the credentials one level down, giving an Authentication element that contains an
    ''' XDDSAuth element. Leaving this Nothing sends a header with no credentials element.
    ''' </summary>
    Private authenticationField As Authentication
    
    ''' <summary>
    ''' A plain string element, left out while Nothing.
    ''' </summary>
    Private inputChannelField As String
    
    ''' <summary>
    ''' A catch-all for attributes on the header element that no other member maps. When reading,
    ''' the serializer places unrecognised attributes here; when writing, every entry is emitted
    ''' back onto the element, so a header that was read in can be sent on without losing them.
    ''' </summary>
    Private anyAttrField() As System.Xml.XmlAttribute
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property SenderKey() As String
        Get
            Return Me.senderKeyField
        End Get
        Set
            Me.senderKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property ReceiverKey() As String
        Get
            Return Me.receiverKeyField
        End Get
        Set
            Me.receiverKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResponseRequired() As RequiredType
        Get
            Return Me.responseRequiredField
        End Get
        Set
            Me.responseRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResponseRequiredSpecified() As Boolean
        Get
            Return Me.responseRequiredFieldSpecified
        End Get
        Set
            ' Must be True for ResponseRequired to appear in the outgoing header.
            Me.responseRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ResultRequired() As RequiredType
        Get
            Return Me.resultRequiredField
        End Get
        Set
            Me.resultRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResultRequiredSpecified() As Boolean
        Get
            Return Me.resultRequiredFieldSpecified
        End Get
        Set
            ' Must be True for ResultRequired to appear in the outgoing header.
            Me.resultRequiredFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RequestID() As String
        Get
            Return Me.requestIDField
        End Get
        Set
            Me.requestIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Authentication() As Authentication
        Get
            Return Me.authenticationField
        End Get
        Set
            Me.authenticationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InputChannel() As String
        Get
            Return Me.inputChannelField
        End Get
        Set
            Me.inputChannelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAnyAttributeAttribute()>  _
    Public Property AnyAttr() As System.Xml.XmlAttribute()
        Get
            Return Me.anyAttrField
        End Get
        Set
            ' Entries are XmlAttribute objects, which can only be created through an XmlDocument;
            ' the array reference is stored as given.
            Me.anyAttrField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02", IsNullable:=false)>  _
Public Class Response
    Inherits System.Web.Services.Protocols.SoapHeader
    
    ''' <summary>
    ''' The reply header sends back the ids of the Request header it answers, so a caller can
    ''' match a reply to its request.
    ''' </summary>
    Private senderKeyField As String
    
    ''' <summary>
    ''' Held as an anyURI String. Response has no Authentication or AnyAttr member, so credentials
    ''' or extra attributes in a reply header are not mapped to anything.
    ''' </summary>
    Private receiverKeyField As String
    
    ''' <summary>
    ''' This class only carries the string and never compares it with a request.
    ''' </summary>
    Private requestIDField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property SenderKey() As String
        Get
            Return Me.senderKeyField
        End Get
        Set
            Me.senderKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
    Public Property ReceiverKey() As String
        Get
            Return Me.receiverKeyField
        End Get
        Set
            Me.receiverKeyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RequestID() As String
        Get
            Return Me.requestIDField
        End Get
        Set
            Me.requestIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class Authentication
    
    ''' <summary>
    ''' The only child. If it is Nothing, an Authentication object still serializes, but as an empty
    ''' Authentication element.
    ''' </summary>
    Private xDDSAuthField As XDDSAuthType
    
    '''<remarks/>
    Public Property XDDSAuth() As XDDSAuthType
        Get
            Return Me.xDDSAuthField
        End Get
        Set
            Me.xDDSAuthField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockAddRequest
    
    ''' <summary>
    ''' Written as the first child element and left out while Nothing.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' Has no Specified flag, so BlockStore is always written, even if it was never assigned. An
    ''' unassigned enum field holds zero, so callers should set it explicitly.
    ''' </summary>
    Private blockStoreField As BlockStoreType
    
    ''' <summary>
    ''' One level applies to every address in this request; the retrieve request, by contrast, takes
    ''' an array of levels.
    ''' </summary>
    Private blockLevelField As BlockLevelType
    
    ''' <summary>
    ''' Each array entry becomes one Address element describing a single block. For example, three
    ''' entries give three Address siblings after BlockLevel, and Nothing sends none.
    ''' </summary>
    Private addressField() As AddressBlockAddRequestAddress
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockLevel() As BlockLevelType
        Get
            Return Me.blockLevelField
        End Get
        Set
            Me.blockLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Address")>  _
    Public Property Address() As AddressBlockAddRequestAddress()
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockAddRequestAddress
    
    ''' <summary>
    ''' BlockDestinationType is written as BlockAddress and String as DomainBlockAddress; Nothing
    ''' omits the address entirely, and any other type fails at serialization.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' JobNo, Reason, Cref and ItemRef are written in that order, each only when it is not Nothing.
    ''' </summary>
    Private jobNoField As String
    
    Private reasonField As String
    
    Private crefField As String
    
    Private itemRefField As String
    
    ''' <summary>
    ''' Sent only while ProtectedSpecified is True, so setting True alone has no effect on the XML.
    ''' </summary>
    Private protectedField As Boolean
    
    Private protectedFieldSpecified As Boolean
    
    ''' <summary>
    ''' A plain string element written last in the entry; nothing here checks its format.
    ''' </summary>
    Private aNICountryCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockAddress", GetType(BlockDestinationType)),  _
     System.Xml.Serialization.XmlElementAttribute("DomainBlockAddress", GetType(String))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property JobNo() As String
        Get
            Return Me.jobNoField
        End Get
        Set
            Me.jobNoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Cref() As String
        Get
            Return Me.crefField
        End Get
        Set
            Me.crefField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ItemRef() As String
        Get
            Return Me.itemRefField
        End Get
        Set
            Me.itemRefField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Protected]() As Boolean
        Get
            Return Me.protectedField
        End Get
        Set
            ' ProtectedSpecified must also be set to True for this value to be sent.
            Me.protectedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProtectedSpecified() As Boolean
        Get
            Return Me.protectedFieldSpecified
        End Get
        Set
            Me.protectedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ANICountryCode() As String
        Get
            Return Me.aNICountryCodeField
        End Get
        Set
            Me.aNICountryCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockAddResult
    
    ''' <summary>
    ''' The status of the whole call, kept separate from the per-address records in AddBlockStatus;
    ''' a reply can carry both.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Unlike in the request, BlockStore is optional here: read it only when BlockStoreSpecified is
    ''' True.
    ''' </summary>
    Private blockStoreField As BlockStoreType
    
    Private blockStoreFieldSpecified As Boolean
    
    ''' <summary>
    ''' Also optional, with its own flag at BlockLevelSpecified.
    ''' </summary>
    Private blockLevelField As BlockLevelType
    
    Private blockLevelFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as repeated AddBlockStatus elements, one record per reported address. After a read
    ''' the array stays Nothing when the reply has none, so check for Nothing before looping.
    ''' </summary>
    Private addBlockStatusField() As BlockAddressRecStatusType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BlockStoreSpecified() As Boolean
        Get
            Return Me.blockStoreFieldSpecified
        End Get
        Set
            Me.blockStoreFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockLevel() As BlockLevelType
        Get
            Return Me.blockLevelField
        End Get
        Set
            Me.blockLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BlockLevelSpecified() As Boolean
        Get
            Return Me.blockLevelFieldSpecified
        End Get
        Set
            Me.blockLevelFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AddBlockStatus")>  _
    Public Property AddBlockStatus() As BlockAddressRecStatusType()
        Get
            Return Me.addBlockStatusField
        End Get
        Set
            Me.addBlockStatusField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockDeleteRequest
    
    ''' <summary>
    ''' Same layout as the add request, with SubmitId first, then BlockStore and BlockLevel, both
    ''' always written.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' No Specified flag, so this element is always emitted; assign it before sending.
    ''' </summary>
    Private blockStoreField As BlockStoreType
    
    Private blockLevelField As BlockLevelType
    
    ''' <summary>
    ''' Each entry becomes one Address element. A delete entry carries only the address and its
    ''' country code.
    ''' </summary>
    Private addressField() As AddressBlockDeleteRequestAddress
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockLevel() As BlockLevelType
        Get
            Return Me.blockLevelField
        End Get
        Set
            Me.blockLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Address")>  _
    Public Property Address() As AddressBlockDeleteRequestAddress()
        Get
            Return Me.addressField
        End Get
        Set
            Me.addressField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockDeleteRequestAddress
    
    ''' <summary>
    ''' Holds the address to remove, in the same two shapes as the add entry: BlockDestinationType
    ''' as BlockAddress and String as DomainBlockAddress.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' Written after the address element; Nothing omits it.
    ''' </summary>
    Private aNICountryCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockAddress", GetType(BlockDestinationType)),  _
     System.Xml.Serialization.XmlElementAttribute("DomainBlockAddress", GetType(String))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ANICountryCode() As String
        Get
            Return Me.aNICountryCodeField
        End Get
        Set
            Me.aNICountryCodeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockDeleteResult
    
    ''' <summary>
    ''' The overall status of the delete call, separate from the per-address records.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Optional; read it only when BlockStoreSpecified is True.
    ''' </summary>
    Private blockStoreField As BlockStoreType
    
    Private blockStoreFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has no Specified flag, unlike the add result, so it is always written, and after a read a
    ''' missing element leaves the enum at zero.
    ''' </summary>
    Private blockLevelField As BlockLevelType
    
    ''' <summary>
    ''' Repeated DeleteBlockStatus elements, one per reported address; the array is Nothing when
    ''' there are none.
    ''' </summary>
    Private deleteBlockStatusField() As BlockAddressRecStatusType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BlockStoreSpecified() As Boolean
        Get
            Return Me.blockStoreFieldSpecified
        End Get
        Set
            Me.blockStoreFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockLevel() As BlockLevelType
        Get
            Return Me.blockLevelField
        End Get
        Set
            Me.blockLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DeleteBlockStatus")>  _
    Public Property DeleteBlockStatus() As BlockAddressRecStatusType()
        Get
            Return Me.deleteBlockStatusField
        End Get
        Set
            Me.deleteBlockStatusField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveRequest
    
    ''' <summary>
    ''' Written first and left out while Nothing.
    ''' </summary>
    Private submitIdField As String
    
    Private blockStoreField As BlockStoreType
    
    ''' <summary>
    ''' Several levels can be requested at once; each entry becomes its own BlockLevel element, so
    ''' two entries give two BlockLevel siblings and Nothing gives none.
    ''' </summary>
    Private blockLevelField() As BlockLevelType
    
    ''' <summary>
    ''' An xsd integer held as a String; the property does no parsing or range check, and Nothing
    ''' leaves the element out.
    ''' </summary>
    Private numToRetrieveField As String
    
    ''' <summary>
    ''' Nothing leaves the range out. When it is set, both dates are always written, because neither
    ''' has a Specified flag.
    ''' </summary>
    Private dateRangeField As AddressBlockRetrieveRequestDateRange
    
    ''' <summary>
    ''' Holds either an AddressFilterType, written as AddressFilter, or an
    ''' AddressBlockRetrieveRequestAddressTypeGroup, written as AddressTypeGroup, so a request sends
    ''' one of the two filters at most. Any other type fails when serializing.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockLevel")>  _
    Public Property BlockLevel() As BlockLevelType()
        Get
            Return Me.blockLevelField
        End Get
        Set
            Me.blockLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property NumToRetrieve() As String
        Get
            Return Me.numToRetrieveField
        End Get
        Set
            Me.numToRetrieveField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DateRange() As AddressBlockRetrieveRequestDateRange
        Get
            Return Me.dateRangeField
        End Get
        Set
            Me.dateRangeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AddressFilter", GetType(AddressFilterType)),  _
     System.Xml.Serialization.XmlElementAttribute("AddressTypeGroup", GetType(AddressBlockRetrieveRequestAddressTypeGroup))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveRequestDateRange
    
    ''' <summary>
    ''' Has no Specified flag, so it is always written; an unset value goes out as #1/1/0001#.
    ''' </summary>
    Private startDateField As Date
    
    ''' <summary>
    ''' Written after StartDate on the same terms, so set both dates before sending a range.
    ''' </summary>
    Private endDateField As Date
    
    '''<remarks/>
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndDate() As Date
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveRequestAddressTypeGroup
    
    ''' <summary>
    ''' Each BlockAddressType value becomes one AddressTypeFilter element. A group whose array is
    ''' Nothing serializes as an empty AddressTypeGroup element.
    ''' </summary>
    Private addressTypeFilterField() As BlockAddressType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AddressTypeFilter")>  _
    Public Property AddressTypeFilter() As BlockAddressType()
        Get
            Return Me.addressTypeFilterField
        End Get
        Set
            Me.addressTypeFilterField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveResult
    
    ''' <summary>
    ''' The status of the whole retrieve call, separate from the entries in BlockRetrieveList.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private blockStoreField As BlockStoreType
    
    ''' <summary>
    ''' Set by the reader only when BlockStore was present in the reply.
    ''' </summary>
    Private blockStoreFieldSpecified As Boolean
    
    ''' <summary>
    ''' An xsd integer kept as a String. Comparing it with TotalCount needs parsing first, because
    ''' as strings "10" sorts before "9".
    ''' </summary>
    Private numToRetrieveField As String
    
    ''' <summary>
    ''' Also a String; parse it before any numeric use, since nothing here converts it.
    ''' </summary>
    Private totalCountField As String
    
    ''' <summary>
    ''' One BlockRetrieveList per level group. The number of entries received is the sum of each
    ''' list's BlockRetrieveInfo length, counting a Nothing array as zero; for example, lists of 3
    ''' and 2 entries give 5.
    ''' </summary>
    Private blockRetrieveListField() As BlockRetrieveListType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BlockStoreSpecified() As Boolean
        Get
            Return Me.blockStoreFieldSpecified
        End Get
        Set
            Me.blockStoreFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property NumToRetrieve() As String
        Get
            Return Me.numToRetrieveField
        End Get
        Set
            Me.numToRetrieveField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TotalCount() As String
        Get
            Return Me.totalCountField
        End Get
        Set
            Me.totalCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("BlockRetrieveList")>  _
    Public Property BlockRetrieveList() As BlockRetrieveListType()
        Get
            Return Me.blockRetrieveListField
        End Get
        Set
            ' Stores the array reference as given; later changes to that array show through this
            ' property.
            Me.blockRetrieveListField = value
        End Set
    End Property
End Class
