' Defines the XML message bodies for a web service that stores, lists and deletes objects, creates
' and retrieves text blocks, TTS objects and voice scripts, submits documents to a parser,
' previews TTS output and updates profiles. It also defines the event arguments that hand back the
' result of an asynchronous address block add or delete call. Each message class is a set of
' private fields behind plain get/set properties, and XmlSerializer reads and writes them through
' the attributes on those properties. Requests carry a SubmitId and usually an ObjectStore name.
' Results add a Status, and most also carry the identifier of the object they acted on.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Result of deleting a stored object: the status, the submit id and store name, and the id of the
''' object the call dealt with. AnonymousType=true maps the class to an element's inline schema type
''' rather than a named type. The namespace given here must match the service's namespace exactly,
''' or deserialization will not bind any of these elements. The same namespace is repeated on every
''' message class in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectDeleteResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private storedObjectIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Without an XmlElementAttribute, each property here serializes as an element named after the
    ''' property itself. Renaming a property therefore renames its element on the wire.
    ''' </summary>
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Identifies the stored object the delete applied to. StoredObjectIdType is the same
    ''' identifier type the list, retrieve and create messages use, so a value read from a list
    ''' result can be passed straight back in.
    ''' </summary>
    Public Property StoredObjectId() As StoredObjectIdType
        Get
            Return Me.storedObjectIdField
        End Get
        Set
            Me.storedObjectIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Request for a listing of the objects in one store. It narrows the listing either by object kind
''' or by one object id, and it has three optional switches. Each switch is paired with a Specified
''' flag, so the service can tell an omitted value from an explicit False or zero.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectListRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' Holds either a FilterByObjectKindType or a StoredObjectIdType, never both, because the
    ''' schema offers a choice of the two elements.
    ''' </summary>
    Private itemField As Object
    
    Private retrieveDescriptionField As Boolean
    
    Private retrieveDescriptionFieldSpecified As Boolean
    
    Private useBase64Field As Boolean
    
    Private useBase64FieldSpecified As Boolean
    
    Private maxListSizeField As Long
    
    Private maxListSizeFieldSpecified As Boolean
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The runtime type of the value picks the element name. A FilterByObjectKindType is written as
    ''' FilterByObjectKind and a StoredObjectIdType as StoredObjectId. Any other type makes
    ''' serialization throw. Nothing writes no element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FilterByObjectKind", GetType(FilterByObjectKindType)),  _
     System.Xml.Serialization.XmlElementAttribute("StoredObjectId", GetType(StoredObjectIdType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only when RetrieveDescriptionSpecified is True. Setting this property alone does not
    ''' put it in the message.
    ''' </summary>
    Public Property RetrieveDescription() As Boolean
        Get
            Return Me.retrieveDescriptionField
        End Get
        Set
            Me.retrieveDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer treats a public Boolean named after another member plus "Specified" as that
    ''' member's presence flag. XmlIgnore stops the flag itself from being written as an element. On
    ''' reading, the serializer sets it to True whenever the RetrieveDescription element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RetrieveDescriptionSpecified() As Boolean
        Get
            Return Me.retrieveDescriptionFieldSpecified
        End Get
        Set
            Me.retrieveDescriptionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Has the same pairing as RetrieveDescription: it is sent only if UseBase64Specified is True.
    ''' If the flag is False, True set here is silently dropped.
    ''' </summary>
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
    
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
    ''' A Long, so it maps to a 64-bit schema integer. Because it is paired with
    ''' MaxListSizeSpecified, 0 with the flag False means "no limit sent", while 0 with the flag
    ''' True sends an explicit 0.
    ''' </summary>
    Public Property MaxListSize() As Long
        Get
            Return Me.maxListSizeField
        End Get
        Set
            Me.maxListSizeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set to True along with MaxListSize for the limit to reach the service. For example,
    ''' MaxListSize = 50 with this flag left False produces a request with no MaxListSize element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxListSizeSpecified() As Boolean
        Get
            Return Me.maxListSizeFieldSpecified
        End Get
        Set
            Me.maxListSizeFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Result of a listing: the status, the echoed store name, an optional object count and one
