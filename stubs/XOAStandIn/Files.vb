' Keeps the customer file store in a new temporary folder for each ServiceState, and keeps profile
' items only in a dictionary. Files therefore last only as long as that folder, which DeleteStore
' removes, and profiles last only as long as the instance.
Option Strict Off
Option Explicit On

''' <summary>
''' The stand-in's customer file store, in a temporary folder of its own for the run, and its
''' profile items, in memory.
''' </summary>
Partial Public Class ServiceState

    Private ReadOnly storeRoot As String = Path.Combine(Path.GetTempPath(), "xoa-standin-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' The full path of a RelativePath inside the store, or Nothing when it would lead out of it.
    ''' </summary>
    Private Function StorePath(ByVal relativePath As String) As String
        Directory.CreateDirectory(storeRoot)
        Dim full As String = Path.GetFullPath(Path.Combine(storeRoot, If(relativePath, "").Replace("\"c, "/"c).TrimStart("/"c)))
        If full <> storeRoot AndAlso Not full.StartsWith(storeRoot & Path.DirectorySeparatorChar) Then Return Nothing
        Return full
    End Function

    Public Sub DeleteStore()
        If Directory.Exists(storeRoot) Then Directory.Delete(storeRoot, True)
    End Sub

    Private Shared Function NoPath(ByVal relativePath As String) As StatusType
        Return Failure("The path " & relativePath & " does not exist in the file store.")
    End Function

    Private Function CFSCreateDir(ByVal request As CFSCreateDirRequest) As CFSCreateDirResult
        Dim reply As New CFSCreateDirResult()
        reply.RelativePath = request.RelativePath
        Dim full As String = StorePath(request.RelativePath)
        If full Is Nothing Then
            reply.Status = NoPath(request.RelativePath)
        Else
            Directory.CreateDirectory(full)
        End If
        Return reply
    End Function

    Private Function CFSUpload(ByVal request As CFSUploadRequest) As CFSUploadResult
        Dim reply As New CFSUploadResult()
        reply.RelativePath = request.RelativePath
        Dim full As String = StorePath(request.RelativePath)
        If full Is Nothing OrElse Not Directory.Exists(Path.GetDirectoryName(full)) Then
            reply.Status = NoPath(request.RelativePath)
        ElseIf File.Exists(full) AndAlso Not request.ReplaceExisting Then
            reply.Status = Failure("The file " & request.RelativePath & " exists already.")
        Else
            File.WriteAllBytes(full, Decode(request.FileData))
        End If
        Return reply
    End Function

    ''' <summary>
    ''' The bytes of a DocDataType: base64 when its format says so, else its text as UTF-8.
    ''' </summary>
    Private Shared Function Decode(ByVal data As DocDataType) As Byte()
        If data Is Nothing OrElse data.Value Is Nothing Then Return New Byte() {}
        If data.formatSpecified AndAlso data.format = DocEncodingFormat.base64 Then Return Convert.FromBase64String(data.Value)
        Return Text.Encoding.UTF8.GetBytes(data.Value)
    End Function

    Private Shared Function Base64Data(ByVal content As Byte()) As DocDataType
        Dim data As New DocDataType()
        data.format = DocEncodingFormat.base64
        data.formatSpecified = True
        data.Value = Convert.ToBase64String(content)
        Return data
    End Function

    Private Function CFSDownload(ByVal request As CFSDownloadRequest) As CFSDownloadResult
        Dim reply As New CFSDownloadResult()
        reply.RelativePath = request.RelativePath
        Dim full As String = StorePath(request.RelativePath)
        If full Is Nothing OrElse Not File.Exists(full) Then
            reply.Status = NoPath(request.RelativePath)
        Else
            reply.FileData = Base64Data(File.ReadAllBytes(full))
        End If
        Return reply
    End Function

    ''' <summary>
    ''' The entries of RelativePath, and of its sub-folders when IncludeSubDir is True or down
    ''' to MaxDescendLevel levels.
    ''' </summary>
    Private Function CFSList(ByVal request As CFSListRequest) As CFSListResult
        Dim reply As New CFSListResult()
        reply.RelativePath = request.RelativePath
        Dim full As String = StorePath(request.RelativePath)
        If full Is Nothing OrElse Not Directory.Exists(full) Then
            reply.Status = NoPath(request.RelativePath)
            Return reply
        End If
        Dim levels As Long = 0
        If TypeOf request.Item Is Boolean AndAlso request.Item Then levels = Long.MaxValue
        If TypeOf request.Item Is UInteger Then levels = request.Item
        Dim entries As New List(Of DirectoryEntryType)
        ListEntries(full, "", levels, entries)
        reply.DirectoryEntry = entries.ToArray()
        Return reply
    End Function

    Private Shared Sub ListEntries(ByVal folder As String, ByVal prefix As String, ByVal levels As Long, ByVal entries As List(Of DirectoryEntryType))
        For Each entry As String In Directory.GetFileSystemEntries(folder).OrderBy(Function(name) name, StringComparer.Ordinal)
            Dim item As New DirectoryEntryType()
            item.Value = prefix & Path.GetFileName(entry)
            item.modified = File.GetLastWriteTime(entry)
            item.modifiedSpecified = True
            If Directory.Exists(entry) Then
                item.type = EntryType.directory
                entries.Add(item)
                If levels > 0 Then ListEntries(entry, item.Value & "/", levels - 1, entries)
            Else
                item.type = EntryType.file
                item.size = New FileInfo(entry).Length.ToString()
                entries.Add(item)
            End If
        Next
    End Sub

    Private Function CFSRename(ByVal request As CFSRenameRequest) As CFSRenameResult
        Dim reply As New CFSRenameResult()
        reply.OldRelativePath = request.OldRelativePath
        reply.NewRelativePath = request.NewRelativePath
        Dim source As String = StorePath(request.OldRelativePath)
        Dim target As String = StorePath(request.NewRelativePath)
        If source Is Nothing OrElse Not (File.Exists(source) OrElse Directory.Exists(source)) Then
            reply.Status = NoPath(request.OldRelativePath)
        ElseIf target Is Nothing OrElse Not Directory.Exists(Path.GetDirectoryName(target)) Then
            reply.Status = NoPath(request.NewRelativePath)
        ElseIf (File.Exists(target) OrElse Directory.Exists(target)) AndAlso Not request.ReplaceExisting Then
            reply.Status = Failure("The path " & request.NewRelativePath & " exists already.")
        ElseIf File.Exists(source) Then
            If File.Exists(target) Then File.Delete(target)
            File.Move(source, target)
        Else
            If Directory.Exists(target) Then Directory.Delete(target, True)
            Directory.Move(source, target)
        End If
        Return reply
    End Function

    Private Function CFSDelete(ByVal request As CFSDeleteRequest) As CFSDeleteResult
        Dim reply As New CFSDeleteResult()
        reply.RelativePath = request.RelativePath
        Dim full As String = StorePath(request.RelativePath)
        If full IsNot Nothing AndAlso File.Exists(full) Then
            File.Delete(full)
        ElseIf full IsNot Nothing AndAlso full <> storeRoot AndAlso Directory.Exists(full) AndAlso request.DeleteDir Then
            Directory.Delete(full, True)
        ElseIf full IsNot Nothing AndAlso Directory.Exists(full) Then
            reply.Status = Failure("The path " & request.RelativePath & " is a folder; set DeleteDir to delete it.")
        Else
            reply.Status = NoPath(request.RelativePath)
        End If
        Return reply
    End Function

    ''' <summary>
    ''' Profile item values by entity and level, then by item name.
    ''' </summary>
    Private ReadOnly profiles As New Dictionary(Of String, Dictionary(Of String, String))

    Private Shared Function EntityKey(ByVal level As ProfileLevelType, ByVal byName As Boolean, ByVal entity As String) As String
        Return level.ToString() & If(byName, "|name=", "|id=") & entity
    End Function

    Private Function UpdateProfile(ByVal request As ProfileUpdateRequest) As ProfileUpdateResult
        Dim results As New List(Of ProfileItemUpdateResultType)
        For Each item As ProfileUpdateSpecType In If(request.ProfileUpdateItem, New ProfileUpdateSpecType() {})
            Dim result As New ProfileItemUpdateResultType()
            result.ProfileItemName = item.ProfileItemName
            If item.ProfileItemName Is Nothing Then
                result.RecStatus = RecError("The item names no ProfileItemName.")
            Else
                Dim key As String = EntityKey(item.ProfileLevel, item.ItemElementName = ItemChoiceType3.ProfileEntityName, item.Item)
                If Not profiles.ContainsKey(key) Then profiles.Add(key, New Dictionary(Of String, String))
                profiles(key)(item.ProfileItemName) = item.ProfileItemValue
                result.RecStatus = RecOk()
            End If
            results.Add(result)
        Next
        Dim reply As New ProfileUpdateResult()
        reply.ProfileItemUpdateResult = results.ToArray()
        Return reply
    End Function

    Private Function ReadProfile(ByVal request As ProfileReadRequest) As ProfileReadResult
        Dim byName As Boolean = request.ItemElementName = ItemChoiceType2.ProfileEntityName
        Dim hierarchy As New ProfileHierarchyType()
        hierarchy.ProfileLevel = request.ProfileLevel
        If byName Then hierarchy.ProfileEntityName = request.Item Else hierarchy.ProfileEntityId = request.Item
        Dim held As Dictionary(Of String, String) = Nothing
        profiles.TryGetValue(EntityKey(request.ProfileLevel, byName, request.Item), held)
        Dim reply As New ProfileReadResult()
        reply.ProfileHierarchy = hierarchy
        reply.ProfileItem = If(held, New Dictionary(Of String, String)).Select(
            Function(pair)
                Dim item As New ProfileItemType()
                item.ProfileLevel = request.ProfileLevel
                item.ProfileEntityId = hierarchy.ProfileEntityId
                item.ProfileEntityName = hierarchy.ProfileEntityName
                item.ProfileItemName = pair.Key
                item.ProfileItemValue = pair.Value
                ' Every item is given the fixed format "string", whatever its value holds.
                If request.ReturnFieldInfo Then item.ProfileFieldInfo = New ProfileFieldInfoType() With {.ProfileItemFormat = "string"}
                Return item
            End Function).ToArray()
        Return reply
    End Function
End Class
