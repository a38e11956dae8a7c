' Keeps distribution lists and blocked addresses in two dictionaries that last only for the run.
' Lists are keyed by the Value of their ListId, and blocks by BlockKey. The list and address-block
' operations are answered from these dictionaries. Every retrieval turns stored items into
' DeliveryItemGenericType through Generic, and the table form writes them as CSV rows of address
' type and address. A missing list or a duplicate or absent block comes back as a Failure status
' or a RecError on the result, not as a fault. Results left without a Status are marked as success
' later by the server's Stamp.
Option Strict Off
Option Explicit On

''' <summary>
''' The stand-in's distribution lists and address blocks, kept in memory for the run.
''' </summary>
Partial Public Class ServiceState

    Private Class StoredList
        Public Id As ListIdType
        Public Items As DeliveryItemType()
        Public Created As Date
        Public Modified As Date
    End Class

    Private ReadOnly lists As New Dictionary(Of String, StoredList)

    Private Function FindList(ByVal id As ListIdType) As StoredList
        Dim found As StoredList = Nothing
        If id IsNot Nothing AndAlso id.Value IsNot Nothing Then lists.TryGetValue(id.Value, found)
        Return found
    End Function

    Private Shared Function NoList(ByVal id As ListIdType) As StatusType
        Return Failure("The stand-in holds no list " & If(id Is Nothing, "(none named)", id.Value) & ".")
    End Function

    Private Function ListCreate(ByVal request As ListCreateRequest) As ListCreateResult
        Dim reply As New ListCreateResult()
        reply.ListId = request.ListId
        Dim held As StoredList = FindList(request.ListId)
        If request.ListId Is Nothing OrElse String.IsNullOrEmpty(request.ListId.Value) Then
            reply.Status = Failure("The request names no ListId.")
        ElseIf held IsNot Nothing AndAlso request.CreateOption = CreateOptionType.CreateOnly Then
            reply.Status = Failure("The list " & request.ListId.Value & " exists already.")
        ElseIf held Is Nothing AndAlso request.CreateOption = CreateOptionType.ReplaceOnly Then
            reply.Status = NoList(request.ListId)
        Else
            Dim list As New StoredList()
            list.Id = request.ListId
            list.Items = If(request.ListContents, New DeliveryItemType() {})
            list.Created = If(held Is Nothing, Date.Now, held.Created)
            list.Modified = Date.Now
            lists(request.ListId.Value) = list
        End If
        Return reply
    End Function

    Private Function ListLists(ByVal request As ListListsRequest) As ListListsResult
        Dim found As IEnumerable(Of StoredList) = lists.Values
        If request.ListStoreSpecified Then found = found.Where(Function(list) list.Id.liststore = request.ListStore)
        If request.OwnershipSpecified Then found = found.Where(Function(list) list.Id.ownership = request.Ownership)
        Dim reply As New ListListsResult()
        reply.ListInfo = found.Select(
            Function(list)
                Dim info As New ListInfoType()
                info.ListId = list.Id
                info.ListModified = list.Modified
                info.ListModifiedSpecified = True
                Return info
            End Function).ToArray()
        Return reply
    End Function

    Private Function ListRename(ByVal request As ListRenameRequest) As ListRenameResult
        Dim reply As New ListRenameResult()
        reply.OldListId = request.OldListId
        reply.NewListId = request.NewListId
        Dim list As StoredList = FindList(request.OldListId)
        If list Is Nothing Then
            reply.Status = NoList(request.OldListId)
        Else
            lists.Remove(request.OldListId.Value)
            list.Id = request.NewListId
            list.Modified = Date.Now
            lists(request.NewListId.Value) = list
        End If
        Return reply
    End Function

    Private Function ListDelete(ByVal request As ListDeleteRequest) As ListDeleteResult
        Dim reply As New ListDeleteResult()
        reply.ListId = request.ListId
        If FindList(request.ListId) Is Nothing Then
            reply.Status = NoList(request.ListId)
        Else
            lists.Remove(request.ListId.Value)
        End If
        Return reply
    End Function

    Private Function ListRetrieveTyped(ByVal request As ListRetrieveTypedRequest) As ListRetrieveTypedResult
        Dim reply As New ListRetrieveTypedResult()
        reply.ListId = request.ListId
        Dim list As StoredList = FindList(request.ListId)
        If list Is Nothing Then
            reply.Status = NoList(request.ListId)
        Else
            reply.TypedListContents = list.Items
            reply.History = New ListRetrieveTypedResultHistory() With {.Created = list.Created, .CreatedSpecified = True}
        End If
        Return reply
    End Function

    Private Function ListRetrieve(ByVal request As ListRetrieveRequest) As ListRetrieveResult
        Dim reply As New ListRetrieveResult()
        reply.ListId = request.ListId
        Dim list As StoredList = FindList(request.ListId)
        If list Is Nothing Then
            reply.Status = NoList(request.ListId)
        Else
            reply.ListContents = list.Items.Select(AddressOf Generic).ToArray()
            reply.History = New ListRetrieveResultHistory() With {.Created = list.Created, .CreatedSpecified = True}
        End If
        Return reply
    End Function

    ''' <summary>
    ''' A table of the list: a CSV row per item, its address type and its address.
    ''' </summary>
    Private Function ListRetrieveTable(ByVal request As ListRetrieveTableRequest) As ListRetrieveTableResult
        Dim reply As New ListRetrieveTableResult()
        reply.ListId = request.ListId
        Dim list As StoredList = FindList(request.ListId)
        If list Is Nothing Then
            reply.Status = NoList(request.ListId)
        Else
            Dim csv As New Text.StringBuilder()
            For Each item As DeliveryItemGenericType In list.Items.Select(AddressOf Generic)
                csv.Append(CsvField(item.type.ToString())).Append(",").Append(CsvField(item.Address)).Append(vbLf)
            Next
            Dim document As New DocumentType()
            document.DocType = "CSV"
            document.Item = New DocDataType() With {.format = DocEncodingFormat.text, .formatSpecified = True, .Value = csv.ToString()}
            document.ItemElementName = ItemChoiceType1.DocData
            reply.Table = New TableType()
            reply.Table.FieldMapping = {New FieldMappingTypeMap() With {.FieldName = "AddressType"}, New FieldMappingTypeMap() With {.FieldName = "Address"}}
            reply.Table.Item = document
            reply.History = New ListRetrieveTableResultHistory() With {.Created = list.Created, .CreatedSpecified = True}
        End If
        Return reply
    End Function

    Private Shared Function CsvField(ByVal value As String) As String
        If value Is Nothing Then Return ""
        If value.IndexOfAny(New Char() {","c, """"c, ControlChars.Cr, ControlChars.Lf}) < 0 Then Return value
        Return """" & value.Replace("""", """""") & """"
    End Function

    ''' <summary>
    ''' A destination item as a generic one: the address that it carries and its address type.
    ''' </summary>
    Private Shared Function Generic(ByVal item As Object) As DeliveryItemGenericType
        Dim result As New DeliveryItemGenericType()
        Select Case True
            Case TypeOf item Is DeliveryItemGenericType : Return item
            Case TypeOf item Is FaxType : result.Address = item.Phone : result.type = AddressType.fax
            Case TypeOf item Is VoiceType : result.Address = item.Phone : result.type = AddressType.voice
            Case TypeOf item Is SmsType : result.Address = item.Phone : result.type = AddressType.sms
            Case TypeOf item Is TelexType : result.Address = item.Number : result.type = AddressType.telex
            Case TypeOf item Is InternetType : result.Address = item.Email : result.type = AddressType.internet
            Case TypeOf item Is MboxType : result.Address = item.UserId : result.type = AddressType.mbox
            Case TypeOf item Is FodType : result.Address = item.Address : result.type = AddressType.fod
            Case TypeOf item Is ListType : result.Address = item.Name : result.type = AddressType.list
            Case TypeOf item Is SmQueryType : result.Address = item.Name : result.type = AddressType.smQuery
        End Select
        Return result
    End Function

    Private Class Block
        Public Item As Object
        Public Level As BlockLevelType
        Public Address As AddressBlockAddRequestAddress
        Public BlockedTime As Date
    End Class

    Private ReadOnly blocks As New Dictionary(Of String, Block)

    ''' <summary>
    ''' The key of a blocked address: a BlockDestinationType by its type and value, a
    ''' DomainBlockAddress by its text.
    ''' </summary>
    Private Shared Function BlockKey(ByVal item As Object) As String
        If TypeOf item Is BlockDestinationType Then Return item.type.ToString() & ":" & item.Value
        Return "domain:" & CStr(item)
    End Function

    Private Function AddressBlockAdd(ByVal request As AddressBlockAddRequest) As AddressBlockAddResult
        Dim items As New List(Of BlockAddressRecStatusType)
        For Each address As AddressBlockAddRequestAddress In If(request.Address, New AddressBlockAddRequestAddress() {})
            Dim item As New BlockAddressRecStatusType()
            item.Item = address.Item
            If blocks.ContainsKey(BlockKey(address.Item)) Then
                item.RecStatus = RecError("The address is blocked already.")
            Else
                blocks.Add(BlockKey(address.Item), New Block() With {.Item = address.Item, .Level = request.BlockLevel, .Address = address, .BlockedTime = Date.Now})
                item.RecStatus = RecOk()
            End If
            items.Add(item)
        Next
        Dim reply As New AddressBlockAddResult()
        reply.BlockStore = request.BlockStore
        reply.BlockStoreSpecified = True
        reply.BlockLevel = request.BlockLevel
        reply.BlockLevelSpecified = True
        reply.AddBlockStatus = items.ToArray()
        Return reply
    End Function

    Private Function AddressBlockDelete(ByVal request As AddressBlockDeleteRequest) As AddressBlockDeleteResult
        Dim items As New List(Of BlockAddressRecStatusType)
        For Each address As AddressBlockDeleteRequestAddress In If(request.Address, New AddressBlockDeleteRequestAddress() {})
            Dim item As New BlockAddressRecStatusType()
            item.Item = address.Item
            item.RecStatus = If(blocks.Remove(BlockKey(address.Item)), RecOk(), RecError("The address is not blocked."))
            items.Add(item)
        Next
        Dim reply As New AddressBlockDeleteResult()
        reply.BlockStore = request.BlockStore
        reply.BlockStoreSpecified = True
        reply.BlockLevel = request.BlockLevel
        reply.DeleteBlockStatus = items.ToArray()
        Return reply
    End Function

    ''' <summary>
    ''' The blocked addresses that the AddressFilter or AddressTypeGroup sent names, at the
    ''' BlockLevels sent, at most
    ''' NumToRetrieve of them, a BlockRetrieveList per block level.
    ''' </summary>
    Private Function AddressBlockRetrieve(ByVal request As AddressBlockRetrieveRequest) As AddressBlockRetrieveResult
        Dim found As IEnumerable(Of Block) = blocks.Values
        If TypeOf request.Item Is AddressFilterType Then
            Dim filter As AddressFilterType = request.Item
            Dim keys As New HashSet(Of String)
            For Each item As Object In If(filter.BlockAddress, New Object() {}).Concat(If(filter.DomainBlockAddress, New Object() {}))
                keys.Add(BlockKey(item))
            Next
            found = found.Where(Function(block) keys.Contains(BlockKey(block.Item)))
        ElseIf TypeOf request.Item Is AddressBlockRetrieveRequestAddressTypeGroup Then
            Dim group As AddressBlockRetrieveRequestAddressTypeGroup = request.Item
            Dim types As BlockAddressType() = If(group.AddressTypeFilter, New BlockAddressType() {})
            found = found.Where(Function(block) TypeOf block.Item Is BlockDestinationType AndAlso types.Contains(block.Item.type))
        End If
        If request.BlockLevel IsNot Nothing AndAlso request.BlockLevel.Length > 0 Then found = found.Where(Function(block) request.BlockLevel.Contains(block.Level))
        Dim matching As Block() = found.ToArray()
        Dim limit As Integer = matching.Length
        If Not String.IsNullOrEmpty(request.NumToRetrieve) Then limit = Math.Min(limit, Integer.Parse(request.NumToRetrieve))
        Dim reply As New AddressBlockRetrieveResult()
        reply.BlockStore = request.BlockStore
        reply.BlockStoreSpecified = True
        reply.NumToRetrieve = request.NumToRetrieve
        reply.TotalCount = matching.Length.ToString()
        reply.BlockRetrieveList = matching.Take(limit).GroupBy(Function(block) block.Level).Select(
            Function(level)
                Dim list As New BlockRetrieveListType()
                list.blockLevel = level.Key
                list.blockLevelSpecified = True
                list.BlockRetrieveInfo = level.Select(AddressOf BlockInfo).ToArray()
                Return list
            End Function).ToArray()
        Return reply
    End Function

    Private Shared Function BlockInfo(ByVal block As Block) As BlockRetrieveInfoType
        Dim info As New BlockRetrieveInfoType()
        info.Item = block.Item
        info.BlockedTime = block.BlockedTime
        info.BlockedTimeSpecified = True
        info.Protected = block.Address.Protected
        info.ProtectedSpecified = block.Address.ProtectedSpecified
        info.Cref = block.Address.Cref
        info.JobNo = block.Address.JobNo
        info.ItemRef = block.Address.ItemRef
        info.Reason = block.Address.Reason
        Return info
    End Function
End Class
