' Holds an MMCoverSheet create request for XmlSerializer: a submit identifier, the object store
' name, a replace flag, the stored-object identifier, a display name, the main document, and a
' list of mapping field names. Only the replace flag is a value type, and since it has no
' Specified partner, it is the one member that cannot be left out.
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class MMCoverSheetCreateRequest
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' With no Specified partner, this is always written, as False when never set. A caller cannot
    ''' omit it from the request.
    ''' </summary>
    Private replaceExistingField As Boolean
    
    Private mMCoverSheetIdField As StoredObjectIdType
    
    Private displayNameField As String
    
    ''' <summary>
    ''' A single DocumentType. A Nothing value leaves the MainDocument element out, and nothing here
    ''' checks that a document was supplied.
    ''' </summary>
    Private mainDocumentField As DocumentType
    
    ''' <summary>
    ''' Each entry becomes its own MappingField element, in array order, with no wrapper. A Nothing
    ''' or empty array sends no MappingField elements.
    ''' </summary>
    Private mappingFieldField() As String
    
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
    Public Property MMCoverSheetId() As StoredObjectIdType
        Get
            Return Me.mMCoverSheetIdField
        End Get
        Set
            Me.mMCoverSheetIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DisplayName() As String
        Get
            Return Me.displayNameField
        End Get
        Set
            Me.displayNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MainDocument() As DocumentType
        Get
            Return Me.mainDocumentField
        End Get
        Set
            Me.mainDocumentField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("MappingField")>  _
    Public Property MappingField() As String()
        Get
            Return Me.mappingFieldField
        End Get
        Set
            Me.mappingFieldField = value
        End Set
    End Property
End Class
