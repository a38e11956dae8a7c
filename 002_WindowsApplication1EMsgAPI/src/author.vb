' Declares data classes that XmlSerializer converts to and from XML elements in the namespace
' given on each class, with every value kept in a private backing field behind a get/set property
' that has no logic of its own. The attributes on the properties set the XML shape: which values
' become attributes, element text, repeated sibling elements or wrapped arrays, and which runtime
' class is picked for a member declared as a base type or Object. Optional enum and date members
' are paired with a Boolean property ending in Specified, which the serializer checks before
' writing and sets after reading, so callers must set both. Counts and identifiers typed as
' xsd:integer are held as strings, so any arithmetic on them needs parsing in the calling code.
' The classes nest into one another, for example a resend specification holding either a filter
' list or an item specification that in turn holds destinations.
Option Strict Off
Option Explicit On

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListType
    Inherits DeliveryItemContainerType

    ''' <summary>
    ''' Written as a Name child element. XmlSerializer leaves out a Nothing string entirely instead
    ''' of writing an empty element. Members inherited from DeliveryItemContainerType are serialized
    ''' before the ones declared in this class.
    ''' </summary>
    Private nameField As String

    ''' <summary>
    ''' Written as the ownershipLevel attribute, but only while ownershipLevelFieldSpecified is
    ''' True. As an enum it can never be Nothing, so that flag is the only way to say the attribute
    ''' is absent.
    ''' </summary>
    Private ownershipLevelField As OwnershipLevelType

    ''' <summary>
    ''' Paired with ownershipLevelField by the Specified naming convention. On writing, a False
    ''' value makes the serializer skip the attribute. On reading, it becomes True when the
    ''' attribute is present. It starts False, so setting ownershipLevel alone produces no
    ''' attribute.
    ''' </summary>
    Private ownershipLevelFieldSpecified As Boolean

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ownershipLevel() As OwnershipLevelType
        Get
            Return Me.ownershipLevelField
        End Get
        Set(ByVal value As OwnershipLevelType)
            Me.ownershipLevelField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still finds it by its
    ''' name. Renaming this property or ownershipLevel quietly breaks the pairing, and the attribute
    ''' is then always written.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class DateRangeType

    ''' <summary>
    ''' Date is a value type and has no Specified partner here, so StartDate is always written. An
    ''' unset StartDate goes out as Date.MinValue rather than being omitted.
    ''' </summary>
    Private startDateField As Date

    ''' <summary>
    ''' Nothing in this class keeps EndDate at or after StartDate. Callers that build a range must
    ''' keep that order themselves.
    ''' </summary>
    Private endDateField As Date

    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set(ByVal value As Date)
            Me.startDateField = value
        End Set
    End Property

    Public Property EndDate() As Date
        Get
            Return Me.endDateField
        End Get
        Set(ByVal value As Date)
            Me.endDateField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class RemovalReportType

    ''' <summary>
    ''' Domain and ReportTemplate are plain child elements of the report and are left out when
    ''' Nothing.
    ''' </summary>
    Private domainField As String

    Private reportTemplateField As String

    ''' <summary>
    ''' Nested as a DateRange element holding StartDate and EndDate children. When this is Nothing
    ''' the whole DateRange element is left out.
    ''' </summary>
    Private dateRangeField As DateRangeType

    ''' <summary>
    ''' Declared as the base DeliveryItemType, but each entry's runtime class decides which child
    ''' element it becomes inside the ReportAddress wrapper element.
    ''' </summary>
    Private reportAddressField() As DeliveryItemType

    Private addressTypeListField() As AddressType

    Public Property Domain() As String
        Get
            Return Me.domainField
        End Get
        Set(ByVal value As String)
            Me.domainField = value
        End Set
    End Property

    Public Property ReportTemplate() As String
        Get
            Return Me.reportTemplateField
        End Get
        Set(ByVal value As String)
            Me.reportTemplateField = value
        End Set
    End Property

    Public Property DateRange() As DateRangeType
        Get
            Return Me.dateRangeField
        End Get
        Set(ByVal value As DateRangeType)
            Me.dateRangeField = value
        End Set
    End Property

    ''' <summary>
    ''' Maps each allowed runtime class to a child element name. For example, a FaxType entry is
    ''' written as a Fax element inside ReportAddress, and reading a Fax element creates a FaxType.
    ''' Serializing an entry whose class is not listed makes the serializer throw
    ''' InvalidOperationException. IsNullable:=False means no xsi:nil element is produced for a
    ''' Nothing entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=False),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=False)> _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            Return Me.reportAddressField
        End Get
        Set(ByVal value As DeliveryItemType())
            Me.reportAddressField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElement on an array removes the wrapper. Three entries become three sibling
    ''' AddressTypeList elements directly under the report element, and a Nothing array produces
    ''' none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AddressTypeList")> _
    Public Property AddressTypeList() As AddressType()
        Get
            Return Me.addressTypeListField
        End Get
        Set(ByVal value As AddressType())
            Me.addressTypeListField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ResendStatusType

    ''' <summary>
    ''' MessageId is a plain child element. RecStatus and JobId are nested elements whose inner
    ''' shape comes from their own classes.
    ''' </summary>
    Private messageIdField As String

    Private recStatusField As RecStatusType

    Private jobIdField As JobIdType

    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set(ByVal value As String)
            Me.messageIdField = value
        End Set
    End Property

    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set(ByVal value As RecStatusType)
            Me.recStatusField = value
        End Set
    End Property

    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set(ByVal value As JobIdType)
            Me.jobIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ResendSpecType

    ''' <summary>
    ''' Holds exactly one of two alternatives. The declared type is Object, so only the runtime
    ''' class tells the serializer which element to write.
    ''' </summary>
    Private itemField As Object

    ''' <summary>
    ''' The element name follows the runtime type: a ResendSpecTypeFilterSpec is written as
    ''' FilterSpec and a ResendSpecTypeItemSpec as ItemSpec, and reading either element creates the
    ''' matching class. Assigning any other object makes serialization throw. Code reading Item
    ''' needs a TypeOf ... Is test to tell which alternative arrived.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FilterSpec", GetType(ResendSpecTypeFilterSpec)),  _
     System.Xml.Serialization.XmlElementAttribute("ItemSpec", GetType(ResendSpecTypeItemSpec))> _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            Me.itemField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ResendSpecTypeFilterSpec

    ''' <summary>
    ''' Written as repeated Filter elements directly inside FilterSpec, with no extra wrapper. The
    ''' class is marked as an anonymous schema type, so it appears only nested under
    ''' ResendSpecType.Item and never by its own type name.
    ''' </summary>
    Private filterField() As ResendSpecTypeFilterSpecFilter

    <System.Xml.Serialization.XmlElementAttribute("Filter")> _
    Public Property Filter() As ResendSpecTypeFilterSpecFilter()
        Get
            Return Me.filterField
        End Get
        Set(ByVal value As ResendSpecTypeFilterSpecFilter())
            Me.filterField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ResendSpecTypeItemSpec

    ''' <summary>
    ''' Destination and ReportDestination share DestinationType. Each is written as an element that
    ''' carries an optional type attribute and the address itself as text.
    ''' </summary>
    Private destinationField As DestinationType

    ''' <summary>
    ''' An enum, so it can't be Nothing. It reaches the XML only while reportTypeFieldSpecified is
    ''' True.
    ''' </summary>
    Private reportTypeField As MainReportTypeEnum

    ''' <summary>
    ''' Starts False. Callers must set ReportTypeSpecified to True alongside ReportType, or the
    ''' ReportType element is dropped even though a value was assigned.
    ''' </summary>
    Private reportTypeFieldSpecified As Boolean

    Private reportDestinationField As DestinationType

    ''' <summary>
    ''' Has no Specified partner, so xqn is always written as an attribute. An unset value goes out
    ''' as 0.
    ''' </summary>
    Private xqnField As Integer

    Public Property Destination() As DestinationType
        Get
            Return Me.destinationField
        End Get
        Set(ByVal value As DestinationType)
            Me.destinationField = value
        End Set
    End Property

    Public Property ReportType() As MainReportTypeEnum
        Get
            Return Me.reportTypeField
        End Get
        Set(ByVal value As MainReportTypeEnum)
            Me.reportTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ReportTypeSpecified() As Boolean
        Get
            Return Me.reportTypeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.reportTypeFieldSpecified = value
        End Set
    End Property

    Public Property ReportDestination() As DestinationType
        Get
            Return Me.reportDestinationField
        End Get
        Set(ByVal value As DestinationType)
            Me.reportDestinationField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property xqn() As Integer
        Get
            Return Me.xqnField
        End Get
        Set(ByVal value As Integer)
            Me.xqnField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class DestinationType

    ''' <summary>
    ''' Written as the type attribute using the enum member's XML name, and only while
    ''' typeFieldSpecified is True.
    ''' </summary>
    Private typeField As AddressType

    Private typeFieldSpecified As Boolean

    ''' <summary>
    ''' XmlText makes this the element's own text content. With typeSpecified True, the result is
    ''' one element with a type attribute and the address between its tags. With typeSpecified
    ''' False, only the text remains.
    ''' </summary>
    Private valueField As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property type() As AddressType
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As AddressType)
            Me.typeField = value
        End Set
    End Property

    ''' <summary>
    ''' Ignored by the serializer as data but read by name to decide whether the type attribute
    ''' appears. It is set to True when reading XML that has the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.typeFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ProfileFieldInfoType

    ''' <summary>
    ''' ProfileItemFormat is a plain child element, omitted when Nothing.
    ''' </summary>
    Private profileItemFormatField As String

    Private profileEnumValueField() As String

    Public Property ProfileItemFormat() As String
        Get
            Return Me.profileItemFormatField
        End Get
        Set(ByVal value As String)
            Me.profileItemFormatField = value
        End Set
    End Property

    ''' <summary>
    ''' A flat list: each array entry becomes its own ProfileEnumValue element next to
    ''' ProfileItemFormat, and a Nothing array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ProfileEnumValue")> _
    Public Property ProfileEnumValue() As String()
        Get
            Return Me.profileEnumValueField
        End Get
        Set(ByVal value As String())
            Me.profileEnumValueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ProfileItemType

    ''' <summary>
    ''' ProfileLevel is an enum without a Specified partner, so it is always written, and its
    ''' default value appears when none was set.
    ''' </summary>
    Private profileLevelField As ProfileLevelType

    Private profileEntityIdField As String

    Private profileEntityNameField As String

    Private profileItemNameField As String

    Private profileItemValueField As String

    ''' <summary>
    ''' Nested ProfileFieldInfo element, left out when Nothing. It carries the format and allowed
    ''' enum values that describe this item's value.
    ''' </summary>
    Private profileFieldInfoField As ProfileFieldInfoType

    Public Property ProfileLevel() As ProfileLevelType
        Get
            Return Me.profileLevelField
        End Get
        Set(ByVal value As ProfileLevelType)
            Me.profileLevelField = value
        End Set
    End Property

    ''' <summary>
    ''' Typed as xsd:integer but stored as a String, so the id is kept as text of any length.
    ''' Callers parse it themselves when they need a number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property ProfileEntityId() As String
        Get
            Return Me.profileEntityIdField
        End Get
        Set(ByVal value As String)
            Me.profileEntityIdField = value
        End Set
    End Property

    Public Property ProfileEntityName() As String
        Get
            Return Me.profileEntityNameField
        End Get
        Set(ByVal value As String)
            Me.profileEntityNameField = value
        End Set
    End Property

    Public Property ProfileItemName() As String
        Get
            Return Me.profileItemNameField
        End Get
        Set(ByVal value As String)
            Me.profileItemNameField = value
        End Set
    End Property

    Public Property ProfileItemValue() As String
        Get
            Return Me.profileItemValueField
        End Get
        Set(ByVal value As String)
            Me.profileItemValueField = value
        End Set
    End Property

    Public Property ProfileFieldInfo() As ProfileFieldInfoType
        Get
            Return Me.profileFieldInfoField
        End Get
        Set(ByVal value As ProfileFieldInfoType)
            Me.profileFieldInfoField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ProfileHierarchyType

    Private profileLevelField As ProfileLevelType

    Private profileEntityIdField As String

    Private profileEntityNameField As String

    ''' <summary>
    ''' Points to another ProfileHierarchyType, so a hierarchy is written as nested ParentEntity
    ''' elements. The serializer follows the chain until it reaches a Nothing parent, so the chain
    ''' must end for serialization to finish.
    ''' </summary>
    Private parentEntityField As ProfileHierarchyType

    Public Property ProfileLevel() As ProfileLevelType
        Get
            Return Me.profileLevelField
        End Get
        Set(ByVal value As ProfileLevelType)
            Me.profileLevelField = value
        End Set
    End Property

    ''' <summary>
    ''' Same xsd:integer-as-String handling as ProfileItemType.ProfileEntityId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property ProfileEntityId() As String
        Get
            Return Me.profileEntityIdField
        End Get
        Set(ByVal value As String)
            Me.profileEntityIdField = value
        End Set
    End Property

    Public Property ProfileEntityName() As String
        Get
            Return Me.profileEntityNameField
        End Get
        Set(ByVal value As String)
            Me.profileEntityNameField = value
        End Set
    End Property

    Public Property ParentEntity() As ProfileHierarchyType
        Get
            Return Me.parentEntityField
        End Get
        Set(ByVal value As ProfileHierarchyType)
            Me.parentEntityField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class MMPreviewContentType

    ''' <summary>
    ''' MainDocument is a nested element whose shape comes from DocumentType. It is omitted when
    ''' Nothing.
    ''' </summary>
    Private mainDocumentField As DocumentType

    Private mappingFieldField() As String

    Public Property MainDocument() As DocumentType
        Get
            Return Me.mainDocumentField
        End Get
        Set(ByVal value As DocumentType)
            Me.mainDocumentField = value
        End Set
    End Property

    ''' <summary>
    ''' Each mapping field name becomes its own MappingField element after MainDocument. A Nothing
    ''' array produces no MappingField elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MappingField")> _
    Public Property MappingField() As String()
        Get
            Return Me.mappingFieldField
        End Get
        Set(ByVal value As String())
            Me.mappingFieldField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class MMPreviewObjectType

    ''' <summary>
    ''' ObjectStore is a plain string element. MMCoverSheetId is a nested element shaped by
    ''' StoredObjectIdType.
    ''' </summary>
    Private objectStoreField As String

    Private mMCoverSheetIdField As StoredObjectIdType

    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set(ByVal value As String)
            Me.objectStoreField = value
        End Set
    End Property

    Public Property MMCoverSheetId() As StoredObjectIdType
        Get
            Return Me.mMCoverSheetIdField
        End Get
        Set(ByVal value As StoredObjectIdType)
            Me.mMCoverSheetIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ItemCountType

    ''' <summary>
    ''' Written as the type attribute only while typeFieldSpecified is True. Otherwise the element
    ''' carries just its numeric text.
    ''' </summary>
    Private typeField As HistoryActionType

    Private typeFieldSpecified As Boolean

    Private valueField As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property type() As HistoryActionType
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As HistoryActionType)
            Me.typeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.typeFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The count is the element's text, typed as xsd:integer but stored as a String. Reading it as
    ''' a number needs parsing, for example turning the text 42 into the value 42.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="integer")> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class HistoryType

    ''' <summary>
    ''' Action, Operator and Agent are plain string elements, each omitted when Nothing.
    ''' </summary>
    Private actionField As String

    Private operatorField As String

    Private agentField As String

    ''' <summary>
    ''' Date has no Specified partner here, so Time is always written. An unset time goes out as
    ''' Date.MinValue.
    ''' </summary>
    Private timeField As Date

    ''' <summary>
    ''' Nested ItemCount element that holds an optional action type attribute and the count as text.
    ''' </summary>
    Private itemCountField As ItemCountType

    Public Property Action() As String
        Get
            Return Me.actionField
        End Get
        Set(ByVal value As String)
            Me.actionField = value
        End Set
    End Property

    ''' <summary>
    ''' Square brackets only escape the Visual Basic keyword. The XML element is still named
    ''' Operator.
    ''' </summary>
    Public Property [Operator]() As String
        Get
            Return Me.operatorField
        End Get
        Set(ByVal value As String)
            Me.operatorField = value
        End Set
    End Property

    Public Property Agent() As String
        Get
            Return Me.agentField
        End Get
        Set(ByVal value As String)
            Me.agentField = value
        End Set
    End Property

    Public Property Time() As Date
        Get
            Return Me.timeField
        End Get
        Set(ByVal value As Date)
            Me.timeField = value
        End Set
    End Property

    Public Property ItemCount() As ItemCountType
        Get
            Return Me.itemCountField
        End Get
        Set(ByVal value As ItemCountType)
            Me.itemCountField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListInfoType

    ''' <summary>
    ''' ListId is a nested element that carries the ownership and store attributes plus the id as
    ''' text.
    ''' </summary>
    Private listIdField As ListIdType

    ''' <summary>
    ''' Written only while listModifiedFieldSpecified is True. This differs from HistoryType.Time
    ''' and DateRangeType, where dates are always written.
    ''' </summary>
    Private listModifiedField As Date

    ''' <summary>
    ''' Starts False, so assigning ListModified alone leaves the element out of the output until
    ''' ListModifiedSpecified is also set.
    ''' </summary>
    Private listModifiedFieldSpecified As Boolean

    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set(ByVal value As ListIdType)
            Me.listIdField = value
        End Set
    End Property

    Public Property ListModified() As Date
        Get
            Return Me.listModifiedField
        End Get
        Set(ByVal value As Date)
            Me.listModifiedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ListModifiedSpecified() As Boolean
        Get
            Return Me.listModifiedFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.listModifiedFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListIdType

    ''' <summary>
    ''' The ownership attribute is optional through ownershipFieldSpecified, following the same
    ''' Specified convention as the other enums in these classes.
    ''' </summary>
    Private ownershipField As OwnershipLevelType

    Private ownershipFieldSpecified As Boolean

    ''' <summary>
    ''' The liststore attribute has no Specified partner, so it is always written. Its enum default
    ''' appears when nothing was assigned.
    ''' </summary>
    Private liststoreField As ListStoreType

    ''' <summary>
    ''' XmlText makes the list id the element's text, alongside the ownership and liststore
    ''' attributes.
    ''' </summary>
    Private valueField As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property ownership() As OwnershipLevelType
        Get
            Return Me.ownershipField
        End Get
        Set(ByVal value As OwnershipLevelType)
            Me.ownershipField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property ownershipSpecified() As Boolean
        Get
            Return Me.ownershipFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.ownershipFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property liststore() As ListStoreType
        Get
            Return Me.liststoreField
        End Get
        Set(ByVal value As ListStoreType)
            Me.liststoreField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlTextAttribute()> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryCountsType

    ''' <summary>
    ''' Every count in this class is a String typed as xsd:integer. A Nothing value leaves its
    ''' element out, which is how a missing count differs from one reported as 0.
    ''' </summary>
    Private totalField As String

    Private pendingField As String

    Private sentField As String

    Private errorField As String

    Private cancelledField As String

    ''' <summary>
    ''' TotalDSN, NegativeDSN and UnconfirmedDSN are separate elements. Nothing here checks that the
    ''' negative and unconfirmed counts fit within the total.
    ''' </summary>
    Private totalDSNField As String

    Private negativeDSNField As String

    Private unconfirmedDSNField As String

    Private blockedField As String

    Private readField As String

    Private pullsField As String

    Private totalTransfersField As String

    Private failedTransfersField As String

    ''' <summary>
    ''' The time totals are carried as integer text like the counts. No unit is given by this class,
    ''' so callers must take it from the data's source.
    ''' </summary>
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

    ''' <summary>
    ''' Open-ended name and value pairs written after the fixed counts, for counts that have no
    ''' dedicated property.
    ''' </summary>
    Private summaryCountField() As JobSummaryCountsTypeSummaryCount

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Total() As String
        Get
            Return Me.totalField
        End Get
        Set(ByVal value As String)
            Me.totalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Pending() As String
        Get
            Return Me.pendingField
        End Get
        Set(ByVal value As String)
            Me.pendingField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Sent() As String
        Get
            Return Me.sentField
        End Get
        Set(ByVal value As String)
            Me.sentField = value
        End Set
    End Property

    ''' <summary>
    ''' Square brackets only escape the Visual Basic keyword. The element is still named Error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property [Error]() As String
        Get
            Return Me.errorField
        End Get
        Set(ByVal value As String)
            Me.errorField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Cancelled() As String
        Get
            Return Me.cancelledField
        End Get
        Set(ByVal value As String)
            Me.cancelledField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property TotalDSN() As String
        Get
            Return Me.totalDSNField
        End Get
        Set(ByVal value As String)
            Me.totalDSNField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property NegativeDSN() As String
        Get
            Return Me.negativeDSNField
        End Get
        Set(ByVal value As String)
            Me.negativeDSNField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property UnconfirmedDSN() As String
        Get
            Return Me.unconfirmedDSNField
        End Get
        Set(ByVal value As String)
            Me.unconfirmedDSNField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Blocked() As String
        Get
            Return Me.blockedField
        End Get
        Set(ByVal value As String)
            Me.blockedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Read() As String
        Get
            Return Me.readField
        End Get
        Set(ByVal value As String)
            Me.readField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Pulls() As String
        Get
            Return Me.pullsField
        End Get
        Set(ByVal value As String)
            Me.pullsField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property TotalTransfers() As String
        Get
            Return Me.totalTransfersField
        End Get
        Set(ByVal value As String)
            Me.totalTransfersField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property FailedTransfers() As String
        Get
            Return Me.failedTransfersField
        End Get
        Set(ByVal value As String)
            Me.failedTransfersField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property TransferPickupTime() As String
        Get
            Return Me.transferPickupTimeField
        End Get
        Set(ByVal value As String)
            Me.transferPickupTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property TotalTransferTime() As String
        Get
            Return Me.totalTransferTimeField
        End Get
        Set(ByVal value As String)
            Me.totalTransferTimeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property LiveDeliveries() As String
        Get
            Return Me.liveDeliveriesField
        End Get
        Set(ByVal value As String)
            Me.liveDeliveriesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property AnsweringMachineDeliveries() As String
        Get
            Return Me.answeringMachineDeliveriesField
        End Get
        Set(ByVal value As String)
            Me.answeringMachineDeliveriesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property PartialLiveDeliveries() As String
        Get
            Return Me.partialLiveDeliveriesField
        End Get
        Set(ByVal value As String)
            Me.partialLiveDeliveriesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property PartialAnsweringMachineDeliveries() As String
        Get
            Return Me.partialAnsweringMachineDeliveriesField
        End Get
        Set(ByVal value As String)
            Me.partialAnsweringMachineDeliveriesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property NoAnswer() As String
        Get
            Return Me.noAnswerField
        End Get
        Set(ByVal value As String)
            Me.noAnswerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Busy() As String
        Get
            Return Me.busyField
        End Get
        Set(ByVal value As String)
            Me.busyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property Held() As String
        Get
            Return Me.heldField
        End Get
        Set(ByVal value As String)
            Me.heldField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
    Public Property TotalCompletedDeliveryTime() As String
        Get
            Return Me.totalCompletedDeliveryTimeField
        End Get
        Set(ByVal value As String)
            Me.totalCompletedDeliveryTimeField = value
        End Set
    End Property

    ''' <summary>
    ''' A flat list: each entry becomes one SummaryCount element. Two entries produce two sibling
    ''' SummaryCount elements, each with a countName attribute and its number as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("SummaryCount")> _
    Public Property SummaryCount() As JobSummaryCountsTypeSummaryCount()
        Get
            Return Me.summaryCountField
        End Get
        Set(ByVal value As JobSummaryCountsTypeSummaryCount())
            Me.summaryCountField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryCountsTypeSummaryCount

    ''' <summary>
    ''' Written as the countName attribute. As a reference type it is left out when Nothing, with no
    ''' Specified flag involved.
    ''' </summary>
    Private countNameField As String

    Private valueField As String

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property countName() As String
        Get
            Return Me.countNameField
        End Get
        Set(ByVal value As String)
            Me.countNameField = value
        End Set
    End Property

    ''' <summary>
    ''' The count is the element's text, held as a String and typed as xsd:integer. Parse it before
    ''' any arithmetic.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute(DataType:="integer")> _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set(ByVal value As String)
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ErrorInfoType

    ''' <summary>
    ''' ErrorCategory, ErrorProcessingCode and ErrorDetail are three plain string elements. Each one
    ''' is omitted when Nothing, and all three are plain text with no numeric typing.
    ''' </summary>
    Private errorCategoryField As String

    Private errorProcessingCodeField As String

    Private errorDetailField As String

    Public Property ErrorCategory() As String
        Get
            Return Me.errorCategoryField
        End Get
        Set(ByVal value As String)
            Me.errorCategoryField = value
        End Set
    End Property

    Public Property ErrorProcessingCode() As String
        Get
            Return Me.errorProcessingCodeField
        End Get
        Set(ByVal value As String)
            Me.errorProcessingCodeField = value
        End Set
    End Property

    Public Property ErrorDetail() As String
        Get
            Return Me.errorDetailField
        End Get
        Set(ByVal value As String)
            Me.errorDetailField = value
        End Set
    End Property
End Class
