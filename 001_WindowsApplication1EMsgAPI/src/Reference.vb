' Declares the data classes that the XML serializer maps to and from messages in a single XML
' namespace. These messages cover delivery lists, removal reports, resend requests and results,
' profile settings, merge previews, job history, job summary counts and error details. Each class
' keeps its state in private fields behind plain get/set properties, and XML attributes on those
' properties decide whether a value becomes a child element, an XML attribute or element text.
' Optional value-type data is paired with a Boolean "Specified" property that decides whether the
' value is written. Callers must set that flag as well as the value, or the value is silently
' dropped. Classes point to each other by reference, so serializing one object writes its whole
' graph of nested objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The same attribute set appears on every class here. DebuggerStepThrough makes the debugger step
''' over these accessor bodies, and DesignerCategory("code") opens the file as code rather than in a
''' designer. XmlType places the type in the shared message namespace, and Serializable allows
''' runtime (field-based) serialization as well as XML.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ListType
    Inherits DeliveryItemContainerType
    
    ''' <summary>
    ''' Holds the list name, written as a child element named Name; when it is Nothing the
    ''' serializer writes no element.
    ''' </summary>
    Private nameField As String
    
    ''' <summary>
    ''' Backing store for the ownershipLevel XML attribute. It is written only when
    ''' ownershipLevelFieldSpecified is True.
    ''' </summary>
    Private ownershipLevelField As OwnershipLevelType
    
    ''' <summary>
    ''' Companion flag for ownershipLevelField. A value type has no Nothing state, so this flag is
    ''' the only way to express "absent": False (the default) omits the attribute, and the
    ''' serializer sets it to True when it reads the attribute.
    ''' </summary>
    Private ownershipLevelFieldSpecified As Boolean
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute on the list element, not as a child element. A caller must also set
    ''' ownershipLevelSpecified to True, because assigning only this property still leaves the
    ''' attribute out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ownershipLevel() As OwnershipLevelType
        Get
            Return Me.ownershipLevelField
        End Get
        Set
            Me.ownershipLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer recognises the
    ''' "&lt;name&gt;Specified" pattern and uses it only to decide whether ownershipLevel is
    ''' emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ownershipLevelSpecified() As Boolean
        Get
            Return Me.ownershipLevelFieldSpecified
        End Get
        Set
            Me.ownershipLevelFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a start and end date pair. No ordering between the two is checked here, so a range whose
''' end is before its start serializes without complaint.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class DateRangeType
    
    ''' <summary>
    ''' Neither date has a Specified companion, so both are always written. An unset field keeps the
    ''' Date default of 1 January 0001 at midnight, and that value goes out as a real date instead
    ''' of being omitted.
    ''' </summary>
    Private startDateField As Date
    
    Private endDateField As Date
    
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    Public Property EndDate() As Date
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a removal report request: a domain, a template name, an optional date range, and the
''' addresses and address kinds to report on. Each member that is a reference is omitted when it is
''' Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class RemovalReportType
    
    Private domainField As String
    
    Private reportTemplateField As String
    
    ''' <summary>
    ''' Holds a nested DateRangeType object; when it is Nothing the whole DateRange element is left
    ''' out rather than written empty.
    ''' </summary>
    Private dateRangeField As DateRangeType
    
    ''' <summary>
    ''' Holds addresses of mixed kinds, all typed as the DeliveryItemType base class, so one array
    ''' can carry faxes, mailboxes, lists and the other item kinds listed below.
    ''' </summary>
    Private reportAddressField() As DeliveryItemType
    
    Private addressTypeListField() As AddressType
    
    Public Property Domain() As String
        Get
            Return Me.domainField
        End Get
        Set
            Me.domainField = value
        End Set
    End Property
    
    Public Property ReportTemplate() As String
        Get
            Return Me.reportTemplateField
        End Get
        Set
            Me.reportTemplateField = value
        End Set
    End Property
    
    Public Property DateRange() As DateRangeType
        Get
            Return Me.dateRangeField
        End Get
        Set
            Me.dateRangeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a wrapper ReportAddress element holding one child per entry. Each child's tag is
    ''' chosen by the runtime type of the entry, for example a FaxType entry becomes Fax and a
    ''' ListType entry becomes List, and reading reverses the mapping. An entry whose runtime type
    ''' is not in this list makes serialization fail. IsNullable false means no nil marker is ever
    ''' emitted for an entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            Return Me.reportAddressField
        End Get
        Set
            Me.reportAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike ReportAddress, XmlElement writes the entries flat: one AddressTypeList element per
    ''' array entry, repeated directly inside the parent with no wrapper. A three-entry array
    ''' therefore produces three sibling AddressTypeList elements, and Nothing produces none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AddressTypeList")>  _
    Public Property AddressTypeList() As AddressType()
        Get
            Return Me.addressTypeListField
        End Get
        Set
            Me.addressTypeListField = value
        End Set
    End Property
