' Defines the XML-serializable data classes used to exchange job and message records with a web
' service: job summaries with their status, timing, fax and attachment details, result wrappers
' for submitted messages, and per-part content options. Each class only stores values in private
' fields behind plain get/set properties and does no validation, so the wire format is set
' entirely by System.Xml.Serialization attributes. A value-type member that may be absent is
' paired with an XmlIgnore'd ...Specified flag, which XmlSerializer reads when writing and sets
' when reading. The classes nest: JobSummaryDataType holds a StatusType and arrays of
' JobSummaryDataTypeJobState, AttachmentInfoType and ExtDataTypeExtSegment, and these in turn hold
' error, auxiliary-status, delivery-start and extended-property objects, all in one shared XML
' namespace.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' One job's summary as carried in XML. Serializable allows runtime serialization,
''' DebuggerStepThrough makes the debugger skip its trivial accessors, DesignerCategory("code")
''' keeps the IDE from opening it in a designer, and XmlType puts its elements in the same namespace
''' as every other class here. In practice the serializer writes child elements in property
''' declaration order, so moving properties around can change the element order a schema-checking
''' receiver sees.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobSummaryDataType
    
    ''' <summary>
    ''' Reference-typed members such as this one start as Nothing, and XmlSerializer writes no
    ''' element for a member that is Nothing, so an unset JobId or Status simply does not appear in
    ''' the output.
    ''' </summary>
    Private jobIdField As JobIdType
    
    Private statusField As StatusType
    
    Private userIdField As String
    
    ''' <summary>
    ''' Date is a value type and can't be Nothing, so whether EntryTime is present on the wire is
    ''' tracked separately by entryTimeFieldSpecified rather than by its value.
    ''' </summary>
    Private entryTimeField As Date
    
    ''' <summary>
    ''' Must be True for EntryTime to be written. Setting EntryTime to a real time while leaving
    ''' this False still produces no EntryTime element. After reading, False means the element was
    ''' absent and EntryTime holds Date.MinValue.
    ''' </summary>
    Private entryTimeFieldSpecified As Boolean
    
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private completionTimeField As Date
    
    Private completionTimeFieldSpecified As Boolean
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
    
    Private deliveryPriorityField As String
    
    Private listsUsedField() As ListIdType
    
    Private destinationCountField As String
    
    Private postedTimeField As Date
    
    Private postedTimeFieldSpecified As Boolean
    
    Private expirationTimeField As Date
    
    Private expirationTimeFieldSpecified As Boolean
    
    Private serviceTypeField As String
    
    Private fax2MailServiceField As String
    
    ''' <summary>
    ''' Paired with jobGroupStatusFieldSpecified, so JobGroupStatus is written only when that flag
    ''' is True, whatever value it holds.
    ''' </summary>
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
    
    Private jobStateField() As JobSummaryDataTypeJobState
    
    Private attachmentInfoField() As AttachmentInfoType
    
    ''' <summary>
    ''' Initialized to False to agree with the DefaultValue(false) on the jobGroup property. A new
    ''' object and one read from XML with no jobGroup attribute therefore both report False.
    ''' </summary>
    Private jobGroupField As Boolean = false
    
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to EntryTime purely
    ''' through the name pattern member name plus "Specified", so renaming either side silently
    ''' breaks the link and the element is then always written.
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
    ''' Serialized as a ListsUsed wrapper element that holds one ListId child per array entry. A
    ''' Nothing array writes no wrapper, while an empty array writes an empty wrapper.
    ''' IsNullable:=false means no xsi:nil marker is written for Nothing entries.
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
    ''' DataType "integer" maps to the unbounded XML integer type, so the value is kept as text. It
    ''' can exceed Long: "12345678901234567890" is valid here but would overflow Long.Parse. Callers
    ''' must parse it themselves and pick a numeric type that fits.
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
    ''' A Boolean can't express "absent", so False on its own is ambiguous. PreviewSpecified tells
    ''' an explicit False apart from a missing Preview element.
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
    ''' Integer-typed text, like DestinationCount. Any numeric meaning of the flags requires the
    ''' caller to parse the string first, and a leading "+" or zeros in the text survive a round
    ''' trip unchanged.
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
    
    ''' <summary>
    ''' Same text-held integer handling as JobFlags. The two are independent elements, and either
    ''' may be Nothing while the other is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags2() As String
        Get
            Return Me.jobFlags2Field
        End Get
        Set
            Me.jobFlags2Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read JobWasPaused only after checking JobWasPausedSpecified, because a summary without the
    ''' element also returns False here.
    ''' </summary>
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
    ''' Brackets escape the Visual Basic keyword Class so the property and its XML element can keep
    ''' that name.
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
    ''' Without a wrapper, each array entry becomes its own TransferNum element directly inside the
    ''' job summary, in array order. A Nothing array writes none, and after reading, a summary with
    ''' no TransferNum elements may leave this Nothing, so check before indexing.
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
    
    ''' <summary>
    ''' An Integer defaults to 0, so 0 alone can't show whether a connect time was reported.
    ''' FaxInConnectTimeSpecified carries that distinction, and FaxInPageCount follows the same
    ''' pairing.
    ''' </summary>
    Public Property FaxInConnectTime() As Integer
        Get
            Return Me.faxInConnectTimeField
        End Get
        Set
            Me.faxInConnectTimeField = value
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Paired with RecipientLocaleStartTimeSpecified, like the other optional Date members. The
    ''' stored Date keeps whatever Kind the serializer gives it on read, and this class does no
    ''' time-zone conversion.
    ''' </summary>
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
    ''' Written as an ExtendedJobData wrapper containing one ExtSegment element per entry. Each
    ''' entry is an ExtDataTypeExtSegment with its own name attribute and ExtProp children.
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
    ''' Repeated JobState elements placed directly in the summary without a wrapper. A job can
    ''' therefore carry several state records, each distinguished by its state attribute.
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
    ''' One AttachmentInfo element per entry, unwrapped, each identifying itself through its
    ''' attachmentNum attribute.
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
    ''' Written as an XML attribute named exactly jobGroup. Because of DefaultValue(false), the
    ''' serializer omits the attribute when the value is False and writes jobGroup="true" only when
    ''' it is True.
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

''' <summary>
''' Outcome record reused by JobSummaryDataType and MessageResultType. It holds a numeric-text code,
''' a message, an optional list of errors and two timestamps.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StatusType
    
    Private statusCodeField As String
    
    Private statusMessageField As String
    
    Private errorListField() As StatusTypeError
    
    Private submissionTimeField As Date
    
    Private completionTimeField As Date
    
    ''' <summary>
    ''' Held as text with DataType "integer", so comparisons must parse the value: as strings, "0"
    ''' and "00" differ even though both denote zero.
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
    ''' Serialized as an ErrorList wrapper with one Error child per StatusTypeError. When no errors
    ''' are reported, ErrorList may be Nothing rather than an empty array.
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
    ''' Unlike the job summary's times, this Date has no Specified flag, so it is always written. If
    ''' never set, it goes out as Date.MinValue, midnight on 1 January of year 1. CompletionTime
    ''' below behaves the same way.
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

