' Wraps remote SOAP operations as client methods on srv, which inherits SoapHttpClientProtocol.
' The operations change a user's subscriptions on folders and documents, test whether a folder
' exists, count subfolders, list parent folder IDs, and fetch folders, documents, versions and
' abstracts. Most operations come three ways: a blocking call through Invoke, a Begin/End pair
' around BeginInvoke and EndInvoke, and an event-based Async call through InvokeAsync whose
' handler raises a matching Completed event. Every path packs its arguments into an Object array
' in the web method's parameter order and returns element 0 of the reply cast to XmlNode, so
' callers get raw XML, not typed objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function BeginAddUserToDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns at once with the IAsyncResult that EndAddUserToDocumentSubscribers needs. Only
        ' the 13 array values are sent: ticket, path, user, then ten flags from ON_READ to
        ' ON_CHECKIN; callback and asyncState stay on the client. BeginInvoke finds the method
        ' metadata by the name string and maps the array by position, so the string and the value
        ' order must match the web method's declaration.
        Return Me.BeginInvoke("AddUserToDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserToDocumentSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits until the call started by the matching Begin call has finished, and
        ' rethrows any fault or transport error from it here, so failures appear at End rather
        ' than at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 holds the web method's return value; CType gives Nothing if the reply had no
        ' result element, so callers should check for Nothing before reading the node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserToDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean)
        ' Passing Nothing as userState means handlers cannot use UserState to tell apart
        ' overlapping calls of this operation.
        Me.AddUserToDocumentSubscribersAsync(AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserToDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal userState As Object)
        ' The completion delegate is created on the first async call and kept in the field, so
        ' later calls reuse the same delegate rather than binding a new one each time.
        If (Me.AddUserToDocumentSubscribersOperationCompleted Is Nothing) Then
            Me.AddUserToDocumentSubscribersOperationCompleted = AddressOf Me.OnAddUserToDocumentSubscribersOperationCompleted
        End If
        ' InvokeAsync returns at once. It captures the caller's synchronization context here and
        ' runs the stored delegate through it on completion, so in a Windows Forms app the
        ' Completed event fires on the UI thread that started the call.
        Me.InvokeAsync("AddUserToDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN}, Me.AddUserToDocumentSubscribersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Gets the InvokeCompletedEventArgs built by InvokeAsync and raises it again as the typed
    ''' AddUserToDocumentSubscribersCompleted event, so subscribers never deal with the untyped
    ''' callback argument.
    ''' </summary>
    Private Sub OnAddUserToDocumentSubscribersOperationCompleted(ByVal arg As Object)
        ' AddUserToDocumentSubscribersCompletedEvent is the hidden delegate field Visual Basic
        ' creates for the event. It is Nothing while no handler is attached, and then the outcome
        ' of the call, including any error, is dropped without notice.
        If (Not (Me.AddUserToDocumentSubscribersCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds for
            ' calls started by the Async overloads above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed on unchanged. Handlers should
            ' check Error and Cancelled before reading the result, because a failed call carries
            ' no reply.
            RaiseEvent AddUserToDocumentSubscribersCompleted(Me, New AddUserToDocumentSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserFromFolderSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveUserFromFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean) As System.Xml.XmlNode
        ' Blocks the calling thread until the server replies. The four values go out as
        ' AuthenticationTicket, FolderPath, UserName and IncludeSubObjects in that order, and a
        ' server fault comes back as a thrown SoapException.
        Dim results() As Object = Me.Invoke("RemoveUserFromFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, IncludeSubObjects})
        ' The XmlNode is returned as the server sent it; this method neither parses nor checks it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserFromFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same four values as the blocking form; only the trailing callback and
        ' asyncState differ, and they are not part of the request.
        Return Me.BeginInvoke("RemoveUserFromFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, IncludeSubObjects}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserFromFolderSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must get the IAsyncResult from BeginRemoveUserFromFolderSubscribers on this same proxy;
        ' calling it before the request finishes makes it wait for the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same extraction as the blocking form, so both paths give identical results for the same
        ' reply.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean)
        ' Forwards to the overload with a userState, which does the work.
        Me.RemoveUserFromFolderSubscribersAsync(AuthenticationTicket, FolderPath, UserName, IncludeSubObjects, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean, ByVal userState As Object)
        ' Lazy setup of the completion delegate, shared by every later
        ' RemoveUserFromFolderSubscribersAsync call on this proxy.
        If (Me.RemoveUserFromFolderSubscribersOperationCompleted Is Nothing) Then
            Me.RemoveUserFromFolderSubscribersOperationCompleted = AddressOf Me.OnRemoveUserFromFolderSubscribersOperationCompleted
        End If
        ' The userState is handed back through the Completed event's UserState, so a caller that
        ' starts several removals can match each result to its request.
        Me.InvokeAsync("RemoveUserFromFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, IncludeSubObjects}, Me.RemoveUserFromFolderSubscribersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion target stored in the field above; it runs once for each async call of this
    ''' operation.
    ''' </summary>
    Private Sub OnRemoveUserFromFolderSubscribersOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the result is discarded, so an Async call made before attaching a
        ' handler gives no visible outcome.
        If (Not (Me.RemoveUserFromFolderSubscribersCompletedEvent) Is Nothing) Then
            ' Untyped callback argument narrowed to the library's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome in the operation's own args type, so handlers of different
            ' operations get distinct argument types.
            RaiseEvent RemoveUserFromFolderSubscribersCompleted(Me, New RemoveUserFromFolderSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserFromDocumentSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveUserFromDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Three values this time, ticket, document path and user name, with no flag for
        ' sub-objects.
        Dim results() As Object = Me.Invoke("RemoveUserFromDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName})
        ' Returns the reply node unchanged; a missing result element gives Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserFromDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The method name string sent here must match the one used by the blocking call, since
        ' both look up the same web method.
        Return Me.BeginInvoke("RemoveUserFromDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserFromDocumentSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any error from the request surfaces here as an exception rather than from
        ' BeginRemoveUserFromDocumentSubscribers.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reply node returned as sent.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String)
        ' Nothing for userState means handlers see UserState as Nothing for calls made through
        ' this overload.
        Me.RemoveUserFromDocumentSubscribersAsync(AuthenticationTicket, DocumentPath, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal userState As Object)
        ' The delegate is built on first use only; if the field is already set, the existing
        ' delegate is reused.
        If (Me.RemoveUserFromDocumentSubscribersOperationCompleted Is Nothing) Then
            Me.RemoveUserFromDocumentSubscribersOperationCompleted = AddressOf Me.OnRemoveUserFromDocumentSubscribersOperationCompleted
        End If
        ' Returns at once; the outcome arrives only through
        ' RemoveUserFromDocumentSubscribersCompleted.
        Me.InvokeAsync("RemoveUserFromDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName}, Me.RemoveUserFromDocumentSubscribersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Bridges the untyped InvokeAsync callback to the typed event for this operation.
    ''' </summary>
    Private Sub OnRemoveUserFromDocumentSubscribersOperationCompleted(ByVal arg As Object)
        ' Skips all work when nobody listens.
        If (Not (Me.RemoveUserFromDocumentSubscribersCompletedEvent) Is Nothing) Then
            ' The cast is valid because InvokeAsync supplied this argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the thread chosen by the context captured when the call
            ' started.
            RaiseEvent RemoveUserFromDocumentSubscribersCompleted(Me, New RemoveUserFromDocumentSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FolderExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FolderExists(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends only the ticket and the path. The existence answer comes back inside the XmlNode,
        ' not as a Boolean, so callers have to read it from the XML.
        Dim results() As Object = Me.Invoke("FolderExists", New Object() {AuthenticationTicket, Path})
        ' Callers get the node itself; turning it into true or false is up to them.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginFolderExists(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin half of FolderExists; hold on to the returned IAsyncResult to finish the call.
        Return Me.BeginInvoke("FolderExists", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFolderExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits if the request is still running, then returns or throws.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the reply, cast to XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FolderExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Short form with no correlation state.
        Me.FolderExistsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FolderExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' First FolderExistsAsync call binds the delegate; later calls skip this branch.
        If (Me.FolderExistsOperationCompleted Is Nothing) Then
            Me.FolderExistsOperationCompleted = AddressOf Me.OnFolderExistsOperationCompleted
        End If
        ' Two values go out, in the same order as in the blocking FolderExists.
        Me.InvokeAsync("FolderExists", New Object() {AuthenticationTicket, Path}, Me.FolderExistsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises FolderExistsCompleted with the outcome of an async existence check.
    ''' </summary>
    Private Sub OnFolderExistsOperationCompleted(ByVal arg As Object)
        ' No handler means no event and the result is lost.
        If (Not (Me.FolderExistsCompletedEvent) Is Nothing) Then
            ' Narrowing needed to reach Results, Error, Cancelled and UserState.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this proxy as sender and the wrapped outcome as args.
            RaiseEvent FolderExistsCompleted(Me, New FolderExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSubFoldersCount", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSubFoldersCount(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Like FolderExists, takes a ticket and path, but asks for a subfolder count. The count
        ' arrives inside the XmlNode, not as a number.
        Dim results() As Object = Me.Invoke("GetSubFoldersCount", New Object() {AuthenticationTicket, Path})
        ' Any number must be parsed from the returned XML by the caller.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSubFoldersCount(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start; the request carries the same two values as the blocking form.
        Return Me.BeginInvoke("GetSubFoldersCount", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSubFoldersCount(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs with BeginGetSubFoldersCount; the IAsyncResult must come from that call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same extraction as the blocking form.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSubFoldersCountAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Delegates to the userState overload with Nothing.
        Me.GetSubFoldersCountAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSubFoldersCountAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazy binding of the completion delegate for this operation.
        If (Me.GetSubFoldersCountOperationCompleted Is Nothing) Then
            Me.GetSubFoldersCountOperationCompleted = AddressOf Me.OnGetSubFoldersCountOperationCompleted
        End If
        ' Request values match the blocking GetSubFoldersCount exactly.
        Me.InvokeAsync("GetSubFoldersCount", New Object() {AuthenticationTicket, Path}, Me.GetSubFoldersCountOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the InvokeAsync callback into the GetSubFoldersCountCompleted event.
    ''' </summary>
    Private Sub OnGetSubFoldersCountOperationCompleted(ByVal arg As Object)
        ' A missing subscriber drops the result.
        If (Not (Me.GetSubFoldersCountCompletedEvent) Is Nothing) Then
            ' Cast to the library's completion args type.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes on all four completion values unchanged.
            RaiseEvent GetSubFoldersCountCompleted(Me, New GetSubFoldersCountCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetParentFolderIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetParentFolderIDs(ByVal AuthenticationTicket As String, ByVal FolderID As Integer) As System.Xml.XmlNode
        ' Takes a numeric FolderID rather than a path, unlike the other folder queries here. The
        ' Integer is sent as an integer value, and the IDs return inside the XmlNode.
        Dim results() As Object = Me.Invoke("GetParentFolderIDs", New Object() {AuthenticationTicket, FolderID})
        ' Reply returned as an XmlNode; reading the individual IDs out of it is up to the caller.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetParentFolderIDs(ByVal AuthenticationTicket As String, ByVal FolderID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' FolderID goes out in the same position as in the blocking call.
        Return Me.BeginInvoke("GetParentFolderIDs", New Object() {AuthenticationTicket, FolderID}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetParentFolderIDs(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes BeginGetParentFolderIDs and rethrows any failure from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Returns the reply node from element 0.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetParentFolderIDsAsync(ByVal AuthenticationTicket As String, ByVal FolderID As Integer)
        ' Passes Nothing as the userState.
        Me.GetParentFolderIDsAsync(AuthenticationTicket, FolderID, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetParentFolderIDsAsync(ByVal AuthenticationTicket As String, ByVal FolderID As Integer, ByVal userState As Object)
        ' One delegate per proxy for this operation, created on first use.
        If (Me.GetParentFolderIDsOperationCompleted Is Nothing) Then
            Me.GetParentFolderIDsOperationCompleted = AddressOf Me.OnGetParentFolderIDsOperationCompleted
        End If
        ' Array order (ticket, FolderID) must match the web method's parameters.
        Me.InvokeAsync("GetParentFolderIDs", New Object() {AuthenticationTicket, FolderID}, Me.GetParentFolderIDsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for GetParentFolderIDsAsync.
    ''' </summary>
    Private Sub OnGetParentFolderIDsOperationCompleted(ByVal arg As Object)
        ' Nothing is raised unless a handler has been attached.
        If (Not (Me.GetParentFolderIDsCompletedEvent) Is Nothing) Then
            ' Gives access to Results and Error on the completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the outcome for GetParentFolderIDsCompleted handlers.
            RaiseEvent GetParentFolderIDsCompleted(Me, New GetParentFolderIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean) As System.Xml.XmlNode
        ' Six values. After the ticket and path come four Booleans, WithRules, withPropertySets,
        ' withSecurity and withOwner, which are sent with the request. Since they are matched by
        ' position, swapping two would send the wrong options silently.
        Dim results() As Object = Me.Invoke("GetFolder", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner})
        ' The folder description is returned as raw XML.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The four Booleans must stay in the same order as in the blocking call.
        Return Me.BeginInvoke("GetFolder", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFolder(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Ends the request begun by BeginGetFolder; faults are thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reply element 0 cast to XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean)
        ' Adds Nothing as userState and forwards all six values unchanged.
        Me.GetFolderAsync(AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal userState As Object)
        ' Binds the completion delegate once per proxy.
        If (Me.GetFolderOperationCompleted Is Nothing) Then
            Me.GetFolderOperationCompleted = AddressOf Me.OnGetFolderOperationCompleted
        End If
        ' The Boolean order here is the same as in GetFolder and BeginGetFolder.
        Me.InvokeAsync("GetFolder", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, Me.GetFolderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetFolderCompleted when an async folder fetch ends.
    ''' </summary>
    Private Sub OnGetFolderOperationCompleted(ByVal arg As Object)
        ' Result discarded when there are no handlers.
        If (Not (Me.GetFolderCompletedEvent) Is Nothing) Then
            ' Narrows to the completion args from InvokeAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers get results, error, cancel flag and userState together.
            RaiseEvent GetFolderCompleted(Me, New GetFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Same shape as GetFolder with different flags: withPropertySets, withSecurity, withOwner
        ' and withVersions, with no rules flag. The values cannot be copied over by position,
        ' because the third slot means WithRules in GetFolder but withPropertySets here.
        Dim results() As Object = Me.Invoke("GetDocument", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions})
        ' Returns the document description as raw XML.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Flag order matches the blocking GetDocument, not GetFolder.
        Return Me.BeginInvoke("GetDocument", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Throws here if the document request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Element 0 of the reply.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Forwards with Nothing as userState.
        Me.GetDocumentAsync(AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' First GetDocumentAsync call sets up the delegate.
        If (Me.GetDocumentOperationCompleted Is Nothing) Then
            Me.GetDocumentOperationCompleted = AddressOf Me.OnGetDocumentOperationCompleted
        End If
        ' Same six values in the same order as the blocking call.
        Me.InvokeAsync("GetDocument", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetDocumentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Relays the async outcome to GetDocumentCompleted.
    ''' </summary>
    Private Sub OnGetDocumentOperationCompleted(ByVal arg As Object)
        ' Skipped when there are no subscribers.
        If (Not (Me.GetDocumentCompletedEvent) Is Nothing) Then
            ' Cast to the library's completion args.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised on the context captured when GetDocumentAsync was called.
            RaiseEvent GetDocumentCompleted(Me, New GetDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentVersions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentVersions(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Takes only ticket and path. The version list returns inside the XmlNode.
        Dim results() As Object = Me.Invoke("GetDocumentVersions", New Object() {AuthenticationTicket, Path})
        ' Callers read the versions out of the returned node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentVersions(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the version query without blocking.
        Return Me.BeginInvoke("GetDocumentVersions", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocumentVersions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Needs the IAsyncResult from BeginGetDocumentVersions.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Reply node from element 0.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentVersionsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with no correlation state.
        Me.GetDocumentVersionsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentVersionsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazy delegate setup, as for each async operation here.
        If (Me.GetDocumentVersionsOperationCompleted Is Nothing) Then
            Me.GetDocumentVersionsOperationCompleted = AddressOf Me.OnGetDocumentVersionsOperationCompleted
        End If
        ' Two values sent, ticket then path.
        Me.InvokeAsync("GetDocumentVersions", New Object() {AuthenticationTicket, Path}, Me.GetDocumentVersionsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion relay for GetDocumentVersionsAsync.
    ''' </summary>
    Private Sub OnGetDocumentVersionsOperationCompleted(ByVal arg As Object)
        ' Result dropped when no handler listens.
        If (Not (Me.GetDocumentVersionsCompletedEvent) Is Nothing) Then
            ' Narrows the callback argument.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetDocumentVersionsCompleted with the wrapped outcome.
            RaiseEvent GetDocumentVersionsCompleted(Me, New GetDocumentVersionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentAbstract", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentAbstract(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer) As System.Xml.XmlNode
        ' Third value is VersionNumber, an Integer that picks which version's abstract the server
        ' returns; it is sent as given, with no check here on its range.
        Dim results() As Object = Me.Invoke("GetDocumentAbstract", New Object() {AuthenticationTicket, Path, VersionNumber})
        ' Abstract returned as raw XML in element 0.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocumentAbstract(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form; the three request values keep the same order as in GetDocumentAbstract.
        Return Me.BeginInvoke("GetDocumentAbstract", New Object() {AuthenticationTicket, Path, VersionNumber}, callback, asyncState)
    End Function
    
End Class
