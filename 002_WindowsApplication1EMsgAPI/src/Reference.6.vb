' Holds the request and result message classes that a web-service client exchanges with a remote
' service for authentication, file operations on relative paths and job submission and control.
' None of the classes holds logic: each public property only reads or writes its private backing
' field. XmlSerializer turns the properties into XML elements in the service's namespace when a
' request is sent, and it fills a result object from the reply. A caller fills a request before it
' is serialized and reads the matching result afterwards. The Boolean members paired with a
' Specified flag and the Object-typed choice members are the places where the values set and the
' XML sent can differ.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Carries only a domain string, and unlike every other request class here it has no SubmitId.
''' AnonymousType:=True maps the class to an anonymous schema type, so no xsi:type naming this class
''' is written; the element name comes from where the object is used, while its child elements take
''' the namespace given here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AuthenticateRequest
    Inherits Object
    
    ''' <summary>
    ''' Nothing in this class checks the value; left as Nothing, the Domain element is left out of
    ''' the XML because XmlSerializer skips null reference members by default.
    ''' </summary>
    Private domainField As String
    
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
''' Status is the only member this class can receive; any other element in the reply has no property
''' to land in and is not kept.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class AuthenticateResult
    Inherits Object
    
    ''' <summary>
    ''' Holds the default for StatusType from construction until the serializer assigns it while
    ''' reading a reply.
    ''' </summary>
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
''' Two strings written in declaration order, SubmitId then RelativePath. XmlSerializer emits
''' elements in the order the properties are declared, so moving a property here changes the element
''' order the service receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSCreateDirRequest
    Inherits Object
    
    ''' <summary>
    ''' SubmitId is the first member of every request class in this file except AuthenticateRequest,
    ''' so those request elements all begin with it.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' The path is passed through as given; no separator or root handling happens in this class.
    ''' </summary>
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
''' Status together with SubmitId and RelativePath as the reply states them. These are read from the
''' reply and are not copied from any request object, so a caller that pairs a result with its
''' request compares the values itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSCreateDirResult
    Inherits Object
    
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
''' Adds an optional DeleteDir flag to the SubmitId and RelativePath pair, sent in that order after
''' the two strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDeleteRequest
    Inherits Object
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    ''' <summary>
    ''' A Boolean can't be Nothing, so XmlSerializer can't tell an unset False from a chosen False;
    ''' deleteDirFieldSpecified carries that difference instead.
    ''' </summary>
    Private deleteDirField As Boolean
    
    ''' <summary>
    ''' Decides whether the DeleteDir element appears at all. Example: setting DeleteDir = True and
    ''' leaving this False sends no DeleteDir element, so the True never reaches the service; both
    ''' must be set to send it.
    ''' </summary>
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the name
    ''' DeleteDirSpecified, checks it before writing DeleteDir and sets it to True when a read
    ''' document contains that element.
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
''' Same three members as the create-directory result; there is no member for DeleteDir, so the flag
''' sent in the request is not reflected here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDeleteResult
    Inherits Object
    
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
''' Names a file only by SubmitId and RelativePath; file content appears only in the FileData member
''' of CFSDownloadResult.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDownloadRequest
    Inherits Object
    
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
''' The one CFS result class with a FileData member besides the status, id and path.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSDownloadResult
    Inherits Object
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    ''' <summary>
    ''' DocDataType is the same type CFSUploadRequest.FileData sends, so an object read here can be
    ''' assigned to an upload request with no conversion. It stays Nothing unless the reply contains
    ''' a FileData element.
    ''' </summary>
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
''' Besides SubmitId and RelativePath it carries one optional choice member, Item, which decides
''' between two alternative elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSListRequest
    Inherits Object
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    ''' <summary>
    ''' Typed as Object because it can hold either of two value types; the value is boxed when
    ''' stored.
    ''' </summary>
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
    ''' The serializer picks the element name from the runtime type of Item: a Boolean is written as
    ''' IncludeSubDir and a UInteger as MaxDescendLevel, so at most one of the two is ever sent.
    ''' Example: Item = True sends IncludeSubDir; Item = 3UI sends MaxDescendLevel; a plain 3 is an
    ''' Integer, matches neither type and makes serialization fail; Nothing sends neither element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("IncludeSubDir", GetType(Boolean)),  _
     System.Xml.Serialization.XmlElementAttribute("MaxDescendLevel", GetType(UInteger))>  _
    Public Property Item() As Object
        Get
            ' Returns the boxed value as stored, so code reading it tests the type with TypeOf
            ' before converting.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Returns status, id and path plus the listing itself as a flat sequence of DirectoryEntryType
