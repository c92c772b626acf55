' Declares, on a SOAP client proxy class derived from SoapHttpClientProtocol, a public completion
' event for each remote document-management operation, covering listing, moving and copying,
' downloads, uploads, locking, the recycle bin, domains, users and groups. Each event is typed by
' its own CompletedEventHandler delegate, so a caller subscribes separately for every operation
' whose result it wants. Being Partial, the class merges these declarations with any other srv
' declarations into one type. Option Strict Off permits late binding and implicit narrowing
' conversions here, while Option Explicit On still demands declared variables.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Listing events come first. In VB, raising an event that has no attached handler does
    ''' nothing, so a caller may leave any completion it does not need unsubscribed.
    ''' </summary>
    Public Event GetCheckedoutDocumentsCompleted As GetCheckedoutDocumentsCompletedEventHandler
    
    Public Event GetRecentDocumentsCompleted As GetRecentDocumentsCompletedEventHandler
    
    Public Event GetDownloadQueCompleted As GetDownloadQueCompletedEventHandler
    
    Public Event GetFoldersAndDocumentsCompleted As GetFoldersAndDocumentsCompletedEventHandler
    
    Public Event GetFoldersCompleted As GetFoldersCompletedEventHandler
    
    ''' <summary>
    ''' Numbered variants have their own event and delegate type, so a handler attached to
    ''' GetFoldersAndDocumentsCompleted is not called for GetFoldersAndDocuments1Completed, and
    ''' likewise for GetFolders1 and GetDocuments1.
    ''' </summary>
    Public Event GetFoldersAndDocuments1Completed As GetFoldersAndDocuments1CompletedEventHandler
    
    Public Event GetFolders1Completed As GetFolders1CompletedEventHandler
    
    Public Event GetDocuments1Completed As GetDocuments1CompletedEventHandler
    
    ''' <summary>
    ''' The ByPage listing events are separate from the unpaged ones above; code that handles both
    ''' forms must subscribe to both.
    ''' </summary>
    Public Event GetFoldersByPageCompleted As GetFoldersByPageCompletedEventHandler
    
    Public Event GetDocumentsByPageCompleted As GetDocumentsByPageCompletedEventHandler
    
    Public Event GetFoldersAndDocumentsByPageCompleted As GetFoldersAndDocumentsByPageCompletedEventHandler
    
    ''' <summary>
    ''' Move and Copy report through separate events, so one handler type cannot be reused for the
    ''' other without matching its delegate signature.
    ''' </summary>
    Public Event MoveCompleted As MoveCompletedEventHandler
    
    Public Event CopyCompleted As CopyCompletedEventHandler
    
    ''' <summary>
    ''' Download-related completions, including the zip, single document, specific version, download
    ''' info and URL creation results, each arrive on a distinct event.
    ''' </summary>
    Public Event DownloadZipCompleted As DownloadZipCompletedEventHandler
    
    Public Event DownloadDocumentCompleted As DownloadDocumentCompletedEventHandler
    
    Public Event DownloadDocumentVersionCompleted As DownloadDocumentVersionCompletedEventHandler
    
    Public Event GetDownloadInfoCompleted As GetDownloadInfoCompletedEventHandler
    
    Public Event CreateURLCompleted As CreateURLCompletedEventHandler
    
    ''' <summary>
    ''' Upload events are all independent: subscribing to UploadDocumentCompleted does not cover
    ''' UploadDocument1 to 3, the WithHandler forms or the Tiff-as-PDF forms.
    ''' </summary>
    Public Event CreateUploadHandlerCompleted As CreateUploadHandlerCompletedEventHandler
    
    Public Event DeleteUploadHandlerCompleted As DeleteUploadHandlerCompletedEventHandler
    
    Public Event UploadFileChunkCompleted As UploadFileChunkCompletedEventHandler
    
    Public Event UploadTiffAsPDFCompleted As UploadTiffAsPDFCompletedEventHandler
    
    Public Event UploadTiffAsPDFWithHandlerCompleted As UploadTiffAsPDFWithHandlerCompletedEventHandler
    
    Public Event UploadDocumentWithHandlerCompleted As UploadDocumentWithHandlerCompletedEventHandler
    
    Public Event UploadDocumentWithHandler1Completed As UploadDocumentWithHandler1CompletedEventHandler
    
    Public Event UploadDocumentWithHandler2Completed As UploadDocumentWithHandler2CompletedEventHandler
    
    Public Event UploadDocumentCompleted As UploadDocumentCompletedEventHandler
    
    Public Event UploadDocument1Completed As UploadDocument1CompletedEventHandler
    
    Public Event UploadDocument2Completed As UploadDocument2CompletedEventHandler
    
    Public Event UploadDocument3Completed As UploadDocument3CompletedEventHandler
    
    Public Event RegisterEmailCompleted As RegisterEmailCompletedEventHandler
    
    Public Event ServerSideImportCompleted As ServerSideImportCompletedEventHandler
    
    Public Event CreateDocumentUsingTemplateCompleted As CreateDocumentUsingTemplateCompletedEventHandler
    
    ''' <summary>
    ''' Lock and UnLock completions are declared as a separate pair of events.
    ''' </summary>
    Public Event LockCompleted As LockCompletedEventHandler
    
    Public Event UnLockCompleted As UnLockCompletedEventHandler
    
    ''' <summary>
    ''' Recycle bin and delete log events follow, each with its own handler delegate.
    ''' </summary>
    Public Event EmptyRecycleBinCompleted As EmptyRecycleBinCompletedEventHandler
    
    Public Event PurgeRecycleBinItemCompleted As PurgeRecycleBinItemCompletedEventHandler
    
    Public Event RestoreRecycleBinItemCompleted As RestoreRecycleBinItemCompletedEventHandler
    
    Public Event GetRecycleBinContentCompleted As GetRecycleBinContentCompletedEventHandler
    
    Public Event GetDeleteLogCompleted As GetDeleteLogCompletedEventHandler
    
    Public Event GetFolderCatalogCompleted As GetFolderCatalogCompletedEventHandler
    
    ''' <summary>
    ''' This event name starts in lower case, unlike the rest; handlers must use the name exactly as
    ''' declared.
    ''' </summary>
    Public Event getApplicationParametersCompleted As getApplicationParametersCompletedEventHandler
    
    ''' <summary>
    ''' Domain lifecycle events, from creation through archiving, existence checks and flows.
    ''' </summary>
    Public Event CreateDomainCompleted As CreateDomainCompletedEventHandler
    
    Public Event DeleteDomainCompleted As DeleteDomainCompletedEventHandler
    
    Public Event GetDomainsCompleted As GetDomainsCompletedEventHandler
    
    Public Event GetDomainCompleted As GetDomainCompletedEventHandler
    
    Public Event UpdateDomainCompleted As UpdateDomainCompletedEventHandler
    
    Public Event ArchiveDomainCompleted As ArchiveDomainCompletedEventHandler
    
    Public Event UnarchiveDomainCompleted As UnarchiveDomainCompletedEventHandler
    
    Public Event DomainExistsCompleted As DomainExistsCompletedEventHandler
    
    Public Event GetDomainFlowsCompleted As GetDomainFlowsCompletedEventHandler
    
    ''' <summary>
    ''' User account and profile events; each profile, status, password, email and preference change
    ''' has its own completion.
    ''' </summary>
    Public Event GetAllUsersCompleted As GetAllUsersCompletedEventHandler
    
    Public Event GetCoWorkersCompleted As GetCoWorkersCompletedEventHandler
    
    Public Event GetUserCompleted As GetUserCompletedEventHandler
    
    Public Event CreateUserCompleted As CreateUserCompletedEventHandler
    
    Public Event UpdateUserProfileCompleted As UpdateUserProfileCompletedEventHandler
    
    Public Event ChangeUserStatusCompleted As ChangeUserStatusCompletedEventHandler
    
    Public Event ChangeUserPasswordCompleted As ChangeUserPasswordCompletedEventHandler
    
    Public Event UpdateUserEmailCompleted As UpdateUserEmailCompletedEventHandler
    
    Public Event UpdateUserPreferencesCompleted As UpdateUserPreferencesCompletedEventHandler
    
    Public Event DeleteUserCompleted As DeleteUserCompletedEventHandler
    
    ''' <summary>
    ''' Group lookup events for user, global and local groups end the declarations.
    ''' </summary>
    Public Event GetUserGroupCompleted As GetUserGroupCompletedEventHandler
    
    Public Event GetGlobalGroupsCompleted As GetGlobalGroupsCompletedEventHandler
    
    Public Event GetLocalGroupsCompleted As GetLocalGroupsCompletedEventHandler
    
End Class
