' Holds plain data classes that XmlSerializer maps onto XML message bodies in one schema
' namespace. Request classes carry what a caller sends, result classes receive what comes back,
' and nested classes such as ListRetrieveTypedResultHistory or ServiceStatusResponseBrokerStatus
' model inner elements. Every property only reads or writes its private backing field, so nothing
' is checked or converted here, and all mapping rules sit in the XML attributes. Callers must keep
' three pairings in step: a Boolean Specified flag with its value, an Object-typed Item with the
' types its attributes list, and ProfileReadRequest.Item with ItemElementName.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Result of a typed list retrieval: Status and SubmitId, then the list id, the list's items and an
''' optional history block. AnonymousType True means the class has no named schema type and is
''' written as the inline content of the element that holds it. SerializableAttribute lets
''' field-based formatters copy every private field, Specified flags included. DebuggerStepThrough
''' makes the debugger step over these accessors. The same attribute set is repeated on every class
''' below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ListRetrieveTypedResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' Entries may be any DeliveryItemType subclass listed on TypedListContents, and each entry's
    ''' runtime type picks its XML element name.
    ''' </summary>
    Private typedListContentsField() As DeliveryItemType
    
    Private historyField As ListRetrieveTypedResultHistory
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' String and reference properties with no attribute become elements named after the property,
    ''' and XmlSerializer leaves them out when they are Nothing.
    ''' </summary>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The XmlArrayItem attributes wrap the array in one TypedListContents element and name each
    ''' child after its runtime type. A FaxType entry is written as Fax and an SmsType entry as Sms,
    ''' and reading reverses this mapping. An entry of a type outside the eleven listed cannot be
    ''' serialized, so a new DeliveryItemType subclass needs its own attribute here. IsNullable
    ''' False means no child is written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false)>  _
    Public Property TypedListContents() As DeliveryItemType()
        Get
            Return Me.typedListContentsField
        End Get
        Set
            Me.typedListContentsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This can be Nothing, in which case the History element is left out of the XML.
    ''' </summary>
    Public Property History() As ListRetrieveTypedResultHistory
        Get
            Return Me.historyField
        End Get
        Set
            Me.historyField = value
        End Set
    End Property
End Class

