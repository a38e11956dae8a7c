' Describes job and report options that XmlSerializer turns into, and reads back from, XML
' elements in one service namespace, covering reports, SMS, voice call control, email, mail-merge
' fax and fax banner settings. Every class only keeps values in private fields behind get/set
' properties, with no checks, so whatever the caller assigns is exactly what gets serialized.
' ReportOptionsType holds four nested report classes, VoiceOptionsType holds
' CallControlOptionsType, which in turn holds CallControlType entries, and MailMergeFaxOptionsType
' holds FaxPilotlineOptionType. Optional value-type members come paired with an XmlIgnore'd
' Specified flag that must be set True, besides assigning the value, before that member appears in
' the XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Container for up to four separate report requests. Each member is an object reference, so a
''' report left as Nothing produces no element and only the assigned reports are sent. The class
''' attributes let XmlSerializer map it to a named XML type in the service namespace, allow runtime
''' serialization of its private fields, make the debugger step over its accessors and have the IDE
''' open it as code rather than in a designer; the other classes here carry the same set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportOptionsType
    
    ''' <summary>
    ''' Backing fields are reached only through the matching properties below; XmlSerializer reads
    ''' and writes the public properties, not these private fields.
    ''' </summary>
    Private deliveryReportField As ReportOptionsTypeDeliveryReport
    
    Private friendReportField As ReportOptionsTypeFriendReport
    
    Private finalReportField As ReportOptionsTypeFinalReport
    
    Private progressReportField As ReportOptionsTypeProgressReport
    
    ''' <summary>
    ''' Returns the stored object itself, so changes made through the returned reference alter what
    ''' this instance will serialize.
    ''' </summary>
    Public Property DeliveryReport() As ReportOptionsTypeDeliveryReport
        Get
            Return Me.deliveryReportField
        End Get
        Set
            Me.deliveryReportField = value
        End Set
    End Property
    
    Public Property FriendReport() As ReportOptionsTypeFriendReport
        Get
            Return Me.friendReportField
        End Get
        Set
            Me.friendReportField = value
        End Set
    End Property
    
    Public Property FinalReport() As ReportOptionsTypeFinalReport
        Get
            Return Me.finalReportField
        End Get
        Set
            Me.finalReportField = value
        End Set
    End Property
    
    Public Property ProgressReport() As ReportOptionsTypeProgressReport
        Get
            Return Me.progressReportField
        End Get
        Set
            Me.progressReportField = value
        End Set
    End Property
End Class

