' Holds a table-retrieve reply and its nested history block. XmlSerializer fills the outer object
' with status, submit identifier, list identifier, a single TableType and a History child. The
' child has the same members as the history blocks of the other retrieve replies but is its own
' XML type, so each one must be changed separately. Nothing is computed, and members whose
' elements are missing keep their defaults.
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
Partial Public Class ListRetrieveTableResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' A single TableType rather than an array, so the list comes back as one Table element. It
    ''' stays Nothing if the reply has none.
    ''' </summary>
    Private tableField As TableType
    
    ''' <summary>
    ''' Nothing when the History element is absent, so check it before reading any history member.
    ''' </summary>
    Private historyField As ListRetrieveTableResultHistory
    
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
    Public Property Table() As TableType
        Get
            Return Me.tableField
        End Get
        Set
            Me.tableField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property History() As ListRetrieveTableResultHistory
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
Partial Public Class ListRetrieveTableResultHistory
    
    ''' <summary>
    ''' Keeps the default Date value when the Created element is absent, so this field alone cannot
    ''' show whether a date was sent.
    ''' </summary>
    Private createdField As Date
    
    ''' <summary>
    ''' True only when the reply held a Created element, because the serializer sets it while
    ''' reading. A caller building this object must set it for Created to be written.
    ''' </summary>
    Private createdFieldSpecified As Boolean
    
    Private templateField As String
    
    Private sortField As String
    
    Private copiedFromField As String
    
    Private createdFromField As String
    
    ''' <summary>
    ''' Collects repeated Action elements in document order, with no wrapper element. If none are
    ''' present, it stays Nothing.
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
