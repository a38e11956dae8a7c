' Holds a list-create request for XmlSerializer: a submit identifier, the list identifier, the
' list contents, and an optional create option with its Specified flag. The contents are a
' polymorphic array of delivery items, and each entry's runtime type decides which XML element it
' is written as.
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
Partial Public Class ListCreateRequest
    
    Private submitIdField As String
    
    Private listIdField As ListIdType
    
    ''' <summary>
    ''' Written inside a ListContents wrapper, and each entry is named by its runtime type through
    ''' the XmlArrayItem table above. For example, a FaxType entry becomes a Fax element and an
    ''' SmsType entry becomes an Sms element. A subtype missing from that table makes serialization
    ''' fail with an InvalidOperationException. Nothing entries are skipped because IsNullable is
    ''' false.
    ''' </summary>
    Private listContentsField() As DeliveryItemType
    
    Private createOptionField As CreateOptionType
    
    ''' <summary>
    ''' This flag alone decides whether CreateOption is sent. While it is False, the CreateOption
    ''' element is omitted no matter what CreateOption holds.
    ''' </summary>
    Private createOptionFieldSpecified As Boolean
    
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
    <System.Xml.Serialization.XmlArrayItemAttribute("Fax", GetType(FaxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("SmQuery", GetType(SmQueryType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DeliveryItemGeneric", GetType(DeliveryItemGenericType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Sms", GetType(SmsType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Fod", GetType(FodType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Mbox", GetType(MboxType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Voice", GetType(VoiceType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("List", GetType(ListType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Telex", GetType(TelexType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Internet", GetType(InternetType), IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayItemAttribute("Table", GetType(TableType), IsNullable:=false)>  _
    Public Property ListContents() As DeliveryItemType()
        Get
            Return Me.listContentsField
        End Get
        Set
            Me.listContentsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CreateOption() As CreateOptionType
        Get
            Return Me.createOptionField
        End Get
        Set
            Me.createOptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CreateOptionSpecified() As Boolean
        Get
            Return Me.createOptionFieldSpecified
        End Get
        Set
            Me.createOptionFieldSpecified = value
        End Set
    End Property
End Class