''' <summary>
''' AnonymousType:=true ties this class to a type declared inline in the schema, so the class name
''' is never used as an XML type name. Each instance is one Error entry inside StatusType.ErrorList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StatusTypeError
    
    Private errorCodeField As String
    
    Private errorMessageField As String
    
    ''' <summary>
    ''' Integer-valued text like StatusCode, so parse it before doing numeric comparisons.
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

''' <summary>
''' One element carrying both an attribute and text content. With transferKey "k" and Value "100",
''' the element is written as &lt;TransferNum transferKey="k"&gt;100&lt;/TransferNum&gt;.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TransferNumType
    
    Private transferKeyField As String
    
    Private valueField As String
    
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
    ''' XmlText makes this the element's character content rather than a child element. A Nothing
    ''' Value gives an element with no text.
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
''' A named group of extended properties. The name attribute labels the segment, and each ExtProp
''' child is written directly inside it in array order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ExtDataTypeExtSegment
    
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

''' <summary>
''' One extended property, identified by its name and idnum attributes. Its payload is a single
''' choice among a string, a date/time or a decimal number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ExtPropType
    
    Private itemField As Object
    
    Private nameField As String
    
    Private idnumField As String
    
    ''' <summary>
    ''' The element name is chosen from the runtime type of Item: an EncodableStringType goes out as
    ''' ExtString, a Date as ExtDateTime and a Decimal as ExtNumber. Reading reverses the mapping.
    ''' Assigning any other type, such as an Integer rather than a Decimal, makes serialization
    ''' fail, and Nothing writes no payload element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ExtString", GetType(EncodableStringType)),  _
     System.Xml.Serialization.XmlElementAttribute("ExtDateTime", GetType(Date)),  _
     System.Xml.Serialization.XmlElementAttribute("ExtNumber", GetType(Decimal))>  _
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

''' <summary>
''' One state record of a job, keyed by its state attribute. It holds expected start times, a
''' text-held count of processed items, error details, report information, summary counts and zero
''' or more auxiliary statuses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobSummaryDataTypeJobState
    
    Private expectedSetupStartField As Date
    
    ''' <summary>
    ''' Gates whether ExpectedSetupStart is written and reports on read whether it was present,
    ''' following the Specified pattern used throughout.
    ''' </summary>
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
    ''' Integer text, so a count beyond the Long range still round-trips as written.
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
    ''' IsNullable:=true changes how Nothing is written: instead of being omitted, the element
    ''' appears with xsi:nil="true". On read, a nil element leaves this property Nothing.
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
    
    ''' <summary>
    ''' Same presence flag for ReportStarted, kept separate from ExpectedSetupStartSpecified, so
    ''' either time can be present without the other.
    ''' </summary>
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
    ''' Zero or more AuxiliaryStatus elements sit directly inside the JobState element, not wrapped.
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
    ''' Written as the state attribute of the JobState element. As a String, Nothing omits the
    ''' attribute, and no check is made on its value.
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