End Class

''' <summary>
''' Reports the outcome for one resent message, made up of its message identifier, a recipient
''' status and the job it belongs to. Any of the three can be Nothing, in which case it is not
''' written.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ResendStatusType
    
    Private messageIdField As String
    
    Private recStatusField As RecStatusType
    
    Private jobIdField As JobIdType
    
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set
            Me.messageIdField = value
        End Set
    End Property
    
    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set
            Me.recStatusField = value
        End Set
    End Property
    
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a resend request that takes exactly one of two shapes: a filter-based selection or a
''' single-item selection.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ResendSpecType
    
    ''' <summary>
    ''' Typed as Object because it holds either a ResendSpecTypeFilterSpec or a
    ''' ResendSpecTypeItemSpec; the element name in the XML records which one it is.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' The element name is picked from the runtime type: a ResendSpecTypeFilterSpec is written as
    ''' FilterSpec and a ResendSpecTypeItemSpec as ItemSpec. Reading maps each name back to its
    ''' class. Assigning any other type makes the serializer throw on write, so callers should test
    ''' the type with TypeOf before casting on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FilterSpec", GetType(ResendSpecTypeFilterSpec)),  _
     System.Xml.Serialization.XmlElementAttribute("ItemSpec", GetType(ResendSpecTypeItemSpec))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType means this type has no named schema type of its own and exists only as the inline
''' content of a FilterSpec element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ResendSpecTypeFilterSpec
    
    Private filterField() As ResendSpecTypeFilterSpecFilter
    
    ''' <summary>
    ''' Each array entry becomes a separate Filter element directly under FilterSpec. An empty array
    ''' and Nothing both produce a FilterSpec with no Filter children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Filter")>  _
    Public Property Filter() As ResendSpecTypeFilterSpecFilter()
        Get
            Return Me.filterField
        End Get
        Set
            Me.filterField = value
        End Set
    End Property
End Class

''' <summary>
''' Selects one item to resend by its destination, with an optional report type, a report
''' destination and a numeric xqn attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ResendSpecTypeItemSpec
    
    Private destinationField As DestinationType
    
    ''' <summary>
    ''' The report type is written only when reportTypeFieldSpecified is True. Without that flag, an
    ''' unset value and the enumeration's zero member could not be told apart.
    ''' </summary>
    Private reportTypeField As MainReportTypeEnum
    
    Private reportTypeFieldSpecified As Boolean
    
    Private reportDestinationField As DestinationType
    
    Private xqnField As Integer
    
    Public Property Destination() As DestinationType
        Get
            Return Me.destinationField
        End Get
        Set
            Me.destinationField = value
        End Set
    End Property
    
    Public Property ReportType() As MainReportTypeEnum
        Get
            Return Me.reportTypeField
        End Get
        Set
            Me.reportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True alongside ReportType for the ReportType element to appear. After a read,
    ''' False means the incoming XML had no ReportType element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReportTypeSpecified() As Boolean
        Get
            Return Me.reportTypeFieldSpecified
        End Get
        Set
            Me.reportTypeFieldSpecified = value
        End Set
    End Property
    
    Public Property ReportDestination() As DestinationType
        Get
            Return Me.reportDestinationField
        End Get
        Set
            Me.reportDestinationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute with no Specified companion, so it is always emitted. An
    ''' instance that never had it set sends xqn="0" rather than leaving the attribute out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property xqn() As Integer
        Get
            Return Me.xqnField
        End Get
        Set
            Me.xqnField = value
        End Set
    End Property