''' <summary>
''' Marked as an anonymous XML type, so it has no schema type name of its own and only describes the
''' content of the DeliveryReport element inside ReportOptionsType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportOptionsTypeDeliveryReport
    
    ''' <summary>
    ''' Report kind for delivery notices; it has no Specified companion, so nothing in this class
    ''' suppresses it apart from its own value.
    ''' </summary>
    Private deliveryReportTypeField As MainReportTypeEnum
    
    Private reportAddressField() As DeliveryItemType
    
    Private reportTemplateField As String
    
    Public Property DeliveryReportType() As MainReportTypeEnum
        Get
            Return Me.deliveryReportTypeField
        End Get
        Set
            Me.deliveryReportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The array becomes a ReportAddress wrapper whose children are named after each item's runtime
    ''' class: an array holding a FaxType and then an SmsType is written as a Fax child followed by
    ''' an Sms child, and when reading, the child element name decides which class is created. Only
    ''' these eleven classes have names assigned here, so a new DeliveryItemType subclass needs its
    ''' own XmlArrayItem line. Nothing omits the wrapper, while an empty array writes an empty
    ''' wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            Return Me.reportAddressField
        End Get
        Set
            Me.reportAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Template text is passed through unchanged; Nothing omits the element.
    ''' </summary>
    Public Property ReportTemplate() As String
        Get
            Return Me.reportTemplateField
        End Get
        Set
            Me.reportTemplateField = value
        End Set
    End Property
End Class

''' <summary>
''' Anonymous XML type holding the content of the FriendReport element; it has the same shape as
''' DeliveryReport but different member names and a different report type field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportOptionsTypeFriendReport
    
    ''' <summary>
    ''' Declared with FriendReportTypeEnum, whereas DeliveryReport uses MainReportTypeEnum and the
    ''' final and progress reports use AllReportTypeEnum, so the values accepted here are those of
    ''' this type only.
    ''' </summary>
    Private friendReportTypeField As FriendReportTypeEnum
    
    Private reportAddressField() As DeliveryItemType
    
    Private friendReportTemplateField As String
    
    Public Property FriendReportType() As FriendReportTypeEnum
        Get
            Return Me.friendReportTypeField
        End Get
        Set
            Me.friendReportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same eleven element names and classes as the DeliveryReport address list, given in another
    ''' order; attribute order has no effect on how items are written or read, so the four report
    ''' classes serialize addresses the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            Return Me.reportAddressField
        End Get
        Set
            Me.reportAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized under the element name FriendReportTemplate, not ReportTemplate as in the
    ''' delivery and final reports, so code that fills templates across report kinds must handle
    ''' this name separately.
    ''' </summary>
    Public Property FriendReportTemplate() As String
        Get
            Return Me.friendReportTemplateField
        End Get
        Set
            Me.friendReportTemplateField = value
        End Set
    End Property
End Class

''' <summary>
''' Anonymous XML type for the FinalReport element; it matches DeliveryReport in structure except
''' that its type field is named ReportType and uses AllReportTypeEnum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportOptionsTypeFinalReport
    
    Private reportTypeField As AllReportTypeEnum
    
    Private reportAddressField() As DeliveryItemType
    
    Private reportTemplateField As String
    
    ''' <summary>
    ''' The element is named ReportType here but ProgressReportType in the progress report, even
    ''' though both are declared as AllReportTypeEnum.
    ''' </summary>
    Public Property ReportType() As AllReportTypeEnum
        Get
            Return Me.reportTypeField
        End Get
        Set
            Me.reportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Another copy of the eleven-entry address mapping; each of the four ReportAddress properties
    ''' carries its own attributes, so adding a delivery item class means updating all four lists.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            Return Me.reportAddressField
        End Get
        Set
            Me.reportAddressField = value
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
End Class

''' <summary>
''' Anonymous XML type for the ProgressReport element; besides the common type, address list and
''' template it adds an interval string and an optional base date, the only flagged optional member
''' among the four report classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReportOptionsTypeProgressReport
    
    Private progressReportTypeField As AllReportTypeEnum
    
    Private reportAddressField() As DeliveryItemType
    
    Private progressReportTemplateField As String
    
    ''' <summary>
    ''' Interval text is stored and sent as given; nothing here parses or checks its format.
    ''' </summary>
    Private progressReportIntervalsField As String
    
    ''' <summary>
    ''' Together with the flag below this forms an optional date: assigning the value alone is not
    ''' enough for it to be sent.
    ''' </summary>
    Private progressReportBaseField As Date
    
    Private progressReportBaseFieldSpecified As Boolean
    
    Public Property ProgressReportType() As AllReportTypeEnum
        Get
            Return Me.progressReportTypeField
        End Get
        Set
            Me.progressReportTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            Return Me.reportAddressField
        End Get
        Set
            Me.reportAddressField = value
        End Set
    End Property
    
    Public Property ProgressReportTemplate() As String
        Get
            Return Me.progressReportTemplateField
        End Get
        Set
            Me.progressReportTemplateField = value
        End Set
    End Property
    
    Public Property ProgressReportIntervals() As String
        Get
            Return Me.progressReportIntervalsField
        End Get
        Set
            Me.progressReportIntervalsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an xsd:dateTime element only while ProgressReportBaseSpecified is True. Assigning
    ''' a date but leaving the flag False sends nothing; setting the flag True without assigning a
    ''' date sends the Date default, midnight on 1 January of year 1.
    ''' </summary>
    Public Property ProgressReportBase() As Date
        Get
            Return Me.progressReportBaseField
        End Get
        Set
            Me.progressReportBaseField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer pairs it with ProgressReportBase by
    ''' the name-plus-Specified convention, consults it when writing and sets it True when reading a
    ''' document that contains the base date.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ProgressReportBaseSpecified() As Boolean
        Get
            Return Me.progressReportBaseFieldSpecified
        End Get
        Set
            Me.progressReportBaseFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' SMS job options: an optional expiration, character set and retry pattern text, plus a list of
