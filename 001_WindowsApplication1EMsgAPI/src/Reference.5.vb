' Holds the data classes that XmlSerializer maps to and from the XML of a SOAP web service: a
' listed job record, the filter for a job-list query, time windows, job events, a destination and
' a state value. Each class keeps values in private backing fields behind public properties, and
' no accessor does anything but read or write its field. The attributes on each property decide
' the XML shape: child element, repeated element, wrapped array, XML attribute or text body. An
' optional Date, Boolean, Integer or enum member has a partner Boolean ending in Specified, and
' XmlSerializer consults that partner to decide whether the value exists, so callers must set
' both. JobListRequestFilterType nests a JobDateTimeWindowType, which holds a DateTimeSpanType or
' a minute count, and EventsType groups the arrival, removal and pull event classes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Holds one job record in the service's XML namespace. Each property maps to a child element of
''' the same name unless an attribute renames it. A reference-typed member left as Nothing is not
''' written. A Date, Boolean, Integer or enum member cannot be Nothing, so it is written only when
''' its Specified partner is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListItemType
    
    Private jobIdField As JobIdType
    
    Private recStatusField As RecStatusType
    
    Private userIdField As String
    
    Private entryTimeField As Date
    
    ''' <summary>
    ''' Companion of entryTimeField. It is False in a new object, and while it stays False the
    ''' EntryTime element is absent.
    ''' </summary>
    Private entryTimeFieldSpecified As Boolean
    
    Private scheduledTimeField As Date
    
    Private scheduledTimeFieldSpecified As Boolean
    
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private completionTimeField As Date
    
    Private completionTimeFieldSpecified As Boolean
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
   
    Private jobStateField() As String
    
    Private deliveryPriorityField As String
    
    Private listsUsedField() As ListIdType
    
    Private destinationCountField As String
    
    Private postedTimeField As Date
    
    Private postedTimeFieldSpecified As Boolean
    
    Private expirationTimeField As Date
    
    Private expirationTimeFieldSpecified As Boolean
    
    Private serviceTypeField As String
    
    Private fax2MailServiceField As String
    
    Private jobGroupStatusField As JobGroupStatusTypeType
    
    Private jobGroupStatusFieldSpecified As Boolean
    
    Private previewField As Boolean
    
    Private previewFieldSpecified As Boolean
    
    Private previewResultField As String
    
    Private complianceResultField As String
    
    Private jobFlagsField As String
    
    Private jobFlags2Field As String
    
    Private jobWasPausedField As Boolean
    
    Private jobWasPausedFieldSpecified As Boolean
    
    Private faxCoverSheetField As Boolean
    
    Private faxCoverSheetFieldSpecified As Boolean
    
    Private attField As EncodableStringType
    
    Private faxToField As EncodableStringType
    
    Private subjectField As EncodableStringType
    
    Private emailFromField As EncodableStringType
    
    Private filenameField As EncodableStringType
    
    Private faxModeField As FaxModeType
    
    Private faxModeFieldSpecified As Boolean
    
    Private classField As String
    
    Private groupNameField As String
    
    Private characterSetField As String
    
    Private transferNumField() As TransferNumType
    
    Private pacedField As Boolean
    
    Private pacedFieldSpecified As Boolean
    
    Private deliveryPacesField As String
    
    Private faxInFaxIDField As String
    
    Private faxInDNISField As String
    
    Private faxInConnectTimeField As Integer
    
    Private faxInConnectTimeFieldSpecified As Boolean
    
    Private faxInPageCountField As Integer
    
    Private faxInPageCountFieldSpecified As Boolean
    
    Private areaCodeRecipOmittedField As String
    
    Private retryAlgorithmField As String
    
    Private recipientLocaleStartTimeField As Date
    
    Private recipientLocaleStartTimeFieldSpecified As Boolean
    
    Private extendedJobDataField() As ExtDataTypeExtSegment
    
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = Value
        End Set
    End Property
    
    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set
            Me.recStatusField = Value
        End Set
    End Property
    
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = Value
        End Set
    End Property
    
    Public Property EntryTime() As Date
        Get
            Return Me.entryTimeField
        End Get
        Set
            Me.entryTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer writes EntryTime only when the flag
    ''' is True and sets the flag to True when it reads an EntryTime element. For example, assigning
    ''' EntryTime alone leaves this False, so the date is silently dropped from the output. When the
    ''' flag is False after a read, EntryTime holds the Date default, midnight on 1 January of year
    ''' 1, not a real time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EntryTimeSpecified() As Boolean
        Get
            Return Me.entryTimeFieldSpecified
        End Get
        Set
            Me.entryTimeFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Behaves like EntryTime. The value travels only together with ScheduledTimeSpecified, so set
    ''' both when sending a scheduled time.
    ''' </summary>
    Public Property ScheduledTime() As Date
        Get
            Return Me.scheduledTimeField
        End Get
        Set
            Me.scheduledTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Tells an absent ScheduledTime apart from Date's default value. After deserialization, check
    ''' this flag before using ScheduledTime.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ScheduledTimeSpecified() As Boolean
        Get
            Return Me.scheduledTimeFieldSpecified
        End Get
        Set
            Me.scheduledTimeFieldSpecified = Value
        End Set
    End Property
    
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for StartTime: it is False until the element is read or the caller sets it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = Value
        End Set
    End Property
    
    Public Property CompletionTime() As Date
        Get
            Return Me.completionTimeField
        End Get
        Set
            Me.completionTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for CompletionTime. If it is False after a read, the XML had no CompletionTime
    ''' element, and CompletionTime holds only the Date default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CompletionTimeSpecified() As Boolean
        Get
            Return Me.completionTimeFieldSpecified
        End Get
        Set
            Me.completionTimeFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as EncodableStringType rather than String, so the element carries whatever structure
    ''' that type defines. A Nothing value omits the element.
    ''' </summary>
    Public Property BillingCode() As EncodableStringType
        Get
            Return Me.billingCodeField
        End Get
        Set
            Me.billingCodeField = Value
        End Set
    End Property
    
    Public Property CustomerReference() As EncodableStringType
        Get
            Return Me.customerReferenceField
        End Get
        Set
            Me.customerReferenceField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array writes each entry as a sibling JobState element with no wrapper. For
    ''' example, an array of two strings writes two JobState elements in a row. Nothing or an empty
    ''' array writes none, and reading collects every JobState element back into the array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobState")>  _
    Public Property JobState() As String()
        Get
            Return Me.jobStateField
        End Get
        Set
            Me.jobStateField = Value
        End Set
    End Property
    
    Public Property DeliveryPriority() As String
        Get
            Return Me.deliveryPriorityField
        End Get
        Set
            Me.deliveryPriorityField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' With no XmlElement, the array is wrapped: a ListsUsed element contains one ListId child per
    ''' entry. IsNullable False means a Nothing entry is not written as a nil item. Nothing omits
    ''' the wrapper, and an empty array writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ListId", IsNullable:=false)>  _
    Public Property ListsUsed() As ListIdType()
        Get
            Return Me.listsUsedField
        End Get
        Set
            Me.listsUsedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The schema's integer type is unbounded, so the count is kept as a String and is not limited
    ''' to the range of Long. Callers must parse it themselves before doing arithmetic.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property DestinationCount() As String
        Get
            Return Me.destinationCountField
        End Get
        Set
            Me.destinationCountField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Has no meaning on the wire unless PostedTimeSpecified is True.
    ''' </summary>
    Public Property PostedTime() As Date
        Get
            Return Me.postedTimeField
        End Get
        Set
            Me.postedTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Specified pattern: True only when PostedTime is to be written, or after a PostedTime
    ''' element was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PostedTimeSpecified() As Boolean
        Get
            Return Me.postedTimeFieldSpecified
        End Get
        Set
            Me.postedTimeFieldSpecified = Value
        End Set
    End Property
    
    Public Property ExpirationTime() As Date
        Get
            Return Me.expirationTimeField
        End Get
        Set
            Me.expirationTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for ExpirationTime. A False value after a read means no expiration element came
    ''' back.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationTimeSpecified() As Boolean
        Get
            Return Me.expirationTimeFieldSpecified
        End Get
        Set
            Me.expirationTimeFieldSpecified = Value
        End Set
    End Property
    
    Public Property ServiceType() As String
        Get
            Return Me.serviceTypeField
        End Get
        Set
            Me.serviceTypeField = Value
        End Set
    End Property
    
    Public Property Fax2MailService() As String
        Get
            Return Me.fax2MailServiceField
        End Get
        Set
            Me.fax2MailServiceField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' An enum member, so it can never be Nothing. JobGroupStatusSpecified alone decides whether it
    ''' appears.
    ''' </summary>
    Public Property JobGroupStatus() As JobGroupStatusTypeType
        Get
            Return Me.jobGroupStatusField
        End Get
        Set
            Me.jobGroupStatusField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving this False keeps JobGroupStatus out of the XML even if it was assigned, because the
    ''' enum's zero value cannot be told apart from an assigned one.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobGroupStatusSpecified() As Boolean
        Get
            Return Me.jobGroupStatusFieldSpecified
        End Get
        Set
            Me.jobGroupStatusFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Only meaningful together with PreviewSpecified, since False is also the value of an unset
    ''' field.
    ''' </summary>
    Public Property Preview() As Boolean
        Get
            Return Me.previewField
        End Get
        Set
            Me.previewField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Lets the XML tell "not set" apart from False. With this False, Preview is omitted whatever
    ''' its value. With it True, Preview is written as True or False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreviewSpecified() As Boolean
        Get
            Return Me.previewFieldSpecified
        End Get
        Set
            Me.previewFieldSpecified = Value
        End Set
    End Property
    
    Public Property PreviewResult() As String
        Get
            Return Me.previewResultField
        End Get
        Set
            Me.previewResultField = Value
        End Set
    End Property
    
    Public Property ComplianceResult() As String
        Get
            Return Me.complianceResultField
        End Get
        Set
            Me.complianceResultField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Another unbounded-integer element stored as text. The field does not interpret its value,
    ''' and any parsing must be done by the caller.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags() As String
        Get
            Return Me.jobFlagsField
        End Get
        Set
            Me.jobFlagsField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same String-for-integer mapping as JobFlags, with its own element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags2() As String
        Get
            Return Me.jobFlags2Field
        End Get
        Set
            Me.jobFlags2Field = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with JobWasPausedSpecified. Read the two together, because False here may only mean
    ''' the element was absent.
    ''' </summary>
    Public Property JobWasPaused() As Boolean
        Get
            Return Me.jobWasPausedField
        End Get
        Set
            Me.jobWasPausedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern: False means the JobWasPaused element was not present or should not be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobWasPausedSpecified() As Boolean
        Get
            Return Me.jobWasPausedFieldSpecified
        End Get
        Set
            Me.jobWasPausedFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with FaxCoverSheetSpecified, with the same rules as Preview.
    ''' </summary>
    Public Property FaxCoverSheet() As Boolean
        Get
            Return Me.faxCoverSheetField
        End Get
        Set
            Me.faxCoverSheetField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Only when this is True does FaxCoverSheet reach the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxCoverSheetSpecified() As Boolean
        Get
            Return Me.faxCoverSheetFieldSpecified
        End Get
        Set
            Me.faxCoverSheetFieldSpecified = Value
        End Set
    End Property
    
    Public Property Att() As EncodableStringType
        Get
            Return Me.attField
        End Get
        Set
            Me.attField = Value
        End Set
    End Property
    
    Public Property FaxTo() As EncodableStringType
        Get
            Return Me.faxToField
        End Get
        Set
            Me.faxToField = Value
        End Set
    End Property
    
    Public Property Subject() As EncodableStringType
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = Value
        End Set
    End Property
    
    Public Property EmailFrom() As EncodableStringType
        Get
            Return Me.emailFromField
        End Get
        Set
            Me.emailFromField = Value
        End Set
    End Property
    
    Public Property Filename() As EncodableStringType
        Get
            Return Me.filenameField
        End Get
        Set
            Me.filenameField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' An enum value with a Specified partner. An unset FaxMode and FaxMode's zero value look the
    ''' same unless FaxModeSpecified is checked.
    ''' </summary>
    Public Property FaxMode() As FaxModeType
        Get
            Return Me.faxModeField
        End Get
        Set
            Me.faxModeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern: the serializer ignores FaxMode while this is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxModeSpecified() As Boolean
        Get
            Return Me.faxModeFieldSpecified
        End Get
        Set
            Me.faxModeFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the Visual Basic keyword Class. The serializer uses the property name as
    ''' written, so the element is named Class.
    ''' </summary>
    Public Property [Class]() As String
        Get
            Return Me.classField
        End Get
        Set
            Me.classField = Value
        End Set
    End Property
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = Value
        End Set
    End Property
    
    Public Property CharacterSet() As String
        Get
            Return Me.characterSetField
        End Get
        Set
            Me.characterSetField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated TransferNum elements written flat, without a wrapper, as with JobState. Nothing
    ''' writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TransferNum")>  _
    Public Property TransferNum() As TransferNumType()
        Get
            Return Me.transferNumField
        End Get
        Set
            Me.transferNumField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with PacedSpecified, like the other optional Boolean members.
    ''' </summary>
    Public Property Paced() As Boolean
        Get
            Return Me.pacedField
        End Get
        Set
            Me.pacedField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern: Paced is omitted while this is False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PacedSpecified() As Boolean
        Get
            Return Me.pacedFieldSpecified
        End Get
        Set
            Me.pacedFieldSpecified = Value
        End Set
    End Property
    
    Public Property DeliveryPaces() As String
        Get
            Return Me.deliveryPacesField
        End Get
        Set
            Me.deliveryPacesField = Value
        End Set
    End Property
    
    Public Property FaxInFaxID() As String
        Get
            Return Me.faxInFaxIDField
        End Get
        Set
            Me.faxInFaxIDField = Value
        End Set
    End Property
    
    Public Property FaxInDNIS() As String
        Get
            Return Me.faxInDNISField
        End Get
        Set
            Me.faxInDNISField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer with a Specified partner, so 0 can be sent as a real value only when
    ''' FaxInConnectTimeSpecified is True.
    ''' </summary>
    Public Property FaxInConnectTime() As Integer
        Get
            Return Me.faxInConnectTimeField
        End Get
        Set
            Me.faxInConnectTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' False means no connect time was present. In that case FaxInConnectTime reads as 0, which is
    ''' not a measured time.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxInConnectTimeSpecified() As Boolean
        Get
            Return Me.faxInConnectTimeFieldSpecified
        End Get
        Set
            Me.faxInConnectTimeFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Like FaxInConnectTime: 0 is a real page count only when FaxInPageCountSpecified is True.
    ''' </summary>
    Public Property FaxInPageCount() As Integer
        Get
            Return Me.faxInPageCountField
        End Get
        Set
            Me.faxInPageCountField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern: check it before trusting FaxInPageCount.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxInPageCountSpecified() As Boolean
        Get
            Return Me.faxInPageCountFieldSpecified
        End Get
        Set
            Me.faxInPageCountFieldSpecified = Value
        End Set
    End Property
    
    Public Property AreaCodeRecipOmitted() As String
        Get
            Return Me.areaCodeRecipOmittedField
        End Get
        Set
            Me.areaCodeRecipOmittedField = Value
        End Set
    End Property
    
    Public Property RetryAlgorithm() As String
        Get
            Return Me.retryAlgorithmField
        End Get
        Set
            Me.retryAlgorithmField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with RecipientLocaleStartTimeSpecified. The Date value carries no time zone of its
    ''' own in this class.
    ''' </summary>
    Public Property RecipientLocaleStartTime() As Date
        Get
            Return Me.recipientLocaleStartTimeField
        End Get
        Set
            Me.recipientLocaleStartTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as EntryTimeSpecified: this must be set True for the value to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecipientLocaleStartTimeSpecified() As Boolean
        Get
            Return Me.recipientLocaleStartTimeFieldSpecified
        End Get
        Set
            Me.recipientLocaleStartTimeFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped array: an ExtendedJobData element contains ExtSegment children, and a Nothing entry
    ''' is not written as a nil item. Nothing omits the wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ExtSegment", IsNullable:=false)>  _
    Public Property ExtendedJobData() As ExtDataTypeExtSegment()
        Get
            Return Me.extendedJobDataField
        End Get
        Set
            Me.extendedJobDataField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds a time range as two instants. StartDateTime has no Specified partner, so it is always