End Class

''' <summary>
''' Models an address as element text qualified by an optional type attribute. A fax destination,
''' for example, serializes roughly as &lt;Destination type="..."&gt;number&lt;/Destination&gt;,
''' with the element name taken from the referencing property.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class DestinationType
    
    Private typeField As AddressType
    
    Private typeFieldSpecified As Boolean
    
    Private valueField As String
    
    ''' <summary>
    ''' Goes into the element's start tag as an attribute. It is honoured only while typeSpecified
    ''' is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As AddressType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Defaults to False, so a destination built by setting only Value and type still omits the
    ''' type attribute until this flag is raised.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes this string the element's character content instead of a child element. A
    ''' Nothing value gives an empty element that may still carry the type attribute.
    ''' </summary>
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

''' <summary>
''' Describes how a profile value is formatted and, where the value is restricted to a set, which
''' choices are allowed.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ProfileFieldInfoType
    
    Private profileItemFormatField As String
    
    Private profileEnumValueField() As String
    
    Public Property ProfileItemFormat() As String
        Get
            Return Me.profileItemFormatField
        End Get
        Set
            Me.profileItemFormatField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each allowed choice becomes its own ProfileEnumValue element, in array order, with no
    ''' wrapper. Nothing or an empty array means no choices are listed.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ProfileEnumValue")>  _
    Public Property ProfileEnumValue() As String()
        Get
            Return Me.profileEnumValueField
        End Get
        Set
            Me.profileEnumValueField = value
        End Set
    End Property
End Class

''' <summary>
''' One profile setting: the entity it belongs to (its level, identifier and name), the setting's
''' name and value, and optional format details.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ProfileItemType
    
    Private profileLevelField As ProfileLevelType
    
    Private profileEntityIdField As String
    
    Private profileEntityNameField As String
    
    Private profileItemNameField As String
    
    Private profileItemValueField As String
    
    Private profileFieldInfoField As ProfileFieldInfoType
    
    Public Property ProfileLevel() As ProfileLevelType
        Get
            Return Me.profileLevelField
        End Get
        Set
            Me.profileLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "integer" marks this as an unbounded XML integer, so it is kept as a String and
    ''' cannot overflow a .NET numeric type. Code that needs arithmetic must parse it itself; for
    ''' example, "12345" parses with Long.Parse, but a longer digit string could exceed Long and
    ''' would need a wider type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property ProfileEntityId() As String
        Get
            Return Me.profileEntityIdField
        End Get
        Set
            Me.profileEntityIdField = value
        End Set
    End Property
    
    Public Property ProfileEntityName() As String
        Get
            Return Me.profileEntityNameField
        End Get
        Set
            Me.profileEntityNameField = value
        End Set
    End Property
    
    Public Property ProfileItemName() As String
        Get
            Return Me.profileItemNameField
        End Get
        Set
            Me.profileItemNameField = value
        End Set
    End Property
    
    Public Property ProfileItemValue() As String
        Get
            Return Me.profileItemValueField
        End Get
        Set
            Me.profileItemValueField = value
        End Set
    End Property
    
    Public Property ProfileFieldInfo() As ProfileFieldInfoType
        Get
            Return Me.profileFieldInfoField
        End Get
        Set
            Me.profileFieldInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Builds an upward chain of profile entities: each node names one entity and links to the node
