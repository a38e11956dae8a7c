' Keeps every stored object in one dictionary keyed by ObjectStore, the id's ObjKind and its
' ObjName joined with bars, so the same name under another kind or store is a separate entry. Each
' create method passes its request, or one part of it, to StoreObject as Content. The matching
' retrieve casts that Content back to the same type, so the two must stay paired. The recorded
' Kind is the id's ObjKind when one is given, else the kind named by the create method, and the
' list filter compares against it. Previews take text from the request or from a stored object,
' replace bracketed inserts or CSV fields, and answer with silence or with plain text.
Option Strict Off
Option Explicit On

''' <summary>
''' The stand-in's stored objects (text blocks, TTS objects, voice scripts and cover sheets),
''' kept in memory by ObjectStore and id, and their previews. It is no speech engine: a TTS
''' preview is silence whose length follows the text.
''' </summary>
Partial Public Class ServiceState

    Private Class StoredObject
        Public Store As String
        Public Id As StoredObjectIdType
        Public Kind As String
        Public DisplayName As String
        Public Revised As Date
        Public Content As Object
    End Class

    Private ReadOnly storedObjects As New Dictionary(Of String, StoredObject)

    ''' <summary>
    ''' Milliseconds of a TTS preview per character of the text spoken.
    ''' </summary>
    Public Const PreviewMillisecondsPerCharacter As Integer = 80

    Private Shared Function ObjectKey(ByVal store As String, ByVal id As StoredObjectIdType) As String
        If id Is Nothing Then Return Nothing
        Return store & "|" & id.ObjKind & "|" & id.ObjName
    End Function

    Private Function FindObject(ByVal store As String, ByVal id As StoredObjectIdType) As StoredObject
        Dim found As StoredObject = Nothing
        Dim key As String = ObjectKey(store, id)
        If key IsNot Nothing Then storedObjects.TryGetValue(key, found)
        Return found
    End Function

    Private Shared Function NoObject(ByVal id As StoredObjectIdType) As StatusType
        Return Failure("The stand-in holds no stored object " & If(id Is Nothing, "(none named)", id.ObjName) & ".")
    End Function

    ''' <summary>
    ''' Keeps content under its ObjectStore and id; an error Status when the id is held already
    ''' and replaceExisting is False.
    ''' </summary>
    Private Function StoreObject(ByVal store As String, ByVal id As StoredObjectIdType, ByVal replaceExisting As Boolean, ByVal kind As String, ByVal displayName As String, ByVal content As Object) As StatusType
        If id Is Nothing Then Return Failure("No id was given for the " & kind & ".")
        If FindObject(store, id) IsNot Nothing AndAlso Not replaceExisting Then Return Failure("The stored object " & id.ObjName & " exists already.")
        Dim stored As New StoredObject()
        stored.Store = store
        stored.Id = id
        stored.Kind = If(id.ObjKind, kind)
        stored.DisplayName = displayName
        stored.Revised = Date.Now
        stored.Content = content
        storedObjects(ObjectKey(store, id)) = stored
        Return Nothing
    End Function

    Private Function TextBlockCreate(ByVal request As TextBlockCreateRequest) As TextBlockCreateResult
        Dim reply As New TextBlockCreateResult()
        reply.ObjectStore = request.ObjectStore
        reply.TextBlockId = request.TextBlockId
        reply.Status = StoreObject(request.ObjectStore, request.TextBlockId, request.ReplaceExisting, "TextBlock", Nothing, request)
        Return reply
    End Function

    Private Function TTSObjectCreate(ByVal request As TTSObjectCreateRequest) As TTSObjectCreateResult
        Dim reply As New TTSObjectCreateResult()
        reply.ObjectStore = request.ObjectStore
        reply.TTSObjectId = request.TTSObjectId
        reply.Status = StoreObject(request.ObjectStore, request.TTSObjectId, request.ReplaceExisting, "TTSObject", Nothing, request.TTSObjectContent)
        Return reply
    End Function

    Private Function VoiceScriptCreate(ByVal request As VoiceScriptCreateRequest) As VoiceScriptCreateResult
        Dim reply As New VoiceScriptCreateResult()
        reply.ObjectStore = request.ObjectStore
        reply.VoiceScriptId = request.VoiceScriptId
        reply.Status = StoreObject(request.ObjectStore, request.VoiceScriptId, request.ReplaceExisting, "VoiceScript", Nothing, request.TransactionInfo)
        Return reply
    End Function

    Private Function MMCoverSheetCreate(ByVal request As MMCoverSheetCreateRequest) As MMCoverSheetCreateResult
        Dim reply As New MMCoverSheetCreateResult()
        reply.ObjectStore = request.ObjectStore
        reply.MMCoverSheetId = request.MMCoverSheetId
        reply.Status = StoreObject(request.ObjectStore, request.MMCoverSheetId, request.ReplaceExisting, "MMCoverSheet", request.DisplayName, request)
        Return reply
    End Function

    Private Function TextBlockRetrieve(ByVal request As TextBlockRetrieveRequest) As TextBlockRetrieveResult
        Dim reply As New TextBlockRetrieveResult()
        reply.ObjectStore = request.ObjectStore
        reply.TextBlockId = request.TextBlockId
        Dim stored As StoredObject = FindObject(request.ObjectStore, request.TextBlockId)
        If stored Is Nothing Then
            reply.Status = NoObject(request.TextBlockId)
        Else
            Dim created As TextBlockCreateRequest = stored.Content
            reply.TextBlockData = created.TextBlockData
            reply.ContentMIMEType = created.ContentMIMEType
            reply.ExtendedInfo = created.AdditionalInfo
        End If
        Return reply
    End Function

    Private Function TTSRetrieve(ByVal request As TTSRetrieveRequest) As TTSRetrieveResult
        Dim reply As New TTSRetrieveResult()
        reply.ObjectStore = request.ObjectStore
        reply.StoredObjectId = request.StoredObjectId
        Dim stored As StoredObject = FindObject(request.ObjectStore, request.StoredObjectId)
        If stored Is Nothing Then
            reply.Status = NoObject(request.StoredObjectId)
        Else
            reply.TTSObjectContent = stored.Content
        End If
        Return reply
    End Function

    ''' <summary>
    ''' The TransactionInfo stored, or, when RetrievalContentType asks for DescriptionOnly, a
    ''' Description with a Segment that names its parts.
    ''' </summary>
    Private Function VoiceScriptRetrieve(ByVal request As VoiceScriptRetrieveRequest) As VoiceScriptRetrieveResult
        Dim reply As New VoiceScriptRetrieveResult()
        reply.ObjectStore = request.ObjectStore
        reply.VoiceScriptId = request.VoiceScriptId
        Dim stored As StoredObject = FindObject(request.ObjectStore, request.VoiceScriptId)
        If stored Is Nothing Then
            reply.Status = NoObject(request.VoiceScriptId)
        ElseIf request.RetrievalContentType = VoiceScriptRetrievalType.DescriptionOnly Then
            Dim script As TransactionInfoType = stored.Content
            Dim segment As New SegmentType()
            segment.name = "TransactionInfo"
            segment.Property = {
                New SegmentTypeProperty() With {.name = "MaxDigits", .Value = If(script.MaxDigitsSpecified, script.MaxDigits.ToString(), Nothing)},
                New SegmentTypeProperty() With {.name = "BranchingCondition", .Value = If(script.BranchingConditionSpecified, script.BranchingCondition.ToString(), Nothing)},
                New SegmentTypeProperty() With {.name = "BranchingValue", .Value = script.BranchingValue}}
            reply.Item = New VoiceScriptRetrieveResultDescription() With {.Segment = {segment}}
        Else
            reply.Item = stored.Content
        End If
        Return reply
    End Function

    Private Function MMCoverSheetRetrieve(ByVal request As MMCoverSheetRetrieveRequest) As MMCoverSheetRetrieveResult
        Dim reply As New MMCoverSheetRetrieveResult()
        reply.ObjectStore = request.ObjectStore
        reply.MMCoverSheetId = request.MMCoverSheetId
        Dim stored As StoredObject = FindObject(request.ObjectStore, request.MMCoverSheetId)
        If stored Is Nothing Then
            reply.Status = NoObject(request.MMCoverSheetId)
        Else
            Dim created As MMCoverSheetCreateRequest = stored.Content
            reply.DisplayName = created.DisplayName
            reply.MainDocument = created.MainDocument
            reply.MappingField = created.MappingField
        End If
        Return reply
    End Function

    ''' <summary>
    ''' The objects of the ObjectStore, narrowed by the StoredObjectId or FilterByObjectKind
    ''' sent, at most MaxListSize of them.
    ''' </summary>
    Private Function StoredObjectList(ByVal request As StoredObjectListRequest) As StoredObjectListResult
        Dim found As IEnumerable(Of StoredObject) = storedObjects.Values.Where(Function(stored) stored.Store = request.ObjectStore)
        If TypeOf request.Item Is StoredObjectIdType Then
            Dim key As String = ObjectKey(request.ObjectStore, request.Item)
            found = found.Where(Function(stored) ObjectKey(stored.Store, stored.Id) = key)
        ElseIf TypeOf request.Item Is FilterByObjectKindType Then
            Dim kind As String = request.Item.ObjKind
            found = found.Where(Function(stored) stored.Kind = kind)
        End If
        If request.MaxListSizeSpecified Then found = found.Take(CInt(Math.Min(request.MaxListSize, Integer.MaxValue)))
        Dim reply As New StoredObjectListResult()
        reply.ObjectStore = request.ObjectStore
        reply.StoredObjectInfo = found.Select(
            Function(stored)
                Dim info As New StoredObjectInfoType()
                info.StoredObjectId = stored.Id
                info.ObjectDisplayName = stored.DisplayName
                info.RevisionDate = stored.Revised
                info.RevisionDateSpecified = True
                Return info
            End Function).ToArray()
        reply.NumberOfObjects = reply.StoredObjectInfo.Length
        reply.NumberOfObjectsSpecified = True
        Return reply
    End Function

    Private Function StoredObjectDelete(ByVal request As StoredObjectDeleteRequest) As StoredObjectDeleteResult
        Dim reply As New StoredObjectDeleteResult()
        reply.ObjectStore = request.ObjectStore
        reply.StoredObjectId = request.StoredObjectId
        If FindObject(request.ObjectStore, request.StoredObjectId) Is Nothing Then
            reply.Status = NoObject(request.StoredObjectId)
        Else
            storedObjects.Remove(ObjectKey(request.ObjectStore, request.StoredObjectId))
        End If
        Return reply
    End Function

    ''' <summary>
    ''' A WAV file of silence, PreviewMillisecondsPerCharacter long for each character of the text
    ''' to be spoken, after each [N] of it is replaced by the text of Insert number N.
    ''' </summary>
    Private Function TTSObjectPreview(ByVal request As TTSObjectPreviewRequest) As TTSObjectPreviewResult
        Dim reply As New TTSObjectPreviewResult()
        Dim content As TTSObjectContentType = TryCast(request.Item, TTSObjectContentType)
        If TypeOf request.Item Is TTSPreviewObjectType Then
            Dim stored As StoredObject = FindObject(request.Item.ObjectStore, request.Item.TTSObjectId)
            If stored Is Nothing Then
                reply.Status = NoObject(request.Item.TTSObjectId)
                Return reply
            End If
            content = stored.Content
        End If
        Dim spoken As String = If(content Is Nothing, Nothing, content.TTSText)
        For Each insert As InsertListInsert In If(request.Insert, New InsertListInsert() {})
            spoken = If(spoken, "").Replace("[" & insert.number & "]", insert.Value)
        Next
        reply.PreviewWav = Base64Data(SilentWav(If(spoken, "").Length * PreviewMillisecondsPerCharacter))
        Return reply
    End Function

    ''' <summary>
    ''' A PCM WAV file, 8000 samples a second of 16 bits, mono, holding milliseconds of silence.
    ''' </summary>
    Private Shared Function SilentWav(ByVal milliseconds As Integer) As Byte()
        Const SampleRate As Integer = 8000
        Dim dataLength As Integer = (SampleRate * milliseconds \ 1000) * 2
        Dim output As New MemoryStream()
        Dim writer As New BinaryWriter(output)
        writer.Write(Text.Encoding.ASCII.GetBytes("RIFF"))
        writer.Write(36 + dataLength)
        writer.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
        writer.Write(16)
        writer.Write(CShort(1))
        writer.Write(CShort(1))
        writer.Write(SampleRate)
        writer.Write(SampleRate * 2)
        writer.Write(CShort(2))
        writer.Write(CShort(16))
        writer.Write(Text.Encoding.ASCII.GetBytes("data"))
        writer.Write(dataLength)
        writer.Write(New Byte(dataLength - 1) {})
        writer.Flush()
        Return output.ToArray()
    End Function

    ''' <summary>
    ''' The cover sheet's main document with each [field] of its mapping fields replaced by that
    ''' field's value in the first data row of CsvDocument, whose first row names the fields.
    ''' </summary>
    Private Function MMCoverSheetPreview(ByVal request As MMCoverSheetPreviewRequest) As MMCoverSheetPreviewResult
        Dim reply As New MMCoverSheetPreviewResult()
        Dim main As DocumentType = Nothing
        Dim fields As String() = Nothing
        If TypeOf request.Item Is MMPreviewContentType Then
            main = request.Item.MainDocument
            fields = request.Item.MappingField
        ElseIf TypeOf request.Item Is MMPreviewObjectType Then
            Dim stored As StoredObject = FindObject(request.Item.ObjectStore, request.Item.MMCoverSheetId)
            If stored Is Nothing Then
                reply.Status = NoObject(request.Item.MMCoverSheetId)
                Return reply
            End If
            main = stored.Content.MainDocument
            fields = stored.Content.MappingField
        End If
        Dim merged As String = DocumentText(main)
        Dim rows As List(Of String()) = CsvRows(DocumentText(request.CsvDocument))
        If rows.Count > 1 Then
            For Each field As String In If(fields, New String() {})
                Dim column As Integer = Array.IndexOf(rows(0), field)
                If column >= 0 AndAlso column < rows(1).Length Then merged = merged.Replace("[" & field & "]", rows(1)(column))
            Next
        End If
        reply.PreviewDoc = New DocDataType() With {.format = DocEncodingFormat.text, .formatSpecified = True, .Value = merged}
        reply.PreviewDocType = If(request.PreviewDocType, If(main Is Nothing, Nothing, main.DocType))
        Return reply
    End Function

    Private Shared Function DocumentText(ByVal document As DocumentType) As String
        If document Is Nothing Then Return ""
        Return Text.Encoding.UTF8.GetString(Decode(TryCast(document.Item, DocDataType)))
    End Function

    ''' <summary>
    ''' The rows of CSV text: fields split at commas, a quoted field keeping its commas, line
    ''' breaks and doubled quotes.
    ''' </summary>
    Private Shared Function CsvRows(ByVal csv As String) As List(Of String())
        Dim rows As New List(Of String())
        Dim row As New List(Of String)
        Dim field As New Text.StringBuilder()
        Dim quoted As Boolean = False
        Dim i As Integer = 0
        While i < csv.Length
            Dim c As Char = csv(i)
            If quoted Then
                If c = """"c AndAlso i + 1 < csv.Length AndAlso csv(i + 1) = """"c Then
                    field.Append(c)
                    i += 1
                ElseIf c = """"c Then
                    quoted = False
                Else
                    field.Append(c)
                End If
            ElseIf c = """"c Then
                quoted = True
            ElseIf c = ","c Then
                row.Add(field.ToString())
                field.Clear()
            ElseIf c = ControlChars.Lf Then
                row.Add(field.ToString().TrimEnd(ControlChars.Cr))
                field.Clear()
                rows.Add(row.ToArray())
                row.Clear()
            Else
                field.Append(c)
            End If
            i += 1
        End While
        If field.Length > 0 OrElse row.Count > 0 Then
            row.Add(field.ToString())
            rows.Add(row.ToArray())
        End If
        Return rows
    End Function
End Class