''' items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSListResult
    Inherits Object
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    ''' <summary>
    ''' Holds the listing entries in the order their elements appear in the reply; Nothing until the
    ''' serializer assigns it.
    ''' </summary>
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
    ''' XmlElement on an array flattens it: each entry becomes its own DirectoryEntry element
    ''' directly under the result, with no wrapper element around the list.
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
''' Carries an old and a new relative path plus an optional ReplaceExisting flag, written in the
''' order SubmitId, OldRelativePath, NewRelativePath, ReplaceExisting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSRenameRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Both path members are plain strings; nothing in this class checks that they differ or that
    ''' either is set.
    ''' </summary>
    Private oldRelativePathField As String
    
    Private newRelativePathField As String
    
    ''' <summary>
    ''' Paired with replaceExistingFieldSpecified for the same reason as DeleteDir in
    ''' CFSDeleteRequest: a value-type False can't mark itself as absent.
    ''' </summary>
    Private replaceExistingField As Boolean
    
    ''' <summary>
    ''' Example: ReplaceExisting = False with this set to True sends an explicit False element,
    ''' while the same False with this left False sends no element at all.
    ''' </summary>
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
    
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Excluded from the XML by XmlIgnore; XmlSerializer links it to ReplaceExisting through the
    ''' Specified suffix on the name.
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
''' Reports both paths as the reply gives them, so the renamed path can be read from NewRelativePath
''' without keeping the request around.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSRenameResult
    Inherits Object
    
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
''' Carries the file content in FileData along with the target path and an optional ReplaceExisting
''' flag; elements go out as SubmitId, RelativePath, FileData, then ReplaceExisting when it is
''' specified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSUploadRequest
    Inherits Object
    
    Private submitIdField As String
    
    Private relativePathField As String
    
    ''' <summary>
    ''' Left as Nothing, no FileData element is written, since the serializer skips null members.
    ''' </summary>
    Private fileDataField As DocDataType
    
    ''' <summary>
    ''' ReplaceExisting is sent only when ReplaceExistingSpecified is True; setting just this
    ''' property leaves the request unchanged on the wire.
    ''' </summary>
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
    
    Public Property FileData() As DocDataType
        Get
            Return Me.fileDataField
        End Get
        Set
            Me.fileDataField = value
        End Set
    End Property
    
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other Specified flags in this file, it is never written itself and must be set
    ''' alongside ReplaceExisting.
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
''' Holds no file data; only status, id and the path as the reply reports it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class CFSUploadResult
    Inherits Object
    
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
''' Carries one SubmitId and any number of cancel items, each written as a separate CancelItem
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobCancelRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' A Nothing array writes no CancelItem elements, and each entry writes one.
    ''' </summary>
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
    ''' Flattened array: CancelItem elements sit directly under the request in array order, with no
    ''' wrapper element.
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
''' Has one overall Status plus a per-item list of JobCancelStatusType entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobCancelResult
    Inherits Object
    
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
    ''' Each JobCancelStatus element in the reply becomes one array entry, in reply order; there is
    ''' no wrapper element to look for.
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
''' Elements go out as SubmitId, StatusOptions, then one JobId element per array entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDeliveryStatusRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Left as Nothing, no StatusOptions element is written.
    ''' </summary>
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
    ''' Flattened like the other arrays marked with XmlElement: each JobIdType entry becomes one
    ''' JobId element with no enclosing list element.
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
''' Returns the overall Status and one JobDeliveryStatusType entry per JobDeliveryStatus element in
''' the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobDeliveryStatusResult
    Inherits Object
    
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
''' Carries SubmitId, an options object and a mixed list of job ids and filters in one Items array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' The nested options class holds the optional flags and the extended-data filter list; Nothing
    ''' leaves the whole JobListOptions element out.
    ''' </summary>
    Private jobListOptionsField As JobListRequestJobListOptions
    
    ''' <summary>
    ''' Object-typed because one array holds two different element kinds.
    ''' </summary>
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
    ''' For each entry the serializer picks the element name from its runtime type: JobIdType is
    ''' written as JobId and JobListRequestFilterType as JobListRequestFilters. Entries go out in
    ''' array order, so ids and filters can be interleaved. Example: {id1, filter1, id2} writes
    ''' JobId, JobListRequestFilters, JobId; an entry of any other type makes serialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("JobId", GetType(JobIdType)),  _
     System.Xml.Serialization.XmlElementAttribute("JobListRequestFilters", GetType(JobListRequestFilterType))>  _
    Public Property Items() As Object()
        Get
            ' Readers of the array test each entry with TypeOf, since both kinds share one Object
            ' array.
            Return Me.itemsField
        End Get
        Set
            Me.itemsField = value
        End Set
    End Property
End Class

''' <summary>
''' Options nested under JobListRequest; it has two optional Booleans, each with its own Specified
''' flag, and a wrapped list of extended-data filters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListRequestJobListOptions
    Inherits Object
    
    ''' <summary>
    ''' Sent only when useBase64FieldSpecified is True.
    ''' </summary>
    Private useBase64Field As Boolean
    
    Private useBase64FieldSpecified As Boolean
    
    ''' <summary>
    ''' Sent only when useBinaryFieldSpecified is True; nothing in this class stops both UseBase64
    ''' and UseBinary from being set at once.
    ''' </summary>
    Private useBinaryField As Boolean
    
    Private useBinaryFieldSpecified As Boolean
    
    Private includeExtendedJobDataField() As ExtDataFilterTypeExtSegmentFilter
    
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer reads this by name before writing UseBase64; it is never serialized itself.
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
    
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern for UseBinary: True is needed for the UseBinary element to appear, whatever its
    ''' value.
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
    ''' XmlArrayItem, unlike XmlElement on an array, keeps a wrapper: the items are written inside
    ''' one IncludeExtendedJobData element, each as an ExtSegmentFilter child. IsNullable:=False
    ''' means a null entry gets no xsi:nil element.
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
''' Returns the overall Status and the matched jobs as one JobListItemType per JobListItem element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobListResult
    Inherits Object
    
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
''' Each array entry wraps one job id in its own Pause element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobPauseRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Typed with the nested JobPauseRequestPause class rather than JobIdType, so the XML nests
    ''' JobId inside Pause.
    ''' </summary>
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
    ''' Flattened: each entry is written as a Pause element directly under the request. Example: two
    ''' entries write Pause(JobId) twice, in array order.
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
''' Exists only as a wrapper so each Pause element contains exactly one JobId element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobPauseRequestPause
    Inherits Object
    
    ''' <summary>
    ''' Left as Nothing, the Pause element is written empty.
    ''' </summary>
    Private jobIdField As JobIdType
    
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
''' PauseStatus uses JobPauseResumeStatusType, the same type JobResumeResult uses for ResumeStatus,
''' so code handling one can take the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobPauseResult
    Inherits Object
    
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
''' Mirrors JobPauseRequest with Resume in place of Pause.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobResumeRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Typed with the nested JobResumeRequestResume wrapper so each job id sits inside its own
    ''' Resume element.
    ''' </summary>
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
    ''' Resume is a Visual Basic keyword, so the property name is bracketed; the XmlElement name
    ''' sets the element name explicitly to Resume.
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

