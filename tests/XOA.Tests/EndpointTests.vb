' Checks that a new XOA points at a localhost URL on a port of 1024 or above with default
' credentials on. Moving to a remote URL clears that default unless the caller set it. A URL that
' is not absolute throws UriFormatException and leaves Url as it was.
Option Strict Off
Option Explicit On

''' <summary>
''' The endpoint rule of XOA's constructor and its Url and UseDefaultCredentials setters.
''' </summary>
Public Class EndpointTests

    <Fact>
    Public Sub NewClientTakesTheLocalSettingAndDefaultCredentials()
        Dim client As New XOA()
        Dim endpoint As New Uri(client.Url)
        Assert.Equal("localhost", endpoint.Host)
        Assert.True(endpoint.Port >= 1024)
        Assert.True(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub MovingToARemoteUrlTurnsTheLocalDefaultOff()
        Dim client As New XOA()
        client.Url = "http://messaging.example/XOA"
        Assert.Equal("http://messaging.example/XOA", client.Url)
        Assert.False(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub CredentialsSetByTheCallerSurviveAMoveToARemoteUrl()
        Dim client As New XOA()
        ' Setting the property, even to the True it already holds, is what lets it survive the Url
        ' change on the next line.
        client.UseDefaultCredentials = True
        client.Url = "http://messaging.example/XOA"
        Assert.True(client.UseDefaultCredentials)
    End Sub

    <Fact>
    Public Sub AUrlThatIsNotAnAbsoluteUriThrowsAndIsNotStored()
        Dim client As New XOA()
        Dim before As String = client.Url
        Assert.Throws(Of UriFormatException)(Sub() client.Url = "not a uri")
        Assert.Equal(before, client.Url)
    End Sub
End Class
