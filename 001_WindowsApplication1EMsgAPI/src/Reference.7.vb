' Defines the message bodies that an XmlSerializer writes to and reads from XML elements in one
' fixed namespace. They cover address-block retrieval, authentication, a remote file store (create
' directory, delete, download, list, rename, upload), and job cancel, delivery status, list, pause
' and resume. Each class is a bag of private fields behind get/set properties with no logic, so
' every wire rule lives in the serialization attributes. Request classes are filled by the caller
' and serialized, and result classes are filled by the serializer from a reply and then read.
' Optional value members pair with an ignored Boolean "Specified" flag, and choice members are
' Object-typed properties whose runtime type picks the element name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Request for stored address blocks. AnonymousType means the schema type has no name of its own,
''' so the XML element name comes from whatever root or member carries this object, while its
''' children sit in the namespace given here. The serializer writes the children in property
''' declaration order. Reordering the properties changes the element order on the wire.
''' DebuggerStepThrough makes the debugger step over these accessors, and Serializable lets the
''' fields also go through runtime serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveRequest
    
    ''' <summary>
    ''' Caller-chosen text. It is stored and sent as is, with no format or length check in this
    ''' class.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' There is no Specified companion here, unlike the result class, so no flag controls whether
    ''' this member is written.
    ''' </summary>
    Private blockStoreField As BlockStoreType
    
    ''' <summary>
    ''' Backing store for BlockLevel. Nothing and an empty array both put no BlockLevel elements on
    ''' the wire.
    ''' </summary>
    Private blockLevelField() As BlockLevelType
    
    Private numToRetrieveField As String
    
    Private dateRangeField As AddressBlockRetrieveRequestDateRange
    
    Private itemField As Object
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A flat array: each entry becomes its own BlockLevel sibling element directly inside the
    ''' request, with no wrapping element. For example, three entries give three consecutive
    ''' BlockLevel elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BlockLevel")>  _
    Public Property BlockLevel() As BlockLevelType()
        Get
            Return Me.blockLevelField
        End Get
        Set
            Me.blockLevelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "integer" maps to xs:integer, which has no size limit, so the count travels as text
    ''' rather than as a fixed-width number. The string should hold plain decimal digits, for
    ''' example "50". Text such as "50.5" or "fifty" does not match that schema type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property NumToRetrieve() As String
        Get
            Return Me.numToRetrieveField
        End Get
        Set
            Me.numToRetrieveField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing leaves the DateRange element out entirely. Once an object is assigned, both of its
    ''' dates are written.
    ''' </summary>
    Public Property DateRange() As AddressBlockRetrieveRequestDateRange
        Get
            Return Me.dateRangeField
        End Get
        Set
            Me.dateRangeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Choice member: the runtime type of the stored value decides the element name. An
    ''' AddressFilterType instance is written as AddressFilter, and an
    ''' AddressBlockRetrieveRequestAddressTypeGroup as AddressTypeGroup. A value of any other type
    ''' makes serialization throw InvalidOperationException, and Nothing writes neither element. At
    ''' most one of the two can be sent. When reading, test the value with TypeOf before casting it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AddressFilter", GetType(AddressFilterType)),  _
     System.Xml.Serialization.XmlElementAttribute("AddressTypeGroup", GetType(AddressBlockRetrieveRequestAddressTypeGroup))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Date window nested in AddressBlockRetrieveRequest. This class does not check that StartDate
''' comes before EndDate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveRequestDateRange
    
    ''' <summary>
    ''' Date is a non-nullable value type with no Specified companion, so this element is always
    ''' written. An unset value goes out as Date.MinValue instead of being omitted.
    ''' </summary>
    Private startDateField As Date
    
    Private endDateField As Date
    
    ''' <summary>
    ''' The serializer writes Date as xs:dateTime, and the Kind of the value controls the zone part.
    ''' A Utc value gets a Z suffix, a Local value gets the machine's offset, and an Unspecified
    ''' value gets no zone. Set Kind deliberately if the receiver compares times.
    ''' </summary>
    Public Property StartDate() As Date
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same always-written, Kind-sensitive rules as StartDate.
    ''' </summary>
    Public Property EndDate() As Date
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper holding the address-type list. It is used as the AddressTypeGroup choice of
''' AddressBlockRetrieveRequest.Item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveRequestAddressTypeGroup
    
    Private addressTypeFilterField() As BlockAddressType
    
    ''' <summary>
    ''' Flat array written as repeated AddressTypeFilter elements directly inside the
    ''' AddressTypeGroup element. Nothing writes an empty group element, because the wrapper object
    ''' itself still exists.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AddressTypeFilter")>  _
    Public Property AddressTypeFilter() As BlockAddressType()
        Get
            Return Me.addressTypeFilterField
        End Get
        Set
            Me.addressTypeFilterField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to an address-block retrieval. The serializer builds it from the response XML, and callers
