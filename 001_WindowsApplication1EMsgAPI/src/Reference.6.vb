' Holds job delivery status as nested XML-serializable records: JobDeliveryStatusType carries
' JobDataType entries, each JobDataType carries DeliveryGroupType entries, and each group carries
' DeliveryDetailType records whose unit counts sit in four small classes that pair a unit
' attribute with a text value. The classes only store values; XmlSerializer from
' System.Xml.Serialization builds them from XML and writes them back through their public
' properties, led by the attributes on each member. Most Integer, Date, Boolean and enum members
' are paired with an XmlIgnore'd Boolean ending in Specified, which the serializer reads on write
' and sets on read. Reference-typed members and arrays are left out of the XML when Nothing, and
' every getter and setter hands over the stored reference without copying it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Describes one destination's outcome inside a delivery group: addresses, state, page and attempt
''' counts, unit counts, voice-call counters and extension segments. XmlTypeAttribute puts its child
''' elements in the type's XML namespace, so elements arriving in another namespace are treated as
''' unknown by the serializer and skipped instead of filling these properties. DebuggerStepThrough
''' makes the debugger step over the accessors, and Serializable lets runtime serializers copy the
''' private fields, Specified flags included.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailType
    
    Private refField As EncodableStringType
    
    ''' <summary>
    ''' InputDestination and Destination are stored in separate fields and nothing here links them,
    ''' so setting one leaves the other as it was.
    ''' </summary>
    Private inputDestinationField As DestinationType
    
    Private destinationField As DestinationType
    
    Private stateField As StateType
    
    ''' <summary>
    ''' Each value field and its Specified field are independent; the pair only describes the XML
    ''' correctly when callers set both.
    ''' </summary>
    Private primeAltField As Integer
    
    Private primeAltFieldSpecified As Boolean
    
    Private listIdField As ListIdType
    
    Private coverPageCountField As Integer
    
    Private coverPageCountFieldSpecified As Boolean
    
    Private documentPageCountField As Integer
    
    Private documentPageCountFieldSpecified As Boolean
    
    Private firstAttemptTimeField As Date
    
    Private firstAttemptTimeFieldSpecified As Boolean
    
    Private lastAttemptTimeField As Date
    
    Private lastAttemptTimeFieldSpecified As Boolean
    
    Private attemptsField As Integer
    
    Private attemptsFieldSpecified As Boolean
    
    ''' <summary>
    ''' The four unit holders differ in one way: the Raw ones carry a unitSpecified flag, so their
    ''' unit attribute can be left out, while DeliveryUnits and CumulativeUnits always write theirs.
    ''' </summary>
    Private deliveryUnitsField As DeliveryDetailTypeDeliveryUnits
    
    Private rawDeliveryUnitsField As DeliveryDetailTypeRawDeliveryUnits
    
    Private cumulativeUnitsField As DeliveryDetailTypeCumulativeUnits
    
    Private rawCumulativeUnitsField As DeliveryDetailTypeRawCumulativeUnits
    
    Private baudRateField As Integer
    
    Private baudRateFieldSpecified As Boolean
    
    Private attField As EncodableStringType
    
    Private faxToField As EncodableStringType
    
    Private localizedDestinationField As LocalizedDestinationType
    
    Private messageReplayCountField As Integer
    
    Private messageReplayCountFieldSpecified As Boolean
    
    Private fastForwardCountField As Integer
    
    Private fastForwardCountFieldSpecified As Boolean
    
    Private rewindCountField As Integer
    
    Private rewindCountFieldSpecified As Boolean
    
    Private voicePauseCountField As Integer
    
    Private voicePauseCountFieldSpecified As Boolean
    
    Private voiceOptOutField As String
    
    Private transferNumberField As String
    
    Private alternateTransferNumberField As String
    
    Private hotKeyTransferTimeToConnectField As String
    
    Private matchStatusField() As String
    
    Private extendedDeliveryDataField() As ExtDataTypeExtSegment
    
    Private eventsField As EventsType
    
    ''' <summary>
    ''' Has no Specified partner, so xqn is written as an attribute on every serialization, as 0
    ''' when never assigned.
    ''' </summary>
    Private xqnField As Integer
    
    ''' <summary>
    ''' Returns the same EncodableStringType instance the caller stored, so later changes to that
    ''' instance show up here too.
    ''' </summary>
    Public Property Ref() As EncodableStringType
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = value
        End Set
    End Property
    
    Public Property InputDestination() As DestinationType
        Get
            Return Me.inputDestinationField
        End Get
        Set
            Me.inputDestinationField = value
        End Set
    End Property
    
    Public Property Destination() As DestinationType
        Get
            Return Me.destinationField
        End Get
        Set
            Me.destinationField = value
        End Set
    End Property
    
    Public Property State() As StateType
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading this alone cannot tell a transmitted 0 from an absent element; check
    ''' PrimeAltSpecified first.
    ''' </summary>
    Public Property PrimeAlt() As Integer
        Get
            Return Me.primeAltField
        End Get
        Set
            Me.primeAltField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes PrimeAlt only while this is True: PrimeAlt set to 7 with the flag False
    ''' produces no PrimeAlt element at all, and after reading XML the flag is True only if a
    ''' PrimeAlt element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrimeAltSpecified() As Boolean
        Get
            Return Me.primeAltFieldSpecified
        End Get
        Set
            Me.primeAltFieldSpecified = value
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
    ''' The setter does not touch CoverPageCountSpecified, so assigning 3 here without also setting
    ''' the flag is lost when the object is serialized.
    ''' </summary>
    Public Property CoverPageCount() As Integer
        Get
            Return Me.coverPageCountField
        End Get
        Set
            Me.coverPageCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CoverPageCountSpecified() As Boolean
        Get
            Return Me.coverPageCountFieldSpecified
        End Get
        Set
            Me.coverPageCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Counted apart from CoverPageCount and never totalled here; a caller wanting 2 cover plus 5
    ''' document pages must add them itself, and only after checking both Specified flags.
    ''' </summary>
    Public Property DocumentPageCount() As Integer
        Get
            Return Me.documentPageCountField
        End Get
        Set
            Me.documentPageCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DocumentPageCountSpecified() As Boolean
        Get
            Return Me.documentPageCountFieldSpecified
        End Get
        Set
            Me.documentPageCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Date is a value type and cannot be Nothing, so without FirstAttemptTimeSpecified an unset
    ''' time would still be written, as 0001-01-01T00:00:00.
    ''' </summary>
    Public Property FirstAttemptTime() As Date
        Get
            Return Me.firstAttemptTimeField
        End Get
        Set
            Me.firstAttemptTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FirstAttemptTimeSpecified() As Boolean
        Get
            Return Me.firstAttemptTimeFieldSpecified
        End Get
        Set
            Me.firstAttemptTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not compared with FirstAttemptTime; either time flag can be True while the other is False.
    ''' </summary>
    Public Property LastAttemptTime() As Date
        Get
            Return Me.lastAttemptTimeField
        End Get
        Set
            Me.lastAttemptTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastAttemptTimeSpecified() As Boolean
        Get
            Return Me.lastAttemptTimeFieldSpecified
        End Get
        Set
            Me.lastAttemptTimeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No link to the attempt times is enforced: Attempts may read 3 while both time flags are
    ''' False.
    ''' </summary>
    Public Property Attempts() As Integer
        Get
            Return Me.attemptsField
        End Get
        Set
            Me.attemptsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AttemptsSpecified() As Boolean
        Get
            Return Me.attemptsFieldSpecified
        End Get
        Set
            Me.attemptsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Element is left out only when this is Nothing; an assigned instance always writes both its
    ''' unit attribute and its number.
    ''' </summary>
    Public Property DeliveryUnits() As DeliveryDetailTypeDeliveryUnits
        Get
            Return Me.deliveryUnitsField
        End Get
        Set
            Me.deliveryUnitsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike DeliveryUnits, the object stored here may carry a number with no unit attribute; see
    ''' unitSpecified on its class.
    ''' </summary>
    Public Property RawDeliveryUnits() As DeliveryDetailTypeRawDeliveryUnits
        Get
            Return Me.rawDeliveryUnitsField
        End Get
        Set
            Me.rawDeliveryUnitsField = value
        End Set
    End Property
    
    Public Property CumulativeUnits() As DeliveryDetailTypeCumulativeUnits
        Get
            Return Me.cumulativeUnitsField
        End Get
        Set
            Me.cumulativeUnitsField = value
        End Set
    End Property
    
    Public Property RawCumulativeUnits() As DeliveryDetailTypeRawCumulativeUnits
        Get
            Return Me.rawCumulativeUnitsField
        End Get
        Set
            Me.rawCumulativeUnitsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A BaudRate of 0 is written like any other value once BaudRateSpecified is True; the flag,
    ''' not the number, marks absence.
    ''' </summary>
    Public Property BaudRate() As Integer
        Get
            Return Me.baudRateField
        End Get
        Set
            Me.baudRateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BaudRateSpecified() As Boolean
        Get
            Return Me.baudRateFieldSpecified
        End Get
        Set
            Me.baudRateFieldSpecified = value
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
    
    ''' <summary>
    ''' Stored beside Destination without any conversion between the two; each is filled only from
    ''' its own element.
    ''' </summary>
    Public Property LocalizedDestination() As LocalizedDestinationType
        Get
            Return Me.localizedDestinationField
        End Get
        Set
            Me.localizedDestinationField = value
        End Set
    End Property
    
    ''' <summary>
    ''' MessageReplayCount, FastForwardCount, RewindCount and VoicePauseCount each carry their own
    ''' flag, so any subset of the four may appear in the XML and the rest read as 0 with a False
    ''' flag.
    ''' </summary>
    Public Property MessageReplayCount() As Integer
        Get
            Return Me.messageReplayCountField
        End Get
        Set
            Me.messageReplayCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MessageReplayCountSpecified() As Boolean
        Get
            Return Me.messageReplayCountFieldSpecified
        End Get
        Set
            Me.messageReplayCountFieldSpecified = value
        End Set
    End Property
    
    Public Property FastForwardCount() As Integer
        Get
            Return Me.fastForwardCountField
        End Get
        Set
            Me.fastForwardCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FastForwardCountSpecified() As Boolean
        Get
            Return Me.fastForwardCountFieldSpecified
        End Get
        Set
            Me.fastForwardCountFieldSpecified = value
        End Set
    End Property
    
    Public Property RewindCount() As Integer
        Get
            Return Me.rewindCountField
        End Get
        Set
            Me.rewindCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RewindCountSpecified() As Boolean
        Get
            Return Me.rewindCountFieldSpecified
        End Get
        Set
            Me.rewindCountFieldSpecified = value
        End Set
    End Property
    
    Public Property VoicePauseCount() As Integer
        Get
            Return Me.voicePauseCountField
        End Get
        Set
            Me.voicePauseCountField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property VoicePauseCountSpecified() As Boolean
        Get
            Return Me.voicePauseCountFieldSpecified
        End Get
        Set
            Me.voicePauseCountFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' String members need no flag: Nothing leaves the element out, while an empty string writes an
    ''' empty VoiceOptOut element, so the two read back differently.
    ''' </summary>
    Public Property VoiceOptOut() As String
        Get
            Return Me.voiceOptOutField
        End Get
        Set
            Me.voiceOptOutField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TransferNumber and AlternateTransferNumber are independent; nothing here falls back from one
    ''' to the other.
    ''' </summary>
    Public Property TransferNumber() As String
        Get
            Return Me.transferNumberField
        End Get
        Set
            Me.transferNumberField = value
        End Set
    End Property
    
    Public Property AlternateTransferNumber() As String
        Get
            Return Me.alternateTransferNumberField
        End Get
        Set
            Me.alternateTransferNumberField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Schema integer has no size limit, so the value stays text and any conversion is left to the
    ''' caller; Integer.Parse on 3000000000 throws OverflowException because it exceeds
    ''' Integer.MaxValue of 2147483647.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property HotKeyTransferTimeToConnect() As String
        Get
            Return Me.hotKeyTransferTimeToConnectField
        End Get
        Set
            Me.hotKeyTransferTimeToConnectField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute on an array writes each entry as its own MatchStatus element with no
    ''' wrapper, so a two-entry array produces two MatchStatus siblings in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MatchStatus")>  _
    Public Property MatchStatus() As String()
        Get
            Return Me.matchStatusField
        End Get
        Set
            Me.matchStatusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItemAttribute gives a wrapper element named ExtendedDeliveryData holding one
    ''' ExtSegment child per entry; IsNullable False stops the serializer from writing xsi:nil items
    ''' for Nothing entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ExtSegment", IsNullable:=false)> _
    Public Property ExtendedDeliveryData() As ExtDataTypeExtSegment()
        Get
            Return Me.extendedDeliveryDataField
        End Get
        Set
            Me.extendedDeliveryDataField = value
        End Set
    End Property
    
    Public Property Events() As EventsType
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the DeliveryDetail element rather than as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property xqn() As Integer
        Get
            Return Me.xqnField
        End Get
        Set
            Me.xqnField = value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType True maps this class to the unnamed type declared inline on the DeliveryUnits
''' element, so it has no schema name of its own and is reached only through
''' DeliveryDetailType.DeliveryUnits.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeDeliveryUnits
    
    Private unitField As DeliveryUnitType
    
    Private valueField As Integer
    
    ''' <summary>
    ''' Always written as an attribute; an instance whose unit was never assigned writes the enum's
    ''' zero value.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlTextAttribute makes this number the element's text: with Value 12 the element holds the
    ''' unit as an attribute and 12 as its content, and non-numeric text makes Deserialize throw
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as DeliveryDetailTypeDeliveryUnits except that the unit attribute is optional.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeRawDeliveryUnits
    
    Private unitField As DeliveryUnitType
    
    Private unitFieldSpecified As Boolean
    
    Private valueField As Integer
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With this False the element is written as just its number, for example 12 with no unit
    ''' attribute; after reading, False means the attribute was absent and unit holds the enum's
    ''' zero value.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property unitSpecified() As Boolean
        Get
            Return Me.unitFieldSpecified
        End Get
        Set
            Me.unitFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Text content is always written, even when 0, since it has no flag of its own.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as DeliveryDetailTypeDeliveryUnits; nothing here sums per-delivery units into this
''' cumulative value or compares the two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeCumulativeUnits
    
    Private unitField As DeliveryUnitType
    
    Private valueField As Integer
    
    ''' <summary>
    ''' Always written, like the unit attribute of DeliveryDetailTypeDeliveryUnits.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the element's text; a value of 0 is written as 0, not omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs with DeliveryDetailTypeCumulativeUnits the way DeliveryDetailTypeRawDeliveryUnits pairs
