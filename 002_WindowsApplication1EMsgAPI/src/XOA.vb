' Client proxy for a document/literal SOAP web service. Each remote operation has a blocking
' method that posts one request object as the SOAP body and returns one result object. It also has
' two Async overloads that run the same call in the background and report through a matching
' Completed event. Every call shares two SOAP headers held on the instance: RequestValue goes out
' with each message, and ResponseValue is replaced from each reply. The constructor takes the
' endpoint from application settings, and the shadowed Url and UseDefaultCredentials properties
' turn default Windows credentials on for a localhost endpoint on port 1024 or above, unless the
' caller sets them explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The binding name and namespace, together with the Namespace given on each parameter and return
''' element, decide the XML names the serializer writes and expects, so they must agree with the
''' service description. XmlInclude registers DeliveryItemType with the serializer, so an instance
''' of it can be written or read where a member is declared with a base type. DebuggerStepThrough
''' makes the debugger step over these members instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="XOABinding", [Namespace]:="http://premconn.premiereconnect.com/2007/02"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DeliveryItemType))>  _
Public Class XOA
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Backing store for the outbound header. Every operation carries SoapHeader("RequestValue"),
    ''' so whatever this holds when a call's message is built is sent with that call.
    ''' </summary>
    Private requestValueField As Request
    
    ''' <summary>
    ''' Backing store for the inbound header. Every operation marks ResponseValue as an Out header,
    ''' so the framework assigns it from each reply, and it holds the header of the most recently
    ''' completed call, whether synchronous or asynchronous.
    ''' </summary>
    Private responseValueField As Response
    
    ''' <summary>
    ''' One SendOrPostCallback per operation, created on first use by that operation's two-argument
    ''' Async overload and kept for later calls. Each points at the matching private
    ''' On...OperationCompleted method, which turns the framework's completion data into the public
    ''' event.
    ''' </summary>
    Private AddressBlockAddOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddressBlockDeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddressBlockRetrieveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AuthenticateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CFSCreateDirOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CFSDeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CFSDownloadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CFSListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CFSRenameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CFSUploadOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobCancelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobDeliveryStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobPauseOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobResumeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobReviewActionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobSubmitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private JobSummaryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListCreateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListDeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListListsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListRenameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListRetrieveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListRetrieveTableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ListRetrieveTypedOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MMCoverSheetCreateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MMCoverSheetPreviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MMCoverSheetRetrieveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReadProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResendOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RescheduleOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ServiceStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoredObjectDeleteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StoredObjectListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SubmitToParserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TextBlockCreateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TextBlockRetrieveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TTSObjectCreateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TTSObjectPreviewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TTSRetrieveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VoiceScriptCreateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private VoiceScriptRetrieveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True once the credential mode counts as chosen, either by an assignment through the shadowed
    ''' UseDefaultCredentials or by the constructor's non-local branch. While it is True, the Url
    ''' setter never switches default credentials off.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Points the proxy at the configured endpoint and picks the credential mode from it. Example:
    ''' a localhost endpoint on port 8080 turns default credentials on but leaves them marked as
    ''' implicit. Any other host, or localhost on port 80, marks the mode as explicit and leaves the
    ''' base default in place.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Goes through the shadowed Url setter. If the setting is Nothing, the local check returns
        ' False without parsing, so the Else branch below runs. A malformed absolute URL throws
        ' UriFormatException out of the constructor.
        Me.Url = My.MySettings.Default.VB_Authenticate_PremiereConnect_XOA
        ' Only a host named localhost on a port of 1024 or higher passes this test; see
        ' IsLocalFileSystemWebService for the exact rule.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' This assignment goes through the shadowed setter, which also sets the explicit flag
            ' to True. The next line must come after it to reset the flag to False, so that a
            ' later move of Url to a non-local host can still turn the credentials off.
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local endpoint the credential mode is treated as explicit from the start,
            ' so later Url changes never alter UseDefaultCredentials on their own.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Header sent with every operation. Assign it before starting a call, because the framework
    ''' reads it while building that call's message. All operations on this instance share the one
    ''' value.
    ''' </summary>
    Public Property RequestValue() As Request
        Get
            Return Me.requestValueField
        End Get
        Set
            Me.requestValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written by the framework from each reply's header. Read it right after a synchronous call
    ''' returns, or inside a Completed handler. When several Async calls overlap on one instance,
    ''' each completion overwrites it, so it may already hold a later call's header.
    ''' </summary>
    Public Property ResponseValue() As Response
        Get
            Return Me.responseValueField
        End Get
        Set
            Me.responseValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Url so that moving the endpoint can also adjust credentials. Code that
    ''' holds this object through a variable typed as the base class calls the base property
    ''' directly and bypasses this logic.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Credentials are switched off only when all three conditions hold: the current URL is
            ' local, nobody chose the mode explicitly, and the new URL is not local. Example:
            ' after construction with localhost on port 8080, setting a remote host gives True,
            ' True, True, so credentials go off. If UseDefaultCredentials had been assigned in
            ' between, the flag is True and nothing changes.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes the base property directly so the explicit flag stays False. Nothing here
                ' turns credentials back on if Url later returns to localhost.
                MyBase.UseDefaultCredentials = false
            End If
            ' Stored only after the check, because the check has to read the old URL from
            ' MyBase.Url.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property so that any assignment made through this class is recorded as an
    ''' explicit choice, which the Url setter then leaves alone.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Set after the base value is written. Only the constructor ever sets this flag back
            ' to False.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' One public Completed event per operation, raised from the matching private
    ''' On...OperationCompleted method with typed args carrying the results, error, cancelled flag
    ''' and userState. VB backs each event with a field named after it plus Event, and those methods
    ''' test that field before raising.
    ''' </summary>
    Public Event AddressBlockAddCompleted As AddressBlockAddCompletedEventHandler
    
    Public Event AddressBlockDeleteCompleted As AddressBlockDeleteCompletedEventHandler
    
    Public Event AddressBlockRetrieveCompleted As AddressBlockRetrieveCompletedEventHandler
    
    Public Event AuthenticateCompleted As AuthenticateCompletedEventHandler
    
    Public Event CFSCreateDirCompleted As CFSCreateDirCompletedEventHandler
    
    Public Event CFSDeleteCompleted As CFSDeleteCompletedEventHandler
    
    Public Event CFSDownloadCompleted As CFSDownloadCompletedEventHandler
    
    Public Event CFSListCompleted As CFSListCompletedEventHandler
    
    Public Event CFSRenameCompleted As CFSRenameCompletedEventHandler
    
    Public Event CFSUploadCompleted As CFSUploadCompletedEventHandler
    
    Public Event JobCancelCompleted As JobCancelCompletedEventHandler
    
    Public Event JobDeliveryStatusCompleted As JobDeliveryStatusCompletedEventHandler
    
    Public Event JobListCompleted As JobListCompletedEventHandler
    
    Public Event JobPauseCompleted As JobPauseCompletedEventHandler
    
    Public Event JobResumeCompleted As JobResumeCompletedEventHandler
    
    Public Event JobReviewActionCompleted As JobReviewActionCompletedEventHandler
    
    Public Event JobSubmitCompleted As JobSubmitCompletedEventHandler
    
    Public Event JobSummaryCompleted As JobSummaryCompletedEventHandler
    
    Public Event ListCreateCompleted As ListCreateCompletedEventHandler
    
    Public Event ListDeleteCompleted As ListDeleteCompletedEventHandler
    
    Public Event ListListsCompleted As ListListsCompletedEventHandler
    
    Public Event ListRenameCompleted As ListRenameCompletedEventHandler
    
    Public Event ListRetrieveCompleted As ListRetrieveCompletedEventHandler
    
    Public Event ListRetrieveTableCompleted As ListRetrieveTableCompletedEventHandler
    
    Public Event ListRetrieveTypedCompleted As ListRetrieveTypedCompletedEventHandler
    
    Public Event MMCoverSheetCreateCompleted As MMCoverSheetCreateCompletedEventHandler
    
    Public Event MMCoverSheetPreviewCompleted As MMCoverSheetPreviewCompletedEventHandler
    
    Public Event MMCoverSheetRetrieveCompleted As MMCoverSheetRetrieveCompletedEventHandler
    
    Public Event ReadProfileCompleted As ReadProfileCompletedEventHandler
    
    Public Event ResendCompleted As ResendCompletedEventHandler
    
    Public Event ReportCompleted As ReportCompletedEventHandler
    
    Public Event RescheduleCompleted As RescheduleCompletedEventHandler
    
    Public Event ServiceStatusCompleted As ServiceStatusCompletedEventHandler
    
    Public Event StoredObjectDeleteCompleted As StoredObjectDeleteCompletedEventHandler
    
    Public Event StoredObjectListCompleted As StoredObjectListCompletedEventHandler
    
    Public Event SubmitToParserCompleted As SubmitToParserCompletedEventHandler
    
    Public Event TextBlockCreateCompleted As TextBlockCreateCompletedEventHandler
    
    Public Event TextBlockRetrieveCompleted As TextBlockRetrieveCompletedEventHandler
    
    Public Event TTSObjectCreateCompleted As TTSObjectCreateCompletedEventHandler
    
    Public Event TTSObjectPreviewCompleted As TTSObjectPreviewCompletedEventHandler
    
    Public Event TTSRetrieveCompleted As TTSRetrieveCompletedEventHandler
    
    Public Event UpdateProfileCompleted As UpdateProfileCompletedEventHandler
    
    Public Event VoiceScriptCreateCompleted As VoiceScriptCreateCompletedEventHandler
    
    Public Event VoiceScriptRetrieveCompleted As VoiceScriptRetrieveCompletedEventHandler
    
    ''' <summary>
    ''' SOAPAction XOAAddressBlockAdd with literal use and bare parameters: the request object
    ''' itself becomes the body element, named after the parameter, with no wrapping element. The
    ''' two SoapHeader attributes send RequestValue with the call and fill ResponseValue from the
    ''' reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAAddressBlockAdd", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function AddressBlockAdd(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal AddressBlockAddRequest As AddressBlockAddRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> AddressBlockAddResult
        ' Invoke finds this method's attributes through the name string, serializes the request,
        ' posts it synchronously and deserializes the reply, so the string must stay equal to the
        ' method name. A SOAP fault surfaces as SoapException and a transport failure as
        ' WebException, and neither is caught here.
        Dim results() As Object = Me.Invoke("AddressBlockAdd", New Object() {AddressBlockAddRequest})
        ' A bare reply has one body element, so the result array has a single entry. The cast
        ' throws InvalidCastException only if the deserialized object is of another type.
        Return CType(results(0),AddressBlockAddResult)
    End Function
    
    ''' <summary>
    ''' Starts the call with Nothing as userState, so the Completed handler has no token to tell
    ''' concurrent AddressBlockAdd calls apart.
    ''' </summary>
    Public Overloads Sub AddressBlockAddAsync(ByVal AddressBlockAddRequest As AddressBlockAddRequest)
        Me.AddressBlockAddAsync(AddressBlockAddRequest, Nothing)
    End Sub
    
    Public Overloads Sub AddressBlockAddAsync(ByVal AddressBlockAddRequest As AddressBlockAddRequest, ByVal userState As Object)
        ' The delegate is built once per proxy instance and reused, so repeated calls share one
        ' callback object.
        If (Me.AddressBlockAddOperationCompleted Is Nothing) Then
            Me.AddressBlockAddOperationCompleted = AddressOf Me.OnAddressBlockAddOperationCompleted
        End If
        ' Returns at once. The framework captures the current synchronization context here, so the
        ' callback, and with it the event, runs on the starting thread when that thread has one,
        ' such as a Windows Forms UI thread.
        Me.InvokeAsync("AddressBlockAdd", New Object() {AddressBlockAddRequest}, Me.AddressBlockAddOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Receives the framework's InvokeCompletedEventArgs typed as Object and repackages it into the
    ''' typed args for AddressBlockAddCompleted.
    ''' </summary>
    Private Sub OnAddressBlockAddOperationCompleted(ByVal arg As Object)
        ' When no handler is attached, the args are never built, and the result, any error and the
        ' cancellation go unseen.
        If (Not (Me.AddressBlockAddCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddressBlockAddCompleted(Me, New AddressBlockAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same shape as AddressBlockAdd, with action XOAAddressBlockDelete. The body element is named
    ''' AddressBlockDeleteRequest after the parameter, so renaming the parameter changes what the
    ''' service receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAAddressBlockDelete", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function AddressBlockDelete(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal AddressBlockDeleteRequest As AddressBlockDeleteRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> AddressBlockDeleteResult
        ' The name string ties this call to the AddressBlockDelete method's own attributes, not to
        ' the SOAPAction text, which carries the XOA prefix.
        Dim results() As Object = Me.Invoke("AddressBlockDelete", New Object() {AddressBlockDeleteRequest})
        Return CType(results(0),AddressBlockDeleteResult)
    End Function
    
    Public Overloads Sub AddressBlockDeleteAsync(ByVal AddressBlockDeleteRequest As AddressBlockDeleteRequest)
        Me.AddressBlockDeleteAsync(AddressBlockDeleteRequest, Nothing)
    End Sub
    
    Public Overloads Sub AddressBlockDeleteAsync(ByVal AddressBlockDeleteRequest As AddressBlockDeleteRequest, ByVal userState As Object)
        If (Me.AddressBlockDeleteOperationCompleted Is Nothing) Then
            Me.AddressBlockDeleteOperationCompleted = AddressOf Me.OnAddressBlockDeleteOperationCompleted
        End If
        Me.InvokeAsync("AddressBlockDelete", New Object() {AddressBlockDeleteRequest}, Me.AddressBlockDeleteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once the background call ends and forwards results, error, cancellation and userState
    ''' unchanged to AddressBlockDeleteCompleted handlers.
    ''' </summary>
    Private Sub OnAddressBlockDeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddressBlockDeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddressBlockDeleteCompleted(Me, New AddressBlockDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Here the header attributes list RequestValue first, the reverse of the two operations above.
    ''' The order has no effect, because each header is matched to its property by name and
    ''' direction.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAAddressBlockRetrieve", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function AddressBlockRetrieve(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal AddressBlockRetrieveRequest As AddressBlockRetrieveRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> AddressBlockRetrieveResult
        Dim results() As Object = Me.Invoke("AddressBlockRetrieve", New Object() {AddressBlockRetrieveRequest})
        ' The returned object is not checked. A caller that needs the reply header reads
        ' ResponseValue right after this returns, before another call on the same instance
        ' overwrites it.
        Return CType(results(0),AddressBlockRetrieveResult)
    End Function
    
    Public Overloads Sub AddressBlockRetrieveAsync(ByVal AddressBlockRetrieveRequest As AddressBlockRetrieveRequest)
        Me.AddressBlockRetrieveAsync(AddressBlockRetrieveRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState travels untouched to AddressBlockRetrieveCompleted and is also the value
    ''' CancelAsync uses to find this pending call.
    ''' </summary>
    Public Overloads Sub AddressBlockRetrieveAsync(ByVal AddressBlockRetrieveRequest As AddressBlockRetrieveRequest, ByVal userState As Object)
        If (Me.AddressBlockRetrieveOperationCompleted Is Nothing) Then
            Me.AddressBlockRetrieveOperationCompleted = AddressOf Me.OnAddressBlockRetrieveOperationCompleted
        End If
        Me.InvokeAsync("AddressBlockRetrieve", New Object() {AddressBlockRetrieveRequest}, Me.AddressBlockRetrieveOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddressBlockRetrieveOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddressBlockRetrieveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddressBlockRetrieveCompleted(Me, New AddressBlockRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Unlike every other operation here, the SOAPAction is the plain name Authenticate without the
    ''' XOA prefix. The action text is sent as is, so it has to match what the service expects for
    ''' this operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("Authenticate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function Authenticate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal AuthenticateRequest As AuthenticateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> AuthenticateResult
        ' Sends AuthenticateRequest as the body together with the current RequestValue header. Any
        ' header in the reply has replaced ResponseValue by the time Invoke returns.
        Dim results() As Object = Me.Invoke("Authenticate", New Object() {AuthenticateRequest})
        Return CType(results(0),AuthenticateResult)
    End Function
    
    Public Overloads Sub AuthenticateAsync(ByVal AuthenticateRequest As AuthenticateRequest)
        Me.AuthenticateAsync(AuthenticateRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Several Authenticate calls can be in flight on one instance. They share this callback field
    ''' and the RequestValue header, and each completion overwrites ResponseValue.
    ''' </summary>
    Public Overloads Sub AuthenticateAsync(ByVal AuthenticateRequest As AuthenticateRequest, ByVal userState As Object)
        If (Me.AuthenticateOperationCompleted Is Nothing) Then
            Me.AuthenticateOperationCompleted = AddressOf Me.OnAuthenticateOperationCompleted
        End If
        Me.InvokeAsync("Authenticate", New Object() {AuthenticateRequest}, Me.AuthenticateOperationCompleted, userState)
    End Sub
    
    Private Sub OnAuthenticateOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw Results array, Error, Cancelled and UserState, in that order, to the
            ' typed args constructor.
            RaiseEvent AuthenticateCompleted(Me, New AuthenticateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOACFSCreateDir. Bare literal style sends CFSCreateDirRequest directly as the body
    ''' element, in the namespace named on the parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOACFSCreateDir", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function CFSCreateDir(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal CFSCreateDirRequest As CFSCreateDirRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> CFSCreateDirResult
        Dim results() As Object = Me.Invoke("CFSCreateDir", New Object() {CFSCreateDirRequest})
        Return CType(results(0),CFSCreateDirResult)
    End Function
    
    ''' <summary>
    ''' Same as calling the two-argument overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub CFSCreateDirAsync(ByVal CFSCreateDirRequest As CFSCreateDirRequest)
        Me.CFSCreateDirAsync(CFSCreateDirRequest, Nothing)
    End Sub
    
    Public Overloads Sub CFSCreateDirAsync(ByVal CFSCreateDirRequest As CFSCreateDirRequest, ByVal userState As Object)
        If (Me.CFSCreateDirOperationCompleted Is Nothing) Then
            Me.CFSCreateDirOperationCompleted = AddressOf Me.OnCFSCreateDirOperationCompleted
        End If
        Me.InvokeAsync("CFSCreateDir", New Object() {CFSCreateDirRequest}, Me.CFSCreateDirOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Private and reached only through CFSCreateDirOperationCompleted, which the framework calls
    ''' when the background request ends.
    ''' </summary>
    Private Sub OnCFSCreateDirOperationCompleted(ByVal arg As Object)
        If (Not (Me.CFSCreateDirCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CFSCreateDirCompleted(Me, New CFSCreateDirCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOACFSDelete. The namespace on the return type is what the serializer matches against
    ''' the reply body when it builds CFSDeleteResult.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOACFSDelete", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function CFSDelete(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal CFSDeleteRequest As CFSDeleteRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> CFSDeleteResult
        Dim results() As Object = Me.Invoke("CFSDelete", New Object() {CFSDeleteRequest})
        Return CType(results(0),CFSDeleteResult)
    End Function
    
    Public Overloads Sub CFSDeleteAsync(ByVal CFSDeleteRequest As CFSDeleteRequest)
        Me.CFSDeleteAsync(CFSDeleteRequest, Nothing)
    End Sub
    
    Public Overloads Sub CFSDeleteAsync(ByVal CFSDeleteRequest As CFSDeleteRequest, ByVal userState As Object)
        ' The test is only for Nothing, so after the first call the same delegate serves every
        ' later CFSDeleteAsync call on this proxy.
        If (Me.CFSDeleteOperationCompleted Is Nothing) Then
            Me.CFSDeleteOperationCompleted = AddressOf Me.OnCFSDeleteOperationCompleted
        End If
        Me.InvokeAsync("CFSDelete", New Object() {CFSDeleteRequest}, Me.CFSDeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnCFSDeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.CFSDeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when CFSDeleteAsync was called. A handler should
            ' check Error and Cancelled before using the result.
            RaiseEvent CFSDeleteCompleted(Me, New CFSDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOACFSDownload. The request is written by XmlSerializer, so only its public readable
    ''' and writable members reach the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOACFSDownload", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function CFSDownload(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal CFSDownloadRequest As CFSDownloadRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> CFSDownloadResult
        ' Blocks the calling thread until the whole reply has arrived and been deserialized. On a
        ' UI thread, the Async overloads keep the window responsive instead.
        Dim results() As Object = Me.Invoke("CFSDownload", New Object() {CFSDownloadRequest})
        Return CType(results(0),CFSDownloadResult)
    End Function
    
    Public Overloads Sub CFSDownloadAsync(ByVal CFSDownloadRequest As CFSDownloadRequest)
        Me.CFSDownloadAsync(CFSDownloadRequest, Nothing)
    End Sub
    
    Public Overloads Sub CFSDownloadAsync(ByVal CFSDownloadRequest As CFSDownloadRequest, ByVal userState As Object)
        If (Me.CFSDownloadOperationCompleted Is Nothing) Then
            Me.CFSDownloadOperationCompleted = AddressOf Me.OnCFSDownloadOperationCompleted
        End If
        ' The operation name must match the synchronous method's name, because the framework reads
        ' that method's attributes to build the asynchronous message as well.
        Me.InvokeAsync("CFSDownload", New Object() {CFSDownloadRequest}, Me.CFSDownloadOperationCompleted, userState)
    End Sub
    
    Private Sub OnCFSDownloadOperationCompleted(ByVal arg As Object)
        If (Not (Me.CFSDownloadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CFSDownloadCompleted(Me, New CFSDownloadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOACFSList. ResponseValue is an Out-only header, so its current value is never sent
    ''' with the request.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOACFSList", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function CFSList(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal CFSListRequest As CFSListRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> CFSListResult
        Dim results() As Object = Me.Invoke("CFSList", New Object() {CFSListRequest})
        ' A bare method with no ByRef parameters yields a one-slot result array, and that slot
        ' holds the CFSListResult.
        Return CType(results(0),CFSListResult)
    End Function
    
    Public Overloads Sub CFSListAsync(ByVal CFSListRequest As CFSListRequest)
        Me.CFSListAsync(CFSListRequest, Nothing)
    End Sub
    
    Public Overloads Sub CFSListAsync(ByVal CFSListRequest As CFSListRequest, ByVal userState As Object)
        If (Me.CFSListOperationCompleted Is Nothing) Then
            Me.CFSListOperationCompleted = AddressOf Me.OnCFSListOperationCompleted
        End If
        Me.InvokeAsync("CFSList", New Object() {CFSListRequest}, Me.CFSListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Does nothing when CFSListCompleted has no subscribers, so attach the handler before calling
    ''' CFSListAsync to be sure of seeing the outcome.
    ''' </summary>
    Private Sub OnCFSListOperationCompleted(ByVal arg As Object)
        If (Not (Me.CFSListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CFSListCompleted(Me, New CFSListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOACFSRename. The parameter's XmlElement namespace puts the CFSRenameRequest element
    ''' in the same namespace the class binding names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOACFSRename", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function CFSRename(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal CFSRenameRequest As CFSRenameRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> CFSRenameResult
        ' A SOAP fault in the reply is raised here as SoapException, whose Detail carries the
        ' fault's detail element.
        Dim results() As Object = Me.Invoke("CFSRename", New Object() {CFSRenameRequest})
        Return CType(results(0),CFSRenameResult)
    End Function
    
    Public Overloads Sub CFSRenameAsync(ByVal CFSRenameRequest As CFSRenameRequest)
        Me.CFSRenameAsync(CFSRenameRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Overlapping CFSRenameAsync calls can be told apart in the Completed handler only by the
    ''' userState each one was given.
    ''' </summary>
    Public Overloads Sub CFSRenameAsync(ByVal CFSRenameRequest As CFSRenameRequest, ByVal userState As Object)
        If (Me.CFSRenameOperationCompleted Is Nothing) Then
            Me.CFSRenameOperationCompleted = AddressOf Me.OnCFSRenameOperationCompleted
        End If
        Me.InvokeAsync("CFSRename", New Object() {CFSRenameRequest}, Me.CFSRenameOperationCompleted, userState)
    End Sub
    
    Private Sub OnCFSRenameOperationCompleted(ByVal arg As Object)
        If (Not (Me.CFSRenameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CFSRenameCompleted(Me, New CFSRenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOACFSUpload. The whole CFSUploadRequest object graph is serialized into one HTTP
    ''' request body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOACFSUpload", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function CFSUpload(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal CFSUploadRequest As CFSUploadRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> CFSUploadResult
        ' The Timeout inherited from the base class applies to this blocking call. When it
        ' elapses, the call fails with WebException.
        Dim results() As Object = Me.Invoke("CFSUpload", New Object() {CFSUploadRequest})
        Return CType(results(0),CFSUploadResult)
    End Function
    
    Public Overloads Sub CFSUploadAsync(ByVal CFSUploadRequest As CFSUploadRequest)
        Me.CFSUploadAsync(CFSUploadRequest, Nothing)
    End Sub
    
    Public Overloads Sub CFSUploadAsync(ByVal CFSUploadRequest As CFSUploadRequest, ByVal userState As Object)
        If (Me.CFSUploadOperationCompleted Is Nothing) Then
            Me.CFSUploadOperationCompleted = AddressOf Me.OnCFSUploadOperationCompleted
        End If
        Me.InvokeAsync("CFSUpload", New Object() {CFSUploadRequest}, Me.CFSUploadOperationCompleted, userState)
    End Sub
    
    Private Sub OnCFSUploadOperationCompleted(ByVal arg As Object)
        If (Not (Me.CFSUploadCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when CancelAsync was called with this call's userState before the
            ' call finished.
            RaiseEvent CFSUploadCompleted(Me, New CFSUploadCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobCancel. This sends a request to the service and is separate from CancelAsync,
    ''' which only abandons a pending call on this proxy.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobCancel", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function JobCancel(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobCancelRequest As JobCancelRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobCancelResult
        ' The RequestValue header goes out exactly as it stands when Invoke builds the message.
        Dim results() As Object = Me.Invoke("JobCancel", New Object() {JobCancelRequest})
        Return CType(results(0),JobCancelResult)
    End Function
    
    Public Overloads Sub JobCancelAsync(ByVal JobCancelRequest As JobCancelRequest)
        Me.JobCancelAsync(JobCancelRequest, Nothing)
    End Sub
    
    Public Overloads Sub JobCancelAsync(ByVal JobCancelRequest As JobCancelRequest, ByVal userState As Object)
        If (Me.JobCancelOperationCompleted Is Nothing) Then
            Me.JobCancelOperationCompleted = AddressOf Me.OnJobCancelOperationCompleted
        End If
        ' Starting JobCancelAsync does not stop other pending Async calls on this proxy. Each one
        ' completes and raises its own event.
        Me.InvokeAsync("JobCancel", New Object() {JobCancelRequest}, Me.JobCancelOperationCompleted, userState)
    End Sub
    
    Private Sub OnJobCancelOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobCancelCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobCancelCompleted(Me, New JobCancelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobDeliveryStatus. Under bare style, the body element takes its name,
    ''' JobDeliveryStatusRequest, from the parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobDeliveryStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function JobDeliveryStatus(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobDeliveryStatusRequest As JobDeliveryStatusRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobDeliveryStatusResult
        Dim results() As Object = Me.Invoke("JobDeliveryStatus", New Object() {JobDeliveryStatusRequest})
        ' CType passes Nothing through, so if the reply element deserializes to Nothing, the
        ' caller gets Nothing rather than an exception.
        Return CType(results(0),JobDeliveryStatusResult)
    End Function
    
    Public Overloads Sub JobDeliveryStatusAsync(ByVal JobDeliveryStatusRequest As JobDeliveryStatusRequest)
        Me.JobDeliveryStatusAsync(JobDeliveryStatusRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Several status requests can be in flight at once, and the handler matches each reply by its
    ''' userState.
    ''' </summary>
    Public Overloads Sub JobDeliveryStatusAsync(ByVal JobDeliveryStatusRequest As JobDeliveryStatusRequest, ByVal userState As Object)
        If (Me.JobDeliveryStatusOperationCompleted Is Nothing) Then
            Me.JobDeliveryStatusOperationCompleted = AddressOf Me.OnJobDeliveryStatusOperationCompleted
        End If
        Me.InvokeAsync("JobDeliveryStatus", New Object() {JobDeliveryStatusRequest}, Me.JobDeliveryStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnJobDeliveryStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobDeliveryStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobDeliveryStatusCompleted(Me, New JobDeliveryStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobList. Both header members are properties, and the framework reads and writes
    ''' them through their accessors.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobList", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function JobList(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobListRequest As JobListRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobListResult
        Dim results() As Object = Me.Invoke("JobList", New Object() {JobListRequest})
        ' Returns the deserialized reply; this method does not inspect it.
        Return CType(results(0),JobListResult)
    End Function
    
    Public Overloads Sub JobListAsync(ByVal JobListRequest As JobListRequest)
        Me.JobListAsync(JobListRequest, Nothing)
    End Sub
    
    Public Overloads Sub JobListAsync(ByVal JobListRequest As JobListRequest, ByVal userState As Object)
        If (Me.JobListOperationCompleted Is Nothing) Then
            Me.JobListOperationCompleted = AddressOf Me.OnJobListOperationCompleted
        End If
        Me.InvokeAsync("JobList", New Object() {JobListRequest}, Me.JobListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The cast to InvokeCompletedEventArgs relies on the framework always passing that type to
    ''' callbacks registered through InvokeAsync.
    ''' </summary>
    Private Sub OnJobListOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobListCompleted(Me, New JobListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobPause. The request and reply share the namespace declared on the parameter and
    ''' on the return element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobPause", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function JobPause(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobPauseRequest As JobPauseRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobPauseResult
        ' Sends the call synchronously on the current thread, including the RequestValue header.
        Dim results() As Object = Me.Invoke("JobPause", New Object() {JobPauseRequest})
        Return CType(results(0),JobPauseResult)
    End Function
    
    Public Overloads Sub JobPauseAsync(ByVal JobPauseRequest As JobPauseRequest)
        Me.JobPauseAsync(JobPauseRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The two-argument overload does the work, and the one-argument form forwards to it.
    ''' </summary>
    Public Overloads Sub JobPauseAsync(ByVal JobPauseRequest As JobPauseRequest, ByVal userState As Object)
        If (Me.JobPauseOperationCompleted Is Nothing) Then
            Me.JobPauseOperationCompleted = AddressOf Me.OnJobPauseOperationCompleted
        End If
        Me.InvokeAsync("JobPause", New Object() {JobPauseRequest}, Me.JobPauseOperationCompleted, userState)
    End Sub
    
    Private Sub OnJobPauseOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobPauseCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobPauseCompleted(Me, New JobPauseCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobResume. The proxy holds no job state of its own, and each call carries only its
    ''' request object and the shared header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobResume", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function JobResume(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobResumeRequest As JobResumeRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobResumeResult
        Dim results() As Object = Me.Invoke("JobResume", New Object() {JobResumeRequest})
        ' One reply element, cast to JobResumeResult; any type mismatch throws
        ' InvalidCastException.
        Return CType(results(0),JobResumeResult)
    End Function
    
    Public Overloads Sub JobResumeAsync(ByVal JobResumeRequest As JobResumeRequest)
        Me.JobResumeAsync(JobResumeRequest, Nothing)
    End Sub
    
    Public Overloads Sub JobResumeAsync(ByVal JobResumeRequest As JobResumeRequest, ByVal userState As Object)
        If (Me.JobResumeOperationCompleted Is Nothing) Then
            Me.JobResumeOperationCompleted = AddressOf Me.OnJobResumeOperationCompleted
        End If
        Me.InvokeAsync("JobResume", New Object() {JobResumeRequest}, Me.JobResumeOperationCompleted, userState)
    End Sub
    
    Private Sub OnJobResumeOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobResumeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event's sender is this proxy instance, so one handler can serve several proxies
            ' and still tell them apart.
            RaiseEvent JobResumeCompleted(Me, New JobResumeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobReviewAction. Under bare style the request object is the body element itself,
    ''' and the service sees no extra wrapper.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobReviewAction", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function JobReviewAction(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobReviewActionRequest As JobReviewActionRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobReviewActionResult
        ' The method name string JobReviewAction, not the XOA-prefixed action, is what locates the
        ' metadata for this call.
        Dim results() As Object = Me.Invoke("JobReviewAction", New Object() {JobReviewActionRequest})
        Return CType(results(0),JobReviewActionResult)
    End Function
    
    Public Overloads Sub JobReviewActionAsync(ByVal JobReviewActionRequest As JobReviewActionRequest)
        Me.JobReviewActionAsync(JobReviewActionRequest, Nothing)
    End Sub
    
    Public Overloads Sub JobReviewActionAsync(ByVal JobReviewActionRequest As JobReviewActionRequest, ByVal userState As Object)
        If (Me.JobReviewActionOperationCompleted Is Nothing) Then
            Me.JobReviewActionOperationCompleted = AddressOf Me.OnJobReviewActionOperationCompleted
        End If
        ' The callback delegate passed here is the one cached in
        ' JobReviewActionOperationCompleted.
        Me.InvokeAsync("JobReviewAction", New Object() {JobReviewActionRequest}, Me.JobReviewActionOperationCompleted, userState)
    End Sub
    
    Private Sub OnJobReviewActionOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobReviewActionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobReviewActionCompleted(Me, New JobReviewActionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobSubmit. The XmlInclude on the class lets DeliveryItemType appear in request
    ''' graphs where a base type is declared.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobSubmit", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function JobSubmit(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobSubmitRequest As JobSubmitRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobSubmitResult
        ' Blocks until the reply arrives. Transport errors throw WebException, and service faults
        ' throw SoapException.
        Dim results() As Object = Me.Invoke("JobSubmit", New Object() {JobSubmitRequest})
        Return CType(results(0),JobSubmitResult)
    End Function
    
    Public Overloads Sub JobSubmitAsync(ByVal JobSubmitRequest As JobSubmitRequest)
        Me.JobSubmitAsync(JobSubmitRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each JobSubmitAsync call is a separate HTTP request, even when several run at the same time.
    ''' </summary>
    Public Overloads Sub JobSubmitAsync(ByVal JobSubmitRequest As JobSubmitRequest, ByVal userState As Object)
        If (Me.JobSubmitOperationCompleted Is Nothing) Then
            Me.JobSubmitOperationCompleted = AddressOf Me.OnJobSubmitOperationCompleted
        End If
        Me.InvokeAsync("JobSubmit", New Object() {JobSubmitRequest}, Me.JobSubmitOperationCompleted, userState)
    End Sub
    
    Private Sub OnJobSubmitOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobSubmitCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error inside the args is set when the call failed. In that case the result slots in
            ' Results are not meaningful.
            RaiseEvent JobSubmitCompleted(Me, New JobSubmitCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAJobSummary. Renaming the ResponseValue property would break the header mapping,
    ''' which the framework finds by that name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAJobSummary", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function JobSummary(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal JobSummaryRequest As JobSummaryRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> JobSummaryResult
        Dim results() As Object = Me.Invoke("JobSummary", New Object() {JobSummaryRequest})
        ' The single reply element is cast to JobSummaryResult.
        Return CType(results(0),JobSummaryResult)
    End Function
    
    Public Overloads Sub JobSummaryAsync(ByVal JobSummaryRequest As JobSummaryRequest)
        Me.JobSummaryAsync(JobSummaryRequest, Nothing)
    End Sub
    
    Public Overloads Sub JobSummaryAsync(ByVal JobSummaryRequest As JobSummaryRequest, ByVal userState As Object)
        If (Me.JobSummaryOperationCompleted Is Nothing) Then
            Me.JobSummaryOperationCompleted = AddressOf Me.OnJobSummaryOperationCompleted
        End If
        Me.InvokeAsync("JobSummary", New Object() {JobSummaryRequest}, Me.JobSummaryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Skipped entirely when nobody handles JobSummaryCompleted.
    ''' </summary>
    Private Sub OnJobSummaryOperationCompleted(ByVal arg As Object)
        If (Not (Me.JobSummaryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent JobSummaryCompleted(Me, New JobSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAListCreate. The parameter name ListCreateRequest doubles as the body element name
    ''' under bare style.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAListCreate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function ListCreate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ListCreateRequest As ListCreateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ListCreateResult
        ' Sends the request with the current header; the service's reply header ends up in
        ' ResponseValue.
        Dim results() As Object = Me.Invoke("ListCreate", New Object() {ListCreateRequest})
        Return CType(results(0),ListCreateResult)
    End Function
    
    Public Overloads Sub ListCreateAsync(ByVal ListCreateRequest As ListCreateRequest)
        Me.ListCreateAsync(ListCreateRequest, Nothing)
    End Sub
    
    Public Overloads Sub ListCreateAsync(ByVal ListCreateRequest As ListCreateRequest, ByVal userState As Object)
        If (Me.ListCreateOperationCompleted Is Nothing) Then
            Me.ListCreateOperationCompleted = AddressOf Me.OnListCreateOperationCompleted
        End If
        ' The framework keeps the userState with this pending call until its callback runs.
        Me.InvokeAsync("ListCreate", New Object() {ListCreateRequest}, Me.ListCreateOperationCompleted, userState)
    End Sub
    
    Private Sub OnListCreateOperationCompleted(ByVal arg As Object)
        If (Not (Me.ListCreateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListCreateCompleted(Me, New ListCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAListDelete.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAListDelete", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function ListDelete(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ListDeleteRequest As ListDeleteRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ListDeleteResult
        Dim results() As Object = Me.Invoke("ListDelete", New Object() {ListDeleteRequest})
        ' Returns ListDeleteResult from the one reply slot.
        Return CType(results(0),ListDeleteResult)
    End Function
    
    Public Overloads Sub ListDeleteAsync(ByVal ListDeleteRequest As ListDeleteRequest)
        Me.ListDeleteAsync(ListDeleteRequest, Nothing)
    End Sub
    
    Public Overloads Sub ListDeleteAsync(ByVal ListDeleteRequest As ListDeleteRequest, ByVal userState As Object)
        If (Me.ListDeleteOperationCompleted Is Nothing) Then
            Me.ListDeleteOperationCompleted = AddressOf Me.OnListDeleteOperationCompleted
        End If
        Me.InvokeAsync("ListDelete", New Object() {ListDeleteRequest}, Me.ListDeleteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the outcome to ListDeleteCompleted on the context captured when ListDeleteAsync
    ''' started.
    ''' </summary>
    Private Sub OnListDeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.ListDeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListDeleteCompleted(Me, New ListDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAListLists. The method name and the action differ only by the XOA prefix, and both
    ''' the name string and the action text matter for this call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAListLists", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function ListLists(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ListListsRequest As ListListsRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ListListsResult
        ' Invoke resolves ListLists by name on this class to find this method's metadata.
        Dim results() As Object = Me.Invoke("ListLists", New Object() {ListListsRequest})
        Return CType(results(0),ListListsResult)
    End Function
    
    Public Overloads Sub ListListsAsync(ByVal ListListsRequest As ListListsRequest)
        Me.ListListsAsync(ListListsRequest, Nothing)
    End Sub
    
    Public Overloads Sub ListListsAsync(ByVal ListListsRequest As ListListsRequest, ByVal userState As Object)
        If (Me.ListListsOperationCompleted Is Nothing) Then
            Me.ListListsOperationCompleted = AddressOf Me.OnListListsOperationCompleted
        End If
        ' Returns before any network work completes; the result comes only through
        ' ListListsCompleted.
        Me.InvokeAsync("ListLists", New Object() {ListListsRequest}, Me.ListListsOperationCompleted, userState)
    End Sub
    
    Private Sub OnListListsOperationCompleted(ByVal arg As Object)
        If (Not (Me.ListListsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListListsCompleted(Me, New ListListsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAListRename. The two header attributes are listed with RequestValue first here,
    ''' which has no effect on the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAListRename", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function ListRename(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ListRenameRequest As ListRenameRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ListRenameResult
        Dim results() As Object = Me.Invoke("ListRename", New Object() {ListRenameRequest})
        ' Returns the one reply element as ListRenameResult.
        Return CType(results(0),ListRenameResult)
    End Function
    
    Public Overloads Sub ListRenameAsync(ByVal ListRenameRequest As ListRenameRequest)
        Me.ListRenameAsync(ListRenameRequest, Nothing)
    End Sub
    
    Public Overloads Sub ListRenameAsync(ByVal ListRenameRequest As ListRenameRequest, ByVal userState As Object)
        If (Me.ListRenameOperationCompleted Is Nothing) Then
            Me.ListRenameOperationCompleted = AddressOf Me.OnListRenameOperationCompleted
        End If
        Me.InvokeAsync("ListRename", New Object() {ListRenameRequest}, Me.ListRenameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Private callback; it wraps the outcome in ListRenameCompletedEventArgs before raising the
    ''' event.
    ''' </summary>
    Private Sub OnListRenameOperationCompleted(ByVal arg As Object)
        If (Not (Me.ListRenameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListRenameCompleted(Me, New ListRenameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAListRetrieve.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAListRetrieve", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function ListRetrieve(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ListRetrieveRequest As ListRetrieveRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ListRetrieveResult
        Dim results() As Object = Me.Invoke("ListRetrieve", New Object() {ListRetrieveRequest})
        ' Returns the ListRetrieveResult; Nothing passes through the cast unchanged.
        Return CType(results(0),ListRetrieveResult)
    End Function
    
    Public Overloads Sub ListRetrieveAsync(ByVal ListRetrieveRequest As ListRetrieveRequest)
        Me.ListRetrieveAsync(ListRetrieveRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is opaque to the proxy and is handed back unchanged in the event args.
    ''' </summary>
    Public Overloads Sub ListRetrieveAsync(ByVal ListRetrieveRequest As ListRetrieveRequest, ByVal userState As Object)
        If (Me.ListRetrieveOperationCompleted Is Nothing) Then
            Me.ListRetrieveOperationCompleted = AddressOf Me.OnListRetrieveOperationCompleted
        End If
        Me.InvokeAsync("ListRetrieve", New Object() {ListRetrieveRequest}, Me.ListRetrieveOperationCompleted, userState)
    End Sub
    
    Private Sub OnListRetrieveOperationCompleted(ByVal arg As Object)
        If (Not (Me.ListRetrieveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListRetrieveCompleted(Me, New ListRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAListRetrieveTable; the body element is ListRetrieveTableRequest.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAListRetrieveTable", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function ListRetrieveTable(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ListRetrieveTableRequest As ListRetrieveTableRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ListRetrieveTableResult
        ' Sends the request synchronously; the matching Async overload starts the same operation
        ' in the background.
        Dim results() As Object = Me.Invoke("ListRetrieveTable", New Object() {ListRetrieveTableRequest})
        Return CType(results(0),ListRetrieveTableResult)
    End Function
    
    Public Overloads Sub ListRetrieveTableAsync(ByVal ListRetrieveTableRequest As ListRetrieveTableRequest)
        Me.ListRetrieveTableAsync(ListRetrieveTableRequest, Nothing)
    End Sub
    
    Public Overloads Sub ListRetrieveTableAsync(ByVal ListRetrieveTableRequest As ListRetrieveTableRequest, ByVal userState As Object)
        If (Me.ListRetrieveTableOperationCompleted Is Nothing) Then
            Me.ListRetrieveTableOperationCompleted = AddressOf Me.OnListRetrieveTableOperationCompleted
        End If
        Me.InvokeAsync("ListRetrieveTable", New Object() {ListRetrieveTableRequest}, Me.ListRetrieveTableOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Handles completion for ListRetrieveTableAsync only, since its delegate is cached in a field
    ''' of its own.
    ''' </summary>
    Private Sub OnListRetrieveTableOperationCompleted(ByVal arg As Object)
        If (Not (Me.ListRetrieveTableCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListRetrieveTableCompleted(Me, New ListRetrieveTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAListRetrieveTyped.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAListRetrieveTyped", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function ListRetrieveTyped(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ListRetrieveTypedRequest As ListRetrieveTypedRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ListRetrieveTypedResult
        Dim results() As Object = Me.Invoke("ListRetrieveTyped", New Object() {ListRetrieveTypedRequest})
        ' One reply element, cast to ListRetrieveTypedResult.
        Return CType(results(0),ListRetrieveTypedResult)
    End Function
    
    Public Overloads Sub ListRetrieveTypedAsync(ByVal ListRetrieveTypedRequest As ListRetrieveTypedRequest)
        Me.ListRetrieveTypedAsync(ListRetrieveTypedRequest, Nothing)
    End Sub
    
    Public Overloads Sub ListRetrieveTypedAsync(ByVal ListRetrieveTypedRequest As ListRetrieveTypedRequest, ByVal userState As Object)
        If (Me.ListRetrieveTypedOperationCompleted Is Nothing) Then
            Me.ListRetrieveTypedOperationCompleted = AddressOf Me.OnListRetrieveTypedOperationCompleted
        End If
        Me.InvokeAsync("ListRetrieveTyped", New Object() {ListRetrieveTypedRequest}, Me.ListRetrieveTypedOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds ListRetrieveTypedCompletedEventArgs only when a handler is present.
    ''' </summary>
    Private Sub OnListRetrieveTypedOperationCompleted(ByVal arg As Object)
        If (Not (Me.ListRetrieveTypedCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ListRetrieveTypedCompleted(Me, New ListRetrieveTypedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAMMCoverSheetCreate. The request is serialized in the namespace on the parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAMMCoverSheetCreate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function MMCoverSheetCreate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal MMCoverSheetCreateRequest As MMCoverSheetCreateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> MMCoverSheetCreateResult
        ' The reply header replaces ResponseValue as part of this call.
        Dim results() As Object = Me.Invoke("MMCoverSheetCreate", New Object() {MMCoverSheetCreateRequest})
        Return CType(results(0),MMCoverSheetCreateResult)
    End Function
    
    Public Overloads Sub MMCoverSheetCreateAsync(ByVal MMCoverSheetCreateRequest As MMCoverSheetCreateRequest)
        Me.MMCoverSheetCreateAsync(MMCoverSheetCreateRequest, Nothing)
    End Sub
    
    Public Overloads Sub MMCoverSheetCreateAsync(ByVal MMCoverSheetCreateRequest As MMCoverSheetCreateRequest, ByVal userState As Object)
        If (Me.MMCoverSheetCreateOperationCompleted Is Nothing) Then
            Me.MMCoverSheetCreateOperationCompleted = AddressOf Me.OnMMCoverSheetCreateOperationCompleted
        End If
        ' Starts the call in the background; the outcome arrives through
        ' MMCoverSheetCreateCompleted.
        Me.InvokeAsync("MMCoverSheetCreate", New Object() {MMCoverSheetCreateRequest}, Me.MMCoverSheetCreateOperationCompleted, userState)
    End Sub
    
    Private Sub OnMMCoverSheetCreateOperationCompleted(ByVal arg As Object)
        If (Not (Me.MMCoverSheetCreateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MMCoverSheetCreateCompleted(Me, New MMCoverSheetCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAMMCoverSheetPreview.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAMMCoverSheetPreview", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function MMCoverSheetPreview(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal MMCoverSheetPreviewRequest As MMCoverSheetPreviewRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> MMCoverSheetPreviewResult
        Dim results() As Object = Me.Invoke("MMCoverSheetPreview", New Object() {MMCoverSheetPreviewRequest})
        ' The cast requires the reply element to deserialize to MMCoverSheetPreviewResult.
        Return CType(results(0),MMCoverSheetPreviewResult)
    End Function
    
    Public Overloads Sub MMCoverSheetPreviewAsync(ByVal MMCoverSheetPreviewRequest As MMCoverSheetPreviewRequest)
        Me.MMCoverSheetPreviewAsync(MMCoverSheetPreviewRequest, Nothing)
    End Sub
    
    Public Overloads Sub MMCoverSheetPreviewAsync(ByVal MMCoverSheetPreviewRequest As MMCoverSheetPreviewRequest, ByVal userState As Object)
        If (Me.MMCoverSheetPreviewOperationCompleted Is Nothing) Then
            Me.MMCoverSheetPreviewOperationCompleted = AddressOf Me.OnMMCoverSheetPreviewOperationCompleted
        End If
        Me.InvokeAsync("MMCoverSheetPreview", New Object() {MMCoverSheetPreviewRequest}, Me.MMCoverSheetPreviewOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion for MMCoverSheetPreviewAsync; raised only if MMCoverSheetPreviewCompleted has
    ''' handlers.
    ''' </summary>
    Private Sub OnMMCoverSheetPreviewOperationCompleted(ByVal arg As Object)
        If (Not (Me.MMCoverSheetPreviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MMCoverSheetPreviewCompleted(Me, New MMCoverSheetPreviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAMMCoverSheetRetrieve.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAMMCoverSheetRetrieve", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function MMCoverSheetRetrieve(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal MMCoverSheetRetrieveRequest As MMCoverSheetRetrieveRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> MMCoverSheetRetrieveResult
        Dim results() As Object = Me.Invoke("MMCoverSheetRetrieve", New Object() {MMCoverSheetRetrieveRequest})
        ' Returns the MMCoverSheetRetrieveResult to the caller unchanged.
        Return CType(results(0),MMCoverSheetRetrieveResult)
    End Function
    
    Public Overloads Sub MMCoverSheetRetrieveAsync(ByVal MMCoverSheetRetrieveRequest As MMCoverSheetRetrieveRequest)
        Me.MMCoverSheetRetrieveAsync(MMCoverSheetRetrieveRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Several retrievals may run at once, and their shared callback tells them apart only by
    ''' userState.
    ''' </summary>
    Public Overloads Sub MMCoverSheetRetrieveAsync(ByVal MMCoverSheetRetrieveRequest As MMCoverSheetRetrieveRequest, ByVal userState As Object)
        If (Me.MMCoverSheetRetrieveOperationCompleted Is Nothing) Then
            Me.MMCoverSheetRetrieveOperationCompleted = AddressOf Me.OnMMCoverSheetRetrieveOperationCompleted
        End If
        Me.InvokeAsync("MMCoverSheetRetrieve", New Object() {MMCoverSheetRetrieveRequest}, Me.MMCoverSheetRetrieveOperationCompleted, userState)
    End Sub
    
    Private Sub OnMMCoverSheetRetrieveOperationCompleted(ByVal arg As Object)
        If (Not (Me.MMCoverSheetRetrieveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MMCoverSheetRetrieveCompleted(Me, New MMCoverSheetRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAProfileRead, while the method is named ReadProfile. The return element is named
    ''' ProfileReadResult explicitly, so the reply is matched by that name rather than by the method
    ''' name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAProfileRead", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function ReadProfile(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ProfileReadRequest As ProfileReadRequest) As <System.Xml.Serialization.XmlElementAttribute("ProfileReadResult", [Namespace]:="http://premconn.premiereconnect.com/2007/02")> ProfileReadResult
        ' The name string is the method name ReadProfile, not ProfileRead from the action. The
        ' request goes out as a ProfileReadRequest element because that is the parameter's name.
        Dim results() As Object = Me.Invoke("ReadProfile", New Object() {ProfileReadRequest})
        Return CType(results(0),ProfileReadResult)
    End Function
    
    Public Overloads Sub ReadProfileAsync(ByVal ProfileReadRequest As ProfileReadRequest)
        Me.ReadProfileAsync(ProfileReadRequest, Nothing)
    End Sub
    
    Public Overloads Sub ReadProfileAsync(ByVal ProfileReadRequest As ProfileReadRequest, ByVal userState As Object)
        If (Me.ReadProfileOperationCompleted Is Nothing) Then
            Me.ReadProfileOperationCompleted = AddressOf Me.OnReadProfileOperationCompleted
        End If
        ' Uses the same ReadProfile name string as the synchronous call so the same metadata
        ' applies.
        Me.InvokeAsync("ReadProfile", New Object() {ProfileReadRequest}, Me.ReadProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnReadProfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.ReadProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is named after the method, ReadProfileCompleted, not after the action.
            RaiseEvent ReadProfileCompleted(Me, New ReadProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAResend.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAResend", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function Resend(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ResendRequest As ResendRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ResendResult
        Dim results() As Object = Me.Invoke("Resend", New Object() {ResendRequest})
        ' Returns the single reply slot cast to ResendResult.
        Return CType(results(0),ResendResult)
    End Function
    
    Public Overloads Sub ResendAsync(ByVal ResendRequest As ResendRequest)
        Me.ResendAsync(ResendRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The callback is cached after the first call and shared by later ResendAsync calls.
    ''' </summary>
    Public Overloads Sub ResendAsync(ByVal ResendRequest As ResendRequest, ByVal userState As Object)
        If (Me.ResendOperationCompleted Is Nothing) Then
            Me.ResendOperationCompleted = AddressOf Me.OnResendOperationCompleted
        End If
        Me.InvokeAsync("Resend", New Object() {ResendRequest}, Me.ResendOperationCompleted, userState)
    End Sub
    
    Private Sub OnResendOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResendCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ResendCompleted(Me, New ResendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAReport.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAReport", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function Report(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ReportRequest As ReportRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ReportResult
        ' Blocks until the full reply is read, however large it is.
        Dim results() As Object = Me.Invoke("Report", New Object() {ReportRequest})
        Return CType(results(0),ReportResult)
    End Function
    
    Public Overloads Sub ReportAsync(ByVal ReportRequest As ReportRequest)
        Me.ReportAsync(ReportRequest, Nothing)
    End Sub
    
    Public Overloads Sub ReportAsync(ByVal ReportRequest As ReportRequest, ByVal userState As Object)
        If (Me.ReportOperationCompleted Is Nothing) Then
            Me.ReportOperationCompleted = AddressOf Me.OnReportOperationCompleted
        End If
        Me.InvokeAsync("Report", New Object() {ReportRequest}, Me.ReportOperationCompleted, userState)
    End Sub
    
    Private Sub OnReportOperationCompleted(ByVal arg As Object)
        ' Without ReportCompleted subscribers the result of ReportAsync is discarded.
        If (Not (Me.ReportCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ReportCompleted(Me, New ReportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAReschedule.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAReschedule", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function Reschedule(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal RescheduleRequest As RescheduleRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> RescheduleResult
        Dim results() As Object = Me.Invoke("Reschedule", New Object() {RescheduleRequest})
        ' Returns the RescheduleResult without further processing.
        Return CType(results(0),RescheduleResult)
    End Function
    
    Public Overloads Sub RescheduleAsync(ByVal RescheduleRequest As RescheduleRequest)
        Me.RescheduleAsync(RescheduleRequest, Nothing)
    End Sub
    
    Public Overloads Sub RescheduleAsync(ByVal RescheduleRequest As RescheduleRequest, ByVal userState As Object)
        If (Me.RescheduleOperationCompleted Is Nothing) Then
            Me.RescheduleOperationCompleted = AddressOf Me.OnRescheduleOperationCompleted
        End If
        ' Hands the cached callback and userState to the framework; this returns at once.
        Me.InvokeAsync("Reschedule", New Object() {RescheduleRequest}, Me.RescheduleOperationCompleted, userState)
    End Sub
    
    Private Sub OnRescheduleOperationCompleted(ByVal arg As Object)
        If (Not (Me.RescheduleCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RescheduleCompleted(Me, New RescheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAServiceStatus. This is the one operation whose return type is named Response
    ''' rather than Result, and the XmlElement on the return value sets the expected element name to
    ''' ServiceStatusResponse.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAServiceStatus", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function ServiceStatus(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ServiceStatusRequest As ServiceStatusRequest) As <System.Xml.Serialization.XmlElementAttribute("ServiceStatusResponse", [Namespace]:="http://premconn.premiereconnect.com/2007/02")> ServiceStatusResponse
        ' Like every operation, this sends the RequestValue header with the request.
        Dim results() As Object = Me.Invoke("ServiceStatus", New Object() {ServiceStatusRequest})
        ' The single reply slot is cast to ServiceStatusResponse.
        Return CType(results(0),ServiceStatusResponse)
    End Function
    
    Public Overloads Sub ServiceStatusAsync(ByVal ServiceStatusRequest As ServiceStatusRequest)
        Me.ServiceStatusAsync(ServiceStatusRequest, Nothing)
    End Sub
    
    Public Overloads Sub ServiceStatusAsync(ByVal ServiceStatusRequest As ServiceStatusRequest, ByVal userState As Object)
        If (Me.ServiceStatusOperationCompleted Is Nothing) Then
            Me.ServiceStatusOperationCompleted = AddressOf Me.OnServiceStatusOperationCompleted
        End If
        Me.InvokeAsync("ServiceStatus", New Object() {ServiceStatusRequest}, Me.ServiceStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnServiceStatusOperationCompleted(ByVal arg As Object)
        ' Raised as ServiceStatusCompleted with the ServiceStatusResponse still inside the Results
        ' array.
        If (Not (Me.ServiceStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ServiceStatusCompleted(Me, New ServiceStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAStoredObjectDelete.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAStoredObjectDelete", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function StoredObjectDelete(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal StoredObjectDeleteRequest As StoredObjectDeleteRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> StoredObjectDeleteResult
        Dim results() As Object = Me.Invoke("StoredObjectDelete", New Object() {StoredObjectDeleteRequest})
        ' Returns the StoredObjectDeleteResult from the one reply slot.
        Return CType(results(0),StoredObjectDeleteResult)
    End Function
    
    Public Overloads Sub StoredObjectDeleteAsync(ByVal StoredObjectDeleteRequest As StoredObjectDeleteRequest)
        Me.StoredObjectDeleteAsync(StoredObjectDeleteRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState identifies this call both in the event and to CancelAsync.
    ''' </summary>
    Public Overloads Sub StoredObjectDeleteAsync(ByVal StoredObjectDeleteRequest As StoredObjectDeleteRequest, ByVal userState As Object)
        If (Me.StoredObjectDeleteOperationCompleted Is Nothing) Then
            Me.StoredObjectDeleteOperationCompleted = AddressOf Me.OnStoredObjectDeleteOperationCompleted
        End If
        Me.InvokeAsync("StoredObjectDelete", New Object() {StoredObjectDeleteRequest}, Me.StoredObjectDeleteOperationCompleted, userState)
    End Sub
    
    Private Sub OnStoredObjectDeleteOperationCompleted(ByVal arg As Object)
        If (Not (Me.StoredObjectDeleteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent StoredObjectDeleteCompleted(Me, New StoredObjectDeleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAStoredObjectList.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAStoredObjectList", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function StoredObjectList(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal StoredObjectListRequest As StoredObjectListRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> StoredObjectListResult
        Dim results() As Object = Me.Invoke("StoredObjectList", New Object() {StoredObjectListRequest})
        ' Returns the StoredObjectListResult as deserialized.
        Return CType(results(0),StoredObjectListResult)
    End Function
    
    Public Overloads Sub StoredObjectListAsync(ByVal StoredObjectListRequest As StoredObjectListRequest)
        Me.StoredObjectListAsync(StoredObjectListRequest, Nothing)
    End Sub
    
    Public Overloads Sub StoredObjectListAsync(ByVal StoredObjectListRequest As StoredObjectListRequest, ByVal userState As Object)
        If (Me.StoredObjectListOperationCompleted Is Nothing) Then
            Me.StoredObjectListOperationCompleted = AddressOf Me.OnStoredObjectListOperationCompleted
        End If
        Me.InvokeAsync("StoredObjectList", New Object() {StoredObjectListRequest}, Me.StoredObjectListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for StoredObjectListAsync; skipped when no handler is attached.
    ''' </summary>
    Private Sub OnStoredObjectListOperationCompleted(ByVal arg As Object)
        If (Not (Me.StoredObjectListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent StoredObjectListCompleted(Me, New StoredObjectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOASubmitToParser; the body element is SubmitToParserRequest.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOASubmitToParser", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function SubmitToParser(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal SubmitToParserRequest As SubmitToParserRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> SubmitToParserResult
        ' Sends the request synchronously with the shared header.
        Dim results() As Object = Me.Invoke("SubmitToParser", New Object() {SubmitToParserRequest})
        Return CType(results(0),SubmitToParserResult)
    End Function
    
    Public Overloads Sub SubmitToParserAsync(ByVal SubmitToParserRequest As SubmitToParserRequest)
        Me.SubmitToParserAsync(SubmitToParserRequest, Nothing)
    End Sub
    
    Public Overloads Sub SubmitToParserAsync(ByVal SubmitToParserRequest As SubmitToParserRequest, ByVal userState As Object)
        If (Me.SubmitToParserOperationCompleted Is Nothing) Then
            Me.SubmitToParserOperationCompleted = AddressOf Me.OnSubmitToParserOperationCompleted
        End If
        ' Starts the call in the background; SubmitToParserCompleted reports the outcome.
        Me.InvokeAsync("SubmitToParser", New Object() {SubmitToParserRequest}, Me.SubmitToParserOperationCompleted, userState)
    End Sub
    
    Private Sub OnSubmitToParserOperationCompleted(ByVal arg As Object)
        If (Not (Me.SubmitToParserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SubmitToParserCompleted(Me, New SubmitToParserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOATextBlockCreate.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOATextBlockCreate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function TextBlockCreate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal TextBlockCreateRequest As TextBlockCreateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> TextBlockCreateResult
        Dim results() As Object = Me.Invoke("TextBlockCreate", New Object() {TextBlockCreateRequest})
        ' Returns the one reply element cast to TextBlockCreateResult.
        Return CType(results(0),TextBlockCreateResult)
    End Function
    
    Public Overloads Sub TextBlockCreateAsync(ByVal TextBlockCreateRequest As TextBlockCreateRequest)
        Me.TextBlockCreateAsync(TextBlockCreateRequest, Nothing)
    End Sub
    
    Public Overloads Sub TextBlockCreateAsync(ByVal TextBlockCreateRequest As TextBlockCreateRequest, ByVal userState As Object)
        If (Me.TextBlockCreateOperationCompleted Is Nothing) Then
            Me.TextBlockCreateOperationCompleted = AddressOf Me.OnTextBlockCreateOperationCompleted
        End If
        Me.InvokeAsync("TextBlockCreate", New Object() {TextBlockCreateRequest}, Me.TextBlockCreateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the outcome in TextBlockCreateCompletedEventArgs and raises the event.
    ''' </summary>
    Private Sub OnTextBlockCreateOperationCompleted(ByVal arg As Object)
        If (Not (Me.TextBlockCreateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TextBlockCreateCompleted(Me, New TextBlockCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOATextBlockRetrieve.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOATextBlockRetrieve", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function TextBlockRetrieve(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal TextBlockRetrieveRequest As TextBlockRetrieveRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> TextBlockRetrieveResult
        Dim results() As Object = Me.Invoke("TextBlockRetrieve", New Object() {TextBlockRetrieveRequest})
        ' Returns the TextBlockRetrieveResult; a reply of another type throws
        ' InvalidCastException.
        Return CType(results(0),TextBlockRetrieveResult)
    End Function
    
    Public Overloads Sub TextBlockRetrieveAsync(ByVal TextBlockRetrieveRequest As TextBlockRetrieveRequest)
        Me.TextBlockRetrieveAsync(TextBlockRetrieveRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' Overlapping retrievals share this callback field and are matched by userState.
    ''' </summary>
    Public Overloads Sub TextBlockRetrieveAsync(ByVal TextBlockRetrieveRequest As TextBlockRetrieveRequest, ByVal userState As Object)
        If (Me.TextBlockRetrieveOperationCompleted Is Nothing) Then
            Me.TextBlockRetrieveOperationCompleted = AddressOf Me.OnTextBlockRetrieveOperationCompleted
        End If
        Me.InvokeAsync("TextBlockRetrieve", New Object() {TextBlockRetrieveRequest}, Me.TextBlockRetrieveOperationCompleted, userState)
    End Sub
    
    Private Sub OnTextBlockRetrieveOperationCompleted(ByVal arg As Object)
        If (Not (Me.TextBlockRetrieveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TextBlockRetrieveCompleted(Me, New TextBlockRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOATTSObjectCreate. The request element takes its name from the parameter
    ''' TTSObjectCreateRequest.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOATTSObjectCreate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function TTSObjectCreate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal TTSObjectCreateRequest As TTSObjectCreateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> TTSObjectCreateResult
        ' Blocking call, subject to the inherited Timeout.
        Dim results() As Object = Me.Invoke("TTSObjectCreate", New Object() {TTSObjectCreateRequest})
        Return CType(results(0),TTSObjectCreateResult)
    End Function
    
    Public Overloads Sub TTSObjectCreateAsync(ByVal TTSObjectCreateRequest As TTSObjectCreateRequest)
        Me.TTSObjectCreateAsync(TTSObjectCreateRequest, Nothing)
    End Sub
    
    Public Overloads Sub TTSObjectCreateAsync(ByVal TTSObjectCreateRequest As TTSObjectCreateRequest, ByVal userState As Object)
        If (Me.TTSObjectCreateOperationCompleted Is Nothing) Then
            Me.TTSObjectCreateOperationCompleted = AddressOf Me.OnTTSObjectCreateOperationCompleted
        End If
        Me.InvokeAsync("TTSObjectCreate", New Object() {TTSObjectCreateRequest}, Me.TTSObjectCreateOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion path for TTSObjectCreateAsync.
    ''' </summary>
    Private Sub OnTTSObjectCreateOperationCompleted(ByVal arg As Object)
        If (Not (Me.TTSObjectCreateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TTSObjectCreateCompleted(Me, New TTSObjectCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOATTSObjectPreview.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOATTSObjectPreview", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function TTSObjectPreview(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal TTSObjectPreviewRequest As TTSObjectPreviewRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> TTSObjectPreviewResult
        Dim results() As Object = Me.Invoke("TTSObjectPreview", New Object() {TTSObjectPreviewRequest})
        ' Returns the TTSObjectPreviewResult as deserialized.
        Return CType(results(0),TTSObjectPreviewResult)
    End Function
    
    Public Overloads Sub TTSObjectPreviewAsync(ByVal TTSObjectPreviewRequest As TTSObjectPreviewRequest)
        Me.TTSObjectPreviewAsync(TTSObjectPreviewRequest, Nothing)
    End Sub
    
    Public Overloads Sub TTSObjectPreviewAsync(ByVal TTSObjectPreviewRequest As TTSObjectPreviewRequest, ByVal userState As Object)
        If (Me.TTSObjectPreviewOperationCompleted Is Nothing) Then
            Me.TTSObjectPreviewOperationCompleted = AddressOf Me.OnTTSObjectPreviewOperationCompleted
        End If
        ' Returns at once; the event fires on the captured context when the call ends.
        Me.InvokeAsync("TTSObjectPreview", New Object() {TTSObjectPreviewRequest}, Me.TTSObjectPreviewOperationCompleted, userState)
    End Sub
    
    Private Sub OnTTSObjectPreviewOperationCompleted(ByVal arg As Object)
        If (Not (Me.TTSObjectPreviewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TTSObjectPreviewCompleted(Me, New TTSObjectPreviewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOATTSRetrieve. Here the action and method name differ only by the XOA prefix.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOATTSRetrieve", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue")>  _
    Public Function TTSRetrieve(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal TTSRetrieveRequest As TTSRetrieveRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> TTSRetrieveResult
        Dim results() As Object = Me.Invoke("TTSRetrieve", New Object() {TTSRetrieveRequest})
        ' Returns the one reply slot as TTSRetrieveResult.
        Return CType(results(0),TTSRetrieveResult)
    End Function
    
    Public Overloads Sub TTSRetrieveAsync(ByVal TTSRetrieveRequest As TTSRetrieveRequest)
        Me.TTSRetrieveAsync(TTSRetrieveRequest, Nothing)
    End Sub
    
    Public Overloads Sub TTSRetrieveAsync(ByVal TTSRetrieveRequest As TTSRetrieveRequest, ByVal userState As Object)
        If (Me.TTSRetrieveOperationCompleted Is Nothing) Then
            Me.TTSRetrieveOperationCompleted = AddressOf Me.OnTTSRetrieveOperationCompleted
        End If
        Me.InvokeAsync("TTSRetrieve", New Object() {TTSRetrieveRequest}, Me.TTSRetrieveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raised only when TTSRetrieveCompleted has subscribers.
    ''' </summary>
    Private Sub OnTTSRetrieveOperationCompleted(ByVal arg As Object)
        If (Not (Me.TTSRetrieveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TTSRetrieveCompleted(Me, New TTSRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAProfileUpdate, while the method is named UpdateProfile. The return element name
    ''' ProfileUpdateResult is set explicitly, the same arrangement as ReadProfile.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAProfileUpdate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function UpdateProfile(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal ProfileUpdateRequest As ProfileUpdateRequest) As <System.Xml.Serialization.XmlElementAttribute("ProfileUpdateResult", [Namespace]:="http://premconn.premiereconnect.com/2007/02")> ProfileUpdateResult
        ' The name string is UpdateProfile and the request element is ProfileUpdateRequest, named
        ' after the parameter. Changing either one alters the mapping.
        Dim results() As Object = Me.Invoke("UpdateProfile", New Object() {ProfileUpdateRequest})
        Return CType(results(0),ProfileUpdateResult)
    End Function
    
    Public Overloads Sub UpdateProfileAsync(ByVal ProfileUpdateRequest As ProfileUpdateRequest)
        Me.UpdateProfileAsync(ProfileUpdateRequest, Nothing)
    End Sub
    
    Public Overloads Sub UpdateProfileAsync(ByVal ProfileUpdateRequest As ProfileUpdateRequest, ByVal userState As Object)
        If (Me.UpdateProfileOperationCompleted Is Nothing) Then
            Me.UpdateProfileOperationCompleted = AddressOf Me.OnUpdateProfileOperationCompleted
        End If
        ' Uses the UpdateProfile name so the asynchronous call shares the synchronous method's
        ' metadata.
        Me.InvokeAsync("UpdateProfile", New Object() {ProfileUpdateRequest}, Me.UpdateProfileOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateProfileOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is UpdateProfileCompleted, named after the method rather than the
            ' ProfileUpdate action.
            RaiseEvent UpdateProfileCompleted(Me, New UpdateProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAVoiceScriptCreate.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAVoiceScriptCreate", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function VoiceScriptCreate(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal VoiceScriptCreateRequest As VoiceScriptCreateRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> VoiceScriptCreateResult
        Dim results() As Object = Me.Invoke("VoiceScriptCreate", New Object() {VoiceScriptCreateRequest})
        ' Returns the VoiceScriptCreateResult from the single reply slot.
        Return CType(results(0),VoiceScriptCreateResult)
    End Function
    
    Public Overloads Sub VoiceScriptCreateAsync(ByVal VoiceScriptCreateRequest As VoiceScriptCreateRequest)
        Me.VoiceScriptCreateAsync(VoiceScriptCreateRequest, Nothing)
    End Sub
    
    ''' <summary>
    ''' The cached callback and userState go to InvokeAsync; the result arrives through
    ''' VoiceScriptCreateCompleted.
    ''' </summary>
    Public Overloads Sub VoiceScriptCreateAsync(ByVal VoiceScriptCreateRequest As VoiceScriptCreateRequest, ByVal userState As Object)
        If (Me.VoiceScriptCreateOperationCompleted Is Nothing) Then
            Me.VoiceScriptCreateOperationCompleted = AddressOf Me.OnVoiceScriptCreateOperationCompleted
        End If
        Me.InvokeAsync("VoiceScriptCreate", New Object() {VoiceScriptCreateRequest}, Me.VoiceScriptCreateOperationCompleted, userState)
    End Sub
    
    Private Sub OnVoiceScriptCreateOperationCompleted(ByVal arg As Object)
        If (Not (Me.VoiceScriptCreateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VoiceScriptCreateCompleted(Me, New VoiceScriptCreateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action XOAVoiceScriptRetrieve.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("XOAVoiceScriptRetrieve", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Bare),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("RequestValue"),  _
     System.Web.Services.Protocols.SoapHeaderAttribute("ResponseValue", Direction:=System.Web.Services.Protocols.SoapHeaderDirection.Out)>  _
    Public Function VoiceScriptRetrieve(<System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> ByVal VoiceScriptRetrieveRequest As VoiceScriptRetrieveRequest) As <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://premconn.premiereconnect.com/2007/02")> VoiceScriptRetrieveResult
        Dim results() As Object = Me.Invoke("VoiceScriptRetrieve", New Object() {VoiceScriptRetrieveRequest})
        ' Returns the one reply element as VoiceScriptRetrieveResult.
        Return CType(results(0),VoiceScriptRetrieveResult)
    End Function
    
    Public Overloads Sub VoiceScriptRetrieveAsync(ByVal VoiceScriptRetrieveRequest As VoiceScriptRetrieveRequest)
        Me.VoiceScriptRetrieveAsync(VoiceScriptRetrieveRequest, Nothing)
    End Sub
    
    Public Overloads Sub VoiceScriptRetrieveAsync(ByVal VoiceScriptRetrieveRequest As VoiceScriptRetrieveRequest, ByVal userState As Object)
        If (Me.VoiceScriptRetrieveOperationCompleted Is Nothing) Then
            Me.VoiceScriptRetrieveOperationCompleted = AddressOf Me.OnVoiceScriptRetrieveOperationCompleted
        End If
        Me.InvokeAsync("VoiceScriptRetrieve", New Object() {VoiceScriptRetrieveRequest}, Me.VoiceScriptRetrieveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Final completion handler; it follows the same pattern as every operation above.
    ''' </summary>
    Private Sub OnVoiceScriptRetrieveOperationCompleted(ByVal arg As Object)
        If (Not (Me.VoiceScriptRetrieveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent VoiceScriptRetrieveCompleted(Me, New VoiceScriptRetrieveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows the protected base method to make it public. It abandons the pending Async call
    ''' started with the same userState, and that call's Completed event then reports Cancelled.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
    
    Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
        ' Nothing is rejected here before parsing, since New Uri throws ArgumentNullException on
        ' Nothing.
        If ((url Is Nothing)  _
                    OrElse (url Is String.Empty)) Then
            Return false
        End If
        ' Needs an absolute URI. A relative or malformed string throws UriFormatException here,
        ' and the exception propagates out of the constructor or the Url setter.
        Dim wsUri As System.Uri = New System.Uri(url)
        ' When the URL names no port, Port is the scheme default: 80 for http and 443 for https,
        ' both below 1024.
        If ((wsUri.Port >= 1024)  _
                    AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
            Return true
        End If
        Return false
    End Function
End Class
