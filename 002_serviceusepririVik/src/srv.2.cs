namespace serviceuse.pririVik {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    
    
    /// <remarks/>
    public partial class srv : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        /// <remarks/>
        public event RemoveUserFromDocumentSubscribersCompletedEventHandler RemoveUserFromDocumentSubscribersCompleted;
        
        /// <remarks/>
        public event FolderExistsCompletedEventHandler FolderExistsCompleted;
        
        /// <remarks/>
        public event GetSubFoldersCountCompletedEventHandler GetSubFoldersCountCompleted;
        
        /// <remarks/>
        public event GetParentFolderIDsCompletedEventHandler GetParentFolderIDsCompleted;
        
        /// <remarks/>
        public event GetFolderCompletedEventHandler GetFolderCompleted;
        
        /// <remarks/>
        public event GetDocumentCompletedEventHandler GetDocumentCompleted;
        
        /// <remarks/>
        public event GetDocumentVersionsCompletedEventHandler GetDocumentVersionsCompleted;
        
        /// <remarks/>
        public event GetDocumentAbstractCompletedEventHandler GetDocumentAbstractCompleted;
        
        /// <remarks/>
        public event GetDocumentTextOnlyContentCompletedEventHandler GetDocumentTextOnlyContentCompleted;
        
        /// <remarks/>
        public event GetVersionTextOnlyContentCompletedEventHandler GetVersionTextOnlyContentCompleted;
        
        /// <remarks/>
        public event SetDocumentTextOnlyContentCompletedEventHandler SetDocumentTextOnlyContentCompleted;
        
        /// <remarks/>
        public event SetVersionTextOnlyContentCompletedEventHandler SetVersionTextOnlyContentCompleted;
        
        /// <remarks/>
        public event GetDocumentCommentsCompletedEventHandler GetDocumentCommentsCompleted;
        
        /// <remarks/>
        public event AssociationTypesCompletedEventHandler AssociationTypesCompleted;
        
        /// <remarks/>
        public event AssociateDocumentCompletedEventHandler AssociateDocumentCompleted;
        
        /// <remarks/>
        public event RemoveAssociationCompletedEventHandler RemoveAssociationCompleted;
        
        /// <remarks/>
        public event AssociatedDocumentsCompletedEventHandler AssociatedDocumentsCompleted;
        
        /// <remarks/>
        public event AddDocumentCommentCompletedEventHandler AddDocumentCommentCompleted;
        
        /// <remarks/>
        public event DeleteDocumentCommentCompletedEventHandler DeleteDocumentCommentCompleted;
        
        /// <remarks/>
        public event GetDocumentViewLogCompletedEventHandler GetDocumentViewLogCompleted;
        
        /// <remarks/>
        public event GetDocumentReadLogHistoryCompletedEventHandler GetDocumentReadLogHistoryCompleted;
        
        /// <remarks/>
        public event GetDocumentKeywordsCompletedEventHandler GetDocumentKeywordsCompleted;
        
        /// <remarks/>
        public event GetPropertySetsCompletedEventHandler GetPropertySetsCompleted;
        
        /// <remarks/>
        public event AddPropertySetRowCompletedEventHandler AddPropertySetRowCompleted;
        
        /// <remarks/>
        public event UpdatePropertySetRowCompletedEventHandler UpdatePropertySetRowCompleted;
        
        /// <remarks/>
        public event DeletePropertySetRowCompletedEventHandler DeletePropertySetRowCompleted;
        
        /// <remarks/>
        public event GetOwnerCompletedEventHandler GetOwnerCompleted;
        
        /// <remarks/>
        public event SetOwnerCompletedEventHandler SetOwnerCompleted;
        
        /// <remarks/>
        public event GetFolderRulesCompletedEventHandler GetFolderRulesCompleted;
        
        /// <remarks/>
        public event SetFolderRulesCompletedEventHandler SetFolderRulesCompleted;
        
        /// <remarks/>
        public event UpdateFolderPropertiesCompletedEventHandler UpdateFolderPropertiesCompleted;
        
        /// <remarks/>
        public event UpdateDocumentPropertiesCompletedEventHandler UpdateDocumentPropertiesCompleted;
        
        /// <remarks/>
        public event UpdateDocumentProperties1CompletedEventHandler UpdateDocumentProperties1Completed;
        
        /// <remarks/>
        public event UpdateDocumentTypeCompletedEventHandler UpdateDocumentTypeCompleted;
        
        /// <remarks/>
        public event SubmitDocumentToFlowCompletedEventHandler SubmitDocumentToFlowCompleted;
        
        /// <remarks/>
        public event SetDocumentCompletionStatusCompletedEventHandler SetDocumentCompletionStatusCompleted;
        
        /// <remarks/>
        public event SetDocumentImportanceCompletedEventHandler SetDocumentImportanceCompleted;
        
        /// <remarks/>
        public event SetDocumentRetentionCompletedEventHandler SetDocumentRetentionCompleted;
        
        /// <remarks/>
        public event UpdateDocumentKeywordsCompletedEventHandler UpdateDocumentKeywordsCompleted;
        
        /// <remarks/>
        public event GetAccessListCompletedEventHandler GetAccessListCompleted;
        
        /// <remarks/>
        public event GetAccessListHistoryCompletedEventHandler GetAccessListHistoryCompleted;
        
        /// <remarks/>
        public event SetAccessListCompletedEventHandler SetAccessListCompleted;
        
        /// <remarks/>
        public event ApplyInheritedAccessListCompletedEventHandler ApplyInheritedAccessListCompleted;
        
        /// <remarks/>
        public event DocumentExistsCompletedEventHandler DocumentExistsCompleted;
        
        /// <remarks/>
        public event GetDocumentsCompletedEventHandler GetDocumentsCompleted;
        
        /// <remarks/>
        public event GetSubscriptionsCompletedEventHandler GetSubscriptionsCompleted;
        
        /// <remarks/>
        public event GetFavoritesCompletedEventHandler GetFavoritesCompleted;
        
        /// <remarks/>
        public event GetMyDocumentsAndFoldersCompletedEventHandler GetMyDocumentsAndFoldersCompleted;
        
        /// <remarks/>
        public event GetCheckedoutDocumentsCompletedEventHandler GetCheckedoutDocumentsCompleted;
        
        /// <remarks/>
        public event GetRecentDocumentsCompletedEventHandler GetRecentDocumentsCompleted;
        
        /// <remarks/>
        public event GetDownloadQueCompletedEventHandler GetDownloadQueCompleted;
        
        /// <remarks/>
        public event GetFoldersAndDocumentsCompletedEventHandler GetFoldersAndDocumentsCompleted;
        
        /// <remarks/>
        public event GetFoldersCompletedEventHandler GetFoldersCompleted;
        
        /// <remarks/>
        public event GetFoldersAndDocuments1CompletedEventHandler GetFoldersAndDocuments1Completed;
        
        /// <remarks/>
        public event GetFolders1CompletedEventHandler GetFolders1Completed;
        
        /// <remarks/>
        public event GetDocuments1CompletedEventHandler GetDocuments1Completed;
        
        /// <remarks/>
        public event GetFoldersByPageCompletedEventHandler GetFoldersByPageCompleted;
        
        /// <remarks/>
        public event GetDocumentsByPageCompletedEventHandler GetDocumentsByPageCompleted;
        
        /// <remarks/>
        public event GetFoldersAndDocumentsByPageCompletedEventHandler GetFoldersAndDocumentsByPageCompleted;
        
        /// <remarks/>
        public event MoveCompletedEventHandler MoveCompleted;
        
        /// <remarks/>
        public event CopyCompletedEventHandler CopyCompleted;
        
        /// <remarks/>
        public event DownloadZipCompletedEventHandler DownloadZipCompleted;
        
        /// <remarks/>
        public event DownloadDocumentCompletedEventHandler DownloadDocumentCompleted;
        
        /// <remarks/>
        public event DownloadDocumentVersionCompletedEventHandler DownloadDocumentVersionCompleted;
        
        /// <remarks/>
        public event GetDownloadInfoCompletedEventHandler GetDownloadInfoCompleted;
        
        /// <remarks/>
        public event CreateURLCompletedEventHandler CreateURLCompleted;
        
        /// <remarks/>
        public event CreateUploadHandlerCompletedEventHandler CreateUploadHandlerCompleted;
        
        /// <remarks/>
        public event DeleteUploadHandlerCompletedEventHandler DeleteUploadHandlerCompleted;
        
        /// <remarks/>
        public event UploadFileChunkCompletedEventHandler UploadFileChunkCompleted;
        
        /// <remarks/>
        public event UploadTiffAsPDFCompletedEventHandler UploadTiffAsPDFCompleted;
        
        /// <remarks/>
        public event UploadTiffAsPDFWithHandlerCompletedEventHandler UploadTiffAsPDFWithHandlerCompleted;
        
        /// <remarks/>
        public event UploadDocumentWithHandlerCompletedEventHandler UploadDocumentWithHandlerCompleted;
        
        /// <remarks/>
        public event UploadDocumentWithHandler1CompletedEventHandler UploadDocumentWithHandler1Completed;
    }
}
