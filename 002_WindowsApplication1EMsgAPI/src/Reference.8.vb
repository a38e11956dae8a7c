' Defines the XML-serializable enumerations, completion delegates and completion-argument classes
' that an asynchronous SOAP client proxy uses to report the outcome of each service operation.
' Each completion-argument class receives an object array, an exception, a cancel flag and a
' caller state through a Friend constructor. It hands the last three to AsyncCompletedEventArgs
' and keeps the array itself. Its Result property first lets the base class throw for a failed or
' cancelled call, then casts element 0 to that operation's result type. Each delegate takes a
' sender and its matching argument class, so a handler reads e.Result only after those checks
' pass. Every enum shares one XML namespace, and DTMFKey maps its members to digit and symbol
' strings.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum AddressType
    
    '''<remarks/>
    fax
    
    '''<remarks/>
    internet
    
    '''<remarks/>
    mbox
    
    '''<remarks/>
    x400
    
    '''<remarks/>
    telex
    
    '''<remarks/>
    cablegram
    
    '''<remarks/>
    mailgram
    
    '''<remarks/>
    ddd
    
    '''<remarks/>
    dedLine
    
    '''<remarks/>
    softswitch
    
    '''<remarks/>
    voice
    
    '''<remarks/>
    sms
    
    '''<remarks/>
    fod
    
    '''<remarks/>
    list
    
    '''<remarks/>
    smQuery
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub AuthenticateCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobResumeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw return values of the completed call as handed in. Result only ever reads
    ''' element 0, so any further elements are kept but never exposed by this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these arguments, such as a proxy
    ''' completion callback that then raises the matching completed event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobResumeResult
        Get
            ' Must stay before the cast. If the call failed it throws a TargetInvocationException
            ' wrapping Error, and if it was cancelled it throws an InvalidOperationException, so a
            ' handler never reads a value from a failed or cancelled call.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {r}, with r a JobResumeResult, returns r. results = {Nothing}
            ' returns Nothing. An element of any other type throws InvalidCastException.
            Return CType(Me.results(0),JobResumeResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobSubmitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the error, cancel flag and caller state to the base, which exposes them as Error,
        ' Cancelled and UserState. The results array is the only value this class stores itself.
        MyBase.New(exception, cancelled, userState)
        ' Stores the array reference rather than a copy, so a later write into the caller's array
        ' shows up in Result.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobSubmitResult
        Get
            Me.RaiseExceptionIfNecessary
            ' An empty array makes this index throw IndexOutOfRangeException, and a results value
            ' of Nothing throws NullReferenceException. Either case is reached only when the base
            ' check above did not throw.
            Return CType(Me.results(0),JobSubmitResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobReviewActionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' No member writes this field after construction, so every read of Result sees the same array
    ''' the constructor received.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The argument order (results, exception, cancelled, userState) must match what the caller
    ''' passes, because the last three go straight to the base constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobReviewActionResult
        Get
            ' On the error path this throws on every read of Result. A handler that wants to
            ' inspect the failure should test e.Error or e.Cancelled before touching Result.
            Me.RaiseExceptionIfNecessary
            ' Casting from Object to a class type is a checked reference cast. Only a
            ' JobReviewActionResult, a subclass of it, or Nothing gets through.
            Return CType(Me.results(0),JobReviewActionResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class JobSummaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept as Object() so one callback shape can serve every operation, while each class picks its
    ''' own typed element out of it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The userState passed here is the token the caller supplied when starting the call. It
        ' lets one handler tell apart several JobSummary calls that are in flight together.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As JobSummaryResult
        Get
            ' Worked case: exception = Nothing and cancelled = True. The base throws
            ' InvalidOperationException here, so results is never indexed.
            Me.RaiseExceptionIfNecessary
            ' Worked case: exception = Nothing, cancelled = False, results = {s}. The check passes
            ' and s comes back typed as JobSummaryResult.
            Return CType(Me.results(0),JobSummaryResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Filled once in the constructor and then only read, through Result at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Whoever builds these arguments decides the array's contents. This class does no check of its
    ''' length or element type until Result is read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ListCreateResult
        Get
            ' When exception is not Nothing, the thrown TargetInvocationException carries that
            ' exception as its InnerException, so the original failure is still reachable from the
            ' catch block.
            Me.RaiseExceptionIfNecessary
            ' The cast is repeated on each read rather than cached. Reading Result twice does the
            ' base check and the cast twice, with the same outcome.
            Return CType(Me.results(0),ListCreateResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListListsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw response values for the ListLists call, with the typed result expected at
    ''' index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Cancelled and Error are stored independently by the base. If both are set, the base
        ' check reports the error first, because it tests Error before Cancelled.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ListListsResult
        Get
            ' Keeps the ListListsResult out of reach until the base confirms that the call neither
            ' failed nor was cancelled.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {Nothing}, with no error and no cancel, returns Nothing without
            ' an exception. A handler should therefore still test the value for Nothing.
            Return CType(Me.results(0),ListListsResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListRenameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array reference shared with the caller, as set in the constructor.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend visibility stops code outside the assembly from faking a completed ListRename outcome
    ''' through this constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ListRenameResult
        Get
            ' If this check were removed, a failed call would fall through to the index below and
            ' surface as an unrelated null or index error instead of the real fault.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a ListRenameResult, or throws InvalidCastException when that
            ' element holds another type.
            Return CType(Me.results(0),ListRenameResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only element 0 is meaningful to this class. A longer array is accepted and its extra
    ''' elements are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception given here becomes the base class's Error, which the check in Result
        ' inspects before any value is returned.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ListDeleteResult
        Get
            ' Throws TargetInvocationException for a stored error, otherwise
            ' InvalidOperationException when the call was cancelled, otherwise returns normally.
            Me.RaiseExceptionIfNecessary
            ' With results = {d}, where d is a ListDeleteResult, this returns d. Nothing inside
            ' the array is copied.
            Return CType(Me.results(0),ListDeleteResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw values of the ListRetrieve response, kept exactly as passed in.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps userState untouched and returns it through UserState, so any object the
        ' caller attached comes back as-is.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ListRetrieveResult
        Get
            ' Guarantees that a value is only produced for a call that completed normally, with no
            ' error and no cancellation.
            Me.RaiseExceptionIfNecessary
            ' Narrows the untyped element to ListRetrieveResult for the handler. A Nothing element
            ' passes the cast and comes back as Nothing.
            Return CType(Me.results(0),ListRetrieveResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListRetrieveTableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored unchanged, with the typed table result expected at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Forwards the completion status to the base. This class adds only the results array on
        ' top of it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ListRetrieveTableResult
        Get
            ' The same guard runs on every read, so repeated access to Result after a failure
            ' keeps throwing instead of returning a stale value.
            Me.RaiseExceptionIfNecessary
            ' A results array of length zero throws IndexOutOfRangeException here, once the base
            ' check has passed.
            Return CType(Me.results(0),ListRetrieveTableResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ListRetrieveTypedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Keeps the response values for the typed list retrieval, read only at element 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The three forwarded values cannot change afterwards, because the base exposes them only
        ' through read-only properties.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ListRetrieveTypedResult
        Get
            ' Any code that reads Result must be ready for TargetInvocationException or
            ' InvalidOperationException coming from this call.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {t}, with t a ListRetrieveTypedResult, and no error or cancel,
            ' returns t.
            Return CType(Me.results(0),ListRetrieveTypedResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MMCoverSheetCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the cover-sheet creation response, at element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Parameters arrive in the fixed order results, exception, cancelled, userState, which every
    ''' completion-argument class in this file shares.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MMCoverSheetCreateResult
        Get
            ' Error is tested first, so a call that both failed and was cancelled reports the
            ' failure, wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to MMCoverSheetCreateResult. A mismatched element type throws
            ' InvalidCastException on every read.
            Return CType(Me.results(0),MMCoverSheetCreateResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MMCoverSheetRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Array from the completed call, held by reference.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base constructor records whether the call was cancelled, and the check in Result
        ' then turns that into an InvalidOperationException.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MMCoverSheetRetrieveResult
        Get
            ' Prevents a handler from treating a default or partial array from a failed retrieval
            ' as a real cover sheet.
            Me.RaiseExceptionIfNecessary
            ' results = {Nothing} yields Nothing here, which a handler cannot tell apart from a
            ' service that returned no cover sheet.
            Return CType(Me.results(0),MMCoverSheetRetrieveResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class MMCoverSheetPreviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the preview response values as received.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so a preview outcome can only be created inside this assembly.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As MMCoverSheetPreviewResult
        Get
            ' Throws before any indexing when Error or Cancelled is set, so results may be Nothing
            ' in those cases without causing a second fault.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as MMCoverSheetPreviewResult once the base check has passed.
            Return CType(Me.results(0),MMCoverSheetPreviewResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ResendCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw response values of the Resend call.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState come from the base and are readable even when Result
        ' throws.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ResendResult
        Get
            ' A handler can catch the TargetInvocationException and read InnerException to get the
            ' original fault from the resend call.
            Me.RaiseExceptionIfNecessary
            ' Example: exception = Nothing, cancelled = False, results = {x}, with x a
            ' ResendResult, returns x unchanged.
            Return CType(Me.results(0),ResendResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the report response, with the typed value at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores the completion status in the base, so this class need not duplicate Error or
        ' Cancelled.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ReportResult
        Get
            ' Leaving this out would let a cancelled report call return whatever sits in results
            ' instead of signalling the cancellation.
            Me.RaiseExceptionIfNecessary
            ' Each read re-casts element 0 to ReportResult. Nothing is cached between reads.
            Return CType(Me.results(0),ReportResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class RescheduleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response array for the Reschedule call, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Built by the completion path of the reschedule request. Callers outside the assembly cannot
    ''' reach this constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As RescheduleResult
        Get
            ' Order matters: the check must come before the index so that a cancelled call never
            ' reaches results(0).
            Me.RaiseExceptionIfNecessary
            ' An IndexOutOfRangeException here means the call completed normally but the array it
            ' delivered was empty.
            Return CType(Me.results(0),RescheduleResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ServiceStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the status reply, whose typed element is a ServiceStatusResponse rather than a type
    ''' named with a Result suffix.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the completion status to the base unchanged.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ServiceStatusResponse
        Get
            ' A status query that failed in transit surfaces here as TargetInvocationException
            ' rather than as an empty status.
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to ServiceStatusResponse. Any other object there throws
            ' InvalidCastException.
            Return CType(Me.results(0),ServiceStatusResponse)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StoredObjectListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response values for the stored-object listing.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps the caller state, so a handler can match this listing to the request that
        ' started it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As StoredObjectListResult
        Get
            ' Stops a handler from reading a listing from a call that did not finish normally.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {l}, with l a StoredObjectListResult, gives l. results = {}
            ' throws IndexOutOfRangeException.
            Return CType(Me.results(0),StoredObjectListResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class StoredObjectDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the stored-object delete response, at element 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Error, Cancelled and UserState go to the base. The results array is kept by this class
        ' alone.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As StoredObjectDeleteResult
        Get
            ' Throws TargetInvocationException when Error is set, and InvalidOperationException
            ' when only Cancelled is set.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 typed as StoredObjectDeleteResult, or Nothing when that element is
            ' Nothing.
            Return CType(Me.results(0),StoredObjectDeleteResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitToParserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response of the parser submission, kept by reference.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Only code in this assembly can create these arguments, because the constructor is Friend.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As SubmitToParserResult
        Get
            ' Guards the typed read. Without it a failure would appear as a misleading cast or
            ' index exception.
            Me.RaiseExceptionIfNecessary
            ' Example: exception set to some error e: the line above throws with e as its
            ' InnerException, and this line never runs.
            Return CType(Me.results(0),SubmitToParserResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TextBlockCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the text-block creation response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Forwards status and caller state so the base properties report them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TextBlockCreateResult
        Get
            ' Runs the base class check before every read of the typed value.
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to TextBlockCreateResult. A results value of Nothing gives
            ' NullReferenceException here.
            Return CType(Me.results(0),TextBlockCreateResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TextBlockRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Raw values of the text-block retrieval.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The cancel flag given here decides whether Result throws InvalidOperationException
        ' later.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TextBlockRetrieveResult
        Get
            ' A handler that reads Result without first testing Cancelled must catch
            ' InvalidOperationException for cancelled retrievals.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a TextBlockRetrieveResult.
            Return CType(Me.results(0),TextBlockRetrieveResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TTSObjectCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the response for the text-to-speech object creation.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes exception, cancel flag and caller state to the base constructor.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TTSObjectCreateResult
        Get
            ' The check is done inside the property, not in the constructor, so building the
            ' arguments for a failed call never throws.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {c}, with c a TTSObjectCreateResult, returns c after the check
            ' passes.
            Return CType(Me.results(0),TTSObjectCreateResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TTSObjectPreviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response values of the text-to-speech preview, read at index 0.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' After this call the base state is fixed for the lifetime of the object.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TTSObjectPreviewResult
        Get
            ' Throws for a failed or cancelled preview before any element is read.
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to TTSObjectPreviewResult. Extra elements in the array are ignored.
            Return CType(Me.results(0),TTSObjectPreviewResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class TTSRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the text-to-speech retrieval response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Stores completion status in the base so Result can decide whether to throw.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As TTSRetrieveResult
        Get
            ' Same guard as in every other completion-argument class: an error is reported before
            ' a cancellation.
            Me.RaiseExceptionIfNecessary
            ' Returns element 0 as a TTSRetrieveResult, or throws InvalidCastException for another
            ' type.
            Return CType(Me.results(0),TTSRetrieveResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VoiceScriptCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Response array for the voice script creation.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Forwards the completion status. This class keeps no separate error field of its own.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As VoiceScriptCreateResult
        Get
            ' Keeps a failed script creation from being mistaken for one that returned a value of
            ' Nothing.
            Me.RaiseExceptionIfNecessary
            ' Example: exception = Nothing, cancelled = False, results = {v}, with v a
            ' VoiceScriptCreateResult, returns v.
            Return CType(Me.results(0),VoiceScriptCreateResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VoiceScriptRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the voice script retrieval response.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The userState passed here comes back unchanged through UserState for the handler.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As VoiceScriptRetrieveResult
        Get
            ' Throws TargetInvocationException or InvalidOperationException when the retrieval did
            ' not complete normally.
            Me.RaiseExceptionIfNecessary
            ' Casts element 0 to VoiceScriptRetrieveResult on every read.
            Return CType(Me.results(0),VoiceScriptRetrieveResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class ReadProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the profile read response, whose element type is ProfileReadResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passes the completion status to the base, as every class in this file does.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProfileReadResult
        Get
            ' Ensures that a profile is only handed out from a read that neither failed nor was
            ' cancelled.
            Me.RaiseExceptionIfNecessary
            ' The element type here is ProfileReadResult, which differs in word order from the
            ' event name, so the cast must match the type the caller puts at index 0.
            Return CType(Me.results(0),ProfileReadResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class UpdateProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the profile update response, whose element type is ProfileUpdateResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Forwards exception, cancel flag and caller state so the base can report them.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As ProfileUpdateResult
        Get
            ' Throws before the read for a failed or cancelled update, so a handler cannot mistake
            ' it for a successful update.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {u}, with u a ProfileUpdateResult, and no error or cancel,
            ' returns u. An empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0),ProfileUpdateResult)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub CFSDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As CFSDeleteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub CFSCreateDirCompletedEventHandler(ByVal sender As Object, ByVal e As CFSCreateDirCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub CFSRenameCompletedEventHandler(ByVal sender As Object, ByVal e As CFSRenameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub CFSListCompletedEventHandler(ByVal sender As Object, ByVal e As CFSListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub CFSDownloadCompletedEventHandler(ByVal sender As Object, ByVal e As CFSDownloadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub CFSUploadCompletedEventHandler(ByVal sender As Object, ByVal e As CFSUploadCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub AddressBlockAddCompletedEventHandler(ByVal sender As Object, ByVal e As AddressBlockAddCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub AddressBlockRetrieveCompletedEventHandler(ByVal sender As Object, ByVal e As AddressBlockRetrieveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub AddressBlockDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As AddressBlockDeleteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobCancelCompletedEventHandler(ByVal sender As Object, ByVal e As JobCancelCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobDeliveryStatusCompletedEventHandler(ByVal sender As Object, ByVal e As JobDeliveryStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobListCompletedEventHandler(ByVal sender As Object, ByVal e As JobListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobPauseCompletedEventHandler(ByVal sender As Object, ByVal e As JobPauseCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobResumeCompletedEventHandler(ByVal sender As Object, ByVal e As JobResumeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobReviewActionCompletedEventHandler(ByVal sender As Object, ByVal e As JobReviewActionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobSubmitCompletedEventHandler(ByVal sender As Object, ByVal e As JobSubmitCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub JobSummaryCompletedEventHandler(ByVal sender As Object, ByVal e As JobSummaryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ListCreateCompletedEventHandler(ByVal sender As Object, ByVal e As ListCreateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ListDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As ListDeleteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ListListsCompletedEventHandler(ByVal sender As Object, ByVal e As ListListsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ListRenameCompletedEventHandler(ByVal sender As Object, ByVal e As ListRenameCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ListRetrieveCompletedEventHandler(ByVal sender As Object, ByVal e As ListRetrieveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ListRetrieveTableCompletedEventHandler(ByVal sender As Object, ByVal e As ListRetrieveTableCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ListRetrieveTypedCompletedEventHandler(ByVal sender As Object, ByVal e As ListRetrieveTypedCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub MMCoverSheetCreateCompletedEventHandler(ByVal sender As Object, ByVal e As MMCoverSheetCreateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub MMCoverSheetPreviewCompletedEventHandler(ByVal sender As Object, ByVal e As MMCoverSheetPreviewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub MMCoverSheetRetrieveCompletedEventHandler(ByVal sender As Object, ByVal e As MMCoverSheetRetrieveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ReadProfileCompletedEventHandler(ByVal sender As Object, ByVal e As ReadProfileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ReportCompletedEventHandler(ByVal sender As Object, ByVal e As ReportCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub RescheduleCompletedEventHandler(ByVal sender As Object, ByVal e As RescheduleCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ResendCompletedEventHandler(ByVal sender As Object, ByVal e As ResendCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub ServiceStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ServiceStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub StoredObjectDeleteCompletedEventHandler(ByVal sender As Object, ByVal e As StoredObjectDeleteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub StoredObjectListCompletedEventHandler(ByVal sender As Object, ByVal e As StoredObjectListCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub SubmitToParserCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitToParserCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub TextBlockCreateCompletedEventHandler(ByVal sender As Object, ByVal e As TextBlockCreateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub TextBlockRetrieveCompletedEventHandler(ByVal sender As Object, ByVal e As TextBlockRetrieveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub TTSObjectCreateCompletedEventHandler(ByVal sender As Object, ByVal e As TTSObjectCreateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub TTSObjectPreviewCompletedEventHandler(ByVal sender As Object, ByVal e As TTSObjectPreviewCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub TTSRetrieveCompletedEventHandler(ByVal sender As Object, ByVal e As TTSRetrieveCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub UpdateProfileCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateProfileCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub VoiceScriptCreateCompletedEventHandler(ByVal sender As Object, ByVal e As VoiceScriptCreateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
Public Delegate Sub VoiceScriptRetrieveCompletedEventHandler(ByVal sender As Object, ByVal e As VoiceScriptRetrieveCompletedEventArgs)

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum BlockAddressType
    
    '''<remarks/>
    fax
    
    '''<remarks/>
    internet
    
    '''<remarks/>
    mbox
    
    '''<remarks/>
    x400
    
    '''<remarks/>
    telex
    
    '''<remarks/>
    cablegram
    
    '''<remarks/>
    mailgram
    
    '''<remarks/>
    ddd
    
    '''<remarks/>
    dedLine
    
    '''<remarks/>
    softswitch
    
    '''<remarks/>
    voice
    
    '''<remarks/>
    sms
    
    '''<remarks/>
    fod
    
    '''<remarks/>
    list
    
    '''<remarks/>
    smQuery
    
    '''<remarks/>
    ANI
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum BlackoutAddressType
    
    '''<remarks/>
    [default]
    
    '''<remarks/>
    fax
    
    '''<remarks/>
    internet
    
    '''<remarks/>
    mbox
    
    '''<remarks/>
    x400
    
    '''<remarks/>
    telex
    
    '''<remarks/>
    cablegram
    
    '''<remarks/>
    mailgram
    
    '''<remarks/>
    ddd
    
    '''<remarks/>
    dedLine
    
    '''<remarks/>
    softswitch
    
    '''<remarks/>
    voice
    
    '''<remarks/>
    sms
    
    '''<remarks/>
    fod
    
    '''<remarks/>
    list
    
    '''<remarks/>
    smQuery
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum AllReportTypeEnum
    
    '''<remarks/>
    none
    
    '''<remarks/>
    summary
    
    '''<remarks/>
    detail
    
    '''<remarks/>
    exception
    
    '''<remarks/>
    conditional
    
    '''<remarks/>
    pull
    
    '''<remarks/>
    badaddress
    
    '''<remarks/>
    enhanced
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum DocEncodingFormat
    
    '''<remarks/>
    text
    
    '''<remarks/>
    base64
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum AttachmentFlagsType
    
    '''<remarks/>
    push
    
    '''<remarks/>
    pull
    
    '''<remarks/>
    clickto
    
    '''<remarks/>
    trackable
    
    '''<remarks/>
    untrackable
    
    '''<remarks/>
    open
    
    '''<remarks/>
    image
    
    '''<remarks/>
    embedded
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum BranchingConditionType
    
    '''<remarks/>
    equals
    
    '''<remarks/>
    greaterthan
    
    '''<remarks/>
    lessthan
    
    '''<remarks/>
    notequals
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum DeliveryUnitType
    
    '''<remarks/>
    seconds
    
    '''<remarks/>
    pages
    
    '''<remarks/>
    bytes
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum EformatType
    
    '''<remarks/>
    text
    
    '''<remarks/>
    html
    
    '''<remarks/>
    htmllite
    
    '''<remarks/>
    [default]
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum DGroupType
    
    '''<remarks/>
    Normal
    
    '''<remarks/>
    Report
    
    '''<remarks/>
    [Friend]
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum EntryType
    
    '''<remarks/>
    file
    
    '''<remarks/>
    directory
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum BlockStoreType
    
    '''<remarks/>
    XDDS
    
    '''<remarks/>
    MR
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum BlockLevelType
    
    '''<remarks/>
    user
    
    '''<remarks/>
    customer
    
    '''<remarks/>
    system
    
    '''<remarks/>
    group
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum DeDupOptionType
    
    '''<remarks/>
    [default]
    
    '''<remarks/>
    none
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum CreateOptionType
    
    '''<remarks/>
    CreateOnly
    
    '''<remarks/>
    CreateOrReplace
    
    '''<remarks/>
    ReplaceOnly
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")>  _
Public Enum DTMFKey
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("0")>  _
    Item0
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("1")>  _
    Item1
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("2")>  _
    Item2
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("3")>  _
    Item3
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("4")>  _
    Item4
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("5")>  _
    Item5
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("6")>  _
    Item6
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("7")>  _
    Item7
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("8")>  _
    Item8
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("9")>  _
    Item9
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("#")>  _
    Item
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("*")>  _
    Item10
End Enum
