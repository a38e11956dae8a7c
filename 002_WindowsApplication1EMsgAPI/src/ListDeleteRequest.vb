' Holds a list-delete request that XmlSerializer writes as XML: a submit identifier and the
' identifier of the list to act on, each stored in its own field.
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
Partial Public Class ListDeleteRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' When this is Nothing, the ListId element is left out of the request. Nothing in the class
    ''' requires it to be set before serialization.
    ''' </summary>
    Private listIdField As ListIdType
    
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