''' above it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ProfileHierarchyType
    
    Private profileLevelField As ProfileLevelType
    
    Private profileEntityIdField As String
    
    Private profileEntityNameField As String
    
    ''' <summary>
    ''' Points to the parent node and is written as a nested ParentEntity element holding the same
    ''' three fields. Walking up means following ParentEntity until it is Nothing; a chain of user,
    ''' then group, then account nests three levels deep. A cycle cannot be serialized, because the
    ''' serializer refuses circular references.
    ''' </summary>
    Private parentEntityField As ProfileHierarchyType
    
    Public Property ProfileLevel() As ProfileLevelType
        Get
            Return Me.profileLevelField
        End Get
        Set
            Me.profileLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same text-held integer convention as ProfileItemType.ProfileEntityId, so large
    ''' identifiers survive a round trip unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property ProfileEntityId() As String
        Get
            Return Me.profileEntityIdField
        End Get
        Set
            Me.profileEntityIdField = value
        End Set
    End Property
    
    Public Property ProfileEntityName() As String
        Get
            Return Me.profileEntityNameField
        End Get
        Set
            Me.profileEntityNameField = value
        End Set
    End Property
    
    Public Property ParentEntity() As ProfileHierarchyType
        Get
            Return Me.parentEntityField
        End Get
        Set
            Me.parentEntityField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a main document with the field names used to merge data into it for a preview.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class MMPreviewContentType
    
    Private mainDocumentField As DocumentType
    
    Private mappingFieldField() As String
    
    Public Property MainDocument() As DocumentType
        Get
            Return Me.mainDocumentField
        End Get
        Set
            Me.mainDocumentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Field names are written as repeated MappingField elements in array order, and that order is
    ''' kept when the XML is read back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MappingField")>  _
    Public Property MappingField() As String()
        Get
            Return Me.mappingFieldField
        End Get
        Set
            Me.mappingFieldField = value
        End Set
    End Property
End Class

''' <summary>
''' Points to a stored cover sheet, using an object store name together with the identifier of the
''' stored object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class MMPreviewObjectType
    
    Private objectStoreField As String
    
    Private mMCoverSheetIdField As StoredObjectIdType
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property MMCoverSheetId() As StoredObjectIdType
        Get
            Return Me.mMCoverSheetIdField
        End Get
        Set
            Me.mMCoverSheetIdField = value
        End Set
    End Property
End Class

