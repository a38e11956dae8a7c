' Holds jobs in a dictionary keyed by MRN string. Job states move only among Submitted, Held and
' Cancelled. Submit, parser submit, resend and report all add jobs through NewJob, while the other
' operations look jobs up with FindJob and change or read them.
Option Strict Off
Option Explicit On

''' <summary>
''' The stand-in's message jobs: each submitted message becomes a job kept in memory, numbered
''' by the stand-in. Nothing is delivered; the operations only read and change what is kept.
''' </summary>
Partial Public Class ServiceState

    Private Class Job
        Public Id As JobIdType
        Public State As String
        Public MessageId As String
        Public Destinations As DeliveryItemType()
        Public Documents As DocumentType()
        Public Delivery As DeliveryType
        Public Entered As Date
    End Class

    Private ReadOnly jobs As New Dictionary(Of String, Job)

    Private lastJobNumber As Integer

    Private Function NewJobId() As JobIdType
        ' Numbers restart at 1 for each ServiceState and rise by one per job, so the first job
        ' submitted gets MRN 1 and the next gets MRN 2.
        lastJobNumber += 1
        Dim id As New JobIdType()
        id.MRN = lastJobNumber.ToString()
        Return id
    End Function

    Private Function NewJob(ByVal messageId As String, ByVal destinations As DeliveryItemType(), ByVal documents As DocumentType(), ByVal delivery As DeliveryType) As Job
        Dim job As New Job()
        job.Id = NewJobId()
        job.State = "Submitted"
        job.MessageId = messageId
        job.Destinations = destinations
        job.Documents = documents
        job.Delivery = delivery
        job.Entered = Date.Now
        jobs.Add(job.Id.MRN, job)
        Return job
    End Function

    ''' <summary>
    ''' The job that id names, by its MRN, or Nothing when the stand-in holds none.
    ''' </summary>
    Private Function FindJob(ByVal id As JobIdType) As Job
        Dim found As Job = Nothing
        If id IsNot Nothing AndAlso id.MRN IsNot Nothing Then jobs.TryGetValue(id.MRN, found)
        Return found
    End Function

    Private Shared Function RecOk() As RecStatusType
        Return NewRecStatus("0", "OK")
    End Function

    Private Shared Function RecError(ByVal message As String) As RecStatusType
        Return NewRecStatus("1", message)
    End Function

    Private Shared Function NewRecStatus(ByVal code As String, ByVal message As String) As RecStatusType
        Dim status As New RecStatusType()
        status.StatusCode = code
        status.StatusMessage = message
        Return status
    End Function

    Private Shared Function NotHeld(ByVal id As JobIdType) As RecStatusType
        Return RecError("The stand-in holds no job " & If(id Is Nothing, "(none named)", id.MRN & id.XDN) & ".")
    End Function

    ''' <summary>
    ''' Moves the job that id names to state, or says that no such job is held.
    ''' </summary>
    Private Function MoveJob(ByVal id As JobIdType, ByVal state As String) As RecStatusType
        Dim job As Job = FindJob(id)
        If job Is Nothing Then Return NotHeld(id)
        job.State = state
        Return RecOk()
    End Function

    Private Function JobSubmit(ByVal request As JobSubmitRequest) As JobSubmitResult
        Dim results As New List(Of MessageResultType)
        For Each message As MessageType In If(request.Message, New MessageType() {})
            Dim delivery As DeliveryType = If(message.JobOptions Is Nothing, Nothing, message.JobOptions.Delivery)
            Dim result As New MessageResultType()
            result.MessageId = message.MessageId
            result.JobId = NewJob(message.MessageId, message.Destinations, request.DocumentSet, delivery).Id
            result.Status = Success()
            results.Add(result)
        Next
        Dim reply As New JobSubmitResult()
        reply.MessageResult = results.ToArray()
        Return reply
    End Function

    Private Function SubmitToParser(ByVal request As SubmitToParserRequest) As SubmitToParserResult
        Dim document As New DocumentType()
        document.Filename = request.Filename
        document.Item = request.DocumentData
        document.ItemElementName = ItemChoiceType1.DocData
        Dim reply As New SubmitToParserResult()
        reply.MessageId = request.MessageId
        reply.JobId = NewJob(request.MessageId, Nothing, New DocumentType() {document}, Nothing).Id
        Return reply
    End Function

    Private Function JobList(ByVal request As JobListRequest) As JobListResult
        Dim named As New List(Of JobIdType)
        For Each item As Object In If(request.Items, New Object() {})
            If TypeOf item Is JobIdType Then named.Add(item)
        Next
        ' Only the JobIdType entries of Items are used, and every other kind of item is ignored.
        ' When none is named, every held job is listed.
        If named.Count = 0 Then named.AddRange(jobs.Values.Select(Function(job) job.Id))
        Dim items As New List(Of JobListItemType)
        For Each id As JobIdType In named
            Dim item As New JobListItemType()
            item.JobId = id
            Dim job As Job = FindJob(id)
            If job Is Nothing Then
                item.RecStatus = NotHeld(id)
            Else
                item.RecStatus = RecOk()
                item.JobState = New String() {job.State}
                item.DestinationCount = DestinationCount(job)
                If job.Delivery IsNot Nothing AndAlso job.Delivery.StartTimeSpecified Then
                    item.ScheduledTime = job.Delivery.StartTime
                    item.ScheduledTimeSpecified = True
                End If
            End If
            items.Add(item)
        Next
        Dim reply As New JobListResult()
        reply.JobListItem = items.ToArray()
        Return reply
    End Function

    Private Shared Function DestinationCount(ByVal job As Job) As String
        Return If(job.Destinations Is Nothing, 0, job.Destinations.Length).ToString()
    End Function

    Private Function JobSummary(ByVal request As JobSummaryRequest) As JobSummaryResult
        Dim items As New List(Of JobSummaryDataType)
        For Each id As JobIdType In If(request.JobId, New JobIdType() {})
            Dim item As New JobSummaryDataType()
            item.JobId = id
            Dim job As Job = FindJob(id)
            If job Is Nothing Then
                item.Status = Failure(NotHeld(id).StatusMessage)
            Else
                item.Status = Success()
                item.JobState = New JobSummaryDataTypeJobState() {New JobSummaryDataTypeJobState()}
                item.JobState(0).state = job.State
                item.DestinationCount = DestinationCount(job)
            End If
            items.Add(item)
        Next
        Dim reply As New JobSummaryResult()
        reply.JobSummaryData = items.ToArray()
        Return reply
    End Function

    Private Function JobDeliveryStatus(ByVal request As JobDeliveryStatusRequest) As JobDeliveryStatusResult
        Dim items As New List(Of JobDeliveryStatusType)
        For Each id As JobIdType In If(request.JobId, New JobIdType() {})
            Dim item As New JobDeliveryStatusType()
            item.JobId = id
            Dim job As Job = FindJob(id)
            If job Is Nothing Then
                item.RecStatus = NotHeld(id)
            Else
                item.RecStatus = RecOk()
                Dim data As New JobDataType()
                data.JobId = job.Id
                data.EntryTime = job.Entered
                data.JobState = New String() {job.State}
                data.DestinationCount = DestinationCount(job)
                Dim group As New DeliveryGroupType()
                group.DeliveryGroupId = 1
                group.DeliveryDetail = If(job.Destinations, New DeliveryItemType() {}).Select(Function(destination) Detail(destination, job.State)).ToArray()
                data.DeliveryGroup = New DeliveryGroupType() {group}
                item.JobData = New JobDataType() {data}
            End If
            items.Add(item)
        Next
        Dim reply As New JobDeliveryStatusResult()
        reply.JobDeliveryStatus = items.ToArray()
        Return reply
    End Function

    ''' <summary>
    ''' A destination's delivery detail: its address and type, and the state of its job.
    ''' </summary>
    Private Shared Function Detail(ByVal destination As DeliveryItemType, ByVal state As String) As DeliveryDetailType
        Dim address As DeliveryItemGenericType = Generic(destination)
        Dim result As New DeliveryDetailType()
        result.Destination = New DestinationType() With {.type = address.type, .typeSpecified = True, .Value = address.Address}
        result.State = New StateType() With {.Value = [Enum].Parse(GetType(StateStringType), state)}
        Return result
    End Function

    Private Function JobCancel(ByVal request As JobCancelRequest) As JobCancelResult
        Dim items As New List(Of JobCancelStatusType)
        For Each asked As JobCancelItemType In If(request.CancelItem, New JobCancelItemType() {})
            Dim item As New JobCancelStatusType()
            item.JobId = asked.JobId
            item.RecStatus = MoveJob(asked.JobId, "Cancelled")
            items.Add(item)
        Next
        Dim reply As New JobCancelResult()
        reply.JobCancelStatus = items.ToArray()
        Return reply
    End Function

    Private Function JobPause(ByVal request As JobPauseRequest) As JobPauseResult
        Dim reply As New JobPauseResult()
        reply.PauseStatus = If(request.Pause, New JobPauseRequestPause() {}).Select(Function(asked) PauseResumeStatus(asked.JobId, "Held")).ToArray()
        Return reply
    End Function

    Private Function JobResume(ByVal request As JobResumeRequest) As JobResumeResult
        Dim reply As New JobResumeResult()
        reply.ResumeStatus = If(request.Resume, New JobResumeRequestResume() {}).Select(Function(asked) PauseResumeStatus(asked.JobId, "Submitted")).ToArray()
        Return reply
    End Function

    Private Function PauseResumeStatus(ByVal id As JobIdType, ByVal state As String) As JobPauseResumeStatusType
        Dim item As New JobPauseResumeStatusType()
        item.JobId = id
        item.RecStatus = MoveJob(id, state)
        Return item
    End Function

    Private Function JobReviewAction(ByVal request As JobReviewActionRequest) As JobReviewActionResult
        Dim items As New List(Of ReviewRecStatusType)
        For Each asked As JobReviewItemType In If(request.JobReviewItem, New JobReviewItemType() {})
            Dim item As New ReviewRecStatusType()
            item.JobId = asked.JobId
            item.Action = asked.Action
            item.ActionSpecified = True
            item.RecStatus = MoveJob(asked.JobId, If(asked.Action = ReviewActionType.accept, "Submitted", "Cancelled"))
            items.Add(item)
        Next
        Dim reply As New JobReviewActionResult()
        reply.ReviewRecStatus = items.ToArray()
        Return reply
    End Function

    Private Function Reschedule(ByVal request As RescheduleRequest) As RescheduleResult
        Dim items As New List(Of RescheduleStatusType)
        For Each asked As RescheduleRequestReschedule In If(request.Reschedule, New RescheduleRequestReschedule() {})
            Dim item As New RescheduleStatusType()
            item.MessageId = asked.MessageId
            item.JobId = asked.JobId
            Dim job As Job = FindJob(asked.JobId)
            If job Is Nothing Then
                item.RecStatus = NotHeld(asked.JobId)
            Else
                job.Delivery = asked.Delivery
                item.RecStatus = RecOk()
            End If
            items.Add(item)
        Next
        Dim reply As New RescheduleResult()
        reply.RescheduleStatus = items.ToArray()
        Return reply
    End Function

    Private Function Resend(ByVal request As ResendRequest) As ResendResult
        Dim items As New List(Of ResendStatusType)
        For Each asked As ResendRequestResend In If(request.Resend, New ResendRequestResend() {})
            Dim item As New ResendStatusType()
            item.MessageId = asked.MessageId
            Dim original As Job = FindJob(asked.JobId)
            If original Is Nothing Then
                item.JobId = asked.JobId
                item.RecStatus = NotHeld(asked.JobId)
            Else
                item.JobId = NewJob(If(asked.MessageId, original.MessageId), original.Destinations, original.Documents, ResendDelivery(asked, original.Delivery)).Id
                item.RecStatus = RecOk()
            End If
            items.Add(item)
        Next
        Dim reply As New ResendResult()
        reply.ResendStatus = items.ToArray()
        Return reply
    End Function

    ''' <summary>
    ''' The original job's delivery timing, with the Schedule and StartTime that the entry sends.
    ''' </summary>
    Private Shared Function ResendDelivery(ByVal asked As ResendRequestResend, ByVal original As DeliveryType) As DeliveryType
        Dim delivery As DeliveryType = If(original, New DeliveryType())
        Return New DeliveryType() With {
            .Schedule = If(asked.ScheduleSpecified, asked.Schedule, delivery.Schedule),
            .ScheduleSpecified = asked.ScheduleSpecified OrElse delivery.ScheduleSpecified,
            .StartTime = If(asked.StartTimeSpecified, asked.StartTime, delivery.StartTime),
            .StartTimeSpecified = asked.StartTimeSpecified OrElse delivery.StartTimeSpecified,
            .StopTime = delivery.StopTime,
            .StopTimeSpecified = delivery.StopTimeSpecified}
    End Function

    Private Function Report(ByVal request As ReportRequest) As ReportResult
        Dim items As New List(Of ReportRecStatusType)
        Dim asked As ReportRequestJobReports = TryCast(request.Item, ReportRequestJobReports)
        For Each jobReport As JobReportType In If(asked Is Nothing OrElse asked.Report Is Nothing, New JobReportType() {}, asked.Report)
            Dim item As New ReportRecStatusType()
            item.JobId = jobReport.ReportJobId
            If FindJob(jobReport.ReportJobId) Is Nothing Then
                item.RecStatus = NotHeld(jobReport.ReportJobId)
            Else
                ' No report content is produced here. A known job only yields a new, empty job
                ' whose id is returned as the report's id.
                item.ReportJobId = NewJob(Nothing, Nothing, Nothing, Nothing).Id
                item.RecStatus = RecOk()
            End If
            items.Add(item)
        Next
        Dim reply As New ReportResult()
        reply.ReportRecStatus = items.ToArray()
        Return reply
    End Function

    Private Function ServiceStatus(ByVal request As ServiceStatusRequest) As ServiceStatusResponse
        Dim broker As New ServiceStatusResponseBrokerStatus()
        broker.BrokerName = "XOA stand-in"
        ' Broker name and state are fixed values. The queues are the held jobs grouped by state,
        ' so two Submitted jobs and one Held job give two queues with counts "2" and "1".
        broker.BrokerState = "1"
        broker.BrokerStateString = "running"
        broker.QueueList = jobs.Values.GroupBy(Function(job) job.State).Select(
            Function(held)
                Dim queue As New ServiceStatusResponseBrokerStatusQueueInfo()
                queue.Name = held.Key
                queue.MessageCount = held.Count().ToString()
                Return queue
            End Function).ToArray()
        Dim reply As New ServiceStatusResponse()
        reply.Notes = request.Notes
        reply.BrokerStatus = broker
        Return reply
    End Function
End Class
