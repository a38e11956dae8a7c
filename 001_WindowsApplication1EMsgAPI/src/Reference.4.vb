' Defines plain data classes that XmlSerializer turns into XML elements and reads back, all in one
' shared namespace. Together they describe a message job: fax options, delivery timing and
' blackout schedules, de-duplication, encryption flags, data-feed choice, and status records for
' job review and pause or resume. MessageType is the root. It holds a JobOptionsType, which in
' turn holds DeliveryType, EncryptOptionsType, DeDuplicateType, BlackoutScheduleType arrays and
' one channel-options object. Every property only reads or writes a private backing field, with no
' validation or checks between fields. Optional value-typed members are paired with a Boolean
' ...Specified flag, and the value reaches the XML only while that flag is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlType puts the class's elements in the shared namespace so they match the rest of the tree.
''' Serializable lets runtime formatters copy its private fields. DebuggerStepThrough makes the
''' debugger step over these accessors, and DesignerCategory("code") makes the IDE open the file as
''' code instead of in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class FaxBannerFxOptionType
    
    ''' <summary>
    ''' Enum fields start at the member with value 0, so an unset UseBannerFx cannot be told apart
    ''' from a deliberate choice of that member without the flag below.
    ''' </summary>
    Private useBannerFxField As YesNo
    
    ''' <summary>
    ''' Starts False and becomes True when the deserializer meets a UseBannerFx element. While
    ''' False, XmlSerializer leaves UseBannerFx out of the output even if a value was assigned.
    ''' </summary>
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
            ' Setting the value does not set UseBannerFxSpecified. Callers must set both, or the
            ' value is silently dropped on serialization.
            Me.useBannerFxField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML, while XmlSerializer still finds it by the
    ''' Name+Specified pattern and uses it to decide whether to write UseBannerFx.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBannerFxSpecified() As Boolean
        Get
            Return Me.useBannerFxFieldSpecified
        End Get
        Set
            Me.useBannerFxFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' String is a reference type, so no flag is needed here. Nothing means the element is omitted.
    ''' </summary>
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
    
    ''' <summary>
    ''' Same pattern as UseBannerFxSpecified. For example, BannerFxPlacement set but this flag left
    ''' False produces XML with no BannerFxPlacement element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BannerFxPlacementSpecified() As Boolean
        Get
            Return Me.bannerFxPlacementFieldSpecified
        End Get
        Set
            Me.bannerFxPlacementFieldSpecified = value
        End Set
    End Property
    
    Public Property BannerFxOnCover() As YesNo
        Get
            Return Me.bannerFxOnCoverField
        End Get
        Set
            Me.bannerFxOnCoverField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Guards BannerFxOnCover the same way. Each of the three optional enum members on this class
    ''' is controlled separately.
    ''' </summary>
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

