' Defines the XML data classes that carry job summaries, status and errors, attachment details,
' preview data, message results and pull-file options to and from a web service, all in one XML
' namespace. Each class is a plain set of fields behind get/set properties, and all behaviour
' comes from the attributes that XmlSerializer reads. These attributes decide whether a member
' becomes an element, an attribute or text, how arrays are wrapped, and when optional values are
' left out. The classes nest: JobSummaryDataType and MessageResultType hold StatusType, and
' JobSummaryDataType holds JobState and AttachmentInfo arrays.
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryDataType
    
    ''' <summary>
    ''' Summary of one job, with its status, timing, addressing, fax and attachment details. Each
    ''' value-type member that the XML may leave out has a Boolean partner ending in FieldSpecified.
    ''' Reference-type members need no partner, because Nothing already means absent. Because the
    ''' class is Partial, other declarations of JobSummaryDataType can add members that these
    ''' attributes do not cover.
    ''' </summary>
    Private jobIdField As JobIdType
    
    Private statusField As StatusType
    
    Private userIdField As String
    
    ''' <summary>
    ''' Date cannot hold Nothing, so an unset entry time reads as Date's default value. Use
    ''' entryTimeFieldSpecified, not this value, to tell whether the element was present.
    ''' </summary>
    Private entryTimeField As Date
    
    Private entryTimeFieldSpecified As Boolean
    
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private completionTimeField As Date
    
    Private completionTimeFieldSpecified As Boolean
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
    
    Private deliveryPriorityField As String
    
    ''' <summary>
    ''' Written as one ListsUsed element that wraps a ListId child for each array entry; see the
    ''' ListsUsed property.
    ''' </summary>
    Private listsUsedField() As ListIdType
    
    ''' <summary>
    ''' Held as String rather than a numeric type because the property maps it to the schema's
    ''' integer type; see DestinationCount.
    ''' </summary>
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
    
    ''' <summary>
    ''' Integer, like Date, has a default of 0 that cannot be told apart from "not sent" without
    ''' faxInConnectTimeFieldSpecified.
    ''' </summary>
    Private faxInConnectTimeField As Integer
    
    Private faxInConnectTimeFieldSpecified As Boolean
    
    Private faxInPageCountField As Integer
    
    Private faxInPageCountFieldSpecified As Boolean
    
    Private areaCodeRecipOmittedField As String
    
    Private retryAlgorithmField As String
    
    Private recipientLocaleStartTimeField As Date
    
    Private recipientLocaleStartTimeFieldSpecified As Boolean
    
    Private extendedJobDataField() As ExtDataTypeExtSegment
    
    Private jobStateField() As JobSummaryDataTypeJobState
    
    Private attachmentInfoField() As AttachmentInfoType
    
    ''' <summary>
    ''' The initial False matches the DefaultValue(false) on the jobGroup property, so a new object
    ''' writes no jobGroup attribute until it is set to True.
    ''' </summary>
    Private jobGroupField As Boolean = false
    
    ''' <summary>
    ''' Reference-typed element: a Nothing value is left out of the written XML, so no Specified
    ''' partner is needed.
    ''' </summary>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    Public Property EntryTime() As Date
        Get
            Return Me.entryTimeField
        End Get
        Set
            Me.entryTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes EntryTime only while this is True, and sets it to True when it reads an
    ''' EntryTime element. XmlIgnore keeps the flag itself out of the XML. Example: set EntryTime to
    ''' a date but leave this False, and no EntryTime element is sent. Every other XmlIgnore'd
    ''' ...Specified property in these classes works the same way for its partner.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EntryTimeSpecified() As Boolean
        Get
            Return Me.entryTimeFieldSpecified
        End Get
        Set
            Me.entryTimeFieldSpecified = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property CompletionTime() As Date
        Get
            Return Me.completionTimeField
        End Get
        Set
            Me.completionTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike StatusType.CompletionTime, which has no flag and is always written, this completion
    ''' time can be left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CompletionTimeSpecified() As Boolean
        Get
            Return Me.completionTimeFieldSpecified
        End Get
        Set
            Me.completionTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property BillingCode() As EncodableStringType
        Get
            Return Me.billingCodeField
        End Get
        Set
            Me.billingCodeField = value
        End Set
    End Property
    
    Public Property CustomerReference() As EncodableStringType
        Get
            Return Me.customerReferenceField
        End Get
        Set
            Me.customerReferenceField = value
        End Set
    End Property
    
    Public Property DeliveryPriority() As String
        Get
            Return Me.deliveryPriorityField
        End Get
        Set
            Me.deliveryPriorityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a ListsUsed wrapper with one ListId child per entry. IsNullable:=false means
    ''' Nothing entries get no xsi:nil placeholder, and a Nothing array writes no wrapper at all.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ListId", IsNullable:=false)>  _
    Public Property ListsUsed() As ListIdType()
        Get
            Return Me.listsUsedField
        End Get
        Set
            Me.listsUsedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "integer" maps the element to the unbounded xs:integer type, so the value is kept
    ''' as text. Example: "1500" is written as
    ''' &lt;DestinationCount&gt;1500&lt;/DestinationCount&gt;. Callers must parse it themselves, and
    ''' a value too large for Long still round-trips unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property DestinationCount() As String
        Get
            Return Me.destinationCountField
        End Get
        Set
            Me.destinationCountField = value
        End Set
    End Property
    
    Public Property PostedTime() As Date
        Get
            Return Me.postedTimeField
        End Get
        Set
            Me.postedTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PostedTimeSpecified() As Boolean
        Get
            Return Me.postedTimeFieldSpecified
        End Get
        Set
            Me.postedTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property ExpirationTime() As Date
        Get
            Return Me.expirationTimeField
        End Get
        Set
            Me.expirationTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationTimeSpecified() As Boolean
        Get
            Return Me.expirationTimeFieldSpecified
        End Get
        Set
            Me.expirationTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property ServiceType() As String
        Get
            Return Me.serviceTypeField
        End Get
        Set
            Me.serviceTypeField = value
        End Set
    End Property
    
    Public Property Fax2MailService() As String
        Get
            Return Me.fax2MailServiceField
        End Get
        Set
            Me.fax2MailServiceField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Enum-typed, so an unset value is the enum's default and is only sent when
    ''' JobGroupStatusSpecified is True.
    ''' </summary>
    Public Property JobGroupStatus() As JobGroupStatusTypeType
        Get
            Return Me.jobGroupStatusField
        End Get
        Set
            Me.jobGroupStatusField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobGroupStatusSpecified() As Boolean
        Get
            Return Me.jobGroupStatusFieldSpecified
        End Get
        Set
            Me.jobGroupStatusFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' False here is ambiguous: it can mean "not a preview" or "not sent". PreviewSpecified tells
    ''' the two apart.
    ''' </summary>
    Public Property Preview() As Boolean
        Get
            Return Me.previewField
        End Get
        Set
            Me.previewField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreviewSpecified() As Boolean
        Get
            Return Me.previewFieldSpecified
        End Get
        Set
            Me.previewFieldSpecified = value
        End Set
    End Property
    
    Public Property PreviewResult() As String
        Get
            Return Me.previewResultField
        End Get
        Set
            Me.previewResultField = value
        End Set
    End Property
    
    Public Property ComplianceResult() As String
        Get
            Return Me.complianceResultField
        End Get
        Set
            Me.complianceResultField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An integer-typed element held as text, like DestinationCount. The meaning of its bits is not
    ''' defined in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags() As String
        Get
            Return Me.jobFlagsField
        End Get
        Set
            Me.jobFlagsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags2() As String
        Get
            Return Me.jobFlags2Field
        End Get
        Set
            Me.jobFlags2Field = value
        End Set
    End Property
    
    Public Property JobWasPaused() As Boolean
        Get
            Return Me.jobWasPausedField
        End Get
        Set
            Me.jobWasPausedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobWasPausedSpecified() As Boolean
        Get
            Return Me.jobWasPausedFieldSpecified
        End Get
        Set
            Me.jobWasPausedFieldSpecified = value
        End Set
    End Property
    
    Public Property FaxCoverSheet() As Boolean
        Get
            Return Me.faxCoverSheetField
        End Get
        Set
            Me.faxCoverSheetField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxCoverSheetSpecified() As Boolean
        Get
            Return Me.faxCoverSheetFieldSpecified
        End Get
        Set
            Me.faxCoverSheetFieldSpecified = value
        End Set
    End Property
    
    Public Property Att() As EncodableStringType
        Get
            Return Me.attField
        End Get
        Set
            Me.attField = value
        End Set
    End Property
    
    Public Property FaxTo() As EncodableStringType
        Get
            Return Me.faxToField
        End Get
        Set
            Me.faxToField = value
        End Set
    End Property
    
    Public Property Subject() As EncodableStringType
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    Public Property EmailFrom() As EncodableStringType
        Get
            Return Me.emailFromField
        End Get
        Set
            Me.emailFromField = value
        End Set
    End Property
    
    Public Property Filename() As EncodableStringType
        Get
            Return Me.filenameField
        End Get
        Set
            Me.filenameField = value
        End Set
    End Property
    
    Public Property FaxMode() As FaxModeType
        Get
            Return Me.faxModeField
        End Get
        Set
            Me.faxModeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxModeSpecified() As Boolean
        Get
            Return Me.faxModeFieldSpecified
        End Get
        Set
            Me.faxModeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets escape the Visual Basic keyword Class. The XML element name is still "Class".
    ''' </summary>
    Public Property [Class]() As String
        Get
            Return Me.classField
        End Get
        Set
            Me.classField = value
        End Set
    End Property
    
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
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
    
    ''' <summary>
    ''' XmlElement on an array drops the wrapper. Each TransferNumType is written as a sibling
    ''' TransferNum element directly inside the job summary. Example: two entries produce two
    ''' consecutive TransferNum elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TransferNum")>  _
    Public Property TransferNum() As TransferNumType()
        Get
            Return Me.transferNumField
        End Get
        Set
            Me.transferNumField = value
        End Set
    End Property
    
    Public Property Paced() As Boolean
        Get
            Return Me.pacedField
        End Get
        Set
            Me.pacedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PacedSpecified() As Boolean
        Get
            Return Me.pacedFieldSpecified
        End Get
        Set
            Me.pacedFieldSpecified = value
        End Set
    End Property
    
    Public Property DeliveryPaces() As String
        Get
            Return Me.deliveryPacesField
        End Get
        Set
            Me.deliveryPacesField = value
        End Set
    End Property
    
    Public Property FaxInFaxID() As String
        Get
            Return Me.faxInFaxIDField
        End Get
        Set
            Me.faxInFaxIDField = value
        End Set
    End Property
    
    Public Property FaxInDNIS() As String
        Get
            Return Me.faxInDNISField
        End Get
        Set
            Me.faxInDNISField = value
        End Set
    End Property
    
    Public Property FaxInConnectTime() As Integer
        Get
            Return Me.faxInConnectTimeField
        End Get
        Set
            Me.faxInConnectTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Marks whether FaxInConnectTime was present. Without it, a connect time of 0 and a missing
    ''' value look the same.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxInConnectTimeSpecified() As Boolean
        Get
            Return Me.faxInConnectTimeFieldSpecified
        End Get
        Set
            Me.faxInConnectTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property FaxInPageCount() As Integer
        Get
            Return Me.faxInPageCountField
        End Get
        Set
            Me.faxInPageCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxInPageCountSpecified() As Boolean
        Get
            Return Me.faxInPageCountFieldSpecified
        End Get
        Set
            Me.faxInPageCountFieldSpecified = value
        End Set
    End Property
    
    Public Property AreaCodeRecipOmitted() As String
        Get
            Return Me.areaCodeRecipOmittedField
        End Get
        Set
            Me.areaCodeRecipOmittedField = value
        End Set
    End Property
    
    Public Property RetryAlgorithm() As String
        Get
            Return Me.retryAlgorithmField
        End Get
        Set
            Me.retryAlgorithmField = value
        End Set
    End Property
    
    Public Property RecipientLocaleStartTime() As Date
        Get
            Return Me.recipientLocaleStartTimeField
        End Get
        Set
            Me.recipientLocaleStartTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecipientLocaleStartTimeSpecified() As Boolean
        Get
            Return Me.recipientLocaleStartTimeFieldSpecified
        End Get
        Set
            Me.recipientLocaleStartTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper pattern as ListsUsed: an ExtendedJobData element holding one ExtSegment child
    ''' per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ExtSegment", IsNullable:=false)>  _
    Public Property ExtendedJobData() As ExtDataTypeExtSegment()
        Get
            Return Me.extendedJobDataField
        End Get
        Set
            Me.extendedJobDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated JobState elements with no wrapper. Each element reads into one
    ''' JobSummaryDataTypeJobState, so a job can report several states.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobState")>  _
    Public Property JobState() As JobSummaryDataTypeJobState()
        Get
            Return Me.jobStateField
        End Get
        Set
            Me.jobStateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated AttachmentInfo elements with no wrapper, one per AttachmentInfoType entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AttachmentInfo")>  _
    Public Property AttachmentInfo() As AttachmentInfoType()
        Get
            Return Me.attachmentInfoField
        End Get
        Set
            Me.attachmentInfoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the job summary element, not as a child element. Because
    ''' DefaultValue(false) matches the field's initial value, the attribute only appears when the
    ''' value is True, and a missing attribute reads back as False.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(),  _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property jobGroup() As Boolean
        Get
            Return Me.jobGroupField
        End Get
        Set
            Me.jobGroupField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class StatusType
    
    ''' <summary>
    ''' Result status shared by JobSummaryDataType and MessageResultType: a code, a message, an
    ''' optional list of errors and two timestamps.
    ''' </summary>
    Private statusCodeField As String
    
    Private statusMessageField As String
    
    Private errorListField() As StatusTypeError
    
    Private submissionTimeField As Date
    
    Private completionTimeField As Date
    
    ''' <summary>
    ''' Integer-typed element held as text. Compare it as a string, or parse it before doing numeric
    ''' checks.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property StatusCode() As String
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
        End Set
    End Property
    
    Public Property StatusMessage() As String
        Get
            Return Me.statusMessageField
        End Get
        Set
            Me.statusMessageField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an ErrorList wrapper with one Error child per StatusTypeError. A Nothing list
    ''' writes no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Error", IsNullable:=false)>  _
    Public Property ErrorList() As StatusTypeError()
        Get
            Return Me.errorListField
        End Get
        Set
            Me.errorListField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Specified partner exists, so SubmissionTime and CompletionTime are always written. A
    ''' value never set goes out as Date's default value.
    ''' </summary>
    Public Property SubmissionTime() As Date
        Get
            Return Me.submissionTimeField
        End Get
        Set
            Me.submissionTimeField = value
        End Set
    End Property
    
    Public Property CompletionTime() As Date
        Get
            Return Me.completionTimeField
        End Get
        Set
            Me.completionTimeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class StatusTypeError
    
    ''' <summary>
    ''' One entry of StatusType.ErrorList. AnonymousType:=true means the schema has no named type
    ''' for it; it is only the content of each Error element.
    ''' </summary>
    Private errorCodeField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Integer-typed element held as text, like StatusType.StatusCode.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property ErrorCode() As String
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property
    
    Public Property ErrorMessage() As String
        Get
            Return Me.errorMessageField
        End Get
        Set
            Me.errorMessageField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class TransferNumType
    
    ''' <summary>
    ''' A transfer number written as an element whose text is Value and which carries a transferKey
    ''' attribute.
    ''' </summary>
    Private transferKeyField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Example: transferKey "k1" with Value "200" is written as &lt;TransferNum
    ''' transferKey="k1"&gt;200&lt;/TransferNum&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property transferKey() As String
        Get
            Return Me.transferKeyField
        End Get
        Set
            Me.transferKeyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes this the element's text content rather than a child element, so the element
    ''' has no element content.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ExtDataTypeExtSegment
    
    ''' <summary>
    ''' One named segment of extended job data: a name attribute plus repeated ExtProp children with
    ''' no wrapper.
    ''' </summary>
    Private extPropField() As ExtPropType
    
    Private nameField As String
    
    <System.Xml.Serialization.XmlElementAttribute("ExtProp")>  _
    Public Property ExtProp() As ExtPropType()
        Get
            Return Me.extPropField
        End Get
        Set
            Me.extPropField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Attribute on the ExtSegment element. An attribute left as Nothing is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ExtPropType
    
    ''' <summary>
    ''' A single extended property, whose one value may be one of three types chosen by an element
    ''' name; see Item.
    ''' </summary>
    Private itemField As Object
    
    Private nameField As String
    
    Private idnumField As String
    
    ''' <summary>
    ''' The runtime type of Item picks the element name when writing: Date gives ExtDateTime,
    ''' Decimal gives ExtNumber, and EncodableStringType gives ExtString. When reading, the element
    ''' name picks the type. Example: Item = 12.5D is written as
    ''' &lt;ExtNumber&gt;12.5&lt;/ExtNumber&gt;. Any other type, such as Integer or String, makes
    ''' XmlSerializer throw, so convert the value first. A Nothing Item writes no value element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ExtDateTime", GetType(Date)),  _
     System.Xml.Serialization.XmlElementAttribute("ExtNumber", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("ExtString", GetType(EncodableStringType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a String attribute, with no numeric conversion applied.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryDataTypeJobState
    
    ''' <summary>
    ''' Element type of the JobSummaryDataType.JobState array. It holds one state report: timing,
    ''' progress, error and counts details, plus a state attribute.
    ''' </summary>
    Private expectedSetupStartField As Date
    
    Private expectedSetupStartFieldSpecified As Boolean
    
    Private itemsProcessedField As String
    
    Private expectedDeliveryStartField As JobSummaryDataTypeJobStateExpectedDeliveryStart
    
    Private errorInfoField As ErrorInfoType
    
    Private reportTypeField As String
    
    Private reportStartedField As Date
    
    Private reportStartedFieldSpecified As Boolean
    
    Private jobSummaryCountsField As JobSummaryCountsType
    
    Private auxiliaryStatusField() As JobSummaryDataTypeJobStateAuxiliaryStatus
    
    Private stateField As String
    
    Public Property ExpectedSetupStart() As Date
        Get
            Return Me.expectedSetupStartField
        End Get
        Set
            Me.expectedSetupStartField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpectedSetupStartSpecified() As Boolean
        Get
            Return Me.expectedSetupStartFieldSpecified
        End Get
        Set
            Me.expectedSetupStartFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Progress count written as an integer-typed element but held as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property ItemsProcessed() As String
        Get
            Return Me.itemsProcessedField
        End Get
        Set
            Me.itemsProcessedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true means Nothing is not left out: it is written as an ExpectedDeliveryStart
    ''' element with xsi:nil="true". A nil element is read back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property ExpectedDeliveryStart() As JobSummaryDataTypeJobStateExpectedDeliveryStart
        Get
            Return Me.expectedDeliveryStartField
        End Get
        Set
            Me.expectedDeliveryStartField = value
        End Set
    End Property
    
    Public Property ErrorInfo() As ErrorInfoType
        Get
            Return Me.errorInfoField
        End Get
        Set
            Me.errorInfoField = value
        End Set
    End Property
    
    Public Property ReportType() As String
        Get
            Return Me.reportTypeField
        End Get
        Set
            Me.reportTypeField = value
        End Set
    End Property
    
    Public Property ReportStarted() As Date
        Get
            Return Me.reportStartedField
        End Get
        Set
            Me.reportStartedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReportStartedSpecified() As Boolean
        Get
            Return Me.reportStartedFieldSpecified
        End Get
        Set
            Me.reportStartedFieldSpecified = value
        End Set
    End Property
    
    Public Property JobSummaryCounts() As JobSummaryCountsType
        Get
            Return Me.jobSummaryCountsField
        End Get
        Set
            Me.jobSummaryCountsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated AuxiliaryStatus elements with no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AuxiliaryStatus")>  _
    Public Property AuxiliaryStatus() As JobSummaryDataTypeJobStateAuxiliaryStatus()
        Get
            Return Me.auxiliaryStatusField
        End Get
        Set
            Me.auxiliaryStatusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Attribute on the JobState element itself, not a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property state() As String
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryDataTypeJobStateExpectedDeliveryStart
    
    ''' <summary>
    ''' Like jobGroupField, this starts at False to match DefaultValue(false), so offpeak is only
    ''' written when True.
    ''' </summary>
    Private offpeakField As Boolean = false
    
    Private valueField As Date
    
    <System.Xml.Serialization.XmlAttributeAttribute(),  _
     System.ComponentModel.DefaultValueAttribute(false)>  _
    Public Property offpeak() As Boolean
        Get
            Return Me.offpeakField
        End Get
        Set
            Me.offpeakField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element's text is the date itself, and offpeak rides along as an attribute. Example:
    ''' offpeak True produces &lt;ExpectedDeliveryStart offpeak="true"&gt; with the date as its
    ''' text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Date
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryDataTypeJobStateAuxiliaryStatus
    
    ''' <summary>
    ''' One auxiliary status entry of a JobState, with a code, a detail and an optional scope
    ''' attribute.
    ''' </summary>
    Private auxCodeField As String
    
    Private auxDetailField As String
    
    Private scopeField As StatusScopeType
    
    Private scopeFieldSpecified As Boolean
    
    Public Property AuxCode() As String
        Get
            Return Me.auxCodeField
        End Get
        Set
            Me.auxCodeField = value
        End Set
    End Property
    
    Public Property AuxDetail() As String
        Get
            Return Me.auxDetailField
        End Get
        Set
            Me.auxDetailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The enum is written as an attribute, but only while scopeSpecified is True. The Specified
    ''' pattern works for attributes as well as elements.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property scope() As StatusScopeType
        Get
            Return Me.scopeField
        End Get
        Set
            Me.scopeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property scopeSpecified() As Boolean
        Get
            Return Me.scopeFieldSpecified
        End Get
        Set
            Me.scopeFieldSpecified = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class AttachmentInfoType
    
    ''' <summary>
    ''' Details of one attachment. Size and the pull counts are integer-typed elements held as text,
    ''' and attachmentNum is an attribute.
    ''' </summary>
    Private fileNameField As String
    
    Private sizeField As String
    
    Private attachmentFlagsField() As AttachmentFlagsType
    
    Private securityField As SecurityType
    
    Private securityFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    Private totalPullsField As String
    
    Private distinctPullsField As String
    
    Private attachmentNumField As Integer
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Size() As String
        Get
            Return Me.sizeField
        End Get
        Set
            Me.sizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated AttachmentFlags elements with no wrapper. A file can carry several flag values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AttachmentFlags")>  _
    Public Property AttachmentFlags() As AttachmentFlagsType()
        Get
            Return Me.attachmentFlagsField
        End Get
        Set
            Me.attachmentFlagsField = value
        End Set
    End Property
    
    Public Property Security() As SecurityType
        Get
            Return Me.securityField
        End Get
        Set
            Me.securityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Security is enum-typed, so it is only written while this is True, as in PullfileOptionsType.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SecuritySpecified() As Boolean
        Get
            Return Me.securityFieldSpecified
        End Get
        Set
            Me.securityFieldSpecified = value
        End Set
    End Property
    
    Public Property ContentType() As String
        Get
            Return Me.contentTypeField
        End Get
        Set
            Me.contentTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TotalPulls() As String
        Get
            Return Me.totalPullsField
        End Get
        Set
            Me.totalPullsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property DistinctPulls() As String
        Get
            Return Me.distinctPullsField
        End Get
        Set
            Me.distinctPullsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer attribute with no Specified partner and no DefaultValue, so it is always written. An
    ''' unset attachment is numbered 0.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property attachmentNum() As Integer
        Get
            Return Me.attachmentNumField
        End Get
        Set
            Me.attachmentNumField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class PreviewDataType
    
    ''' <summary>
    ''' Preview result: a text value plus a document-data element. Either one may be Nothing, and a
    ''' Nothing member is left out of the XML.
    ''' </summary>
    Private previewField As String
    
    Private previewDocDataField As DocDataType
    
    Public Property Preview() As String
        Get
            Return Me.previewField
        End Get
        Set
            Me.previewField = value
        End Set
    End Property
    
    Public Property PreviewDocData() As DocDataType
        Get
            Return Me.previewDocDataField
        End Get
        Set
            Me.previewDocDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class MessageResultType
    
    ''' <summary>
    ''' Result returned for one message, grouping its identifier, its StatusType, its JobIdType and,
    ''' when present, its PreviewDataType. Reference members that are Nothing are left out of the
    ''' XML.
    ''' </summary>
    Private messageIdField As String
    
    Private statusField As StatusType
    
    Private jobIdField As JobIdType
    
    Private previewDataField As PreviewDataType
    
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set
            Me.messageIdField = value
        End Set
    End Property
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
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
    
    Public Property PreviewData() As PreviewDataType
        Get
            Return Me.previewDataField
        End Get
        Set
            Me.previewDataField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class PullfileOptionsType
    
    ''' <summary>
    ''' Options for pulled files. All four members are value types, so each is sent only while its
    ''' ...Specified flag is True. Setting AutoPull, for example, has no effect on the XML until
    ''' AutoPullSpecified is also set.
    ''' </summary>
    Private securityField As SecurityType
    
    Private securityFieldSpecified As Boolean
    
    Private autoPullField As YesNo
    
    Private autoPullFieldSpecified As Boolean
    
    Private passwordNeededField As YesNo
    
    Private passwordNeededFieldSpecified As Boolean
    
    Private passwordLimitField As Integer
    
    Private passwordLimitFieldSpecified As Boolean
    
    Public Property Security() As SecurityType
        Get
            Return Me.securityField
        End Get
        Set
            Me.securityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SecuritySpecified() As Boolean
        Get
            Return Me.securityFieldSpecified
        End Get
        Set
            Me.securityFieldSpecified = value
        End Set
    End Property
    
    Public Property AutoPull() As YesNo
        Get
            Return Me.autoPullField
        End Get
        Set
            Me.autoPullField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AutoPullSpecified() As Boolean
        Get
            Return Me.autoPullFieldSpecified
        End Get
        Set
            Me.autoPullFieldSpecified = value
        End Set
    End Property
    
    Public Property PasswordNeeded() As YesNo
        Get
            Return Me.passwordNeededField
        End Get
        Set
            Me.passwordNeededField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PasswordNeededSpecified() As Boolean
        Get
            Return Me.passwordNeededFieldSpecified
        End Get
        Set
            Me.passwordNeededFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Integer with no range check in this class. It is written only when PasswordLimitSpecified is
    ''' True, which keeps a limit of 0 distinct from "not sent".
    ''' </summary>
    Public Property PasswordLimit() As Integer
        Get
            Return Me.passwordLimitField
        End Get
        Set
            Me.passwordLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PasswordLimitSpecified() As Boolean
        Get
            Return Me.passwordLimitFieldSpecified
        End Get
        Set
            Me.passwordLimitFieldSpecified = value
        End Set
    End Property
End Class
