' Declares data classes that XmlSerializer maps to and from XML elements in one shared namespace.
' They cover stored-object details, ownership filters, job identifiers, report requests, status
' records and a family of delivery addresses. Every class only holds data: private fields sit
' behind public properties with no logic, and the serialization attributes on each property decide
' whether its value becomes a child element, an attribute or element text. Delivery addresses form
' a hierarchy with an abstract root and simple, complex and container levels below it; XmlInclude
' and typed element attributes let a property declared as a base type carry a listed subclass, and
' on reading, the element name picks the concrete class. Each optional value-type member has a
' paired Specified flag that callers must set True before the value is written.
Option Strict Off
Option Explicit On
Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StoredObjectInfoType

    ''' <summary>
    ''' Holds one stored object's identifier, display name, version, dates and extra segments;
    ''' reference-typed members left as Nothing produce no element at all when serialized.
    ''' </summary>
    Private storedObjectIdField As StoredObjectIdType

    Private objectDisplayNameField As String

    ''' <summary>
    ''' A Single can't be Nothing, so whether Version is present is tracked separately by
    ''' versionFieldSpecified rather than by this value.
    ''' </summary>
    Private versionField As Single

    ''' <summary>
    ''' XmlSerializer writes Version only while this flag is True, and sets it True when a document
    ''' it reads contains Version; for example, setting Version to 1.5 without setting
    ''' VersionSpecified emits no Version element.
    ''' </summary>
    Private versionFieldSpecified As Boolean

    ''' <summary>
    ''' Defaults to Date.MinValue when unset; that default is never written unless
    ''' revisionDateFieldSpecified is True.
    ''' </summary>
    Private revisionDateField As Date

    ''' <summary>
    ''' Same pairing rule as versionFieldSpecified: False means RevisionDate is omitted on write,
    ''' and after a read it shows whether the element was present.
    ''' </summary>
    Private revisionDateFieldSpecified As Boolean

    Private lastAccessedDateField As Date

    ''' <summary>
    ''' Lets a reader tell a missing LastAccessedDate apart from a real Date.MinValue, because both
    ''' leave lastAccessedDateField at the same value.
    ''' </summary>
    Private lastAccessedDateFieldSpecified As Boolean

    ''' <summary>
    ''' With XmlElement("AdditionalInfo") on the property, each array entry becomes its own
    ''' AdditionalInfo element directly under the parent with no wrapper, so two entries give two
    ''' sibling elements and Nothing gives none.
    ''' </summary>
    Private additionalInfoField() As SegmentType

    '''<remarks/>
    Public Property StoredObjectId() As StoredObjectIdType
        Get
            Return Me.storedObjectIdField
        End Get
        Set(ByVal value As StoredObjectIdType)
            Me.storedObjectIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ObjectDisplayName() As String
        Get
            Return Me.objectDisplayNameField
        End Get
        Set(ByVal value As String)
            Me.objectDisplayNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Version() As Single
        Get
            Return Me.versionField
        End Get
        Set(ByVal value As Single)
            Me.versionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property VersionSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag out of the XML itself; the serializer pairs it with Version
            ' purely by the name Version plus Specified, so renaming either property silently
            ' breaks the pairing.
            Return Me.versionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.versionFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property RevisionDate() As Date
        Get
            Return Me.revisionDateField
        End Get
        Set(ByVal value As Date)
            Me.revisionDateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property RevisionDateSpecified() As Boolean
        Get
            Return Me.revisionDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.revisionDateFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property LastAccessedDate() As Date
        Get
            Return Me.lastAccessedDateField
        End Get
        Set(ByVal value As Date)
            Me.lastAccessedDateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property LastAccessedDateSpecified() As Boolean
        Get
            Return Me.lastAccessedDateFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.lastAccessedDateFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AdditionalInfo")> _
    Public Property AdditionalInfo() As SegmentType()
        Get
            ' Returns the stored array itself, not a copy, so changing its entries changes this
            ' object's serialized output too.
            Return Me.additionalInfoField
        End Get
        Set(ByVal value() As SegmentType)
            Me.additionalInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SegmentType

    ''' <summary>
    ''' A segment is a name attribute plus zero or more Property child elements, each written
    ''' straight under the segment element because the property uses XmlElement rather than an array
    ''' wrapper.
    ''' </summary>
    Private propertyField() As SegmentTypeProperty

    ''' <summary>
    ''' Written as the name attribute on the segment element, not as a child element; Nothing leaves
    ''' the attribute out.
    ''' </summary>
    Private nameField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Property")> _
    Public Property [Property]() As SegmentTypeProperty()
        Get
            ' The square brackets only escape the VB keyword Property; the XML element name comes
            ' from the XmlElement attribute and stays Property.
            Return Me.propertyField
        End Get
        Set(ByVal value() As SegmentTypeProperty)
            Me.propertyField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property name() As String
        Get
            ' The lowercase member name is the exact attribute name written, and XML names are
            ' case sensitive, so renaming this property changes the document it produces.
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SegmentTypeProperty

    ''' <summary>
    ''' An anonymous schema type: it is written only as a Property element inside a segment, with
    ''' name and b64charset as attributes and Value as the element's text.
    ''' </summary>
    Private nameField As String

    Private b64charsetField As String

    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property b64charset() As String
        Get
            ' Written as a b64charset attribute next to name; leaving it Nothing omits the
            ' attribute.
            Return Me.b64charsetField
        End Get
        Set(ByVal value As String)
            Me.b64charsetField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            ' XmlText makes this the text between the Property tags rather than a child element,
            ' and the writer escapes characters such as angle brackets when it writes the text.
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class OwnershipInfoType

    ''' <summary>
    ''' The ownership level is an enum value type with no Specified flag, so it is written on every
    ''' serialization, even when the caller never set it.
    ''' </summary>
    Private ownershipField As StoredObjectLevelType

    Private groupNameField As String

    ''' <summary>
    ''' A Long defaults to 0, so groupNoFieldSpecified is what shows whether a group number was
    ''' given.
    ''' </summary>
    Private groupNoField As Long

    ''' <summary>
    ''' Must be True for GroupNo to be written; on read it becomes True only if the GroupNo element
    ''' was present.
    ''' </summary>
    Private groupNoFieldSpecified As Boolean

    '''<remarks/>
    Public Property Ownership() As StoredObjectLevelType
        Get
            Return Me.ownershipField
        End Get
        Set(ByVal value As StoredObjectLevelType)
            Me.ownershipField = value
        End Set
    End Property

    '''<remarks/>
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set(ByVal value As String)
            Me.groupNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property GroupNo() As Long
        Get
            Return Me.groupNoField
        End Get
        Set(ByVal value As Long)
            Me.groupNoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property GroupNoSpecified() As Boolean
        Get
            Return Me.groupNoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.groupNoFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FilterByObjectKindType

    ''' <summary>
    ''' Pairs an object kind string with a list of ownership entries; both are optional and are
    ''' omitted when Nothing.
    ''' </summary>
    Private objKindField As String

    ''' <summary>
    ''' XmlElement("OwnershipInfo") on the property writes one OwnershipInfo element per entry
    ''' directly under the filter, so three entries give three siblings with no enclosing list
    ''' element.
    ''' </summary>
    Private ownershipInfoField() As OwnershipInfoType

    '''<remarks/>
    Public Property ObjKind() As String
        Get
            Return Me.objKindField
        End Get
        Set(ByVal value As String)
            Me.objKindField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("OwnershipInfo")> _
    Public Property OwnershipInfo() As OwnershipInfoType()
        Get
            Return Me.ownershipInfoField
        End Get
        Set(ByVal value() As OwnershipInfoType)
            Me.ownershipInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RescheduleStatusType

    ''' <summary>
    ''' Groups a message id, a status value and a job id; the two reference members are skipped when
    ''' Nothing, while RecStatus, a value type without a Specified flag, is always written.
    ''' </summary>
    Private messageIdField As String

    Private recStatusField As RecStatusType

    ''' <summary>
    ''' Holds a JobIdType, so a reader gets a nested XDN and MRN pair here rather than one flat
    ''' string.
    ''' </summary>
    Private jobIdField As JobIdType

    '''<remarks/>
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set(ByVal value As String)
            Me.messageIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set(ByVal value As RecStatusType)
            Me.recStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set(ByVal value As JobIdType)
            Me.jobIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobIdType

    ''' <summary>
    ''' Identifies a job by two strings, XDN and MRN, written as child elements in that order.
    ''' </summary>
    Private xDNField As String

    ''' <summary>
    ''' Kept as a String even though it is mapped to xs:integer, because xs:integer has no fixed
    ''' range; a digit string longer than a Long can hold still round-trips unchanged.
    ''' </summary>
    Private mRNField As String

    '''<remarks/>
    Public Property XDN() As String
        Get
            Return Me.xDNField
        End Get
        Set(ByVal value As String)
            Me.xDNField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property MRN() As String
        Get
            ' The DataType integer setting tells the serializer to treat this text as an
            ' xs:integer, so values other than an integer digit string do not match that type.
            Return Me.mRNField
        End Get
        Set(ByVal value As String)
            Me.mRNField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReportRecStatusType

    ''' <summary>
    ''' Carries two JobIdType values of the same type; only the element names, ReportJobId and
    ''' JobId, tell a reader which is which.
    ''' </summary>
    Private recStatusField As RecStatusType

    Private reportJobIdField As JobIdType

    Private jobIdField As JobIdType

    '''<remarks/>
    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set(ByVal value As RecStatusType)
            Me.recStatusField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ReportJobId() As JobIdType
        Get
            ' Returns the job id of the report, kept apart from jobIdField, which is the second
            ' JobIdType in this record.
            Return Me.reportJobIdField
        End Get
        Set(ByVal value As JobIdType)
            Me.reportJobIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set(ByVal value As JobIdType)
            Me.jobIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobReportType

    ''' <summary>
    ''' Describes a report request: a report job id, report type, template name, a list of
    ''' addresses, a reason string and an optional option attribute.
    ''' </summary>
    Private reportJobIdField As JobIdType

    ''' <summary>
    ''' An enum value type with no Specified flag, so a report type is always written, using the
    ''' enum's default value if never set.
    ''' </summary>
    Private reportTypeField As AllReportTypeEnum

    Private reportTemplateField As String

    ''' <summary>
    ''' Declared as the abstract DeliveryItemType, so each entry must be one of the concrete
    ''' subclasses named by the XmlArrayItem attributes on ReportAddress.
    ''' </summary>
    Private reportAddressField() As DeliveryItemType

    Private reportReasonField As String

    ''' <summary>
    ''' Written as an XML attribute on the report element rather than a child, and only when
    ''' reportOptionFieldSpecified is True.
    ''' </summary>
    Private reportOptionField As ReportOptionEnum

    Private reportOptionFieldSpecified As Boolean

    '''<remarks/>
    Public Property ReportJobId() As JobIdType
        Get
            Return Me.reportJobIdField
        End Get
        Set(ByVal value As JobIdType)
            Me.reportJobIdField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ReportType() As AllReportTypeEnum
        Get
            Return Me.reportTypeField
        End Get
        Set(ByVal value As AllReportTypeEnum)
            Me.reportTypeField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ReportTemplate() As String
        Get
            Return Me.reportTemplateField
        End Get
        Set(ByVal value As String)
            Me.reportTemplateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=False), _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=False)> _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            ' The XmlArrayItem list writes a ReportAddress wrapper whose children are named by
            ' each entry's runtime class; for example, an array holding a FaxType and then an
            ' SmsType gives Fax followed by Sms, and reading maps those names back to the classes.
            Return Me.reportAddressField
        End Get
        Set(ByVal value() As DeliveryItemType)
            Me.reportAddressField = value
        End Set
    End Property

    '''<remarks/>
    Public Property ReportReason() As String
        Get
            Return Me.reportReasonField
        End Get
        Set(ByVal value As String)
            Me.reportReasonField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property reportOption() As ReportOptionEnum
        Get
            Return Me.reportOptionField
        End Get
        Set(ByVal value As ReportOptionEnum)
            Me.reportOptionField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property reportOptionSpecified() As Boolean
        Get
            ' Set this True along with reportOption, or the attribute is left off; after a read it
            ' shows whether the attribute was present.
            Return Me.reportOptionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.reportOptionFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeliveryItemGenericType
    Inherits DeliveryItemComplexType


    ''' <summary>
    ''' A complex delivery item holding a free-form address string; it also inherits ref, refb64,
    ''' Alternate, InsertList and Extension from its base classes.
    ''' </summary>
    Private addressField As String

    ''' <summary>
    ''' An enum written as the type attribute with no Specified flag, so it always appears, carrying
    ''' the enum's default value when never set.
    ''' </summary>
    Private typeField As AddressType

    '''<remarks/>
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set(ByVal value As String)
            Me.addressField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property type() As AddressType
        Get
            ' The attribute name is exactly this lowercase property name, type, which is separate
            ' from any xsi:type the serializer adds for the subclass.
            Return Me.typeField
        End Get
        Set(ByVal value As AddressType)
            Me.typeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FaxType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VoiceType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemGenericType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InternetType))> _
Public MustInherit Class DeliveryItemComplexType
    Inherits DeliveryItemSimpleType


    ''' <summary>
    ''' Adds insert and extension lists on top of the simple level; the XmlInclude attributes name
    ''' the four concrete subclasses so a member declared as this abstract type can carry any of
    ''' them.
    ''' </summary>
    Private insertListField() As InsertListInsert

    ''' <summary>
    ''' Holds the same SegmentType as StoredObjectInfoType.AdditionalInfo, but here the entries are
    ''' wrapped: an Extension element containing Segment children.
    ''' </summary>
    Private extensionField() As SegmentType

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Insert", IsNullable:=False)> _
    Public Property InsertList() As InsertListInsert()
        Get
            ' Writes an InsertList wrapper with one Insert child per entry; Nothing omits the
            ' wrapper, while an empty array still writes an empty InsertList element.
            Return Me.insertListField
        End Get
        Set(ByVal value() As InsertListInsert)
            Me.insertListField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=False)> _
    Public Property Extension() As SegmentType()
        Get
            ' Returns the live array, so changes to its entries appear in this item's next
            ' serialized output.
            Return Me.extensionField
        End Get
        Set(ByVal value() As SegmentType)
            Me.extensionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InsertListInsert

    ''' <summary>
    ''' An anonymous-type insert: number and b64charset become attributes and Value becomes the
    ''' Insert element's text.
    ''' </summary>
    Private numberField As String

    Private b64charsetField As String

    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
    Public Property number() As String
        Get
            ' Mapped to an xs:integer attribute but held as a String, like MRN, so the number text
            ' is carried as given with no range limit.
            Return Me.numberField
        End Get
        Set(ByVal value As String)
            Me.numberField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property b64charset() As String
        Get
            Return Me.b64charsetField
        End Get
        Set(ByVal value As String)
            Me.b64charsetField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            ' XmlText puts this between the Insert tags, so one insert reads as attributes plus a
            ' text body.
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TelexType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemGenericType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FaxType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SmsType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VoiceType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InternetType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FodType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MboxType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemComplexType))> _
Public MustInherit Class DeliveryItemSimpleType
    Inherits DeliveryItemType


    ''' <summary>
    ''' The middle of the delivery hierarchy: every simple and complex item can name one fallback
    ''' item through Alternate, and the XmlInclude list covers all shown subclasses, including the
    ''' complex ones.
    ''' </summary>
    Private alternateField As DeliveryItemSimpleTypeAlternate

    '''<remarks/>
    Public Property Alternate() As DeliveryItemSimpleTypeAlternate
        Get
            ' Nothing writes no Alternate element. An alternate can have its own Alternate, giving
            ' a fallback chain of any depth; an item that leads back to itself makes XmlSerializer
            ' stop with a circular reference error.
            Return Me.alternateField
        End Get
        Set(ByVal value As DeliveryItemSimpleTypeAlternate)
            Me.alternateField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeliveryItemSimpleTypeAlternate

    ''' <summary>
    ''' Holds exactly one item. On reading, the element name picks the class: for example, a Voice
    ''' element becomes a VoiceType and an Sms element becomes an SmsType.
    ''' </summary>
    Private itemField As DeliveryItemSimpleType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType)), _
     System.Xml.Serialization.XmlElementAttribute("Voice", GetType(VoiceType)), _
     System.Xml.Serialization.XmlElementAttribute("Mbox", GetType(MboxType)), _
     System.Xml.Serialization.XmlElementAttribute("Internet", GetType(InternetType)), _
     System.Xml.Serialization.XmlElementAttribute("Fod", GetType(FodType)), _
     System.Xml.Serialization.XmlElementAttribute("Fax", GetType(FaxType)), _
     System.Xml.Serialization.XmlElementAttribute("Telex", GetType(TelexType)), _
     System.Xml.Serialization.XmlElementAttribute("Sms", GetType(SmsType))> _
    Public Property Item() As DeliveryItemSimpleType
        Get
            ' Since the declared type is DeliveryItemSimpleType, container items such as TableType
            ' or SmQueryType can't be stored as an alternate, and none of them is in the attribute
            ' list.
            Return Me.itemField
        End Get
        Set(ByVal value As DeliveryItemSimpleType)
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FaxType
    Inherits DeliveryItemComplexType

    ''' <summary>
    ''' A fax item writes Phone and Salutation as plain strings, and Att, From and To as encodable
    ''' strings, each with an optional b64charset attribute.
    ''' </summary>
    Private phoneField As String

    Private attField As EncodableStringType

    Private fromField As EncodableStringType

    Private toField As EncodableStringType

    Private salutationField As String

    '''<remarks/>
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set(ByVal value As String)
            Me.phoneField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Att() As EncodableStringType
        Get
            ' An EncodableStringType, so the Att element carries its text plus a b64charset
            ' attribute rather than plain text.
            Return Me.attField
        End Get
        Set(ByVal value As EncodableStringType)
            Me.attField = value
        End Set
    End Property

    '''<remarks/>
    Public Property From() As EncodableStringType
        Get
            Return Me.fromField
        End Get
        Set(ByVal value As EncodableStringType)
            Me.fromField = value
        End Set
    End Property

    '''<remarks/>
    Public Property [To]() As EncodableStringType
        Get
            ' The brackets escape the VB keyword To; the element is still named To in the XML.
            Return Me.toField
        End Get
        Set(ByVal value As EncodableStringType)
            Me.toField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Salutation() As String
        Get
            Return Me.salutationField
        End Get
        Set(ByVal value As String)
            Me.salutationField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EncodableStringType

    ''' <summary>
    ''' A string value that may carry a b64charset attribute; the serializer writes the attribute
    ''' and the text exactly as set and does not transform either one.
    ''' </summary>
    Private b64charsetField As String

    Private valueField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property b64charset() As String
        Get
            Return Me.b64charsetField
        End Get
        Set(ByVal value As String)
            Me.b64charsetField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            ' XmlText makes this the element's text content, so an Att, From, To or Subject
            ' element reads as a b64charset attribute plus text.
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FodType
    Inherits DeliveryItemSimpleType

    ''' <summary>
    ''' A simple item with only an Address string, so unlike complex items it has no InsertList or
    ''' Extension.
    ''' </summary>
    Private addressField As String

    '''<remarks/>
    Public Property Address() As String
        Get
            Return Me.addressField
        End Get
        Set(ByVal value As String)
            Me.addressField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InternetType
    Inherits DeliveryItemComplexType

    ''' <summary>
    ''' An e-mail style complex item: Email is a plain string, Subject and From are encodable
    ''' strings, and Eformat is optional through its Specified flag.
    ''' </summary>
    Private emailField As String

    Private subjectField As EncodableStringType

    Private fromField As EncodableStringType

    ''' <summary>
    ''' An enum value type, so EformatSpecified decides whether an Eformat element appears.
    ''' </summary>
    Private eformatField As EformatType

    ''' <summary>
    ''' Must be True for Eformat to be written; after a read it is True only when the Eformat
    ''' element was present.
    ''' </summary>
    Private eformatFieldSpecified As Boolean

    ''' <summary>
    ''' Written as an ordinary child element string; Nothing omits it.
    ''' </summary>
    Private passwordField As String

    '''<remarks/>
    Public Property Email() As String
        Get
            Return Me.emailField
        End Get
        Set(ByVal value As String)
            Me.emailField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Subject() As EncodableStringType
        Get
            Return Me.subjectField
        End Get
        Set(ByVal value As EncodableStringType)
            Me.subjectField = value
        End Set
    End Property

    '''<remarks/>
    Public Property From() As EncodableStringType
        Get
            Return Me.fromField
        End Get
        Set(ByVal value As EncodableStringType)
            Me.fromField = value
        End Set
    End Property

    '''<remarks/>
    Public Property Eformat() As EformatType
        Get
            Return Me.eformatField
        End Get
        Set(ByVal value As EformatType)
            Me.eformatField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property EformatSpecified() As Boolean
        Get
            Return Me.eformatFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.eformatFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set(ByVal value As String)
            Me.passwordField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MboxType
    Inherits DeliveryItemSimpleType

    ''' <summary>
    ''' A simple item identified only by a UserId string.
    ''' </summary>
    Private userIdField As String

    '''<remarks/>
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set(ByVal value As String)
            Me.userIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SmsType
    Inherits DeliveryItemSimpleType

    ''' <summary>
    ''' A simple item with a single Phone string; being simple, it can have an Alternate but no
    ''' InsertList or Extension.
    ''' </summary>
    Private phoneField As String

    '''<remarks/>
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set(ByVal value As String)
            Me.phoneField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TelexType
    Inherits DeliveryItemSimpleType

    ''' <summary>
    ''' A simple item whose Number is a plain string element, unlike InsertListInsert.number, which
    ''' is mapped to xs:integer.
    ''' </summary>
    Private numberField As String

    '''<remarks/>
    Public Property Number() As String
        Get
            Return Me.numberField
        End Get
        Set(ByVal value As String)
            Me.numberField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VoiceType
    Inherits DeliveryItemComplexType

    ''' <summary>
    ''' A complex item with a Phone string; besides Phone it inherits Alternate, InsertList and
    ''' Extension from DeliveryItemComplexType and DeliveryItemSimpleType.
    ''' </summary>
    Private phoneField As String

    '''<remarks/>
    Public Property Phone() As String
        Get
            Return Me.phoneField
        End Get
        Set(ByVal value As String)
            Me.phoneField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemGenericType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SmQueryType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemContainerType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SmsType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TableType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(VoiceType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TelexType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(InternetType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FaxType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MboxType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(FodType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemComplexType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemSimpleType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ListType))> _
Public MustInherit Class DeliveryItemType

    ''' <summary>
    ''' The abstract root of every delivery item; ref and refb64 are written as attributes on
    ''' whichever element the subclass produces, and XmlInclude lists each subclass the serializer
    ''' must know.
    ''' </summary>
    Private refField As String

    ''' <summary>
    ''' Written as the refb64 attribute next to ref; each attribute is independent and is omitted
    ''' when Nothing.
    ''' </summary>
    Private refb64Field As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ref() As String
        Get
            ' Lowercase name and XmlAttribute mean this appears as ref on elements such as Fax or
            ' Sms.
            Return Me.refField
        End Get
        Set(ByVal value As String)
            Me.refField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property refb64() As String
        Get
            Return Me.refb64Field
        End Get
        Set(ByVal value As String)
            Me.refb64Field = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(SmQueryType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(ListType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(TableType))> _
Public MustInherit Class DeliveryItemContainerType
    Inherits DeliveryItemType

End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TableType
    Inherits DeliveryItemContainerType

    ''' <summary>
    ''' A container item made of a FieldMapping list and one document source; as a container it has
    ''' no Alternate, InsertList or Extension.
    ''' </summary>
    Private fieldMappingField() As FieldMappingTypeMap

    ''' <summary>
    ''' Typed Object because it holds a choice: a String is written as a DocRef element and a
    ''' DocumentType as a Document element, and any other type fails when serialized.
    ''' </summary>
    Private itemField As Object

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Map", IsNullable:=False)> _
    Public Property FieldMapping() As FieldMappingTypeMap()
        Get
            ' Writes a FieldMapping wrapper with one Map child per entry; Nothing omits the
            ' wrapper.
            Return Me.fieldMappingField
        End Get
        Set(ByVal value() As FieldMappingTypeMap)
            Me.fieldMappingField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DocRef", GetType(String)), _
     System.Xml.Serialization.XmlElementAttribute("Document", GetType(DocumentType))> _
    Public Property Item() As Object
        Get
            ' After a read, check the runtime type with TypeOf to learn which of DocRef or
            ' Document was present; it is Nothing if neither was.
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class FieldMappingTypeMap

    ''' <summary>
    ''' An anonymous-type mapping entry written as a Map element with FieldName, SegmentName and
    ''' PropertyName as child elements plus an optional IsBase64Encoded.
    ''' </summary>
    Private fieldNameField As String

    Private segmentNameField As String

    Private propertyNameField As String

    ''' <summary>
    ''' A Boolean defaults to False, so without isBase64EncodedFieldSpecified a reader can't tell an
    ''' explicit False from no value.
    ''' </summary>
    Private isBase64EncodedField As Boolean

    ''' <summary>
    ''' Must be True for IsBase64Encoded to be written at all, even when the value is True.
    ''' </summary>
    Private isBase64EncodedFieldSpecified As Boolean

    '''<remarks/>
    Public Property FieldName() As String
        Get
            Return Me.fieldNameField
        End Get
        Set(ByVal value As String)
            Me.fieldNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property SegmentName() As String
        Get
            Return Me.segmentNameField
        End Get
        Set(ByVal value As String)
            Me.segmentNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property PropertyName() As String
        Get
            Return Me.propertyNameField
        End Get
        Set(ByVal value As String)
            Me.propertyNameField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IsBase64Encoded() As Boolean
        Get
            Return Me.isBase64EncodedField
        End Get
        Set(ByVal value As Boolean)
            Me.isBase64EncodedField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property IsBase64EncodedSpecified() As Boolean
        Get
            Return Me.isBase64EncodedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.isBase64EncodedFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SmQueryType
    Inherits DeliveryItemContainerType

    ''' <summary>
    ''' A container item with a Name element and an optional ownershipLevel attribute.
    ''' </summary>
    Private nameField As String

    Private ownershipLevelField As OwnershipLevelType

    ''' <summary>
    ''' Controls whether ownershipLevel is written as an attribute; False omits it, and after a read
    ''' it is True only when the attribute was present.
    ''' </summary>
    Private ownershipLevelFieldSpecified As Boolean

    '''<remarks/>
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ownershipLevel() As OwnershipLevelType
        Get
            ' An enum value written as the ownershipLevel attribute on the SmQuery element, and
            ' only while ownershipLevelSpecified is True.
            Return Me.ownershipLevelField
        End Get
        Set(ByVal value As OwnershipLevelType)
            Me.ownershipLevelField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ownershipLevelSpecified() As Boolean
        Get
            Return Me.ownershipLevelFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ownershipLevelFieldSpecified = value
        End Set
    End Property
End Class