''' extension segments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class SmsOptionsType
    
    ''' <summary>
    ''' Decimal lets the expiration carry a fractional value such as 1.5, written as xsd:decimal
    ''' text; it is sent only when ExpirationDaysSpecified is True, so the default 0 does not go out
    ''' unless the flag is set.
    ''' </summary>
    Private expirationDaysField As Decimal
    
    Private expirationDaysFieldSpecified As Boolean
    
    ''' <summary>
    ''' Character set name is free text; nothing here checks it against known encodings.
    ''' </summary>
    Private characterSetField As String
    
    ''' <summary>
    ''' Each options class keeps its own DeliveryRetryPattern; the SMS, voice, email, enhanced email
    ''' and mail-merge fax values are independent and none falls back on another.
    ''' </summary>
    Private deliveryRetryPatternField As String
    
    Private smsJobExtensionsField() As SegmentType
    
    Public Property ExpirationDays() As Decimal
        Get
            Return Me.expirationDaysField
        End Get
        Set
            Me.expirationDaysField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDaysSpecified() As Boolean
        Get
            Return Me.expirationDaysFieldSpecified
        End Get
        Set
            Me.expirationDaysFieldSpecified = value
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
    
    Public Property DeliveryRetryPattern() As String
        Get
            Return Me.deliveryRetryPatternField
        End Get
        Set
            Me.deliveryRetryPatternField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an SmsJobExtensions wrapper with one Segment child per SegmentType item; every
    ''' item uses the same element name, unlike the polymorphic report address lists.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=false)>  _
    Public Property SmsJobExtensions() As SegmentType()
        Get
            Return Me.smsJobExtensionsField
        End Get
        Set
            Me.smsJobExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' One call-control key binding, pairing a key with an action string and an info string;
