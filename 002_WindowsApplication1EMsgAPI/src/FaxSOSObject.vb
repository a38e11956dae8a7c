''' <summary>
''' Defines the fixed value sets that the XML serializer writes and reads as text in the service's
''' message namespace. Each enum is Integer-based, but the serializer puts the member name in the
''' XML, not the number. Renaming a member therefore changes the XML, while renumbering changes only
''' the in-memory values. A field of one of these types that is never set holds 0, so it is written
''' as whichever member is numbered 0. Where a schema value is not a legal Visual Basic identifier,
''' an XmlEnum attribute supplies the text used in the XML.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum FaxBannerFxPlacementType As Integer
    outside = 0
    inside_replace = 1
    insideor = 2
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum FaxModeType As Integer
    ''' <summary>
    ''' standard is the zero member, so a fax mode that is never assigned is written as "standard"
    ''' rather than "fine".
    ''' </summary>
    standard = 0
    fine = 1
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum FriendReportTypeEnum As Integer
    none = 0
    summary = 1
    detail = 2
    exception = 3
    conditional = 4
    pull = 5
    enhanced = 6
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum HTMLOpenTrackingType As Integer
    none = 0
    top = 1
    bottom = 2
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum HistoryActionType As Integer
    inserted = 0
    updated = 1
    deleted = 2
End Enum

''' <summary>
''' IncludeInSchema:=False keeps this enum out of any schema exported from these types. Its member
''' names still travel as text, so renaming one changes what is read and written.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02", IncludeInSchema:=False)> _
Public Enum ItemChoiceType As Integer
    JobActiveWindow = 0
    JobCompleteWindow = 1
    JobEntryWindow = 2
    JobStartWindow = 3
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02", IncludeInSchema:=False), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum ItemChoiceType1 As Integer
    DocCfs = 0
    DocData = 1
    DocUrl = 2
    SosObject = 3
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02", IncludeInSchema:=False)> _
Public Enum ItemChoiceType2 As Integer
    ProfileEntityId = 0
    ProfileEntityName = 1
End Enum