''' only read it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AddressBlockRetrieveResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Meaningful only when BlockStoreSpecified is True. Otherwise it holds the type's default
    ''' value, not a value from the reply.
    ''' </summary>
    Private blockStoreField As BlockStoreType
    
    ''' <summary>
    ''' Backing flag for BlockStoreSpecified.
    ''' </summary>
    Private blockStoreFieldSpecified As Boolean
    
    Private numToRetrieveField As String
    
    Private totalCountField As String
    
    Private blockRetrieveListField() As BlockRetrieveListType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property BlockStore() As BlockStoreType
        Get
            Return Me.blockStoreField
        End Get
        Set
            Me.blockStoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag off the wire itself. During reading, the serializer sets it True
    ''' when a BlockStore element was present. During writing, BlockStore is emitted only when the
    ''' flag is True. Check it before trusting BlockStore, because an absent element and a default
    ''' value otherwise look the same.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BlockStoreSpecified() As Boolean
        Get
            Return Me.blockStoreFieldSpecified
        End Get
        Set
            Me.blockStoreFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unbounded xs:integer held as text. Convert it with Integer.Parse or Long.Parse only when the
    ''' value is known to fit that type's range.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property NumToRetrieve() As String
        Get
            Return Me.numToRetrieveField
        End Get
        Set
            Me.numToRetrieveField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same text-as-integer handling as NumToRetrieve. Parsing a value wider than the target
    ''' numeric type throws OverflowException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property TotalCount() As String
        Get
            Return Me.totalCountField
        End Get
        Set
            Me.totalCountField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat array of BlockRetrieveList elements. When the reply contains none, the serializer
    ''' leaves the property as Nothing rather than an empty array, so test for Nothing before
    ''' reading Length.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("BlockRetrieveList")>  _
    Public Property BlockRetrieveList() As BlockRetrieveListType()
        Get
            Return Me.blockRetrieveListField
        End Get
        Set
            Me.blockRetrieveListField = value
        End Set
    End Property
End Class

''' <summary>
''' Authentication request carrying a single Domain string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AuthenticateRequest
    
    Private domainField As String
    
    ''' <summary>
    ''' Nothing omits the Domain element, while an empty string writes an empty Domain element. The
    ''' receiver therefore sees two different inputs for these cases.
    ''' </summary>
    Public Property Domain() As String
        Get
            Return Me.domainField
        End Get
        Set
            Me.domainField = value
        End Set
    End Property
End Class

''' <summary>
''' Authentication reply whose only content is a StatusType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AuthenticateResult
    
    Private statusField As StatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to create a directory in the remote file store, named by a path relative to the store
''' root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSCreateDirRequest
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent as is. No separator normalization or check for ".." segments happens in this class.
    ''' </summary>
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a directory creation. It has the same SubmitId and RelativePath members as the request,
''' plus a Status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSCreateDirResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to delete a file-store entry. The DeleteDir option has an explicit presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDeleteRequest
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    ''' <summary>
    ''' Holds the option value. It is written only when DeleteDirSpecified is True.
    ''' </summary>
    Private deleteDirField As Boolean
    
    Private deleteDirFieldSpecified As Boolean
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
    
    Public Property DeleteDir() As Boolean
        Get
            Return Me.deleteDirField
        End Get
        Set
            Me.deleteDirField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Both members must be set to send the option. With DeleteDir = True and DeleteDirSpecified
    ''' left False, no DeleteDir element is written, so the receiver sees the option as absent. With
    ''' DeleteDirSpecified = True and DeleteDir = False, an explicit false is sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DeleteDirSpecified() As Boolean
        Get
            Return Me.deleteDirFieldSpecified
        End Get
        Set
            Me.deleteDirFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a delete, reporting Status along with SubmitId and RelativePath strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDeleteResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to download one file, named by a relative path.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDownloadRequest
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a download. Besides Status, it carries the file contents in FileData.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDownloadResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Private fileDataField As DocDataType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DocDataType is the same type that CFSUploadRequest.FileData uses. Nothing here means the
    ''' reply had no FileData element, so check for Nothing before reading the contents.
    ''' </summary>
    Public Property FileData() As DocDataType
        Get
            Return Me.fileDataField
        End Get
        Set
            Me.fileDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to list a file-store directory, with an optional depth or subdirectory choice.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSListRequest
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Private itemField As Object
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Choice selected by the runtime type of Item. A boxed UInteger such as 2UI is written as a
    ''' MaxDescendLevel element containing 2. A Boolean True is written as an IncludeSubDir element
    ''' containing true. A plain Integer 2 is an Int32, which matches neither declared type, so
    ''' serialization throws. Only one of the two can be sent, and Nothing sends neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("MaxDescendLevel", GetType(UInteger)),  _
     System.Xml.Serialization.XmlElementAttribute("IncludeSubDir", GetType(Boolean))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a directory listing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSListResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Private directoryEntryField() As DirectoryEntryType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat repeated DirectoryEntry elements. The property is Nothing when the reply lists no
    ''' entries, so test for Nothing before looping over it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DirectoryEntry")>  _
    Public Property DirectoryEntry() As DirectoryEntryType()
        Get
            Return Me.directoryEntryField
        End Get
        Set
            Me.directoryEntryField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to rename or move a file-store entry from one relative path to another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSRenameRequest
    
    Private submitIdField As String
    
    Private oldRelativePathField As String
    
    Private newRelativePathField As String
    
    Private replaceExistingField As Boolean
    
    Private replaceExistingFieldSpecified As Boolean
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property OldRelativePath() As String
        Get
            Return Me.oldRelativePathField
        End Get
        Set
            Me.oldRelativePathField = value
        End Set
    End Property
    
    Public Property NewRelativePath() As String
        Get
            Return Me.newRelativePathField
        End Get
        Set
            Me.newRelativePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when ReplaceExistingSpecified is True. Setting just this property to True sends
    ''' nothing.
    ''' </summary>
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether the ReplaceExisting element appears at all. False omits it, whatever
    ''' ReplaceExisting holds.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReplaceExistingSpecified() As Boolean
        Get
            Return Me.replaceExistingFieldSpecified
        End Get
        Set
            Me.replaceExistingFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a rename, giving both the old and the new relative paths alongside Status and SubmitId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSRenameResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private oldRelativePathField As String
    
    Private newRelativePathField As String
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property OldRelativePath() As String
        Get
            Return Me.oldRelativePathField
        End Get
        Set
            Me.oldRelativePathField = value
        End Set
    End Property
    
    Public Property NewRelativePath() As String
        Get
            Return Me.newRelativePathField
        End Get
        Set
            Me.newRelativePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to upload one file. The content goes in FileData and the destination in RelativePath.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSUploadRequest
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Private fileDataField As DocDataType
    
    Private replaceExistingField As Boolean
    
    Private replaceExistingFieldSpecified As Boolean
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same DocDataType as download replies use. Nothing omits the element, so the request then
    ''' carries no file content.
    ''' </summary>
    Public Property FileData() As DocDataType
        Get
            Return Me.fileDataField
        End Get
        Set
            Me.fileDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent only together with ReplaceExistingSpecified = True. Otherwise the element is omitted
    ''' and the receiver sees the option as absent.
    ''' </summary>
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored on the wire. It only gates whether ReplaceExisting is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ReplaceExistingSpecified() As Boolean
        Get
            Return Me.replaceExistingFieldSpecified
        End Get
        Set
            Me.replaceExistingFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to an upload, holding Status plus SubmitId and RelativePath strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSUploadResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property RelativePath() As String
        Get
            Return Me.relativePathField
        End Get
        Set
            Me.relativePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to cancel jobs, listed as CancelItem entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobCancelRequest
    
    Private submitIdField As String
    
    Private cancelItemField() As JobCancelItemType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat array: each JobCancelItemType becomes one CancelItem element, with no wrapper. Nothing
    ''' or an empty array sends no items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("CancelItem")>  _
    Public Property CancelItem() As JobCancelItemType()
        Get
            Return Me.cancelItemField
        End Get
        Set
            Me.cancelItemField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a cancel request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobCancelResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private jobCancelStatusField() As JobCancelStatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated JobCancelStatus elements collected into an array. It is Nothing when the reply has
    ''' none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobCancelStatus")>  _
    Public Property JobCancelStatus() As JobCancelStatusType()
        Get
            Return Me.jobCancelStatusField
        End Get
        Set
            Me.jobCancelStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Request for delivery status of the jobs named in JobId. Options go in StatusOptions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDeliveryStatusRequest
    
    Private submitIdField As String
    
    Private statusOptionsField As StatusOptionsType
    
    Private jobIdField() As JobIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property StatusOptions() As StatusOptionsType
        Get
            Return Me.statusOptionsField
        End Get
        Set
            Me.statusOptionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each JobIdType is written as its own JobId element in array order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobId")>  _
    Public Property JobId() As JobIdType()
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a delivery status request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDeliveryStatusResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private jobDeliveryStatusField() As JobDeliveryStatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flat array of JobDeliveryStatus elements. It is Nothing if the reply contains none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobDeliveryStatus")>  _
    Public Property JobDeliveryStatus() As JobDeliveryStatusType()
        Get
            Return Me.jobDeliveryStatusField
        End Get
        Set
            Me.jobDeliveryStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to list jobs. It selects them by job ids, filters, or a mix of both, held in Items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListRequest
    
    Private submitIdField As String
    
    Private jobListOptionsField As JobListRequestJobListOptions
    
    Private itemsField() As Object
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property JobListOptions() As JobListRequestJobListOptions
        Get
            Return Me.jobListOptionsField
        End Get
        Set
            Me.jobListOptionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Choice array: each entry's runtime type picks its element name. An array holding a JobIdType
    ''' and then a JobListRequestFilterType writes a JobId element followed by a
    ''' JobListRequestFilters element, in array order. Entries may repeat and mix freely. An entry
    ''' of any other type makes serialization throw. When reading, the array is filled in document
    ''' order, so test each entry's type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobId", GetType(JobIdType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobListRequestFilters", GetType(JobListRequestFilterType))>  _
    Public Property Items() As Object()
        Get
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
        End Set
    End Property
