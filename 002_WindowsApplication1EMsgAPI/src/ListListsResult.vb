' Holds the reply to a list-listing request: a status object, the submit identifier, and one
' ListInfoType entry for each ListInfo element in the XML. Each member holds only what the
' serializer finds in the reply.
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
Partial Public Class ListListsResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Repeated ListInfo elements map straight into this array with no wrapper. A reply with no
    ''' ListInfo elements leaves it Nothing rather than empty, so check it before enumerating.
    ''' </summary>
    Private listInfoField() As ListInfoType
    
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
    <System.Xml.Serialization.XmlElementAttribute("ListInfo")>  _
    Public Property ListInfo() As ListInfoType()
        Get
            Return Me.listInfoField
        End Get
        Set
            Me.listInfoField = value
        End Set
    End Property
End Class
