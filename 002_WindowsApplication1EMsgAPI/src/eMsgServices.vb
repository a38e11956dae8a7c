' Defines the message bodies for an XML web service's operations as plain classes whose public
' properties XmlSerializer maps to elements in one XML namespace. Most operations have a Request
' class that the caller fills in and a Result or Response class that the serializer fills from the
' reply, and every reply class here carries a Status. Classes with compound names, such as
' ResendRequestResend, model element groups nested inside their parent's element. No class holds
' logic: each property reads and writes one backing field. So all rules about what reaches the
' wire live in the attributes: the Specified flags, the Object-typed choice members, the
' enum-steered choice and the wrapped versus unwrapped arrays.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Request for reading a profile at a given level. AnonymousType marks a shape the schema defines
''' inline inside its element rather than as a named type. DebuggerStepThrough makes the debugger
''' skip over the one-line accessors below.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileReadRequest
	
	''' <summary>
	''' The matching ProfileReadResult has its own SubmitId, which is what lets a reply be lined up
	''' with this request.
	''' </summary>
	Private submitIdField As String
	
	Private profileLevelField As ProfileLevelType
	
	''' <summary>
	''' Holds either a profile entity name or an entity id as text. Which of the two it is depends
	''' only on itemElementNameField, never on the text itself.
	''' </summary>
	Private itemField As String
	
	''' <summary>
	''' Selector for itemField. It is read by the serializer but never written to the XML itself.
	''' </summary>
	Private itemElementNameField As ItemChoiceType2
	
	''' <summary>
	''' Starts at false so that the field agrees with the DefaultValue on ReturnFieldInfo; a fresh
	''' request therefore leaves the element out.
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
	''' XmlChoiceIdentifier ties Item to ItemElementName. When writing, the serializer chooses
	''' ProfileEntityName or ProfileEntityId by matching the enum member's name to the element name;
	''' when reading, it sets ItemElementName to the element it found. Setting Item without
	''' ItemElementName leaves the enum at its zero value, whichever element that names. The
	''' ProfileEntityId form is typed xs:integer but stays a String, so the caller supplies digit
	''' text such as "42".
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
	''' XmlIgnore keeps the selector itself off the wire; its only job is to steer Item's element
	''' name in both directions.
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
	''' Because of DefaultValue(false), the serializer writes ReturnFieldInfo only when it is True.
	''' When a reply or stored document lacks the element, reading leaves the initial false in
	''' place.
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
''' Reply to ProfileReadRequest. The serializer fills it, and any element that is missing leaves its
''' property Nothing.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	
	''' <summary>
	''' XmlElement on an array writes each entry as its own ProfileItem sibling element, with no
	''' wrapping list element, and reading gathers them back in document order. With no ProfileItem
	''' present the array may stay Nothing, so check it before looping.
	''' </summary>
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
''' Asks for one or more earlier messages to be sent again, with one ResendRequestResend per
''' message.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	
	''' <summary>
	''' Each entry becomes a separate Resend element directly under the request, in array order. An
	''' empty or Nothing array sends no Resend element at all.
	''' </summary>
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
''' One resend entry, naming its target by MessageId and JobId. Schedule, StartTime and
''' RecipientTimezoneOption are value types that cannot be Nothing, so each is paired with a
''' Specified flag that says whether it is present.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ResendRequestResend
	
	Private messageIdField As String
	
	Private jobIdField As JobIdType
	
	Private scheduleField As ScheduleType
	
	''' <summary>
	''' Backing flag for ScheduleSpecified. It starts False, so Schedule is left out until a caller
	''' opts in.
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
	''' XmlSerializer writes Schedule only while this is True, and sets it True when reading finds a
	''' Schedule element. Assigning Schedule does not set the flag, so a caller who sets Schedule
	''' but forgets this sends no Schedule.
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
	
	''' <summary>
	''' Serialized as xs:dateTime, and only while StartTimeSpecified is True. Its default Date value
	''' never leaves the process while the flag is False.
	''' </summary>
	Public Property StartTime() As Date
		Get
			Return Me.startTimeField
		End Get
		Set
			Me.startTimeField = value
		End Set
	End Property
	
	''' <summary>
	''' Same opt-in rule as ScheduleSpecified, applied to StartTime. Set it True together with
	''' StartTime when a start time is wanted.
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
	''' Same opt-in rule again, this time for RecipientTimezoneOption. While this is False, the
	''' YesNo value above is ignored in both directions.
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
''' Reply to ResendRequest, holding the overall Status and a list of ResendStatus entries.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ResendResult
	
	Private statusField As StatusType
	
	''' <summary>
	''' Spelled with a capital D here and in the property name. Element names follow property names
	''' and XML is case sensitive, so this class reads and writes a SubmitID element, not SubmitId.
	''' </summary>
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
	
	Public Property SubmitID() As String
		Get
			Return Me.submitIDField
		End Get
		Set
			Me.submitIDField = value
		End Set
	End Property
	
	''' <summary>
	''' Unwrapped list: each ResendStatusType appears as a sibling ResendStatus element directly
	''' under the result.
	''' </summary>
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
''' Asks for already submitted messages to be delivered on new terms, with one
''' RescheduleRequestReschedule per message.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	
	''' <summary>
	''' Each entry is written as its own Reschedule element in array order, with no wrapper element.
	''' </summary>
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
''' One reschedule entry: the MessageId and JobId identify the message, and Delivery carries the new
''' delivery settings. Unlike ResendRequestResend, no member here has a Specified flag.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
''' Reply to RescheduleRequest, holding the overall Status and the RescheduleStatus list.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class RescheduleResult
	
	Private statusField As StatusType
	
	''' <summary>
	''' Like ResendResult, this uses the SubmitID spelling, so its element name differs in case from
	''' the SubmitId used by the request.
	''' </summary>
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
	
	''' <summary>
	''' Unwrapped list of RescheduleStatus sibling elements. Reading a reply with none of them can
	''' leave the array Nothing.
	''' </summary>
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
''' Asks for a preview of a cover sheet built from either inline content or a preview object,
''' optionally with a CSV document alongside.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MMCoverSheetPreviewRequest
	
	Private submitIdField As String
	
	''' <summary>
	''' Holds either an MMPreviewContentType or an MMPreviewObjectType; the object's runtime type
	''' decides which element is written.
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
	''' The serializer picks MMContent or MMPreviewObject by the runtime type of Item. Any other
	''' type makes serialization throw InvalidOperationException, and Nothing writes neither
	''' element. After a read, test the type with TypeOf before casting.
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
	''' Plain text with no enumeration behind it. MMCoverSheetPreviewResult carries a PreviewDocType
	''' of the same name.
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
''' Reply to MMCoverSheetPreviewRequest, returning the preview as DocDataType in PreviewDoc with its
''' PreviewDocType label.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
''' Fetches one stored cover sheet, named by its object store and StoredObjectIdType.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
''' Reply to MMCoverSheetRetrieveRequest. It repeats ObjectStore and MMCoverSheetId, and adds the
''' display name, the main document and the mapping field names.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	''' Each mapping field name is its own MappingField element. The order in the XML is the order
	''' of the array, and duplicates are kept as they are.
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
''' Deletes one stored object, named by object store and id, with the same addressing pair that
''' MMCoverSheetRetrieveRequest uses.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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

