' Reads each posted body as a SOAP envelope. It picks the operation by the local name of the body
' element, from a table built by reflection over the SoapDocument methods of XOA. It checks
' credentials for every operation except Authenticate, then passes the deserialized request to
' ServiceState.Dispatch. The result is written inside an envelope whose Response header echoes the
' request's RequestID, SenderKey and ReceiverKey. Any exception becomes a soap:Client fault with
' HTTP status 500.
Option Strict Off
Option Explicit On

''' <summary>
''' A stand-in for the messaging service that XOA calls, so that the client library can run end
''' to end on this machine. It is not the service: it delivers nothing, keeps what it is sent in
''' memory for the run, and listens on localhost only. It answers the SOAP 1.1 document/literal
''' messages of XOA, reading the Request header and the body into the library's own classes and
''' writing the operation's result class with a Response header.
''' </summary>
Public Class StandInServer
    Implements IDisposable

    Private Const Ns As String = "http://premconn.premiereconnect.com/2007/02"

    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    ''' <summary>
    ''' The operations of XOA, by the element name of their request body.
    ''' </summary>
    Private Shared ReadOnly operations As Dictionary(Of String, Operation) = FindOperations()

    Private Shared ReadOnly serializers As New Dictionary(Of String, XmlSerializer)

    Private ReadOnly listener As New HttpListener()

    Private ReadOnly state As New ServiceState()

    Public ReadOnly Property Url As String

    Public Sub New(ByVal port As Integer)
        Url = "http://localhost:" & port & "/XOA"
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()
        Dim listening As New Thread(AddressOf Listen)
        listening.IsBackground = True
        listening.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
        state.DeleteStore()
    End Sub

    Private Sub Listen()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            ThreadPool.QueueUserWorkItem(Sub() Answer(context))
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim reply As Byte()
        Try
            reply = Process(context.Request.InputStream)
            context.Response.StatusCode = 200
        Catch ex As Exception
            Dim message As String = If(TypeOf ex Is StandInFault, ex.Message, "The stand-in can't read the message: " & ex.Message)
            reply = Envelope(Nothing, Sub(writer)
                                          writer.WriteStartElement("soap", "Fault", SoapNs)
                                          writer.WriteElementString("faultcode", "soap:Client")
                                          writer.WriteElementString("faultstring", message)
                                          writer.WriteEndElement()
                                      End Sub)
            context.Response.StatusCode = 500
        End Try
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = reply.Length
        context.Response.OutputStream.Write(reply, 0, reply.Length)
        context.Response.Close()
    End Sub

    Private Function Process(ByVal input As Stream) As Byte()
        Dim doc As New XmlDocument()
        doc.Load(input)
        Dim names As New XmlNamespaceManager(doc.NameTable)
        names.AddNamespace("soap", SoapNs)
        names.AddNamespace("x", Ns)
        Dim body As XmlElement = doc.SelectSingleNode("/soap:Envelope/soap:Body/*", names)
        If body Is Nothing Then Throw New StandInFault("The message has no SOAP body.")
        Dim operation As Operation = Nothing
        If Not operations.TryGetValue(body.LocalName, operation) OrElse body.NamespaceURI <> Ns Then
            Throw New StandInFault("The stand-in serves no operation for " & body.Name & ".")
        End If
        Dim header As Request = Nothing
        Dim headerElement As XmlElement = doc.SelectSingleNode("/soap:Envelope/soap:Header/x:Request", names)
        Dim request As Object
        Try
            If headerElement IsNot Nothing Then header = Read(GetType(Request), headerElement)
            request = Read(operation.RequestType, body)
        Catch ex As InvalidOperationException
            Throw New StandInFault("The stand-in can't read the " & operation.Name & " message: " & If(ex.InnerException, ex).Message)
        End Try
        Dim missing As String = If(operation.Name = "Authenticate", Nothing, MissingCredentials(header))
        If missing IsNot Nothing Then Throw New StandInFault(operation.Name & " was sent without credentials: " & missing)
        Dim result As Object = state.Dispatch(operation.Name, request, header)
        Stamp(result, request)
        Dim reply As New Response()
        If header IsNot Nothing Then
            reply.RequestID = header.RequestID
            reply.SenderKey = header.SenderKey
            reply.ReceiverKey = header.ReceiverKey
        End If
        Return Envelope(reply, Sub(writer) Serializer(operation.ResultType, operation.ResultElement).Serialize(writer, result))
    End Function

    ''' <summary>
    ''' What the Request header lacks of its credentials, or Nothing when it carries
    ''' Authentication/XDDSAuth with a RequesterID and a Password.
    ''' </summary>
    Public Shared Function MissingCredentials(ByVal header As Request) As String
        If header Is Nothing OrElse header.Authentication Is Nothing OrElse header.Authentication.XDDSAuth Is Nothing Then
            Return "the Request header has no Authentication/XDDSAuth."
        End If
        If String.IsNullOrEmpty(header.Authentication.XDDSAuth.RequesterID) Then Return "XDDSAuth has no RequesterID."
        If String.IsNullOrEmpty(header.Authentication.XDDSAuth.Password) Then Return "XDDSAuth has no Password."
        Return Nothing
    End Function

    ''' <summary>
    ''' Every result says success unless its operation set a Status, and echoes the request's
    ''' SubmitId.
    ''' </summary>
    Private Shared Sub Stamp(ByVal result As Object, ByVal request As Object)
        Dim status = result.GetType().GetProperty("Status")
        If status IsNot Nothing AndAlso status.GetValue(result) Is Nothing Then status.SetValue(result, ServiceState.Success())
        Dim resultId = result.GetType().GetProperty("SubmitId", Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        Dim requestId = request.GetType().GetProperty("SubmitId")
        If resultId IsNot Nothing AndAlso requestId IsNot Nothing Then resultId.SetValue(result, requestId.GetValue(request))
    End Sub

    Private Shared Function Read(ByVal type As Type, ByVal element As XmlElement) As Object
        Return Serializer(type, element.LocalName).Deserialize(New XmlNodeReader(element))
    End Function

    Private Shared Function Serializer(ByVal type As Type, ByVal element As String) As XmlSerializer
        SyncLock serializers
            Dim found As XmlSerializer = Nothing
            If Not serializers.TryGetValue(element, found) Then
                Dim root As New XmlRootAttribute(element)
                root.Namespace = Ns
                found = New XmlSerializer(type, root)
                serializers.Add(element, found)
            End If
            Return found
        End SyncLock
    End Function

    Private Shared Function Envelope(ByVal header As Response, ByVal writeBody As Action(Of XmlWriter)) As Byte()
        Dim output As New MemoryStream()
        Using writer As XmlWriter = XmlWriter.Create(output, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            writer.WriteStartElement("soap", "Envelope", SoapNs)
            If header IsNot Nothing Then
                writer.WriteStartElement("soap", "Header", SoapNs)
                Serializer(GetType(Response), "Response").Serialize(writer, header)
                writer.WriteEndElement()
            End If
            writer.WriteStartElement("soap", "Body", SoapNs)
            writeBody(writer)
            writer.WriteEndElement()
            writer.WriteEndElement()
        End Using
        Return output.ToArray()
    End Function

    Private Shared Function FindOperations() As Dictionary(Of String, Operation)
        Dim found As New Dictionary(Of String, Operation)
        For Each method In GetType(XOA).GetMethods()
            If method.GetCustomAttributes(GetType(System.Web.Services.Protocols.SoapDocumentMethodAttribute), False).Length = 0 Then Continue For
            Dim operation As New Operation()
            operation.Name = method.Name
            operation.RequestType = method.GetParameters()(0).ParameterType
            operation.ResultType = method.ReturnType
            operation.ResultElement = method.Name & "Result"
            For Each named As XmlElementAttribute In method.ReturnTypeCustomAttributes.GetCustomAttributes(GetType(XmlElementAttribute), False)
                If Not String.IsNullOrEmpty(named.ElementName) Then operation.ResultElement = named.ElementName
            Next
            found.Add(method.GetParameters()(0).Name, operation)
        Next
        Return found
    End Function

    Private Class Operation
        Public Name As String
        Public RequestType As Type
        Public ResultType As Type
        Public ResultElement As String
    End Class
End Class

''' <summary>
''' Answered as a SOAP fault whose faultstring is the message.
''' </summary>
Public Class StandInFault
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class
