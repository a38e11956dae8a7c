Option Strict Off
Option Explicit On

''' <summary>
''' Starts the stand-in for the messaging service on localhost: on the port of its first
''' argument, or else on the port of the library's service URL setting. It runs until stopped.
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        Dim port As Integer
        If args.Length > 0 Then
            port = Integer.Parse(args(0))
        Else
            port = New Uri(New XOA().Url).Port
        End If
        Dim server As New StandInServer(port)
        Console.WriteLine("Stand-in for the messaging service listening at " & server.Url)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module