''' <summary>
''' Cover-sheet settings for a fax. Unlike the banner class, this one has no ...Specified flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class FaxCoversheetOptionType
    
    ''' <summary>
    ''' There is no UseCoversheetSpecified partner, so this enum is written on every serialization,
    ''' even when left at its 0-valued default.
    ''' </summary>
    Private useCoversheetField As YesNo
    
    Private coversheetNameField As String
    
    ''' <summary>
    ''' EncodableStringType members are objects. Each one left as Nothing is omitted rather than
    ''' written empty.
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
''' Fax channel options. An instance goes into JobOptionsType.Item and is written there as a
''' FaxOptions element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class FaxOptionsType
    
    ''' <summary>
    ''' The nested option objects below are written as child elements only when they are not
    ''' Nothing.
    ''' </summary>
    Private faxCoversheetField As FaxCoversheetOptionType
    
    Private subjectField As EncodableStringType
    
    Private pilotlineField As FaxPilotlineOptionType
    
    Private bannerFXField As FaxBannerFxOptionType
    
    Private faxModeField As FaxModeType
    
    ''' <summary>
    ''' Controls whether FaxMode is written. It follows the same rules as the other ...Specified
    ''' flags.
    ''' </summary>
    Private faxModeFieldSpecified As Boolean
    
    Private letterheadField As String
    
    Private pageOrientationField As PageOrientationType
    
    Private pageOrientationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as free text. Nothing in this class parses or checks its format.
    ''' </summary>
    Private deliveryRetryPatternField As String
    
    ''' <summary>
    ''' Backing array for FaxJobExtensions. Nothing and an empty array serialize differently, as
    ''' described on the property.
    ''' </summary>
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
    ''' Must be set to True along with FaxMode for the mode to appear in the XML.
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
    
    ''' <summary>
    ''' Same pairing for PageOrientation. With this flag False, the element is omitted no matter
    ''' what PageOrientation holds.
    ''' </summary>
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
    ''' Written as a FaxJobExtensions wrapper element with one Segment child per array entry. A
    ''' Nothing array writes no wrapper, an empty array writes an empty wrapper, and
    ''' IsNullable:=false means null entries are not written as nil Segment elements.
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
''' One time window on a week day, used inside BlackoutScheduleType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class WeekDayIntervalType
    
    ''' <summary>
    ''' Begin and end are plain strings. This class does not check their format or that the begin
    ''' comes before the end.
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
    ''' XmlAttribute writes the day as an attribute named weekDay on the WeekDayInterval element,
    ''' not as a child element. The lowercase property name becomes the attribute name as it stands.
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
    ''' The Specified pattern works for attributes too. While False, the weekDay attribute is left
    ''' off.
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
''' A blackout schedule: a list of week-day intervals plus an optional address-type attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class BlackoutScheduleType
    
    ''' <summary>
    ''' Backing array for WeekDayInterval. Unlike the XmlArrayItem properties in this file, it is
    ''' written without a wrapper element.
    ''' </summary>
    Private weekDayIntervalField() As WeekDayIntervalType
    
    Private addrTypeField As BlackoutAddressType
    
    Private addrTypeFieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlElement on an array flattens it. For example, two intervals become two sibling
    ''' WeekDayInterval elements directly inside the schedule element, with no enclosing list
    ''' element. On reading, each such element is appended in document order.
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
    ''' Written as the addrType attribute of the schedule element, and only while addrTypeSpecified
    ''' is True.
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
''' One de-duplication key: the segment attribute names a field and the text content holds its
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeDuplicateFieldType
    
    Private segmentField As String
    
    Private valueField As String
    
    ''' <summary>
    ''' Becomes the segment attribute of the DeDuplicateField element.
    ''' </summary>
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
    ''' XmlText makes this the element's inner text. For example, segment "Name" and Value "Smith"
    ''' are written as a DeDuplicateField element with segment="Name" and text Smith.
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
''' Groups DeDuplicateFieldType entries with an optional deDupOption attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DeDuplicateType
    
    ''' <summary>
    ''' Written as repeated DeDuplicateField elements directly under the parent, with no wrapper,
    ''' because of the XmlElement attribute on the property.
    ''' </summary>
    Private deDuplicateFieldField() As DeDuplicateFieldType
    
    Private deDupOptionField As DeDupOptionType
    
    Private deDupOptionFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute("DeDuplicateField")>  _
    Public Property DeDuplicateField() As DeDuplicateFieldType()
        Get
            Return Me.deDuplicateFieldField
        End Get
        Set
            Me.deDuplicateFieldField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the DeDuplicate element, guarded by deDupOptionSpecified.
    ''' </summary>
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
''' Carries a single attribute, so its element has no child content. With datafeedName left as
''' Nothing, the element is written with no attributes at all.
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

''' <summary>
''' Wraps one DDSProcessType. The single XmlElement mapping means the child is always named
''' DDSProcess and no other type is accepted there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DatafeedOptionsType
    
    Private itemField As DDSProcessType
    
    ''' <summary>
    ''' Only DDSProcessType has an element name mapped here, so the property holds at most one
    ''' DDSProcess child. Nothing writes an empty DatafeedOptions element.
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
''' Three independent encryption switches, each with its own ...Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class EncryptOptionsType
    
    ''' <summary>
    ''' Boolean defaults to False, so without the flag an explicit False could not be told apart
    ''' from "not given".
    ''' </summary>
    Private encryptDocField As Boolean
    
    ''' <summary>
    ''' To send an explicit false, set EncryptDoc = False and EncryptDocSpecified = True. With the
    ''' flag False, the element is omitted entirely.
    ''' </summary>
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
    
    ''' <summary>
    ''' Setting EncryptDoc does not touch this flag. The two are independent and must both be set.
    ''' </summary>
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
    
    ''' <summary>
    ''' Controls EncryptReportDoc separately from the other two switches.
    ''' </summary>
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
    
    ''' <summary>
    ''' Controls EncryptRecipientList. After deserialization, True here means the element was
    ''' present in the input.
    ''' </summary>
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
''' Delivery timing: an optional schedule value plus optional start and stop times.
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
    ''' Date defaults to Date.MinValue, so StartTime must be paired with StartTimeSpecified to be
    ''' written.
    ''' </summary>
    Private startTimeField As Date
    
    ''' <summary>
    ''' While False, StartTime is omitted however it was set.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlSerializer writes a Date as an xs:dateTime string. The value's Kind decides the suffix:
    ''' Utc adds Z, Local adds the machine's offset, Unspecified adds none.
    ''' </summary>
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
    
    ''' <summary>
    ''' Nothing in this class requires StopTime to be later than StartTime. Any pair of values is
    ''' serialized as given.
    ''' </summary>
    Public Property StopTime() As Date
        Get
            Return Me.stopTimeField
        End Get
        Set
            Me.stopTimeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls StopTime independently of StartTimeSpecified, so either time can be sent alone.
    ''' </summary>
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
''' Job-level settings shared by every destination of a message. Most members are nested option
''' objects written only when not Nothing.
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
    ''' Backing value for PriorityBoost. It is written only when PriorityBoostSpecified is True.
    ''' </summary>
    Private priorityBoostField As Boolean
    
    Private priorityBoostFieldSpecified As Boolean
    
    Private deDuplicateField As DeDuplicateType
    
    ''' <summary>
    ''' Backing array for DeliveryBlackout, written inside a wrapper element as described on the
    ''' property.
    ''' </summary>
    Private deliveryBlackoutField() As BlackoutScheduleType
    
    ''' <summary>
    ''' Typed as Object because it may hold any one of the six channel-option classes mapped on
    ''' Item.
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
    
    ''' <summary>
    ''' Must be True for PriorityBoost to be written, including when PriorityBoost is False.
    ''' </summary>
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
    
    ''' <summary>
    ''' Unlike BlackoutScheduleType.WeekDayInterval, this array gets a DeliveryBlackout wrapper with
    ''' BlackoutSchedule children. Null entries are not written as nil elements.
    ''' </summary>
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
    ''' Maps a choice of elements. On output, the element name comes from the runtime type of the
    ''' stored object; for example, a FaxOptionsType instance is written as FaxOptions. On input,
    ''' the element name picks the class to create. Storing an object of a type not listed makes
    ''' XmlSerializer throw InvalidOperationException when serializing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VoiceOptions", GetType(VoiceOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("MailMergeFaxOptions", GetType(MailMergeFaxOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("FaxOptions", GetType(FaxOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("EnhancedEmailOptions", GetType(EnhancedEmailOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("EmailOptions", GetType(EmailOptionsType)),  _
     System.Xml.Serialization.XmlElementAttribute("SmsOptions", GetType(SmsOptionsType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Job-wide extension segments, written like FaxJobExtensions: a JobExtensions wrapper with
    ''' Segment children.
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
''' The top-level message: an id, job options, destinations, report options, content parts and a
''' preview string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class MessageType
    
    ''' <summary>
    ''' Kept as plain text and not checked here for format or uniqueness.
    ''' </summary>
    Private messageIdField As String
    
    Private jobOptionsField As JobOptionsType
    
    ''' <summary>
    ''' Typed as the DeliveryItemType base so that one array can mix the destination subclasses
    ''' mapped on the property.
    ''' </summary>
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
    ''' Each entry's element name inside the Destinations wrapper comes from its runtime type. For
    ''' example, an array holding a FaxType and then an SmsType is written as a Fax element followed
    ''' by an Sms element, in array order. Only the eleven mapped types have element names, and null
    ''' entries are skipped rather than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false)>  _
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
    ''' Written as a Contents wrapper with one Part child per ContentPartType, in array order.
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
    
    ''' <summary>
    ''' Plain string. Nothing omits the Preview element.
    ''' </summary>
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
''' Status of one record under review, with an optional review action.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ReviewRecStatusType
    
    ''' <summary>
    ''' The object-typed members here are written only when not Nothing.
    ''' </summary>
    Private recStatusField As RecStatusType
    
    Private jobIdField As JobIdType
    
    Private actionField As ReviewActionType
    
    ''' <summary>
    ''' Lets a status omit Action. JobReviewItemType.Action has no such flag and is written every
    ''' time.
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
    
    ''' <summary>
    ''' Written only while ActionSpecified is True. Otherwise the status carries no action element.
    ''' </summary>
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
''' One review request: a job id, the action to apply and an optional comment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobReviewItemType
    
    Private jobIdField As JobIdType
    
    ''' <summary>
    ''' There is no ActionSpecified partner, so the action is written on every serialization, even
    ''' when left at its 0-valued default.
    ''' </summary>
    Private actionField As ReviewActionType
    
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
    
    ''' <summary>
    ''' Nothing omits the Comment element. An empty string writes an empty one.
    ''' </summary>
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
''' Pairs a job id with a record status. Both members are objects, omitted from the XML when left as
''' Nothing.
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
    
    ''' <summary>
    ''' Nothing in this class ties this status to the JobId value. The two are set independently.
    ''' </summary>
    Public Property RecStatus() As RecStatusType
        Get
            Return Me.recStatusField
        End Get
        Set
            Me.recStatusField = value
        End Set
    End Property
End Class
