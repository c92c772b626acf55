' Declares the public events of a partial class that derives from SoapHttpClientProtocol, the
' framework base for SOAP-over-HTTP client proxies, which supplies the endpoint URL, the transport
' and asynchronous invocation. Each event has its own handler delegate type, so a subscriber
' receives only the argument shape of that delegate. Callers attach handlers with AddHandler, or
' with a WithEvents variable and Handles. Option Strict Off allows late binding and implicit
' narrowing conversions in this file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each Public Event creates its own private delegate field. RaiseEvent on an event that has no
    ''' handlers does nothing, so nothing here requires a subscriber to be attached.
    ''' </summary>
    Public Event GetRecycleBinContentCompleted As GetRecycleBinContentCompletedEventHandler
    
    Public Event GetDeleteLogCompleted As GetDeleteLogCompletedEventHandler
    
    Public Event GetFolderCatalogCompleted As GetFolderCatalogCompletedEventHandler
    
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive, so code that writes
    ''' GetApplicationParametersCompleted still binds to this lowercase-initial event.
    ''' </summary>
    Public Event getApplicationParametersCompleted As getApplicationParametersCompletedEventHandler
    
    Public Event CreateDomainCompleted As CreateDomainCompletedEventHandler
    
    Public Event DeleteDomainCompleted As DeleteDomainCompletedEventHandler
    
    Public Event GetDomainsCompleted As GetDomainsCompletedEventHandler
    
    Public Event GetDomainCompleted As GetDomainCompletedEventHandler
    
    Public Event UpdateDomainCompleted As UpdateDomainCompletedEventHandler
    
    Public Event ArchiveDomainCompleted As ArchiveDomainCompletedEventHandler
    
    Public Event UnarchiveDomainCompleted As UnarchiveDomainCompletedEventHandler
    
    Public Event DomainExistsCompleted As DomainExistsCompletedEventHandler
    
    Public Event GetDomainFlowsCompleted As GetDomainFlowsCompletedEventHandler
    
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
    
    Public Event GetUserGroupCompleted As GetUserGroupCompletedEventHandler
    
    Public Event GetGlobalGroupsCompleted As GetGlobalGroupsCompletedEventHandler
    
    Public Event GetLocalGroupsCompleted As GetLocalGroupsCompletedEventHandler
    
    Public Event CreateUserGroupCompleted As CreateUserGroupCompletedEventHandler
    
    ''' <summary>
    ''' The casing differs from CreateUserGroupCompleted, but because names are not case-sensitive,
    ''' a reference to DeleteUserGroupCompleted resolves to this event.
    ''' </summary>
    Public Event DeleteUsergroupCompleted As DeleteUsergroupCompletedEventHandler
    
    Public Event UpdateUserGroupNameCompleted As UpdateUserGroupNameCompletedEventHandler
    
    Public Event GetUserGroupMembersCompleted As GetUserGroupMembersCompletedEventHandler
    
    Public Event AddUsergroupMemberCompleted As AddUsergroupMemberCompletedEventHandler
    
    Public Event RemoveUsergroupMemberCompleted As RemoveUsergroupMemberCompletedEventHandler
    
    Public Event GetDomainMembersCompleted As GetDomainMembersCompletedEventHandler
    
    Public Event GetLocalUsersCompleted As GetLocalUsersCompletedEventHandler
    
    Public Event GetManagersCompleted As GetManagersCompletedEventHandler
    
    Public Event AddUserAsDomainMemberCompleted As AddUserAsDomainMemberCompletedEventHandler
    
    Public Event RemoveUserFromDomainMembershipCompleted As RemoveUserFromDomainMembershipCompletedEventHandler
    
    Public Event AddUserGroupAsDomainMemberCompleted As AddUserGroupAsDomainMemberCompletedEventHandler
    
    Public Event RemoveUserGroupFromDomainMembershipCompleted As RemoveUserGroupFromDomainMembershipCompletedEventHandler
    
    Public Event AddManagerToDomainCompleted As AddManagerToDomainCompletedEventHandler
    
    Public Event RemoveManagerFromDomainCompleted As RemoveManagerFromDomainCompletedEventHandler
    
    ''' <summary>
    ''' SearchCompleted, GetNextSearchPageCompleted and GetPreviousSearchPageCompleted are three
    ''' independent events. A handler attached to one is not called when either of the others is
    ''' raised.
    ''' </summary>
    Public Event SearchCompleted As SearchCompletedEventHandler
    
    Public Event GetNextSearchPageCompleted As GetNextSearchPageCompletedEventHandler
    
    Public Event GetPreviousSearchPageCompleted As GetPreviousSearchPageCompletedEventHandler
    
    Public Event GetPropertySetDefinitionsCompleted As GetPropertySetDefinitionsCompletedEventHandler
    
    ''' <summary>
    ''' This event is separate from GetPropertySetDefinitionsCompleted and has its own delegate
    ''' type, so handlers for that event do not receive this one.
    ''' </summary>
    Public Event GetPropertySetDefinitions1Completed As GetPropertySetDefinitions1CompletedEventHandler
    
    Public Event GetPropertySetFieldOptionsCompleted As GetPropertySetFieldOptionsCompletedEventHandler
    
    Public Event GetPropertySetDefinitionCompleted As GetPropertySetDefinitionCompletedEventHandler
    
    Public Event CreatePropertySetDefinitionCompleted As CreatePropertySetDefinitionCompletedEventHandler
    
    Public Event UpdatePropertySetDefinitionCompleted As UpdatePropertySetDefinitionCompletedEventHandler
    
    ''' <summary>
    ''' A handler for this event must match the signature of
    ''' DeletePropertySetDefinitionCompletedEventHandler, otherwise AddHandler fails to compile.
    ''' With Option Strict Off, relaxed delegate conversion still accepts a method whose parameters
    ''' are wider or omitted.
    ''' </summary>
    Public Event DeletePropertySetDefinitionCompleted As DeletePropertySetDefinitionCompletedEventHandler
    
End Class
