' Carries the outcome of each asynchronous service call to the code that handles its completion
' event, one class per operation. Each class stores the error, the cancellation flag and the user
' state through its AsyncCompletedEventArgs base, and keeps the raw results array in a private
' field. Its Result property first lets the base throw if the call failed or was cancelled, and
' only then casts element 0 of that array to the operation's own result type. The classes share no
' state with each other. An instance must be built with its results before Result is read, and
' Result should only be read when Error is Nothing and Cancelled is False, otherwise it throws
' instead of returning a value.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AddressBlockRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the whole object array passed to the constructor; only element 0 is ever read, by
    ''' Result. It is assigned once and never changed afterwards.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in the same assembly can build these arguments; outside handlers only
    ''' receive them through the completion event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base keeps exception, cancelled and userState and exposes them as Error, Cancelled
        ' and UserState, so the handler can match this completion to the call that started it.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Re-runs the failure check and the cast on every read; nothing is cached, so reading it twice
    ''' after a failure throws twice.
    ''' </summary>
    Public ReadOnly Property Result() As AddressBlockRetrieveResult
        Get
            ' The base throws a TargetInvocationException wrapping Error when Error is set, else
            ' an InvalidOperationException when Cancelled is True. Error wins: with both set, the
            ' wrapped error is what the handler sees.
            Me.RaiseExceptionIfNecessary
            ' With results {r, x}, this returns r and ignores x. A Nothing element yields Nothing
            ' here, and an element of another type throws InvalidCastException.
            Return CType(Me.results(0),AddressBlockRetrieveResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CFSCreateDirCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stores the caller's array reference, not a copy, so later writes by its creator to element 0
    ''' would show through Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' Passing cancelled as True makes any later read of Result throw, whatever the results
        ' array holds.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Safe to read only after checking Error and Cancelled, or inside a Try block, since a failed
    ''' or cancelled call throws here.
    ''' </summary>
    Public ReadOnly Property Result() As CFSCreateDirResult
        Get
            ' Checking first means a failed call whose results array is empty or Nothing reports
            ' its real error rather than an IndexOutOfRangeException or NullReferenceException
            ' from the next line.
            Me.RaiseExceptionIfNecessary
            ' Example: Error Nothing, Cancelled False, results(0) a CFSCreateDirResult gives that
            ' object back unchanged.
            Return CType(Me.results(0),CFSCreateDirResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CFSDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' An empty array is accepted here, but then a successful call makes Result throw
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes no copy of its inputs and checks none of them; whatever is passed is what Result later
    ''' sees.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CFSDeleteResult
        Get
            ' A call that failed with a timeout error, for example, surfaces here as a
            ' TargetInvocationException whose InnerException is that error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSDeleteResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CFSDownloadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept as Object so one array shape serves every operation; the typed view comes only from the
    ''' cast in Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Assigned after the base constructor, so the error and cancellation state already exist
        ' before the results do.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CFSDownloadResult
        Get
            ' A cancelled download reaches this point with Cancelled True and throws
            ' InvalidOperationException instead of returning a partial CFSDownloadResult.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSDownloadResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CFSListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Never exposed directly; callers get only the typed element 0 through Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The only typed member on the class; everything else a handler needs comes from the base
    ''' properties.
    ''' </summary>
    Public ReadOnly Property Result() As CFSListResult
        Get
            Me.RaiseExceptionIfNecessary
            ' A results array of Nothing on a successful call throws NullReferenceException here,
            ' because the check above passes.
            Return CType(Me.results(0),CFSListResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CFSRenameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Never reassigned after construction.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference, not its contents, is stored.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CFSRenameResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when element 0 is Nothing, so a handler cannot treat a non-throwing
            ' read as proof of a CFSRenameResult.
            Return CType(Me.results(0),CFSRenameResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class CFSUploadCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to hold a CFSUploadResult; the field itself does not enforce that.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' If this assignment were skipped, every successful read of Result would fail with
        ' NullReferenceException.
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As CFSUploadResult
        Get
            ' Must stay before the cast so cancellation and errors take priority over the contents
            ' of the array.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),CFSUploadResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobCancelCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the results for a JobCancel call; element 0 must be a JobCancelResult or Nothing for
    ''' Result to succeed.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The userState passed here is returned unchanged by UserState, letting several
        ' overlapping JobCancel calls be told apart.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobCancelResult
        Get
            Me.RaiseExceptionIfNecessary
            ' A wrong element type throws InvalidCastException here, not at construction.
            Return CType(Me.results(0),JobCancelResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobDeliveryStatusCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same shape as the other classes; only element 0 matters, cast to JobDeliveryStatusResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobDeliveryStatusResult
        Get
            ' With Error Nothing and Cancelled False this does nothing and the cast runs.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobDeliveryStatusResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobPauseCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Read it only after the handler has checked Error and Cancelled, since it throws on either.
    ''' </summary>
    Public ReadOnly Property Result() As JobPauseResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Gives back element 0 itself, so changes made to the returned JobPauseResult are seen
            ' by any other reader of this instance.
            Return CType(Me.results(0),JobPauseResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobResumeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Accepts any length; elements after index 0 are kept but unused.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobResumeResult
        Get
            ' Error is checked before Cancelled, so a call that both failed and was cancelled
            ' reports the error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobResumeResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobReviewActionCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 must be a JobReviewActionResult, or Nothing, for Result to return without
    ''' throwing.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobReviewActionResult
        Get
            ' No effect on a successful call; the cast below decides the outcome.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobReviewActionResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobSubmitCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The array reference from the constructor stays here for the life of the object.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The exception argument may be Nothing; that is what marks the call as successful for
        ' Result.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobSubmitResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results(0) holding a JobSubmitResult and no error returns it; holding
            ' Nothing returns Nothing.
            Return CType(Me.results(0),JobSubmitResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class JobSummaryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads only index 0 of this array.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As JobSummaryResult
        Get
            ' A failed JobSummary call throws here, so no default JobSummaryResult is ever made
            ' up.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),JobSummaryResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ListCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as Object so the cast happens only when Result is read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ListCreateResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the element as a ListCreateResult; an array of length 0 throws
            ' IndexOutOfRangeException after a successful call.
            Return CType(Me.results(0),ListCreateResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ListDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads only index 0; elements beyond it are ignored.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ListDeleteResult
        Get
            ' Error set means TargetInvocationException; only cancellation means
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ListDeleteResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ListListsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 must be a ListListsResult for a non-Nothing Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ListListsResult
        Get
            ' Throws before touching the array, so an empty array from a failed call is harmless.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ListListsResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ListRenameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Result reads only element 0, cast to ListRenameResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ListRenameResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Casts on each read, so a changed element 0 in the shared array is reflected
            ' immediately.
            Return CType(Me.results(0),ListRenameResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ListRetrieveTypedCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The typed result sits at index 0 as a ListRetrieveTypedResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ListRetrieveTypedResult
        Get
            ' Reading after cancellation throws InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ListRetrieveTypedResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MMCoverSheetCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be an MMCoverSheetCreateResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MMCoverSheetCreateResult
        Get
            ' Failure check first; an error is rethrown wrapped, never swallowed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),MMCoverSheetCreateResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MMCoverSheetPreviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be an MMCoverSheetPreviewResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MMCoverSheetPreviewResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Nothing in element 0 comes back as Nothing without an exception.
            Return CType(Me.results(0),MMCoverSheetPreviewResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class MMCoverSheetRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be an MMCoverSheetRetrieveResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As MMCoverSheetRetrieveResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Any other element type throws InvalidCastException here.
            Return CType(Me.results(0),MMCoverSheetRetrieveResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class ReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a ReportResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As ReportResult
        Get
            ' Both Error and Cancelled are consulted before the results array is touched.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),ReportResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RescheduleCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a RescheduleResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As RescheduleResult
        Get
            Me.RaiseExceptionIfNecessary
            ' On a successful call, an empty array throws IndexOutOfRangeException here.
            Return CType(Me.results(0),RescheduleResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class StoredObjectDeleteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a StoredObjectDeleteResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StoredObjectDeleteResult
        Get
            ' A failed delete throws here with the original error as InnerException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),StoredObjectDeleteResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class StoredObjectListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a StoredObjectListResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As StoredObjectListResult
        Get
            ' Throws InvalidOperationException when the list call was cancelled.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),StoredObjectListResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class SubmitToParserCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a SubmitToParserResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As SubmitToParserResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored object itself, not a copy.
            Return CType(Me.results(0),SubmitToParserResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TextBlockCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a TextBlockCreateResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TextBlockCreateResult
        Get
            ' Runs on every read of Result, not once per instance.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TextBlockCreateResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TextBlockRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a TextBlockRetrieveResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TextBlockRetrieveResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Only index 0 is read; longer arrays are fine.
            Return CType(Me.results(0),TextBlockRetrieveResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TTSObjectCreateCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a TTSObjectCreateResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TTSObjectCreateResult
        Get
            ' With both Error and Cancelled set, the wrapped error is thrown.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),TTSObjectCreateResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TTSObjectPreviewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a TTSObjectPreviewResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TTSObjectPreviewResult
        Get
            Me.RaiseExceptionIfNecessary
            ' A Nothing results array on success throws NullReferenceException here.
            Return CType(Me.results(0),TTSObjectPreviewResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class TTSRetrieveCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a TTSRetrieveResult.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property Result() As TTSRetrieveResult
        Get
            Me.RaiseExceptionIfNecessary
            ' An element of another type throws InvalidCastException rather than returning
            ' Nothing.
            Return CType(Me.results(0),TTSRetrieveResult)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class UpdateProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 is expected to be a ProfileUpdateResult, the type Result casts to here.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' The property type is ProfileUpdateResult, which does not follow the UpdateProfile name the
    ''' class uses, so match handlers against this type.
    ''' </summary>
    Public ReadOnly Property Result() As ProfileUpdateResult
        Get
            Me.RaiseExceptionIfNecessary
            ' Returns the stored ProfileUpdateResult, or Nothing if element 0 is Nothing.
            Return CType(Me.results(0),ProfileUpdateResult)
        End Get
    End Property
End Class
