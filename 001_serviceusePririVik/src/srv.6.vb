' Exposes a set of remote SOAP operations in three calling styles, all built on the base
' SoapHttpClientProtocol: deleting folders, documents and document versions, reading and changing
' subscriber lists, and checking whether a folder exists. A synchronous method packs its arguments
' into an object array in signature order and calls Invoke, which sends a wrapped literal document
' request and returns the reply values; element 0 is cast to XmlNode. A Begin/End pair passes the
' same array to BeginInvoke and later collects the result with EndInvoke, so each End method needs
' the IAsyncResult its own Begin returned. The event-based Async overloads cache one completion
' delegate per operation, call InvokeAsync, and a private On...OperationCompleted handler wraps
' the base completion data in a typed args object and raises that operation's completed event.
' Each operation name string must match the name of the attributed synchronous method, because the
' base class finds the SOAP metadata by that name.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Function EndDeleteFolder(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits for the matching begin call if it has not finished yet, and it rethrows
        ' any SOAP fault or transport error here rather than in the callback; index 0 of the
        ' returned array is the service's return value.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' CType on a reference type is a plain cast: if element 0 is Nothing the method returns
        ' Nothing, and a value of any other type raises InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Passing Nothing as userState makes the completion event's UserState Nothing, so a caller
        ' that starts several deletions at once cannot use it to tell their completions apart.
        Me.DeleteFolderAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteFolderAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The delegate is created on the first event-based call and reused afterwards, so every
        ' DeleteFolderAsync completion goes through the same handler; until then the field is
        ' Nothing.
        If (Me.DeleteFolderOperationCompleted Is Nothing) Then
            Me.DeleteFolderOperationCompleted = AddressOf Me.OnDeleteFolderOperationCompleted
        End If
        ' InvokeAsync returns at once. The base class sends the request and later calls the cached
        ' delegate with an InvokeCompletedEventArgs, on the synchronization context that was
        ' current when this call was made, such as a UI thread.
        Me.InvokeAsync("DeleteFolder", New Object() {AuthenticationTicket, Path}, Me.DeleteFolderOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Takes Object because InvokeAsync expects a SendOrPostCallback, whose single parameter is
    ''' typed Object.
    ''' </summary>
    Private Sub OnDeleteFolderOperationCompleted(ByVal arg As Object)
        ' DeleteFolderCompletedEvent is the backing delegate that Visual Basic generates for the
        ' DeleteFolderCompleted event; when no handler is attached, the result and any error are
        ' discarded without notice.
        If (Not (Me.DeleteFolderCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes this callback an InvokeCompletedEventArgs, so the cast matches
            ' the object routed here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results still holds the raw object array, so the typed args object has to read
            ' element 0 just as the synchronous method does; Error and Cancelled pass through
            ' unchanged so handlers can check for failure before using the result.
            RaiseEvent DeleteFolderCompleted(Me, New DeleteFolderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDocument(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Invoke writes the two strings as child elements of a DeleteDocument wrapper in the
        ' namespace named by the attribute, pairing array entries with parameters by position;
        ' swapping the first two entries here would send each value under the other's element.
        Dim results() As Object = Me.Invoke("DeleteDocument", New Object() {AuthenticationTicket, Path})
        ' A server fault is thrown by Invoke as a SoapException before this cast runs, so this
        ' line is reached only when a reply has been deserialized.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDocument(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke returns immediately. The callback runs when the reply arrives, and
        ' asyncState comes back through IAsyncResult.AsyncState for the caller's own bookkeeping;
        ' neither value goes into the SOAP message.
        Return Me.BeginInvoke("DeleteDocument", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Expects the IAsyncResult from BeginDeleteDocument on this same client instance; a failed
        ' request surfaces as an exception here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Convenience overload that starts the call with no user state.
        Me.DeleteDocumentAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Uses its own cached delegate field, so a handler attached to DeleteDocumentCompleted
        ' receives only document deletions, not folder or version deletions.
        If (Me.DeleteDocumentOperationCompleted Is Nothing) Then
            Me.DeleteDocumentOperationCompleted = AddressOf Me.OnDeleteDocumentOperationCompleted
        End If
        ' A new argument array is built on each call; only the completion delegate is shared
        ' between concurrent calls.
        Me.InvokeAsync("DeleteDocument", New Object() {AuthenticationTicket, Path}, Me.DeleteDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDocumentOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the outcome, including an error, is not reported anywhere.
        If (Not (Me.DeleteDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the reply alongside Error, Cancelled and the caller's
            ' UserState.
            RaiseEvent DeleteDocumentCompleted(Me, New DeleteDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDocumentVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDocumentVersion(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer) As System.Xml.XmlNode
        ' VersionNumber is boxed into the array as an Integer and serialized as an int element.
        ' The three values go in the order ticket, document path, version, so {ticket, "a.txt", 2}
        ' asks for version 2 of that path.
        Dim results() As Object = Me.Invoke("DeleteDocumentVersion", New Object() {AuthenticationTicket, DocumentPath, VersionNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDocumentVersion(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same three-value array as the synchronous call; the Integer is boxed here as well.
        Return Me.BeginInvoke("DeleteDocumentVersion", New Object() {AuthenticationTicket, DocumentPath, VersionNumber}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDocumentVersion(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the same XmlNode the synchronous DeleteDocumentVersion would have returned, or
        ' throws the error the request produced.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer)
        ' Forwards to the four-argument overload with Nothing as user state.
        Me.DeleteDocumentVersionAsync(AuthenticationTicket, DocumentPath, VersionNumber, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDocumentVersionAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        ' Lazily binds the version-deletion handler once; later calls reuse the stored delegate.
        If (Me.DeleteDocumentVersionOperationCompleted Is Nothing) Then
            Me.DeleteDocumentVersionOperationCompleted = AddressOf Me.OnDeleteDocumentVersionOperationCompleted
        End If
        ' The operation name string must stay "DeleteDocumentVersion" to match the attributed
        ' method, otherwise the base class cannot find its SOAP metadata.
        Me.InvokeAsync("DeleteDocumentVersion", New Object() {AuthenticationTicket, DocumentPath, VersionNumber}, Me.DeleteDocumentVersionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDocumentVersionOperationCompleted(ByVal arg As Object)
        ' Tests the event's backing field so the args object is built only when someone is
        ' listening.
        If (Not (Me.DeleteDocumentVersionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler raises the event on the context captured when InvokeAsync was called.
            RaiseEvent DeleteDocumentVersionCompleted(Me, New DeleteDocumentVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSubscribers(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' The subscriber list comes back as an XmlNode rather than typed objects, so callers have
        ' to walk the XML themselves; its layout is set by the service, not by this class.
        Dim results() As Object = Me.Invoke("GetSubscribers", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSubscribers(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same two-value request without blocking; the result is collected with
        ' EndGetSubscribers.
        Return Me.BeginInvoke("GetSubscribers", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the reply arrives if the request is still running.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSubscribersAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Starts the call with no user state, so handlers see UserState as Nothing.
        Me.GetSubscribersAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSubscribersAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Creates the completion delegate on first use; the same field is reused by every later
        ' GetSubscribersAsync call.
        If (Me.GetSubscribersOperationCompleted Is Nothing) Then
            Me.GetSubscribersOperationCompleted = AddressOf Me.OnGetSubscribersOperationCompleted
        End If
        ' Hands the ticket and path to InvokeAsync together with the cached callback and the
        ' caller's state.
        Me.InvokeAsync("GetSubscribers", New Object() {AuthenticationTicket, Path}, Me.GetSubscribersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSubscribersOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed to GetSubscribersCompleted, the reply is dropped.
        If (Not (Me.GetSubscribersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw Results array so handlers can read the XmlNode reply through the typed
            ' args object.
            RaiseEvent GetSubscribersCompleted(Me, New GetSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserToFolderSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddUserToFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean) As System.Xml.XmlNode
        ' The array holds 15 values: ticket, folder path, user name, the eleven ON_ flags from
        ' ON_READ through ON_NEWDOC, then IncludeSubObjects. Each Boolean is boxed and sent as its
        ' own element, so the count and order must match the method signature.
        Dim results() As Object = Me.Invoke("AddUserToFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUserToFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same 15-value array as the synchronous call; callback and asyncState are kept by
        ' BeginInvoke and are not serialized.
        Return Me.BeginInvoke("AddUserToFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserToFolderSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Index 0 holds the service's reply node for the subscription request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserToFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean)
        ' Forwards all 15 parameters unchanged and adds Nothing as user state.
        Me.AddUserToFolderSubscribersAsync(AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserToFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal ON_NEWDOC As Boolean, ByVal IncludeSubObjects As Boolean, ByVal userState As Object)
        ' Caches the handler delegate for folder subscription calls the first time one is started.
        If (Me.AddUserToFolderSubscribersOperationCompleted Is Nothing) Then
            Me.AddUserToFolderSubscribersOperationCompleted = AddressOf Me.OnAddUserToFolderSubscribersOperationCompleted
        End If
        ' The argument list must stay identical to the synchronous call's, since both are mapped
        ' onto the same attributed method's parameters.
        Me.InvokeAsync("AddUserToFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, ON_NEWDOC, IncludeSubObjects}, Me.AddUserToFolderSubscribersOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddUserToFolderSubscribersOperationCompleted(ByVal arg As Object)
        ' Checks the backing field generated for AddUserToFolderSubscribersCompleted before doing
        ' any work.
        If (Not (Me.AddUserToFolderSubscribersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are copied through so handlers can tell a failed subscription
            ' from a completed one.
            RaiseEvent AddUserToFolderSubscribersCompleted(Me, New AddUserToFolderSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserToDocumentSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddUserToDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean) As System.Xml.XmlNode
        ' Unlike the folder variant, the array has 13 values: ticket, document path, user name and
        ' ten ON_ flags ending at ON_CHECKIN, with no ON_NEWDOC and no IncludeSubObjects.
        Dim results() As Object = Me.Invoke("AddUserToDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUserToDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same 13 values asynchronously; the result is read with
        ' EndAddUserToDocumentSubscribers.
        Return Me.BeginInvoke("AddUserToDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserToDocumentSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult returned by BeginAddUserToDocumentSubscribers.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserToDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean)
        ' Forwards the 13 values and adds Nothing as user state.
        Me.AddUserToDocumentSubscribersAsync(AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserToDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal ON_READ As Boolean, ByVal ON_CHANGE As Boolean, ByVal ON_UPDATE As Boolean, ByVal ON_CHECKOUT As Boolean, ByVal ON_APPROVE As Boolean, ByVal ON_REJECT As Boolean, ByVal ON_COMMENT As Boolean, ByVal ON_MOVE As Boolean, ByVal ON_DELETE As Boolean, ByVal ON_CHECKIN As Boolean, ByVal userState As Object)
        ' A separate delegate field from the folder variant, so the two subscription kinds raise
        ' different events.
        If (Me.AddUserToDocumentSubscribersOperationCompleted Is Nothing) Then
            Me.AddUserToDocumentSubscribersOperationCompleted = AddressOf Me.OnAddUserToDocumentSubscribersOperationCompleted
        End If
        ' The argument order matches the synchronous method, which the base class uses to name
        ' each element.
        Me.InvokeAsync("AddUserToDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName, ON_READ, ON_CHANGE, ON_UPDATE, ON_CHECKOUT, ON_APPROVE, ON_REJECT, ON_COMMENT, ON_MOVE, ON_DELETE, ON_CHECKIN}, Me.AddUserToDocumentSubscribersOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddUserToDocumentSubscribersOperationCompleted(ByVal arg As Object)
        ' Skips building the args object when AddUserToDocumentSubscribersCompleted has no
        ' handlers.
        If (Not (Me.AddUserToDocumentSubscribersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the raw results through, with element 0 being the reply node.
            RaiseEvent AddUserToDocumentSubscribersCompleted(Me, New AddUserToDocumentSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserFromFolderSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveUserFromFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean) As System.Xml.XmlNode
        ' Sends four values: ticket, folder path, user name and IncludeSubObjects; removal takes
        ' none of the ON_ flags that adding uses.
        Dim results() As Object = Me.Invoke("RemoveUserFromFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, IncludeSubObjects})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserFromFolderSubscribers(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the four-value request without blocking and returns the handle for
        ' EndRemoveUserFromFolderSubscribers.
        Return Me.BeginInvoke("RemoveUserFromFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, IncludeSubObjects}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserFromFolderSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any error from the request; otherwise yields the reply node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean)
        ' Forwards to the overload that takes user state, passing Nothing.
        Me.RemoveUserFromFolderSubscribersAsync(AuthenticationTicket, FolderPath, UserName, IncludeSubObjects, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromFolderSubscribersAsync(ByVal AuthenticationTicket As String, ByVal FolderPath As String, ByVal UserName As String, ByVal IncludeSubObjects As Boolean, ByVal userState As Object)
        ' Binds OnRemoveUserFromFolderSubscribersOperationCompleted on first use only.
        If (Me.RemoveUserFromFolderSubscribersOperationCompleted Is Nothing) Then
            Me.RemoveUserFromFolderSubscribersOperationCompleted = AddressOf Me.OnRemoveUserFromFolderSubscribersOperationCompleted
        End If
        ' The cached delegate is shared, while the argument array and userState belong to this
        ' call.
        Me.InvokeAsync("RemoveUserFromFolderSubscribers", New Object() {AuthenticationTicket, FolderPath, UserName, IncludeSubObjects}, Me.RemoveUserFromFolderSubscribersOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveUserFromFolderSubscribersOperationCompleted(ByVal arg As Object)
        ' With no subscriber, nothing observes the outcome of this removal.
        If (Not (Me.RemoveUserFromFolderSubscribersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the completion data in the operation-specific args type before raising the
            ' event.
            RaiseEvent RemoveUserFromFolderSubscribersCompleted(Me, New RemoveUserFromFolderSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserFromDocumentSubscribers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveUserFromDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Sends three values; unlike folder removal there is no IncludeSubObjects argument.
        Dim results() As Object = Me.Invoke("RemoveUserFromDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserFromDocumentSubscribers(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the three-value request; callback and asyncState stay on the client side.
        Return Me.BeginInvoke("RemoveUserFromDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserFromDocumentSubscribers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until completion if needed, then returns element 0 as the reply node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String)
        ' Calls the full overload with no user state.
        Me.RemoveUserFromDocumentSubscribersAsync(AuthenticationTicket, DocumentPath, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDocumentSubscribersAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal UserName As String, ByVal userState As Object)
        ' Creates the completion delegate once and stores it for later calls.
        If (Me.RemoveUserFromDocumentSubscribersOperationCompleted Is Nothing) Then
            Me.RemoveUserFromDocumentSubscribersOperationCompleted = AddressOf Me.OnRemoveUserFromDocumentSubscribersOperationCompleted
        End If
        ' The name string must match the attributed synchronous method for the base class to build
        ' the request.
        Me.InvokeAsync("RemoveUserFromDocumentSubscribers", New Object() {AuthenticationTicket, DocumentPath, UserName}, Me.RemoveUserFromDocumentSubscribersOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveUserFromDocumentSubscribersOperationCompleted(ByVal arg As Object)
        ' Tests the event backing field so the cast and allocation happen only when a handler
        ' exists.
        If (Not (Me.RemoveUserFromDocumentSubscribersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies Results, Error, Cancelled and UserState into the typed args for
            ' RemoveUserFromDocumentSubscribersCompleted.
            RaiseEvent RemoveUserFromDocumentSubscribersCompleted(Me, New RemoveUserFromDocumentSubscribersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/FolderExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function FolderExists(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' The existence answer comes back as an XmlNode, not a Boolean, so callers must read the
        ' answer from the node's content.
        Dim results() As Object = Me.Invoke("FolderExists", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginFolderExists(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the existence check without blocking; pair it with EndFolderExists.
        Return Me.BeginInvoke("FolderExists", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndFolderExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the reply node or rethrows the request's error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub FolderExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Forwards with Nothing as user state.
        Me.FolderExistsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub FolderExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazily stores the delegate for OnFolderExistsOperationCompleted.
        If (Me.FolderExistsOperationCompleted Is Nothing) Then
            Me.FolderExistsOperationCompleted = AddressOf Me.OnFolderExistsOperationCompleted
        End If
        ' Sends the ticket and path and returns at once; the answer arrives through
        ' FolderExistsCompleted.
        Me.InvokeAsync("FolderExists", New Object() {AuthenticationTicket, Path}, Me.FolderExistsOperationCompleted, userState)
    End Sub
    
    Private Sub OnFolderExistsOperationCompleted(ByVal arg As Object)
        ' If FolderExistsCompleted has no handlers, the answer is discarded.
        If (Not (Me.FolderExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args wrap the raw Results, from which the reply node is read at index 0.
            RaiseEvent FolderExistsCompleted(Me, New FolderExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
