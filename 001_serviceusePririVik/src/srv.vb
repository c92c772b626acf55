' Defines a SOAP-over-HTTP client proxy built on SoapHttpClientProtocol, whose members here
' control the endpoint address and when the process's default credentials go out with requests.
' The constructor points the proxy at a fixed endpoint. When that endpoint is a local file-system
' web service, it turns on default credentials and records that the choice was automatic. The
' shadowed Url setter reads that record, so moving to a non-local endpoint undoes only an
' automatic choice and never one made through the shadowed UseDefaultCredentials setter. A long
' run of SendOrPostCallback fields, one per remote operation name, and a completion event sit
' alongside as per-operation callback slots.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.1433"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="srvSoap", [Namespace]:="http://tempuri.org/")>  _
Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' One SendOrPostCallback field is declared per remote operation name from here down.
    ''' SendOrPostCallback is the delegate type accepted by SynchronizationContext.Post and Send,
    ''' taking a single Object state argument. The constructor below assigns none of them, so each
    ''' starts as Nothing.
    ''' </summary>
    Private MaintenanceBeatOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ServerInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAddInInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAddInPartOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LogOutOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateTicketforUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AuthenticateUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private isValidTicketOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UserExistsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteDocumentVersionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSubscribersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddUserToFolderSubscribersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddUserToDocumentSubscribersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveUserFromFolderSubscribersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveUserFromDocumentSubscribersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FolderExistsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSubFoldersCountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetParentFolderIDsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFolderOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentVersionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentAbstractOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentTextOnlyContentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetVersionTextOnlyContentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetDocumentTextOnlyContentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetVersionTextOnlyContentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentCommentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssociationTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssociateDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveAssociationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssociatedDocumentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddDocumentCommentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteDocumentCommentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentViewLogOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentReadLogHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentKeywordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPropertySetsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddPropertySetRowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdatePropertySetRowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePropertySetRowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOwnerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetOwnerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFolderRulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetFolderRulesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateFolderPropertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateDocumentPropertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The numeric suffix keeps this field separate from
    ''' UpdateDocumentPropertiesOperationCompleted, so the two are independent slots and assigning
    ''' one leaves the other as it was.
    ''' </summary>
    Private UpdateDocumentProperties1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateDocumentTypeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SubmitDocumentToFlowOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetDocumentCompletionStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetDocumentImportanceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetDocumentRetentionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateDocumentKeywordsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAccessListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAccessListHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAccessListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ApplyInheritedAccessListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DocumentExistsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSubscriptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFavoritesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMyDocumentsAndFoldersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCheckedoutDocumentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRecentDocumentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDownloadQueOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFoldersAndDocumentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFoldersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' As with the other suffixed names, this slot is distinct from
    ''' GetFoldersAndDocumentsOperationCompleted and is not shared with it.
    ''' </summary>
    Private GetFoldersAndDocuments1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFolders1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocuments1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFoldersByPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentsByPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFoldersAndDocumentsByPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private MoveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CopyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DownloadZipOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DownloadDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DownloadDocumentVersionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDownloadInfoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateURLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUploadHandlerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteUploadHandlerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadFileChunkOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadTiffAsPDFOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadTiffAsPDFWithHandlerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocumentWithHandlerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UploadDocumentWithHandler, UploadDocumentWithHandler1 and UploadDocumentWithHandler2 each
    ''' get their own delegate slot, and the suffix is the only difference in their names.
    ''' </summary>
    Private UploadDocumentWithHandler1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocumentWithHandler2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocument1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocument2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocument3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private RegisterEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ServerSideImportOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateDocumentUsingTemplateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LockOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnLockOperationCompleted As System.Threading.SendOrPostCallback
    
    Private EmptyRecycleBinOperationCompleted As System.Threading.SendOrPostCallback
    
    Private PurgeRecycleBinItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RestoreRecycleBinItemOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetRecycleBinContentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDeleteLogOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetFolderCatalogOperationCompleted As System.Threading.SendOrPostCallback
    
    Private getApplicationParametersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDomainsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ArchiveDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnarchiveDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DomainExistsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDomainFlowsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAllUsersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetCoWorkersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateUserProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChangeUserStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChangeUserPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateUserEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateUserPreferencesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteUserOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetGlobalGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetLocalGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUserGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteUsergroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateUserGroupNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUserGroupMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddUsergroupMemberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveUsergroupMemberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDomainMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetLocalUsersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetManagersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddUserAsDomainMemberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveUserFromDomainMembershipOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddUserGroupAsDomainMemberOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveUserGroupFromDomainMembershipOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddManagerToDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RemoveManagerFromDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetNextSearchPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPreviousSearchPageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPropertySetDefinitionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPropertySetDefinitions1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPropertySetFieldOptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdatePropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddPropertySetFieldOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPropertySetLookupFieldParametersForMYSQLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPropertySetLookupFieldParametersForSQLServerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPropertySetLookupFieldParametersForORACLEOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddPropertySetFieldOptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePropertySetFieldOptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePropertySetFieldOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Records whether the current default-credentials setting came from a caller (True) or from
    ''' the constructor's automatic choice for a local endpoint (False). The constructor and the
    ''' shadowed UseDefaultCredentials setter write it, and only the shadowed Url setter reads it.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Leaves the instance in one of two states. For a local endpoint, UseDefaultCredentials is
    ''' True and the flag is False. For any other endpoint, the flag is True and
    ''' UseDefaultCredentials keeps the base class default.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The assignment goes through the shadowed Url setter below. The flag still holds its
        ' Boolean default of False here, so that setter's reset branch depends only on whether the
        ' previous base URL and this one are local.
        Me.Url = "http://docserver.example/irdotnet/srv.asmx"
        ' IsLocalFileSystemWebService is the inherited WebClientProtocol test for a service hosted
        ' on the local machine. Only in that case are the current user's credentials switched on
        ' without the caller asking.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' This goes through the shadowed UseDefaultCredentials setter, which also sets the
            ' flag to True as a side effect.
            Me.UseDefaultCredentials = true
            ' This must come after the line above because it overwrites the True the property
            ' setter just stored, marking the credential choice as automatic so a later move to a
            ' non-local Url can revert it. With the two lines swapped, the flag would stay True
            ' and the Url setter would never reset credentials.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' The flag becomes True here even though no caller chose credentials. Nothing in this
            ' class sets it back to False after construction, so on a proxy built this way the Url
            ' setter never changes UseDefaultCredentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' This uses Shadows rather than Overrides, so the reset logic runs only when the property is
    ''' reached through a srv-typed reference. A reference typed as SoapHttpClientProtocol or
    ''' WebClientProtocol calls the base property directly and skips the credential check.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold: the old URL is local, credentials were chosen
            ' automatically, and the new URL is not local. Example: built for a local endpoint
            ' (UseDefaultCredentials True, flag False), then Url set to a remote address, so
            ' credentials drop to False. If the caller had assigned UseDefaultCredentials first,
            ' the flag would be True and the value would be kept. Moving from local to local, or
            ' from a non-local address to anything, changes nothing.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' This writes the base property directly instead of Me.UseDefaultCredentials, so
                ' the flag stays False. An automatic reset is therefore not recorded as a caller's
                ' choice, and a later return to a local address and away again still behaves the
                ' same.
                MyBase.UseDefaultCredentials = false
            End If
            ' The base URL is replaced only after the test, so
            ' IsLocalFileSystemWebService(MyBase.Url) above still examined the previous address
            ' rather than the new one.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is shadowed so that every caller assignment is recorded in the flag. As with Url, that
    ''' recording happens only through a srv-typed reference, and assignments made through a
    ''' base-typed reference leave the flag unchanged.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            ' The value goes straight to the base property, so it takes effect at once for later
            ' requests regardless of the current Url.
            MyBase.UseDefaultCredentials = value
            ' The flag is set on every assignment, including one that stores the value already
            ' held. After any such call the Url setter will never reset credentials on this
            ' instance, because only the constructor ever writes False.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event MaintenanceBeatCompleted As MaintenanceBeatCompletedEventHandler
    
End Class