''' written, as the Date default if never assigned. EndDateTime is optional through
''' EndDateTimeSpecified.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DateTimeSpanType
    
    Private startDateTimeField As Date
    
    Private endDateTimeField As Date
    
    Private endDateTimeFieldSpecified As Boolean
    
    Public Property StartDateTime() As Date
        Get
            Return Me.startDateTimeField
        End Get
        Set
            Me.startDateTimeField = Value
        End Set
    End Property
    
    Public Property EndDateTime() As Date
        Get
            Return Me.endDateTimeField
        End Get
        Set
            Me.endDateTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' When this is False, only StartDateTime is written and the span has no end element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateTimeSpecified() As Boolean
        Get
            Return Me.endDateTimeFieldSpecified
        End Get
        Set
            Me.endDateTimeFieldSpecified = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds a time window as exactly one element, either an explicit Interval or a Minutes count. The
''' single Item property holds whichever of the two is present.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobDateTimeWindowType
    
    Private itemField As Object
    
    ''' <summary>
    ''' The two XmlElement attributes tie the element name to Item's runtime type: a
    ''' DateTimeSpanType is written as Interval and a String as Minutes, which must be integer text.
    ''' Assigning any other type makes serialization throw. Nothing writes neither element. After a
    ''' read, test Item with TypeOf to learn which form arrived.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Interval", GetType(DateTimeSpanType)),  _
     System.Xml.Serialization.XmlElementAttribute("Minutes", GetType(String), DataType:="integer")>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds the criteria of a job-list request: domain, starting job ids, a count limit, a
