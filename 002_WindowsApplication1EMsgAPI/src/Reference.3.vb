' Nested XML-serializable data classes. MessageType sits at the top and holds an id, a
' JobOptionsType, a typed Destinations array, report options, content parts and a preview string.
' JobOptionsType gathers billing, delivery timing, encryption switches, datafeed, de-duplication
' and blackout schedules, plus one channel-specific option object such as FaxOptionsType. Every
' class keeps its values in private fields behind accessors with no logic, and XmlSerializer
' attributes decide what becomes an element, an attribute or text, which arrays get wrappers, and
' which element name a polymorphic value takes. Members paired with a Specified Boolean are
' written only while that flag is True, so callers must set both.
Option Strict On
Option Explicit On



''' <summary>
''' Coversheet settings reached through FaxOptionsType.FaxCoversheet; no setter checks anything.
''' XmlType puts the child elements in the namespace given here, which every class in this file
''' shares, so elements in another namespace will not fill these properties. Serializable lets the
''' object graph also pass through runtime formatters, DebuggerStepThrough makes the debugger step
''' over the plain accessors, and DesignerCategory keeps the class opening in the code editor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class FaxCoversheetOptionType
    
    ''' <summary>
    ''' No UseCoversheetSpecified companion exists, so unlike FaxMode in FaxOptionsType this member
    ''' cannot be dropped from the XML by clearing a flag.
    ''' </summary>
    Private useCoversheetField As YesNo
    
    ''' <summary>
    ''' A Nothing reference here, or in the three EncodableStringType fields below, makes
    ''' XmlSerializer leave the element out entirely, while an empty string still writes an empty
    ''' CoversheetName element, so absent and blank stay distinguishable.
    ''' </summary>
    Private coversheetNameField As String
    
    ''' <summary>
    ''' To, From and Attn go through EncodableStringType rather than String, so their XML shape is
    ''' whatever that class maps, not bare text as with CoversheetName.
    ''' </summary>
    Private coversheetToField As EncodableStringType
    
    Private coversheetFromField As EncodableStringType
    
    Private coversheetAttnField As EncodableStringType
    
    Public Property UseCoversheet() As YesNo
        Get
            Return Me.useCoversheetField
        End Get
        Set
            Me.useCoversheetField = value
        End Set
    End Property
    
    Public Property CoversheetName() As String
        Get
            Return Me.coversheetNameField
        End Get
        Set
            Me.coversheetNameField = value
        End Set
    End Property
    
    Public Property CoversheetTo() As EncodableStringType
        Get
            Return Me.coversheetToField
        End Get
        Set
            Me.coversheetToField = value
        End Set
    End Property
    
    Public Property CoversheetFrom() As EncodableStringType
        Get
            Return Me.coversheetFromField
        End Get
        Set
            Me.coversheetFromField = value
        End Set
    End Property
    
    Public Property CoversheetAttn() As EncodableStringType
        Get
            Return Me.coversheetAttnField
        End Get
        Set
            Me.coversheetAttnField = value
        End Set
    End Property
End Class

''' <summary>
''' Fax channel options; an instance becomes the FaxOptions element when stored in
''' JobOptionsType.Item, because that property maps this runtime type to that name. Coversheet,
''' subject, pilot line and banner settings are nested objects, each omitted when left as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class FaxOptionsType
    
    Private faxCoversheetField As FaxCoversheetOptionType
    
    Private subjectField As EncodableStringType
    
    Private pilotlineField As FaxPilotlineOptionType
    
    Private bannerFXField As FaxBannerFxOptionType
    
    Private faxModeField As FaxModeType
    
    ''' <summary>
    ''' Presence flag for faxModeField: XmlSerializer writes FaxMode only while FaxModeSpecified is
    ''' True, and sets it to True when it reads a FaxMode element. Example: assigning FaxMode alone
    ''' leaves the flag False, so the element is dropped from the output without any error. The same
    ''' pairing governs pageOrientationField below.
    ''' </summary>
    Private faxModeFieldSpecified As Boolean
    
    Private letterheadField As String
    
    Private pageOrientationField As PageOrientationType
    
    Private pageOrientationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as an opaque string; nothing in this class parses or checks it, so no format is
    ''' enforced here.
    ''' </summary>
    Private deliveryRetryPatternField As String
    
    Private faxJobExtensionsField() As SegmentType
    
    Public Property FaxCoversheet() As FaxCoversheetOptionType
        Get
            Return Me.faxCoversheetField
        End Get
        Set
            Me.faxCoversheetField = value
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
    
    Public Property Pilotline() As FaxPilotlineOptionType
        Get
            Return Me.pilotlineField
        End Get
        Set
            Me.pilotlineField = value
        End Set
    End Property
    
    Public Property BannerFX() As FaxBannerFxOptionType
        Get
            Return Me.bannerFXField
        End Get
        Set
            Me.bannerFXField = value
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
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer still links it to FaxMode by
    ''' its name, so renaming either member of the pair breaks the link.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FaxModeSpecified() As Boolean
        Get
            Return Me.faxModeFieldSpecified
        End Get
        Set
            Me.faxModeFieldSpecified = value
        End Set
    End Property
    
    Public Property Letterhead() As String
        Get
            Return Me.letterheadField
        End Get
        Set
            Me.letterheadField = value
        End Set
    End Property
    
    Public Property PageOrientation() As PageOrientationType
        Get
            Return Me.pageOrientationField
        End Get
        Set
            Me.pageOrientationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PageOrientationSpecified() As Boolean
        Get
            Return Me.pageOrientationFieldSpecified
        End Get
        Set
            Me.pageOrientationFieldSpecified = value
        End Set
    End Property
    
    Public Property DeliveryRetryPattern() As String
        Get
            Return Me.deliveryRetryPatternField
        End Get
        Set
            Me.deliveryRetryPatternField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a FaxJobExtensions wrapper holding one Segment element per entry: two entries
    ''' give a wrapper with two Segment children, an empty array gives an empty wrapper, and Nothing
    ''' omits the wrapper. IsNullable false means a Nothing entry is not written as an xsi:nil
    ''' Segment.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=false)>  _
    Public Property FaxJobExtensions() As SegmentType()
        Get
            Return Me.faxJobExtensionsField
        End Get
        Set
            Me.faxJobExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' One time window on one weekday, used as an entry of BlackoutScheduleType.WeekDayInterval.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class WeekDayIntervalType
    
    ''' <summary>
    ''' IntervalBegin and IntervalEnd are free strings; no time format is parsed, and nothing checks
    ''' that the end comes after the begin.
    ''' </summary>
    Private intervalBeginField As String
    
    Private intervalEndField As String
    
    Private weekDayField As WeekDayType
    
    Private weekDayFieldSpecified As Boolean
    
    Public Property IntervalBegin() As String
        Get
            Return Me.intervalBeginField
        End Get
        Set
            Me.intervalBeginField = value
        End Set
    End Property
    
    Public Property IntervalEnd() As String
        Get
            Return Me.intervalEndField
        End Get
        Set
            Me.intervalEndField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped to an XML attribute on the interval element rather than a child element; the
    ''' lowercase property name is the attribute name, so changing its case changes the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property weekDay() As WeekDayType
        Get
            Return Me.weekDayField
        End Get
        Set
            Me.weekDayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The weekDay attribute is written only while this is True, and reading an element that
    ''' carries the attribute sets it to True; an interval read without the attribute leaves this
    ''' False.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property weekDaySpecified() As Boolean
        Get
            Return Me.weekDayFieldSpecified
        End Get
        Set
            Me.weekDayFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' A blackout schedule made of weekday intervals plus an address-type attribute; instances appear
