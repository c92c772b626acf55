' Acts as a SOAP client proxy for a remote service that authenticates users, checks tickets, looks
' up users, manages folders, documents and document versions, and manages change subscribers; each
' operation hands back the raw XmlNode of the response. Operations come in up to three forms: a
' blocking call through Invoke, a Begin/End pair on the IAsyncResult pattern, and an event-based
' XxxAsync call that ends by raising XxxCompleted. On the event-based path, XxxAsync caches a
' completion delegate in a per-operation field and calls InvokeAsync. The library then calls the
' private OnXxxOperationCompleted handler, which repackages the library's completion arguments
' into an operation-specific event args object. Every operation except AuthenticateUser passes an
' AuthenticationTicket string as its first argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Completion callback that InvokeAsync uses for the CreateTicketforUser operation; it runs
    ''' once for each finished asynchronous call, after the library has collected the result or the
    ''' error.
    ''' </summary>
    Private Sub OnCreateTicketforUserOperationCompleted(ByVal arg As Object)
        ' Testing the implicit CreateTicketforUserCompletedEvent backing field means the cast and
        ' the construction of the event args happen only when at least one handler is attached.
        If (Not (Me.CreateTicketforUserCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes back an InvokeCompletedEventArgs as the Object argument; CType
            ' would throw InvalidCastException for any other type, so this handler only works when
            ' InvokeAsync calls it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState pass straight through; when the call failed,
            ' Error carries the exception to subscribers instead of the exception being thrown
            ' here.
            RaiseEvent CreateTicketforUserCompleted(Me, New CreateTicketforUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AuthenticateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AuthenticateUser(ByVal UID As String, ByVal PWD As String) As System.Xml.XmlNode
        ' Invoke blocks the calling thread. It serializes UID then PWD into the wrapped request
        ' element for the method whose name is given, and it throws a SoapException if the service
        ' answers with a fault. The values are mapped by position onto this method's parameters,
        ' so the array order must match the parameter list.
        Dim results() As Object = Me.Invoke("AuthenticateUser", New Object() {UID, PWD})
        ' Element 0 of the results array holds the operation's return value, typed here as XmlNode
        ' so callers read the service's XML themselves; if element 0 is Nothing, CType yields
        ' Nothing rather than throwing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAuthenticateUser(ByVal UID As String, ByVal PWD As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke sends the same two-value request without blocking and calls callback when
        ' the exchange finishes; the IAsyncResult it returns must later be passed to
        ' EndAuthenticateUser.
        Return Me.BeginInvoke("AuthenticateUser", New Object() {UID, PWD}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAuthenticateUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the call is still running and rethrows any error raised during the
        ' exchange, so a failed Begin call usually surfaces here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AuthenticateUserAsync(ByVal UID As String, ByVal PWD As String)
        ' Passing Nothing as userState means the completion event cannot tell this call apart from
        ' other AuthenticateUser calls still pending on the same instance.
        Me.AuthenticateUserAsync(UID, PWD, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AuthenticateUserAsync(ByVal UID As String, ByVal PWD As String, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in this field, so later
        ' AuthenticateUserAsync calls on this instance reuse one delegate instead of allocating a
        ' new one each time.
        If (Me.AuthenticateUserOperationCompleted Is Nothing) Then
            Me.AuthenticateUserOperationCompleted = AddressOf Me.OnAuthenticateUserOperationCompleted
        End If
        ' InvokeAsync returns at once. The library captures the caller's synchronization context,
        ' so the completion handler and the AuthenticateUserCompleted event run on that context,
        ' for example the UI thread in a Windows Forms application.
        Me.InvokeAsync("AuthenticateUser", New Object() {UID, PWD}, Me.AuthenticateUserOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Unpacks the completion the same way as the ticket-creation handler; AuthenticateUser
    ''' subscribers get the outcome through AuthenticateUserCompletedEventArgs instead of a return
    ''' value.
    ''' </summary>
    Private Sub OnAuthenticateUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.AuthenticateUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState is the object given to the three-argument AuthenticateUserAsync overload,
            ' or Nothing when the two-argument overload was used.
            RaiseEvent AuthenticateUserCompleted(Me, New AuthenticateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/isValidTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function isValidTicket(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Sends a one-element argument array that holds only the ticket; the result is an XmlNode
        ' rather than a Boolean, so callers must read the service's XML to interpret it.
        Dim results() As Object = Me.Invoke("isValidTicket", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginisValidTicket(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The IAsyncResult returned here is the token that EndisValidTicket needs, and it also
        ' exposes the asyncState object passed in.
        Return Me.BeginInvoke("isValidTicket", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndisValidTicket(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' A cast failure here would mean element 0 was not an XmlNode; Nothing passes through
        ' unchanged.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub isValidTicketAsync(ByVal AuthenticationTicket As String)
        ' Delegates to the two-argument overload with no user state.
        Me.isValidTicketAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub isValidTicketAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' Caches the isValidTicket completion delegate; the field is shared by every
        ' isValidTicketAsync call on this instance.
        If (Me.isValidTicketOperationCompleted Is Nothing) Then
            Me.isValidTicketOperationCompleted = AddressOf Me.OnisValidTicketOperationCompleted
        End If
        ' The ticket is the only request value; completion is routed to
        ' OnisValidTicketOperationCompleted, and userState travels alongside it for the event.
        Me.InvokeAsync("isValidTicket", New Object() {AuthenticationTicket}, Me.isValidTicketOperationCompleted, userState)
    End Sub
    
    Private Sub OnisValidTicketOperationCompleted(ByVal arg As Object)
        ' Builds the event args only when some handler has subscribed to isValidTicketCompleted.
        If (Not (Me.isValidTicketCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was stopped through the base class's CancelAsync
            ' with the matching user state.
            RaiseEvent isValidTicketCompleted(Me, New isValidTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UserExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UserExists(ByVal AuthenticationTicket As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Sends the ticket first and the user name second. Because both are String, swapping them
        ' at the call site compiles without complaint but puts each value under the other's
        ' element name.
        Dim results() As Object = Me.Invoke("UserExists", New Object() {AuthenticationTicket, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUserExists(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of UserExists with the same two-value payload in the same order.
        Return Me.BeginInvoke("UserExists", New Object() {AuthenticationTicket, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUserExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for the UserExists exchange to finish if it has not yet, then casts the first
        ' result to XmlNode.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UserExistsAsync(ByVal AuthenticationTicket As String, ByVal UserName As String)
        ' Forwards to the three-argument overload with userState set to Nothing.
        Me.UserExistsAsync(AuthenticationTicket, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UserExistsAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal userState As Object)
        ' Stores the UserExists completion delegate lazily on first use.
        If (Me.UserExistsOperationCompleted Is Nothing) Then
            Me.UserExistsOperationCompleted = AddressOf Me.OnUserExistsOperationCompleted
        End If
        ' The argument array must stay in the same order as in the synchronous UserExists so that
        ' all three call styles produce the same request.
        Me.InvokeAsync("UserExists", New Object() {AuthenticationTicket, UserName}, Me.UserExistsOperationCompleted, userState)
    End Sub
    
    Private Sub OnUserExistsOperationCompleted(ByVal arg As Object)
        ' Skips the event work when no one listens to UserExistsCompleted; the request itself
        ' still ran.
        If (Not (Me.UserExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UserExistsCompleted(Me, New UserExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateFolder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateFolder(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Passes the ticket and the path unchanged; Path is not checked or normalised here and is
        ' serialized exactly as given.
        Dim results() As Object = Me.Invoke("CreateFolder", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin form of CreateFolder; its callback may run on a thread-pool thread, unlike the
        ' event-based path, which posts to the captured context.
        Return Me.BeginInvoke("CreateFolder", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateFolder(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs with BeginCreateFolder; the first results element is the response node for the
        ' folder creation.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Short overload that forwards with no user state.
        Me.CreateFolderAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Caches the CreateFolder completion delegate in its own field.
        If (Me.CreateFolderOperationCompleted Is Nothing) Then
            Me.CreateFolderOperationCompleted = AddressOf Me.OnCreateFolderOperationCompleted
        End If
        ' Sends the ticket and path asynchronously; the outcome arrives only through
        ' CreateFolderCompleted.
        Me.InvokeAsync("CreateFolder", New Object() {AuthenticationTicket, Path}, Me.CreateFolderOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateFolderOperationCompleted(ByVal arg As Object)
        ' Checks the implicit backing field that VB creates for the CreateFolderCompleted event.
        If (Not (Me.CreateFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the results, error, cancel flag and user state in
            ' CreateFolderCompletedEventArgs for subscribers.
            RaiseEvent CreateFolderCompleted(Me, New CreateFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteFolder", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteFolder(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Has the same ticket-then-path shape as CreateFolder; only the operation name string
        ' passed to Invoke selects which operation runs, so it must match this method's
        ' SoapDocumentMethod metadata.
        Dim results() As Object = Me.Invoke("DeleteFolder", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteFolder(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts DeleteFolder without waiting for the response.
        Return Me.BeginInvoke("DeleteFolder", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteFolder(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Ends DeleteFolder; any exception from the exchange is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with no user state.
        Me.DeleteFolderAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' DeleteFolder keeps its completion delegate in its own field, separate from
        ' CreateFolder's, even though both operations take the same arguments.
        If (Me.DeleteFolderOperationCompleted Is Nothing) Then
            Me.DeleteFolderOperationCompleted = AddressOf Me.OnDeleteFolderOperationCompleted
        End If
        ' The ticket and path travel in the same order as in the blocking DeleteFolder.
        Me.InvokeAsync("DeleteFolder", New Object() {AuthenticationTicket, Path}, Me.DeleteFolderOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteFolderOperationCompleted(ByVal arg As Object)
        ' Raises nothing when DeleteFolderCompleted has no subscribers.
        If (Not (Me.DeleteFolderCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteFolderCompleted(Me, New DeleteFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDocument(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Targets a document path instead of a folder path but is otherwise the same two-string
        ' call.
        Dim results() As Object = Me.Invoke("DeleteDocument", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts DeleteDocument; the returned IAsyncResult is needed by EndDeleteDocument.
        Return Me.BeginInvoke("DeleteDocument", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until DeleteDocument completes, then returns the response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with userState Nothing.
        Me.DeleteDocumentAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Creates the DeleteDocument completion delegate once per instance.
        If (Me.DeleteDocumentOperationCompleted Is Nothing) Then
            Me.DeleteDocumentOperationCompleted = AddressOf Me.OnDeleteDocumentOperationCompleted
        End If
        ' Its completion reaches DeleteDocumentCompleted through
        ' OnDeleteDocumentOperationCompleted.
        Me.InvokeAsync("DeleteDocument", New Object() {AuthenticationTicket, Path}, Me.DeleteDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDocumentOperationCompleted(ByVal arg As Object)
        ' Repackages the completion only if someone listens to DeleteDocumentCompleted.
        If (Not (Me.DeleteDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteDocumentCompleted(Me, New DeleteDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDocumentVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDocumentVersion(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer) As System.Xml.XmlNode
        ' VersionNumber is boxed into the Object array and serialized as an XML integer. No range
        ' check happens here, so 0 or a negative number is sent as given. For example, asking for
        ' version 3 sends the value 3 as the third array element after the ticket and path.
        Dim results() As Object = Me.Invoke("DeleteDocumentVersion", New Object() {AuthenticationTicket, DocumentPath, VersionNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDocumentVersion(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The ticket, path and version keep the same positions as in the blocking call, with
        ' callback and asyncState passed separately.
        Return Me.BeginInvoke("DeleteDocumentVersion", New Object() {AuthenticationTicket, DocumentPath, VersionNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDocumentVersion(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the DeleteDocumentVersion response node, rethrowing any error from the exchange.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer)
        ' Forwards all three values with no user state.
        Me.DeleteDocumentVersionAsync(AuthenticationTicket, DocumentPath, VersionNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        ' Caches the completion delegate for DeleteDocumentVersion.
        If (Me.DeleteDocumentVersionOperationCompleted Is Nothing) Then
            Me.DeleteDocumentVersionOperationCompleted = AddressOf Me.OnDeleteDocumentVersionOperationCompleted
        End If
        ' Starts the three-value request without blocking.
        Me.InvokeAsync("DeleteDocumentVersion", New Object() {AuthenticationTicket, DocumentPath, VersionNumber}, Me.DeleteDocumentVersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDocumentVersionOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteDocumentVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands subscribers the outcome of the version deletion through
            ' DeleteDocumentVersionCompletedEventArgs.
            RaiseEvent DeleteDocumentVersionCompleted(Me, New DeleteDocumentVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSubscribers(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends the ticket and a path; the service's reply comes back as an XmlNode for the caller
        ' to read.
        Dim results() As Object = Me.Invoke("GetSubscribers", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSubscribers(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking GetSubscribers with the same two values.
        Return Me.BeginInvoke("GetSubscribers", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes GetSubscribers and casts its first result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSubscribersAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with no user state.
        Me.GetSubscribersAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSubscribersAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazily assigns the GetSubscribers completion delegate.
        If (Me.GetSubscribersOperationCompleted Is Nothing) Then
            Me.GetSubscribersOperationCompleted = AddressOf Me.OnGetSubscribersOperationCompleted
        End If
        ' Reply delivery goes through GetSubscribersCompleted.
        Me.InvokeAsync("GetSubscribers", New Object() {AuthenticationTicket, Path}, Me.GetSubscribersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSubscribersOperationCompleted(ByVal arg As Object)
        ' Builds the event args only when GetSubscribersCompleted has a handler.
        If (Not (Me.GetSubscribersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSubscribersCompleted(Me, New GetSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserToFolderSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddUserToFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean) As System.Xml.XmlNode
        ' Sends fifteen values in a fixed order: the ticket, the folder path, the user name,
        ' eleven notification flags from ON_READ to ON_NEWDOC, then IncludeSubObjects. Because the
        ' flags are all Boolean, a wrong order compiles silently; for example, swapping
        ' ON_READ=True and ON_CHANGE=False sends ON_READ as False and ON_CHANGE as True.
        Dim results() As Object = Me.Invoke("AddUserToFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUserToFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The fifteen payload values stay in the same order, and callback and asyncState are
        ' passed outside the array rather than inside it.
        Return Me.BeginInvoke("AddUserToFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserToFolderSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes AddUserToFolderSubscribers and returns its response node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserToFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean)
        ' Forwards all fifteen values and adds Nothing as user state; any change to the parameter
        ' list has to be mirrored in both overloads and in the array.
        Me.AddUserToFolderSubscribersAsync(AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserToFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean, ByVal userState As Object)
        ' Caches this operation's completion delegate on first use.
        If (Me.AddUserToFolderSubscribersOperationCompleted Is Nothing) Then
            Me.AddUserToFolderSubscribersOperationCompleted = AddressOf Me.OnAddUserToFolderSubscribersOperationCompleted
        End If
        ' Sends the same fifteen-value array as the blocking call, but asynchronously.
        Me.InvokeAsync("AddUserToFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects}, Me.AddUserToFolderSubscribersOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddUserToFolderSubscribersOperationCompleted(ByVal arg As Object)
        ' Skips the work when AddUserToFolderSubscribersCompleted has no subscribers.
        If (Not (Me.AddUserToFolderSubscribersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the outcome of the folder subscription through
            ' AddUserToFolderSubscribersCompletedEventArgs.
            RaiseEvent AddUserToFolderSubscribersCompleted(Me, New AddUserToFolderSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserToDocumentSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddUserToDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean) As System.Xml.XmlNode
        ' The document form sends thirteen values ending at ON_CHECKIN, with no ON_NEWDOC and no
        ' IncludeSubObjects, so folder and document argument lists do not line up by position.
        Dim results() As Object = Me.Invoke("AddUserToDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN})
        ' Element 0 is cast to XmlNode, as for the other operations here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
End Class
