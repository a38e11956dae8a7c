' Holds a typed list-retrieve reply with its nested history block. XmlSerializer reads the outer
' object's status, submit identifier, list identifier and a polymorphic contents array. It then
' reads the History child, with its creation date, Specified flag, four text fields and repeated
' Action entries. Unlike the plain retrieve reply, the contents entries keep their concrete
' delivery types instead of all being read as generic.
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
Partial Public Class ListRetrieveTypedResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' Read from a TypedListContents wrapper, where each child element's name picks the entry's
    ''' type through the XmlArrayItem table. For example, a Voice child becomes a VoiceType and a
    ''' List child becomes a ListType. Entries come back typed as the base DeliveryItemType, so
    ''' callers must test each entry's type, for instance with TypeOf, before using type-specific
    ''' members.
    ''' </summary>
    Private typedListContentsField() As DeliveryItemType
    
    ''' <summary>
    ''' Nothing when the reply has no History element, so test it before reading any history member.
    ''' </summary>
    Private historyField As ListRetrieveTypedResultHistory
    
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
    <System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false)>  _
    Public Property TypedListContents() As DeliveryItemType()
        Get
            ' Returns the array itself, so a caller who changes its entries also changes this
            ' object's contents.
            Return Me.typedListContentsField
        End Get
        Set
            Me.typedListContentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property History() As ListRetrieveTypedResultHistory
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
Partial Public Class ListRetrieveTypedResultHistory
    
    ''' <summary>
    ''' Holds the default Date unless a Created element was read.
    ''' </summary>
    Private createdField As Date
    
    ''' <summary>
    ''' Shows whether Created came from the reply. Check it first, because without it a default Date
    ''' in Created cannot be told apart from a real one.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    ''' <summary>
    ''' Template, Sort, CopiedFrom and CreatedFrom are stored as read, each Nothing when its element
    ''' is missing. The class does not parse or check them.
    ''' </summary>
    Private templateField As String
    
    Private sortField As String
    
    Private copiedFromField As String
    
    Private createdFromField As String
    
    ''' <summary>
    ''' Holds one entry per Action element, in document order. When none are present, it stays
    ''' Nothing rather than empty.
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
