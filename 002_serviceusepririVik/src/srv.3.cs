/*
 * Declares part of a SOAP web-service client that inherits its transport from
 * SoapHttpClientProtocol, so the inherited settings such as Url, Timeout and Credentials apply to
 * every request it sends. This part declares a long list of public completion events and one
 * service operation, MaintenanceBeat. MaintenanceBeat sends a blocking SOAP request with no
 * arguments through the inherited Invoke and discards any reply body. MaintenanceBeatAsync takes
 * no arguments and only forwards to its one-argument overload with null. The events share no data
 * with MaintenanceBeat; each one only keeps its own list of subscribed handlers on the client
 * instance.
 */
namespace serviceuse.pririVik {
    using System.Web.Services;
    using System.Web.Services.Protocols;
    using System.Xml.Serialization;
    using System.ComponentModel;
    
    
    public partial class srv : System.Web.Services.Protocols.SoapHttpClientProtocol {
        /// <summary>
        /// Each event below is a field-like event, so += and -= add or remove handlers on this
        /// client instance only. A handler attached to one srv object is not seen by another srv
        /// object.
        /// </summary>
        public event UploadDocumentWithHandler2CompletedEventHandler UploadDocumentWithHandler2Completed;
        
        /// <summary>
        /// UploadDocumentCompleted, UploadDocument1Completed, UploadDocument2Completed and
        /// UploadDocument3Completed are four separate events with separate delegate types and
        /// separate handler lists. Subscribing to one of them does not subscribe to the others.
        /// </summary>
        public event UploadDocumentCompletedEventHandler UploadDocumentCompleted;
        
        public event UploadDocument1CompletedEventHandler UploadDocument1Completed;
        
        public event UploadDocument2CompletedEventHandler UploadDocument2Completed;
        
        public event UploadDocument3CompletedEventHandler UploadDocument3Completed;
        
        public event RegisterEmailCompletedEventHandler RegisterEmailCompleted;
        
        public event ServerSideImportCompletedEventHandler ServerSideImportCompleted;
        
        public event CreateDocumentUsingTemplateCompletedEventHandler CreateDocumentUsingTemplateCompleted;
        
        public event LockCompletedEventHandler LockCompleted;
        
        public event UnLockCompletedEventHandler UnLockCompleted;
        
        public event EmptyRecycleBinCompletedEventHandler EmptyRecycleBinCompleted;
        
        public event PurgeRecycleBinItemCompletedEventHandler PurgeRecycleBinItemCompleted;
        
        public event RestoreRecycleBinItemCompletedEventHandler RestoreRecycleBinItemCompleted;
        
        public event GetRecycleBinContentCompletedEventHandler GetRecycleBinContentCompleted;
        
        public event GetDeleteLogCompletedEventHandler GetDeleteLogCompleted;
        
        public event GetFolderCatalogCompletedEventHandler GetFolderCatalogCompleted;
        
        public event getApplicationParametersCompletedEventHandler getApplicationParametersCompleted;
        
        public event CreateDomainCompletedEventHandler CreateDomainCompleted;
        
        public event DeleteDomainCompletedEventHandler DeleteDomainCompleted;
        
        public event GetDomainsCompletedEventHandler GetDomainsCompleted;
        
        public event GetDomainCompletedEventHandler GetDomainCompleted;
        
        public event UpdateDomainCompletedEventHandler UpdateDomainCompleted;
        
        public event ArchiveDomainCompletedEventHandler ArchiveDomainCompleted;
        
        public event UnarchiveDomainCompletedEventHandler UnarchiveDomainCompleted;
        
        public event DomainExistsCompletedEventHandler DomainExistsCompleted;
        
        public event GetDomainFlowsCompletedEventHandler GetDomainFlowsCompleted;
        
        public event GetAllUsersCompletedEventHandler GetAllUsersCompleted;
        
        public event GetCoWorkersCompletedEventHandler GetCoWorkersCompleted;
        
        public event GetUserCompletedEventHandler GetUserCompleted;
        
        public event CreateUserCompletedEventHandler CreateUserCompleted;
        
        public event UpdateUserProfileCompletedEventHandler UpdateUserProfileCompleted;
        
        public event ChangeUserStatusCompletedEventHandler ChangeUserStatusCompleted;
        
        public event ChangeUserPasswordCompletedEventHandler ChangeUserPasswordCompleted;
        
        public event UpdateUserEmailCompletedEventHandler UpdateUserEmailCompleted;
        
        public event UpdateUserPreferencesCompletedEventHandler UpdateUserPreferencesCompleted;
        
        public event DeleteUserCompletedEventHandler DeleteUserCompleted;
        
        public event GetUserGroupCompletedEventHandler GetUserGroupCompleted;
        
        public event GetGlobalGroupsCompletedEventHandler GetGlobalGroupsCompleted;
        
        public event GetLocalGroupsCompletedEventHandler GetLocalGroupsCompleted;
        
        public event CreateUserGroupCompletedEventHandler CreateUserGroupCompleted;
        
        public event DeleteUsergroupCompletedEventHandler DeleteUsergroupCompleted;
        
        public event UpdateUserGroupNameCompletedEventHandler UpdateUserGroupNameCompleted;
        
