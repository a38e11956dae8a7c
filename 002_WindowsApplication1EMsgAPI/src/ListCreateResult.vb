' Holds a list-create reply as XmlSerializer fills it: a status object, the submit identifier and
' the list identifier. A member whose element is missing from the reply stays Nothing.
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
Partial Public Class ListCreateResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    ''' <summary>
    ''' This stays Nothing if the reply has no ListId element. Nothing in this class checks it, so
    ''' callers must test it before use.
    ''' </summary>
    Private listIdField As ListIdType
    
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
End Class