''' group-children switch, billing and reference values, job states, and one time window. Members
''' left as Nothing, or with False Specified flags, are not sent.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082")>  _
Public Class JobListRequestFilterType
    
    Private domainField As String
    
    ''' <summary>
    ''' A flat repeated StartJobId element, one per entry. Nothing or an empty array sends none.
    ''' </summary>
    Private startJobIdField() As JobIdType
    
    Private numToRetrieveField As UInteger
    
    Private numToRetrieveFieldSpecified As Boolean
    
    Private excludeGroupChildrenField As Boolean
    
    Private excludeGroupChildrenFieldSpecified As Boolean
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
    
    Private jobStateField() As String
    
    Private itemField As JobDateTimeWindowType
    
    Private itemElementNameField As ItemChoiceType
    
    Public Property Domain() As String
        Get
            Return Me.domainField
        End Get
        Set
            Me.domainField = Value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("StartJobId")>  _
    Public Property StartJobId() As JobIdType()
        Get
            Return Me.startJobIdField
        End Get
        Set
            Me.startJobIdField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Unsigned, so it cannot be negative. Its value reaches the XML only when
    ''' NumToRetrieveSpecified is True; for example, 50 without the flag sends no limit at all.
    ''' </summary>
    Public Property NumToRetrieve() As UInteger
        Get
            Return Me.numToRetrieveField
        End Get
        Set
            Me.numToRetrieveField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Specified pattern: True is required to send NumToRetrieve, including a deliberate 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumToRetrieveSpecified() As Boolean
        Get
            Return Me.numToRetrieveFieldSpecified
        End Get
        Set
            Me.numToRetrieveFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional Boolean: without ExcludeGroupChildrenSpecified, neither True nor False is sent.
    ''' </summary>
    Public Property ExcludeGroupChildren() As Boolean
        Get
            Return Me.excludeGroupChildrenField
        End Get
        Set
            Me.excludeGroupChildrenField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as the other Specified flags.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExcludeGroupChildrenSpecified() As Boolean
        Get
            Return Me.excludeGroupChildrenFieldSpecified
        End Get
        Set
            Me.excludeGroupChildrenFieldSpecified = Value
        End Set
    End Property
    
    Public Property BillingCode() As EncodableStringType
        Get
            Return Me.billingCodeField
        End Get
        Set
            Me.billingCodeField = Value
        End Set
    End Property
    
    Public Property CustomerReference() As EncodableStringType
        Get
            Return Me.customerReferenceField
        End Get
        Set
            Me.customerReferenceField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat repeated JobState elements, as in JobListItemType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobState")>  _
    Public Property JobState() As String()
        Get
            Return Me.jobStateField
        End Get
        Set
            Me.jobStateField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' All four element names map to the same JobDateTimeWindowType, so the runtime type cannot
    ''' choose the name. XmlChoiceIdentifier makes the serializer take the name from ItemElementName
    ''' instead. Before sending, set ItemElementName to the member for the wanted window, for
    ''' example JobStartWindow. After a read, ItemElementName reports which of the four elements
    ''' arrived.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobEntryWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobActiveWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobCompleteWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobStartWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As JobDateTimeWindowType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Never written as its own element; it only names Item's element. As an enum it starts at its
    ''' zero value, so an Item sent without setting this goes out under whatever name that value
    ''' maps to.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType
        Get
            Return Me.itemElementNameField
        End Get
        Set
            Me.itemElementNameField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds one pull event: a PullTime child element and an attachmentNum attribute on the same
