' Declares a SOAP client proxy for a document-server web service, bound as srvSoap, by extending
' SoapHttpClientProtocol so the base class carries the SOAP messages over HTTP. The constructor
' sets a default endpoint address and turns on default credentials when that address is on the
' local file system. The Url and UseDefaultCredentials properties hide the base members so they
' can share one private flag, useDefaultCredentialsSetExplicitly, which records whether a caller
' chose the credential setting. Together they keep default credentials on for a local endpoint
' only until the address moves to a non-local one, unless a caller has set them. The class also
' declares a SendOrPostCallback field named after each remote operation, and two completion
' events.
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
    ''' Callback slot for the MaintenanceBeat operation. Like every field down to
    ''' GetDocumentTypesOperationCompleted, its type is SendOrPostCallback, the delegate that
    ''' SynchronizationContext.Post accepts. Each operation has its own field, so a callback stored
    ''' for one operation never stands in for another.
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
    ''' A separate slot from UpdateDocumentPropertiesOperationCompleted. The numeric suffix gives a
    ''' second field with a distinct name, so the two same-named operations do not share a callback.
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
    ''' Paired with GetFoldersAndDocumentsOperationCompleted; the suffix keeps the two slots apart,
    ''' just as GetFolders1 and GetDocuments1 do for their unsuffixed fields.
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
    ''' UploadDocumentWithHandler has three slots: the base name and suffixes 1 and 2. Each is an
    ''' independent field, so renaming or removing one does not affect the others.
    ''' </summary>
    Private UploadDocumentWithHandler1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocumentWithHandler2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private UploadDocumentOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UploadDocument runs from the plain name through suffix 3, giving four independent slots.
    ''' </summary>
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
    
    ''' <summary>
    ''' Second slot for GetPropertySetDefinitions, distinct from the unsuffixed field above it.
    ''' </summary>
    Private GetPropertySetDefinitions1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPropertySetFieldOptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdatePropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePropertySetDefinitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddPropertySetFieldOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' One slot for each database named in these three fields, MYSQL, SQLServer and ORACLE, kept as
    ''' separate fields rather than one shared callback.
    ''' </summary>
    Private SetPropertySetLookupFieldParametersForMYSQLOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPropertySetLookupFieldParametersForSQLServerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetPropertySetLookupFieldParametersForORACLEOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddPropertySetFieldOptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePropertySetFieldOptionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePropertySetFieldOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDocumentTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' False means the current credential setting came from the constructor's local-address rule
    ''' rather than from a caller. The Url setter switches default credentials off only while this
    ''' is False. The field starts False as a Boolean, and the constructor assigns it on both
    ''' branches.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    '''<remarks/>
    Public Sub New()
        ' The base constructor runs first, so the base Url and UseDefaultCredentials exist with
        ' their base defaults before this constructor changes them.
        MyBase.New
        ' Assigning through Me.Url runs the shadowing setter below. At this point the flag is
        ' still False and MyBase.Url still holds the earlier address, so the setter's local-file
        ' test examines that earlier address, not this one.
        Me.Url = "http://docserver.example/irdotnet/srv.asmx"
        ' IsLocalFileSystemWebService classifies the address just stored, and its result decides
        ' both the credential setting and the flag value.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' This goes through the shadowing UseDefaultCredentials setter, which also sets the
            ' flag to True as a side effect.
            Me.UseDefaultCredentials = true
            ' Must come after the line above, because it undoes that setter's True. If the flag
            ' stayed True, the Url setter would treat this automatic choice as the caller's and
            ' never turn default credentials off when the address later moves off the local file
            ' system.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a non-local address the flag is set True even though no caller chose
            ' credentials. As a result, the Url setter never changes UseDefaultCredentials for
            ' this instance, and it keeps the base value unless a caller assigns it.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows hides the base Url rather than overriding it. The credential logic therefore runs
    ''' only when the property is reached through a srv-typed reference. Code holding the object as
    ''' SoapHttpClientProtocol, or any other base type, reaches the base property directly.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold: the current address is local, the credentials came
            ' from the constructor rather than a caller, and the new address is not local.
            ' Example: after construction with a local address, UseDefaultCredentials is True and
            ' the flag is False. Setting a non-local Url then passes the test and turns
            ' credentials off. Setting another local address, or any address after a caller has
            ' assigned UseDefaultCredentials, leaves them unchanged.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writes MyBase directly instead of Me.UseDefaultCredentials, so the flag stays
                ' False. Going through the shadowing setter would mark this automatic change as
                ' the caller's choice.
                MyBase.UseDefaultCredentials = false
            End If
            ' The address is stored only after the test, because the test must compare the old
            ' address in MyBase.Url with the incoming value.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Also shadowed, so that any assignment made through a srv reference is recorded as the
    ''' caller's choice.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Set to True even when the assigned value matches the current one. Nothing in this
            ' class resets it to False afterwards, so from then on the Url setter never turns
            ' default credentials off for this instance.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    '''<remarks/>
    Public Event MaintenanceBeatCompleted As MaintenanceBeatCompletedEventHandler
    
    '''<remarks/>
    Public Event ServerInfoCompleted As ServerInfoCompletedEventHandler
    
End Class
