' Client-side calls to a SOAP web service that manages user groups and domain membership, where
' each request carries an authentication ticket and a domain name. Most operations come in four
' forms: a blocking call through Invoke, a Begin/End pair built on BeginInvoke and EndInvoke, and
' two event-based Async overloads. The Async overloads route completion through a private handler,
' which raises a per-operation Completed event. Every form sends the same positional object array
' and reads slot 0 of the reply as an XmlNode. The event-based path creates its callback delegate
' once and caches it in a per-operation field for reuse.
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
    Public Overloads Function BeginGetUserGroupMembers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The string must equal the name of the proxy method that carries the
        ' SoapDocumentMethodAttribute, because the protocol finds that method by name to describe
        ' the message. The three arguments are packed positionally, so their order must follow
        ' that method's parameters, with AuthenticationTicket first.
        Return Me.BeginInvoke("GetUserGroupMembers", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Overloads Function EndGetUserGroupMembers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits for the reply if it has not arrived yet, and it rethrows any SOAP fault
        ' or transport error from the call, so the cast below runs only on success. asyncResult
        ' must be the value returned by BeginGetUserGroupMembers.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The operation has one return value and no out parameters, so the reply sits at index 0.
        ' With Option Strict Off, CType converts at run time: a Nothing slot gives Nothing, and a
        ' non-XmlNode value throws InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserGroupMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        ' Delegates to the full overload with Nothing as userState, so handlers see Nothing in
        ' UserState and cannot tell concurrent calls apart by it.
        Me.GetUserGroupMembersAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserGroupMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        ' The field starts as Nothing, so the SendOrPostCallback is built on the first call and
        ' reused by every later call on this proxy.
        If (Me.GetUserGroupMembersOperationCompleted Is Nothing) Then
            Me.GetUserGroupMembersOperationCompleted = AddressOf Me.OnGetUserGroupMembersOperationCompleted
        End If
        ' Returns at once. When the reply arrives, the protocol posts the completion handler
        ' through the synchronization context captured here, so a call made on a UI thread
        ' completes on that thread. userState travels with the operation and can be passed to
        ' CancelAsync.
        Me.InvokeAsync("GetUserGroupMembers", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.GetUserGroupMembersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the protocol's InvokeCompletedEventArgs into operation-specific event args. The raw
    ''' results array, the error, the cancelled flag and the caller's userState are passed on
    ''' unchanged.
    ''' </summary>
    Private Sub OnGetUserGroupMembersOperationCompleted(ByVal arg As Object)
        ' GetUserGroupMembersCompletedEvent is the backing field Visual Basic generates for the
        ' GetUserGroupMembersCompleted event. When no handler is attached, the field is Nothing,
        ' no event args are built and the reply is discarded.
        If (Not (Me.GetUserGroupMembersCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs; any other argument type
            ' would throw InvalidCastException here.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors are not thrown on this path but delivered through Error, so handlers must
            ' check Error and Cancelled before reading the result.
            RaiseEvent GetUserGroupMembersCompleted(Me, New GetUserGroupMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUsergroupMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AddUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Blocks the calling thread until the service replies. A SOAP fault arrives as a
        ' SoapException and a network failure as a WebException, and both propagate to the caller.
        ' Under the Wrapped document-literal style, each argument becomes a child element of an
        ' AddUsergroupMember element in the request namespace, in the order ticket, domain, group,
        ' user.
        Dim results() As Object = Me.Invoke("AddUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName})
        ' Gives Nothing rather than an exception when the reply slot is empty, so callers should
        ' test the node before reading it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' If a callback is supplied, it runs when the reply is ready and should pass its
        ' IAsyncResult to EndAddUsergroupMember. asyncState reappears as AsyncState on that
        ' result.
        Return Me.BeginInvoke("AddUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUsergroupMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Each BeginAddUsergroupMember must be matched by one call here, and this is where a
        ' failed request surfaces as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String)
        ' Convenience overload that supplies Nothing as the userState.
        Me.AddUsergroupMemberAsync(AuthenticationTicket, DomainName, GroupName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal userState As Object)
        ' Lazy creation: after the first call, this field keeps pointing at
        ' OnAddUsergroupMemberOperationCompleted for the life of the proxy.
        If (Me.AddUsergroupMemberOperationCompleted Is Nothing) Then
            Me.AddUsergroupMemberOperationCompleted = AddressOf Me.OnAddUsergroupMemberOperationCompleted
        End If
        ' Several calls may be outstanding on one proxy at once. The userState passed here is what
        ' tells their completions apart in the AddUsergroupMemberCompleted handler.
        Me.InvokeAsync("AddUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, Me.AddUsergroupMemberOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddUsergroupMemberOperationCompleted(ByVal arg As Object)
        ' The generated event field is Nothing until a handler subscribes; without one, the
        ' completed call raises nothing.
        If (Not (Me.AddUsergroupMemberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results keeps the raw object array from the reply, whose element 0 is the XmlNode
            ' the synchronous form would return.
            RaiseEvent AddUsergroupMemberCompleted(Me, New AddUsergroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUsergroupMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RemoveUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Same four-argument order as AddUsergroupMember: ticket, domain, group, user. Swapping
        ' GroupName and UserName would still compile but would send the values under each other's
        ' element names.
        Dim results() As Object = Me.Invoke("RemoveUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The string must stay identical to the synchronous method name, because BeginInvoke
        ' resolves the message layout from it.
        Return Me.BeginInvoke("RemoveUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUsergroupMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows here any exception raised while the request was in flight.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Index 0 holds the single return value of the reply.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String)
        ' Nothing as userState makes this call indistinguishable from others in the Completed
        ' event.
        Me.RemoveUsergroupMemberAsync(AuthenticationTicket, DomainName, GroupName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal userState As Object)
        ' Same lazy caching as the other operations, so each operation owns exactly one completion
        ' delegate.
        If (Me.RemoveUsergroupMemberOperationCompleted Is Nothing) Then
            Me.RemoveUsergroupMemberOperationCompleted = AddressOf Me.OnRemoveUsergroupMemberOperationCompleted
        End If
        ' The argument array is built fresh on each call, so later changes to the caller's
        ' variables do not affect a call that is already in flight.
        Me.InvokeAsync("RemoveUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, Me.RemoveUsergroupMemberOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Invoked through the captured synchronization context once RemoveUsergroupMember finishes,
    ''' whether it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnRemoveUsergroupMemberOperationCompleted(ByVal arg As Object)
        ' Skips event construction entirely when nobody listens to RemoveUsergroupMemberCompleted.
        If (Not (Me.RemoveUsergroupMemberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes UserState back so that the handler can match this completion to the call that
            ' started it.
            RaiseEvent RemoveUsergroupMemberCompleted(Me, New RemoveUsergroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomainMembers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetDomainMembers(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Takes only the ticket and the domain, so the array has two elements. Its length and
        ' order must match the parameters of GetDomainMembers, or the message will not line up
        ' with that method's description.
        Dim results() As Object = Me.Invoke("GetDomainMembers", New Object() {AuthenticationTicket, DomainName})
        ' A blocking call whose reply node is returned as delivered, without further checks.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDomainMembers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-element argument array as the synchronous form, followed by the APM callback
        ' and state.
        Return Me.BeginInvoke("GetDomainMembers", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDomainMembers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult returned by BeginGetDomainMembers; faults surface here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDomainMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Overload for callers who do not need a userState.
        Me.GetDomainMembersAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDomainMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' The delegate is created on the first asynchronous call and reused afterwards.
        If (Me.GetDomainMembersOperationCompleted Is Nothing) Then
            Me.GetDomainMembersOperationCompleted = AddressOf Me.OnGetDomainMembersOperationCompleted
        End If
        ' Non-blocking; completion arrives as GetDomainMembersCompleted through the handler below.
        Me.InvokeAsync("GetDomainMembers", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainMembersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainMembersOperationCompleted(ByVal arg As Object)
        ' Tests the generated backing field of GetDomainMembersCompleted to avoid raising an event
        ' nobody handles.
        If (Not (Me.GetDomainMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are forwarded rather than thrown, leaving failure handling to
            ' the subscriber.
            RaiseEvent GetDomainMembersCompleted(Me, New GetDomainMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocalUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetLocalUsers(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Two-argument call like GetDomainMembers; only the operation name in the string differs,
        ' and it must match the method carrying the attribute.
        Dim results() As Object = Me.Invoke("GetLocalUsers", New Object() {AuthenticationTicket, DomainName})
        ' The runtime cast throws InvalidCastException if the first slot holds anything other than
        ' an XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLocalUsers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request and returns an IAsyncResult immediately, without waiting for the
        ' service.
        Return Me.BeginInvoke("GetLocalUsers", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLocalUsers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the reply arrives if it is still pending, then unwraps slot 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLocalUsersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.GetLocalUsersAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLocalUsersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Lazy initialisation keeps one handler delegate per operation.
        If (Me.GetLocalUsersOperationCompleted Is Nothing) Then
            Me.GetLocalUsersOperationCompleted = AddressOf Me.OnGetLocalUsersOperationCompleted
        End If
        ' The userState given here is handed back unchanged in GetLocalUsersCompletedEventArgs.
        Me.InvokeAsync("GetLocalUsers", New Object() {AuthenticationTicket, DomainName}, Me.GetLocalUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLocalUsersOperationCompleted(ByVal arg As Object)
        ' When no handler is subscribed, a completed call produces no visible effect.
        If (Not (Me.GetLocalUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the specific event args from the generic completion data and raises the event
            ' on the posting thread.
            RaiseEvent GetLocalUsersCompleted(Me, New GetLocalUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManagers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function GetManagers(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Synchronous two-argument call. The Wrapped style sends the ticket and domain as children
        ' of a GetManagers element in the request namespace.
        Dim results() As Object = Me.Invoke("GetManagers", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetManagers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke uses the same operation name as the synchronous call, so the message layout
        ' is shared.
        Return Me.BeginInvoke("GetManagers", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetManagers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Exceptions from the request are thrown from this call, not from BeginGetManagers.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManagersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.GetManagersAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManagersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Caches the handler delegate on first use.
        If (Me.GetManagersOperationCompleted Is Nothing) Then
            Me.GetManagersOperationCompleted = AddressOf Me.OnGetManagersOperationCompleted
        End If
        ' The request runs in the background, and completion is reported only through
        ' GetManagersCompleted.
        Me.InvokeAsync("GetManagers", New Object() {AuthenticationTicket, DomainName}, Me.GetManagersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetManagersOperationCompleted(ByVal arg As Object)
        ' Checks the compiler-generated event field before doing any work.
        If (Not (Me.GetManagersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Forwards the results array, the error, the cancelled flag and the caller state to
            ' subscribers.
            RaiseEvent GetManagersCompleted(Me, New GetManagersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserAsDomainMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AddUserAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Three arguments: ticket, domain and user. Their order in the array must match the
        ' method's parameters, because Wrapped style pairs values with parameter element names by
        ' position.
        Dim results() As Object = Me.Invoke("AddUserAsDomainMember", New Object() {AuthenticationTicket, DomainName, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUserAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback and asyncState follow the service arguments; they are not sent to the
        ' service.
        Return Me.BeginInvoke("AddUserAsDomainMember", New Object() {AuthenticationTicket, DomainName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserAsDomainMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs with BeginAddUserAsDomainMember and rethrows any fault from that call.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String)
        ' Supplies Nothing for userState.
        Me.AddUserAsDomainMemberAsync(AuthenticationTicket, DomainName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal userState As Object)
        ' The first asynchronous call assigns the cached delegate, and later calls reuse it.
        If (Me.AddUserAsDomainMemberOperationCompleted Is Nothing) Then
            Me.AddUserAsDomainMemberOperationCompleted = AddressOf Me.OnAddUserAsDomainMemberOperationCompleted
        End If
        ' Concurrent calls on one proxy are distinguished only by their userState values.
        Me.InvokeAsync("AddUserAsDomainMember", New Object() {AuthenticationTicket, DomainName, UserName}, Me.AddUserAsDomainMemberOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddUserAsDomainMemberOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the result of the call is discarded.
        If (Not (Me.AddUserAsDomainMemberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is populated instead of an exception being thrown, so subscribers must inspect
            ' it.
            RaiseEvent AddUserAsDomainMemberCompleted(Me, New AddUserAsDomainMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserFromDomainMembership", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RemoveUserFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String) As System.Xml.XmlNode
        ' The third parameter is spelled Username here, while other operations use UserName.
        ' Wrapped style names each element after its parameter, and XML names are case-sensitive,
        ' so this element is sent as Username.
        Dim results() As Object = Me.Invoke("RemoveUserFromDomainMembership", New Object() {AuthenticationTicket, DomainName, Username})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same argument order as the synchronous call: ticket, domain, Username.
        Return Me.BeginInvoke("RemoveUserFromDomainMembership", New Object() {AuthenticationTicket, DomainName, Username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserFromDomainMembership(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes the APM call and surfaces any error from it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String)
        ' Convenience overload without caller state.
        Me.RemoveUserFromDomainMembershipAsync(AuthenticationTicket, DomainName, Username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String, ByVal userState As Object)
        ' Creates the completion delegate once and keeps it in the per-operation field.
        If (Me.RemoveUserFromDomainMembershipOperationCompleted Is Nothing) Then
            Me.RemoveUserFromDomainMembershipOperationCompleted = AddressOf Me.OnRemoveUserFromDomainMembershipOperationCompleted
        End If
        ' Returns immediately; the outcome reaches subscribers through
        ' RemoveUserFromDomainMembershipCompleted.
        Me.InvokeAsync("RemoveUserFromDomainMembership", New Object() {AuthenticationTicket, DomainName, Username}, Me.RemoveUserFromDomainMembershipOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveUserFromDomainMembershipOperationCompleted(ByVal arg As Object)
        ' Raises nothing unless a handler has subscribed to the event.
        If (Not (Me.RemoveUserFromDomainMembershipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The caller's userState is passed back so that overlapping calls can be matched to
            ' their completions.
            RaiseEvent RemoveUserFromDomainMembershipCompleted(Me, New RemoveUserFromDomainMembershipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserGroupAsDomainMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function AddUserGroupAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' Three arguments: ticket, domain, group. GroupName here occupies the slot that UserName
        ' holds in AddUserAsDomainMember.
        Dim results() As Object = Me.Invoke("AddUserGroupAsDomainMember", New Object() {AuthenticationTicket, DomainName, GroupName})
        ' Returns the reply node as delivered; an empty slot gives Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUserGroupAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins the call without blocking; the result is collected with
        ' EndAddUserGroupAsDomainMember.
        Return Me.BeginInvoke("AddUserGroupAsDomainMember", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserGroupAsDomainMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must be called once per Begin call, and it throws if the request failed.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserGroupAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        ' Passes Nothing as userState to the full overload.
        Me.AddUserGroupAsDomainMemberAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserGroupAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        ' Lazy, single creation of the completion delegate for this operation.
        If (Me.AddUserGroupAsDomainMemberOperationCompleted Is Nothing) Then
            Me.AddUserGroupAsDomainMemberOperationCompleted = AddressOf Me.OnAddUserGroupAsDomainMemberOperationCompleted
        End If
        ' Queues the request; the handler below runs when it finishes or is cancelled.
        Me.InvokeAsync("AddUserGroupAsDomainMember", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.AddUserGroupAsDomainMemberOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddUserGroupAsDomainMemberOperationCompleted(ByVal arg As Object)
        ' Compares the generated event backing field with Nothing before building event args.
        If (Not (Me.AddUserGroupAsDomainMemberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the generic completion data in the operation-specific args type and raises the
            ' event.
            RaiseEvent AddUserGroupAsDomainMemberCompleted(Me, New AddUserGroupAsDomainMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserGroupFromDomainMembership", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
    Public Function RemoveUserGroupFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' Three-argument call mirroring AddUserGroupAsDomainMember. The operation name string
        ' selects the SOAP action and elements declared by the attribute above.
        Dim results() As Object = Me.Invoke("RemoveUserGroupFromDomainMembership", New Object() {AuthenticationTicket, DomainName, GroupName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserGroupFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the request asynchronously with the same argument array as the blocking call.
        Return Me.BeginInvoke("RemoveUserGroupFromDomainMembership", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserGroupFromDomainMembership(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Slot 0 holds the returned XmlNode, or Nothing if the reply carried none.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserGroupFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        ' Overload for callers who need no state object.
        Me.RemoveUserGroupFromDomainMembershipAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserGroupFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        ' The field is assigned only on the first call, so every call shares one delegate.
        If (Me.RemoveUserGroupFromDomainMembershipOperationCompleted Is Nothing) Then
            Me.RemoveUserGroupFromDomainMembershipOperationCompleted = AddressOf Me.OnRemoveUserGroupFromDomainMembershipOperationCompleted
        End If
        ' userState flows through unchanged and identifies this call in the Completed event.
        Me.InvokeAsync("RemoveUserGroupFromDomainMembership", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.RemoveUserGroupFromDomainMembershipOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs on the context captured by InvokeAsync after the remote call completes.
    ''' </summary>
    Private Sub OnRemoveUserGroupFromDomainMembershipOperationCompleted(ByVal arg As Object)
        ' Avoids raising RemoveUserGroupFromDomainMembershipCompleted when it has no subscribers.
        If (Not (Me.RemoveUserGroupFromDomainMembershipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the raw results, the error, the cancelled flag and the user state to
            ' subscribers, who decide how to treat failures.
            RaiseEvent RemoveUserGroupFromDomainMembershipCompleted(Me, New RemoveUserGroupFromDomainMembershipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
