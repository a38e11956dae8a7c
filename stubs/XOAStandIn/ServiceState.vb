' Dispatch runs each operation under a lock on the single ServiceState. The server answers
' requests on pool threads, so this lock keeps the shared in-memory stores from being changed by
' two operations at once. Statuses built here use code 0 for success and 1 for failure, and both
' carry the current time as their submission and completion time.
Option Strict Off
Option Explicit On

''' <summary>
''' What the stand-in keeps for the run, and each operation's part. Dispatch is the one place
''' that routes an operation to its part.
''' </summary>
Partial Public Class ServiceState

    Public Function Dispatch(ByVal operation As String, ByVal request As Object, ByVal header As Request) As Object
        SyncLock Me
            Select Case operation
                Case "Authenticate" : Return Authenticate(header)
                Case "JobSubmit" : Return JobSubmit(request)
                Case "SubmitToParser" : Return SubmitToParser(request)
                Case "JobList" : Return JobList(request)
                Case "JobSummary" : Return JobSummary(request)
                Case "JobDeliveryStatus" : Return JobDeliveryStatus(request)
                Case "JobCancel" : Return JobCancel(request)
                Case "JobPause" : Return JobPause(request)
                Case "JobResume" : Return JobResume(request)
                Case "JobReviewAction" : Return JobReviewAction(request)
                Case "Reschedule" : Return Reschedule(request)
                Case "Resend" : Return Resend(request)
                Case "Report" : Return Report(request)
                Case "ServiceStatus" : Return ServiceStatus(request)
                Case "ListCreate" : Return ListCreate(request)
                Case "ListLists" : Return ListLists(request)
                Case "ListRename" : Return ListRename(request)
                Case "ListRetrieve" : Return ListRetrieve(request)
                Case "ListRetrieveTyped" : Return ListRetrieveTyped(request)
                Case "ListRetrieveTable" : Return ListRetrieveTable(request)
                Case "ListDelete" : Return ListDelete(request)
                Case "AddressBlockAdd" : Return AddressBlockAdd(request)
                Case "AddressBlockRetrieve" : Return AddressBlockRetrieve(request)
                Case "AddressBlockDelete" : Return AddressBlockDelete(request)
                Case "CFSCreateDir" : Return CFSCreateDir(request)
                Case "CFSUpload" : Return CFSUpload(request)
                Case "CFSList" : Return CFSList(request)
                Case "CFSDownload" : Return CFSDownload(request)
                Case "CFSRename" : Return CFSRename(request)
                Case "CFSDelete" : Return CFSDelete(request)
                Case "UpdateProfile" : Return UpdateProfile(request)
                Case "ReadProfile" : Return ReadProfile(request)
                Case "TextBlockCreate" : Return TextBlockCreate(request)
                Case "TTSObjectCreate" : Return TTSObjectCreate(request)
                Case "VoiceScriptCreate" : Return VoiceScriptCreate(request)
                Case "MMCoverSheetCreate" : Return MMCoverSheetCreate(request)
                Case "TextBlockRetrieve" : Return TextBlockRetrieve(request)
                Case "TTSRetrieve" : Return TTSRetrieve(request)
                Case "VoiceScriptRetrieve" : Return VoiceScriptRetrieve(request)
                Case "MMCoverSheetRetrieve" : Return MMCoverSheetRetrieve(request)
                Case "StoredObjectList" : Return StoredObjectList(request)
                Case "StoredObjectDelete" : Return StoredObjectDelete(request)
                Case "TTSObjectPreview" : Return TTSObjectPreview(request)
                Case "MMCoverSheetPreview" : Return MMCoverSheetPreview(request)
                Case Else
                    Throw New StandInFault("The stand-in does not serve " & operation & ".")
            End Select
        End SyncLock
    End Function

    Public Shared Function Success() As StatusType
        Return NewStatus("0", "OK")
    End Function

    Public Shared Function Failure(ByVal message As String) As StatusType
        Return NewStatus("1", message)
    End Function

    Private Shared Function NewStatus(ByVal code As String, ByVal message As String) As StatusType
        Dim status As New StatusType()
        status.StatusCode = code
        status.StatusMessage = message
        status.SubmissionTime = Date.Now
        status.CompletionTime = Date.Now
        Return status
    End Function

    ''' <summary>
    ''' A sign-in stand-in, not a user store: any RequesterID and Password that are both given
    ''' pass.
    ''' </summary>
    Private Function Authenticate(ByVal header As Request) As AuthenticateResult
        Dim result As New AuthenticateResult()
        Dim missing As String = StandInServer.MissingCredentials(header)
        If missing IsNot Nothing Then result.Status = Failure("Not authenticated: " & missing)
        Return result
    End Function
End Class