''' <summary>
''' Inline History element of ListRetrieveTypedResult. It holds creation details as strings and a
''' date, plus a repeated list of Action entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ListRetrieveTypedResultHistory
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing, so createdFieldSpecified, the field after this
    ''' one, records whether a Created element exists.
    ''' </summary>
    Private createdField As Date
    
    Private createdFieldSpecified As Boolean
    
    Private templateField As String
    
    Private sortField As String
    
    Private copiedFromField As String
    
    Private createdFromField As String
    
    Private actionField() As HistoryType
    
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by the Specified naming
    ''' pattern, writes Created only when the flag is True, and sets the flag True when it reads a
    ''' Created element. For example, a History built in code with Created set but the flag left
    ''' False produces XML with no Created element. A received History without Created leaves
    ''' Created at Date's default and the flag False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedSpecified() As Boolean
        Get
            Return Me.createdFieldSpecified
        End Get
        Set
            Me.createdFieldSpecified = value
        End Set
    End Property
    
    Public Property Template() As String
        Get
            Return Me.templateField
        End Get
        Set
            Me.templateField = value
        End Set
    End Property
    
    Public Property Sort() As String
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
    
    Public Property CopiedFrom() As String
        Get
            Return Me.copiedFromField
        End Get
        Set
            Me.copiedFromField = value
        End Set
    End Property
    
    Public Property CreatedFrom() As String
        Get
            Return Me.createdFromField
        End Get
        Set
            Me.createdFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement writes each HistoryType as its own Action element directly inside History, with
    ''' no wrapper. Three entries become three sibling Action elements in array order, and a Nothing
    ''' or empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Action")>  _
    Public Property Action() As HistoryType()
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to store a cover sheet. It names the target object store and StoredObjectIdType, a
''' display name, the main DocumentType and a list of mapping field names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MMCoverSheetCreateRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' ReplaceExisting has neither a Specified companion nor a DefaultValue attribute, so it is
    ''' written on every serialization, False included.
    ''' </summary>
    Private replaceExistingField As Boolean
    
    Private mMCoverSheetIdField As StoredObjectIdType
    
    Private displayNameField As String
    
    Private mainDocumentField As DocumentType
    
    Private mappingFieldField() As String
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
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
    
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
        End Set
    End Property
    
    Public Property MainDocument() As DocumentType
        Get
            Return Me.mainDocumentField
        End Get
        Set
            Me.mainDocumentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each string becomes its own MappingField element directly inside the request, in array
    ''' order. Nothing or an empty array writes no MappingField elements.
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
''' Reply to a cover sheet creation. Besides Status it carries SubmitId, ObjectStore and
''' MMCoverSheetId with the same element names as in MMCoverSheetCreateRequest, but none of the
''' request's document content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MMCoverSheetCreateResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private mMCoverSheetIdField As StoredObjectIdType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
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
''' Request for a cover sheet preview. Item carries the content to preview as one of two element
''' kinds, with an optional CsvDocument and a PreviewDocType string beside it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MMCoverSheetPreviewRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Holds an instance of one of the two types listed on the Item property. Its declared type is
    ''' Object so that either type fits.
    ''' </summary>
    Private itemField As Object
    
    Private csvDocumentField As DocumentType
    
    Private previewDocTypeField As String
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer picks the element name from Item's runtime type: an MMPreviewContentType is
    ''' written as MMContent, and an MMPreviewObjectType as MMPreviewObject. When reading, it
    ''' creates an instance of whichever type matches the element found. Any other type makes
    ''' serialization fail, and Nothing writes neither element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MMContent", GetType(MMPreviewContentType)),  _
     System.Xml.Serialization.XmlElementAttribute("MMPreviewObject", GetType(MMPreviewObjectType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    Public Property CsvDocument() As DocumentType
        Get
            Return Me.csvDocumentField
        End Get
        Set
            Me.csvDocumentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A free-form string; nothing in this class limits which preview types a caller may request.
    ''' </summary>
    Public Property PreviewDocType() As String
        Get
            Return Me.previewDocTypeField
        End Get
        Set
            Me.previewDocTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to MMCoverSheetPreviewRequest. It returns the preview as a DocDataType together with a
