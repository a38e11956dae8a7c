' Holds an MMCoverSheet create reply as XmlSerializer fills it: status, submit identifier, object
' store name and stored-object identifier. Nothing is computed, and each member stays Nothing when
' its element is absent.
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
Partial Public Class MMCoverSheetCreateResult
    
    Private statusField As StatusType
    
    Private submitIdField As String
    
    Private objectStoreField As String
    
    ''' <summary>
    ''' Read from the MMCoverSheetId element. The class does not compare it with the identifier that
    ''' was sent in the request.
    ''' </summary>
    Private mMCoverSheetIdField As StoredObjectIdType
    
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
    Public Property ObjectStore() As String
        Get
            Return Me.objectStoreField
        End Get
        Set
            Me.objectStoreField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MMCoverSheetId() As StoredObjectIdType
        Get
            Return Me.mMCoverSheetIdField
        End Get
        Set
            Me.mMCoverSheetIdField = value
        End Set
    End Property
End Class