''' StoredObjectInfo element per listed object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectListResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private numberOfObjectsField As Long
    
    Private numberOfObjectsFieldSpecified As Boolean
    
    Private storedObjectInfoField() As StoredObjectInfoType
    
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The count of objects, as a 64-bit value. Read it together with NumberOfObjectsSpecified. An
    ''' absent element leaves this at 0, just as an explicit "0" element does.
    ''' </summary>
    Public Property NumberOfObjects() As Long
        Get
            Return Me.numberOfObjectsField
        End Get
        Set
            Me.numberOfObjectsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Filled in by the serializer on reading. If the response had no NumberOfObjects element, this
    ''' stays False and the 0 above means "not reported" rather than "empty". A caller wanting a
    ''' count in that case can fall back to the length of StoredObjectInfo.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumberOfObjectsSpecified() As Boolean
        Get
            Return Me.numberOfObjectsFieldSpecified
        End Get
        Set
            Me.numberOfObjectsFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElementAttribute on an array writes each entry as a sibling StoredObjectInfo element,
    ''' with no wrapper element around them. When the response holds no such elements, the array is
    ''' left as Nothing rather than empty, so check for Nothing before using Length.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("StoredObjectInfo")>  _
    Public Property StoredObjectInfo() As StoredObjectInfoType()
        Get
            Return Me.storedObjectInfoField
        End Get
        Set
            Me.storedObjectInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Request that hands one document to the parser. It names the message id, domain and file name,
''' carries the document data, and takes an optional list of parser option segments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class SubmitToParserRequest
    
    Private submitIdField As String
    
    Private messageIdField As String
    
    Private domainField As String
    
    Private filenameField As String
    
    Private documentDataField As DocDataType
    
    Private parserExtensionsField() As OptionSegmentType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set
            Me.messageIdField = value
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
    
    Public Property Filename() As String
        Get
            Return Me.filenameField
        End Get
        Set
            Me.filenameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The document content itself, as a DocDataType. It is the same type returned as PreviewWav by
    ''' the TTS preview result.
    ''' </summary>
    Public Property DocumentData() As DocDataType
        Get
            Return Me.documentDataField
        End Get
        Set
            Me.documentDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the other arrays here, XmlArrayItemAttribute wraps the entries in a single
    ''' ParserExtensions element and names each child OptionSegment. IsNullable=false means no
    ''' xsi:nil marker is written for Nothing entries, so they do not appear as nil child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("OptionSegment", IsNullable:=false)>  _
    Public Property ParserExtensions() As OptionSegmentType()
        Get
            Return Me.parserExtensionsField
        End Get
        Set
            Me.parserExtensionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of a parser submission: the status, the echoed submit and message ids, and a JobIdType
''' for the job the parser started.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class SubmitToParserResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private messageIdField As String
    
    Private jobIdField As JobIdType
    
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
    
    Public Property MessageId() As String
        Get
            Return Me.messageIdField
        End Get
        Set
            Me.messageIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The job identifier the service returned. It may be Nothing when the element is absent from
    ''' the response, which happens for example when the status reports a failure.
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
''' Request that creates, or replaces, a text block in a store. It carries the block id, the content
''' as a DocumentType, its MIME type and any number of extra information segments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockCreateRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private replaceExistingField As Boolean
    
    Private textBlockIdField As StoredObjectIdType
    
    Private textBlockDataField As DocumentType
    
    Private contentMIMETypeField As String
    
    Private additionalInfoField() As SegmentType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A plain Boolean with no Specified partner, so it is written on every request. Leaving it at
    ''' its default sends an explicit False, which means an existing block of the same id is not
    ''' replaced.
    ''' </summary>
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
    
    Public Property TextBlockData() As DocumentType
        Get
            Return Me.textBlockDataField
        End Get
        Set
            Me.textBlockDataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing string is omitted from the XML. An empty string is written as an empty element, so
    ''' the two are not the same on the wire.
    ''' </summary>
    Public Property ContentMIMEType() As String
        Get
            Return Me.contentMIMETypeField
        End Get
        Set
            Me.contentMIMETypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as repeated AdditionalInfo elements directly inside the request. An empty array
    ''' and Nothing both produce no AdditionalInfo elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AdditionalInfo")>  _
    Public Property AdditionalInfo() As SegmentType()
        Get
            Return Me.additionalInfoField
        End Get
        Set
            Me.additionalInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of creating a text block, echoing the store and the id of the block the call dealt with