''' PreviewDocType string, alongside Status and SubmitId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MMCoverSheetPreviewResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private previewDocField As DocDataType
    
    Private previewDocTypeField As String
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property PreviewDoc() As DocDataType
        Get
            Return Me.previewDocField
        End Get
        Set
            Me.previewDocField = value
        End Set
    End Property
    
    Public Property PreviewDocType() As String
        Get
            Return Me.previewDocTypeField
        End Get
        Set
            Me.previewDocTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Asks for one stored cover sheet by ObjectStore and MMCoverSheetId under a SubmitId. A property
''' left Nothing is simply absent from the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MMCoverSheetRetrieveRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private mMCoverSheetIdField As StoredObjectIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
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
''' Reply to MMCoverSheetRetrieveRequest. Besides Status, it has every field of
''' MMCoverSheetCreateRequest except ReplaceExisting, with the same types. A retrieved DisplayName,
''' MainDocument and MappingField can therefore be assigned straight into a create request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MMCoverSheetRetrieveResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private mMCoverSheetIdField As StoredObjectIdType
    
    Private displayNameField As String
    
    Private mainDocumentField As DocumentType
    
    Private mappingFieldField() As String
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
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
    
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
        End Set
    End Property
    
    Public Property MainDocument() As DocumentType
        Get
            Return Me.mainDocumentField
        End Get
        Set
            Me.mainDocumentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same flat repeated-element layout as MMCoverSheetCreateRequest.MappingField: one
    ''' MappingField element per string, and none for Nothing or an empty array.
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
''' Request to read a profile at a ProfileLevelType level. The profile entity is named either by
''' name or by numeric id through the Item/ItemElementName pair, and the request can optionally ask
''' for field information.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileReadRequest
    
    Private submitIdField As String
    
    Private profileLevelField As ProfileLevelType
    
    ''' <summary>
    ''' itemField holds the text and itemElementNameField holds which element that text belongs to.
    ''' Changing one without the other writes the text under the wrong element name.
    ''' </summary>
    Private itemField As String
    
    Private itemElementNameField As ItemChoiceType2
    
    ''' <summary>
    ''' Starts at false to match the DefaultValue attribute on ReturnFieldInfo, so a freshly built
    ''' request writes no ReturnFieldInfo element.
    ''' </summary>
    Private returnFieldInfoField As Boolean = false
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ProfileLevel() As ProfileLevelType
        Get
            Return Me.profileLevelField
        End Get
        Set
            Me.profileLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both alternatives are String, so the runtime type cannot choose the element.
    ''' XmlChoiceIdentifier makes XmlSerializer read ItemElementName instead to decide between
    ''' ProfileEntityName and ProfileEntityId. For ProfileEntityId, DataType integer means the text
    ''' must be an xs:integer lexical form, such as 42. When reading, the serializer sets
    ''' ItemElementName to record which element arrived.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ProfileEntityName", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("ProfileEntityId", GetType(String), DataType:="integer"),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As String
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this choice from appearing as an element of its own; it only steers Item.
    ''' ItemChoiceType2's members must correspond to the element names listed on Item for the
    ''' serializer to resolve the choice.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType2
        Get
            Return Me.itemElementNameField
        End Get
        Set
            Me.itemElementNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With DefaultValue false, XmlSerializer skips the element whenever the value is false, so the
    ''' element appears only when the value is true. A receiver that finds no ReturnFieldInfo
    ''' element keeps the field's initial false.
    ''' </summary>
    <System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property ReturnFieldInfo() As Boolean
        Get
            Return Me.returnFieldInfoField
        End Get
        Set
            Me.returnFieldInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to ProfileReadRequest. It holds Status and SubmitId, a ProfileHierarchyType, and the
''' profile items as repeated ProfileItem elements with no wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileReadResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private profileHierarchyField As ProfileHierarchyType
    
    Private profileItemField() As ProfileItemType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ProfileHierarchy() As ProfileHierarchyType
        Get
            Return Me.profileHierarchyField
        End Get
        Set
            Me.profileHierarchyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ProfileItem")>  _
    Public Property ProfileItem() As ProfileItemType()
        Get
            Return Me.profileItemField
        End Get
        Set
            Me.profileItemField = value
        End Set
    End Property
End Class

''' <summary>
''' Batch of resend instructions under one SubmitId. Each ResendRequestResend becomes its own Resend
''' element directly inside the request, and a Nothing or empty array writes none.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ResendRequest
    
    Private submitIdField As String
    
    Private resendField() As ResendRequestResend
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Resend")>  _
    Public Property Resend() As ResendRequestResend()
        Get
            Return Me.resendField
        End Get
        Set
            Me.resendField = value
        End Set
    End Property
End Class

''' <summary>
''' One resend instruction. It names a message by MessageId and a job by JobIdType, optionally gives
''' a schedule, start time and recipient time zone option, and carries a ResendSpecType. The class
''' does not require either identifier, or both, to be set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ResendRequestResend
    
    Private messageIdField As String
    
    Private jobIdField As JobIdType
    
    Private scheduleField As ScheduleType
    
    ''' <summary>
    ''' Schedule, StartTime and RecipientTimezoneOption each have a Boolean flag like this one.
    ''' XmlSerializer writes the value's element only when its flag is True.
    ''' </summary>
    Private scheduleFieldSpecified As Boolean
    
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private recipientTimezoneOptionField As YesNo
    
    Private recipientTimezoneOptionFieldSpecified As Boolean
    
    Private resendSpecField As ResendSpecType
    
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set
            Me.messageIdField = value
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
    
    Public Property Schedule() As ScheduleType
        Get
            Return Me.scheduleField
        End Get
        Set
            Me.scheduleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True for Schedule to reach the XML. If left False, whatever Schedule holds is
    ''' dropped on writing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ScheduleSpecified() As Boolean
        Get
            Return Me.scheduleFieldSpecified
        End Get
        Set
            Me.scheduleFieldSpecified = value
        End Set
    End Property
    
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, setting StartTime with this flag True writes a StartTime element as an
    ''' xs:dateTime. The same StartTime with the flag False produces a Resend with no StartTime
    ''' element. After reading, the flag shows whether the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property RecipientTimezoneOption() As YesNo
        Get
            Return Me.recipientTimezoneOptionField
        End Get
        Set
            Me.recipientTimezoneOptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Governs RecipientTimezoneOption the same way: the YesNo value is written only when this is
    ''' True, and reading sets it True when the element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecipientTimezoneOptionSpecified() As Boolean
        Get
            Return Me.recipientTimezoneOptionFieldSpecified
        End Get
        Set
            Me.recipientTimezoneOptionFieldSpecified = value
        End Set
    End Property
    
    Public Property ResendSpec() As ResendSpecType
        Get
            Return Me.resendSpecField
        End Get
        Set
            Me.resendSpecField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to ResendRequest. It holds Status, SubmitID and the individual outcomes as repeated
