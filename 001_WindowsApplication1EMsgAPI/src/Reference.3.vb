' Holds plain data classes that System.Xml.Serialization.XmlSerializer turns into XML and reads
' back: one content item, four report settings, and option groups for SMS, voice, call control,
' two email forms, mail-merge fax and pilotline text. Every property only returns or stores its
' private field, so all behaviour comes from the serialization attributes and from caller code.
' Objects nest by reference: ReportOptionsType holds four report objects, VoiceOptionsType holds a
' CallControlOptionsType with an array of CallControlType, and MailMergeFaxOptionsType holds a
' FaxPilotlineOptionType. Optional members with an XxxSpecified partner need the caller to set
' both, because no setter touches the flag.
Option Strict Off
Option Explicit On


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ContentPartType
    
    ''' <summary>
    ''' Holds a DocumentType or a String, never both; the runtime type of this value alone decides
    ''' which XML element appears, so the class needs no separate choice field.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' Keeps its type's default until assigned, and it is written only while
    ''' treatmentFieldSpecified is True.
    ''' </summary>
    Private treatmentField As TreatmentType
    
    ''' <summary>
    ''' Starts False, so a new ContentPartType leaves out Treatment even after Treatment is
    ''' assigned, until TreatmentSpecified is also set to True.
    ''' </summary>
    Private treatmentFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference-typed, so it needs no Specified flag: Nothing leaves the element out and any
    ''' object writes it.
    ''' </summary>
    Private pullfileOptionsField As PullfileOptionsType
    
    ''' <summary>
    ''' XmlSerializer picks the element by runtime type: a DocumentType is written as Document, a
    ''' String as DocRef, Nothing writes neither, and any other type makes serialization throw
    ''' InvalidOperationException. On read, whichever of the two elements is present sets Item to
    ''' the matching type, so callers must test the type (TypeOf Item Is String) before they use it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Document", GetType(DocumentType)),  _
     System.Xml.Serialization.XmlElementAttribute("DocRef", GetType(String))>  _
    Public Property Item() As Object
        Get
            ' Returns the stored object unconverted and typed as Object; callers cast it
            ' themselves.
            Return Me.itemField
        End Get
        Set
            ' Accepts any type without a check; an unsupported type only fails later, when the
            ' object is serialized.
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a value here leaves TreatmentSpecified unchanged, so the value stays out of the
    ''' XML until that flag is True.
    ''' </summary>
    Public Property Treatment() As TreatmentType
        Get
            Return Me.treatmentField
        End Get
        Set
            Me.treatmentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by the
    ''' XxxSpecified naming rule, writes Treatment only when it is True, and sets it True when it
    ''' reads a Treatment element.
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
    ''' After reading XML that has no PullfileOptions element, this stays Nothing, so callers must
    ''' check for Nothing before they walk into it.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ReportOptionsType
    
    ''' <summary>
    ''' Bundles four independent report settings with no rule linking them; each is Nothing until
    ''' assigned and a Nothing member is left out, so a fresh ReportOptionsType serializes to an
    ''' element with no children.
    ''' </summary>
    Private deliveryReportField As ReportOptionsTypeDeliveryReport
    
    ''' <summary>
    ''' Uses its own class, so friend report settings are written under FriendReport with their own
    ''' element names, apart from the delivery report's.
    ''' </summary>
    Private friendReportField As ReportOptionsTypeFriendReport
    
    ''' <summary>
    ''' Its class shares AllReportTypeEnum with the progress report, while the delivery and friend
    ''' reports each use a type of their own.
    ''' </summary>
    Private finalReportField As ReportOptionsTypeFinalReport
    
    ''' <summary>
    ''' Of the four report settings, only the progress report carries timing data, namely intervals
    ''' and a base date.
    ''' </summary>
    Private progressReportField As ReportOptionsTypeProgressReport
    
    ''' <summary>
    ''' Returns the stored object itself, so changes made through it change this ReportOptionsType
    ''' as well.
    ''' </summary>
    Public Property DeliveryReport() As ReportOptionsTypeDeliveryReport
        Get
            Return Me.deliveryReportField
        End Get
        Set
            Me.deliveryReportField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing removes the FriendReport element from the next serialization.
    ''' </summary>
    Public Property FriendReport() As ReportOptionsTypeFriendReport
        Get
            Return Me.friendReportField
        End Get
        Set
            Me.friendReportField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other three report properties, this has no Specified flag, because reference types
    ''' are left out simply by being Nothing.
    ''' </summary>
    Public Property FinalReport() As ReportOptionsTypeFinalReport
        Get
            Return Me.finalReportField
        End Get
        Set
            Me.finalReportField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing removes the whole ProgressReport element, including its base date and
    ''' intervals.
    ''' </summary>
    Public Property ProgressReport() As ReportOptionsTypeProgressReport
        Get
            Return Me.progressReportField
        End Get
        Set
            Me.progressReportField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ReportOptionsTypeDeliveryReport
    
    ''' <summary>
    ''' AnonymousType:=True makes the serializer treat this class as the inline type of the
    ''' DeliveryReport element, so its class name never appears in the XML. This member has no
    ''' Specified partner, so nothing in this class lets a caller leave it out.
    ''' </summary>
    Private deliveryReportTypeField As MainReportTypeEnum
    
    ''' <summary>
    ''' Each entry's exact runtime type picks its child element name from the eleven XmlArrayItem
    ''' mappings on ReportAddress; an entry of any other type, including plain DeliveryItemType,
    ''' makes serialization fail.
    ''' </summary>
    Private reportAddressField() As DeliveryItemType
    
    ''' <summary>
    ''' Nothing leaves the element out, while an empty string still writes an empty ReportTemplate
    ''' element.
    ''' </summary>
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
    ''' Lists the same eleven types as the other three report classes, only in another order; the
    ''' order has no effect because names map by type. The array is wrapped in one ReportAddress
    ''' element: Nothing leaves the wrapper out, an empty array writes an empty wrapper, and
    ''' IsNullable:=False means no xsi:nil is written for a Nothing entry. Example: {New SmsType,
    ''' New FaxType} is written as ReportAddress containing Sms, then Fax.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            ' Returns the stored array itself, not a copy, so editing its entries edits this
            ' report's addresses.
            Return Me.reportAddressField
        End Get
        Set
            ' Keeps the caller's array reference, so later changes the caller makes to that array
            ' show up here.
            Me.reportAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and written as given; this class does no lookup or check on the template name.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ReportOptionsTypeFriendReport
    
    ''' <summary>
    ''' Same shape as the delivery report, but the element names differ (FriendReportType,
    ''' FriendReportTemplate), so XML written from one class does not fill the other.
    ''' </summary>
    Private friendReportTypeField As FriendReportTypeEnum
    
    ''' <summary>
    ''' Same eleven mappings as the other report classes, so a given address object is written under
    ''' the same element name in any of the four reports.
    ''' </summary>
    Private reportAddressField() As DeliveryItemType
    
    ''' <summary>
    ''' Named FriendReportTemplate in XML, not ReportTemplate; renaming the property would change
    ''' the element name and break round trips with existing XML.
    ''' </summary>
    Private friendReportTemplateField As String
    
    ''' <summary>
    ''' No Specified partner, so nothing in this class lets a caller leave it out.
    ''' </summary>
    Public Property FriendReportType() As FriendReportTypeEnum
        Get
            Return Me.friendReportTypeField
        End Get
        Set
            Me.friendReportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapped in one ReportAddress element; a Nothing array leaves the wrapper out and an empty
    ''' array writes it empty.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            ' Returns the stored array, not a copy.
            Return Me.reportAddressField
        End Get
        Set
            Me.reportAddressField = value
        End Set
    End Property
    
    Public Property FriendReportTemplate() As String
        Get
            Return Me.friendReportTemplateField
        End Get
        Set
            Me.friendReportTemplateField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ReportOptionsTypeFinalReport
    
    ''' <summary>
    ''' Written under the element name ReportType, unlike DeliveryReportType and FriendReportType in
    ''' the sibling classes.
    ''' </summary>
    Private reportTypeField As AllReportTypeEnum
    
    ''' <summary>
    ''' Same rules as the other report classes: the exact type of each entry chooses its element
    ''' name, and unlisted types fail at serialization.
    ''' </summary>
    Private reportAddressField() As DeliveryItemType
    
    Private reportTemplateField As String
    
    Public Property ReportType() As AllReportTypeEnum
        Get
            Return Me.reportTypeField
        End Get
        Set
            Me.reportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Mapping is by runtime type, so the different attribute order here does not change which
    ''' element name an entry gets.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false)>  _
    Public Property ReportAddress() As DeliveryItemType()
        Get
            Return Me.reportAddressField
        End Get
        Set
            Me.reportAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing leaves the element out; an empty string writes an empty element.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ReportOptionsTypeProgressReport
    
    ''' <summary>
    ''' Shares AllReportTypeEnum with the final report, so a value valid for one is also accepted by
    ''' the other's property.
    ''' </summary>
    Private progressReportTypeField As AllReportTypeEnum
    
    Private reportAddressField() As DeliveryItemType
    
    Private progressReportTemplateField As String
    
    ''' <summary>
    ''' Intervals are free text; this class neither parses nor checks them.
    ''' </summary>
    Private progressReportIntervalsField As String
    
    ''' <summary>
    ''' Date's default is its minimum value; it is written as xs:dateTime only while
    ''' progressReportBaseFieldSpecified is True, so an unset base is left out rather than sent as
    ''' that minimum.
    ''' </summary>
    Private progressReportBaseField As Date
    
    ''' <summary>
    ''' Set True by the serializer when a ProgressReportBase element is read, so after reading it
    ''' tells a received base date apart from the default.
    ''' </summary>
    Private progressReportBaseFieldSpecified As Boolean
    
    Public Property ProgressReportType() As AllReportTypeEnum
        Get
            Return Me.progressReportTypeField
        End Get
        Set
            Me.progressReportTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same eleven mappings as the other report classes; the array goes inside one ReportAddress
    ''' wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false)>  _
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
    
    ''' <summary>
    ''' Nothing leaves the element out; an empty string still writes an empty element.
    ''' </summary>
    Public Property ProgressReportIntervals() As String
        Get
            Return Me.progressReportIntervalsField
        End Get
        Set
            Me.progressReportIntervalsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting a base date alone sends nothing; ProgressReportBaseSpecified must be set to True as
    ''' well.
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
    ''' Hidden from the XML by XmlIgnore, but read by the serializer to decide whether
    ''' ProgressReportBase is written.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class SmsOptionsType
    
    ''' <summary>
    ''' Decimal can hold a fraction such as 1.5; its default of 0 is written only when
    ''' ExpirationDaysSpecified is True, which is how an explicit 0 is told apart from no value.
    ''' </summary>
    Private expirationDaysField As Decimal
    
    ''' <summary>
    ''' Setting ExpirationDays to 3 while this stays False writes no ExpirationDays element at all.
    ''' </summary>
    Private expirationDaysFieldSpecified As Boolean
    
    ''' <summary>
    ''' Plain string with no check; Nothing leaves it out.
    ''' </summary>
    Private characterSetField As String
    
    ''' <summary>
    ''' Like the other option classes here that have one, the retry pattern is a plain string with
    ''' no format check.
    ''' </summary>
    Private deliveryRetryPatternField As String
    
    ''' <summary>
    ''' Every entry is a SegmentType, so each is written under the same fixed element name.
    ''' </summary>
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
    ''' Wrapped in one SmsJobExtensions element with one Segment child per entry; Nothing leaves the
    ''' wrapper out.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class CallControlType
    
    ''' <summary>
    ''' One key binding: ControlKey plus a free-text action and info string, none of them checked
    ''' against each other.
    ''' </summary>
    Private controlKeyActionField As String
    
    ''' <summary>
    ''' No Specified partner, so nothing in this class lets a caller leave it out of a CallControl
    ''' element.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class CallControlOptionsType
    
    ''' <summary>
    ''' Boolean defaults to False, so absent, false and true need both fields: with
    ''' UseCallControlSpecified False nothing is written, and sending an explicit false needs the
    ''' flag set True.
    ''' </summary>
    Private useCallControlField As Boolean
    
    Private useCallControlFieldSpecified As Boolean
    
    ''' <summary>
    ''' String with no check; Nothing leaves the element out.
    ''' </summary>
    Private callControlMenuPositionField As String
    
    ''' <summary>
    ''' Written only while optOutConfirmationFieldSpecified is True.
    ''' </summary>
    Private optOutConfirmationField As YesNo
    
    Private optOutConfirmationFieldSpecified As Boolean
    
    Private optOutLevelField As String
    
    ''' <summary>
    ''' Integer defaults to 0, so a 0 is written only when PauseTimeoutSpecified is True.
    ''' </summary>
    Private pauseTimeoutField As Integer
    
    Private pauseTimeoutFieldSpecified As Boolean
    
    ''' <summary>
    ''' Example: ReplayLimit = 5 with ReplayLimitSpecified False writes nothing, while ReplayLimit =
    ''' 0 with the flag True writes 0.
    ''' </summary>
    Private replayLimitField As Integer
    
    Private replayLimitFieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same value-plus-flag rule as ReplayLimit.
    ''' </summary>
    Private rewindLimitField As Integer
    
    Private rewindLimitFieldSpecified As Boolean
    
    ''' <summary>
    ''' Follows the same value-plus-flag rule; a negative Integer is accepted here without a check.
    ''' </summary>
    Private transferSilenceField As Integer
    
    Private transferSilenceFieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialized flat, with no wrapper element; see the CallControl property.
    ''' </summary>
    Private callControlField() As CallControlType
    
    ''' <summary>
    ''' Assigning True alone sends nothing until UseCallControlSpecified is also True.
    ''' </summary>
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
    
    ''' <summary>
    ''' Setting this never changes PauseTimeoutSpecified; callers must keep the two in step.
    ''' </summary>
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
    
    ''' <summary>
    ''' Setting this never changes ReplayLimitSpecified; callers must keep the two in step.
    ''' </summary>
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
    ''' XmlElement on an array flattens it: each entry becomes a sibling CallControl element
    ''' directly inside the options element with no wrapper. For example, two entries give two
    ''' CallControl elements, and Nothing or an empty array writes none.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class VoiceOptionsType
    
    ''' <summary>
    ''' Written only while voiceDeliveryMethodFieldSpecified is True.
    ''' </summary>
    Private voiceDeliveryMethodField As VoiceDeliveryMethodType
    
    Private voiceDeliveryMethodFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same value-plus-flag rule as the other optional value members in this file.
    ''' </summary>
    Private recipientTimezoneOptionField As YesNo
    
    Private recipientTimezoneOptionFieldSpecified As Boolean
    
    ''' <summary>
    ''' String with no Specified flag: Nothing leaves it out and the text is not checked.
    ''' </summary>
    Private aNIField As String
    
    ''' <summary>
    ''' Integer default 0 is sent only when ForcePlayTimerSpecified is True.
    ''' </summary>
    Private forcePlayTimerField As Integer
    
    Private forcePlayTimerFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing leaves out the whole call control block, including any CallControl entries it would
    ''' hold.
    ''' </summary>
    Private callControlOptionsField As CallControlOptionsType
    
    Private deliveryRetryPatternField As String
    
    ''' <summary>
    ''' Wrapped in VoiceJobExtensions with one Segment child per entry.
    ''' </summary>
    Private voiceJobExtensionsField() As SegmentType
    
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
    
    ''' <summary>
    ''' Returns the stored object itself, so settings changed through it go into this voice options
    ''' object.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class EnhancedEmailOptionsType
    
    ''' <summary>
    ''' Same Decimal-plus-flag rule as in the SMS options: 0 is sent only while the flag is True.
    ''' </summary>
    Private expirationDaysField As Decimal
    
    Private expirationDaysFieldSpecified As Boolean
    
    ''' <summary>
    ''' Uses EncodableStringType rather than String; Nothing leaves the Subject element out.
    ''' </summary>
    Private subjectField As EncodableStringType
    
    ''' <summary>
    ''' Written only while autoSendFriendFieldSpecified is True.
    ''' </summary>
    Private autoSendFriendField As YesNo
    
    Private autoSendFriendFieldSpecified As Boolean
    
    Private characterSetField As String
    
    Private pullPasswordField As String
    
    ''' <summary>
    ''' Nothing leaves it out; the text is stored and written as given.
    ''' </summary>
    Private fromAddressField As String
    
    Private fromDisplayNameField As String
    
    Private replyToField As String
    
    ''' <summary>
    ''' Written only while hTMLOpenTrackingFieldSpecified is True.
    ''' </summary>
    Private hTMLOpenTrackingField As HTMLOpenTrackingType
    
    Private hTMLOpenTrackingFieldSpecified As Boolean
    
    ''' <summary>
    ''' Kept as a String even though it is written as xs:integer, so values are not limited to the
    ''' range of Integer or Long; no numeric check happens in this class.
    ''' </summary>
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
    ''' DataType:="integer" makes the serializer treat the text as a schema integer, so a value such
    ''' as "30" fits while non-numeric text does not.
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
    
    ''' <summary>
    ''' Wrapped in EnhancedEmailJobExtensions with one Segment child per entry.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class EmailOptionsType
    
    ''' <summary>
    ''' Every member here is a reference type, so no Specified flags are needed: each is left out
    ''' simply by being Nothing.
    ''' </summary>
    Private subjectField As EncodableStringType
    
    Private deliveryRetryPatternField As String
    
    ''' <summary>
    ''' Wrapped in EmailJobExtensions with one Segment child per entry; Nothing leaves the wrapper
    ''' out.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class MailMergeFaxOptionsType
    
    ''' <summary>
    ''' Subject is the only member here that is also in both email option classes; the fax-specific
    ''' ones follow.
    ''' </summary>
    Private subjectField As EncodableStringType
    
    ''' <summary>
    ''' Nothing leaves out the whole Pilotline element, including its style and text.
    ''' </summary>
    Private pilotlineField As FaxPilotlineOptionType
    
    ''' <summary>
    ''' Written only while faxModeFieldSpecified is True.
    ''' </summary>
    Private faxModeField As FaxModeType
    
    Private faxModeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written only while pageOrientationFieldSpecified is True; otherwise no orientation element
    ''' appears.
    ''' </summary>
    Private pageOrientationField As PageOrientationType
    
    Private pageOrientationFieldSpecified As Boolean
    
    ''' <summary>
    ''' Entries are written in array order, so moving an entry changes the order of Map elements in
    ''' the output.
    ''' </summary>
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
    ''' Wrapped in one FieldMapping element with one Map child per entry; IsNullable:=False means no
    ''' xsi:nil is written for a Nothing entry.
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
    
    ''' <summary>
    ''' Wrapped in MailMergeFaxJobExtensions with one Segment child per entry.
    ''' </summary>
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class FaxPilotlineOptionType
    
    ''' <summary>
    ''' Written only while pilotlineStyleFieldSpecified is True, so text can be sent without a
    ''' style.
    ''' </summary>
    Private pilotlineStyleField As PilotlineStyleType
    
    Private pilotlineStyleFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text with no check; Nothing leaves the element out.
    ''' </summary>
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
