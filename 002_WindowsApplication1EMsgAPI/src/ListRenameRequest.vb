' Holds a list-rename request for XmlSerializer: a submit identifier plus the current and new list
' identifiers, each kept in its own field.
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
Partial Public Class ListRenameRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Both identifiers share a type but go under separate OldListId and NewListId elements, so the
    ''' property a value is assigned to decides where it lands. Nothing here checks that they differ
    ''' or that either one is set.
    ''' </summary>
    Private oldListIdField As ListIdType
    
    Private newListIdField As ListIdType
    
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
    Public Property OldListId() As ListIdType
        Get
            Return Me.oldListIdField
        End Get
        Set
            Me.oldListIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NewListId() As ListIdType
        Get
            Return Me.newListIdField
        End Get
        Set
            Me.newListIdField = value
        End Set
    End Property
End Class
