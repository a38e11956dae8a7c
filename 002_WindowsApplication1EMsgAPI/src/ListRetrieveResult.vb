' Holds a list-retrieve reply and the history block nested inside it. XmlSerializer fills the
' outer object with a status, the submit identifier, the list identifier, the list contents and a
' History child. The child carries the creation date with its Specified flag, four text fields and
' repeated Action entries. Unlike the typed-retrieve reply, every contents entry here is read as a
' DeliveryItemGenericType.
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
Partial Public Class ListRetrieveResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' Read from a ListContents wrapper, whose DeliveryItemGeneric children become entries in
    ''' document order. A missing wrapper leaves this Nothing.
    ''' </summary>
    Private listContentsField() As DeliveryItemGenericType
    
    ''' <summary>
    ''' Nothing when the reply has no History element, so test it before reading Created or Action.
    ''' </summary>
    Private historyField As ListRetrieveResultHistory
    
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
    Public Property ListId() As ListIdType
        Get
            Return Me.listIdField
        End Get
        Set
            Me.listIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", IsNullable:=false)>  _
    Public Property ListContents() As DeliveryItemGenericType()
        Get
            Return Me.listContentsField
        End Get
        Set
            Me.listContentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property History() As ListRetrieveResultHistory
        Get
            Return Me.historyField
        End Get
        Set
            Me.historyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class ListRetrieveResultHistory
    
    ''' <summary>
    ''' Keeps the default Date value unless a Created element was read.
    ''' </summary>
    Private createdField As Date
    
    ''' <summary>
    ''' Created is a Date, so it always holds some value even when nothing was sent. Only this flag
    ''' shows whether the reply actually contained a Created element, so read it before trusting
    ''' Created.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    ''' <summary>
    ''' Template, Sort, CopiedFrom and CreatedFrom are plain strings stored as read. A missing
    ''' element leaves the matching field Nothing, and the class does not parse or check any of
    ''' them.
    ''' </summary>
    Private templateField As String
    
    Private sortField As String
    
    Private copiedFromField As String
    
    Private createdFromField As String
    
    ''' <summary>
    ''' Each Action element maps to one entry, in document order, with no wrapper. When there are no
    ''' Action elements, the array stays Nothing.
    ''' </summary>
    Private actionField() As HistoryType
    
    '''<remarks/>
    Public Property Created() As Date
        Get
            Return Me.createdField
        End Get
        Set
            Me.createdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreatedSpecified() As Boolean
        Get
            Return Me.createdFieldSpecified
        End Get
        Set
            Me.createdFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Template() As String
        Get
            Return Me.templateField
        End Get
        Set
            Me.templateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Sort() As String
        Get
            Return Me.sortField
        End Get
        Set
            Me.sortField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CopiedFrom() As String
        Get
            Return Me.copiedFromField
        End Get
        Set
            Me.copiedFromField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreatedFrom() As String
        Get
            Return Me.createdFromField
        End Get
        Set
            Me.createdFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Action")>  _
    Public Property Action() As HistoryType()
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
        End Set
    End Property
End Class
