' Holds the request and option objects that XmlSerializer turns into a job-summary request element
' and reads back. The request carries a submit identifier, an optional options object and any
' number of job identifiers. The options object carries two Boolean flags, each paired with a
' Specified flag, and an optional list of extended-data segment filters. Every property only reads
' or writes its own field, so what reaches the XML depends entirely on what the caller sets.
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
Partial Public Class JobSummaryRequest
    
    ''' <summary>
    ''' Nothing checks this value. When it is Nothing, XmlSerializer leaves the SubmitId element
    ''' out, which it does for any null reference-type member.
    ''' </summary>
    Private submitIdField As String
    
    ''' <summary>
    ''' When this is Nothing, the whole JobSummaryOptions element is omitted, along with every flag
    ''' and filter inside it.
    ''' </summary>
    Private jobSummaryOptionsField As JobSummaryRequestJobSummaryOptions
    
    ''' <summary>
    ''' Because XmlElement is on the property, each entry becomes its own JobId element directly
    ''' under the request, with no wrapping element. An empty or Nothing array writes no JobId
    ''' element at all.
    ''' </summary>
    Private jobIdField() As JobIdType
    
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
    Public Property JobSummaryOptions() As JobSummaryRequestJobSummaryOptions
        Get
            Return Me.jobSummaryOptionsField
        End Get
        Set
            Me.jobSummaryOptionsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("JobId")>  _
    Public Property JobId() As JobIdType()
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Partial Public Class JobSummaryRequestJobSummaryOptions
    
    Private useBase64Field As Boolean
    
    ''' <summary>
    ''' XmlSerializer writes the UseBase64 element only while this is True, and sets it True when it
    ''' reads XML that contains the element. Setting UseBase64 without this flag drops the value.
    ''' </summary>
    Private useBase64FieldSpecified As Boolean
    
    Private useBinaryField As Boolean
    
    ''' <summary>
    ''' The same pairing applies to UseBinary. For example, UseBinary = True with UseBinarySpecified
    ''' = False sends nothing for the flag.
    ''' </summary>
    Private useBinaryFieldSpecified As Boolean
    
    ''' <summary>
    ''' Written inside an IncludeExtendedJobData wrapper, with one ExtSegmentFilter element per
    ''' entry. Because IsNullable is false, a Nothing entry produces no element instead of a nil
    ''' one.
    ''' </summary>
    Private includeExtendedJobDataField() As ExtDataFilterTypeExtSegmentFilter
    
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
    <System.Xml.Serialization.XmlArrayItemAttribute("ExtSegmentFilter", IsNullable:=false)>  _
    Public Property IncludeExtendedJobData() As ExtDataFilterTypeExtSegmentFilter()
        Get
            Return Me.includeExtendedJobDataField
        End Get
        Set
            Me.includeExtendedJobDataField = value
        End Set
    End Property
End Class