''' as BlackoutSchedule items inside JobOptionsType.DeliveryBlackout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class BlackoutScheduleType
    
    Private weekDayIntervalField() As WeekDayIntervalType
    
    Private addrTypeField As BlackoutAddressType
    
    Private addrTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlElement on an array writes each entry as a sibling WeekDayInterval element directly under
    ''' the schedule, with no wrapper: three intervals give three WeekDayInterval children, and
    ''' Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("WeekDayInterval")>  _
    Public Property WeekDayInterval() As WeekDayIntervalType()
        Get
            Return Me.weekDayIntervalField
        End Get
        Set
            Me.weekDayIntervalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as the addrType attribute only while addrTypeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property addrType() As BlackoutAddressType
        Get
            Return Me.addrTypeField
        End Get
        Set
            Me.addrTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property addrTypeSpecified() As Boolean
        Get
            Return Me.addrTypeFieldSpecified
        End Get
        Set
            Me.addrTypeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One de-duplication key: an attribute naming a segment, and the element's own text as its value.
''' Example: segment A with Value B inside DeDuplicateType serializes as a DeDuplicateField element
''' with attribute segment set to A and text content B.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeDuplicateFieldType
    
    Private segmentField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property segment() As String
        Get
            Return Me.segmentField
        End Get
        Set
            Me.segmentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlText makes Value the element's character content instead of a child element; a Nothing
    ''' value leaves the element with no text.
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
''' De-duplication settings: zero or more key fields, plus an option attribute whose presence
''' follows deDupOptionSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeDuplicateType
    
    Private deDuplicateFieldField() As DeDuplicateFieldType
    
    Private deDupOptionField As DeDupOptionType
    
    Private deDupOptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Repeated DeDuplicateField elements sit directly under the parent with no wrapper; the
    ''' element name comes from this attribute, not from the class name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DeDuplicateField")>  _
    Public Property DeDuplicateField() As DeDuplicateFieldType()
        Get
            Return Me.deDuplicateFieldField
        End Get
        Set
            Me.deDuplicateFieldField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property deDupOption() As DeDupOptionType
        Get
            Return Me.deDupOptionField
        End Get
        Set
            Me.deDupOptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property deDupOptionSpecified() As Boolean
        Get
            Return Me.deDupOptionFieldSpecified
        End Get
        Set
            Me.deDupOptionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Carries only the datafeedName attribute, so it serializes as an element with no content; with
''' datafeedName left as Nothing the attribute is dropped and the element is empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DDSProcessType
    
    Private datafeedNameField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property datafeedName() As String
        Get
            Return Me.datafeedNameField
        End Get
        Set
            Me.datafeedNameField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DatafeedOptionsType
    
    Private itemField As DDSProcessType
    
    ''' <summary>
    ''' Renames the property in XML: the nested object is written as DDSProcess, not Item, and only
    ''' a DDSProcess element fills it when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DDSProcess")>  _
    Public Property Item() As DDSProcessType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Three independent Boolean switches, each paired with a Specified flag, giving each switch three
''' states: absent, true or false.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class EncryptOptionsType
    
    ''' <summary>
    ''' Example: EncryptDoc False with EncryptDocSpecified True writes an element holding false,
    ''' while EncryptDoc True with the flag False writes nothing, so the flag, not the value,
    ''' decides whether anything is output.
    ''' </summary>
    Private encryptDocField As Boolean
    
    Private encryptDocFieldSpecified As Boolean
    
    Private encryptReportDocField As Boolean
    
    Private encryptReportDocFieldSpecified As Boolean
    
    Private encryptRecipientListField As Boolean
    
    Private encryptRecipientListFieldSpecified As Boolean
    
    Public Property EncryptDoc() As Boolean
        Get
            Return Me.encryptDocField
        End Get
        Set
            Me.encryptDocField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EncryptDocSpecified() As Boolean
        Get
            Return Me.encryptDocFieldSpecified
        End Get
        Set
            Me.encryptDocFieldSpecified = value
        End Set
    End Property
    
    Public Property EncryptReportDoc() As Boolean
        Get
            Return Me.encryptReportDocField
        End Get
        Set
            Me.encryptReportDocField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EncryptReportDocSpecified() As Boolean
        Get
            Return Me.encryptReportDocFieldSpecified
        End Get
        Set
            Me.encryptReportDocFieldSpecified = value
        End Set
    End Property
    
    Public Property EncryptRecipientList() As Boolean
        Get
            Return Me.encryptRecipientListField
        End Get
        Set
            Me.encryptRecipientListField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EncryptRecipientListSpecified() As Boolean
        Get
            Return Me.encryptRecipientListFieldSpecified
        End Get
        Set
            Me.encryptRecipientListFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Delivery timing: a schedule value plus a start time and a stop time, each gated by its own
''' Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryType
    
    Private scheduleField As ScheduleType
    
    Private scheduleFieldSpecified As Boolean
    
    ''' <summary>
    ''' Date is a value type that starts at its default minimum date, so an unset time cannot be
    ''' told apart from that date by value alone; StartTimeSpecified marks which one it is. Nothing
    ''' here checks that StopTime comes after StartTime.
    ''' </summary>
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    Private stopTimeField As Date
    
    Private stopTimeFieldSpecified As Boolean
    
    Public Property Schedule() As ScheduleType
        Get
            Return Me.scheduleField
        End Get
        Set
            Me.scheduleField = value
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    Public Property StopTime() As Date
        Get
            Return Me.stopTimeField
        End Get
        Set
            Me.stopTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property StopTimeSpecified() As Boolean
        Get
            Return Me.stopTimeFieldSpecified
        End Get
        Set
            Me.stopTimeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Job-wide options surrounding one channel-specific option object held in Item; nested option
''' objects left as Nothing are omitted from the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobOptionsType
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
    
    Private deliveryField As DeliveryType
    
    Private encryptOptionsField As EncryptOptionsType
    
    Private datafeedOptionsField As DatafeedOptionsType
    
    Private domainField As String
    
    ''' <summary>
    ''' PriorityBoost is written only while PriorityBoostSpecified is True, so a False boost and no
    ''' boost at all stay distinct.
    ''' </summary>
    Private priorityBoostField As Boolean
    
    Private priorityBoostFieldSpecified As Boolean
    
    Private deDuplicateField As DeDuplicateType
    
    ''' <summary>
    ''' Serialized as a DeliveryBlackout wrapper with one BlackoutSchedule element per entry.
    ''' </summary>
    Private deliveryBlackoutField() As BlackoutScheduleType
    
    ''' <summary>
    ''' Typed as Object so it can hold any of the six option classes listed on Item; the setter
    ''' accepts anything, and the type is checked only when XmlSerializer writes it.
    ''' </summary>
    Private itemField As Object
    
    Private jobExtensionsField() As SegmentType
    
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
    
    Public Property Delivery() As DeliveryType
        Get
            Return Me.deliveryField
        End Get
        Set
            Me.deliveryField = value
        End Set
    End Property
    
    Public Property EncryptOptions() As EncryptOptionsType
        Get
            Return Me.encryptOptionsField
        End Get
        Set
            Me.encryptOptionsField = value
        End Set
    End Property
    
    Public Property DatafeedOptions() As DatafeedOptionsType
        Get
            Return Me.datafeedOptionsField
        End Get
        Set
            Me.datafeedOptionsField = value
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
    
    Public Property PriorityBoost() As Boolean
        Get
            Return Me.priorityBoostField
        End Get
        Set
            Me.priorityBoostField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PriorityBoostSpecified() As Boolean
        Get
            Return Me.priorityBoostFieldSpecified
        End Get
        Set
            Me.priorityBoostFieldSpecified = value
        End Set
    End Property
    
    Public Property DeDuplicate() As DeDuplicateType
        Get
            Return Me.deDuplicateField
        End Get
        Set
            Me.deDuplicateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("BlackoutSchedule", IsNullable:=false)>  _
    Public Property DeliveryBlackout() As BlackoutScheduleType()
        Get
            Return Me.deliveryBlackoutField
        End Get
        Set
            Me.deliveryBlackoutField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The runtime type picks the element name: an EmailOptionsType instance is written as
    ''' EmailOptions, and a FaxOptionsType instance as FaxOptions. On reading, the element name
    ''' picks the class to create. A value of any other type makes serialization fail with an
    ''' InvalidOperationException, and only one of these option elements can be held at a time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VoiceOptions", GetType(VoiceOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("SmsOptions", GetType(SmsOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("EmailOptions", GetType(EmailOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("MailMergeFaxOptions", GetType(MailMergeFaxOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("FaxOptions", GetType(FaxOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("EnhancedEmailOptions", GetType(EnhancedEmailOptionsType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper shape as FaxJobExtensions: a JobExtensions element with one Segment child per
    ''' entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=false)>  _
    Public Property JobExtensions() As SegmentType()
        Get
            Return Me.jobExtensionsField
        End Get
        Set
            Me.jobExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Top of the nesting in this file. Each reference member left as Nothing is omitted on output, and
''' the class adds no rules about which parts must be present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MessageType
    
    Private messageIdField As String
    
    Private jobOptionsField As JobOptionsType
    
    Private destinationsField() As DeliveryItemType
    
    Private reportsField As ReportOptionsType
    
    Private contentsField() As ContentPartType
    
    Private previewField As String
    
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set
            Me.messageIdField = value
        End Set
    End Property
    
    Public Property JobOptions() As JobOptionsType
        Get
            Return Me.jobOptionsField
        End Get
        Set
            Me.jobOptionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written inside a Destinations wrapper, where each entry's class picks its element name: a
    ''' FaxType entry becomes a Fax element and an SmsType entry becomes an Sms element. Reading
    ''' maps the names back to those classes, and an entry whose class is not listed here cannot be
    ''' serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false)>  _
    Public Property Destinations() As DeliveryItemType()
        Get
            Return Me.destinationsField
        End Get
        Set
            Me.destinationsField = value
        End Set
    End Property
    
    Public Property Reports() As ReportOptionsType
        Get
            Return Me.reportsField
        End Get
        Set
            Me.reportsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Contents wrapper with one Part element per ContentPartType entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Part", IsNullable:=false)>  _
    Public Property Contents() As ContentPartType()
        Get
            Return Me.contentsField
        End Get
        Set
            Me.contentsField = value
        End Set
    End Property
    
    Public Property Preview() As String
        Get
            Return Me.previewField
        End Get
        Set
            Me.previewField = value
        End Set
    End Property
End Class

''' <summary>
''' Status record for one job: the RecStatusType, the JobIdType it refers to, and an action that is
''' written only when flagged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReviewRecStatusType
    
    Private recStatusField As RecStatusType
    
    Private jobIdField As JobIdType
    
    Private actionField As ReviewActionType
    
    ''' <summary>
    ''' Action is written only while ActionSpecified is True; JobReviewItemType below has no such
    ''' flag for its Action.
    ''' </summary>
    Private actionFieldSpecified As Boolean
    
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
    
    Public Property Action() As ReviewActionType
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ActionSpecified() As Boolean
        Get
            Return Me.actionFieldSpecified
        End Get
        Set
            Me.actionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One review entry: a job id, a review action and a free-text comment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobReviewItemType
    
    Private jobIdField As JobIdType
    
    ''' <summary>
    ''' No ActionSpecified companion exists here, so unlike ReviewRecStatusType this Action cannot
    ''' be left out by clearing a flag.
    ''' </summary>
    Private actionField As ReviewActionType
    
    ''' <summary>
    ''' Comment is a plain string: Nothing omits the element, and an empty string writes an empty
    ''' one.
    ''' </summary>
    Private commentField As String
    
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
    
    Public Property Action() As ReviewActionType
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property
    
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a job id with its RecStatusType and holds nothing else: no action and no presence flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobPauseResumeStatusType
    
    Private jobIdField As JobIdType
    
    Private recStatusField As RecStatusType
    
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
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
End Class
