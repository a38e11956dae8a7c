' Fills in the client's RequestValue, including the sign-in details, before any call is made. It
' then makes three calls in order: Authenticate, JobSubmit and JobList. The submit sends one text
' document inline to two fax numbers, and each reply is printed to the console.
Option Strict Off
Option Explicit On

''' <summary>
''' Signs in to the service of the URL setting, submits a fax to two numbers, lists the jobs
''' and prints what came back.
''' </summary>
Module Program
    Sub Main()
        Dim client As New XOA()
        client.RequestValue = New Request()
        client.RequestValue.RequestID = "example-1"
        client.RequestValue.Authentication = New Authentication()
        client.RequestValue.Authentication.XDDSAuth = New XDDSAuthType()
        client.RequestValue.Authentication.XDDSAuth.RequesterID = "example"
        client.RequestValue.Authentication.XDDSAuth.Password = "example"

        Dim signIn As AuthenticateResult = client.Authenticate(New AuthenticateRequest())
        Console.WriteLine("Authenticate: " & signIn.Status.StatusCode & " " & signIn.Status.StatusMessage)

        Dim text As New DocDataType()
        ' The format attribute is written only when formatSpecified is True, so both lines are
        ' needed to mark Value as text.
        text.format = DocEncodingFormat.text
        text.formatSpecified = True
        text.Value = "Hello from the example."
        Dim document As New DocumentType()
        document.DocType = "TXT"
        document.Item = text
        ' ItemElementName must agree with the type placed in Item. The serializer takes the
        ' element name from it, and DocData is the name that fits a DocDataType.
        document.ItemElementName = ItemChoiceType1.DocData

        Dim message As New MessageType()
        message.MessageId = "fax-1"
        ' This is one message with two destinations. The single document in DocumentSet goes with
        ' the submit as a whole, not with this message alone.
        message.Destinations = New DeliveryItemType() {Fax("5550101"), Fax("5550102")}
        Dim submit As New JobSubmitRequest()
        submit.SubmitId = "submit-1"
        submit.DocumentSet = New DocumentType() {document}
        submit.Message = New MessageType() {message}
        For Each result As MessageResultType In client.JobSubmit(submit).MessageResult
            Console.WriteLine("Submitted " & result.MessageId & " as job " & result.JobId.MRN & ": " & result.Status.StatusMessage)
        Next

        For Each item As JobListItemType In client.JobList(New JobListRequest()).JobListItem
            ' JobState is a string array, so String.Join puts all of its entries on one printed
            ' line.
            Console.WriteLine("Job " & item.JobId.MRN & ": " & String.Join(",", item.JobState) & ", " & item.DestinationCount & " destinations")
        Next
    End Sub

    Private Function Fax(ByVal phone As String) As FaxType
        Dim destination As New FaxType()
        destination.Phone = phone
        Return destination
    End Function
End Module