''' <summary>
''' Reply to StoredObjectDeleteRequest. It carries the same ObjectStore and StoredObjectId fields as
''' the request, plus Status.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectDeleteResult
	
	Private statusField As StatusType
	
	Private submitIdField As String
	
	Private objectStoreField As String
	
	Private storedObjectIdField As StoredObjectIdType
	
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
	
	Public Property StoredObjectId() As StoredObjectIdType
		Get
			Return Me.storedObjectIdField
		End Get
		Set
			Me.storedObjectIdField = value
		End Set
	End Property
End Class

''' <summary>
''' Lists stored objects, either filtered by kind or narrowed to one id, with three optional
''' value-type switches that each depend on a Specified flag.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectListRequest
	
	Private submitIdField As String
	
	Private objectStoreField As String
	
	''' <summary>
	''' Either a FilterByObjectKindType or a StoredObjectIdType; no other type can be serialized.
	''' </summary>
	Private itemField As Object
	
	Private retrieveDescriptionField As Boolean
	
	Private retrieveDescriptionFieldSpecified As Boolean
	
	Private useBase64Field As Boolean
	
	Private useBase64FieldSpecified As Boolean
	
	Private maxListSizeField As Long
	
	Private maxListSizeFieldSpecified As Boolean
	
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
	
	''' <summary>
	''' The runtime type of Item selects the FilterByObjectKind or StoredObjectId element. Assigning
	''' any other object fails at serialization time, and Nothing sends neither, so the list is left
	''' unfiltered.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("FilterByObjectKind", GetType(FilterByObjectKindType)),  _
	 System.Xml.Serialization.XmlElementAttribute("StoredObjectId", GetType(StoredObjectIdType))>  _
	Public Property Item() As Object
		Get
			Return Me.itemField
		End Get
		Set
			Me.itemField = value
		End Set
	End Property
	
	Public Property RetrieveDescription() As Boolean
		Get
			Return Me.retrieveDescriptionField
		End Get
		Set
			Me.retrieveDescriptionField = value
		End Set
	End Property
	
	''' <summary>
	''' RetrieveDescription is written only while this is True. Setting RetrieveDescription to False
	''' without this flag sends nothing, which is not the same as sending false.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property RetrieveDescriptionSpecified() As Boolean
		Get
			Return Me.retrieveDescriptionFieldSpecified
		End Get
		Set
			Me.retrieveDescriptionFieldSpecified = value
		End Set
	End Property
	
	Public Property UseBase64() As Boolean
		Get
			Return Me.useBase64Field
		End Get
		Set
			Me.useBase64Field = value
		End Set
	End Property
	
	''' <summary>
	''' Same opt-in rule for UseBase64. Both the value and this flag must be set for the choice to
	''' reach the XML.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property UseBase64Specified() As Boolean
		Get
			Return Me.useBase64FieldSpecified
		End Get
		Set
			Me.useBase64FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' A Long that goes out only when MaxListSizeSpecified is True. For example, setting
	''' MaxListSize = 50 alone sends no limit at all; MaxListSizeSpecified = True must also be set.
	''' </summary>
	Public Property MaxListSize() As Long
		Get
			Return Me.maxListSizeField
		End Get
		Set
			Me.maxListSizeField = value
		End Set
	End Property
	
	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property MaxListSizeSpecified() As Boolean
		Get
			Return Me.maxListSizeFieldSpecified
		End Get
		Set
			Me.maxListSizeFieldSpecified = value
		End Set
	End Property
End Class

''' <summary>
''' Reply to StoredObjectListRequest: a count and the StoredObjectInfo entries for the named store.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectListResult
	
	Private statusField As StatusType
	
	Private submitIdField As String
	
	Private objectStoreField As String
	
	Private numberOfObjectsField As Long
	
	Private numberOfObjectsFieldSpecified As Boolean
	
	Private storedObjectInfoField() As StoredObjectInfoType
	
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
	
	''' <summary>
	''' Check NumberOfObjectsSpecified before trusting this value. When the reply lacked the element
	''' the flag is False, and the 0 read here only means nothing was received.
	''' </summary>
	Public Property NumberOfObjects() As Long
		Get
			Return Me.numberOfObjectsField
		End Get
		Set
			Me.numberOfObjectsField = value
		End Set
	End Property
	
	''' <summary>
	''' Set True by the serializer only when a NumberOfObjects element was present in the reply.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()>  _
	Public Property NumberOfObjectsSpecified() As Boolean
		Get
			Return Me.numberOfObjectsFieldSpecified
		End Get
		Set
			Me.numberOfObjectsFieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Unwrapped list of StoredObjectInfo sibling elements, read back in document order.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("StoredObjectInfo")>  _
	Public Property StoredObjectInfo() As StoredObjectInfoType()
		Get
			Return Me.storedObjectInfoField
		End Get
		Set
			Me.storedObjectInfoField = value
		End Set
	End Property
End Class

''' <summary>
''' Submits document data under a filename and domain for parsing, tagged with a caller MessageId
''' and optional parser extension segments.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class SubmitToParserRequest
	
	Private submitIdField As String
	
	Private messageIdField As String
	
	Private domainField As String
	
	Private filenameField As String
	
	Private documentDataField As DocDataType
	
	Private parserExtensionsField() As SegmentType
	
	Public Property SubmitId() As String
		Get
			Return Me.submitIdField
		End Get
		Set
			Me.submitIdField = value
		End Set
	End Property
	
	Public Property MessageId() As String
		Get
			Return Me.messageIdField
		End Get
		Set
			Me.messageIdField = value
		End Set
	End Property
	
	Public Property Domain() As String
		Get
			Return Me.domainField
		End Get
		Set
			Me.domainField = value
		End Set
	End Property
	
	Public Property Filename() As String
		Get
			Return Me.filenameField
		End Get
		Set
			Me.filenameField = value
		End Set
	End Property
	
	Public Property DocumentData() As DocDataType
		Get
			Return Me.documentDataField
		End Get
		Set
			Me.documentDataField = value
		End Set
	End Property
	
	''' <summary>
	''' XmlArrayItem makes this a wrapped list: one ParserExtensions element containing an
	''' OptionSegment child for each entry. This differs from XmlElement arrays such as ProfileItem,
	''' which have no wrapper.
	''' </summary>
	<System.Xml.Serialization.XmlArrayItemAttribute("OptionSegment", IsNullable:=false)>  _
	Public Property ParserExtensions() As SegmentType()
		Get
			Return Me.parserExtensionsField
		End Get
		Set
			Me.parserExtensionsField = value
		End Set
	End Property
End Class

''' <summary>
''' Reply to SubmitToParserRequest. It returns a MessageId and a JobIdType, the same pair that
''' ResendRequestResend and RescheduleRequestReschedule use to pick a message.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class SubmitToParserResult
	
	Private statusField As StatusType
	
	Private submitIdField As String
	
	Private messageIdField As String
	
	Private jobIdField As JobIdType
	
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
End Class

