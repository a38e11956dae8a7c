' Holds a request to fetch a list as a table: a submit identifier, a character-set string, a
' binary flag with its Specified flag, and the list identifier. Unlike the other retrieve
' requests, it has no Base64 flag and adds the character set.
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
Partial Public Class ListRetrieveTableRequest
    
    Private submitIdField As String
    
    ''' <summary>
    ''' Passed through as text. Nothing here checks it against any set of names, and a Nothing value
    ''' leaves the CharacterSet element out.
    ''' </summary>
    Private characterSetField As String
    
    Private useBinaryField As Boolean
    
    ''' <summary>
    ''' UseBinary is written only while this is True. Setting UseBinary alone leaves the request
    ''' without the flag.
    ''' </summary>
    Private useBinaryFieldSpecified As Boolean
    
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
    Public Property CharacterSet() As String
        Get
            Return Me.characterSetField
        End Get
        Set
            Me.characterSetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UseBinary() As Boolean
        Get
            Return Me.useBinaryField
        End Get
        Set
            Me.useBinaryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBinarySpecified() As Boolean
        Get
            Return Me.useBinaryFieldSpecified
        End Get
        Set
            Me.useBinaryFieldSpecified = value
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
