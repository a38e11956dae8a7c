' Holds a request to fetch one list's contents: a submit identifier, the list identifier, and two
' Boolean encoding flags, each paired with a Specified flag. Its fields match the typed-retrieve
' request, but the two are separate XML types, so a change to one does not carry over to the
' other.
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
Partial Public Class ListRetrieveRequest
    
    Private submitIdField As String
    
    Private useBase64Field As Boolean
    
    ''' <summary>
    ''' UseBase64 is sent only while this is True. A default instance therefore sends neither
    ''' encoding flag, because both Booleans and both Specified flags start False.
    ''' </summary>
    Private useBase64FieldSpecified As Boolean
    
    Private useBinaryField As Boolean
    
    ''' <summary>
    ''' For example, setting UseBinary = True while this stays False writes no UseBinary element, so
    ''' the request goes out as if the flag had never been set.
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
    Public Property UseBase64() As Boolean
        Get
            Return Me.useBase64Field
        End Get
        Set
            Me.useBase64Field = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UseBase64Specified() As Boolean
        Get
            Return Me.useBase64FieldSpecified
        End Get
        Set
            Me.useBase64FieldSpecified = value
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
