' Declares the completion events of srv, a SOAP web-service client class that inherits request
' sending, XML serialization and URL handling from the .NET SoapHttpClientProtocol base class.
' Every member is a Public Event typed by a delegate named after that event, so callers subscribe
' only to the operations whose results they want. The events cover server and add-in information,
' sessions and tickets, users, folders, documents and versions, subscribers, comments,
' associations, logs, keywords, property sets, ownership, folder rules, properties and flow
' submission. Option Strict Off permits late binding and implicit narrowing conversions, while
' Option Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each Completed event here matches one service call and has its own handler delegate
    ''' type, so handlers subscribe per call. Attaching to one event never reports completion of
    ''' any other call.
    ''' </summary>
    Public Event ServerInfoCompleted As ServerInfoCompletedEventHandler
    
    ''' <summary>
    ''' In Visual Basic, RaiseEvent on an event with no attached handlers does nothing and throws no
    ''' error, so a caller that starts an operation without subscribing simply receives no
    ''' notification.
    ''' </summary>
    Public Event GetAddInInfoCompleted As GetAddInInfoCompletedEventHandler
    
    Public Event GetAddInPartCompleted As GetAddInPartCompletedEventHandler
    
    ''' <summary>
    ''' These are instance events, so a handler hears only about calls made through the srv
    ''' object it was attached to. Another srv instance raises its own events separately.
    ''' </summary>
    Public Event LogOutCompleted As LogOutCompletedEventHandler
    
    ''' <summary>
    ''' Handlers attach with AddHandler, or by declaring a WithEvents field of type srv and marking
    ''' a method with Handles; the handler's signature must be compatible with the event's delegate
    ''' type or the compiler rejects it.
    ''' </summary>
    Public Event CreateTicketforUserCompleted As CreateTicketforUserCompletedEventHandler
    
    Public Event AuthenticateUserCompleted As AuthenticateUserCompletedEventHandler
    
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
    
    ''' <summary>
    ''' Each event is multicast: several handlers may attach to the same event, and when it is
    ''' raised they run one after another in the order they were added.
    ''' </summary>
    Public Event FolderExistsCompleted As FolderExistsCompletedEventHandler
    
    Public Event GetSubFoldersCountCompleted As GetSubFoldersCountCompletedEventHandler
    
    Public Event GetParentFolderIDsCompleted As GetParentFolderIDsCompletedEventHandler
    
    Public Event GetFolderCompleted As GetFolderCompletedEventHandler
    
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
    
    ''' <summary>
    ''' Detach handlers with RemoveHandler when a listener is discarded, because the srv instance
    ''' keeps a reference to each attached handler's target and so keeps that object alive while the
    ''' srv object is reachable.
    ''' </summary>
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
    ''' This is a separate event from UpdateDocumentPropertiesCompleted, with its own delegate
    ''' type. A handler attached to one is not called for the other, so code that needs both
    ''' must attach to both.
    ''' </summary>
    Public Event UpdateDocumentProperties1Completed As UpdateDocumentProperties1CompletedEventHandler
    
    Public Event UpdateDocumentTypeCompleted As UpdateDocumentTypeCompletedEventHandler
    
    ''' <summary>
    ''' Adding an event for another service call follows the same pattern used throughout: one
    ''' Public Event per call, each with its own delegate type.
    ''' </summary>
    Public Event SubmitDocumentToFlowCompleted As SubmitDocumentToFlowCompletedEventHandler
    
End Class