        public event GetUserGroupMembersCompletedEventHandler GetUserGroupMembersCompleted;
        
        public event AddUsergroupMemberCompletedEventHandler AddUsergroupMemberCompleted;
        
        public event RemoveUsergroupMemberCompletedEventHandler RemoveUsergroupMemberCompleted;
        
        public event GetDomainMembersCompletedEventHandler GetDomainMembersCompleted;
        
        public event GetLocalUsersCompletedEventHandler GetLocalUsersCompleted;
        
        public event GetManagersCompletedEventHandler GetManagersCompleted;
        
        public event AddUserAsDomainMemberCompletedEventHandler AddUserAsDomainMemberCompleted;
        
        public event RemoveUserFromDomainMembershipCompletedEventHandler RemoveUserFromDomainMembershipCompleted;
        
        public event AddUserGroupAsDomainMemberCompletedEventHandler AddUserGroupAsDomainMemberCompleted;
        
        public event RemoveUserGroupFromDomainMembershipCompletedEventHandler RemoveUserGroupFromDomainMembershipCompleted;
        
        public event AddManagerToDomainCompletedEventHandler AddManagerToDomainCompleted;
        
        public event RemoveManagerFromDomainCompletedEventHandler RemoveManagerFromDomainCompleted;
        
        /// <summary>
        /// The three search events are independent of each other. A caller that wants to observe
        /// both the first result page and later page turns must subscribe to each event it cares
        /// about.
        /// </summary>
        public event SearchCompletedEventHandler SearchCompleted;
        
        public event GetNextSearchPageCompletedEventHandler GetNextSearchPageCompleted;
        
        public event GetPreviousSearchPageCompletedEventHandler GetPreviousSearchPageCompleted;
        
        public event GetPropertySetDefinitionsCompletedEventHandler GetPropertySetDefinitionsCompleted;
        
        /// <summary>
        /// GetPropertySetDefinitions1Completed differs from GetPropertySetDefinitionsCompleted only
        /// in the digit in its name, but it has its own delegate type and handler list. A handler
        /// added to one event is never called through the other.
        /// </summary>
        public event GetPropertySetDefinitions1CompletedEventHandler GetPropertySetDefinitions1Completed;
        
        public event GetPropertySetFieldOptionsCompletedEventHandler GetPropertySetFieldOptionsCompleted;
        
        public event GetPropertySetDefinitionCompletedEventHandler GetPropertySetDefinitionCompleted;
        
        public event CreatePropertySetDefinitionCompletedEventHandler CreatePropertySetDefinitionCompleted;
        
        public event UpdatePropertySetDefinitionCompletedEventHandler UpdatePropertySetDefinitionCompleted;
        
        public event DeletePropertySetDefinitionCompletedEventHandler DeletePropertySetDefinitionCompleted;
        
        public event AddPropertySetFieldCompletedEventHandler AddPropertySetFieldCompleted;
        
        /// <summary>
        /// Three parallel events follow, one for each database kind named in them. A caller must
        /// subscribe to the event that matches the database kind it uses.
        /// </summary>
        public event SetPropertySetLookupFieldParametersForMYSQLCompletedEventHandler SetPropertySetLookupFieldParametersForMYSQLCompleted;
        
        public event SetPropertySetLookupFieldParametersForSQLServerCompletedEventHandler SetPropertySetLookupFieldParametersForSQLServerCompleted;
        
        public event SetPropertySetLookupFieldParametersForORACLECompletedEventHandler SetPropertySetLookupFieldParametersForORACLECompleted;
        
        public event AddPropertySetFieldOptionCompletedEventHandler AddPropertySetFieldOptionCompleted;
        
        public event DeletePropertySetFieldOptionCompletedEventHandler DeletePropertySetFieldOptionCompleted;
        
        public event DeletePropertySetFieldCompletedEventHandler DeletePropertySetFieldCompleted;
        
        public event GetDocumentTypesCompletedEventHandler GetDocumentTypesCompleted;
        
        /// <summary>
        /// The first argument is the SOAPAction header value. Literal use together with Wrapped
        /// parameter style means the request body is a single MaintenanceBeat element in the
        /// request namespace. That element has no children because the method takes no parameters.
        /// By the framework default, the reply is read from a MaintenanceBeatResponse element in
        /// the response namespace.
        /// </summary>
        [System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MaintenanceBeat", RequestNamespace="http://tempuri.org/", ResponseNamespace="http://tempuri.org/", Use=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)]
        public void MaintenanceBeat() {
            // Invoke blocks until the reply arrives. The empty array matches the method's zero
            // parameters, because Invoke expects one array slot per parameter in declaration
            // order. The result array Invoke returns is dropped because the method is void. A SOAP
            // fault from the server is thrown as SoapException, and a transport failure surfaces
            // as WebException, so callers must catch these themselves.
            this.Invoke("MaintenanceBeat", new object[0]);
        }
        
        /// <summary>
        /// This overload takes no arguments, so it suits callers that have nothing to pass along
        /// with the call. It returns nothing, so the caller gets no result back from this call.
        /// </summary>
        public void MaintenanceBeatAsync() {
            // Passing null fills the only argument of the overload it calls. Any outcome of the
            // request depends entirely on how that overload handles it.
            this.MaintenanceBeatAsync(null);
        }
    }
}