''' <summary>
''' A count tagged with the kind of history action it belongs to, written as the element text with
''' an optional type attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ItemCountType
    
    ''' <summary>
    ''' Emitted as the type attribute only while typeFieldSpecified is True.
    ''' </summary>
    Private typeField As HistoryActionType
    
    Private typeFieldSpecified As Boolean
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As HistoryActionType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The count is element text held as a String, so "0" and an absent value (Nothing, which gives
    ''' empty text) stay distinct. Callers parse it before doing any arithmetic.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="integer")>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' One history entry: the action taken, the operator and agent involved, when it happened, and an
''' optional count.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class HistoryType
    
    Private actionField As String
    
    Private operatorField As String
    
    Private agentField As String
    
    ''' <summary>
    ''' Always written because it has no Specified companion. An entry whose time was never set
    ''' serializes as 1 January 0001.
    ''' </summary>
    Private timeField As Date
    
    Private itemCountField As ItemCountType
    
    Public Property Action() As String
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets are needed because Operator is a reserved word in Visual Basic. The XML element
    ''' is still named Operator.
    ''' </summary>
    Public Property [Operator]() As String
        Get
            Return Me.operatorField
        End Get
        Set
            Me.operatorField = value
        End Set
    End Property
    
    Public Property Agent() As String
        Get
            Return Me.agentField
        End Get
        Set
            Me.agentField = value
        End Set
    End Property
    
    Public Property Time() As Date
        Get
            Return Me.timeField
        End Get
        Set
            Me.timeField = value
        End Set
    End Property
    
    Public Property ItemCount() As ItemCountType
        Get
            Return Me.itemCountField
        End Get
        Set
            Me.itemCountField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies a list and, optionally, when it was last modified.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ListInfoType
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' Emitted only when listModifiedFieldSpecified is True, so a list with no known modification
    ''' time sends no ListModified element rather than the year-0001 default.
    ''' </summary>
    Private listModifiedField As Date
    
    Private listModifiedFieldSpecified As Boolean
    
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
    
    Public Property ListModified() As Date
        Get
            Return Me.listModifiedField
        End Get
        Set
            Me.listModifiedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListModifiedSpecified() As Boolean
        Get
            Return Me.listModifiedFieldSpecified
        End Get
        Set
            Me.listModifiedFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' A list identifier written as element text, qualified by an ownership attribute and a list-store
''' attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ListIdType
    
    Private ownershipField As OwnershipLevelType
    
    Private ownershipFieldSpecified As Boolean
    
    Private liststoreField As ListStoreType
    
    Private valueField As String
    
    ''' <summary>
    ''' Written as an attribute only when ownershipSpecified is True. The companion flag starts
    ''' False, so setting this property alone has no effect on the output.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ownership() As OwnershipLevelType
        Get
            Return Me.ownershipField
        End Get
        Set
            Me.ownershipField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ownershipSpecified() As Boolean
        Get
            Return Me.ownershipFieldSpecified
        End Get
        Set
            Me.ownershipFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike ownership, this attribute has no Specified companion, so the object offers no flag
    ''' for leaving it out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property liststore() As ListStoreType
        Get
            Return Me.liststoreField
        End Get
        Set
            Me.liststoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The identifier itself is the element's text content, placed next to the two attributes.
    ''' </summary>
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

''' <summary>
''' Holds per-job delivery counters as fixed named elements, followed by an open-ended list of named
''' counts. Every counter is text-held, so any of them may be missing (Nothing) independently of the
''' others.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class JobSummaryCountsType
    
    ''' <summary>
    ''' All counter fields are Strings even though their schema type is integer. Each one maps to an
    ''' xs:integer element, which keeps unbounded values intact and lets an absent element be told
    ''' apart from a zero. For example, Total "10" with Sent "7" and Error "3" must be parsed before
    ''' the two can be summed and compared with the total.
    ''' </summary>
    Private totalField As String
    
    Private pendingField As String
    
    Private sentField As String
    
    Private errorField As String
    
    Private cancelledField As String
    
    Private totalDSNField As String
    
    Private negativeDSNField As String
    
    Private unconfirmedDSNField As String
    
    Private blockedField As String
    
    Private readField As String
    
    Private pullsField As String
    
    Private totalTransfersField As String
    
    Private failedTransfersField As String
    
    Private transferPickupTimeField As String
    
    Private totalTransferTimeField As String
    
    Private liveDeliveriesField As String
    
    Private answeringMachineDeliveriesField As String
    
    Private partialLiveDeliveriesField As String
    
    Private partialAnsweringMachineDeliveriesField As String
    
    Private noAnswerField As String
    
    Private busyField As String
    
    Private heldField As String
    
    Private totalCompletedDeliveryTimeField As String
    
    Private summaryCountField() As JobSummaryCountsTypeSummaryCount
    
    ''' <summary>
    ''' The integer DataType applies to the text written for this element. The String must hold a
    ''' plain integer literal such as "42" for the XML to match the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Total() As String
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Pending() As String
        Get
            Return Me.pendingField
        End Get
        Set
            Me.pendingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Sent() As String
        Get
            Return Me.sentField
        End Get
        Set
            Me.sentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Bracketed because Error is a reserved word in Visual Basic; the element is still named
    ''' Error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property [Error]() As String
        Get
            Return Me.errorField
        End Get
        Set
            Me.errorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Cancelled() As String
        Get
            Return Me.cancelledField
        End Get
        Set
            Me.cancelledField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TotalDSN() As String
        Get
            Return Me.totalDSNField
        End Get
        Set
            Me.totalDSNField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property NegativeDSN() As String
        Get
            Return Me.negativeDSNField
        End Get
        Set
            Me.negativeDSNField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property UnconfirmedDSN() As String
        Get
            Return Me.unconfirmedDSNField
        End Get
        Set
            Me.unconfirmedDSNField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Blocked() As String
        Get
            Return Me.blockedField
        End Get
        Set
            Me.blockedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Read() As String
        Get
            Return Me.readField
        End Get
        Set
            Me.readField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Pulls() As String
        Get
            Return Me.pullsField
        End Get
        Set
            Me.pullsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TotalTransfers() As String
        Get
            Return Me.totalTransfersField
        End Get
        Set
            Me.totalTransfersField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property FailedTransfers() As String
        Get
            Return Me.failedTransfersField
        End Get
        Set
            Me.failedTransfersField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same integer-as-text convention as the counters above. No unit is attached here, so
    ''' any conversion to a duration belongs to the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TransferPickupTime() As String
        Get
            Return Me.transferPickupTimeField
        End Get
        Set
            Me.transferPickupTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TotalTransferTime() As String
        Get
            Return Me.totalTransferTimeField
        End Get
        Set
            Me.totalTransferTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property LiveDeliveries() As String
        Get
            Return Me.liveDeliveriesField
        End Get
        Set
            Me.liveDeliveriesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property AnsweringMachineDeliveries() As String
        Get
            Return Me.answeringMachineDeliveriesField
        End Get
        Set
            Me.answeringMachineDeliveriesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property PartialLiveDeliveries() As String
        Get
            Return Me.partialLiveDeliveriesField
        End Get
        Set
            Me.partialLiveDeliveriesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property PartialAnsweringMachineDeliveries() As String
        Get
            Return Me.partialAnsweringMachineDeliveriesField
        End Get
        Set
            Me.partialAnsweringMachineDeliveriesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property NoAnswer() As String
        Get
            Return Me.noAnswerField
        End Get
        Set
            Me.noAnswerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Busy() As String
        Get
            Return Me.busyField
        End Get
        Set
            Me.busyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Held() As String
        Get
            Return Me.heldField
        End Get
        Set
            Me.heldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TotalCompletedDeliveryTime() As String
        Get
            Return Me.totalCompletedDeliveryTimeField
        End Get
        Set
            Me.totalCompletedDeliveryTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Extra counters beyond the fixed fields, written as repeated SummaryCount elements. Each
    ''' entry pairs a name attribute with an integer text value, and a duplicate name is written
    ''' twice because nothing here merges entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SummaryCount")>  _
    Public Property SummaryCount() As JobSummaryCountsTypeSummaryCount()
        Get
            Return Me.summaryCountField
        End Get
        Set
            Me.summaryCountField = value
        End Set
    End Property
End Class

''' <summary>
''' An anonymous inline type for one named count inside JobSummaryCountsType, written as a countName
''' attribute plus an integer in the element text.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class JobSummaryCountsTypeSummaryCount
    
    Private countNameField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Has no Specified companion and is a reference type, so it is written whenever it is not
    ''' Nothing and left out when it is.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property countName() As String
        Get
            Return Me.countNameField
        End Get
        Set
            Me.countNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the count as integer text; for example, countName "retries" with Value "4" serializes
    ''' as &lt;SummaryCount countName="retries"&gt;4&lt;/SummaryCount&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="integer")>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one failure with three text parts: a broad category, a processing code and a free-text
''' detail. Any of them may be absent, since each is omitted when Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Serializable()>  _
Public Class ErrorInfoType
    
    ''' <summary>
    ''' Kept as a String with no DataType restriction, so codes are carried through exactly as
    ''' received and no numeric parsing is implied.
    ''' </summary>
    Private errorCategoryField As String
    
    Private errorProcessingCodeField As String
    
    Private errorDetailField As String
    
    Public Property ErrorCategory() As String
        Get
            Return Me.errorCategoryField
        End Get
        Set
            Me.errorCategoryField = value
        End Set
    End Property
    
    Public Property ErrorProcessingCode() As String
        Get
            Return Me.errorProcessingCodeField
        End Get
        Set
            Me.errorProcessingCodeField = value
        End Set
    End Property
    
    Public Property ErrorDetail() As String
        Get
            Return Me.errorDetailField
        End Get
        Set
            Me.errorDetailField = value
        End Set
    End Property
End Class
