' Defines the message classes that XmlSerializer writes to and reads from the XML bodies of a web
' service's job operations and list operations. The job operations resume a job, act on review
' items, submit documents and messages, and fetch job summaries. The list operations create,
' delete, enumerate, rename and retrieve stored lists. Each class is a set of private backing
' fields behind public properties, and the serializer walks those properties in declaration order
' to build or fill child elements, so the classes hold data and run no logic. Request classes
' carry a SubmitId plus their inputs, and result classes add a Status. Optional value-typed
' settings are sent only when their matching XmlIgnore'd Specified flag is set.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobResumeRequestResume
    
    ''' <summary>
    ''' Holds the one JobId for a resume request. AnonymousType means the serializer treats this
    ''' class as the inline content of an element rather than a named schema type, so it only
    ''' appears as a child of a property that references it. Serializable adds runtime field
    ''' serialization, which is separate from the XML mapping.
    ''' </summary>
    Private jobIdField As JobIdType
    
    ''' <summary>
    ''' No XmlElement attribute renames this property, so the element takes the property name JobId;
    ''' the serializer calls the getter when writing and the setter when reading.
    ''' </summary>
    Public Property JobId() As JobIdType
        Get
            ' The accessors contain no checks or conversions; because DebuggerStepThrough is on
            ' the class, the debugger steps over them instead of stopping inside.
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobResumeResult
    
    ''' <summary>
    ''' Status, SubmitId and ResumeStatus are written in this declaration order, so moving a
    ''' property changes the element order on the wire and can stop the document matching the
    ''' expected sequence.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' The array field starts as Nothing and is filled only by the serializer or a caller, so code
    ''' reading ResumeStatus should treat Nothing and an empty array the same way.
    ''' </summary>
    Private resumeStatusField() As JobPauseResumeStatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing SubmitId is left out of the output entirely, because reference-typed members
    ''' without IsNullable are skipped when null.
    ''' </summary>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array flattens it: each item becomes its own ResumeStatus element directly
    ''' under the result, with no wrapper. For example, a two-item array yields two sibling
    ''' ResumeStatus elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ResumeStatus")>  _
    Public Property ResumeStatus() As JobPauseResumeStatusType()
        Get
            ' The getter hands back the stored array itself, not a copy, so assigning into an
            ' element of the returned array changes this object's data.
            Return Me.resumeStatusField
        End Get
        Set
            Me.resumeStatusField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobReviewActionRequest
    
    ''' <summary>
    ''' The request pairs a SubmitId with the review items to act on; nothing here checks that
    ''' either is present before sending.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' The review items are sent as repeated JobReviewItem elements in the same order as the array.
    ''' </summary>
    Private jobReviewItemField() As JobReviewItemType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because there is no wrapper element, a Nothing or empty array produces no JobReviewItem
    ''' elements at all, and the request carries only its SubmitId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobReviewItem")>  _
    Public Property JobReviewItem() As JobReviewItemType()
        Get
            Return Me.jobReviewItemField
        End Get
        Set
            Me.jobReviewItemField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobReviewActionResult
    
    ''' <summary>
    ''' The result has the same Status and SubmitId shape as the other results, plus one
    ''' ReviewRecStatus entry per element returned.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' The class keeps no link between these status entries and the request's JobReviewItem array,
    ''' so any matching must use data inside the items themselves.
    ''' </summary>
    Private reviewRecStatusField() As ReviewRecStatusType
    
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
    ''' Each ReviewRecStatus element read from the reply becomes one array entry, in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ReviewRecStatus")>  _
    Public Property ReviewRecStatus() As ReviewRecStatusType()
        Get
            Return Me.reviewRecStatusField
        End Get
        Set
            Me.reviewRecStatusField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSubmitRequest
    
    ''' <summary>
    ''' A job submission carries documents and messages together; DocumentSet and Message use
    ''' different array mappings, shown on their properties.
    ''' </summary>
    Private submitIdField As String
    
    Private documentSetField() As DocumentType
    
    Private messageField() As MessageType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItem makes DocumentSet a wrapper element holding one Document child per array item,
    ''' so two documents give one DocumentSet containing two Document elements. IsNullable false
    ''' means a Nothing entry in the array is skipped instead of written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Document", IsNullable:=false)>  _
    Public Property DocumentSet() As DocumentType()
        Get
            Return Me.documentSetField
        End Get
        Set
            Me.documentSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Message has no wrapper: each MessageType becomes its own Message element beside DocumentSet,
    ''' so several messages can travel in one submission.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Message")>  _
    Public Property Message() As MessageType()
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSubmitResult
    
    ''' <summary>
    ''' The submit result repeats the Status and SubmitId pattern and returns per-message outcomes
    ''' in MessageResult.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' This array is filled in the document order of the MessageResult elements; an entry's
    ''' position is the only ordering the class records.
    ''' </summary>
    Private messageResultField() As MessageResultType
    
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
    ''' The MessageResult entries are flattened into repeated sibling elements with no wrapper,
    ''' matching the way Message is sent in the request.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MessageResult")>  _
    Public Property MessageResult() As MessageResultType()
        Get
            Return Me.messageResultField
        End Get
        Set
            Me.messageResultField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' The options travel as one nested JobSummaryOptions element whose content comes from
    ''' JobSummaryRequestJobSummaryOptions; leaving this Nothing sends no options element.
    ''' </summary>
    Private jobSummaryOptionsField As JobSummaryRequestJobSummaryOptions
    
    Private jobIdField() As JobIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property JobSummaryOptions() As JobSummaryRequestJobSummaryOptions
        Get
            Return Me.jobSummaryOptionsField
        End Get
        Set
            Me.jobSummaryOptionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because the JobId entries are flattened into repeated elements, one request can ask for
    ''' several jobs, for example three JobId elements for three jobs.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobId")>  _
    Public Property JobId() As JobIdType()
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryRequestJobSummaryOptions
    
    Private useBase64Field As Boolean
    
    ''' <summary>
    ''' This is the companion flag for useBase64Field. Because a Boolean cannot be Nothing,
    ''' XmlSerializer writes UseBase64 only when UseBase64Specified is True, and when reading it
    ''' sets the flag True whenever the element is present.
    ''' </summary>
    Private useBase64FieldSpecified As Boolean
    
    Private useBinaryField As Boolean
    
    Private useBinaryFieldSpecified As Boolean
    
    Private includeExtendedJobDataField() As ExtDataFilterTypeExtSegmentFilter
    
    ''' <summary>
    ''' Setting UseBase64 = True alone sends nothing, because UseBase64Specified must also be True.
    ''' A reply without the element leaves both UseBase64 and UseBase64Specified False.
    ''' </summary>
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with UseBase64 by
    ''' the Specified suffix on the same name, so renaming only one of the two silently breaks the
    ''' pairing.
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
    ''' UseBinary follows the same Specified pattern as UseBase64. The two flags are independent,
    ''' and nothing here prevents both from being set True.
    ''' </summary>
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBinarySpecified() As Boolean
        Get
            Return Me.useBinaryFieldSpecified
        End Get
        Set
            Me.useBinaryFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' IncludeExtendedJobData is written as a wrapper element with one ExtSegmentFilter child per
    ''' array item, and Nothing entries are skipped because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ExtSegmentFilter", IsNullable:=false)>  _
    Public Property IncludeExtendedJobData() As ExtDataFilterTypeExtSegmentFilter()
        Get
            Return Me.includeExtendedJobDataField
        End Get
        Set
            Me.includeExtendedJobDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryResult
    
    ''' <summary>
    ''' The summary result returns one JobSummaryData entry per element in the reply, alongside the
    ''' usual Status and SubmitId.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private jobSummaryDataField() As JobSummaryDataType
    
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
    ''' JobSummaryData entries are flattened into repeated sibling elements, so their count follows
    ''' the reply rather than the number of JobId values sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobSummaryData")>  _
    Public Property JobSummaryData() As JobSummaryDataType()
        Get
            Return Me.jobSummaryDataField
        End Get
        Set
            Me.jobSummaryDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListCreateRequest
    
    ''' <summary>
    ''' A list creation names the target list, supplies its contents, and optionally sets a create
    ''' option.
    ''' </summary>
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    Private listContentsField() As DeliveryItemType
    
    ''' <summary>
    ''' CreateOption is a value paired with createOptionFieldSpecified, so its default value is
    ''' never sent unless the caller sets the flag.
    ''' </summary>
    Private createOptionField As CreateOptionType
    
    Private createOptionFieldSpecified As Boolean
    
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
    ''' ListContents is written as one wrapper whose children are named by each item's runtime type,
    ''' so a FaxType item becomes Fax and an SmsType item becomes Sms, across the eleven mappings
    ''' listed. When reading, the child element's name picks the class to create, which lets a mixed
    ''' array round-trip with its types.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false)>  _
    Public Property ListContents() As DeliveryItemType()
        Get
            Return Me.listContentsField
        End Get
        Set
            Me.listContentsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting CreateOption without also setting CreateOptionSpecified = True leaves the element
    ''' out of the request.
    ''' </summary>
    Public Property CreateOption() As CreateOptionType
        Get
            Return Me.createOptionField
        End Get
        Set
            Me.createOptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag from becoming an element; the serializer links it to CreateOption
    ''' by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreateOptionSpecified() As Boolean
        Get
            Return Me.createOptionFieldSpecified
        End Get
        Set
            Me.createOptionFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListCreateResult
    
    ''' <summary>
    ''' The create result has no list contents, only Status, SubmitId and the ListId returned in the
    ''' reply.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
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
    
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListDeleteRequest
    
    ''' <summary>
    ''' A delete request identifies the list only by ListId and carries no options.
    ''' </summary>
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListDeleteResult
    
    ''' <summary>
    ''' The delete result returns the ListId from the reply next to Status, with no other detail
    ''' about the deleted list.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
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
    
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListListsRequest
    
    ''' <summary>
    ''' The list enumeration request has two optional filters, each with its own Specified flag.
    ''' </summary>
    Private submitIdField As String
    
    Private listStoreField As ListStoreType
    
    ''' <summary>
    ''' ListStore is written only when this flag is True. For example, setting OwnershipSpecified =
    ''' True but not ListStoreSpecified writes Ownership and no ListStore, whatever value ListStore
    ''' holds.
    ''' </summary>
    Private listStoreFieldSpecified As Boolean
    
    Private ownershipField As OwnershipLevelType
    
    ''' <summary>
    ''' The Ownership flag is independent of the ListStore flag, so either filter, both, or neither
    ''' can be sent.
    ''' </summary>
    Private ownershipFieldSpecified As Boolean
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ListStore() As ListStoreType
        Get
            Return Me.listStoreField
        End Get
        Set
            Me.listStoreField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListStoreSpecified() As Boolean
        Get
            Return Me.listStoreFieldSpecified
        End Get
        Set
            Me.listStoreFieldSpecified = value
        End Set
    End Property
    
    Public Property Ownership() As OwnershipLevelType
        Get
            Return Me.ownershipField
        End Get
        Set
            Me.ownershipField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OwnershipSpecified() As Boolean
        Get
            Return Me.ownershipFieldSpecified
        End Get
        Set
            Me.ownershipFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListListsResult
    
    ''' <summary>
    ''' The enumeration result holds one ListInfo entry per list described in the reply.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listInfoField() As ListInfoType
    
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
    ''' ListInfo entries are flattened into repeated elements; a reply with no ListInfo elements
    ''' leaves the array unset.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ListInfo")>  _
    Public Property ListInfo() As ListInfoType()
        Get
            Return Me.listInfoField
        End Get
        Set
            Me.listInfoField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRenameRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' The old and new ids are separate ListIdType members, written as OldListId then NewListId in
    ''' declaration order, so swapping the properties swaps their positions in the XML.
    ''' </summary>
    Private oldListIdField As ListIdType
    
    Private newListIdField As ListIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property OldListId() As ListIdType
        Get
            Return Me.oldListIdField
        End Get
        Set
            Me.oldListIdField = value
        End Set
    End Property
    
    Public Property NewListId() As ListIdType
        Get
            Return Me.newListIdField
        End Get
        Set
            Me.newListIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRenameResult
    
    ''' <summary>
    ''' The rename result carries both OldListId and NewListId along with Status, in the same order
    ''' as the request.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private oldListIdField As ListIdType
    
    Private newListIdField As ListIdType
    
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
    
    Public Property OldListId() As ListIdType
        Get
            Return Me.oldListIdField
        End Get
        Set
            Me.oldListIdField = value
        End Set
    End Property
    
    Public Property NewListId() As ListIdType
        Get
            Return Me.newListIdField
        End Get
        Set
            Me.newListIdField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' These Base64 and Binary settings repeat the pattern of JobSummaryRequestJobSummaryOptions
    ''' but are declared directly on this class, so a change to one set must be made in each place.
    ''' </summary>
    Private useBase64Field As Boolean
    
    Private useBase64FieldSpecified As Boolean
    
    Private useBinaryField As Boolean
    
    Private useBinaryFieldSpecified As Boolean
    
    ''' <summary>
    ''' ListId is declared last, so its element follows the options in the written request.
    ''' </summary>
    Private listIdField As ListIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag must be set through UseBase64Specified for this value to reach the XML, as with the
    ''' other optional Boolean settings.
    ''' </summary>
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBase64Specified() As Boolean
        Get
            Return Me.useBase64FieldSpecified
        End Get
        Set
            Me.useBase64FieldSpecified = value
        End Set
    End Property
    
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBinarySpecified() As Boolean
        Get
            Return Me.useBinaryFieldSpecified
        End Get
        Set
            Me.useBinaryFieldSpecified = value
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' Here ListContents is typed only as DeliveryItemGenericType, with a single
    ''' DeliveryItemGeneric item name. Unlike ListCreateRequest's eleven typed mappings, every
    ''' retrieved entry is read into this one generic class.
    ''' </summary>
    Private listContentsField() As DeliveryItemGenericType
    
    ''' <summary>
    ''' History is a single nested element; Nothing after reading means the reply had no History
    ''' element.
    ''' </summary>
    Private historyField As ListRetrieveResultHistory
    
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
    
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each retrieved entry is a DeliveryItemGeneric child inside one ListContents wrapper, and
    ''' Nothing entries are skipped on write.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", IsNullable:=false)>  _
    Public Property ListContents() As DeliveryItemGenericType()
        Get
            Return Me.listContentsField
        End Get
        Set
            Me.listContentsField = value
        End Set
    End Property
    
    Public Property History() As ListRetrieveResultHistory
        Get
            Return Me.historyField
        End Get
        Set
            Me.historyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveResultHistory
    
    Private createdField As Date
    
    ''' <summary>
    ''' Because Date cannot be Nothing, Created holds Date's default value when the element is
    ''' absent. Check CreatedSpecified before using Created.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    ''' <summary>
    ''' Template, Sort, CopiedFrom and CreatedFrom are plain strings; each stays Nothing when its
    ''' element is missing from the reply.
    ''' </summary>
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
    ''' Each Action element becomes one HistoryType entry, in document order, with no wrapper
    ''' element.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveTableRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' CharacterSet is a string, so it needs no Specified flag: leaving it Nothing already keeps it
    ''' out of the request.
    ''' </summary>
    Private characterSetField As String
    
    ''' <summary>
    ''' This table request offers only UseBinary, with its Specified flag, and has no Base64 option,
    ''' unlike ListRetrieveRequest.
    ''' </summary>
    Private useBinaryField As Boolean
    
    Private useBinaryFieldSpecified As Boolean
    
    ''' <summary>
    ''' ListId comes after the options, keeping the same trailing position it has in the other
    ''' retrieve requests.
    ''' </summary>
    Private listIdField As ListIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property CharacterSet() As String
        Get
            Return Me.characterSetField
        End Get
        Set
            Me.characterSetField = value
        End Set
    End Property
    
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBinarySpecified() As Boolean
        Get
            Return Me.useBinaryFieldSpecified
        End Get
        Set
            Me.useBinaryFieldSpecified = value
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
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveTableResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' Table is a single TableType element rather than an array, so the contents come back as one
    ''' table.
    ''' </summary>
    Private tableField As TableType
    
    ''' <summary>
    ''' This history uses its own class rather than ListRetrieveResultHistory.
    ''' </summary>
    Private historyField As ListRetrieveTableResultHistory
    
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
    
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
    
    Public Property Table() As TableType
        Get
            Return Me.tableField
        End Get
        Set
            Me.tableField = value
        End Set
    End Property
    
    Public Property History() As ListRetrieveTableResultHistory
        Get
            Return Me.historyField
        End Get
        Set
            Me.historyField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveTableResultHistory
    
    ''' <summary>
    ''' The members match ListRetrieveResultHistory one for one, but the two are distinct classes
    ''' and cannot be assigned to each other; copying between them must go field by field.
    ''' </summary>
    Private createdField As Date
    
    ''' <summary>
    ''' As in the other history class, read Created only when this flag is True, since an absent
    ''' element leaves Date's default value in place.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    Private templateField As String
    
    Private sortField As String
    
    Private copiedFromField As String
    
    Private createdFromField As String
    
    ''' <summary>
    ''' Action entries are read from repeated Action elements in document order.
    ''' </summary>
    Private actionField() As HistoryType
    
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = value
        End Set
    End Property
    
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveTypedRequest
    
    ''' <summary>
    ''' The typed retrieve request declares the same fields in the same order as
    ''' ListRetrieveRequest, but it is a separate class, so one cannot be passed where the other is
    ''' expected.
    ''' </summary>
    Private submitIdField As String
    
    Private useBase64Field As Boolean
    
    ''' <summary>
    ''' The Base64 and Binary flags behave as elsewhere: the matching value is written only when its
    ''' Specified flag is True.
    ''' </summary>
    Private useBase64FieldSpecified As Boolean
    
    Private useBinaryField As Boolean
    
    Private useBinaryFieldSpecified As Boolean
    
    Private listIdField As ListIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBase64Specified() As Boolean
        Get
            Return Me.useBase64FieldSpecified
        End Get
        Set
            Me.useBase64FieldSpecified = value
        End Set
    End Property
    
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBinarySpecified() As Boolean
        Get
            Return Me.useBinaryFieldSpecified
        End Get
        Set
            Me.useBinaryFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' ListId is serialized after the two options, so reordering these properties changes where it
    ''' appears in the request.
    ''' </summary>
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
End Class
