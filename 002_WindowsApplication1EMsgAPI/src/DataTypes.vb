Option Strict Off
Option Explicit On

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class StoredObjectIdType
    
    ''' <summary>
    ''' Names a stored object by its kind (a text block, TTS object, voice script or cover sheet,
    ''' as FilterByObjectKindType.ObjKind names it) and its name within the ObjectStore. The
    ''' same id, with the same ObjectStore, reads the object back or deletes it.
    ''' </summary>
    Private objKindField As String
    
    Private objNameField As String
    
    ''' <summary>
    ''' Who owns the object. Nothing leaves the element out.
    ''' </summary>
    Private ownershipInfoField As OwnershipInfoType
    
    '''<remarks/>
    Public Property ObjKind() As String
        Get
            Return Me.objKindField
        End Get
        Set
            Me.objKindField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ObjName() As String
        Get
            Return Me.objNameField
        End Get
        Set
            Me.objNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OwnershipInfo() As OwnershipInfoType
        Get
            Return Me.ownershipInfoField
        End Get
        Set
            Me.ownershipInfoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class RecStatusType
    
    ''' <summary>
    ''' The status of one record (a job, an item or an address) of a request that names several.
    ''' StatusCode is "0" for success, as in StatusType; StatusMessage says what went wrong.
    ''' </summary>
    Private statusCodeField As String
    
    Private statusMessageField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property StatusCode() As String
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property StatusMessage() As String
        Get
            Return Me.statusMessageField
        End Get
        Set
            Me.statusMessageField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DocumentType
    
    ''' <summary>
    ''' DocType names the document's format, such as TXT, HTML or CSV, and Filename the file it
    ''' came from. Both are left out while Nothing.
    ''' </summary>
    Private docTypeField As String
    
    Private filenameField As String
    
    ''' <summary>
    ''' Item holds the document's content or where it lies: DocData carries it inline, DocCfs
    ''' names a file of the customer file store, DocUrl a URL and SosObject a stored object.
    ''' ItemElementName picks the element name, and on read tells which one arrived.
    ''' </summary>
    Private itemField As Object
    
    Private itemElementNameField As ItemChoiceType1
    
    ''' <summary>
    ''' A DocRef elsewhere in the request names a document by this attribute.
    ''' </summary>
    Private refField As String
    
    '''<remarks/>
    Public Property DocType() As String
        Get
            Return Me.docTypeField
        End Get
        Set
            Me.docTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Filename() As String
        Get
            Return Me.filenameField
        End Get
        Set
            Me.filenameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DocCfs", GetType(String)),  _
     System.Xml.Serialization.XmlElementAttribute("DocData", GetType(DocDataType)),  _
     System.Xml.Serialization.XmlElementAttribute("DocUrl", GetType(String), DataType:="anyURI"),  _
     System.Xml.Serialization.XmlElementAttribute("SosObject", GetType(StoredObjectIdType)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType1
        Get
            Return Me.itemElementNameField
        End Get
        Set
            Me.itemElementNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ref() As String
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class DocDataType
    
    ''' <summary>
    ''' format tells how Value is written: as plain text or as base64. It is sent only while
    ''' formatSpecified is True, and plain text is meant when it is absent.
    ''' </summary>
    Private formatField As DocEncodingFormat
    
    Private formatFieldSpecified As Boolean
    
    ''' <summary>
    ''' Value becomes the element text, next to the format attribute.
    ''' </summary>
    Private valueField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property format() As DocEncodingFormat
        Get
            Return Me.formatField
        End Get
        Set
            Me.formatField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property formatSpecified() As Boolean
        Get
            Return Me.formatFieldSpecified
        End Get
        Set
            Me.formatFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSObjectContentType
    
    ''' <summary>
    ''' The text to be spoken. The Insert elements of a preview request carry numbered values
    ''' to put into it.
    ''' </summary>
    Private tTSTextField As String
    
    ''' <summary>
    ''' Language and Voice choose how it is spoken. Both are left out while Nothing.
    ''' </summary>
    Private languageField As String
    
    Private voiceField As String
    
    '''<remarks/>
    Public Property TTSText() As String
        Get
            Return Me.tTSTextField
        End Get
        Set
            Me.tTSTextField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Voice() As String
        Get
            Return Me.voiceField
        End Get
        Set
            Me.voiceField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TTSPreviewObjectType
    
    ''' <summary>
    ''' Names a stored TTS object to preview, by its ObjectStore and id.
    ''' </summary>
    Private objectStoreField As String
    
    Private tTSObjectIdField As StoredObjectIdType
    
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class TransactionInfoType
    
    ''' <summary>
    ''' What a voice script plays to the person called, and the key presses it waits for.
    ''' </summary>
    Private promptField As DocumentType
    
    ''' <summary>
    ''' MaxDigits is written only while MaxDigitsSpecified is True.
    ''' </summary>
    Private maxDigitsField As Integer
    
    Private maxDigitsFieldSpecified As Boolean
    
    ''' <summary>
    ''' The script branches when the digits pressed compare to BranchingValue as
    ''' BranchingCondition says. BranchingCondition is written only while its flag is True.
    ''' </summary>
    Private branchingConditionField As BranchingConditionType
    
    Private branchingConditionFieldSpecified As Boolean
    
    Private branchingValueField As String
    
    '''<remarks/>
    Public Property Prompt() As DocumentType
        Get
            Return Me.promptField
        End Get
        Set
            Me.promptField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MaxDigits() As Integer
        Get
            Return Me.maxDigitsField
        End Get
        Set
            Me.maxDigitsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property MaxDigitsSpecified() As Boolean
        Get
            Return Me.maxDigitsFieldSpecified
        End Get
        Set
            Me.maxDigitsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BranchingCondition() As BranchingConditionType
        Get
            Return Me.branchingConditionField
        End Get
        Set
            Me.branchingConditionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BranchingConditionSpecified() As Boolean
        Get
            Return Me.branchingConditionFieldSpecified
        End Get
        Set
            Me.branchingConditionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BranchingValue() As String
        Get
            Return Me.branchingValueField
        End Get
        Set
            Me.branchingValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileUpdateSpecType
    
    ''' <summary>
    ''' One profile item to set: the entity it belongs to, by id or by name, its level, and the
    ''' item's name and new value.
    ''' </summary>
    Private profileLevelField As ProfileLevelType
    
    ''' <summary>
    ''' ItemElementName picks the element name for Item, as in ProfileReadRequest: ProfileEntityId
    ''' sends an id and ProfileEntityName a name.
    ''' </summary>
    Private itemField As String
    
    Private itemElementNameField As ItemChoiceType3
    
    Private profileItemNameField As String
    
    Private profileItemValueField As String
    
    '''<remarks/>
    Public Property ProfileLevel() As ProfileLevelType
        Get
            Return Me.profileLevelField
        End Get
        Set
            Me.profileLevelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ProfileEntityId", GetType(String), DataType:="integer"),  _
     System.Xml.Serialization.XmlElementAttribute("ProfileEntityName", GetType(String)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As String
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType3
        Get
            Return Me.itemElementNameField
        End Get
        Set
            Me.itemElementNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProfileItemName() As String
        Get
            Return Me.profileItemNameField
        End Get
        Set
            Me.profileItemNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ProfileItemValue() As String
        Get
            Return Me.profileItemValueField
        End Get
        Set
            Me.profileItemValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Class ProfileItemUpdateResultType
    
    ''' <summary>
    ''' The outcome of one ProfileUpdateItem, in the order they were sent.
    ''' </summary>
    Private profileItemNameField As String
    
    Private recStatusField As RecStatusType
    
    '''<remarks/>
    Public Property ProfileItemName() As String
        Get
            Return Me.profileItemNameField
        End Get
        Set
            Me.profileItemNameField = value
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
End Class
