' Maps the XML of a job-status exchange onto plain .NET classes that XmlSerializer reads and
' writes in both directions. JobDeliveryStatusType holds a job id, a record status and JobDataType
' entries; each JobDataType holds DeliveryGroupType entries, and each group holds
' DeliveryDetailType entries, so a reader walks job, then group, then detail. StatusOptionsType
' carries Boolean switches and two lists of ExtDataFilterTypeExtSegmentFilter. Every getter and
' setter only reads or writes its backing field; the element and attribute layout comes from the
' System.Xml.Serialization attributes. Optional value-typed members come with a Boolean Specified
' partner that the serializer checks on write and sets on read, so a value and its flag must be
' set together.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailType
    
    ''' <summary>
    ''' Ref, like every reference-typed field here, starts as Nothing, and XmlSerializer writes no
    ''' element for a Nothing reference, so an unset Ref is simply absent from the output. Elements
    ''' are written in the order the properties are declared, so moving a property changes the
    ''' element order a receiver sees.
    ''' </summary>
    Private refField As EncodableStringType
    
    ''' <summary>
    ''' The InputDestination and Destination values are separate DestinationType references written
    ''' as two elements; assigning one never changes the other, and nothing here keeps them in step.
    ''' </summary>
    Private inputDestinationField As DestinationType
    
    Private destinationField As DestinationType
    
    Private stateField As StateType
    
    ''' <summary>
    ''' An Integer defaults to 0, so after a read a 0 here cannot by itself tell a sent zero from a
    ''' missing element; primeAltFieldSpecified carries that difference.
    ''' </summary>
    Private primeAltField As Integer
    
    ''' <summary>
    ''' XmlSerializer pairs this with PrimeAlt by the Specified name suffix: on write PrimeAlt is
    ''' emitted only when this is True, and on read it is set True when a PrimeAlt element is
    ''' present. Example: PrimeAlt = 3 with this left False writes no PrimeAlt element at all.
    ''' </summary>
    Private primeAltFieldSpecified As Boolean
    
    Private listIdField As ListIdType
    
    Private coverPageCountField As Integer
    
    ''' <summary>
    ''' Setting CoverPageCount does not touch this flag, so a caller filling in the count must also
    ''' set CoverPageCountSpecified = True or the count is dropped on write.
    ''' </summary>
    Private coverPageCountFieldSpecified As Boolean
    
    Private documentPageCountField As Integer
    
    ''' <summary>
    ''' After a read, check DocumentPageCountSpecified before trusting DocumentPageCount; with the
    ''' flag False the count is 0 whether the sender meant zero or sent nothing.
    ''' </summary>
    Private documentPageCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' An unset Date holds Date.MinValue; it reaches the XML only when FirstAttemptTimeSpecified is
    ''' True, so an unset time is normally left out rather than sent as that minimum.
    ''' </summary>
    Private firstAttemptTimeField As Date
    
    ''' <summary>
    ''' On read this turns True only when a FirstAttemptTime element was present, so code that
    ''' displays attempt times should test it first.
    ''' </summary>
    Private firstAttemptTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Kind of the Date decides how XmlSerializer writes the zone: Utc adds a trailing Z, Local
    ''' adds the local offset, Unspecified adds none, so set Kind deliberately when filling this in.
    ''' </summary>
    Private lastAttemptTimeField As Date
    
    ''' <summary>
    ''' Independent of firstAttemptTimeFieldSpecified: either time may be present without the other,
    ''' and nothing here checks that the last attempt comes after the first.
    ''' </summary>
    Private lastAttemptTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Any Integer, including a negative one, is stored as given; no range check happens in this
    ''' class.
    ''' </summary>
    Private attemptsField As Integer
    
    ''' <summary>
    ''' Attempts = 0 with this True writes an Attempts element containing 0, while with it False
    ''' nothing is written, which is the only way a receiver can tell the two apart.
    ''' </summary>
    Private attemptsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as an object rather than an Integer so a single element can carry both a unit attribute
    ''' and a numeric text body; Nothing omits the DeliveryUnits element entirely.
    ''' </summary>
    Private deliveryUnitsField As DeliveryDetailTypeDeliveryUnits
    
    ''' <summary>
    ''' Same shape as deliveryUnitsField, but its class has a unitSpecified flag, so the unit
    ''' attribute can be left off while the number is still written.
    ''' </summary>
    Private rawDeliveryUnitsField As DeliveryDetailTypeRawDeliveryUnits
    
    ''' <summary>
    ''' Cumulative and per-delivery units are separate objects; nothing here derives one from the
    ''' other or checks that they agree.
    ''' </summary>
    Private cumulativeUnitsField As DeliveryDetailTypeCumulativeUnits
    
    Private rawCumulativeUnitsField As DeliveryDetailTypeRawCumulativeUnits
    
    Private baudRateField As Integer
    
    ''' <summary>
    ''' BaudRate is written only when this is True; on read a False flag means BaudRate is just the
    ''' default 0.
    ''' </summary>
    Private baudRateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Att and FaxTo here belong to one delivery detail; JobDataType and DeliveryGroupType have
    ''' their own Att fields, and nothing copies a job- or group-level value down into a detail.
    ''' </summary>
    Private attField As EncodableStringType
    
    Private faxToField As EncodableStringType
    
    Private localizedDestinationField As LocalizedDestinationType
    
    ''' <summary>
    ''' Each of the four counters that follow is an Integer with its own Specified flag, so any of
    ''' them can be present or absent independently of the others.
    ''' </summary>
    Private messageReplayCountField As Integer
    
    ''' <summary>
    ''' Must be True for MessageReplayCount to be sent, even when the count is a genuine 0.
    ''' </summary>
    Private messageReplayCountFieldSpecified As Boolean
    
    Private fastForwardCountField As Integer
    
    Private fastForwardCountFieldSpecified As Boolean
    
    Private rewindCountField As Integer
    
    Private rewindCountFieldSpecified As Boolean
    
    Private voicePauseCountField As Integer
    
    Private voicePauseCountFieldSpecified As Boolean
    
    ''' <summary>
    ''' VoiceOptOut, TransferNumber and AlternateTransferNumber are plain Strings with no Specified
    ''' flag; a Nothing value omits the element, any other value writes it.
    ''' </summary>
    Private voiceOptOutField As String
    
    Private transferNumberField As String
    
    Private alternateTransferNumberField As String
    
    ''' <summary>
    ''' DataType integer maps to xs:integer, which has no size limit, so the value stays as text;
    ''' callers needing a number must parse it and handle values beyond Integer range themselves.
    ''' </summary>
    Private hotKeyTransferTimeToConnectField As String
    
    ''' <summary>
    ''' XmlElementAttribute on an array flattens it: each entry becomes its own MatchStatus element
    ''' directly under the detail with no wrapper, and Nothing or a zero-length array writes none.
    ''' </summary>
    Private matchStatusField() As String
    
    ''' <summary>
    ''' XmlArrayItemAttribute keeps a wrapper: the array becomes an ExtendedDeliveryData element
    ''' with one ExtSegment child per entry. A zero-length array still writes the empty wrapper,
    ''' Nothing writes nothing, and IsNullable false means Nothing entries are not written as nil
    ''' elements.
    ''' </summary>
    Private extendedDeliveryDataField() As ExtDataTypeExtSegment
    
    Private eventsField As EventsType
    
    ''' <summary>
    ''' xqn is an Integer marked as an attribute with no Specified partner, so it is always written
    ''' on the element, as 0 when never set.
    ''' </summary>
    Private xqnField As Integer
    
    '''<remarks/>
    Public Property Ref() As EncodableStringType
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property InputDestination() As DestinationType
        Get
            Return Me.inputDestinationField
        End Get
        Set
            Me.inputDestinationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Destination() As DestinationType
        Get
            Return Me.destinationField
        End Get
        Set
            Me.destinationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property State() As StateType
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PrimeAlt() As Integer
        Get
            Return Me.primeAltField
        End Get
        Set
            Me.primeAltField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property PrimeAltSpecified() As Boolean
        Get
            Return Me.primeAltFieldSpecified
        End Get
        Set
            Me.primeAltFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CoverPageCount() As Integer
        Get
            Return Me.coverPageCountField
        End Get
        Set
            Me.coverPageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property CoverPageCountSpecified() As Boolean
        Get
            Return Me.coverPageCountFieldSpecified
        End Get
        Set
            Me.coverPageCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DocumentPageCount() As Integer
        Get
            Return Me.documentPageCountField
        End Get
        Set
            Me.documentPageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property DocumentPageCountSpecified() As Boolean
        Get
            Return Me.documentPageCountFieldSpecified
        End Get
        Set
            Me.documentPageCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FirstAttemptTime() As Date
        Get
            Return Me.firstAttemptTimeField
        End Get
        Set
            Me.firstAttemptTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property FirstAttemptTimeSpecified() As Boolean
        Get
            Return Me.firstAttemptTimeFieldSpecified
        End Get
        Set
            Me.firstAttemptTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LastAttemptTime() As Date
        Get
            Return Me.lastAttemptTimeField
        End Get
        Set
            Me.lastAttemptTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property LastAttemptTimeSpecified() As Boolean
        Get
            Return Me.lastAttemptTimeFieldSpecified
        End Get
        Set
            Me.lastAttemptTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Attempts() As Integer
        Get
            Return Me.attemptsField
        End Get
        Set
            Me.attemptsField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property AttemptsSpecified() As Boolean
        Get
            Return Me.attemptsFieldSpecified
        End Get
        Set
            Me.attemptsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DeliveryUnits() As DeliveryDetailTypeDeliveryUnits
        Get
            Return Me.deliveryUnitsField
        End Get
        Set
            Me.deliveryUnitsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RawDeliveryUnits() As DeliveryDetailTypeRawDeliveryUnits
        Get
            Return Me.rawDeliveryUnitsField
        End Get
        Set
            Me.rawDeliveryUnitsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CumulativeUnits() As DeliveryDetailTypeCumulativeUnits
        Get
            Return Me.cumulativeUnitsField
        End Get
        Set
            Me.cumulativeUnitsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RawCumulativeUnits() As DeliveryDetailTypeRawCumulativeUnits
        Get
            Return Me.rawCumulativeUnitsField
        End Get
        Set
            Me.rawCumulativeUnitsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BaudRate() As Integer
        Get
            Return Me.baudRateField
        End Get
        Set
            Me.baudRateField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property BaudRateSpecified() As Boolean
        Get
            Return Me.baudRateFieldSpecified
        End Get
        Set
            Me.baudRateFieldSpecified = value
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
    Public Property LocalizedDestination() As LocalizedDestinationType
        Get
            Return Me.localizedDestinationField
        End Get
        Set
            Me.localizedDestinationField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MessageReplayCount() As Integer
        Get
            Return Me.messageReplayCountField
        End Get
        Set
            Me.messageReplayCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property MessageReplayCountSpecified() As Boolean
        Get
            Return Me.messageReplayCountFieldSpecified
        End Get
        Set
            Me.messageReplayCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FastForwardCount() As Integer
        Get
            Return Me.fastForwardCountField
        End Get
        Set
            Me.fastForwardCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property FastForwardCountSpecified() As Boolean
        Get
            Return Me.fastForwardCountFieldSpecified
        End Get
        Set
            Me.fastForwardCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RewindCount() As Integer
        Get
            Return Me.rewindCountField
        End Get
        Set
            Me.rewindCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property RewindCountSpecified() As Boolean
        Get
            Return Me.rewindCountFieldSpecified
        End Get
        Set
            Me.rewindCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VoicePauseCount() As Integer
        Get
            Return Me.voicePauseCountField
        End Get
        Set
            Me.voicePauseCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property VoicePauseCountSpecified() As Boolean
        Get
            Return Me.voicePauseCountFieldSpecified
        End Get
        Set
            Me.voicePauseCountFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VoiceOptOut() As String
        Get
            Return Me.voiceOptOutField
        End Get
        Set
            Me.voiceOptOutField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransferNumber() As String
        Get
            Return Me.transferNumberField
        End Get
        Set
            Me.transferNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property AlternateTransferNumber() As String
        Get
            Return Me.alternateTransferNumberField
        End Get
        Set
            Me.alternateTransferNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElementAttribute(DataType:="integer")>  _
    Public Property HotKeyTransferTimeToConnect() As String
        Get
            Return Me.hotKeyTransferTimeToConnectField
        End Get
        Set
            Me.hotKeyTransferTimeToConnectField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElementAttribute("MatchStatus")>  _
    Public Property MatchStatus() As String()
        Get
            ' The getter hands back the stored array itself, so a caller who edits its entries
            ' changes what this object will later serialize.
            Return Me.matchStatusField
        End Get
        Set
            Me.matchStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlArrayItemAttribute("ExtSegment", IsNullable:=false)>  _
    Public Property ExtendedDeliveryData() As ExtDataTypeExtSegment()
        Get
            Return Me.extendedDeliveryDataField
        End Get
        Set
            Me.extendedDeliveryDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Events() As EventsType
        Get
            Return Me.eventsField
        End Get
        Set
            Me.eventsField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlAttributeAttribute()>  _
    Public Property xqn() As Integer
        Get
            Return Me.xqnField
        End Get
        Set
            Me.xqnField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeDeliveryUnits
    
    ''' <summary>
    ''' Unlike the Raw variants, this class has no unitSpecified partner, so nothing here lets the
    ''' unit attribute be suppressed.
    ''' </summary>
    Private unitField As DeliveryUnitType
    
    ''' <summary>
    ''' XmlTextAttribute makes Value the element's text content next to the unit attribute; on read
    ''' that text must parse as an Integer or deserialization fails with an
    ''' InvalidOperationException.
    ''' </summary>
    Private valueField As Integer
    
    '''<remarks/>
    <XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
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
 XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeRawDeliveryUnits
    
    ''' <summary>
    ''' Same unit attribute as in DeliveryUnits, but gated by unitFieldSpecified below.
    ''' </summary>
    Private unitField As DeliveryUnitType
    
    ''' <summary>
    ''' The unit attribute is written only when this is True. Example: Value = 40 with the flag
    ''' False writes the text 40 with no unit attribute.
    ''' </summary>
    Private unitFieldSpecified As Boolean
    
    Private valueField As Integer
    
    '''<remarks/>
    <XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property unitSpecified() As Boolean
        Get
            Return Me.unitFieldSpecified
        End Get
        Set
            Me.unitFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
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
 XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeCumulativeUnits
    
    ''' <summary>
    ''' Same layout as DeliveryDetailTypeDeliveryUnits, but it is a distinct class, so an instance
    ''' of one cannot be assigned to the other's property.
    ''' </summary>
    Private unitField As DeliveryUnitType
    
    ''' <summary>
    ''' A text body larger than Integer.MaxValue cannot be read into this field and makes
    ''' deserialization fail.
    ''' </summary>
    Private valueField As Integer
    
    '''<remarks/>
    <XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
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
 XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryDetailTypeRawCumulativeUnits
    
    Private unitField As DeliveryUnitType
    
    ''' <summary>
    ''' On read XmlSerializer sets this True only when the unit attribute was present, so code can
    ''' tell a missing unit from the default value of unitField.
    ''' </summary>
    Private unitFieldSpecified As Boolean
    
    Private valueField As Integer
    
    '''<remarks/>
    <XmlAttributeAttribute()>  _
    Public Property unit() As DeliveryUnitType
        Get
            Return Me.unitField
        End Get
        Set
            Me.unitField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property unitSpecified() As Boolean
        Get
            Return Me.unitFieldSpecified
        End Get
        Set
            Me.unitFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlTextAttribute()>  _
    Public Property Value() As Integer
        Get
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
 XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeliveryGroupType
    
    ''' <summary>
    ''' No Specified partner, so every DeliveryGroup element carries DeliveryGroupId, as 0 when
    ''' never set.
    ''' </summary>
    Private deliveryGroupIdField As Integer
    
    Private attField As EncodableStringType
    
    ''' <summary>
    ''' Each entry becomes a sibling AttachmentInfo element inside the group; when a read finds
    ''' none, the array stays Nothing, so loops over it need a Nothing check.
    ''' </summary>
    Private attachmentInfoField() As AttachmentInfoType
    
    ''' <summary>
    ''' The detail level of the job, group, detail nesting: entries appear as repeated
    ''' DeliveryDetail elements in array order, and a read keeps that order.
    ''' </summary>
    Private deliveryDetailField() As DeliveryDetailType
    
    ''' <summary>
    ''' Written as an attribute on the group element rather than as a child element.
    ''' </summary>
    Private typeField As DGroupType
    
    '''<remarks/>
    Public Property DeliveryGroupId() As Integer
        Get
            Return Me.deliveryGroupIdField
        End Get
        Set
            Me.deliveryGroupIdField = value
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
    <XmlElementAttribute("AttachmentInfo")>  _
    Public Property AttachmentInfo() As AttachmentInfoType()
        Get
            Return Me.attachmentInfoField
        End Get
        Set
            Me.attachmentInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElementAttribute("DeliveryDetail")>  _
    Public Property DeliveryDetail() As DeliveryDetailType()
        Get
            Return Me.deliveryDetailField
        End Get
        Set
            Me.deliveryDetailField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlAttributeAttribute()>  _
    Public Property type() As DGroupType
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDataType
    
    ''' <summary>
    ''' JobDeliveryStatusType has its own JobId next to its JobData list; the two are set separately
    ''' and nothing here checks that they match.
    ''' </summary>
    Private jobIdField As JobIdType
    
    Private billingCodeField As EncodableStringType
    
    Private customerReferenceField As EncodableStringType
    
    Private deliveryPriorityField As String
    
    ''' <summary>
    ''' StartTime reaches the XML only when StartTimeSpecified is True.
    ''' </summary>
    Private startTimeField As Date
    
    Private startTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' EntryTime has no Specified flag, so it is always written; a JobDataType built in code
    ''' without setting it sends Date.MinValue.
    ''' </summary>
    Private entryTimeField As Date
    
    Private expirationTimeField As Date
    
    ''' <summary>
    ''' Must be set together with ExpirationTime; setting only the time leaves the expiration out of
    ''' the output.
    ''' </summary>
    Private expirationTimeFieldSpecified As Boolean
    
    Private subjectField As EncodableStringType
    
    ''' <summary>
    ''' Written as repeated TransferNum elements; this is separate from the TransferNumber strings
    ''' on each delivery detail.
    ''' </summary>
    Private transferNumField() As TransferNumType
    
    ''' <summary>
    ''' Written as a ListsUsed wrapper holding one ListId child per entry; Nothing omits the
    ''' wrapper, a zero-length array writes it empty.
    ''' </summary>
    Private listsUsedField() As ListIdType
    
    Private userIdField As String
    
    Private postedTimeField As Date
    
    Private postedTimeFieldSpecified As Boolean
    
    Private completionTimeField As Date
    
    ''' <summary>
    ''' Treat CompletionTime as meaningful only when CompletionTimeSpecified is True; otherwise it
    ''' holds Date.MinValue.
    ''' </summary>
    Private completionTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' A String array flattened to repeated JobState elements, so one job can report several
    ''' states, in the order they appear in the XML.
    ''' </summary>
    Private jobStateField() As String
    
    ''' <summary>
    ''' An xs:integer kept as text; parse it before comparing with counts elsewhere, and use a wider
    ''' type than Integer if values can exceed Integer.MaxValue.
    ''' </summary>
    Private destinationCountField As String
    
    Private serviceTypeField As String
    
    Private fax2MailServiceField As String
    
    Private jobGroupStatusField As JobGroupStatusTypeType
    
    ''' <summary>
    ''' Must be True for JobGroupStatus to be written; on read it shows whether the element was
    ''' present.
    ''' </summary>
    Private jobGroupStatusFieldSpecified As Boolean
    
    ''' <summary>
    ''' False is also the default, so PreviewSpecified is the only way to tell an explicit false
    ''' from an absent element; a read with no Preview element leaves both False.
    ''' </summary>
    Private previewField As Boolean
    
    Private previewFieldSpecified As Boolean
    
    Private previewResultField As String
    
    Private complianceResultField As String
    
    ''' <summary>
    ''' JobFlags and JobFlags2 are xs:integer values kept as text; any testing of their contents
    ''' means parsing them first, which this class does not do.
    ''' </summary>
    Private jobFlagsField As String
    
    Private jobFlags2Field As String
    
    ''' <summary>
    ''' Same Boolean-plus-flag pattern as Preview: without JobWasPausedSpecified a False here is
    ''' ambiguous.
    ''' </summary>
    Private jobWasPausedField As Boolean
    
    Private jobWasPausedFieldSpecified As Boolean
    
    Private faxCoverSheetField As Boolean
    
    Private faxCoverSheetFieldSpecified As Boolean
    
    Private attField As EncodableStringType
    
    Private faxToField As EncodableStringType
    
    Private emailFromField As EncodableStringType
    
    Private filenameField As EncodableStringType
    
    ''' <summary>
    ''' FaxMode is written only when FaxModeSpecified is True.
    ''' </summary>
    Private faxModeField As FaxModeType
    
    Private faxModeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Backs the property [Class]; the brackets escape the Visual Basic keyword, and XmlSerializer
    ''' still uses the plain name Class for the element.
    ''' </summary>
    Private classField As String
    
    Private groupNameField As String
    
    Private characterSetField As String
    
    ''' <summary>
    ''' Paced and DeliveryPaces are stored separately; nothing here stops DeliveryPaces being set
    ''' while Paced is False.
    ''' </summary>
    Private pacedField As Boolean
    
    Private pacedFieldSpecified As Boolean
    
    Private deliveryPacesField As String
    
    Private faxInFaxIDField As String
    
    Private faxInDNISField As String
    
    ''' <summary>
    ''' FaxInConnectTime and FaxInPageCount each have their own Specified flag, so either can be
    ''' sent without the other.
    ''' </summary>
    Private faxInConnectTimeField As Integer
    
    Private faxInConnectTimeFieldSpecified As Boolean
    
    Private faxInPageCountField As Integer
    
    Private faxInPageCountFieldSpecified As Boolean
    
    Private areaCodeRecipOmittedField As String
    
    Private retryAlgorithmField As String
    
    ''' <summary>
    ''' Kept separately from StartTime with its own flag; no conversion between the two times
    ''' happens here.
    ''' </summary>
    Private recipientLocaleStartTimeField As Date
    
    Private recipientLocaleStartTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same wrapper layout as ExtendedDeliveryData, an ExtendedJobData element holding ExtSegment
    ''' children, but attached at the job level.
    ''' </summary>
    Private extendedJobDataField() As ExtDataTypeExtSegment
    
    ''' <summary>
    ''' The group level of the nesting, flattened into repeated DeliveryGroup elements directly
    ''' under the job; order is kept on read, and none present leaves Nothing.
    ''' </summary>
    Private deliveryGroupField() As DeliveryGroupType
    
    '''<remarks/>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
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
    Public Property DeliveryPriority() As String
        Get
            Return Me.deliveryPriorityField
        End Get
        Set
            Me.deliveryPriorityField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StartTime() As Date
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property StartTimeSpecified() As Boolean
        Get
            Return Me.startTimeFieldSpecified
        End Get
        Set
            Me.startTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EntryTime() As Date
        Get
            Return Me.entryTimeField
        End Get
        Set
            Me.entryTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ExpirationTime() As Date
        Get
            Return Me.expirationTimeField
        End Get
        Set
            Me.expirationTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property ExpirationTimeSpecified() As Boolean
        Get
            Return Me.expirationTimeFieldSpecified
        End Get
        Set
            Me.expirationTimeFieldSpecified = value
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
    <XmlElementAttribute("TransferNum")>  _
    Public Property TransferNum() As TransferNumType()
        Get
            Return Me.transferNumField
        End Get
        Set
            Me.transferNumField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlArrayItemAttribute("ListId", IsNullable:=false)>  _
    Public Property ListsUsed() As ListIdType()
        Get
            Return Me.listsUsedField
        End Get
        Set
            Me.listsUsedField = value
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
    Public Property PostedTime() As Date
        Get
            Return Me.postedTimeField
        End Get
        Set
            Me.postedTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property PostedTimeSpecified() As Boolean
        Get
            Return Me.postedTimeFieldSpecified
        End Get
        Set
            Me.postedTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CompletionTime() As Date
        Get
            Return Me.completionTimeField
        End Get
        Set
            Me.completionTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property CompletionTimeSpecified() As Boolean
        Get
            Return Me.completionTimeFieldSpecified
        End Get
        Set
            Me.completionTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElementAttribute("JobState")>  _
    Public Property JobState() As String()
        Get
            Return Me.jobStateField
        End Get
        Set
            Me.jobStateField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElementAttribute(DataType:="integer")>  _
    Public Property DestinationCount() As String
        Get
            Return Me.destinationCountField
        End Get
        Set
            Me.destinationCountField = value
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
            Return Me.jobGroupStatusField
        End Get
        Set
            Me.jobGroupStatusField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            Return Me.previewField
        End Get
        Set
            Me.previewField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
    <XmlElementAttribute(DataType:="integer")>  _
    Public Property JobFlags() As String
        Get
            Return Me.jobFlagsField
        End Get
        Set
            Me.jobFlagsField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElementAttribute(DataType:="integer")>  _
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
            Return Me.jobWasPausedField
        End Get
        Set
            Me.jobWasPausedField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            Return Me.faxCoverSheetField
        End Get
        Set
            Me.faxCoverSheetField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            Return Me.faxModeField
        End Get
        Set
            Me.faxModeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
    Public Property Paced() As Boolean
        Get
            Return Me.pacedField
        End Get
        Set
            Me.pacedField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            Return Me.faxInConnectTimeField
        End Get
        Set
            Me.faxInConnectTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            Return Me.faxInPageCountField
        End Get
        Set
            Me.faxInPageCountField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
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
            Return Me.recipientLocaleStartTimeField
        End Get
        Set
            Me.recipientLocaleStartTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property RecipientLocaleStartTimeSpecified() As Boolean
        Get
            Return Me.recipientLocaleStartTimeFieldSpecified
        End Get
        Set
            Me.recipientLocaleStartTimeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlArrayItemAttribute("ExtSegment", IsNullable:=false)>  _
    Public Property ExtendedJobData() As ExtDataTypeExtSegment()
        Get
            Return Me.extendedJobDataField
        End Get
        Set
            Me.extendedJobDataField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlElementAttribute("DeliveryGroup")>  _
    Public Property DeliveryGroup() As DeliveryGroupType()
        Get
            Return Me.deliveryGroupField
        End Get
        Set
            Me.deliveryGroupField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDeliveryStatusType
    
    ''' <summary>
    ''' Set independently of the JobId values inside each JobData entry.
    ''' </summary>
    Private jobIdField As JobIdType
    
    Private recStatusField As RecStatusType
    
    ''' <summary>
    ''' Repeated JobData elements, so one status record may carry several JobDataType entries; a
    ''' read with none leaves this Nothing.
    ''' </summary>
    Private jobDataField() As JobDataType
    
    '''<remarks/>
    Public Property JobId() As JobIdType
        Get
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
    <XmlElementAttribute("JobData")>  _
    Public Property JobData() As JobDataType()
        Get
            ' The array is returned as stored, not rebuilt, so replacing entries in place changes
            ' this object's content.
            Return Me.jobDataField
        End Get
        Set
            Me.jobDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StatusOptionsType
    
    ''' <summary>
    ''' AllDeliveryGroups is sent only when AllDeliveryGroupsSpecified is True, so False and not
    ''' sent are different requests on the wire.
    ''' </summary>
    Private allDeliveryGroupsField As Boolean
    
    Private allDeliveryGroupsFieldSpecified As Boolean
    
    ''' <summary>
    ''' UseBase64 and UseBinary are independent flags; nothing here prevents both being True at the
    ''' same time.
    ''' </summary>
    Private useBase64Field As Boolean
    
    Private useBase64FieldSpecified As Boolean
    
    Private useBinaryField As Boolean
    
    Private useBinaryFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written as an IncludeExtendedJobData wrapper with ExtSegmentFilter children; Nothing omits
    ''' the wrapper, while a zero-length array writes an empty one, so the two may be read
    ''' differently by a receiver.
    ''' </summary>
    Private includeExtendedJobDataField() As ExtDataFilterTypeExtSegmentFilter
    
    ''' <summary>
    ''' Same element type and wrapper rule as the job-level list, applied under
    ''' IncludeExtendedDeliveryData.
    ''' </summary>
    Private includeExtendedDeliveryDataField() As ExtDataFilterTypeExtSegmentFilter
    
    '''<remarks/>
    Public Property AllDeliveryGroups() As Boolean
        Get
            Return Me.allDeliveryGroupsField
        End Get
        Set
            Me.allDeliveryGroupsField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property AllDeliveryGroupsSpecified() As Boolean
        Get
            Return Me.allDeliveryGroupsFieldSpecified
        End Get
        Set
            Me.allDeliveryGroupsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property UseBase64Specified() As Boolean
        Get
            Return Me.useBase64FieldSpecified
        End Get
        Set
            Me.useBase64FieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlIgnoreAttribute()>  _
    Public Property UseBinarySpecified() As Boolean
        Get
            Return Me.useBinaryFieldSpecified
        End Get
        Set
            Me.useBinaryFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlArrayItemAttribute("ExtSegmentFilter", IsNullable:=false)>  _
    Public Property IncludeExtendedJobData() As ExtDataFilterTypeExtSegmentFilter()
        Get
            Return Me.includeExtendedJobDataField
        End Get
        Set
            Me.includeExtendedJobDataField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlArrayItemAttribute("ExtSegmentFilter", IsNullable:=false)>  _
    Public Property IncludeExtendedDeliveryData() As ExtDataFilterTypeExtSegmentFilter()
        Get
            Return Me.includeExtendedDeliveryDataField
        End Get
        Set
            Me.includeExtendedDeliveryDataField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ExtDataFilterTypeExtSegmentFilter
    
    ''' <summary>
    ''' Each entry becomes a repeated ExtPropFilter element directly inside the ExtSegmentFilter
    ''' element, with no wrapper.
    ''' </summary>
    Private extPropFilterField() As ExtDataFilterTypeExtSegmentFilterExtPropFilter
    
    ''' <summary>
    ''' Written as an attribute on the ExtSegmentFilter element; a Nothing name leaves the attribute
    ''' out entirely.
    ''' </summary>
    Private nameField As String
    
    '''<remarks/>
    <XmlElementAttribute("ExtPropFilter")>  _
    Public Property ExtPropFilter() As ExtDataFilterTypeExtSegmentFilterExtPropFilter()
        Get
            Return Me.extPropFilterField
        End Get
        Set
            Me.extPropFilterField = value
        End Set
    End Property
    
    '''<remarks/>
    <XmlAttributeAttribute()>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
End Class
