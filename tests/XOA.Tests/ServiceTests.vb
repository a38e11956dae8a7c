' Checks sign-in, the reply header, SOAP faults and the event-based Async calls of the XOA client.
' Each test takes its own client from the shared fixture. The async tests attach a Completed
' handler that stores the event args and sets a ManualResetEventSlim, then wait up to ten seconds
' before reading what was stored. The handler must be attached before the Async call is made.
Option Strict Off
Option Explicit On

''' <summary>
''' Sign-in, reply headers, faults and the Async calls of XOA against the stand-in.
''' </summary>
<Collection("StandIn")>
Public Class ServiceTests
    Private ReadOnly standIn As StandInFixture

    Public Sub New(ByVal standIn As StandInFixture)
        Me.standIn = standIn
    End Sub

    <Fact>
    Public Sub AuthenticateWithCredentialsSucceedsAndEchoesTheRequestId()
        Dim client As XOA = standIn.NewClient()
        Dim result As AuthenticateResult = client.Authenticate(New AuthenticateRequest())
        Assert.Equal("0", result.Status.StatusCode)
        ' ResponseValue is filled from the reply header. Its RequestID must echo the "request-1"
        ' that NewClient puts in the request header.
        Assert.Equal("request-1", client.ResponseValue.RequestID)
    End Sub

    <Fact>
    Public Sub AuthenticateWithoutAPasswordGetsAnErrorStatus()
        ' A missing password gives an error status, not an exception, and the message names
        ' Password.
        Dim result As AuthenticateResult = standIn.NewClient(password:=Nothing).Authenticate(New AuthenticateRequest())
        Assert.NotEqual("0", result.Status.StatusCode)
        Assert.Contains("Password", result.Status.StatusMessage)
    End Sub

    <Fact>
    Public Sub AnOperationWithoutCredentialsIsAFaultBlockingAndAsync()
        Dim client As XOA = standIn.NewClient()
        ' Removing the whole Authentication header turns the call into a fault. ThrowsAny also
        ' accepts subclasses of SoapException.
        client.RequestValue.Authentication = Nothing
        Dim fault = Assert.ThrowsAny(Of System.Web.Services.Protocols.SoapException)(Function() client.JobList(New JobListRequest()))
        Assert.Contains("credentials", fault.Message)

        Dim done As New ManualResetEventSlim()
        Dim completed As JobListCompletedEventArgs = Nothing
        ' The async form of the same call does not throw. The fault arrives instead in the
        ' completed args' Error.
        AddHandler client.JobListCompleted, Sub(sender, e)
                                                completed = e
                                                done.Set()
                                            End Sub
        client.JobListAsync(New JobListRequest())
        ' Wait returns False after 10000 ms, so a call that never completes fails the test rather
        ' than hanging it.
        Assert.True(done.Wait(10000))
        Assert.IsAssignableFrom(Of System.Web.Services.Protocols.SoapException)(completed.Error)
    End Sub

    <Fact>
    Public Sub AnAsyncCallBringsItsResultAndUserState()
        Dim client As XOA = standIn.NewClient()
        Dim done As New ManualResetEventSlim()
        Dim completed As AuthenticateCompletedEventArgs = Nothing
        AddHandler client.AuthenticateCompleted, Sub(sender, e)
                                                     completed = e
                                                     done.Set()
                                                 End Sub
        Dim userState As New Object()
        client.AuthenticateAsync(New AuthenticateRequest(), userState)
        Assert.True(done.Wait(10000))
        Assert.Null(completed.Error)
        ' Assert.Same checks that the very object passed in comes back, not just an equal one.
        Assert.Same(userState, completed.UserState)
        Assert.Equal("0", completed.Result.Status.StatusCode)
    End Sub

    <Fact>
    Public Sub CancelAsyncOnAPendingCallCompletesItAsCancelled()
        ' Port 0 lets the system pick a free port. This listener accepts the connection but never
        ' answers, so the call stays pending.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        silent.Start()
        Try
            Dim client As XOA = standIn.NewClient()
            client.Url = "http://localhost:" & CType(silent.LocalEndpoint, Net.IPEndPoint).Port & "/XOA"
            Dim done As New ManualResetEventSlim()
            Dim completed As AuthenticateCompletedEventArgs = Nothing
            AddHandler client.AuthenticateCompleted, Sub(sender, e)
                                                         completed = e
                                                         done.Set()
                                                     End Sub
            Dim userState As New Object()
            client.AuthenticateAsync(New AuthenticateRequest(), userState)
            ' AcceptTcpClient blocks until the client connects, so the request is in flight before
            ' CancelAsync runs.
            Dim accepted = silent.AcceptTcpClient()
            ' The same userState object passed to AuthenticateAsync identifies which pending call
            ' to cancel.
            client.CancelAsync(userState)
            Assert.True(done.Wait(10000))
            Assert.True(completed.Cancelled)
            accepted.Close()
        Finally
            ' Stops the listener even when an assertion fails.
            silent.Stop()
        End Try
    End Sub
End Class
