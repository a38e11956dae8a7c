' Exercises storing, retrieving, listing, deleting and previewing text blocks, TTS objects, voice
' scripts and cover sheets through an XOA client. Helpers build ids from a kind and a name, wrap
' text as a DocumentType, and create cover sheets and TTS objects with fixed content. Listed
' returns object names after checking NumberOfObjects against the returned entries. Each test
' works in its own ObjectStore ("kinds", "previews", "errors"), so objects from other tests on the
' shared server stay out of the listings it matches exactly.
Option Strict Off
Option Explicit On

''' <summary>
''' Text blocks, TTS objects, voice scripts and cover sheets through XOA against the stand-in.
''' </summary>
<Collection("StandIn")>
Public Class StoredObjectTests
    Private ReadOnly client As XOA

    Public Sub New(ByVal standIn As StandInFixture)
        client = standIn.NewClient()
    End Sub

    Private Shared Function Id(ByVal kind As String, ByVal name As String) As StoredObjectIdType
        Return New StoredObjectIdType() With {.ObjKind = kind, .ObjName = name}
    End Function

    Private Shared Function TextDocument(ByVal text As String, Optional ByVal docType As String = "TXT") As DocumentType
        ' ItemElementName tells the serializer which choice element Item is written as. Here that
        ' is DocData.
        Return New DocumentType() With {.DocType = docType, .Item = New DocDataType() With {.Value = text}, .ItemElementName = ItemChoiceType1.DocData}
    End Function

    Private Function CreateCoverSheet(ByVal store As String, ByVal name As String) As MMCoverSheetCreateResult
        ' The main document holds [Name] and [Topic] placeholders matching MappingField. Previews
        ' fill them from a CSV row.
        Return client.MMCoverSheetCreate(New MMCoverSheetCreateRequest() With {.ObjectStore = store, .MMCoverSheetId = Id("MMCoverSheet", name), .DisplayName = "Cover", .MainDocument = TextDocument("Dear [Name], re [Topic]"), .MappingField = {"Name", "Topic"}})
    End Function

    Private Function CreateTTS(ByVal store As String, ByVal name As String, ByVal text As String) As TTSObjectCreateResult
        Return client.TTSObjectCreate(New TTSObjectCreateRequest() With {.ObjectStore = store, .TTSObjectId = Id("TTSObject", name), .TTSObjectContent = New TTSObjectContentType() With {.TTSText = text}})
    End Function

    Private Function Listed(ByVal request As StoredObjectListRequest) As String()
        Dim result As StoredObjectListResult = client.StoredObjectList(request)
        ' NumberOfObjects is a Long, hence the CLng. A Nothing StoredObjectInfo counts as zero
        ' entries and gives an empty name array.
        Assert.Equal(CLng(If(result.StoredObjectInfo, New StoredObjectInfoType() {}).Length), result.NumberOfObjects)
        Return If(result.StoredObjectInfo, New StoredObjectInfoType() {}).Select(Function(info) info.StoredObjectId.ObjName).ToArray()
    End Function

    <Fact>
    Public Sub ObjectsOfEachKindAreStoredRetrievedListedAndDeleted()
        Dim textBlock As New TextBlockCreateRequest() With {.ObjectStore = "kinds", .TextBlockId = Id("TextBlock", "greeting"), .TextBlockData = TextDocument("Hi"), .ContentMIMEType = "text/plain"}
        ' The AdditionalInfo given at creation comes back as ExtendedInfo on retrieval, checked by
        ' name and value further down.
        textBlock.AdditionalInfo = {New SegmentType() With {.name = "Author", .Property = {New SegmentTypeProperty() With {.name = "Name", .Value = "Ann"}}}}
        Assert.Equal("0", client.TextBlockCreate(textBlock).Status.StatusCode)
        Assert.Equal("0", CreateTTS("kinds", "welcome", "Welcome").Status.StatusCode)
        ' MaxDigits and BranchingCondition are only serialized because their Specified flags are
        ' True.
        Dim script As New TransactionInfoType() With {.MaxDigits = 1, .MaxDigitsSpecified = True, .BranchingCondition = BranchingConditionType.equals, .BranchingConditionSpecified = True, .BranchingValue = "1"}
        Assert.Equal("0", client.VoiceScriptCreate(New VoiceScriptCreateRequest() With {.ObjectStore = "kinds", .VoiceScriptId = Id("VoiceScript", "menu"), .TransactionInfo = script}).Status.StatusCode)
        Assert.Equal("0", CreateCoverSheet("kinds", "cover").Status.StatusCode)

        Dim text As TextBlockRetrieveResult = client.TextBlockRetrieve(New TextBlockRetrieveRequest() With {.ObjectStore = "kinds", .TextBlockId = Id("TextBlock", "greeting")})
        Assert.Equal("Hi", CType(text.TextBlockData.Item, DocDataType).Value)
        Assert.Equal("text/plain", text.ContentMIMEType)
        Assert.Equal("Ann", text.ExtendedInfo(0).Property(0).Value)
        Assert.Equal("Welcome", client.TTSRetrieve(New TTSRetrieveRequest() With {.ObjectStore = "kinds", .StoredObjectId = Id("TTSObject", "welcome")}).TTSObjectContent.TTSText)
        Dim voice As New VoiceScriptRetrieveRequest() With {.ObjectStore = "kinds", .VoiceScriptId = Id("VoiceScript", "menu")}
        Assert.Equal(BranchingConditionType.equals, CType(client.VoiceScriptRetrieve(voice).Item, TransactionInfoType).BranchingCondition)
        ' With DescriptionOnly the result's Item is a description made of segments with named
        ' properties, not a TransactionInfoType. Option Strict Off lets the next line assign it
        ' without a cast.
        voice.RetrievalContentType = VoiceScriptRetrievalType.DescriptionOnly
        Dim description As VoiceScriptRetrieveResultDescription = client.VoiceScriptRetrieve(voice).Item
        Assert.Contains(description.Segment(0).Property, Function(p) p.name = "BranchingValue" AndAlso p.Value = "1")
        Dim cover As MMCoverSheetRetrieveResult = client.MMCoverSheetRetrieve(New MMCoverSheetRetrieveRequest() With {.ObjectStore = "kinds", .MMCoverSheetId = Id("MMCoverSheet", "cover")})
        Assert.Equal("Cover", cover.DisplayName)
        Assert.Equal(New String() {"Name", "Topic"}, cover.MappingField)

        ' The listing is expected in creation order, across all four kinds.
        Assert.Equal(New String() {"greeting", "welcome", "menu", "cover"}, Listed(New StoredObjectListRequest() With {.ObjectStore = "kinds"}))
        ' A kind filter, an id filter and MaxListSize each narrow the listing. With a maximum of
        ' 2, the first two created objects are kept.
        Assert.Equal(New String() {"welcome"}, Listed(New StoredObjectListRequest() With {.ObjectStore = "kinds", .Item = New FilterByObjectKindType() With {.ObjKind = "TTSObject"}}))
        Assert.Equal(New String() {"menu"}, Listed(New StoredObjectListRequest() With {.ObjectStore = "kinds", .Item = Id("VoiceScript", "menu")}))
        Assert.Equal(New String() {"greeting", "welcome"}, Listed(New StoredObjectListRequest() With {.ObjectStore = "kinds", .MaxListSize = 2, .MaxListSizeSpecified = True}))
        Assert.Equal("0", client.StoredObjectDelete(New StoredObjectDeleteRequest() With {.ObjectStore = "kinds", .StoredObjectId = Id("TextBlock", "greeting")}).Status.StatusCode)
        ' The delete removes only the text block and leaves the order of the rest unchanged.
        Assert.Equal(New String() {"welcome", "menu", "cover"}, Listed(New StoredObjectListRequest() With {.ObjectStore = "kinds"}))
    End Sub

    ''' <summary>
    ''' Decodes the base64 preview, checks that the first four bytes read "RIFF", and returns the
    ''' 32-bit integer at byte 40. The tests compare that integer with text length times
    ''' bytesPerCharacter.
    ''' </summary>
    Private Function WavLength(ByVal preview As TTSObjectPreviewRequest) As Integer
        Dim wav As Byte() = Convert.FromBase64String(client.TTSObjectPreview(preview).PreviewWav.Value)
        Assert.Equal("RIFF", Text.Encoding.ASCII.GetString(wav, 0, 4))
        Return BitConverter.ToInt32(wav, 40)
    End Function

    <Fact>
    Public Sub PreviewsFollowTheTextAndTheCsvDocument()
        ' Multiplication runs before the integer division \. For instance, 50 ms per character
        ' would give 8000 * 2 * 50 \ 1000 = 800 bytes.
        Dim bytesPerCharacter As Integer = 8000 * 2 * ServiceState.PreviewMillisecondsPerCharacter \ 1000
        ' Insert number "1" replaces "[1]", so the spoken text is 9 characters long and the
        ' expected value is 9 × bytesPerCharacter.
        Dim inline As New TTSObjectPreviewRequest() With {.Item = New TTSObjectContentType() With {.TTSText = "Hello [1]"}, .Insert = {New InsertListInsert() With {.number = "1", .Value = "Ann"}}}
        Assert.Equal("Hello Ann".Length * bytesPerCharacter, WavLength(inline))
        CreateTTS("previews", "welcome", "Welcome")
        Dim stored As New TTSObjectPreviewRequest() With {.Item = New TTSPreviewObjectType() With {.ObjectStore = "previews", .TTSObjectId = Id("TTSObject", "welcome")}}
        ' A stored object is previewed from its own text, 7 characters here.
        Assert.Equal("Welcome".Length * bytesPerCharacter, WavLength(stored))

        ' The quoted second field of the first data row contains a comma and must stay one field.
        ' Only that first row appears in the expected previews.
        Dim csv As DocumentType = TextDocument("Name,Topic" & vbLf & "Ann,""Fax, mail""" & vbLf & "Bob,x", "CSV")
        Dim content As New MMCoverSheetPreviewRequest() With {.CsvDocument = csv, .Item = New MMPreviewContentType() With {.MainDocument = TextDocument("Hello [Name] [Topic]"), .MappingField = {"Name"}}}
        Dim fromContent As MMCoverSheetPreviewResult = client.MMCoverSheetPreview(content)
        ' MappingField lists only Name, so [Topic] stays as literal text, and the preview type
        ' comes back as "TXT".
        Assert.Equal("Hello Ann [Topic]", fromContent.PreviewDoc.Value)
        Assert.Equal("TXT", fromContent.PreviewDocType)
        CreateCoverSheet("previews", "cover")
        Dim byObject As New MMCoverSheetPreviewRequest() With {.CsvDocument = csv, .Item = New MMPreviewObjectType() With {.ObjectStore = "previews", .MMCoverSheetId = Id("MMCoverSheet", "cover")}}
        ' The stored cover sheet maps both fields, so the quoted topic is filled in without its
        ' quotes.
        Assert.Equal("Dear Ann, re Fax, mail", client.MMCoverSheetPreview(byObject).PreviewDoc.Value)
    End Sub

    <Fact>
    Public Sub AnIdNotHeldOrHeldAlreadyGetsAnErrorStatus()
        Dim missing As StoredObjectIdType = Id("TTSObject", "missing")
        ' The id is never created in "errors", so retrieving, deleting and previewing it must each
        ' give an error status.
        Assert.NotEqual("0", client.TTSRetrieve(New TTSRetrieveRequest() With {.ObjectStore = "errors", .StoredObjectId = missing}).Status.StatusCode)
        Assert.NotEqual("0", client.TextBlockRetrieve(New TextBlockRetrieveRequest() With {.ObjectStore = "errors", .TextBlockId = missing}).Status.StatusCode)
        Assert.NotEqual("0", client.StoredObjectDelete(New StoredObjectDeleteRequest() With {.ObjectStore = "errors", .StoredObjectId = missing}).Status.StatusCode)
        Assert.NotEqual("0", client.TTSObjectPreview(New TTSObjectPreviewRequest() With {.Item = New TTSPreviewObjectType() With {.ObjectStore = "errors", .TTSObjectId = missing}}).Status.StatusCode)
        Assert.Equal("0", CreateTTS("errors", "twice", "a").Status.StatusCode)
        ' A second create under an id already held fails even though its text differs.
        Assert.NotEqual("0", CreateTTS("errors", "twice", "b").Status.StatusCode)
    End Sub
End Class