''' CallControlOptionsType holds a list of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CallControlType
    
    Private controlKeyActionField As String
    
    ''' <summary>
    ''' ControlKey has no Specified flag, so it cannot be left out on its own the way the numeric
    ''' call-control settings can.
    ''' </summary>
    Private controlKeyField As DTMFKey
    
    Private controlKeyInfoField As String
    
    Public Property ControlKeyAction() As String
        Get
            Return Me.controlKeyActionField
        End Get
        Set
            Me.controlKeyActionField = value
        End Set
    End Property
    
    Public Property ControlKey() As DTMFKey
        Get
            Return Me.controlKeyField
        End Get
        Set
            Me.controlKeyField = value
        End Set
    End Property
    
    Public Property ControlKeyInfo() As String
        Get
            Return Me.controlKeyInfoField
        End Get
        Set
            Me.controlKeyInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Call-control settings for voice jobs: five optional value members, each with its own Specified
''' flag, two strings, and a repeated list of key bindings. The flags work independently, so a
''' caller can send, for instance, only ReplayLimit while every other value-type setting is omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CallControlOptionsType
    
    ''' <summary>
    ''' A Boolean with a flag gives three outcomes on the wire: flag False sends no element, flag
    ''' True with False sends an explicit false, flag True with True sends true. Setting
    ''' UseCallControl = False alone therefore sends nothing rather than turning the feature off.
    ''' </summary>
    Private useCallControlField As Boolean
    
    Private useCallControlFieldSpecified As Boolean
    
    ''' <summary>
    ''' Menu position is held as text, not a number, so its formatting is left to the caller.
    ''' </summary>
    Private callControlMenuPositionField As String
    
    Private optOutConfirmationField As YesNo
    
    Private optOutConfirmationFieldSpecified As Boolean
    
    Private optOutLevelField As String
    
    ''' <summary>
    ''' Integer with a flag: PauseTimeout = 30 with PauseTimeoutSpecified False is dropped, and with
    ''' the flag True it is written as a PauseTimeout element holding 30. The replay, rewind and
    ''' transfer-silence limits below follow the same pattern.
    ''' </summary>
    Private pauseTimeoutField As Integer
    
    Private pauseTimeoutFieldSpecified As Boolean
    
    Private replayLimitField As Integer
    
    Private replayLimitFieldSpecified As Boolean
    
    Private rewindLimitField As Integer
    
    Private rewindLimitFieldSpecified As Boolean
    
    Private transferSilenceField As Integer
    
    Private transferSilenceFieldSpecified As Boolean
    
    Private callControlField() As CallControlType
    
    Public Property UseCallControl() As Boolean
        Get
            Return Me.useCallControlField
        End Get
        Set
            Me.useCallControlField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseCallControlSpecified() As Boolean
        Get
            Return Me.useCallControlFieldSpecified
        End Get
        Set
            Me.useCallControlFieldSpecified = value
        End Set
    End Property
    
    Public Property CallControlMenuPosition() As String
        Get
            Return Me.callControlMenuPositionField
        End Get
        Set
            Me.callControlMenuPositionField = value
        End Set
    End Property
    
    Public Property OptOutConfirmation() As YesNo
        Get
            Return Me.optOutConfirmationField
        End Get
        Set
            Me.optOutConfirmationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag OptOutConfirmation is not written, whatever YesNo value it holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OptOutConfirmationSpecified() As Boolean
        Get
            Return Me.optOutConfirmationFieldSpecified
        End Get
        Set
            Me.optOutConfirmationFieldSpecified = value
        End Set
    End Property
    
    Public Property OptOutLevel() As String
        Get
            Return Me.optOutLevelField
        End Get
        Set
            Me.optOutLevelField = value
        End Set
    End Property
    
    Public Property PauseTimeout() As Integer
        Get
            Return Me.pauseTimeoutField
        End Get
        Set
            Me.pauseTimeoutField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PauseTimeoutSpecified() As Boolean
        Get
            Return Me.pauseTimeoutFieldSpecified
        End Get
        Set
            Me.pauseTimeoutFieldSpecified = value
        End Set
    End Property
    
    Public Property ReplayLimit() As Integer
        Get
            Return Me.replayLimitField
        End Get
        Set
            Me.replayLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReplayLimitSpecified() As Boolean
        Get
            Return Me.replayLimitFieldSpecified
        End Get
        Set
            Me.replayLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property RewindLimit() As Integer
        Get
            Return Me.rewindLimitField
        End Get
        Set
            Me.rewindLimitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RewindLimitSpecified() As Boolean
        Get
            Return Me.rewindLimitFieldSpecified
        End Get
        Set
            Me.rewindLimitFieldSpecified = value
        End Set
    End Property
    
    Public Property TransferSilence() As Integer
        Get
            Return Me.transferSilenceField
        End Get
        Set
            Me.transferSilenceField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TransferSilenceSpecified() As Boolean
        Get
            Return Me.transferSilenceFieldSpecified
        End Get
        Set
            Me.transferSilenceFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement on an array flattens it: each CallControlType becomes its own CallControl element
    ''' directly inside the options element, with no wrapper, so two bindings produce two sibling
    ''' CallControl elements. On reading, all such siblings are gathered into this array; Nothing or
    ''' an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CallControl")>  _
    Public Property CallControl() As CallControlType()
        Get
            Return Me.callControlField
        End Get
        Set
            Me.callControlField = value
        End Set
    End Property
End Class

''' <summary>
''' Voice job options: delivery method, recipient time zone choice, the ANI string, a forced-play
''' timer, nested call-control options, a retry pattern and extension segments. The three value-type
''' settings each depend on their own Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceOptionsType
    
    Private voiceDeliveryMethodField As VoiceDeliveryMethodType
    
    Private voiceDeliveryMethodFieldSpecified As Boolean
    
    Private recipientTimezoneOptionField As YesNo
    
    Private recipientTimezoneOptionFieldSpecified As Boolean
    
    Private aNIField As String
    
    Private forcePlayTimerField As Integer
    
    Private forcePlayTimerFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nested options object; Nothing omits the whole call-control block, and inside it each
    ''' setting still obeys its own Specified flag.
    ''' </summary>
    Private callControlOptionsField As CallControlOptionsType
    
    Private deliveryRetryPatternField As String
    
    Private voiceJobExtensionsField() As SegmentType
    
    ''' <summary>
    ''' Sent only while VoiceDeliveryMethodSpecified is True; when the flag is False, reading this
    ''' property returns the type's default value, which does not mean a caller chose it.
    ''' </summary>
    Public Property VoiceDeliveryMethod() As VoiceDeliveryMethodType
        Get
            Return Me.voiceDeliveryMethodField
        End Get
        Set
            Me.voiceDeliveryMethodField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VoiceDeliveryMethodSpecified() As Boolean
        Get
            Return Me.voiceDeliveryMethodFieldSpecified
        End Get
        Set
            Me.voiceDeliveryMethodFieldSpecified = value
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
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RecipientTimezoneOptionSpecified() As Boolean
        Get
            Return Me.recipientTimezoneOptionFieldSpecified
        End Get
        Set
            Me.recipientTimezoneOptionFieldSpecified = value
        End Set
    End Property
    
    Public Property ANI() As String
        Get
            Return Me.aNIField
        End Get
        Set
            Me.aNIField = value
        End Set
    End Property
    
    ''' <summary>
    ''' ForcePlayTimer follows the same value-plus-flag rule; even 0 is written only if
    ''' ForcePlayTimerSpecified is True.
    ''' </summary>
    Public Property ForcePlayTimer() As Integer
        Get
            Return Me.forcePlayTimerField
        End Get
        Set
            Me.forcePlayTimerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ForcePlayTimerSpecified() As Boolean
        Get
            Return Me.forcePlayTimerFieldSpecified
        End Get
        Set
            Me.forcePlayTimerFieldSpecified = value
        End Set
    End Property
    
    Public Property CallControlOptions() As CallControlOptionsType
        Get
            Return Me.callControlOptionsField
        End Get
        Set
            Me.callControlOptionsField = value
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
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=false)>  _
    Public Property VoiceJobExtensions() As SegmentType()
        Get
            Return Me.voiceJobExtensionsField
        End Get
        Set
            Me.voiceJobExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Enhanced email options: expiration, subject, automatic friend forwarding, sender and reply
''' settings, a pull password with its lifetime, open tracking, a retry pattern and extension
''' segments. Three value-type members have Specified flags; the string and object members are
''' omitted simply by leaving them Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class EnhancedEmailOptionsType
    
    Private expirationDaysField As Decimal
    
    Private expirationDaysFieldSpecified As Boolean
    
    ''' <summary>
    ''' Subject uses EncodableStringType rather than String, the same type as the plain email and
    ''' mail-merge fax subjects.
    ''' </summary>
    Private subjectField As EncodableStringType
    
    Private autoSendFriendField As YesNo
    
    Private autoSendFriendFieldSpecified As Boolean
    
    Private characterSetField As String
    
    ''' <summary>
    ''' Password text is kept in this field and written into the XML exactly as assigned.
    ''' </summary>
    Private pullPasswordField As String
    
    Private fromAddressField As String
    
    Private fromDisplayNameField As String
    
    Private replyToField As String
    
    Private hTMLOpenTrackingField As HTMLOpenTrackingType
    
    Private hTMLOpenTrackingFieldSpecified As Boolean
    
    Private passwordLifetimeField As String
    
    Private deliveryRetryPatternField As String
    
    Private enhancedEmailJobExtensionsField() As SegmentType
    
    Public Property ExpirationDays() As Decimal
        Get
            Return Me.expirationDaysField
        End Get
        Set
            Me.expirationDaysField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationDaysSpecified() As Boolean
        Get
            Return Me.expirationDaysFieldSpecified
        End Get
        Set
            Me.expirationDaysFieldSpecified = value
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
    
    Public Property AutoSendFriend() As YesNo
        Get
            Return Me.autoSendFriendField
        End Get
        Set
            Me.autoSendFriendField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AutoSendFriendSpecified() As Boolean
        Get
            Return Me.autoSendFriendFieldSpecified
        End Get
        Set
            Me.autoSendFriendFieldSpecified = value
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
    
    Public Property PullPassword() As String
        Get
            Return Me.pullPasswordField
        End Get
        Set
            Me.pullPasswordField = value
        End Set
    End Property
    
    Public Property FromAddress() As String
        Get
            Return Me.fromAddressField
        End Get
        Set
            Me.fromAddressField = value
        End Set
    End Property
    
    Public Property FromDisplayName() As String
        Get
            Return Me.fromDisplayNameField
        End Get
        Set
            Me.fromDisplayNameField = value
        End Set
    End Property
    
    Public Property ReplyTo() As String
        Get
            Return Me.replyToField
        End Get
        Set
            Me.replyToField = value
        End Set
    End Property
    
    Public Property HTMLOpenTracking() As HTMLOpenTrackingType
        Get
            Return Me.hTMLOpenTrackingField
        End Get
        Set
            Me.hTMLOpenTrackingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property HTMLOpenTrackingSpecified() As Boolean
        Get
            Return Me.hTMLOpenTrackingFieldSpecified
        End Get
        Set
            Me.hTMLOpenTrackingFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Mapped to the schema type xsd:integer but held as a String, which lets it carry integers
    ''' beyond the range of Integer or Long; the caller supplies the digits as text, for example
    ''' "30". Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property PasswordLifetime() As String
        Get
            Return Me.passwordLifetimeField
        End Get
        Set
            Me.passwordLifetimeField = value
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
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=false)>  _
    Public Property EnhancedEmailJobExtensions() As SegmentType()
        Get
            Return Me.enhancedEmailJobExtensionsField
        End Get
        Set
            Me.enhancedEmailJobExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Plain email options reduce to a subject, a retry pattern and extension segments; all three are
''' references, so this class needs no Specified flags and each member is omitted by leaving it
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class EmailOptionsType
    
    Private subjectField As EncodableStringType
    
    Private deliveryRetryPatternField As String
    
    Private emailJobExtensionsField() As SegmentType
    
    Public Property Subject() As EncodableStringType
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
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
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=false)>  _
    Public Property EmailJobExtensions() As SegmentType()
        Get
            Return Me.emailJobExtensionsField
        End Get
        Set
            Me.emailJobExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Mail-merge fax options: subject, pilot line settings, fax mode and page orientation with their