''' ResendStatus elements with no wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ResendResult
    
    Private statusField As StatusType
    
    Private submitIDField As String
    
    Private resendStatusField() As ResendStatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property is SubmitID with a capital D. XML element names are case sensitive, so its
    ''' element is SubmitID rather than the SubmitId used by the request classes, and code that
    ''' reads it by name must use this spelling.
    ''' </summary>
    Public Property SubmitID() As String
        Get
            Return Me.submitIDField
        End Get
        Set
            Me.submitIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ResendStatus")>  _
    Public Property ResendStatus() As ResendStatusType()
        Get
            Return Me.resendStatusField
        End Get
        Set
            Me.resendStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Requests a report of one of two kinds through Item, under a SubmitId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportRequest
    
    Private submitIdField As String
    
    Private itemField As Object
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The runtime type of Item picks the element: a RemovalReportType is written as RemovalReport,
    ''' and a ReportRequestJobReports as JobReports. Any other type fails to serialize, and Nothing
    ''' writes neither element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RemovalReport", GetType(RemovalReportType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobReports", GetType(ReportRequestJobReports))>  _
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
''' Lets ReportRequest.Item carry a list of job reports as one object. Its JobReports element holds
''' one Report element per JobReportType, in array order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportRequestJobReports
    
    Private reportField() As JobReportType
    
    <System.Xml.Serialization.XmlElementAttribute("Report")>  _
    Public Property Report() As JobReportType()
        Get
            Return Me.reportField
        End Get
        Set
            Me.reportField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to ReportRequest. It holds Status, SubmitId and the per-report outcomes as repeated
''' ReportRecStatus elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private reportRecStatusField() As ReportRecStatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ReportRecStatus")>  _
    Public Property ReportRecStatus() As ReportRecStatusType()
        Get
            Return Me.reportRecStatusField
        End Get
        Set
            Me.reportRecStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Batch of reschedule instructions under one SubmitId. Each RescheduleRequestReschedule is written
''' as its own Reschedule element directly inside the request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class RescheduleRequest
    
    Private submitIdField As String
    
    Private rescheduleField() As RescheduleRequestReschedule
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Reschedule")>  _
    Public Property Reschedule() As RescheduleRequestReschedule()
        Get
            Return Me.rescheduleField
        End Get
        Set
            Me.rescheduleField = value
        End Set
    End Property
End Class

''' <summary>
''' One reschedule instruction: a message by MessageId, a job by JobIdType, and the DeliveryType to
''' apply. Every member is a reference type with no Specified flag, so any member left Nothing is
''' just omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class RescheduleRequestReschedule
    
    Private messageIdField As String
    
    Private jobIdField As JobIdType
    
    Private deliveryField As DeliveryType
    
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set
            Me.messageIdField = value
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
    
    Public Property Delivery() As DeliveryType
        Get
            Return Me.deliveryField
        End Get
        Set
            Me.deliveryField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to RescheduleRequest. It holds Status and the per-item outcomes as repeated