''' <summary>
''' A Date written as element text with an optional offpeak attribute. For example, with offpeak
''' True the element carries offpeak="true" plus the date/time text, and with offpeak False the
''' attribute is omitted because of DefaultValue(false).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobSummaryDataTypeJobStateExpectedDeliveryStart
    
    ''' <summary>
    ''' Starts as False so that an element read without the offpeak attribute, and a new instance,
    ''' both report False, matching the DefaultValue below.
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

''' <summary>
''' An auxiliary code and detail text, with an optional scope attribute whose presence is tracked by
''' scopeSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobSummaryDataTypeJobStateAuxiliaryStatus
    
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
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property scope() As StatusScopeType
        Get
            Return Me.scopeField
        End Get
        Set
            Me.scopeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The Specified pattern also works for attributes: when this is False, no scope attribute is
    ''' written, even though scope always holds a value.
    ''' </summary>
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

''' <summary>
''' Details of one attachment: its name, integer-text size and pull counts, repeated flags, an
''' optional security setting and a numbered attachmentNum attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AttachmentInfoType
    
    Private fileNameField As String
    
    Private sizeField As String
    
    Private attachmentFlagsField() As AttachmentFlagsType
    
    Private securityField As SecurityType
    
    Private securityFieldSpecified As Boolean
    
    Private contentTypeField As String
    
    Private totalPullsField As String
    
    Private distinctPullsField As String
    
    ''' <summary>
    ''' Has no Specified companion, so attachmentNum is always written and defaults to 0 when never
    ''' assigned. An attachment actually numbered 0 can't be told apart from an unassigned one.
    ''' </summary>
    Private attachmentNumField As Integer
    
    Public Property FileName() As String
        Get
            Return Me.fileNameField
        End Get
        Set
            Me.fileNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Size, TotalPulls and DistinctPulls are all integer-typed text. Parse them with a type that
    ''' fits before doing arithmetic, because the schema type has no upper bound.
    ''' </summary>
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
    ''' Each flag becomes its own AttachmentFlags element in array order, with no wrapper.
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
    ''' Controls whether Security is written. When False, the Security element is left out even
    ''' though Security still holds a value.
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

''' <summary>
''' Preview output: a text Preview element plus an optional DocDataType document. Either may be
''' Nothing, and a Nothing member is omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class PreviewDataType
    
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

''' <summary>
''' Result of one message operation, grouping a message id, its StatusType, a JobIdType and optional
''' preview data. Each member is independent, and any that is Nothing is left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MessageResultType
    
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

''' <summary>
''' Options for a content part. Each of the four values is optional, and each is written only when
''' its paired Specified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class PullfileOptionsType
    
    Private securityField As SecurityType
    
    Private securityFieldSpecified As Boolean
    
    Private autoPullField As YesNo
    
    Private autoPullFieldSpecified As Boolean
    
    Private passwordNeededField As YesNo
    
    Private passwordNeededFieldSpecified As Boolean
    
    ''' <summary>
    ''' Integer default 0, so only PasswordLimitSpecified shows whether a limit was actually sent or
    ''' received.
    ''' </summary>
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
    
    ''' <summary>
    ''' AutoPull and PasswordNeeded hold YesNo values. Their Specified flags keep an unset value
    ''' from being written as the type's default.
    ''' </summary>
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

''' <summary>
''' One part of a message's content: either a reference by text or an embedded document, plus
''' optional treatment and pull-file options.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ContentPartType
    
    Private itemField As Object
    
    Private treatmentField As TreatmentType
    
    Private treatmentFieldSpecified As Boolean
    
    Private pullfileOptionsField As PullfileOptionsType
    
    ''' <summary>
    ''' The element name follows the runtime type of Item: a String is written as DocRef and a
    ''' DocumentType as Document. Any other type makes serialization fail, and Nothing writes
    ''' neither element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DocRef", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("Document", GetType(DocumentType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    Public Property Treatment() As TreatmentType
        Get
            Return Me.treatmentField
        End Get
        Set
            Me.treatmentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Treatment is written only when this is True. After reading, False means no Treatment element
    ''' was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TreatmentSpecified() As Boolean
        Get
            Return Me.treatmentFieldSpecified
        End Get
        Set
            Me.treatmentFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing value omits the PullfileOptions element entirely. Within it, each option still
    ''' depends on its own Specified flag.
    ''' </summary>
    Public Property PullfileOptions() As PullfileOptionsType
        Get
            Return Me.pullfileOptionsField
        End Get
        Set
            Me.pullfileOptionsField = value
        End Set
    End Property
End Class
