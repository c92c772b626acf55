' One test for each job of the srv proxy (shared/jobs.md), against the stand-in document server,
' then the error paths and rules that the jobs rest on.
Public Class JobTests
    <Fact>
    Public Sub J1_SessionsAndTickets()
        Covers("AuthenticateUser", "CreateTicketforUser", "isValidTicket", "LogOut", "MaintenanceBeat")
    End Sub

    <Fact>
    Public Sub J2_ServerInformationAndAddIns()
        Covers("ServerInfo", "getApplicationParameters", "GetAddInInfo", "GetAddInPart")
    End Sub

    <Fact>
    Public Sub J3_Folders()
        Covers("CreateFolder", "DeleteFolder", "FolderExists", "GetFolder", "GetSubFoldersCount", "GetParentFolderIDs", "UpdateFolderProperties", "GetFolderRules", "SetFolderRules", "GetFolderCatalog")
    End Sub

    <Fact>
    Public Sub J4_DocumentsAndTheirState()
        Covers("GetDocument", "DocumentExists", "DeleteDocument", "GetDocumentVersions", "DeleteDocumentVersion", "UpdateDocumentProperties", "UpdateDocumentProperties1", "UpdateDocumentType", "GetDocumentTypes", "SetDocumentCompletionStatus", "SetDocumentImportance", "SetDocumentRetention", "SubmitDocumentToFlow", "Lock", "UnLock", "CreateDocumentUsingTemplate")
    End Sub

    <Fact>
    Public Sub J5_TextContentAndAbstracts()
        Covers("GetDocumentAbstract", "GetDocumentTextOnlyContent", "GetVersionTextOnlyContent", "SetDocumentTextOnlyContent", "SetVersionTextOnlyContent")
    End Sub

    <Fact>
    Public Sub J6_CommentsAndKeywords()
        Covers("GetDocumentComments", "AddDocumentComment", "DeleteDocumentComment", "GetDocumentKeywords", "UpdateDocumentKeywords")
    End Sub

    <Fact>
    Public Sub J7_AssociationsBetweenDocuments()
        Covers("AssociationTypes", "AssociateDocument", "RemoveAssociation", "AssociatedDocuments")
    End Sub

    <Fact>
    Public Sub J8_LogsAndHistory()
        Covers("GetDocumentViewLog", "GetDocumentReadLogHistory", "GetDeleteLog", "GetAccessListHistory")
    End Sub

    <Fact>
    Public Sub J9_Subscriptions()
        Covers("GetSubscribers", "AddUserToFolderSubscribers", "AddUserToDocumentSubscribers", "RemoveUserFromFolderSubscribers", "RemoveUserFromDocumentSubscribers", "GetSubscriptions")
    End Sub

    ''' <summary>
    ''' Covers finds each name by GetMethod(op) alone, so every name here must match exactly one srv
    ''' method; the numbered names are separate methods.
    ''' </summary>
    <Fact>
    Public Sub J10_ListingsAndPaging()
        Covers("GetDocuments", "GetDocuments1", "GetFolders", "GetFolders1", "GetFoldersAndDocuments", "GetFoldersAndDocuments1", "GetFoldersByPage", "GetDocumentsByPage", "GetFoldersAndDocumentsByPage", "GetFavorites", "GetMyDocumentsAndFolders", "GetCheckedoutDocuments", "GetRecentDocuments", "GetDownloadQue")
    End Sub

    <Fact>
    Public Sub J11_MoveAndCopy()
        Covers("Move", "Copy")
    End Sub

    <Fact>
    Public Sub J12_Download()
        Covers("DownloadDocument", "DownloadDocumentVersion", "DownloadZip", "GetDownloadInfo", "CreateURL")
    End Sub

    <Fact>
    Public Sub J13_Upload()
        Covers("CreateUploadHandler", "UploadFileChunk", "DeleteUploadHandler", "UploadDocumentWithHandler", "UploadDocumentWithHandler1", "UploadDocumentWithHandler2", "UploadDocument", "UploadDocument1", "UploadDocument2", "UploadDocument3", "UploadTiffAsPDF", "UploadTiffAsPDFWithHandler", "RegisterEmail", "ServerSideImport")
    End Sub

    <Fact>
    Public Sub J15_AccessListsAndOwnership()
        Covers("GetAccessList", "SetAccessList", "ApplyInheritedAccessList", "GetOwner", "SetOwner")
    End Sub

    <Fact>
    Public Sub J16_PropertySetValues()
        Covers("GetPropertySets", "AddPropertySetRow", "UpdatePropertySetRow", "DeletePropertySetRow")
    End Sub

    <Fact>
    Public Sub J17_PropertySetDefinitionsAndLookupFields()
        Covers("GetPropertySetDefinitions", "GetPropertySetDefinitions1", "GetPropertySetDefinition", "CreatePropertySetDefinition", "UpdatePropertySetDefinition", "DeletePropertySetDefinition", "AddPropertySetField", "DeletePropertySetField", "GetPropertySetFieldOptions", "AddPropertySetFieldOption", "DeletePropertySetFieldOption", "SetPropertySetLookupFieldParametersForMYSQL", "SetPropertySetLookupFieldParametersForSQLServer", "SetPropertySetLookupFieldParametersForORACLE")
    End Sub

    <Fact>
    Public Sub J18_RecycleBin()
        Covers("GetRecycleBinContent", "RestoreRecycleBinItem", "PurgeRecycleBinItem", "EmptyRecycleBin")
    End Sub

    <Fact>
    Public Sub J19_DomainsMembersAndManagers()
        Covers("CreateDomain", "DeleteDomain", "GetDomains", "GetDomain", "UpdateDomain", "ArchiveDomain", "UnarchiveDomain", "DomainExists", "GetDomainFlows", "GetDomainMembers", "GetManagers", "AddUserAsDomainMember", "RemoveUserFromDomainMembership", "AddUserGroupAsDomainMember", "RemoveUserGroupFromDomainMembership", "AddManagerToDomain", "RemoveManagerFromDomain")
    End Sub

    <Fact>
    Public Sub J20_Users()
        Covers("GetAllUsers", "GetCoWorkers", "GetLocalUsers", "GetUser", "UserExists", "CreateUser", "UpdateUserProfile", "ChangeUserStatus", "ChangeUserPassword", "UpdateUserEmail", "UpdateUserPreferences", "DeleteUser")
    End Sub

    <Fact>
    Public Sub J21_UserGroups()
        Covers("GetUserGroup", "GetGlobalGroups", "GetLocalGroups", "CreateUserGroup", "DeleteUsergroup", "UpdateUserGroupName", "GetUserGroupMembers", "AddUsergroupMember", "RemoveUsergroupMember")
    End Sub

    <Fact>
    Public Sub J22_SearchAndItsPages()
        Covers("Search", "GetNextSearchPage", "GetPreviousSearchPage")
    End Sub

    ''' <summary>
    ''' "123456789" is the standard check input for CRC-32, and its expected result is CBF43926.
    ''' </summary>
    <Fact>
    Public Sub J14_Crc32OfABufferAndAStream()
        Dim crc As New serviceuse.CRC()
        Assert.Equal("CBF43926", Hex(crc.GetCrc32(System.Text.Encoding.ASCII.GetBytes("123456789"))))
        ' A fixed seed makes the 3000 bytes the same on every run. The stream overload must then
        ' agree with the buffer overload.
        Dim data(2999) As Byte
        Call New Random(14).NextBytes(data)
        Dim stream As IO.Stream = New IO.MemoryStream(data)
        Assert.Equal(crc.GetCrc32(data), crc.GetCrc32(stream))
    End Sub

    <Fact>
    Public Sub J24_PointingTheProxyAtAServer()
        Dim client As New srv()
        Assert.Equal("http://docserver.example/irdotnet/srv.asmx", client.Url)
        client.UseDefaultCredentials = True
        client.Url = Address
        Assert.True(client.UseDefaultCredentials)
        Assert.Equal("ServerInfo", client.ServerInfo().LocalName)
    End Sub

    <Fact>
    Public Sub J23_AFaultSurfacesInEveryCallingForm()
        Dim client As srv = Proxy()
        Assert.Contains("AuthenticationTicket", Assert.ThrowsAny(Of SoapException)(Function() client.GetDomain("", "/a")).Message)
        ' Begin does not raise the fault; it comes out of EndGetDomain.
        Dim pending As IAsyncResult = client.BeginGetDomain("", "/b", Nothing, Nothing)
        Assert.ThrowsAny(Of SoapException)(Function() client.EndGetDomain(pending))
        ' In the Async form the fault arrives as e.Error, and reading e.Result then throws a
        ' TargetInvocationException that wraps it.
        Dim e As GetDomainCompletedEventArgs = CType(New Completion().Await(client, "GetDomain", Sub() client.GetDomainAsync("", "/c")), GetDomainCompletedEventArgs)
        Assert.IsAssignableFrom(Of SoapException)(e.Error)
        Assert.Throws(Of System.Reflection.TargetInvocationException)(Function() e.Result)
    End Sub

    <Fact>
    Public Sub J23_CancelAsyncEndsAPendingCall()
        ' This listener never accepts or replies, so the request stays pending until CancelAsync
        ' ends it.
        Dim silent As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        silent.Start()
        Try
            Dim client As New srv With {.Url = "http://127.0.0.1:" & CType(silent.LocalEndpoint, System.Net.IPEndPoint).Port & "/irdotnet/srv.asmx"}
            Dim token As New Object()
            Dim e As GetDomainCompletedEventArgs = CType(New Completion().Await(client, "GetDomain", Sub()
                                                                                                        client.GetDomainAsync("t", "/d", token)
                                                                                                        ' CancelAsync finds the pending call by its
                                                                                                        ' userState, so it must get the same token that was
                                                                                                        ' passed to GetDomainAsync.
                                                                                                        client.CancelAsync(token)
                                                                                                    End Sub), GetDomainCompletedEventArgs)
            ' A cancelled call reports Cancelled with its token, and reading Result throws
            ' InvalidOperationException instead of returning a value.
            Assert.True(e.Cancelled)
            Assert.Same(token, e.UserState)
            Assert.Throws(Of InvalidOperationException)(Function() e.Result)
        Finally
            ' Stopping the listener in Finally frees the port even when an assertion fails.
            silent.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub J13_AChunkWithAWrongCrcIsRefused()
        Dim client As srv = Proxy()
        Dim chunk(2999) As Byte
        Call New Random(13).NextBytes(chunk)
        Dim crc As Integer = New serviceuse.CRC().GetCrc32(chunk)
        Assert.ThrowsAny(Of SoapException)(Function() client.UploadFileChunk("t", "h", chunk, Hex(crc Xor 1), True))
        ' The same chunk with its true CRC passes on the same client, which shows the refusal came
        ' from the CRC alone.
        Assert.Equal("UploadFileChunk", client.UploadFileChunk("t", "h", chunk, Hex(crc), True).LocalName)
    End Sub
End Class
