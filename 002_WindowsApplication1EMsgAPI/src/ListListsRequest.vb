' Holds a request for the available lists: a submit identifier and two optional filters, list
' store and ownership level. Each filter is paired with a Specified flag, and that flag alone
' decides whether the filter's element appears in the XML.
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
Partial Public Class ListListsRequest
    
    Private submitIdField As String
    
    Private listStoreField As ListStoreType
    
    ''' <summary>
    ''' Must be set True together with ListStore for the store filter to be sent. When reading, the
    ''' serializer sets it True only if a ListStore element was present.
    ''' </summary>
    Private listStoreFieldSpecified As Boolean
    
    Private ownershipField As OwnershipLevelType
    
    ''' <summary>
    ''' The same rule applies to Ownership: setting Ownership without this flag sends no ownership
    ''' filter.
    ''' </summary>
    Private ownershipFieldSpecified As Boolean
    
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
    Public Property ListStore() As ListStoreType
        Get
            Return Me.listStoreField
        End Get
        Set
            Me.listStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ListStoreSpecified() As Boolean
        Get
            Return Me.listStoreFieldSpecified
        End Get
        Set
            Me.listStoreFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Ownership() As OwnershipLevelType
        Get
            Return Me.ownershipField
        End Get
        Set
            Me.ownershipField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property OwnershipSpecified() As Boolean
        Get
            Return Me.ownershipFieldSpecified
        End Get
        Set
            Me.ownershipFieldSpecified = value
        End Set
    End Property
End Class