''' flags, a field mapping list, a retry pattern and extension segments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MailMergeFaxOptionsType
    
    Private subjectField As EncodableStringType
    
    ''' <summary>
    ''' Pilot line settings live in their own object; Nothing omits the element, and the style
    ''' inside it is still governed by PilotlineStyleSpecified.
    ''' </summary>
    Private pilotlineField As FaxPilotlineOptionType
    
    Private faxModeField As FaxModeType
    
    Private faxModeFieldSpecified As Boolean
    
    Private pageOrientationField As PageOrientationType
    
    Private pageOrientationFieldSpecified As Boolean
    
    Private fieldMappingField() As FieldMappingTypeMap
    
    Private deliveryRetryPatternField As String
    
    Private mailMergeFaxJobExtensionsField() As SegmentType
    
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
    
    ''' <summary>
    ''' Written as a FieldMapping wrapper with one Map child per FieldMappingTypeMap item, in array
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Map", IsNullable:=false)>  _
    Public Property FieldMapping() As FieldMappingTypeMap()
        Get
            Return Me.fieldMappingField
        End Get
        Set
            Me.fieldMappingField = value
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
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Segment", IsNullable:=false)>  _
    Public Property MailMergeFaxJobExtensions() As SegmentType()
        Get
            Return Me.mailMergeFaxJobExtensionsField
        End Get
        Set
            Me.mailMergeFaxJobExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Pilot line settings for mail-merge faxes: an optional style gated by its flag, plus free text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class FaxPilotlineOptionType
    
    Private pilotlineStyleField As PilotlineStyleType
    
    Private pilotlineStyleFieldSpecified As Boolean
    
    Private pilotlineTextField As String
    
    Public Property PilotlineStyle() As PilotlineStyleType
        Get
            Return Me.pilotlineStyleField
        End Get
        Set
            Me.pilotlineStyleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PilotlineStyleSpecified() As Boolean
        Get
            Return Me.pilotlineStyleFieldSpecified
        End Get
        Set
            Me.pilotlineStyleFieldSpecified = value
        End Set
    End Property
    
    Public Property PilotlineText() As String
        Get
            Return Me.pilotlineTextField
        End Get
        Set
            Me.pilotlineTextField = value
        End Set
    End Property
End Class

''' <summary>
''' Banner settings for faxes: whether to use a banner, its name, its placement and whether it
''' appears on the cover, with each YesNo or placement value gated by its own Specified flag and the
''' name omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class FaxBannerFxOptionType
    
    Private useBannerFxField As YesNo
    
    Private useBannerFxFieldSpecified As Boolean
    
    Private bannerFxNameField As String
    
    Private bannerFxPlacementField As FaxBannerFxPlacementType
    
    Private bannerFxPlacementFieldSpecified As Boolean
    
    Private bannerFxOnCoverField As YesNo
    
    Private bannerFxOnCoverFieldSpecified As Boolean
    
    Public Property UseBannerFx() As YesNo
        Get
            Return Me.useBannerFxField
        End Get
        Set
            Me.useBannerFxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBannerFxSpecified() As Boolean
        Get
            Return Me.useBannerFxFieldSpecified
        End Get
        Set
            Me.useBannerFxFieldSpecified = value
        End Set
    End Property
    
    Public Property BannerFxName() As String
        Get
            Return Me.bannerFxNameField
        End Get
        Set
            Me.bannerFxNameField = value
        End Set
    End Property
    
    Public Property BannerFxPlacement() As FaxBannerFxPlacementType
        Get
            Return Me.bannerFxPlacementField
        End Get
        Set
            Me.bannerFxPlacementField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BannerFxPlacementSpecified() As Boolean
        Get
            Return Me.bannerFxPlacementFieldSpecified
        End Get
        Set
            Me.bannerFxPlacementFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' BannerFxOnCover is independent of UseBannerFx here; nothing in this class ties the two
    ''' together, so a caller can send one without the other.
    ''' </summary>
    Public Property BannerFxOnCover() As YesNo
        Get
            Return Me.bannerFxOnCoverField
        End Get
        Set
            Me.bannerFxOnCoverField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BannerFxOnCoverSpecified() As Boolean
        Get
            Return Me.bannerFxOnCoverFieldSpecified
        End Get
        Set
            Me.bannerFxOnCoverFieldSpecified = value
        End Set
    End Property
End Class