''' <summary>
''' Requests reports of one of two kinds: a batch of job reports or a removal report.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	''' The runtime type chooses the element: ReportRequestJobReports becomes JobReports and
	''' RemovalReportType becomes RemovalReport. Other types throw when serialized.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute("JobReports", GetType(ReportRequestJobReports)),  _
	 System.Xml.Serialization.XmlElementAttribute("RemovalReport", GetType(RemovalReportType))>  _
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
''' Exists so that several Report elements can sit inside one JobReports element, because
''' ReportRequest.Item holds a single object.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportRequestJobReports
	
	Private reportField() As JobReportType
	
	''' <summary>
	''' Each JobReportType is its own Report element directly inside JobReports, in array order.
	''' </summary>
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
''' Reply to ReportRequest, with one ReportRecStatus element for each entry in the array.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	
	''' <summary>
	''' Unwrapped repeated ReportRecStatus elements. The array may be Nothing when the reply has
	''' none.
	''' </summary>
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
''' The only request here without a SubmitId; its sole content is free-text Notes.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
''' Reply to ServiceStatusRequest: the overall Status, broker details and Notes.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
''' Broker details: cluster and broker names, the broker state as a number and as text, and a
''' wrapped list of queues.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	''' Typed xs:integer in the XML but held as a String, so no .NET integer range limits it. Parse
	''' it before comparing, for example Integer.TryParse, which returns False for text too large
	''' for Integer.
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
	''' Wrapped list: one QueueList element containing a QueueInfo child for each queue, in array
	''' order.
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
''' One queue entry: a name and its message count.
''' </summary>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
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
	''' A count sent as xs:integer text. For example, "120" must be parsed before any arithmetic,
	''' and a missing element leaves the property Nothing.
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