''' <summary>
''' Wrapper whose only member is one JobId, written inside each Resume element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobResumeRequestResume
    Inherits Object
    
    Private jobIdField As JobIdType
    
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
''' Shares its entry type with JobPauseResult; ResumeStatus entries follow the reply's element
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobResumeResult
    Inherits Object
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private resumeStatusField() As JobPauseResumeStatusType
    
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
    
    <System.Xml.Serialization.XmlElementAttribute("ResumeStatus")>  _
    Public Property ResumeStatus() As JobPauseResumeStatusType()
        Get
            Return Me.resumeStatusField
        End Get
        Set
            Me.resumeStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries SubmitId and a flattened list of JobReviewItem elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobReviewActionRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' A Nothing array sends no JobReviewItem elements; each entry sends one.
    ''' </summary>
    Private jobReviewItemField() As JobReviewItemType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("JobReviewItem")>  _
    Public Property JobReviewItem() As JobReviewItemType()
        Get
            Return Me.jobReviewItemField
        End Get
        Set
            Me.jobReviewItemField = value
        End Set
    End Property
End Class

''' <summary>
''' Returns the overall Status plus one ReviewRecStatusType per ReviewRecStatus element in the
''' reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobReviewActionResult
    Inherits Object
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private reviewRecStatusField() As ReviewRecStatusType
    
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
    
    <System.Xml.Serialization.XmlElementAttribute("ReviewRecStatus")>  _
    Public Property ReviewRecStatus() As ReviewRecStatusType()
        Get
            Return Me.reviewRecStatusField
        End Get
        Set
            Me.reviewRecStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Sends SubmitId, then a wrapped DocumentSet, then flattened Message elements, in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobSubmitRequest
    Inherits Object
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Written inside a single DocumentSet element, unlike Message below, which has no wrapper.
    ''' </summary>
    Private documentSetField() As DocumentType
    
    Private messageField() As MessageType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItem makes each DocumentType entry a Document child of DocumentSet;
    ''' IsNullable:=False keeps null entries from being written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Document", IsNullable:=false)>  _
    Public Property DocumentSet() As DocumentType()
        Get
            Return Me.documentSetField
        End Get
        Set
            Me.documentSetField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Flattened: each MessageType entry is a Message element directly under the request, after
    ''' DocumentSet.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Message")>  _
    Public Property Message() As MessageType()
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
End Class

''' <summary>
''' Returns the overall Status, SubmitId and one MessageResultType per MessageResult element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class JobSubmitResult
    Inherits Object
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Filled in reply order, so an entry's position reflects the reply's element order and not
    ''' necessarily the order of Message entries in the request.
    ''' </summary>
    Private messageResultField() As MessageResultType
    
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
    
    <System.Xml.Serialization.XmlElementAttribute("MessageResult")>  _
    Public Property MessageResult() As MessageResultType()
        Get
            Return Me.messageResultField
        End Get
        Set
            Me.messageResultField = value
        End Set
    End Property
End Class