''' element.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082")>  _
Public Class PullEventType
    
    Private pullTimeField As Date
    
    Private attachmentNumField As Integer
    
    Public Property PullTime() As Date
        Get
            Return Me.pullTimeField
        End Get
        Set
            Me.pullTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute writes this as an attribute of the PullEvent element rather than a child. With
    ''' no Specified partner it is always written, as 0 if never assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property attachmentNum() As Integer
        Get
            Return Me.attachmentNumField
        End Get
        Set
            Me.attachmentNumField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds a removal event as a time and a free-text reason. RemovalTime is always written, and
''' Reason only when it is not Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082")>  _
Public Class RemovalEventType
    
    Private removalTimeField As Date
    
    Private reasonField As String
    
    Public Property RemovalTime() As Date
        Get
            Return Me.removalTimeField
        End Get
        Set
            Me.removalTimeField = Value
        End Set
    End Property
    
    Public Property Reason() As String
        Get
            Return Me.reasonField
        End Get
        Set
            Me.reasonField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds an arrival event. Unlike JobListItemType, its Subject is a plain String, so no
''' EncodableStringType wrapping applies here.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082")>  _
Public Class ArrivalEventType
    
    Private arrivalTimeField As Date
    
    Private classField As String
    
    Private subjectField As String
    
    Private detailField As String
    
    Public Property ArrivalTime() As Date
        Get
            Return Me.arrivalTimeField
        End Get
        Set
            Me.arrivalTimeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' The bracketed keyword is written as an element named Class, as in JobListItemType.
    ''' </summary>
    Public Property [Class]() As String
        Get
            Return Me.classField
        End Get
        Set
            Me.classField = Value
        End Set
    End Property
    
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = Value
        End Set
    End Property
    
    Public Property Detail() As String
        Get
            Return Me.detailField
        End Get
        Set
            Me.detailField = Value
        End Set
    End Property
End Class

''' <summary>
''' Groups the events of one item: ArrivalEvent and PullEvent repeat as flat sibling elements, and
''' RemovalEvent holds at most one element.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class EventsType
    
    Private arrivalEventField() As ArrivalEventType
    
    Private removalEventField As RemovalEventType
    
    Private pullEventField() As PullEventType
    
    ''' <summary>
    ''' Each array entry becomes its own ArrivalEvent element with no wrapper, and reading gathers
    ''' them back in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ArrivalEvent")>  _
    Public Property ArrivalEvent() As ArrivalEventType()
        Get
            Return Me.arrivalEventField
        End Get
        Set
            Me.arrivalEventField = Value
        End Set
    End Property
    
    Public Property RemovalEvent() As RemovalEventType
        Get
            Return Me.removalEventField
        End Get
        Set
            Me.removalEventField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat repeated PullEvent elements, as with ArrivalEvent. Nothing means no pull events were
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PullEvent")>  _
    Public Property PullEvent() As PullEventType()
        Get
            Return Me.pullEventField
        End Get
        Set
            Me.pullEventField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds a destination written as one element: an optional type attribute and the destination
''' string as the element's text.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class LocalizedDestinationType
    
    Private typeField As AddressType
    
    Private typeFieldSpecified As Boolean
    
    Private valueField As String
    
    ''' <summary>
    ''' Written as an XML attribute named type. As an enum it needs typeSpecified to appear at all.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As AddressType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' When this is False, the element carries only its text, with no type attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property typeSpecified() As Boolean
        Get
            Return Me.typeFieldSpecified
        End Get
        Set
            Me.typeFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes this string the element's body instead of a child element. Inside the setter,
    ''' Value is the implicit setter parameter, which shadows the property, so the assignment stores
    ''' the argument without calling the property again.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = Value
        End Set
    End Property
End Class

''' <summary>
''' Holds a state value: a required code attribute, an optional gammacode attribute, and a
''' StateStringType written as the element's text.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082")>  _
Public Class StateType
    
    Private codeField As Integer
    
    Private gammacodeField As Integer
    
    Private gammacodeFieldSpecified As Boolean
    
    Private valueField As StateStringType
    
    ''' <summary>
    ''' Always written as an attribute because it has no Specified partner; an unassigned code goes
    ''' out as 0.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As Integer
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute only when gammacodeSpecified is True, so 0 here is real only with
    ''' that flag set.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property gammacode() As Integer
        Get
            Return Me.gammacodeField
        End Get
        Set
            Me.gammacodeField = Value
        End Set
    End Property
    
    ''' <summary>
    ''' False after a read means the XML had no gammacode attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property gammacodeSpecified() As Boolean
        Get
            Return Me.gammacodeFieldSpecified
        End Get
        Set
            Me.gammacodeFieldSpecified = Value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText puts this value in the element body. As in LocalizedDestinationType, the setter's
    ''' Value is the implicit parameter, not this property.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As StateStringType
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = Value
        End Set
    End Property
End Class