''' next to the status.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockCreateResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private textBlockIdField As StoredObjectIdType
    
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to fetch one text block, identified by the store name and TextBlockId.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockRetrieveRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private textBlockIdField As StoredObjectIdType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of fetching a text block. It returns the block's content and MIME type in the same shapes
''' TextBlockCreateRequest sends them, plus zero or more ExtendedInfo segments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockRetrieveResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private textBlockIdField As StoredObjectIdType
    
    Private textBlockDataField As DocumentType
    
    Private contentMIMETypeField As String
    
    Private extendedInfoField() As SegmentType
    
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same DocumentType as TextBlockCreateRequest.TextBlockData, so a retrieved block can
    ''' be passed back unchanged in a create request to copy or overwrite it.
    ''' </summary>
    Public Property TextBlockData() As DocumentType
        Get
            Return Me.textBlockDataField
        End Get
        Set
            Me.textBlockDataField = value
        End Set
    End Property
    
    Public Property ContentMIMEType() As String
        Get
            Return Me.contentMIMETypeField
        End Get
        Set
            Me.contentMIMETypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written and read as repeated ExtendedInfo elements without a wrapper element. When none are
    ''' present, the property is Nothing after deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ExtendedInfo")>  _
    Public Property ExtendedInfo() As SegmentType()
        Get
            Return Me.extendedInfoField
        End Get
        Set
            Me.extendedInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Request that creates a TTS object in a store, or replaces one when ReplaceExisting is True. The
''' object's content is given as a single TTSObjectContentType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectCreateRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private replaceExistingField As Boolean
    
    Private tTSObjectIdField As StoredObjectIdType
    
    Private tTSObjectContentField As TTSObjectContentType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always serialized, because there is no Specified flag. A new request sends
    ''' ReplaceExisting=false unless the caller sets it.
    ''' </summary>
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    Public Property TTSObjectId() As StoredObjectIdType
        Get
            Return Me.tTSObjectIdField
        End Get
        Set
            Me.tTSObjectIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' TTSObjectContentType is also the type of the PreviewDoc choice in TTSObjectPreviewRequest
    ''' and of TTSRetrieveResult.TTSObjectContent. Content built for one of these messages fits the
    ''' others.
    ''' </summary>
    Public Property TTSObjectContent() As TTSObjectContentType
        Get
            Return Me.tTSObjectContentField
        End Get
        Set
            Me.tTSObjectContentField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of creating a TTS object: the status, the echoed store and the id of the TTS object the
''' call dealt with.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectCreateResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private tTSObjectIdField As StoredObjectIdType
    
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property TTSObjectId() As StoredObjectIdType
        Get
            Return Me.tTSObjectIdField
        End Get
        Set
            Me.tTSObjectIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Request for an audio preview of TTS content. It gives either a preview object or inline content
''' through Item, plus optional Insert elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectPreviewRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Holds exactly one of TTSPreviewObjectType or TTSObjectContentType, matching the two
    ''' XmlElementAttribute entries on Item.
    ''' </summary>
    Private itemField As Object
    
    Private insertField() As InsertType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A TTSPreviewObjectType value is written as TTSPreviewObject and a TTSObjectContentType value
    ''' as PreviewDoc. On reading, the element name decides which type lands in Item, so callers
    ''' must test the type with TypeOf before casting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TTSPreviewObject", GetType(TTSPreviewObjectType)),  _
     System.Xml.Serialization.XmlElementAttribute("PreviewDoc", GetType(TTSObjectContentType))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry becomes a separate Insert element following the chosen preview element. Nothing
    ''' or an empty array sends no Insert elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Insert")>  _
    Public Property Insert() As InsertType()
        Get
            Return Me.insertField
        End Get
        Set
            Me.insertField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of a TTS preview. Besides the status and submit id, it carries the rendered preview as a
