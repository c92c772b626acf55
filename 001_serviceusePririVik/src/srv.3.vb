Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event SetDocumentCompletionStatusCompleted As SetDocumentCompletionStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event SetDocumentImportanceCompleted As SetDocumentImportanceCompletedEventHandler
    
    '''<remarks/>
    Public Event SetDocumentRetentionCompleted As SetDocumentRetentionCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateDocumentKeywordsCompleted As UpdateDocumentKeywordsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAccessListCompleted As GetAccessListCompletedEventHandler
    
    '''<remarks/>
    Public Event GetAccessListHistoryCompleted As GetAccessListHistoryCompletedEventHandler
    
    '''<remarks/>
    Public Event SetAccessListCompleted As SetAccessListCompletedEventHandler
    
    '''<remarks/>
    Public Event ApplyInheritedAccessListCompleted As ApplyInheritedAccessListCompletedEventHandler
    
    '''<remarks/>
    Public Event DocumentExistsCompleted As DocumentExistsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocumentsCompleted As GetDocumentsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSubscriptionsCompleted As GetSubscriptionsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFavoritesCompleted As GetFavoritesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMyDocumentsAndFoldersCompleted As GetMyDocumentsAndFoldersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCheckedoutDocumentsCompleted As GetCheckedoutDocumentsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetRecentDocumentsCompleted As GetRecentDocumentsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDownloadQueCompleted As GetDownloadQueCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFoldersAndDocumentsCompleted As GetFoldersAndDocumentsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFoldersCompleted As GetFoldersCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFoldersAndDocuments1Completed As GetFoldersAndDocuments1CompletedEventHandler
    
    '''<remarks/>
    Public Event GetFolders1Completed As GetFolders1CompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocuments1Completed As GetDocuments1CompletedEventHandler
    
    '''<remarks/>
    Public Event GetFoldersByPageCompleted As GetFoldersByPageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDocumentsByPageCompleted As GetDocumentsByPageCompletedEventHandler
    
    '''<remarks/>
    Public Event GetFoldersAndDocumentsByPageCompleted As GetFoldersAndDocumentsByPageCompletedEventHandler
    
    '''<remarks/>
    Public Event MoveCompleted As MoveCompletedEventHandler
    
    '''<remarks/>
    Public Event CopyCompleted As CopyCompletedEventHandler
    
    '''<remarks/>
    Public Event DownloadZipCompleted As DownloadZipCompletedEventHandler
    
    '''<remarks/>
    Public Event DownloadDocumentCompleted As DownloadDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event DownloadDocumentVersionCompleted As DownloadDocumentVersionCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDownloadInfoCompleted As GetDownloadInfoCompletedEventHandler
    
    '''<remarks/>
    Public Event CreateURLCompleted As CreateURLCompletedEventHandler
    
    '''<remarks/>
    Public Event CreateUploadHandlerCompleted As CreateUploadHandlerCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteUploadHandlerCompleted As DeleteUploadHandlerCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadFileChunkCompleted As UploadFileChunkCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadTiffAsPDFCompleted As UploadTiffAsPDFCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadTiffAsPDFWithHandlerCompleted As UploadTiffAsPDFWithHandlerCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadDocumentWithHandlerCompleted As UploadDocumentWithHandlerCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadDocumentWithHandler1Completed As UploadDocumentWithHandler1CompletedEventHandler
    
    '''<remarks/>
    Public Event UploadDocumentWithHandler2Completed As UploadDocumentWithHandler2CompletedEventHandler
    
    '''<remarks/>
    Public Event UploadDocumentCompleted As UploadDocumentCompletedEventHandler
    
    '''<remarks/>
    Public Event UploadDocument1Completed As UploadDocument1CompletedEventHandler
    
    '''<remarks/>
    Public Event UploadDocument2Completed As UploadDocument2CompletedEventHandler
    
    '''<remarks/>
    Public Event UploadDocument3Completed As UploadDocument3CompletedEventHandler
    
    '''<remarks/>
    Public Event RegisterEmailCompleted As RegisterEmailCompletedEventHandler
    
    '''<remarks/>
    Public Event ServerSideImportCompleted As ServerSideImportCompletedEventHandler
    
    '''<remarks/>
    Public Event CreateDocumentUsingTemplateCompleted As CreateDocumentUsingTemplateCompletedEventHandler
    
    '''<remarks/>
    Public Event LockCompleted As LockCompletedEventHandler
    
    '''<remarks/>
    Public Event UnLockCompleted As UnLockCompletedEventHandler
    
    '''<remarks/>
    Public Event EmptyRecycleBinCompleted As EmptyRecycleBinCompletedEventHandler
    
    '''<remarks/>
    Public Event PurgeRecycleBinItemCompleted As PurgeRecycleBinItemCompletedEventHandler
    
    '''<remarks/>
    Public Event RestoreRecycleBinItemCompleted As RestoreRecycleBinItemCompletedEventHandler
    
End Class
