' Defines XML-serializable data classes for a job service: a job list entry with its times, fax
' and delivery settings; a filter for requesting job lists; and event records for arrivals,
' removals and pulls. The types nest. JobListRequestFilterType holds one JobDateTimeWindowType,
' whose Item is either a DateTimeSpanType interval or a Minutes count, and EventsType gathers
' arrival, removal and pull events. Every class maps to the same XML namespace, so an
' XmlSerializer built for these types reads and writes them as one schema. Optional value-typed
' members are paired with XmlIgnore'd Specified flags, which the serializer uses to decide whether
' the element is written and to report whether it was read. Option Strict Off allows implicit
' narrowing conversions when callers assign to these properties.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListItemType
    
    ''' <summary>
    ''' This field has a reference type, like the other class- and array-typed fields here.
    ''' XmlSerializer leaves such members out of the XML when they are Nothing, so they need no
    ''' Specified flag.
    ''' </summary>
    Private jobIdField As JobIdType
    
    Private recStatusField As RecStatusType
    
    Private userIdField As String
    
    ''' <summary>
    ''' Date is a value type that defaults to DateTime.MinValue. It can never be Nothing, so the
    ''' paired flag below is the only way to tell a real entry time from one that was absent.
    ''' </summary>
    Private entryTimeField As Date
    
    ''' <summary>
    ''' XmlSerializer finds this flag by the name EntryTimeSpecified. When the flag is False,
    ''' EntryTime is not written. When reading, the flag is set True only if an EntryTime element
    ''' was present. For example, if the response has no EntryTime, the property reads as 0001-01-01
    ''' and this flag stays False.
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
    
    ''' <summary>
    ''' Held as an array and written as repeated JobState elements with no wrapper element. Nothing
    ''' and an empty array both produce no JobState elements.
    ''' </summary>
    Private jobStateField() As String
    
    Private deliveryPriorityField As String
    
    ''' <summary>
    ''' Unlike JobState, this array is written inside a single ListsUsed wrapper element, with one
    ''' ListId child per entry.
    ''' </summary>
    Private listsUsedField() As ListIdType
    
    ''' <summary>
    ''' Stored as String because the XML type is integer, which has no fixed size. The text is kept
    ''' as received rather than forced into a .NET integer range.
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
    
    ''' <summary>
    ''' A Boolean defaults to False, so without PreviewSpecified an unset preview and an explicit
    ''' False would look the same on the wire.
    ''' </summary>
    Private previewField As Boolean
    
    Private previewFieldSpecified As Boolean
    
    Private previewResultField As String
    
    Private complianceResultField As String
    
    ''' <summary>
    ''' This and JobFlags2 are integer-typed in XML but kept as text. Any code that needs the number
    ''' must parse the string itself.
    ''' </summary>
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
    
    ''' <summary>
    ''' The property behind this field is named [Class] because Class is a Visual Basic keyword. The
    ''' brackets only escape the name, so the XML element is still Class.
    ''' </summary>
    Private classField As String
    
    Private groupNameField As String
    
    Private characterSetField As String
    
    ''' <summary>
    ''' Written as repeated TransferNum elements directly inside the job item, with no wrapper
    ''' element.
    ''' </summary>
    Private transferNumField() As TransferNumType
    
    Private pacedField As Boolean
    
    Private pacedFieldSpecified As Boolean
    
    Private deliveryPacesField As String
    
    Private faxInFaxIDField As String
    
    Private faxInDNISField As String
    
    ''' <summary>
    ''' An Integer field with a Specified flag, so a connect time of 0 and a missing connect time
    ''' can be told apart only through FaxInConnectTimeSpecified.
    ''' </summary>
    Private faxInConnectTimeField As Integer
    
    Private faxInConnectTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The same pairing applies here: when FaxInPageCountSpecified is False, a page count of 0
    ''' means the element was absent.
    ''' </summary>
    Private faxInPageCountField As Integer
    
    Private faxInPageCountFieldSpecified As Boolean
    
    Private areaCodeRecipOmittedField As String
    
    Private retryAlgorithmField As String
    
    ''' <summary>
    ''' A Date with a Specified flag. The value is meaningful only when
    ''' RecipientLocaleStartTimeSpecified is True.
    ''' </summary>
    Private recipientLocaleStartTimeField As Date
    
    Private recipientLocaleStartTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written inside one ExtendedJobData wrapper element, with each entry as an ExtSegment child.
    ''' </summary>
    Private extendedJobDataField() As ExtDataTypeExtSegment
    
    '''<remarks/>
    Public Property JobId() As JobIdType
        Get
            ' Getters and setters throughout this file store and return the field unchanged, with
            ' no validation. Range and format rules are left to the XML schema and to callers.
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
    
    '''<remarks/>
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntryTime() As Date
        Get
            Return Me.entryTimeField
        End Get
        Set
            ' Assigning a time here does not set EntryTimeSpecified. A caller building a request
            ' must set both, or the time is silently omitted when serialized.
            Me.entryTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EntryTimeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself, but the serializer still consults
            ' it by name. Renaming either EntryTime or this property breaks the pairing.
            Return Me.entryTimeFieldSpecified
        End Get
        Set
            Me.entryTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ScheduledTime() As Date
        Get
            Return Me.scheduledTimeField
        End Get
        Set
            ' As with EntryTime, assign ScheduledTimeSpecified = True alongside this value, or the
            ' scheduled time is not sent.
            Me.scheduledTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ScheduledTimeSpecified() As Boolean
        Get
            Return Me.scheduledTimeFieldSpecified
        End Get
        Set
            Me.scheduledTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StartTime() As Date
        Get
            ' The stored Date is returned even when StartTimeSpecified is False. In that case it
            ' is DateTime.MinValue rather than a real start time.
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CompletionTime() As Date
        Get
            ' Check CompletionTimeSpecified before using this value. A job without a completion
            ' element still returns a Date here.
            Return Me.completionTimeField
        End Get
        Set
            Me.completionTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CompletionTimeSpecified() As Boolean
        Get
            Return Me.completionTimeFieldSpecified
        End Get
        Set
            Me.completionTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingCode() As EncodableStringType
        Get
            ' A reference-typed value that is left out of the XML when Nothing, so no Specified
            ' flag is needed.
            Return Me.billingCodeField
        End Get
        Set
            Me.billingCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerReference() As EncodableStringType
        Get
            Return Me.customerReferenceField
        End Get
        Set
            Me.customerReferenceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("JobState")>  _
    Public Property JobState() As String()
        Get
            ' Returns the stored array itself, not a copy, so changing its elements changes this
            ' object.
            Return Me.jobStateField
        End Get
        Set
            Me.jobStateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeliveryPriority() As String
        Get
            Return Me.deliveryPriorityField
        End Get
        Set
            Me.deliveryPriorityField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ListId", IsNullable:=false)>  _
    Public Property ListsUsed() As ListIdType()
        Get
            ' Returns the array that was deserialized from the ListId children. It is Nothing if
            ' the ListsUsed wrapper was absent.
            Return Me.listsUsedField
        End Get
        Set
            Me.listsUsedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property DestinationCount() As String
        Get
            ' Callers must parse the text, for example Integer.Parse("25") gives 25. Nothing is
            ' checked here.
            Return Me.destinationCountField
        End Get
        Set
            Me.destinationCountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PostedTime() As Date
        Get
            ' PostedTime follows the same Date-plus-flag pattern as EntryTime.
            Return Me.postedTimeField
        End Get
        Set
            Me.postedTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PostedTimeSpecified() As Boolean
        Get
            Return Me.postedTimeFieldSpecified
        End Get
        Set
            Me.postedTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpirationTime() As Date
        Get
            ' Read ExpirationTimeSpecified before trusting this Date, because an absent element
            ' leaves it at DateTime.MinValue.
            Return Me.expirationTimeField
        End Get
        Set
            Me.expirationTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationTimeSpecified() As Boolean
        Get
            Return Me.expirationTimeFieldSpecified
        End Get
        Set
            Me.expirationTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ServiceType() As String
        Get
            Return Me.serviceTypeField
        End Get
        Set
            Me.serviceTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Fax2MailService() As String
        Get
            Return Me.fax2MailServiceField
        End Get
        Set
            Me.fax2MailServiceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property JobGroupStatus() As JobGroupStatusTypeType
        Get
            ' The default value of the enum field is 0. JobGroupStatusSpecified decides whether it
            ' is written at all.
            Return Me.jobGroupStatusField
        End Get
        Set
            Me.jobGroupStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobGroupStatusSpecified() As Boolean
        Get
            Return Me.jobGroupStatusFieldSpecified
        End Get
        Set
            Me.jobGroupStatusFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Preview() As Boolean
        Get
            ' With PreviewSpecified False, the serializer omits Preview entirely, whatever this
            ' returns.
            Return Me.previewField
        End Get
        Set
            Me.previewField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreviewSpecified() As Boolean
        Get
            Return Me.previewFieldSpecified
        End Get
        Set
            Me.previewFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PreviewResult() As String
        Get
            Return Me.previewResultField
        End Get
        Set
            Me.previewResultField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ComplianceResult() As String
        Get
            Return Me.complianceResultField
        End Get
        Set
            Me.complianceResultField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags() As String
        Get
            ' The raw integer text is returned unchanged. Any interpretation of its value is
            ' outside this class.
            Return Me.jobFlagsField
        End Get
        Set
            Me.jobFlagsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags2() As String
        Get
            Return Me.jobFlags2Field
        End Get
        Set
            Me.jobFlags2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property JobWasPaused() As Boolean
        Get
            ' JobWasPaused is written only when JobWasPausedSpecified is True, so a False here
            ' alone is not sent.
            Return Me.jobWasPausedField
        End Get
        Set
            Me.jobWasPausedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobWasPausedSpecified() As Boolean
        Get
            Return Me.jobWasPausedFieldSpecified
        End Get
        Set
            Me.jobWasPausedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FaxCoverSheet() As Boolean
        Get
            ' FaxCoverSheet is written only when FaxCoverSheetSpecified is True.
            Return Me.faxCoverSheetField
        End Get
        Set
            Me.faxCoverSheetField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxCoverSheetSpecified() As Boolean
        Get
            Return Me.faxCoverSheetFieldSpecified
        End Get
        Set
            Me.faxCoverSheetFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Att() As EncodableStringType
        Get
            Return Me.attField
        End Get
        Set
            Me.attField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FaxTo() As EncodableStringType
        Get
            Return Me.faxToField
        End Get
        Set
            Me.faxToField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subject() As EncodableStringType
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EmailFrom() As EncodableStringType
        Get
            Return Me.emailFromField
        End Get
        Set
            Me.emailFromField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Filename() As EncodableStringType
        Get
            Return Me.filenameField
        End Get
        Set
            Me.filenameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FaxMode() As FaxModeType
        Get
            ' The enum defaults to value 0 when unset. FaxModeSpecified tells whether the mode was
            ' actually present in the XML.
            Return Me.faxModeField
        End Get
        Set
            Me.faxModeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxModeSpecified() As Boolean
        Get
            Return Me.faxModeFieldSpecified
        End Get
        Set
            Me.faxModeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Class]() As String
        Get
            ' The keyword-escaped property maps to an element named Class.
            Return Me.classField
        End Get
        Set
            Me.classField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GroupName() As String
        Get
            Return Me.groupNameField
        End Get
        Set
            Me.groupNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CharacterSet() As String
        Get
            Return Me.characterSetField
        End Get
        Set
            Me.characterSetField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TransferNum")>  _
    Public Property TransferNum() As TransferNumType()
        Get
            ' Returns the repeated TransferNum entries as one array. It is Nothing when none were
            ' present.
            Return Me.transferNumField
        End Get
        Set
            Me.transferNumField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Paced() As Boolean
        Get
            ' Paced is written only when PacedSpecified is True.
            Return Me.pacedField
        End Get
        Set
            Me.pacedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PacedSpecified() As Boolean
        Get
            Return Me.pacedFieldSpecified
        End Get
        Set
            Me.pacedFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeliveryPaces() As String
        Get
            Return Me.deliveryPacesField
        End Get
        Set
            Me.deliveryPacesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FaxInFaxID() As String
        Get
            Return Me.faxInFaxIDField
        End Get
        Set
            Me.faxInFaxIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FaxInDNIS() As String
        Get
            Return Me.faxInDNISField
        End Get
        Set
            Me.faxInDNISField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FaxInConnectTime() As Integer
        Get
            ' The value is 0 both when the connect time was 0 and when it was missing.
            ' FaxInConnectTimeSpecified separates the two.
            Return Me.faxInConnectTimeField
        End Get
        Set
            Me.faxInConnectTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxInConnectTimeSpecified() As Boolean
        Get
            Return Me.faxInConnectTimeFieldSpecified
        End Get
        Set
            Me.faxInConnectTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FaxInPageCount() As Integer
        Get
            ' As with the connect time, FaxInPageCountSpecified separates a real 0 from an absent
            ' count.
            Return Me.faxInPageCountField
        End Get
        Set
            Me.faxInPageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxInPageCountSpecified() As Boolean
        Get
            Return Me.faxInPageCountFieldSpecified
        End Get
        Set
            Me.faxInPageCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AreaCodeRecipOmitted() As String
        Get
            Return Me.areaCodeRecipOmittedField
        End Get
        Set
            Me.areaCodeRecipOmittedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RetryAlgorithm() As String
        Get
            Return Me.retryAlgorithmField
        End Get
        Set
            Me.retryAlgorithmField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RecipientLocaleStartTime() As Date
        Get
            ' Returns DateTime.MinValue unless a RecipientLocaleStartTime element was read or
            ' assigned.
            Return Me.recipientLocaleStartTimeField
        End Get
        Set
            Me.recipientLocaleStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecipientLocaleStartTimeSpecified() As Boolean
        Get
            Return Me.recipientLocaleStartTimeFieldSpecified
        End Get
        Set
            Me.recipientLocaleStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("ExtSegment", IsNullable:=false)>  _
    Public Property ExtendedJobData() As ExtDataTypeExtSegment()
        Get
            ' Returns the array of ExtSegment children read from the ExtendedJobData wrapper.
            Return Me.extendedJobDataField
        End Get
        Set
            Me.extendedJobDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DateTimeSpanType
    
    ''' <summary>
    ''' This field has no Specified flag, so StartDateTime is always written, even when never
    ''' assigned. An unset value goes out as DateTime.MinValue.
    ''' </summary>
    Private startDateTimeField As Date
    
    Private endDateTimeField As Date
    
    ''' <summary>
    ''' Only the end is optional. With this flag False, the interval is written with a start and no
    ''' end element.
    ''' </summary>
    Private endDateTimeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property StartDateTime() As Date
        Get
            Return Me.startDateTimeField
        End Get
        Set
            Me.startDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EndDateTime() As Date
        Get
            ' Meaningful only when EndDateTimeSpecified is True.
            Return Me.endDateTimeField
        End Get
        Set
            Me.endDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateTimeSpecified() As Boolean
        Get
            Return Me.endDateTimeFieldSpecified
        End Get
        Set
            Me.endDateTimeFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDateTimeWindowType
    
    ''' <summary>
    ''' Holds one of two alternatives. The XmlElement attributes on Item map a DateTimeSpanType to
    ''' an Interval element and a String to a Minutes element.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Interval", GetType(DateTimeSpanType)),  _
     System.Xml.Serialization.XmlElementAttribute("Minutes", GetType(String), DataType:="integer")>  _
    Public Property Item() As Object
        Get
            ' The serializer picks the element name from the runtime type of the stored value.
            ' Storing "30" writes a Minutes element with text 30, and storing a DateTimeSpanType
            ' writes an Interval element.
            Return Me.itemField
        End Get
        Set
            ' The setter accepts any Object, but only DateTimeSpanType and String are mapped to an
            ' element by the attributes above. Minutes is integer-typed, so the string should hold
            ' whole-number digits.
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListRequestFilterType
    
    ''' <summary>
    ''' A plain string. It is left out of the request when Nothing.
    ''' </summary>
    Private domainField As String
    
    ''' <summary>
    ''' Written as repeated StartJobId elements with no wrapper. Leaving it Nothing sends none.
    ''' </summary>
    Private startJobIdField() As JobIdType
    
    ''' <summary>
    ''' UInteger gives a range of 0 to 4294967295. The value is sent only when
    ''' NumToRetrieveSpecified is True, so leaving the flag False lets the service apply its own
    ''' count.
    ''' </summary>
    Private numToRetrieveField As UInteger
    
    Private numToRetrieveFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sent only when ExcludeGroupChildrenSpecified is True.
    ''' </summary>
    Private excludeGroupChildrenField As Boolean
    
    Private excludeGroupChildrenFieldSpecified As Boolean
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
    
    ''' <summary>
    ''' Each string becomes its own JobState element in the filter. Nothing or an empty array sends
    ''' no JobState filter.
    ''' </summary>
    Private jobStateField() As String
    
    ''' <summary>
    ''' One time window, written under one of four element names. All four map to the same
    ''' JobDateTimeWindowType, so the type alone cannot choose the name.
    ''' </summary>
    Private itemField As JobDateTimeWindowType
    
    ''' <summary>
    ''' Acts as the choice identifier for Item. Its enum value tells the serializer which of the
    ''' four window element names to write, and it is filled in with the name found when reading.
    ''' </summary>
    Private itemElementNameField As ItemChoiceType
    
    '''<remarks/>
    Public Property Domain() As String
        Get
            Return Me.domainField
        End Get
        Set
            Me.domainField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("StartJobId")>  _
    Public Property StartJobId() As JobIdType()
        Get
            Return Me.startJobIdField
        End Get
        Set
            Me.startJobIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumToRetrieve() As UInteger
        Get
            ' Returns 0 when unset, which is sent only if NumToRetrieveSpecified is True.
            Return Me.numToRetrieveField
        End Get
        Set
            Me.numToRetrieveField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumToRetrieveSpecified() As Boolean
        Get
            Return Me.numToRetrieveFieldSpecified
        End Get
        Set
            Me.numToRetrieveFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExcludeGroupChildren() As Boolean
        Get
            Return Me.excludeGroupChildrenField
        End Get
        Set
            Me.excludeGroupChildrenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExcludeGroupChildrenSpecified() As Boolean
        Get
            Return Me.excludeGroupChildrenFieldSpecified
        End Get
        Set
            Me.excludeGroupChildrenFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BillingCode() As EncodableStringType
        Get
            Return Me.billingCodeField
        End Get
        Set
            Me.billingCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CustomerReference() As EncodableStringType
        Get
            Return Me.customerReferenceField
        End Get
        Set
            Me.customerReferenceField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("JobState")>  _
    Public Property JobState() As String()
        Get
            Return Me.jobStateField
        End Get
        Set
            Me.jobStateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("JobStartWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobEntryWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobActiveWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobCompleteWindow", GetType(JobDateTimeWindowType)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As JobDateTimeWindowType
        Get
            ' Returns the window regardless of its element name. Read ItemElementName to learn
            ' which kind of window it is.
            Return Me.itemField
        End Get
        Set
            ' Setting Item does not change ItemElementName. Assign both so the window is written
            ' under the intended element name.
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType
        Get
            ' XmlIgnore keeps this out of the XML, but XmlChoiceIdentifier on Item links to it by
            ' the name ItemElementName, so the two names must stay in step.
            Return Me.itemElementNameField
        End Get
        Set
            Me.itemElementNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class PullEventType
    
    ''' <summary>
    ''' Written as an element. It has no Specified flag, so it is always sent.
    ''' </summary>
    Private pullTimeField As Date
    
    ''' <summary>
    ''' Mapped to an XML attribute on the pull event element rather than a child element. With no
    ''' Specified flag it is always written, as 0 when never set.
    ''' </summary>
    Private attachmentNumField As Integer
    
    '''<remarks/>
    Public Property PullTime() As Date
        Get
            Return Me.pullTimeField
        End Get
        Set
            Me.pullTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property attachmentNum() As Integer
        Get
            ' The lowercase property name is the attribute name, so renaming it changes the XML
            ' attribute.
            Return Me.attachmentNumField
        End Get
        Set
            Me.attachmentNumField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class RemovalEventType
    
    ''' <summary>
    ''' A required-style Date with no Specified flag. An unset value is written as
    ''' DateTime.MinValue.
    ''' </summary>
    Private removalTimeField As Date
    
    ''' <summary>
    ''' Left out of the XML when Nothing.
    ''' </summary>
    Private reasonField As String
    
    '''<remarks/>
    Public Property RemovalTime() As Date
        Get
            Return Me.removalTimeField
        End Get
        Set
            Me.removalTimeField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ArrivalEventType
    
    ''' <summary>
    ''' Always written, because no Specified flag is paired with it.
    ''' </summary>
    Private arrivalTimeField As Date
    
    ''' <summary>
    ''' Exposed as [Class] to escape the keyword. The element name stays Class.
    ''' </summary>
    Private classField As String
    
    Private subjectField As String
    
    Private detailField As String
    
    '''<remarks/>
    Public Property ArrivalTime() As Date
        Get
            Return Me.arrivalTimeField
        End Get
        Set
            Me.arrivalTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property [Class]() As String
        Get
            Return Me.classField
        End Get
        Set
            Me.classField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Subject() As String
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Detail() As String
        Get
            Return Me.detailField
        End Get
        Set
            Me.detailField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class EventsType
    
    ''' <summary>
    ''' Written as repeated ArrivalEvent elements with no wrapper, so any number of arrivals can
    ''' appear.
    ''' </summary>
    Private arrivalEventField() As ArrivalEventType
    
    ''' <summary>
    ''' A single optional element, unlike the arrival and pull arrays. It is omitted when Nothing.
    ''' </summary>
    Private removalEventField As RemovalEventType
    
    ''' <summary>
    ''' Written as repeated PullEvent elements directly inside the events element.
    ''' </summary>
    Private pullEventField() As PullEventType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ArrivalEvent")>  _
    Public Property ArrivalEvent() As ArrivalEventType()
        Get
            Return Me.arrivalEventField
        End Get
        Set
            Me.arrivalEventField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RemovalEvent() As RemovalEventType
        Get
            Return Me.removalEventField
        End Get
        Set
            Me.removalEventField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("PullEvent")>  _
    Public Property PullEvent() As PullEventType()
        Get
            Return Me.pullEventField
        End Get
        Set
            Me.pullEventField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class LocalizedDestinationType
    
    ''' <summary>
    ''' Mapped to an XML attribute named type on the destination element. It is written only when
    ''' typeSpecified is True.
    ''' </summary>
    Private typeField As AddressType
    
    Private typeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Becomes the element's text content rather than a child element. For example, a value of
    ''' 5551234 with the type flag False produces an element whose only content is that text.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As AddressType
        Get
            ' Returns the enum default 0 when no type attribute was read. Check typeSpecified
            ' before relying on it.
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
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As String
        Get
            ' XmlText makes this the element's own text node, so the class cannot also carry other
            ' text-mapped members.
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StateType
    
    ''' <summary>
    ''' An XML attribute with no Specified flag, so code is always written, as 0 when never
    ''' assigned.
    ''' </summary>
    Private codeField As Integer
    
    ''' <summary>
    ''' An optional attribute. It is written only when gammacodeSpecified is True.
    ''' </summary>
    Private gammacodeField As Integer
    
    Private gammacodeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialized as the element's text content rather than as a child element.
    ''' </summary>
    Private valueField As StateStringType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As Integer
        Get
            ' The attribute name is the lowercase property name code.
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property gammacode() As Integer
        Get
            ' Returns 0 both when the attribute was absent and when it held 0. gammacodeSpecified
            ' tells which.
            Return Me.gammacodeField
        End Get
        Set
            Me.gammacodeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property gammacodeSpecified() As Boolean
        Get
            Return Me.gammacodeFieldSpecified
        End Get
        Set
            Me.gammacodeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As StateStringType
        Get
            ' Returns the value read from the element's text. The two attribute values travel
            ' separately on the same element.
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class
