' Holds a list-rename reply as XmlSerializer fills it: status, submit identifier, and the old and
' new list identifiers as separate elements. No member is computed, and each stays Nothing when
' the reply omits its element.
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
Partial Public Class ListRenameResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Read from the OldListId element and kept apart from NewListId. The class does not compare
    ''' the two identifiers or check that both arrived.
    ''' </summary>
    Private oldListIdField As ListIdType
    
    Private newListIdField As ListIdType
    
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