''' <summary>
''' Same names and numbers as ItemChoiceType2, so converting between the two through Integer keeps
''' the same name, for example ProfileEntityName as 1 in both.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02", IncludeInSchema:=False), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum ItemChoiceType3 As Integer
    ProfileEntityId = 0
    ProfileEntityName = 1
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum JobCancelType As Integer
    ''' <summary>
    ''' All is the zero member, so a cancel type left unset means All rather than any narrower
    ''' choice.
    ''' </summary>
    All = 0
    Deliveries = 1
    Reports = 2
    AcceptanceReport = 3
    CancellationNotice = 4
    Pulls = 5
    FriendDeliveries = 6
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum JobGroupStatusTypeType As Integer
    parent = 0
    child = 1
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum ListStoreType As Integer
    XDDS = 0
    MR = 1
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum MainReportTypeEnum As Integer
    ''' <summary>
    ''' Same names and numbers as FriendReportTypeEnum, so a cast through Integer maps each report
    ''' type to the member of the same name, for example detail as 2 in both.
    ''' </summary>
    none = 0
    summary = 1
    detail = 2
    exception = 3
    conditional = 4
    pull = 5
    enhanced = 6
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum OwnershipLevelType As Integer
    ''' <summary>
    ''' customer is 1 and group is 2 here, the reverse of ProfileLevelType. StoredObjectLevelType
    ''' uses this same order but has domain in place of system.
    ''' </summary>
    user = 0
    customer = 1
    group = 2
    system = 3
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum PageOrientationType As Integer
    portrait = 0
    landscape = 1
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum PilotlineStyleType As Integer
    ''' <summary>
    ''' Default is a keyword, so the name is bracketed. The brackets are not part of the name, so
    ''' this zero member is written as "default".
    ''' </summary>
    [default] = 0
    none = 1
    type1 = 2
    type2 = 3
    type3 = 4
    type4 = 5
    type5 = 6
    type6 = 7
    type7 = 8
    type8 = 9
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum ProfileLevelType As Integer
    ''' <summary>
    ''' group is 1 and customer is 2, opposite to OwnershipLevelType. A cast through Integer would
    ''' turn ProfileLevelType.group (1) into OwnershipLevelType.customer, so convert between these
    ''' enums by name.
    ''' </summary>
    user = 0
    group = 1
    customer = 2
    system = 3
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum ReportOptionEnum As Integer
    ''' <summary>
    ''' XmlEnum maps the hyphenated schema value onto a legal identifier. Only "sent-to-friend" is
    ''' accepted when reading; the text "senttofriend" is not.
    ''' </summary>
    <System.Xml.Serialization.XmlEnum("sent-to-friend")> _
    senttofriend = 0
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum RequiredType As Integer
    ''' <summary>
    ''' yes is the zero member, so an unset RequiredType is written as "yes", not as "no" or
    ''' "iferror".
    ''' </summary>
    yes = 0
    no = 1
    iferror = 2
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum ResendSpecTypeFilterSpecFilter As Integer
    Busy = 0
    NoAnswer = 1
    NotSent = 2
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum ReviewActionType As Integer
    accept = 0
    reject = 1
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum ScheduleType As Integer
    ''' <summary>
    ''' express is the zero member, so a schedule left unset is written as "express".
    ''' </summary>
    express = 0
    offpeak = 1
    scheduled = 2
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum SecurityType As Integer
    none = 0
    ''' <summary>
    ''' An identifier cannot begin with a digit, so the member is Item40bit and XmlEnum restores
    ''' "40bit" as its text. The 128bit member below works the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlEnum("40bit")> _
    Item40bit = 1
    <System.Xml.Serialization.XmlEnum("128bit")> _
    Item128bit = 2
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum StateStringType As Integer
    ''' <summary>
    ''' Pending is the zero member, so a state that is never assigned reads as Pending.
    ''' </summary>
    Pending = 0
    Submitted = 1
    InProcess = 2
    ''' <summary>
    ''' Error is a keyword, so the name is bracketed; it is written as "Error".
    ''' </summary>
    [Error] = 3
    Cancelled = 4
    Held = 5
    Sent = 6
    Expired = 7
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum StatusScopeType As Integer
    ''' <summary>
    ''' System has a capital S here, while other enums in this file use lowercase system. The
    ''' serializer matches enum text with exact case and throws InvalidOperationException on text it
    ''' does not recognise, so "system" cannot be read into this type.
    ''' </summary>
    System = 0
    Job = 1
    Subjob = 2
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum StoredObjectLevelType As Integer
    user = 0
    customer = 1
    group = 2
    domain = 3
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum TreatmentType As Integer
    ''' <summary>
    ''' Member names with underscores, such as voice_all, are written exactly as spelled,
    ''' underscores included.
    ''' </summary>
    body = 0
    attachment = 1
    pullfile = 2
    voice_all = 3
    voice_live = 4
    voice_voicemail = 5
    voice_whisper = 6
    voice_call_control = 7
    ezBanner = 8
    docfx = 9
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum VoiceDeliveryMethodType As Integer
    ''' <summary>
    ''' silence is the zero member, so a voice delivery method left unset is written as "silence".
    ''' </summary>
    silence = 0
    PAMD = 1
    live_only = 2
    voicemail_only = 3
    force_play = 4
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum VoiceScriptRetrievalType As Integer
    TransactionOnly = 0
    TransactionWithAttachement = 1
    DescriptionOnly = 2
End Enum

<System.Serializable(), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082")> _
Public Enum WeekDayType As Integer
    ''' <summary>
    ''' The numbers match System.DayOfWeek, Sunday 0 through Saturday 6, so a cast through Integer
    ''' from a DayOfWeek gives the same day.
    ''' </summary>
    Sunday = 0
    Monday = 1
    Tuesday = 2
    Wednesday = 3
    Thursday = 4
    Friday = 5
    Saturday = 6
End Enum

<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.3082"), _
 System.Xml.Serialization.XmlType([Namespace]:="http://premconn.premiereconnect.com/2007/02")> _
Public Enum YesNo As Integer
    ''' <summary>
    ''' yes is the zero member, so a YesNo field that is never assigned holds yes and is written as
    ''' "yes".
    ''' </summary>
    yes = 0
    no = 1
End Enum
