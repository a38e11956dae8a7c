' Defines the XML message classes for a SOAP-style service: request and result pairs for creating
' and retrieving text blocks, TTS objects and voice scripts, previewing TTS content and updating
' profiles. It also defines completed-event argument classes that hand back the typed result of an
' asynchronous call. Each message class is a plain holder: every public property reads or writes
' one private field, and the XmlSerializer turns those properties into child elements in one XML
' namespace. A caller fills a request object, it is serialized and sent, and the reply is
' deserialized into the matching result class, where SubmitId appears on both sides. Option Strict
' Off allows implicit narrowing conversions and late binding throughout, which the event classes
' rely on when they cast an Object to a typed result with CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' AnonymousType:=True makes the serializer treat this class as the inline type of an element
''' rather than as a named schema type. Every message class in this document carries the same
''' attribute set. Serializable lets binary formatters copy the private fields, DebuggerStepThrough
''' makes the debugger step over these accessors, and DesignerCategory "code" keeps the class out of
''' the component designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockCreateRequest
    Inherits Object
    
    ''' <summary>
    ''' Properties without an XmlElementAttribute are written under their own property name, so
    ''' renaming SubmitId or any similar property changes the element name on the wire and stops it
    ''' matching the service schema. The field is kept exactly as the caller set it.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' The store name is passed through unchecked. A Nothing string is left out of the XML
    ''' entirely, while an empty string is written as an empty element, so the two reach the service
    ''' differently.
    ''' </summary>
    Private objectStoreField As String
    
    ''' <summary>
    ''' A Boolean defaults to False. This class has no matching Specified member, so the serializer
    ''' writes ReplaceExisting on every request, and the service receives False unless the caller
    ''' sets it.
    ''' </summary>
    Private replaceExistingField As Boolean
    
    ''' <summary>
    ''' The identifier object is stored by reference. Changing its members through the getter after
    ''' assignment alters what this request serializes.
    ''' </summary>
    Private textBlockIdField As StoredObjectIdType
    
    ''' <summary>
    ''' The text block payload is kept as the caller's own DocumentType instance, not a copy, so
    ''' edits made after assignment still reach the serialized request.
    ''' </summary>
    Private textBlockDataField As DocumentType
    
    ''' <summary>
    ''' A free-form string sent next to the data. Nothing here checks that it is a well-formed media
    ''' type.
    ''' </summary>
    Private contentMIMETypeField As String
    
    ''' <summary>
    ''' Each array entry becomes one AdditionalInfo sibling element, in array order, with no
    ''' wrapping element. A Nothing array or an empty array produces no AdditionalInfo elements at
    ''' all.
    ''' </summary>
    Private additionalInfoField() As SegmentType
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            ' As in every message class here, the getter and setter only read and write the
            ' backing field, with no validation, change events or conversion.
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TextBlockData() As DocumentType
        Get
            Return Me.textBlockDataField
        End Get
        Set
            Me.textBlockDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ContentMIMEType() As String
        Get
            Return Me.contentMIMETypeField
        End Get
        Set
            Me.contentMIMETypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("AdditionalInfo")>  _
    Public Property AdditionalInfo() As SegmentType()
        Get
            ' Returns the stored array itself, so editing an entry changes this request. Adding or
            ' removing entries means building a new array and assigning it through the setter.
            Return Me.additionalInfoField
        End Get
        Set
            Me.additionalInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockCreateResult
    Inherits Object
    
    ''' <summary>
    ''' Holds the outcome reported by the service. Any reference-typed element the reply leaves out
    ''' stays Nothing after deserialization, so fields such as TextBlockId need a Nothing check
    ''' before their members are read.
    ''' </summary>
    Private statusField As StatusType
    
    ''' <summary>
    ''' Filled from the reply. Comparing it with the request's SubmitId is how calling code can pair
    ''' the two messages.
    ''' </summary>
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' Holds its own StoredObjectIdType instance, separate from the one set on the request, even
    ''' when both describe the same text block.
    ''' </summary>
    Private textBlockIdField As StoredObjectIdType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockRetrieveRequest
    Inherits Object
    
    ''' <summary>
    ''' A retrieve request carries only a submit id, the store and the text block id. Unlike
    ''' TTSRetrieveRequest, it has no attachment or Base64 flags.
    ''' </summary>
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' If left as Nothing, no TextBlockId element is written, so the request names no block to
    ''' fetch.
    ''' </summary>
    Private textBlockIdField As StoredObjectIdType
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TextBlockRetrieveResult
    Inherits Object
    
    ''' <summary>
    ''' Pairs with TextBlockRetrieveRequest and adds the returned content (TextBlockData and
    ''' ContentMIMEType) to the fields the create result carries.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private textBlockIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Stays Nothing when the reply carries no TextBlockData element, for example when Status
    ''' reports a failure, so callers must test it before use.
    ''' </summary>
    Private textBlockDataField As DocumentType
    
    Private contentMIMETypeField As String
    
    ''' <summary>
    ''' The element name comes from the XmlElementAttribute, not the property name. Renaming the
    ''' property leaves the wire format unchanged, but changing the attribute string stops matching
    ''' ExtendedInfo elements in the reply.
    ''' </summary>
    Private extendedInfoField() As SegmentType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TextBlockId() As StoredObjectIdType
        Get
            Return Me.textBlockIdField
        End Get
        Set
            Me.textBlockIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TextBlockData() As DocumentType
        Get
            Return Me.textBlockDataField
        End Get
        Set
            Me.textBlockDataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ContentMIMEType() As String
        Get
            Return Me.contentMIMETypeField
        End Get
        Set
            Me.contentMIMETypeField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectCreateRequest
    Inherits Object
    
    ''' <summary>
    ''' Same layout as TextBlockCreateRequest, except that the payload is one TTSObjectContentType
    ''' instead of separate data and MIME-type fields, and there is no additional-info list.
    ''' </summary>
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' Written on every request because it is a value type with no Specified companion, so an unset
    ''' value goes out as False.
    ''' </summary>
    Private replaceExistingField As Boolean
    
    ''' <summary>
    ''' The leading lowercase t in tTS comes from camel-casing the name TTSObjectId. Only the public
    ''' TTSObjectId name matters to serialization.
    ''' </summary>
    Private tTSObjectIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Holds the caller's TTSObjectContentType by reference. The same type is accepted as the
    ''' PreviewDoc choice in TTSObjectPreviewRequest, so one content object can be built once and
    ''' used in either message.
    ''' </summary>
    Private tTSObjectContentField As TTSObjectContentType
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TTSObjectId() As StoredObjectIdType
        Get
            Return Me.tTSObjectIdField
        End Get
        Set
            Me.tTSObjectIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TTSObjectContent() As TTSObjectContentType
        Get
            Return Me.tTSObjectContentField
        End Get
        Set
            Me.tTSObjectContentField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectCreateResult
    Inherits Object
    
    ''' <summary>
    ''' Same shape as TextBlockCreateResult, with the identifier held in TTSObjectId. Reference
    ''' fields missing from the reply stay Nothing.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private tTSObjectIdField As StoredObjectIdType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TTSObjectId() As StoredObjectIdType
        Get
            Return Me.tTSObjectIdField
        End Get
        Set
            Me.tTSObjectIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectPreviewRequest
    Inherits Object
    
    ''' <summary>
    ''' A preview request names no object store. The content to preview goes in Item, and the Insert
    ''' list supplies extra entries.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' Holds a choice between two element forms. The serializer writes TTSPreviewObject when the
    ''' value is a TTSPreviewObjectType and PreviewDoc when it is a TTSObjectContentType. Any other
    ''' type causes an InvalidOperationException at serialization, and Nothing writes neither
    ''' element.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' Each InsertListInsert becomes a separate Insert element, in array order. Nothing or an empty
    ''' array writes no Insert elements.
    ''' </summary>
    Private insertField() As InsertListInsert
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("TTSPreviewObject", GetType(TTSPreviewObjectType)),  _
     System.Xml.Serialization.XmlElementAttribute("PreviewDoc", GetType(TTSObjectContentType))>  _
    Public Property Item() As Object
        Get
            ' When deserialized, the runtime type shows which element arrived, so readers must use
            ' TypeOf before casting to TTSPreviewObjectType or TTSObjectContentType.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Insert")>  _
    Public Property Insert() As InsertListInsert()
        Get
            Return Me.insertField
        End Get
        Set
            Me.insertField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectPreviewResult
    Inherits Object
    
    ''' <summary>
    ''' Carries Status, the echoed submit id and the preview data. It has no object store or
    ''' identifier, because the preview request names none.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Holds the returned preview as a DocDataType. It stays Nothing if the reply omits PreviewWav.
    ''' </summary>
    Private previewWavField As DocDataType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PreviewWav() As DocDataType
        Get
            Return Me.previewWavField
        End Get
        Set
            Me.previewWavField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSRetrieveRequest
    Inherits Object
    
    ''' <summary>
    ''' Unlike the text block retrieve request, this request adds two Boolean flags,
    ''' RetrieveAttachment and UseBase64. Both are value types with no Specified members, so both
    ''' are written on every request.
    ''' </summary>
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' Named StoredObjectId here, while the create messages call the same kind of identifier
    ''' TTSObjectId. The element name therefore differs between these messages.
    ''' </summary>
    Private storedObjectIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Defaults to False, so an attachment is requested only when the caller sets this to True.
    ''' </summary>
    Private retrieveAttachmentField As Boolean
    
    ''' <summary>
    ''' Defaults to False and is sent as an explicit value. Setting it only changes the flag in the
    ''' request and does not encode anything locally.
    ''' </summary>
    Private useBase64Field As Boolean
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StoredObjectId() As StoredObjectIdType
        Get
            Return Me.storedObjectIdField
        End Get
        Set
            Me.storedObjectIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RetrieveAttachment() As Boolean
        Get
            Return Me.retrieveAttachmentField
        End Get
        Set
            Me.retrieveAttachmentField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSRetrieveResult
    Inherits Object
    
    ''' <summary>
    ''' Mirrors TTSRetrieveRequest's StoredObjectId naming and returns the content as
    ''' TTSObjectContentType, the same type used when creating the object.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private storedObjectIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Stays Nothing when the reply carries no content element, so check Status and test for
    ''' Nothing before reading it.
    ''' </summary>
    Private tTSObjectContentField As TTSObjectContentType
    
    ''' <summary>
    ''' The ExtendedInfo attribute maps each entry to a repeated ExtendedInfo element, as in
    ''' TextBlockRetrieveResult. A reply with none leaves the array as Nothing.
    ''' </summary>
    Private extendedInfoField() As SegmentType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StoredObjectId() As StoredObjectIdType
        Get
            Return Me.storedObjectIdField
        End Get
        Set
            Me.storedObjectIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TTSObjectContent() As TTSObjectContentType
        Get
            Return Me.tTSObjectContentField
        End Get
        Set
            Me.tTSObjectContentField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileUpdateRequest
    Inherits Object
    
    ''' <summary>
    ''' A profile update sends any number of update items in one request. It has no object store or
    ''' replace flag.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' Each ProfileUpdateSpecType is written as its own ProfileUpdateItem element, in array order.
    ''' A Nothing or empty array sends a request with no items.
    ''' </summary>
    Private profileUpdateItemField() As ProfileUpdateSpecType
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileUpdateResult
    Inherits Object
    
    ''' <summary>
    ''' Returns one overall Status plus a list of per-item results, so a reply can report the call
    ''' as a whole and each item separately.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Filled from repeated ProfileItemUpdateResult elements. How entries line up with the
    ''' request's items depends on their own contents, which are not defined here, so this code does
    ''' not match them by position.
    ''' </summary>
    Private profileItemUpdateResultField() As ProfileItemUpdateResultType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptCreateRequest
    Inherits Object
    
    ''' <summary>
    ''' Follows the create-request pattern: submit id, store, replace flag and identifier, with the
    ''' voice script content carried as a TransactionInfoType.
    ''' </summary>
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' The only Boolean in this file that the constructor sets explicitly. It still starts False,
    ''' as the type default would give.
    ''' </summary>
    Private replaceExistingField As Boolean
    
    Private voiceScriptIdField As StoredObjectIdType
    
    ''' <summary>
    ''' The same TransactionInfoType can come back in VoiceScriptRetrieveResult.Item, so a script
    ''' can be sent and retrieved in the same shape.
    ''' </summary>
    Private transactionInfoField As TransactionInfoType
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReplaceExisting() As Boolean
        Get
            Return Me.replaceExistingField
        End Get
        Set
            Me.replaceExistingField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TransactionInfo() As TransactionInfoType
        Get
            Return Me.transactionInfoField
        End Get
        Set
            Me.transactionInfoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Sub New()
        ' Runs Object's constructor first, which the XmlSerializer also calls when it creates
        ' instances, so the field assignment below applies to deserialized objects too.
        MyBase.New
        ' Makes the False starting value explicit. A new request does not ask to replace an
        ' existing script unless the caller sets ReplaceExisting.
        Me.replaceExistingField = false
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptCreateResult
    Inherits Object
    
    ''' <summary>
    ''' Same shape as the other create results, with the identifier held in VoiceScriptId.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private voiceScriptIdField As StoredObjectIdType
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptRetrieveRequest
    Inherits Object
    
    ''' <summary>
    ''' Besides the identifying fields, this request carries RetrievalContentType, which selects
    ''' what the reply should contain.
    ''' </summary>
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private voiceScriptIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Holds the caller's choice of content. The reply's Item is read as either a Description or a
    ''' TransactionInfo, depending on what came back.
    ''' </summary>
    Private retrievalContentTypeField As VoiceScriptRetrievalType
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RetrievalContentType() As VoiceScriptRetrievalType
        Get
            Return Me.retrievalContentTypeField
        End Get
        Set
            Me.retrievalContentTypeField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptRetrieveResult
    Inherits Object
    
    ''' <summary>
    ''' Holds the identifying fields plus one Item whose runtime type depends on which element the
    ''' reply contains.
    ''' </summary>
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    Private voiceScriptIdField As StoredObjectIdType
    
    ''' <summary>
    ''' Holds a choice: a Description element deserializes to VoiceScriptRetrieveResultDescription
    ''' and a TransactionInfo element to TransactionInfoType. If the reply has neither, Item stays
    ''' Nothing.
    ''' </summary>
    Private itemField As Object
    
    '''<remarks/>
    Public Property Status() As StatusType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SubmitId() As String
        Get
            Return Me.submitIdField
        End Get
        Set
            Me.submitIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property VoiceScriptId() As StoredObjectIdType
        Get
            Return Me.voiceScriptIdField
        End Get
        Set
            Me.voiceScriptIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Description", GetType(VoiceScriptRetrieveResultDescription)),  _
     System.Xml.Serialization.XmlElementAttribute("TransactionInfo", GetType(TransactionInfoType))>  _
    Public Property Item() As Object
        Get
            ' Callers must check the type with TypeOf before casting. A direct CType to the wrong
            ' one of the two types throws InvalidCastException.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class VoiceScriptRetrieveResultDescription
    Inherits Object
    
    ''' <summary>
    ''' Each Segment element in the description adds one entry, in document order. A description
    ''' with no segments leaves the array as Nothing rather than empty.
    ''' </summary>
    Private segmentField() As SegmentType
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddressBlockAddCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw values from the completed asynchronous call. Only the first element is read,
    ''' as the typed result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend restricts construction to this assembly. The exception, cancellation flag and user
    ''' state go to the base class, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor must receive the exception and cancellation flag, because
        ' RaiseExceptionIfNecessary consults them later.
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array reference as is. Nothing is read from it until Result is
        ' called.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddressBlockAddResult
        Get
            ' Runs before results is indexed. If Error is set it throws a
            ' TargetInvocationException wrapping that error, and if Cancelled is True it throws
            ' InvalidOperationException. A failed or cancelled call never reaches the cast.
            Me.RaiseExceptionIfNecessary
            ' CType turns Nothing into Nothing and throws InvalidCastException when the first
            ' element is some other type. For example, results = {someAddressBlockAddResult}
            ' returns that object unchanged.
            Return CType(Me.results(0),AddressBlockAddResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddressBlockDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same pattern as AddressBlockAddCompletedEventArgs: store the results array, then throw on
    ''' error or cancellation before casting its first element.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddressBlockDeleteResult
        Get
            Me.RaiseExceptionIfNecessary
            ' The cast succeeds only when results(0) is an AddressBlockDeleteResult or Nothing.
            Return CType(Me.results(0),AddressBlockDeleteResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AddressBlockRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same error-then-cast order. Reading Result on a cancelled call throws instead of returning
    ''' Nothing.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AddressBlockRetrieveResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AddressBlockRetrieveResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AuthenticateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result throws the wrapped error if authentication failed at the transport level. Otherwise
    ''' it returns results(0) as an AuthenticateResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As AuthenticateResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),AuthenticateResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CFSCreateDirCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Each remaining class has the same shape and differs only in the result type it casts
    ''' results(0) to.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CFSCreateDirResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSCreateDirResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CFSDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reading Result more than once repeats the error check and the cast each time. No value is
    ''' cached.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CFSDeleteResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSDeleteResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CFSDownloadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' UserState from the base class lets a handler tell apart several downloads started with
    ''' different state objects.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CFSDownloadResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSDownloadResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CFSListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Uses the same Friend constructor, so only code in this assembly can build these arguments.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CFSListResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSListResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CFSRenameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same check-then-cast sequence, returning a CFSRenameResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CFSRenameResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSRenameResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CFSUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same check-then-cast sequence, returning a CFSUploadResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As CFSUploadResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSUploadResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobCancelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same check-then-cast sequence, returning a JobCancelResult. Cancelled here refers to the
    ''' asynchronous call, not to the job.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobCancelResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobCancelResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobDeliveryStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same check-then-cast sequence, returning a JobDeliveryStatusResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobDeliveryStatusResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobDeliveryStatusResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same check-then-cast sequence, returning a JobListResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobListResult
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobListResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobPauseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same check-then-cast sequence, returning a JobPauseResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobPauseResult
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty results array would raise IndexOutOfRangeException here, since the index
            ' runs after the error and cancellation checks pass.
            Return CType(Me.results(0),JobPauseResult)
        End Get
    End Property
End Class