''' with DeliveryDetailTypeDeliveryUnits, with an optional unit.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeRawCumulativeUnits
    
    Private unitField As DeliveryUnitType
    
    Private unitFieldSpecified As Boolean
    
    Private valueField As Integer
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False leaves the unit attribute out on write; True is set on read only when the attribute
    ''' was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property unitSpecified() As Boolean
        Get
            Return Me.unitFieldSpecified
        End Get
        Set
            Me.unitFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written unconditionally as the element's text.
    ''' </summary>
    <System.Xml.Serialization.XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups DeliveryDetail records and attachment descriptions under one numeric id;
''' JobDataType.DeliveryGroup holds an array of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryGroupType
    
    ''' <summary>
    ''' Has no Specified partner, so DeliveryGroupId is always written and 0 cannot signal that the
    ''' id was absent.
    ''' </summary>
    Private deliveryGroupIdField As Integer
    
    Private attField As EncodableStringType
    
    Private attachmentInfoField() As AttachmentInfoType
    
    Private deliveryDetailField() As DeliveryDetailType
    
    Private typeField As DGroupType
    
    Public Property DeliveryGroupId() As Integer
        Get
            Return Me.deliveryGroupIdField
        End Get
        Set
            Me.deliveryGroupIdField = value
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
    
    ''' <summary>
    ''' Each entry becomes its own AttachmentInfo element with no wrapper; the written order follows
    ''' the array index, and reading rebuilds the array in document order.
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
    ''' Repeated DeliveryDetail elements map to this array one to one; replacing the array through
    ''' the setter replaces every detail in the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DeliveryDetail")>  _
    Public Property DeliveryDetail() As DeliveryDetailType()
        Get
            Return Me.deliveryDetailField
        End Get
        Set
            Me.deliveryDetailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the group element on every serialization, as the enum's zero
    ''' value when never set.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property type() As DGroupType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one job: ids, billing and reference text, timing, state, fax and voice settings,