End Class

''' <summary>
''' Output options for a job list request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListRequestJobListOptions
    
    Private useBase64Field As Boolean
    
    Private useBase64FieldSpecified As Boolean
    
    Private useBinaryField As Boolean
    
    Private useBinaryFieldSpecified As Boolean
    
    Private includeExtendedJobDataField() As ExtDataFilterTypeExtSegmentFilter
    
    ''' <summary>
    ''' Written only when UseBase64Specified is True. This class does not relate it to UseBinary,
    ''' and both flags are sent independently.
    ''' </summary>
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence gate for UseBase64. False leaves the element out even if UseBase64 is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBase64Specified() As Boolean
        Get
            Return Me.useBase64FieldSpecified
        End Get
        Set
            Me.useBase64FieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when UseBinarySpecified is True. Otherwise the element is omitted.
    ''' </summary>
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Presence gate for UseBinary, excluded from the XML by XmlIgnore.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBinarySpecified() As Boolean
        Get
            Return Me.useBinaryFieldSpecified
        End Get
        Set
            Me.useBinaryFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the flat arrays elsewhere in this file, this one is wrapped. It is written as an
    ''' IncludeExtendedJobData element containing one ExtSegmentFilter child per entry. Nothing
    ''' omits the wrapper, while an empty array writes an empty wrapper element, so the two cases
    ''' differ on the wire. IsNullable False means no xsi:nil element is written for a Nothing
    ''' entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ExtSegmentFilter", IsNullable:=false)>  _
    Public Property IncludeExtendedJobData() As ExtDataFilterTypeExtSegmentFilter()
        Get
            Return Me.includeExtendedJobDataField
        End Get
        Set
            Me.includeExtendedJobDataField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a job list request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private jobListItemField() As JobListItemType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Repeated JobListItem elements. The property is Nothing when no jobs are returned, so guard
    ''' it before looping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobListItem")>  _
    Public Property JobListItem() As JobListItemType()
        Get
            Return Me.jobListItemField
        End Get
        Set
            Me.jobListItemField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to pause jobs. Each job is wrapped in its own Pause element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobPauseRequest
    
    Private submitIdField As String
    
    Private pauseField() As JobPauseRequestPause
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' One JobPauseRequestPause per job. For example, pausing two jobs needs two wrapper objects,
    ''' each holding one JobIdType, which become two Pause elements each containing a JobId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Pause")>  _
    Public Property Pause() As JobPauseRequestPause()
        Get
            Return Me.pauseField
        End Get
        Set
            Me.pauseField = value
        End Set
    End Property
End Class

''' <summary>
''' Single-job wrapper inside a pause request, holding exactly one JobId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobPauseRequestPause
    
    Private jobIdField As JobIdType
    
    ''' <summary>
    ''' Nothing writes an empty Pause element with no JobId child.
    ''' </summary>
    Public Property JobId() As JobIdType
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a pause request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobPauseResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private pauseStatusField() As JobPauseResumeStatusType
    
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses JobPauseResumeStatusType, the same status shape a resume reply would use. The property
    ''' is Nothing when the reply has no PauseStatus elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PauseStatus")>  _
    Public Property PauseStatus() As JobPauseResumeStatusType()
        Get
            Return Me.pauseStatusField
        End Get
        Set
            Me.pauseStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to resume jobs. It mirrors JobPauseRequest, with one JobResumeRequestResume wrapper per
''' job.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobResumeRequest
    
    Private submitIdField As String
    
    Private resumeField() As JobResumeRequestResume
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets are needed because Resume is a Visual Basic keyword. The element name is given
    ''' explicitly, so the XML still reads Resume, and each array entry becomes one such element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Resume")>  _
    Public Property [Resume]() As JobResumeRequestResume()
        Get
            Return Me.resumeField
        End Get
        Set
            Me.resumeField = value
        End Set
    End Property
End Class
