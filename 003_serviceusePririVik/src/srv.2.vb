' Declares the completion events of a SOAP-over-HTTP client proxy class, which derives from
' SoapHttpClientProtocol and so inherits that library's Url, Timeout, Credentials and request
' machinery. Each Public Event is typed by its own handler delegate, so a subscriber attached with
' AddHandler, or through a WithEvents field and a Handles clause, receives whatever arguments that
' delegate defines for the single operation named in the event. The file holds declarations only:
' nothing here raises an event, and a RaiseEvent on an event with no handlers attached does
' nothing. Option Strict Off permits late binding and implicit narrowing conversions in this file,
' while Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' When this event is raised, every attached handler runs synchronously on the raising thread,
    ''' in the order the handlers were attached, because a VB event is backed by a multicast
    ''' delegate.
    ''' </summary>
    Public Event GetAddInInfoCompleted As GetAddInInfoCompletedEventHandler
    
    Public Event GetAddInPartCompleted As GetAddInPartCompletedEventHandler
    
    Public Event LogOutCompleted As LogOutCompletedEventHandler
    
    Public Event CreateTicketforUserCompleted As CreateTicketforUserCompletedEventHandler
    
    ''' <summary>
    ''' AuthenticateUserCompleted and the ticket events below are independent, so a handler attached
    ''' to one never observes the completion of another operation.
    ''' </summary>
    Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
    
    ''' <summary>
    ''' VB identifiers are case-insensitive, so this lowercase name would collide with any other
    ''' member of the class spelled IsValidTicketCompleted.
    ''' </summary>
    Public Event isValidTicketCompleted As isValidTicketCompletedEventHandler
    
    Public Event UserExistsCompleted As UserExistsCompletedEventHandler
    
    Public Event CreateFolderCompleted As CreateFolderCompletedEventHandler
    
    Public Event DeleteFolderCompleted As DeleteFolderCompletedEventHandler
    
    Public Event DeleteDocumentCompleted As DeleteDocumentCompletedEventHandler
    
    Public Event DeleteDocumentVersionCompleted As DeleteDocumentVersionCompletedEventHandler
    
    Public Event GetSubscribersCompleted As GetSubscribersCompletedEventHandler
    
    Public Event AddUserToFolderSubscribersCompleted As AddUserToFolderSubscribersCompletedEventHandler
    
    Public Event AddUserToDocumentSubscribersCompleted As AddUserToDocumentSubscribersCompletedEventHandler
    
    Public Event RemoveUserFromFolderSubscribersCompleted As RemoveUserFromFolderSubscribersCompletedEventHandler
    
    Public Event RemoveUserFromDocumentSubscribersCompleted As RemoveUserFromDocumentSubscribersCompletedEventHandler
    
    Public Event FolderExistsCompleted As FolderExistsCompletedEventHandler
    
    Public Event GetSubFoldersCountCompleted As GetSubFoldersCountCompletedEventHandler
    
    Public Event GetParentFolderIDsCompleted As GetParentFolderIDsCompletedEventHandler
    
    Public Event GetFolderCompleted As GetFolderCompletedEventHandler
    
    ''' <summary>
    ''' GetDocumentCompleted and GetDocumentsCompleted further down are different events despite the
    ''' similar names, and each needs its own handler.
    ''' </summary>
    Public Event GetDocumentCompleted As GetDocumentCompletedEventHandler
    
    Public Event GetDocumentVersionsCompleted As GetDocumentVersionsCompletedEventHandler
    
    Public Event GetDocumentAbstractCompleted As GetDocumentAbstractCompletedEventHandler
    
    Public Event GetDocumentTextOnlyContentCompleted As GetDocumentTextOnlyContentCompletedEventHandler
    
    Public Event GetVersionTextOnlyContentCompleted As GetVersionTextOnlyContentCompletedEventHandler
    
    Public Event SetDocumentTextOnlyContentCompleted As SetDocumentTextOnlyContentCompletedEventHandler
    
    Public Event SetVersionTextOnlyContentCompleted As SetVersionTextOnlyContentCompletedEventHandler
    
    Public Event GetDocumentCommentsCompleted As GetDocumentCommentsCompletedEventHandler
    
    Public Event AssociationTypesCompleted As AssociationTypesCompletedEventHandler
    
    Public Event AssociateDocumentCompleted As AssociateDocumentCompletedEventHandler
    
    Public Event RemoveAssociationCompleted As RemoveAssociationCompletedEventHandler
    
    Public Event AssociatedDocumentsCompleted As AssociatedDocumentsCompletedEventHandler
    
    Public Event AddDocumentCommentCompleted As AddDocumentCommentCompletedEventHandler
    
    Public Event DeleteDocumentCommentCompleted As DeleteDocumentCommentCompletedEventHandler
    
    Public Event GetDocumentViewLogCompleted As GetDocumentViewLogCompletedEventHandler
    
    Public Event GetDocumentReadLogHistoryCompleted As GetDocumentReadLogHistoryCompletedEventHandler
    
    Public Event GetDocumentKeywordsCompleted As GetDocumentKeywordsCompletedEventHandler
    
    Public Event GetPropertySetsCompleted As GetPropertySetsCompletedEventHandler
    
    Public Event AddPropertySetRowCompleted As AddPropertySetRowCompletedEventHandler
    
    Public Event UpdatePropertySetRowCompleted As UpdatePropertySetRowCompletedEventHandler
    
    Public Event DeletePropertySetRowCompleted As DeletePropertySetRowCompletedEventHandler
    
    Public Event GetOwnerCompleted As GetOwnerCompletedEventHandler
    
    Public Event SetOwnerCompleted As SetOwnerCompletedEventHandler
    
    Public Event GetFolderRulesCompleted As GetFolderRulesCompletedEventHandler
    
    Public Event SetFolderRulesCompleted As SetFolderRulesCompletedEventHandler
    
    Public Event UpdateFolderPropertiesCompleted As UpdateFolderPropertiesCompletedEventHandler
    
    Public Event UpdateDocumentPropertiesCompleted As UpdateDocumentPropertiesCompletedEventHandler
    
    ''' <summary>
    ''' This is a separate event from UpdateDocumentPropertiesCompleted above. Attaching a handler
    ''' to one does not subscribe it to the other, so code that invokes both operations must attach
    ''' a handler to each.
    ''' </summary>
    Public Event UpdateDocumentProperties1Completed As UpdateDocumentProperties1CompletedEventHandler
    
    Public Event UpdateDocumentTypeCompleted As UpdateDocumentTypeCompletedEventHandler
    
    Public Event SubmitDocumentToFlowCompleted As SubmitDocumentToFlowCompletedEventHandler
    
    Public Event SetDocumentCompletionStatusCompleted As SetDocumentCompletionStatusCompletedEventHandler
    
    Public Event SetDocumentImportanceCompleted As SetDocumentImportanceCompletedEventHandler
    
    Public Event SetDocumentRetentionCompleted As SetDocumentRetentionCompletedEventHandler
    
    Public Event UpdateDocumentKeywordsCompleted As UpdateDocumentKeywordsCompletedEventHandler
    
    Public Event GetAccessListCompleted As GetAccessListCompletedEventHandler
    
    Public Event GetAccessListHistoryCompleted As GetAccessListHistoryCompletedEventHandler
    
    ''' <summary>
    ''' SetAccessListCompleted and ApplyInheritedAccessListCompleted are raised independently, so no
    ''' ordering between them follows from these declarations.
    ''' </summary>
    Public Event SetAccessListCompleted As SetAccessListCompletedEventHandler
    
    Public Event ApplyInheritedAccessListCompleted As ApplyInheritedAccessListCompletedEventHandler
    
    Public Event DocumentExistsCompleted As DocumentExistsCompletedEventHandler
    
    Public Event GetDocumentsCompleted As GetDocumentsCompletedEventHandler
    
    Public Event GetSubscriptionsCompleted As GetSubscriptionsCompletedEventHandler
    
    Public Event GetFavoritesCompleted As GetFavoritesCompletedEventHandler
    
    ''' <summary>
    ''' VB resolves event names at compile time, so renaming or removing any event in this list
    ''' breaks every Handles clause or AddHandler statement that refers to it.
    ''' </summary>
    Public Event GetMyDocumentsAndFoldersCompleted As GetMyDocumentsAndFoldersCompletedEventHandler

End Class
