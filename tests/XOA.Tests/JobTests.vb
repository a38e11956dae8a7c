' Drives XOA's job calls through a client made by the shared StandInFixture and reads the outcome
' back through JobList, JobSummary and JobDeliveryStatus. Message builds a message with one fax
' destination per phone. Submit sends the messages in one request and returns their job ids in
' message order. Listed and States look those jobs up again, and States keeps only the first
' JobState string of each. Each test submits jobs of its own and follows them through cancel,
' pause, resume, review, reschedule, resend, report, parser submission or the service status
' counts.
Option Strict Off
Option Explicit On

''' <summary>
''' Message jobs and service status through XOA against the stand-in.
''' </summary>
<Collection("StandIn")>
Public Class JobTests
    Private ReadOnly client As XOA

    Public Sub New(ByVal standIn As StandInFixture)
        client = standIn.NewClient()
    End Sub

    Private Shared Function Message(ByVal messageId As String, ByVal ParamArray phones As String()) As MessageType
        Dim result As New MessageType()
        result.MessageId = messageId
        result.Destinations = phones.Select(Function(phone) New FaxType() With {.Phone = phone}).ToArray()
        Return result
    End Function

    ''' <summary>
    ''' Checks that SubmitId is echoed and that MessageResult keeps the order of the messages sent,
    ''' so ids(i) belongs to messages(i) in the tests.
    ''' </summary>
    Private Function Submit(ByVal ParamArray messages As MessageType()) As JobIdType()
        Dim request As New JobSubmitRequest()
        request.SubmitId = "submit"
        request.Message = messages
        Dim result As JobSubmitResult = client.JobSubmit(request)
        Assert.Equal("submit", result.SubmitId)
        Assert.Equal(messages.Select(Function(m) m.MessageId), result.MessageResult.Select(Function(r) r.MessageId))
        Return result.MessageResult.Select(Function(r) r.JobId).ToArray()
    End Function

    ''' <summary>
    ''' Called with no ids, it sends an empty array, and JobList then lists every job held, which
    ''' two tests below rely on.
    ''' </summary>
    Private Function Listed(ByVal ParamArray ids As JobIdType()) As JobListItemType()
        Dim request As New JobListRequest()
        request.Items = ids
        Return client.JobList(request).JobListItem
    End Function

    Private Function States(ByVal ParamArray ids As JobIdType()) As String()
        Return Listed(ids).Select(Function(item) item.JobState(0)).ToArray()
    End Function

    <Fact>
    Public Sub SubmittedMessagesShowInListSummaryAndDeliveryStatus()
        Dim scheduled As MessageType = Message("second", "5550103")
        scheduled.JobOptions = New JobOptionsType()
        scheduled.JobOptions.Delivery = New DeliveryType() With {.Schedule = ScheduleType.scheduled, .ScheduleSpecified = True, .StartTime = New Date(2030, 1, 2, 3, 4, 5, DateTimeKind.Utc), .StartTimeSpecified = True}
        Dim ids As JobIdType() = Submit(Message("first", "5550101", "5550102"), scheduled)
        ' Each message of one submit gets its own MRN.
        Assert.NotEqual(ids(0).MRN, ids(1).MRN)

        Dim items As JobListItemType() = Listed(ids)
        Assert.Equal(New String() {"Submitted", "Submitted"}, items.Select(Function(item) item.JobState(0)))
        ' DestinationCount is a string counting the phones: two for "first" and one for the
        ' scheduled message.
        Assert.Equal(New String() {"2", "1"}, items.Select(Function(item) item.DestinationCount))
        ' Only the scheduled message carries a ScheduledTime. Times are compared after
        ' ToUniversalTime, so the check does not depend on the kind of Date the reply holds.
        Assert.False(items(0).ScheduledTimeSpecified)
        Assert.Equal(New Date(2030, 1, 2, 3, 4, 5, DateTimeKind.Utc), items(1).ScheduledTime.ToUniversalTime())
        Assert.Contains(Listed(), Function(item) item.JobId.MRN = ids(1).MRN)

        Dim summary As New JobSummaryRequest()
        summary.JobId = ids
        Assert.Equal(ids.Select(Function(id) id.MRN), client.JobSummary(summary).JobSummaryData.Select(Function(data) data.JobId.MRN))

        Dim delivery As New JobDeliveryStatusRequest()
        delivery.JobId = ids
        Dim statuses As JobDeliveryStatusType() = client.JobDeliveryStatus(delivery).JobDeliveryStatus
        Assert.Equal(New String() {"2", "1"}, statuses.Select(Function(status) status.JobData(0).DestinationCount))
        Assert.Equal("Submitted", statuses(0).JobData(0).JobState(0))
        Dim details As DeliveryDetailType() = statuses(0).JobData(0).DeliveryGroup(0).DeliveryDetail
        ' Each fax destination of the first job has its own detail, in submission order, in the
        ' same Submitted state as the job.
        Assert.Equal(New String() {"fax 5550101 Submitted", "fax 5550102 Submitted"}, details.Select(Function(detail) detail.Destination.type.ToString() & " " & detail.Destination.Value & " " & detail.State.Value.ToString()))
    End Sub

    <Fact>
    Public Sub CancelPauseResumeAndReviewChangeWhatJobListShows()
        ' One job per action: ids(0) is cancelled, ids(1) is paused and then resumed, ids(2) is
        ' paused and then rejected, and ids(3) is accepted without a pause.
        Dim ids As JobIdType() = Submit(Message("a", "1"), Message("b", "2"), Message("c", "3"), Message("d", "4"))
        Dim cancel As New JobCancelRequest()
        cancel.CancelItem = New JobCancelItemType() {New JobCancelItemType() With {.JobId = ids(0)}}
        Assert.Equal("0", client.JobCancel(cancel).JobCancelStatus(0).RecStatus.StatusCode)
        Dim pause As New JobPauseRequest()
        pause.Pause = {New JobPauseRequestPause() With {.JobId = ids(1)}, New JobPauseRequestPause() With {.JobId = ids(2)}}
        client.JobPause(pause)
        Assert.Equal(New String() {"Cancelled", "Held", "Held", "Submitted"}, States(ids))

        Dim [resume] As New JobResumeRequest()
        [resume].Resume = {New JobResumeRequestResume() With {.JobId = ids(1)}}
        client.JobResume([resume])
        Dim review As New JobReviewActionRequest()
        review.JobReviewItem = {New JobReviewItemType() With {.JobId = ids(2), .Action = ReviewActionType.reject}, New JobReviewItemType() With {.JobId = ids(3), .Action = ReviewActionType.accept}}
        Dim reviewed As ReviewRecStatusType() = client.JobReviewAction(review).ReviewRecStatus
        Assert.Equal(New String() {"reject", "accept"}, reviewed.Select(Function(status) status.Action.ToString()))
        ' Resume brings a Held job back to Submitted, reject turns a Held job into Cancelled, and
        ' accept leaves a Submitted job as it was.
        Assert.Equal(New String() {"Cancelled", "Submitted", "Cancelled", "Submitted"}, States(ids))
    End Sub

    <Fact>
    Public Sub RescheduleResendAndReportWorkOnAHeldJob()
        Dim id As JobIdType = Submit(Message("again", "5550199"))(0)
        Dim reschedule As New RescheduleRequest()
        ' Names the job by both MessageId and JobId and sets only a new StartTime, which then
        ' shows as the job's ScheduledTime.
        reschedule.Reschedule = {New RescheduleRequestReschedule() With {.MessageId = "again", .JobId = id, .Delivery = New DeliveryType() With {.StartTime = New Date(2031, 5, 6, 0, 0, 0, DateTimeKind.Utc), .StartTimeSpecified = True}}}
        Dim rescheduled As RescheduleStatusType = client.Reschedule(reschedule).RescheduleStatus(0)
        Assert.Equal("0", rescheduled.RecStatus.StatusCode)
        Assert.Equal(New Date(2031, 5, 6, 0, 0, 0, DateTimeKind.Utc), Listed(id)(0).ScheduledTime.ToUniversalTime())

        Dim resend As New ResendRequest()
        ' Two resends of one job. The first gives no StartTime and so, as checked below, keeps the
        ' rescheduled 2031 time of the job it copies. The second sets its own time.
        resend.Resend = {New ResendRequestResend() With {.JobId = id}, New ResendRequestResend() With {.JobId = id, .StartTime = New Date(2033, 3, 3, 3, 3, 3, DateTimeKind.Utc), .StartTimeSpecified = True}}
        Dim copies As JobIdType() = client.Resend(resend).ResendStatus.Select(Function(status) status.JobId).ToArray()
        Assert.NotEqual(id.MRN, copies(0).MRN)
        Dim resent As JobListItemType() = Listed(copies)
        Assert.Equal("1", resent(0).DestinationCount)
        Assert.Equal(New Date(2031, 5, 6, 0, 0, 0, DateTimeKind.Utc), resent(0).ScheduledTime.ToUniversalTime())
        Assert.Equal(New Date(2033, 3, 3, 3, 3, 3, DateTimeKind.Utc), resent(1).ScheduledTime.ToUniversalTime())

        Dim report As New ReportRequest()
        report.Item = New ReportRequestJobReports() With {.Report = {New JobReportType() With {.ReportJobId = id}}}
        Dim reported As ReportRecStatusType = client.Report(report).ReportRecStatus(0)
        Assert.Equal(id.MRN, reported.JobId.MRN)
        ' The report is a job of its own: its ReportJobId differs from the job reported on and
        ' lists with a "0" status.
        Assert.NotNull(reported.ReportJobId.MRN)
        Assert.NotEqual(id.MRN, reported.ReportJobId.MRN)
        Assert.Equal("0", Listed(reported.ReportJobId)(0).RecStatus.StatusCode)
    End Sub

    <Fact>
    Public Sub SubmitToParserMakesAJob()
        Dim request As New SubmitToParserRequest()
        request.MessageId = "parsed"
        ' Plain text with a "To:" line is sent as the document. The reply echoes MessageId and
        ' names a job that starts as Submitted.
        request.DocumentData = New DocDataType() With {.Value = "To: 5550100"}
        Dim result As SubmitToParserResult = client.SubmitToParser(request)
        Assert.Equal("parsed", result.MessageId)
        Assert.Equal("Submitted", States(result.JobId)(0))
    End Sub

    <Fact>
    Public Sub ServiceStatusCountsTheJobsHeldByState()
        Submit(Message("counted", "1"))
        Dim request As New ServiceStatusRequest()
        request.Notes = "hello"
        Dim status As ServiceStatusResponse = client.ServiceStatus(request)
        Assert.Equal("hello", status.Notes)
        Assert.Equal("running", status.BrokerStatus.BrokerStateString)
        Dim all As JobListItemType() = Listed()
        Dim submitted = status.BrokerStatus.QueueList.Single(Function(queue) queue.Name = "Submitted")
        Assert.Equal(all.Count(Function(item) item.JobState(0) = "Submitted").ToString(), submitted.MessageCount)
    End Sub

    <Fact>
    Public Sub AnUnknownJobIdGetsAnErrorAndTheOtherItemsAreServed()
        Dim id As JobIdType = Submit(Message("known", "1"))(0)
        Dim cancel As New JobCancelRequest()
        ' An unknown MRN comes first, to show that its failure neither stops nor shifts the status
        ' of the known job after it. Statuses come back one per item, in request order.
        cancel.CancelItem = {New JobCancelItemType() With {.JobId = New JobIdType() With {.MRN = "999999"}}, New JobCancelItemType() With {.JobId = id}}
        Dim statuses As JobCancelStatusType() = client.JobCancel(cancel).JobCancelStatus
        Assert.NotEqual("0", statuses(0).RecStatus.StatusCode)
        Assert.Equal("0", statuses(1).RecStatus.StatusCode)
        Assert.Equal("Cancelled", States(id)(0))
    End Sub
End Class