''' inbound fax details, extension data and the job's delivery groups, which in turn hold the
''' per-destination records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDataType
    
    Private jobIdField As JobIdType
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
    
    Private deliveryPriorityField As String
    
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike startTimeField and expirationTimeField, this Date has no Specified partner.
    ''' </summary>
    Private entryTimeField As Date
    
    Private expirationTimeField As Date
    
    Private expirationTimeFieldSpecified As Boolean
    
    Private subjectField As EncodableStringType
    
    Private transferNumField() As TransferNumType
    
    Private listsUsedField() As ListIdType
    
    Private userIdField As String
    
    Private postedTimeField As Date
    
    Private postedTimeFieldSpecified As Boolean
    
    Private completionTimeField As Date
    
    Private completionTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' An array because the XML may carry several JobState elements for one job.
    ''' </summary>
    Private jobStateField() As String
    
    Private destinationCountField As String
    
    Private serviceTypeField As String
    
    Private fax2MailServiceField As String
    
    Private jobGroupStatusField As JobGroupStatusTypeType
    
    Private jobGroupStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' Together with previewFieldSpecified this gives three outcomes: absent, True or False.
    ''' </summary>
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
    
    Private emailFromField As EncodableStringType
    
    Private filenameField As EncodableStringType
    
    Private faxModeField As FaxModeType
    
    Private faxModeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs the Class property, whose name must be bracketed because Class is a Visual Basic
    ''' keyword.
    ''' </summary>
    Private classField As String
    
    Private groupNameField As String
    
    Private characterSetField As String
    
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
    
    Private deliveryGroupField() As DeliveryGroupType
    
    ''' <summary>
    ''' Holds the same JobIdType reference as the caller set; JobDeliveryStatusType carries its own
    ''' separate JobId.
    ''' </summary>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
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
    
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' True only when a StartTime element was read or the caller set it; StartTime is not compared
    ''' with ExpirationTime here.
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
    
    ''' <summary>
    ''' With no Specified flag, EntryTime is always written, and an unset value goes out as
    ''' 0001-01-01T00:00:00.
    ''' </summary>
    Public Property EntryTime() As Date
        Get
            Return Me.entryTimeField
        End Get
        Set
            Me.entryTimeField = value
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
    
    ''' <summary>
    ''' False leaves ExpirationTime out even when a real time was assigned to it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ExpirationTimeSpecified() As Boolean
        Get
            Return Me.expirationTimeFieldSpecified
        End Get
        Set
            Me.expirationTimeFieldSpecified = value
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
    
    ''' <summary>
    ''' Written as repeated TransferNum elements without a wrapper, unlike ListsUsed just below.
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
    
    ''' <summary>
    ''' Written inside a ListsUsed wrapper element with one ListId child per entry; a Nothing array
    ''' leaves out the wrapper as well.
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
    
    Public Property UserId() As String
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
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
    
    ''' <summary>
    ''' Set this True together with PostedTime; the setter of PostedTime does not do it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PostedTimeSpecified() As Boolean
        Get
            Return Me.postedTimeFieldSpecified
        End Get
        Set
            Me.postedTimeFieldSpecified = value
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
    ''' A CompletionTime without this flag set is dropped on write, so an unfinished job and an
    ''' unset flag look the same in XML.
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
    
    ''' <summary>
    ''' Each entry becomes one JobState element in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobState")>  _
    Public Property JobState() As String()
        Get
            Return Me.jobStateField
        End Get
        Set
            Me.jobStateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same integer-as-text rule as HotKeyTransferTimeToConnect: the count is not
    ''' checked as a number here and must be parsed by the caller.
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
    
    ''' <summary>
    ''' JobGroupStatus is an enum and so a value type; this flag is the only way to leave it out or
    ''' to learn it was absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property JobGroupStatusSpecified() As Boolean
        Get
            Return Me.jobGroupStatusFieldSpecified
        End Get
        Set
            Me.jobGroupStatusFieldSpecified = value
        End Set
    End Property
    
    Public Property Preview() As Boolean
        Get
            Return Me.previewField
        End Get
        Set
            Me.previewField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Without this flag Preview would always be written, and False could not be told from absent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PreviewSpecified() As Boolean
        Get
            Return Me.previewFieldSpecified
        End Get
        Set
            Me.previewFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' PreviewResult and ComplianceResult are plain text with no link to Preview; either may be
    ''' present when Preview is absent.
    ''' </summary>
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
    ''' Stored as text of unlimited size, so any bitwise test needs the value parsed first; text
    ''' beyond Long.MaxValue does not fit even a Long.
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
    ''' Kept apart from JobFlags; the two are never combined here.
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
    
    Public Property JobWasPaused() As Boolean
        Get
            Return Me.jobWasPausedField
        End Get
        Set
            Me.jobWasPausedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' False leaves JobWasPaused out of the XML even when it holds True.
    ''' </summary>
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
    
    ''' <summary>
    ''' Same tri-state scheme as PreviewSpecified, applied to FaxCoverSheet.
    ''' </summary>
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
    
    ''' <summary>
    ''' FaxMode is an enum value type, so this flag alone decides whether it is written.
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
    
    ''' <summary>
    ''' The brackets only escape the keyword; the XML element is still named Class.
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
    
    Public Property Paced() As Boolean
        Get
            Return Me.pacedField
        End Get
        Set
            Me.pacedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paced and DeliveryPaces are independent; DeliveryPaces may hold text while PacedSpecified is
    ''' False.
    ''' </summary>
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
    
    ''' <summary>
    ''' FaxInFaxID and FaxInDNIS are strings and need no flag; Nothing leaves them out.
    ''' </summary>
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
    ''' FaxInConnectTime of 0 with this flag True is written as 0; with the flag False it is left
    ''' out.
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
    
    ''' <summary>
    ''' Independent of FaxInConnectTimeSpecified, so either inbound fax count may appear alone.
    ''' </summary>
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
    
    ''' <summary>
    ''' Kept apart from StartTime and StartTimeSpecified; neither time is derived from the other.
    ''' </summary>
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
    ''' Same wrapper-plus-ExtSegment layout as DeliveryDetailType.ExtendedDeliveryData, but at job
    ''' level.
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
    ''' Each entry becomes a DeliveryGroup element with no wrapper, so the job's groups appear as
    ''' siblings after the other job elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DeliveryGroup")>  _
    Public Property DeliveryGroup() As DeliveryGroupType()
        Get
            Return Me.deliveryGroupField
        End Get
        Set
            Me.deliveryGroupField = value
        End Set
    End Property
End Class

''' <summary>
''' Outermost record here: one job id, a record status and any number of JobData entries, each
''' leading down to its groups and their per-destination details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDeliveryStatusType
    
    ''' <summary>
    ''' Stored apart from the JobId inside each JobData entry; nothing here checks that they match.
    ''' </summary>
    Private jobIdField As JobIdType
    
    ''' <summary>
    ''' RecStatusType is a class, so Nothing leaves the element out rather than writing a default.
    ''' </summary>
    Private recStatusField As RecStatusType
    
    Private jobDataField() As JobDataType
    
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
    
    ''' <summary>
    ''' Repeated JobData elements without a wrapper; Nothing writes no JobData at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobData")>  _
    Public Property JobData() As JobDataType()
        Get
            Return Me.jobDataField
        End Get
        Set
            Me.jobDataField = value
        End Set
    End Property
End Class