''' RescheduleStatus elements, and like ResendResult it spells its identifier SubmitID.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class RescheduleResult
    
    Private statusField As StatusType
    
    Private submitIDField As String
    
    Private rescheduleStatusField() As RescheduleStatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitID() As String
        Get
            Return Me.submitIDField
        End Get
        Set
            Me.submitIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("RescheduleStatus")>  _
    Public Property RescheduleStatus() As RescheduleStatusType()
        Get
            Return Me.rescheduleStatusField
        End Get
        Set
            Me.rescheduleStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Service status request with one optional Notes string. When Notes is Nothing, the request
''' element carries no child at all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ServiceStatusRequest
    
    Private notesField As String
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to ServiceStatusRequest, holding Status, an optional BrokerStatus block and a Notes
''' string. It is named Response, unlike the Result classes above, and has no SubmitId field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ServiceStatusResponse
    
    Private statusField As StatusType
    
    Private brokerStatusField As ServiceStatusResponseBrokerStatus
    
    Private notesField As String
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property BrokerStatus() As ServiceStatusResponseBrokerStatus
        Get
            Return Me.brokerStatusField
        End Get
        Set
            Me.brokerStatusField = value
        End Set
    End Property
    
    Public Property Notes() As String
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
        End Set
    End Property
End Class

''' <summary>
''' Inline BrokerStatus element describing a broker: cluster and broker names, its state as both an
''' integer string and a plain string, and a wrapped list of queues.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ServiceStatusResponseBrokerStatus
    
    Private clusterNameField As String
    
    Private brokerNameField As String
    
    Private brokerStateField As String
    
    Private brokerStateStringField As String
    
    Private queueListField() As ServiceStatusResponseBrokerStatusQueueInfo
    
    Public Property ClusterName() As String
        Get
            Return Me.clusterNameField
        End Get
        Set
            Me.clusterNameField = value
        End Set
    End Property
    
    Public Property BrokerName() As String
        Get
            Return Me.brokerNameField
        End Get
        Set
            Me.brokerNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' xs:integer has no fixed range, so it maps to String rather than a fixed-width number, and a
    ''' caller needing a number must parse it. For example, "3" parses to 3, while a value beyond
    ''' Integer's range would overflow Integer.Parse. BrokerStateString is a separate plain string
    ''' with no integer constraint.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property BrokerState() As String
        Get
            Return Me.brokerStateField
        End Get
        Set
            Me.brokerStateField = value
        End Set
    End Property
    
    Public Property BrokerStateString() As String
        Get
            Return Me.brokerStateStringField
        End Get
        Set
            Me.brokerStateStringField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With XmlArrayItem and no XmlArray attribute, the array is wrapped in a QueueList element
    ''' with one QueueInfo child per entry. Unlike the flat XmlElement arrays above, an empty array
    ''' still writes an empty QueueList element, while Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("QueueInfo", IsNullable:=false)>  _
    Public Property QueueList() As ServiceStatusResponseBrokerStatusQueueInfo()
        Get
            Return Me.queueListField
        End Get
        Set
            Me.queueListField = value
        End Set
    End Property
End Class

''' <summary>
''' One QueueInfo entry in BrokerStatus.QueueList: a queue name and its message count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ServiceStatusResponseBrokerStatusQueueInfo
    
    Private nameField As String
    
    Private messageCountField As String
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same integer-as-string mapping as BrokerState. The count arrives as xs:integer text, such as
    ''' "120", and must be parsed before doing any arithmetic.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property MessageCount() As String
        Get
            Return Me.messageCountField
        End Get
        Set
            Me.messageCountField = value
        End Set
    End Property
End Class

''' <summary>
''' Asks to delete one stored object by ObjectStore and StoredObjectIdType under a SubmitId. Its
''' shape matches MMCoverSheetRetrieveRequest except for the id property's name, which makes the
''' element StoredObjectId instead of MMCoverSheetId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectDeleteRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private storedObjectIdField As StoredObjectIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property StoredObjectId() As StoredObjectIdType
        Get
            Return Me.storedObjectIdField
        End Get
        Set
            Me.storedObjectIdField = value
        End Set
    End Property
End Class