''' DocDataType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectPreviewResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private previewWavField As DocDataType
    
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
    ''' The preview content in the DocDataType shape that SubmitToParserRequest.DocumentData also
    ''' uses. It is Nothing when the response has no PreviewWav element.
    ''' </summary>
    Public Property PreviewWav() As DocDataType
        Get
            Return Me.previewWavField
        End Get
        Set
            Me.previewWavField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to fetch a stored TTS object by store name and id. It has two switches that control
''' whether attachments are included and whether base64 is used.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSRetrieveRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private storedObjectIdField As StoredObjectIdType
    
    Private retrieveAttachmentField As Boolean
    
    Private useBase64Field As Boolean
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property StoredObjectId() As StoredObjectIdType
        Get
            Return Me.storedObjectIdField
        End Get
        Set
            Me.storedObjectIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean with no Specified flag, so it is sent on every call. The default is an explicit
    ''' false.
    ''' </summary>
    Public Property RetrieveAttachment() As Boolean
        Get
            Return Me.retrieveAttachmentField
        End Get
        Set
            Me.retrieveAttachmentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike StoredObjectListRequest.UseBase64, this one has no Specified partner. It is always
    ''' written, and False is sent unless it is set.
    ''' </summary>
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
End Class

''' <summary>
''' Result of fetching a TTS object. It returns the object's content in the same
''' TTSObjectContentType used to create it, plus optional ExtendedInfo segments.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSRetrieveResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private storedObjectIdField As StoredObjectIdType
    
    Private tTSObjectContentField As TTSObjectContentType
    
    Private extendedInfoField() As SegmentType
    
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property StoredObjectId() As StoredObjectIdType
        Get
            Return Me.storedObjectIdField
        End Get
        Set
            Me.storedObjectIdField = value
        End Set
    End Property
    
    Public Property TTSObjectContent() As TTSObjectContentType
        Get
            Return Me.tTSObjectContentField
        End Get
        Set
            Me.tTSObjectContentField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("ExtendedInfo")>  _
    Public Property ExtendedInfo() As SegmentType()
        Get
            Return Me.extendedInfoField
        End Get
        Set
            Me.extendedInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Request that applies several profile updates in one call. It has one ProfileUpdateItem element
''' per entry in the array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileUpdateRequest
    
    Private submitIdField As String
    
    Private profileUpdateItemField() As ProfileUpdateSpecType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are serialized in array order as sibling ProfileUpdateItem elements. Nothing sends a
    ''' request with only a SubmitId.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ProfileUpdateItem")>  _
    Public Property ProfileUpdateItem() As ProfileUpdateSpecType()
        Get
            Return Me.profileUpdateItemField
        End Get
        Set
            Me.profileUpdateItemField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of a profile update: the overall status, the submit id and a per-item result array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileUpdateResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private profileItemUpdateResultField() As ProfileItemUpdateResultType
    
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
    ''' Read as repeated ProfileItemUpdateResult elements. The property is Nothing when the response
    ''' contains none, so check it before iterating.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ProfileItemUpdateResult")>  _
    Public Property ProfileItemUpdateResult() As ProfileItemUpdateResultType()
        Get
            Return Me.profileItemUpdateResultField
        End Get
        Set
            Me.profileItemUpdateResultField = value
        End Set
    End Property
End Class

