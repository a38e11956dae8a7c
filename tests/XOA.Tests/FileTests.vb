' Drives XOA's CFS calls and its profile update and read calls through a client made by the shared
' StandInFixture, judging each step by its StatusCode, where "0" is success. The file test follows
' one directory tree from creation to emptiness, so each assertion relies on the steps before it.
' The error test checks that paths that do not exist, or that start with "..", fail. The profile
' test writes two user items for entity 42 and reads them back.
Option Strict Off
Option Explicit On

''' <summary>
''' The customer file store and the profile through XOA against the stand-in.
''' </summary>
<Collection("StandIn")>
Public Class FileTests
    Private ReadOnly client As XOA

    Public Sub New(ByVal standIn As StandInFixture)
        client = standIn.NewClient()
    End Sub

    ''' <summary>
    ''' Replaces nothing unless asked and returns only the Status, so callers check StatusCode
    ''' themselves.
    ''' </summary>
    Private Function Upload(ByVal relativePath As String, ByVal data As DocDataType, Optional ByVal replaceExisting As Boolean = False) As StatusType
        Return client.CFSUpload(New CFSUploadRequest() With {.RelativePath = relativePath, .FileData = data, .ReplaceExisting = replaceExisting}).Status
    End Function

    ''' <summary>
    ''' Flattens each listed entry to "type name size". A directory has no size, so its string ends
    ''' in a space, as in "directory sub ". The descend argument goes into the request's Item as it
    ''' is: Nothing, True or the unsigned depth 1UI in the test below.
    ''' </summary>
    Private Function Entries(ByVal relativePath As String, ByVal descend As Object) As String()
        Dim listed As CFSListResult = client.CFSList(New CFSListRequest() With {.RelativePath = relativePath, .Item = descend})
        Return listed.DirectoryEntry.Select(Function(entry) entry.type.ToString() & " " & entry.Value & " " & entry.size).ToArray()
    End Function

    <Fact>
    Public Sub FilesAreUploadedListedDownloadedRenamedAndDeleted()
        Assert.Equal("0", client.CFSCreateDir(New CFSCreateDirRequest() With {.RelativePath = "docs/sub"}).Status.StatusCode)
        ' The listing below counts "hello" as 5 and the base64 upload of three bytes (four base64
        ' characters) as 3, so sizes are those of the decoded data.
        Assert.Equal("0", Upload("docs/a.txt", New DocDataType() With {.Value = "hello"}).StatusCode)
        Assert.Equal("0", Upload("docs/sub/b.bin", New DocDataType() With {.format = DocEncodingFormat.base64, .formatSpecified = True, .Value = Convert.ToBase64String(New Byte() {1, 2, 3})}).StatusCode)
        ' A second upload to docs/a.txt without ReplaceExisting fails, and the listing below still
        ' shows the first upload's 5 bytes.
        Assert.NotEqual("0", Upload("docs/a.txt", New DocDataType() With {.Value = "again"}).StatusCode)

        ' Without a descend value only the top level of docs is listed. With True or a depth of 1,
        ' the file one level down also appears, named relative to docs as sub/b.bin.
        Assert.Equal(New String() {"file a.txt 5", "directory sub "}, Entries("docs", Nothing))
        Assert.Equal(New String() {"file a.txt 5", "directory sub ", "file sub/b.bin 3"}, Entries("docs", True))
        Assert.Equal(New String() {"file a.txt 5", "directory sub ", "file sub/b.bin 3"}, Entries("docs", 1UI))

        Dim downloaded As DocDataType = client.CFSDownload(New CFSDownloadRequest() With {.RelativePath = "docs/sub/b.bin"}).FileData
        Assert.Equal(New Byte() {1, 2, 3}, Convert.FromBase64String(downloaded.Value))

        Assert.Equal("0", client.CFSRename(New CFSRenameRequest() With {.OldRelativePath = "docs/a.txt", .NewRelativePath = "docs/c.txt"}).Status.StatusCode)
        Assert.Equal("0", client.CFSDelete(New CFSDeleteRequest() With {.RelativePath = "docs/c.txt"}).Status.StatusCode)
        ' A plain delete does not remove a directory that holds a file. DeleteDir, with
        ' DeleteDirSpecified set so that it is sent, removes it together with its contents.
        Assert.NotEqual("0", client.CFSDelete(New CFSDeleteRequest() With {.RelativePath = "docs/sub"}).Status.StatusCode)
        Assert.Equal("0", client.CFSDelete(New CFSDeleteRequest() With {.RelativePath = "docs/sub", .DeleteDir = True, .DeleteDirSpecified = True}).Status.StatusCode)
        ' DirectoryEntry may come back as Nothing for an empty directory, so it is replaced by an
        ' empty array before the check.
        Assert.Empty(If(client.CFSList(New CFSListRequest() With {.RelativePath = "docs"}).DirectoryEntry, New DirectoryEntryType() {}))
    End Sub

    <Fact>
    Public Sub APathThatDoesNotExistGetsAnErrorStatus()
        Assert.NotEqual("0", client.CFSDownload(New CFSDownloadRequest() With {.RelativePath = "nowhere/x.txt"}).Status.StatusCode)
        Assert.NotEqual("0", client.CFSList(New CFSListRequest() With {.RelativePath = "nowhere"}).Status.StatusCode)
        Assert.NotEqual("0", client.CFSRename(New CFSRenameRequest() With {.OldRelativePath = "nowhere", .NewRelativePath = "there"}).Status.StatusCode)
        ' An upload into a directory that was never created fails rather than creating it.
        Assert.NotEqual("0", Upload("nowhere/x.txt", New DocDataType() With {.Value = "x"}).StatusCode)
        Assert.NotEqual("0", client.CFSCreateDir(New CFSCreateDirRequest() With {.RelativePath = "../outside"}).Status.StatusCode)
    End Sub

    <Fact>
    Public Sub UpdatedProfileItemsAreReadBack()
        Dim update As New ProfileUpdateRequest()
        update.ProfileUpdateItem = {
            New ProfileUpdateSpecType() With {.ProfileLevel = ProfileLevelType.user, .Item = "42", .ItemElementName = ItemChoiceType3.ProfileEntityId, .ProfileItemName = "Language", .ProfileItemValue = "en"},
            New ProfileUpdateSpecType() With {.ProfileLevel = ProfileLevelType.user, .Item = "42", .ItemElementName = ItemChoiceType3.ProfileEntityId, .ProfileItemName = "Retries", .ProfileItemValue = "3"}}
        Dim updated As ProfileUpdateResult = client.UpdateProfile(update)
        Assert.Equal(New String() {"Language", "Retries"}, updated.ProfileItemUpdateResult.Select(Function(result) result.ProfileItemName))
        ' Clearing the first item's name makes that item's own RecStatus message name the missing
        ' ProfileItemName field.
        update.ProfileUpdateItem(0).ProfileItemName = Nothing
        Assert.Contains("ProfileItemName", client.UpdateProfile(update).ProfileItemUpdateResult(0).RecStatus.StatusMessage)

        Dim read As New ProfileReadRequest()
        read.ProfileLevel = ProfileLevelType.user
        read.Item = "42"
        read.ItemElementName = ItemChoiceType2.ProfileEntityId
        read.ReturnFieldInfo = True
        Dim profile As ProfileReadResult = client.ReadProfile(read)
        Assert.Equal("42", profile.ProfileHierarchy.ProfileEntityId)
        Assert.Equal(New String() {"Language=en", "Retries=3"}, profile.ProfileItem.Select(Function(item) item.ProfileItemName & "=" & item.ProfileItemValue))
        Assert.NotNull(profile.ProfileItem(0).ProfileFieldInfo)

        ' The same value 42, read as an entity name rather than an entity id, finds no items, so
        ' the two kinds of key are kept apart.
        read.ItemElementName = ItemChoiceType2.ProfileEntityName
        Assert.Null(client.ReadProfile(read).ProfileItem)
    End Sub
End Class
