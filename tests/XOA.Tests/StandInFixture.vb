' Starts one StandInServer on a loopback port and hands out XOA clients pointed at it. Through
' StandInCollection, xUnit creates it once for every class marked Collection("StandIn") and
' disposes it, stopping the server, after them.
Option Strict Off
Option Explicit On

''' <summary>
''' Starts the stand-in of stubs/ on a free localhost port for the tests of one run, and makes
''' clients pointed at it.
''' </summary>
Public Class StandInFixture
    Implements IDisposable

    Public ReadOnly Server As StandInServer

    Public Sub New()
        ' Binding to port 0 lets the system choose a free port. The probe is stopped so that the
        ' server can bind that port.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Server = New StandInServer(port)
    End Sub

    ''' <summary>
    ''' A test can pass password:=Nothing to build a client whose sign-in must fail.
    ''' </summary>
    Public Function NewClient(Optional ByVal requesterId As String = "tester", Optional ByVal password As String = "secret") As XOA
        Dim client As New XOA()
        client.Url = Server.Url
        client.RequestValue = New Request()
        ' ServiceTests expects this fixed RequestID to be echoed in the reply header.
        client.RequestValue.RequestID = "request-1"
        client.RequestValue.Authentication = New Authentication()
        client.RequestValue.Authentication.XDDSAuth = New XDDSAuthType()
        client.RequestValue.Authentication.XDDSAuth.RequesterID = requesterId
        client.RequestValue.Authentication.XDDSAuth.Password = password
        Return client
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Server.Dispose()
    End Sub
End Class

<CollectionDefinition("StandIn")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandInFixture)
End Class
