' Exercises the list and address-block operations of an XOA client made by StandInFixture, with
' status code "0" read as success and any other code as an error. Create, Block and Unblock build
' requests with fixed contents and return the parts the tests check. Tests share one server
' through the StandIn collection, so lists and blocks left by one test may still be visible to
' another. Exact-match assertions therefore use names or filters that only one test creates.
Option Strict Off
Option Explicit On

''' <summary>
''' Distribution lists and address blocks through XOA against the stand-in.
''' </summary>
<Collection("StandIn")>
Public Class ListTests
    ''' <summary>
    ''' Each Fact gets a fresh client, because xUnit builds a new instance of the class for every
    ''' test.
    ''' </summary>
    Private ReadOnly client As XOA

    Public Sub New(ByVal standIn As StandInFixture)
        client = standIn.NewClient()
    End Sub

    ''' <summary>
    ''' Sets only Value, so liststore and ownership keep their defaults.
    ''' ListListsSelectsByStoreAndOwnership relies on those defaults for "mine".
    ''' </summary>
    Private Shared Function ListId(ByVal name As String) As ListIdType
        Return New ListIdType() With {.Value = name}
    End Function

    ''' <summary>
    ''' Every list made here has the same two entries. Only the name and create option vary, which
    ''' lets the error test drive the create options alone.
    ''' </summary>
    Private Function Create(ByVal name As String, ByVal createOption As CreateOptionType) As ListCreateResult
        Dim request As New ListCreateRequest()
        request.ListId = ListId(name)
        request.CreateOption = createOption
        ' Without this flag XmlSerializer leaves CreateOption out of the request, so the chosen
        ' option would never reach the server.
        request.CreateOptionSpecified = True
        ' The fax entry comes first and the internet entry second. The retrieve assertions index
        ' into the results in that order.
        request.ListContents = {New FaxType() With {.Phone = "5550101"}, New InternetType() With {.Email = "ann@example.org"}}
        Return client.ListCreate(request)
    End Function

    Private Function ListNames() As String()
        ' ListInfo is Nothing when there are no lists, so it falls back to an empty array and
        ' yields no names instead of throwing.
        Return If(client.ListLists(New ListListsRequest()).ListInfo, New ListInfoType() {}).Select(Function(info) info.ListId.Value).ToArray()
    End Function

    <Fact>
    Public Sub ACreatedListIsListedRenamedRetrievedThreeWaysAndDeleted()
        Assert.Equal("0", Create("friends", CreateOptionType.CreateOnly).Status.StatusCode)
        Assert.Contains("friends", ListNames())
        Dim rename As New ListRenameRequest()
        rename.OldListId = ListId("friends")
        rename.NewListId = ListId("pals")
        ' A successful rename must also take the old name out of the listing, which the next line
        ' checks.
        Assert.Equal("0", client.ListRename(rename).Status.StatusCode)
        Assert.DoesNotContain("friends", ListNames())

        ' The same list is read back three ways. The typed form gives FaxType and InternetType
        ' objects, the generic form gives Address and type pairs, and the table form gives a
        ' single text document.
        Dim typed As ListRetrieveTypedResult = client.ListRetrieveTyped(New ListRetrieveTypedRequest() With {.ListId = ListId("pals")})
        Assert.Equal("5550101", CType(typed.TypedListContents(0), FaxType).Phone)
        Assert.Equal("ann@example.org", CType(typed.TypedListContents(1), InternetType).Email)
        Assert.True(typed.History.CreatedSpecified)

        Dim generic As ListRetrieveResult = client.ListRetrieve(New ListRetrieveRequest() With {.ListId = ListId("pals")})
        Assert.Equal(New String() {"5550101", "ann@example.org"}, generic.ListContents.Select(Function(item) item.Address))
        Assert.Equal(New String() {"fax", "internet"}, generic.ListContents.Select(Function(item) item.type.ToString()))

        Dim table As TableType = client.ListRetrieveTable(New ListRetrieveTableRequest() With {.ListId = ListId("pals")}).Table
        Assert.Equal(New String() {"AddressType", "Address"}, table.FieldMapping.Select(Function(map) map.FieldName))
        ' Each entry becomes a line "type,address" ending in a line feed, the last one included.
        Assert.Equal("fax,5550101" & vbLf & "internet,ann@example.org" & vbLf, CType(table.Item, DocumentType).Item.Value)

        Assert.Equal("0", client.ListDelete(New ListDeleteRequest() With {.ListId = ListId("pals")}).Status.StatusCode)
        Assert.DoesNotContain("pals", ListNames())
    End Sub

    <Fact>
    Public Sub ListOperationsOnTheWrongListGetAnErrorStatus()
        ' Trace of the create options: ReplaceOnly on a name never created fails. CreateOrReplace
        ' on "twice" then succeeds, CreateOnly on the existing "twice" fails, and ReplaceOnly on
        ' it succeeds.
        Assert.NotEqual("0", Create("missing", CreateOptionType.ReplaceOnly).Status.StatusCode)
        Assert.Equal("0", Create("twice", CreateOptionType.CreateOrReplace).Status.StatusCode)
        Assert.NotEqual("0", Create("twice", CreateOptionType.CreateOnly).Status.StatusCode)
        Assert.Equal("0", Create("twice", CreateOptionType.ReplaceOnly).Status.StatusCode)
        Dim rename As New ListRenameRequest()
        rename.OldListId = ListId("missing")
        rename.NewListId = ListId("other")
        Assert.NotEqual("0", client.ListRename(rename).Status.StatusCode)
        Assert.NotEqual("0", client.ListDelete(New ListDeleteRequest() With {.ListId = ListId("missing")}).Status.StatusCode)
        Assert.NotEqual("0", client.ListRetrieve(New ListRetrieveRequest() With {.ListId = ListId("missing")}).Status.StatusCode)
        ' With no name, only the status message is checked, and it must mention ListId.
        Dim unnamed As ListCreateResult = Create(Nothing, CreateOptionType.CreateOrReplace)
        Assert.Contains("ListId", unnamed.Status.StatusMessage)
    End Sub

    <Fact>
    Public Sub ListListsSelectsByStoreAndOwnership()
        Dim request As New ListCreateRequest()
        ' The ownership value is sent only because ownershipSpecified is True. The status of this
        ' create is not checked.
        request.ListId = New ListIdType() With {.Value = "team", .liststore = ListStoreType.MR, .ownership = OwnershipLevelType.group, .ownershipSpecified = True}
        client.ListCreate(request)
        Create("mine", CreateOptionType.CreateOrReplace)
        Dim names = Function(asked As ListListsRequest) client.ListLists(asked).ListInfo.Select(Function(info) info.ListId.Value).ToArray()
        ' The MR store and the group ownership filters must each return exactly "team". The XDDS
        ' listing uses Contains, because other lists may sit in that store.
        Assert.Equal(New String() {"team"}, names(New ListListsRequest() With {.ListStore = ListStoreType.MR, .ListStoreSpecified = True}))
        Assert.Equal(New String() {"team"}, names(New ListListsRequest() With {.Ownership = OwnershipLevelType.group, .OwnershipSpecified = True}))
        Assert.Contains("mine", names(New ListListsRequest() With {.ListStore = ListStoreType.XDDS, .ListStoreSpecified = True}))
    End Sub

    Private Shared Function FaxBlock(ByVal phone As String) As BlockDestinationType
        Return New BlockDestinationType() With {.type = BlockAddressType.fax, .Value = phone}
    End Function

    ''' <summary>
    ''' Items are Object because Item holds either a BlockDestinationType or a domain string. Every
    ''' address gets Reason "asked" and Cref "c1", and the statuses come back one per address in
    ''' request order.
    ''' </summary>
    Private Function Block(ByVal ParamArray items As Object()) As BlockAddressRecStatusType()
        Dim request As New AddressBlockAddRequest()
        request.Address = items.Select(Function(item) New AddressBlockAddRequestAddress() With {.Item = item, .Reason = "asked", .Cref = "c1"}).ToArray()
        Return client.AddressBlockAdd(request).AddBlockStatus
    End Function

    Private Function Unblock(ByVal ParamArray items As Object()) As BlockAddressRecStatusType()
        Dim request As New AddressBlockDeleteRequest()
        request.Address = items.Select(Function(item) New AddressBlockDeleteRequestAddress() With {.Item = item}).ToArray()
        Return client.AddressBlockDelete(request).DeleteBlockStatus
    End Function

    <Fact>
    Public Sub BlockedAddressesAreRetrievedNarrowedAndUnblocked()
        Assert.All(Block(FaxBlock("5550111"), "spam.example"), Sub(status) Assert.Equal("0", status.RecStatus.StatusCode))

        Dim request As New AddressBlockRetrieveRequest()
        ' The filter names both blocked addresses. TotalCount is a string, and the entries from
        ' every returned list are flattened in order, fax first, then domain.
        request.Item = New AddressFilterType() With {.BlockAddress = {FaxBlock("5550111")}, .DomainBlockAddress = {"spam.example"}}
        Dim all As AddressBlockRetrieveResult = client.AddressBlockRetrieve(request)
        Assert.Equal("2", all.TotalCount)
        Dim infos As BlockRetrieveInfoType() = all.BlockRetrieveList.SelectMany(Function(list) list.BlockRetrieveInfo).ToArray()
        Assert.Equal("5550111", CType(infos(0).Item, BlockDestinationType).Value)
        Assert.Equal("spam.example", infos(1).Item)
        Assert.Equal("asked", infos(0).Reason)
        Assert.True(infos(0).BlockedTimeSpecified)

        ' The request object is reused with a narrower filter. With NumToRetrieve "0", TotalCount
        ' must still count the one match while no entries come back.
        request.Item = New AddressFilterType() With {.DomainBlockAddress = {"spam.example"}}
        request.NumToRetrieve = "0"
        Dim narrowed As AddressBlockRetrieveResult = client.AddressBlockRetrieve(request)
        Assert.Equal("1", narrowed.TotalCount)
        ' BlockRetrieveList may be Nothing when nothing is returned, so it is replaced by an empty
        ' array before asserting.
        Assert.Empty(If(narrowed.BlockRetrieveList, New BlockRetrieveListType() {}))

        Assert.All(Unblock(FaxBlock("5550111"), "spam.example"), Sub(status) Assert.Equal("0", status.RecStatus.StatusCode))
        ' NumToRetrieve is cleared so the last count is not limited by the earlier "0". After
        ' unblocking, the count must be "0".
        request.NumToRetrieve = Nothing
        Assert.Equal("0", client.AddressBlockRetrieve(request).TotalCount)
    End Sub

    <Fact>
    Public Sub BlocksAreRetrievedByTheirLevel()
        Dim add As New AddressBlockAddRequest()
        ' The reply echoes the requested block level, as the assertion on AddressBlockAdd checks.
        add.BlockLevel = BlockLevelType.customer
        add.Address = {New AddressBlockAddRequestAddress() With {.Item = FaxBlock("5550133")}}
        Assert.Equal(BlockLevelType.customer, client.AddressBlockAdd(add).BlockLevel)
        add.BlockLevel = BlockLevelType.user
        add.Address = {New AddressBlockAddRequestAddress() With {.Item = FaxBlock("5550134")}}
        ' The request object is reused for a second block at user level under another number.
        client.AddressBlockAdd(add)
        Dim request As New AddressBlockRetrieveRequest()
        request.BlockLevel = {BlockLevelType.customer}
        request.Item = New AddressFilterType() With {.BlockAddress = {FaxBlock("5550133"), FaxBlock("5550134")}}
        ' Single throws unless exactly one list comes back. Asking for the customer level must
        ' leave out the user-level block, although both numbers are in the filter.
        Dim found As BlockRetrieveListType = client.AddressBlockRetrieve(request).BlockRetrieveList.Single()
        Assert.Equal(BlockLevelType.customer, found.blockLevel)
        Assert.Equal("5550133", CType(found.BlockRetrieveInfo.Single().Item, BlockDestinationType).Value)
        ' Removes both blocks so later tests start without them. The statuses are not checked.
        Unblock(FaxBlock("5550133"), FaxBlock("5550134"))
    End Sub

    <Fact>
    Public Sub BlockingTwiceOrUnblockingAnUnblockedAddressGetsAnErrorRecStatus()
        ' The same number twice in one request: the first record succeeds and the second fails
        ' because it is already blocked. Unblocking twice behaves the same way.
        Dim statuses As BlockAddressRecStatusType() = Block(FaxBlock("5550122"), FaxBlock("5550122"))
        Assert.Equal("0", statuses(0).RecStatus.StatusCode)
        Assert.NotEqual("0", statuses(1).RecStatus.StatusCode)
        statuses = Unblock(FaxBlock("5550122"), FaxBlock("5550122"))
        Assert.Equal("0", statuses(0).RecStatus.StatusCode)
        Assert.NotEqual("0", statuses(1).RecStatus.StatusCode)
    End Sub
End Class
