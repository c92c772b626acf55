' Calls a remote SOAP web service over HTTP for operations on domains and users, offering each
' operation in three styles: a blocking call, a Begin/End pair built on IAsyncResult, and an
' event-based Async call that reports through a Completed event. Every style packs the caller's
' arguments into an object array in the same order as the method's parameters and hands it to the
' base class. The base class serializes the request and returns the reply parts as an object array
' whose first element is the XmlNode result. The Async style shares one cached completion delegate
' per operation, set on first use and reused afterwards, which turns the base class's
' InvokeCompletedEventArgs into the operation's own event arguments. Each End method needs the
' IAsyncResult that its matching Begin method returned.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Private Sub OnUpdateDomainOperationCompleted(ByVal arg As Object) 
        ' Reading the event's backing field tests whether any handler is attached; with none, the
        ' completed reply is dropped without building event arguments.
        If (Not (Me.UpdateDomainCompletedEvent) Is Nothing) Then
            ' The base class's asynchronous machinery passes InvokeCompletedEventArgs here, so the
            ' cast holds; any other type would throw InvalidCastException.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific
            ' arguments so handlers can read the result, see a failure or cancellation, and match
            ' the reply to the userState given when the call started.
            RaiseEvent UpdateDomainCompleted(Me, New UpdateDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ArchiveDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ArchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' The string must equal this method's name, because the base class looks the method up by
        ' name to find the SOAP action, namespaces and parameter layout in the attribute above;
        ' the array order must match the parameter list, so {ticket, domain} becomes the
        ' AuthenticationTicket element followed by the DomainName element.
        Dim results() As Object = Me.Invoke("ArchiveDomain", New Object() {AuthenticationTicket, DomainName})
        ' With a wrapped literal reply the single return value sits at index 0; a SOAP fault
        ' surfaces as an exception from Invoke before this line runs.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginArchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request without blocking and returns at once; callback runs when the reply
        ' arrives, and asyncState comes back through the IAsyncResult's AsyncState.
        Return Me.BeginInvoke("ArchiveDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndArchiveDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke blocks until the call started by BeginArchiveDomain finishes and rethrows any
        ' error it met, so the IAsyncResult must come from that Begin call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same unpacking as the blocking form: the XmlNode result is the first reply element.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ArchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Forwards with Nothing as the user state, so the Completed handler cannot tell
        ' overlapping calls apart by state.
        Me.ArchiveDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ArchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' The delegate is created once and cached on the instance, so repeated calls reuse it
        ' rather than allocating a new one each time.
        If (Me.ArchiveDomainOperationCompleted Is Nothing) Then
            Me.ArchiveDomainOperationCompleted = AddressOf Me.OnArchiveDomainOperationCompleted
        End If
        ' InvokeAsync returns immediately; when the reply arrives the base class calls the cached
        ' delegate, which raises ArchiveDomainCompleted and carries userState through unchanged.
        Me.InvokeAsync("ArchiveDomain", New Object() {AuthenticationTicket, DomainName}, Me.ArchiveDomainOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnArchiveDomainOperationCompleted(ByVal arg As Object) 
        ' Same guard as the other completion handlers: no subscriber means nothing is raised.
        If (Not (Me.ArchiveDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A failed or cancelled call still raises this event, so handlers should check Error
            ' and Cancelled before reading the result.
            RaiseEvent ArchiveDomainCompleted(Me, New ArchiveDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UnarchiveDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UnarchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Same request shape as ArchiveDomain, with the ticket first and then the domain name,
        ' under the UnarchiveDomain SOAP action.
        Dim results() As Object = Me.Invoke("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUnarchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Pairs with EndUnarchiveDomain; the object array here is the same as in the blocking
        ' form.
        Return Me.BeginInvoke("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUnarchiveDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks if the call has not finished yet and throws the error from the remote call, if
        ' any.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UnarchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Shorter overload for callers that do not need to correlate replies.
        Me.UnarchiveDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UnarchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Lazy setup of the per-operation completion delegate shared by every UnarchiveDomainAsync
        ' call on this instance.
        If (Me.UnarchiveDomainOperationCompleted Is Nothing) Then
            Me.UnarchiveDomainOperationCompleted = AddressOf Me.OnUnarchiveDomainOperationCompleted
        End If
        ' The completion delegate, not the caller, receives the base class's result and turns it
        ' into the UnarchiveDomainCompleted event.
        Me.InvokeAsync("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName}, Me.UnarchiveDomainOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUnarchiveDomainOperationCompleted(ByVal arg As Object) 
        ' Without a subscriber to UnarchiveDomainCompleted the completion is ignored.
        If (Not (Me.UnarchiveDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UnarchiveDomainCompleted(Me, New UnarchiveDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DomainExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DomainExists(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Two-argument request like the other domain calls; the answer comes back as XML rather
        ' than a Boolean, so callers must read the node to learn the outcome.
        Dim results() As Object = Me.Invoke("DomainExists", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDomainExists(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' callback may be Nothing, in which case the caller waits on the returned IAsyncResult and
        ' then calls EndDomainExists.
        Return Me.BeginInvoke("DomainExists", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDomainExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginDomainExists; results(0) below is the reply
        ' XmlNode.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DomainExistsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Passes Nothing for userState to the full overload.
        Me.DomainExistsAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DomainExistsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Cached on first use; later calls skip the assignment.
        If (Me.DomainExistsOperationCompleted Is Nothing) Then
            Me.DomainExistsOperationCompleted = AddressOf Me.OnDomainExistsOperationCompleted
        End If
        ' Argument order here must stay identical to the blocking DomainExists, because
        ' serialization follows that method's parameters.
        Me.InvokeAsync("DomainExists", New Object() {AuthenticationTicket, DomainName}, Me.DomainExistsOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnDomainExistsOperationCompleted(ByVal arg As Object) 
        ' Checks for handlers before casting and allocating event arguments.
        If (Not (Me.DomainExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DomainExistsCompleted(Me, New DomainExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomainFlows", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomainFlows(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' The domain name selects which domain the service reports on; the reply is returned as
        ' raw XML for the caller to interpret.
        Dim results() As Object = Me.Invoke("GetDomainFlows", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDomainFlows(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns the base class's IAsyncResult; its AsyncState is the asyncState passed here.
        Return Me.BeginInvoke("GetDomainFlows", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDomainFlows(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke rethrows any fault raised by the remote call, so exceptions from the service
        ' appear here rather than in the Begin method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDomainFlowsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Convenience overload without correlation state.
        Me.GetDomainFlowsAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDomainFlowsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' One delegate per operation, so GetDomainFlows completions never go through another
        ' operation's handler.
        If (Me.GetDomainFlowsOperationCompleted Is Nothing) Then
            Me.GetDomainFlowsOperationCompleted = AddressOf Me.OnGetDomainFlowsOperationCompleted
        End If
        ' Starts the request; completion arrives through OnGetDomainFlowsOperationCompleted.
        Me.InvokeAsync("GetDomainFlows", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainFlowsOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetDomainFlowsOperationCompleted(ByVal arg As Object) 
        ' No subscribers, no event.
        If (Not (Me.GetDomainFlowsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDomainFlowsCompleted(Me, New GetDomainFlowsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllUsers(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Takes only the ticket, so the object array has a single element.
        Dim results() As Object = Me.Invoke("GetAllUsers", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetAllUsers(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The one-element array must match the blocking call so that both styles send the same
        ' request.
        Return Me.BeginInvoke("GetAllUsers", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetAllUsers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Unpacks the result exactly as GetAllUsers does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetAllUsersAsync(ByVal AuthenticationTicket As String)
        ' Nothing as userState; the two-argument overload does the work.
        Me.GetAllUsersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetAllUsersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' Same lazy delegate caching as the domain operations.
        If (Me.GetAllUsersOperationCompleted Is Nothing) Then
            Me.GetAllUsersOperationCompleted = AddressOf Me.OnGetAllUsersOperationCompleted
        End If
        ' Raises GetAllUsersCompleted later through the cached delegate.
        Me.InvokeAsync("GetAllUsers", New Object() {AuthenticationTicket}, Me.GetAllUsersOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetAllUsersOperationCompleted(ByVal arg As Object) 
        ' Skips raising when nobody listens.
        If (Not (Me.GetAllUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAllUsersCompleted(Me, New GetAllUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCoWorkers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCoWorkers(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Like GetAllUsers, sends only the ticket; nothing else in the request narrows the reply.
        Dim results() As Object = Me.Invoke("GetCoWorkers", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCoWorkers(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin/End counterpart of GetCoWorkers with the same single-element request.
        Return Me.BeginInvoke("GetCoWorkers", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCoWorkers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for and unpacks the reply started by BeginGetCoWorkers.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCoWorkersAsync(ByVal AuthenticationTicket As String)
        ' Delegates to the overload that carries user state, passing Nothing.
        Me.GetCoWorkersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCoWorkersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' The first Async call creates the delegate, and it stays for the life of the instance.
        If (Me.GetCoWorkersOperationCompleted Is Nothing) Then
            Me.GetCoWorkersOperationCompleted = AddressOf Me.OnGetCoWorkersOperationCompleted
        End If
        ' userState travels with the request and comes back in GetCoWorkersCompletedEventArgs.
        Me.InvokeAsync("GetCoWorkers", New Object() {AuthenticationTicket}, Me.GetCoWorkersOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetCoWorkersOperationCompleted(ByVal arg As Object) 
        ' The guard avoids building event arguments when no handler is attached.
        If (Not (Me.GetCoWorkersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCoWorkersCompleted(Me, New GetCoWorkersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUser(ByVal AuthenticationTicket As String, ByVal UserName As String) As System.Xml.XmlNode
        ' UserName picks the account to fetch; the order is ticket then name, as in {ticket,
        ' name}.
        Dim results() As Object = Me.Invoke("GetUser", New Object() {AuthenticationTicket, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUser(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-element array as GetUser; callback and asyncState stay on the client and are
        ' not sent to the service.
        Return Me.BeginInvoke("GetUser", New Object() {AuthenticationTicket, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs only with an IAsyncResult from BeginGetUser.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String)
        ' Nothing for userState.
        Me.GetUserAsync(AuthenticationTicket, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal userState As Object)
        ' Binds OnGetUserOperationCompleted once per instance, on first use.
        If (Me.GetUserOperationCompleted Is Nothing) Then
            Me.GetUserOperationCompleted = AddressOf Me.OnGetUserOperationCompleted
        End If
        ' Completion comes back through GetUserCompleted.
        Me.InvokeAsync("GetUser", New Object() {AuthenticationTicket, UserName}, Me.GetUserOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnGetUserOperationCompleted(ByVal arg As Object) 
        ' Raises only if subscribed.
        If (Not (Me.GetUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserCompleted(Me, New GetUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUser(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String) As System.Xml.XmlNode
        ' Nine values go out in declaration order, with ReadOnlyUser as a Boolean and the rest as
        ' strings; swapping any two in the array would send values under the wrong element names,
        ' since serialization follows this method's parameter list.
        Dim results() As Object = Me.Invoke("CreateUser", New Object() {AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateUser(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same nine values in the same order as CreateUser, followed by the callback and state
        ' that stay on the client.
        Return Me.BeginInvoke("CreateUser", New Object() {AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Unpacks the reply of a CreateUser call started by BeginCreateUser.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateUserAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String)
        ' Forwards all nine values, with Nothing as userState, to the overload that also takes
        ' user state.
        Me.CreateUserAsync(AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource, Nothing)
    End Sub
    
End Class
