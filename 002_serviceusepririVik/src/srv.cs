#pragma warning disable 1591

namespace serviceuse.pririVik {
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System.Web.Services.Protocols;
    using System.Web.Services;
    using System.ComponentModel;
    
    
    [System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")]
    [System.Diagnostics.DebuggerStepThroughAttribute()]
    [System.ComponentModel.DesignerCategoryAttribute("code")]
    [System.Web.Services.WebServiceBindingAttribute(Name="srvSoap", Namespace="http://tempuri.org/")]
    public partial class srv : System.Web.Services.Protocols.SoapHttpClientProtocol {
        
        private System.Threading.SendOrPostCallback MaintenanceBeatOperationCompleted;
        
        private System.Threading.SendOrPostCallback ServerInfoOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAddInInfoOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAddInPartOperationCompleted;
        
        private System.Threading.SendOrPostCallback LogOutOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateTicketforUserOperationCompleted;
        
        private System.Threading.SendOrPostCallback AuthenticateUserOperationCompleted;
        
        private System.Threading.SendOrPostCallback isValidTicketOperationCompleted;
        
        private System.Threading.SendOrPostCallback UserExistsOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateFolderOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteFolderOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteDocumentOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteDocumentVersionOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetSubscribersOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddUserToFolderSubscribersOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddUserToDocumentSubscribersOperationCompleted;
        
        private System.Threading.SendOrPostCallback RemoveUserFromFolderSubscribersOperationCompleted;
        
        private System.Threading.SendOrPostCallback RemoveUserFromDocumentSubscribersOperationCompleted;
        
        private System.Threading.SendOrPostCallback FolderExistsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetSubFoldersCountOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetParentFolderIDsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFolderOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentVersionsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentAbstractOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentTextOnlyContentOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetVersionTextOnlyContentOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetDocumentTextOnlyContentOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetVersionTextOnlyContentOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentCommentsOperationCompleted;
        
        private System.Threading.SendOrPostCallback AssociationTypesOperationCompleted;
        
        private System.Threading.SendOrPostCallback AssociateDocumentOperationCompleted;
        
        private System.Threading.SendOrPostCallback RemoveAssociationOperationCompleted;
        
        private System.Threading.SendOrPostCallback AssociatedDocumentsOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddDocumentCommentOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteDocumentCommentOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentViewLogOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentReadLogHistoryOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentKeywordsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPropertySetsOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddPropertySetRowOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdatePropertySetRowOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePropertySetRowOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetOwnerOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetOwnerOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFolderRulesOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetFolderRulesOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateFolderPropertiesOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateDocumentPropertiesOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateDocumentProperties1OperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateDocumentTypeOperationCompleted;
        
        private System.Threading.SendOrPostCallback SubmitDocumentToFlowOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetDocumentCompletionStatusOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetDocumentImportanceOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetDocumentRetentionOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateDocumentKeywordsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAccessListOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAccessListHistoryOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetAccessListOperationCompleted;
        
        private System.Threading.SendOrPostCallback ApplyInheritedAccessListOperationCompleted;
        
        private System.Threading.SendOrPostCallback DocumentExistsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetSubscriptionsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFavoritesOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetMyDocumentsAndFoldersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetCheckedoutDocumentsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetRecentDocumentsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDownloadQueOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFoldersAndDocumentsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFoldersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFoldersAndDocuments1OperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFolders1OperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocuments1OperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFoldersByPageOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentsByPageOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFoldersAndDocumentsByPageOperationCompleted;
        
        private System.Threading.SendOrPostCallback MoveOperationCompleted;
        
        private System.Threading.SendOrPostCallback CopyOperationCompleted;
        
        private System.Threading.SendOrPostCallback DownloadZipOperationCompleted;
        
        private System.Threading.SendOrPostCallback DownloadDocumentOperationCompleted;
        
        private System.Threading.SendOrPostCallback DownloadDocumentVersionOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDownloadInfoOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateURLOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateUploadHandlerOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteUploadHandlerOperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadFileChunkOperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadTiffAsPDFOperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadTiffAsPDFWithHandlerOperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadDocumentWithHandlerOperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadDocumentWithHandler1OperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadDocumentWithHandler2OperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadDocumentOperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadDocument1OperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadDocument2OperationCompleted;
        
        private System.Threading.SendOrPostCallback UploadDocument3OperationCompleted;
        
        private System.Threading.SendOrPostCallback RegisterEmailOperationCompleted;
        
        private System.Threading.SendOrPostCallback ServerSideImportOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateDocumentUsingTemplateOperationCompleted;
        
        private System.Threading.SendOrPostCallback LockOperationCompleted;
        
        private System.Threading.SendOrPostCallback UnLockOperationCompleted;
        
        private System.Threading.SendOrPostCallback EmptyRecycleBinOperationCompleted;
        
        private System.Threading.SendOrPostCallback PurgeRecycleBinItemOperationCompleted;
        
        private System.Threading.SendOrPostCallback RestoreRecycleBinItemOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetRecycleBinContentOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDeleteLogOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetFolderCatalogOperationCompleted;
        
        private System.Threading.SendOrPostCallback getApplicationParametersOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDomainsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback ArchiveDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback UnarchiveDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback DomainExistsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDomainFlowsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetAllUsersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetCoWorkersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetUserOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateUserOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateUserProfileOperationCompleted;
        
        private System.Threading.SendOrPostCallback ChangeUserStatusOperationCompleted;
        
        private System.Threading.SendOrPostCallback ChangeUserPasswordOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateUserEmailOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateUserPreferencesOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteUserOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetUserGroupOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetGlobalGroupsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetLocalGroupsOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreateUserGroupOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeleteUsergroupOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdateUserGroupNameOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetUserGroupMembersOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddUsergroupMemberOperationCompleted;
        
        private System.Threading.SendOrPostCallback RemoveUsergroupMemberOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDomainMembersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetLocalUsersOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetManagersOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddUserAsDomainMemberOperationCompleted;
        
        private System.Threading.SendOrPostCallback RemoveUserFromDomainMembershipOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddUserGroupAsDomainMemberOperationCompleted;
        
        private System.Threading.SendOrPostCallback RemoveUserGroupFromDomainMembershipOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddManagerToDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback RemoveManagerFromDomainOperationCompleted;
        
        private System.Threading.SendOrPostCallback SearchOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetNextSearchPageOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPreviousSearchPageOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPropertySetDefinitionsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPropertySetDefinitions1OperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPropertySetFieldOptionsOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetPropertySetDefinitionOperationCompleted;
        
        private System.Threading.SendOrPostCallback CreatePropertySetDefinitionOperationCompleted;
        
        private System.Threading.SendOrPostCallback UpdatePropertySetDefinitionOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePropertySetDefinitionOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddPropertySetFieldOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetPropertySetLookupFieldParametersForMYSQLOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetPropertySetLookupFieldParametersForSQLServerOperationCompleted;
        
        private System.Threading.SendOrPostCallback SetPropertySetLookupFieldParametersForORACLEOperationCompleted;
        
        private System.Threading.SendOrPostCallback AddPropertySetFieldOptionOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePropertySetFieldOptionOperationCompleted;
        
        private System.Threading.SendOrPostCallback DeletePropertySetFieldOperationCompleted;
        
        private System.Threading.SendOrPostCallback GetDocumentTypesOperationCompleted;
        
        private bool useDefaultCredentialsSetExplicitly;
        
        public srv() {
            this.Url = global::serviceuse.Properties.Settings.Default.serviceuseCS_pririVik_srv;
            if ((this.IsLocalFileSystemWebService(this.Url) == true)) {
                this.UseDefaultCredentials = true;
                this.useDefaultCredentialsSetExplicitly = false;
            }
            else {
                this.useDefaultCredentialsSetExplicitly = true;
            }
        }
        
        public new string Url {
            get {
                return base.Url;
            }
            set {
                if ((((this.IsLocalFileSystemWebService(base.Url) == true) 
                            && (this.useDefaultCredentialsSetExplicitly == false)) 
                            && (this.IsLocalFileSystemWebService(value) == false))) {
                    base.UseDefaultCredentials = false;
                }
                base.Url = value;
            }
        }
        
        public new bool UseDefaultCredentials {
            get {
                return base.UseDefaultCredentials;
            }
            set {
                base.UseDefaultCredentials = value;
                this.useDefaultCredentialsSetExplicitly = true;
            }
        }
        
        public event MaintenanceBeatCompletedEventHandler MaintenanceBeatCompleted;
        
        public event ServerInfoCompletedEventHandler ServerInfoCompleted;
        
        public event GetAddInInfoCompletedEventHandler GetAddInInfoCompleted;
        
        public event GetAddInPartCompletedEventHandler GetAddInPartCompleted;
        
        public event LogOutCompletedEventHandler LogOutCompleted;
        
        public event CreateTicketforUserCompletedEventHandler CreateTicketforUserCompleted;
        
        public event AuthenticateUserCompletedEventHandler AuthenticateUserCompleted;
        
        public event isValidTicketCompletedEventHandler isValidTicketCompleted;
        
        public event UserExistsCompletedEventHandler UserExistsCompleted;
        
        public event CreateFolderCompletedEventHandler CreateFolderCompleted;
        
        public event DeleteFolderCompletedEventHandler DeleteFolderCompleted;
        
        public event DeleteDocumentCompletedEventHandler DeleteDocumentCompleted;
        
        public event DeleteDocumentVersionCompletedEventHandler DeleteDocumentVersionCompleted;
        
        public event GetSubscribersCompletedEventHandler GetSubscribersCompleted;
        
        public event AddUserToFolderSubscribersCompletedEventHandler AddUserToFolderSubscribersCompleted;
        
        public event AddUserToDocumentSubscribersCompletedEventHandler AddUserToDocumentSubscribersCompleted;
        
        public event RemoveUserFromFolderSubscribersCompletedEventHandler RemoveUserFromFolderSubscribersCompleted;
    }
}

#pragma warning restore 1591