''' <summary>
''' Request that creates a voice script in a store, with the script's content given as a
''' TransactionInfoType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptCreateRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' The initializer sets the same value a Boolean field already starts with. With no
    ''' DefaultValueAttribute and no Specified flag, the element is still written on every request.
    ''' </summary>
    Private replaceExistingField As Boolean = false
    
    Private voiceScriptIdField As StoredObjectIdType
    
    ''' <summary>
    ''' TransactionInfoType is also one of the two shapes VoiceScriptRetrieveResult.Item can take. A
    ''' retrieved script that comes back in that form can be passed back here.
    ''' </summary>
    Private transactionInfoField As TransactionInfoType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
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
    
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
    
    Public Property TransactionInfo() As TransactionInfoType
        Get
            Return Me.transactionInfoField
        End Get
        Set
            Me.transactionInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of creating a voice script: the status, the echoed store and the VoiceScriptId the call
''' dealt with.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptCreateResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private voiceScriptIdField As StoredObjectIdType
    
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Request to fetch a voice script by store and id. RetrievalContentType is the choice that decides
''' the form of the content in the result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptRetrieveRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private voiceScriptIdField As StoredObjectIdType
    
    Private retrievalContentTypeField As VoiceScriptRetrievalType
    
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
    
    Public Property RetrievalContentType() As VoiceScriptRetrievalType
        Get
            Return Me.retrievalContentTypeField
        End Get
        Set
            Me.retrievalContentTypeField = value
        End Set
    End Property
End Class

''' <summary>
''' Result of fetching a voice script. Item holds either a description or the full transaction info,
''' never both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptRetrieveResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private voiceScriptIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Typed as Object because of the choice below. Its runtime type is
    ''' VoiceScriptRetrieveResultDescription or TransactionInfoType after a successful read, and
    ''' Nothing if neither element came back.
    ''' </summary>
    Private itemField As Object
    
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
    
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name read from the response decides the type stored in Item. Description yields
    ''' a VoiceScriptRetrieveResultDescription and TransactionInfo yields a TransactionInfoType.
    ''' Code reading Item must branch on TypeOf, since casting to the wrong type throws
    ''' InvalidCastException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Description", GetType(VoiceScriptRetrieveResultDescription)),  _
     System.Xml.Serialization.XmlElementAttribute("TransactionInfo", GetType(TransactionInfoType))>  _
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
''' Inline shape of the Description element in VoiceScriptRetrieveResult. It is only a list of
''' segments, in the same SegmentType used by AdditionalInfo and ExtendedInfo elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptRetrieveResultDescription
    
    Private segmentField() As SegmentType
    
    ''' <summary>
    ''' Written as repeated Segment elements inside Description. Nothing or an empty array yields an
    ''' empty Description element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Segment")>  _
    Public Property Segment() As SegmentType()
        Get
            Return Me.segmentField
        End Get
        Set
            Me.segmentField = value
        End Set
    End Property
End Class

''' <summary>
''' Event data passed when an asynchronous address block add finishes. It wraps the results array
''' and exposes the first entry as a typed AddressBlockAddResult.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddressBlockAddCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The returned values of the call, in order. Only index 0 is read, by Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly builds these arguments. The exception, cancel flag and
    ''' user state go to the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Calling this when the call failed or was cancelled throws instead of returning. Check Error
    ''' and Cancelled first if a throw is not wanted.
    ''' </summary>
    Public ReadOnly Property Result() As AddressBlockAddResult
        Get
            ' AsyncCompletedEventArgs throws a TargetInvocationException wrapping Error when Error
            ' is set, or an InvalidOperationException when Cancelled is True. This keeps a failed
            ' call from being read as a result of Nothing.
            Me.RaiseExceptionIfNecessary
            ' Reached only on success. The first results entry is cast to the typed result, so the
            ' array must hold an AddressBlockAddResult or Nothing at index 0.
            Return CType(Me.results(0),AddressBlockAddResult)
        End Get
    End Property
End Class

''' <summary>
''' Event data for a finished asynchronous address block delete. It has the same layout and rules as
''' the add version, but types the result as AddressBlockDeleteResult.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddressBlockDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Hands exception, cancelled and userState to AsyncCompletedEventArgs and keeps the results
    ''' array for Result to read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Reading this on a failed or cancelled call throws rather than returning a result.
    ''' </summary>
    Public ReadOnly Property Result() As AddressBlockDeleteResult
        Get
            ' Rethrows a stored error wrapped in TargetInvocationException, or throws
            ' InvalidOperationException when the call was cancelled, before any cast is tried.
            Me.RaiseExceptionIfNecessary
            ' On success, returns results(0) cast to AddressBlockDeleteResult. The cast throws if
            ' that slot holds any other type.
            Return CType(Me.results(0),AddressBlockDeleteResult)
        End Get
    End Property
End Class
