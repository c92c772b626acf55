' Acts as a SOAP client for a remote service that manages user groups, their members and domain
' membership, and each operation sends an authentication ticket and a domain name first. Most
' operations come in four call forms that share one path: the arguments are packed into an object
' array in declared order and passed to the inherited Invoke, BeginInvoke or InvokeAsync under the
' operation's name. The reply's first result is then cast to an XmlNode. The event-based form
' caches one completion delegate per operation and, when the call finishes, raises a typed
' Completed event only if a handler is attached. None of the returned XML is interpreted here;
' callers read it themselves.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUsergroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUsergroup(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' Invoke finds the operation's metadata by this string, so it has to match the method name
        ' exactly. It serializes the array by position against this method's parameters into a
        ' wrapped, literal document body, posts it to the client's Url and blocks until the reply
        ' is deserialized. A SOAP fault from the server surfaces as an exception thrown from this
        ' call, not as a returned node.
        Dim results() As Object = Me.Invoke("DeleteUsergroup", New Object() {AuthenticationTicket, DomainName, GroupName})
        ' results(0) holds the operation's return value and is the only element, since there are
        ' no ByRef parameters. A Nothing result passes through CType as Nothing, so callers should
        ' allow for a null node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteUsergroup(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Sends the same request without blocking. The returned IAsyncResult must later be handed
        ' to EndDeleteUsergroup to get the node. The callback runs when the reply arrives, and
        ' asyncState comes back on the IAsyncResult for the caller's own bookkeeping.
        Return Me.BeginInvoke("DeleteUsergroup", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteUsergroup(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the call is still running and rethrows any failure of the request.
        ' Errors from the Begin form therefore show up here, not when BeginDeleteUsergroup
        ' returns.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Same cast as the blocking form, so the blocking, Begin/End and event-based paths all
        ' give callers the same XmlNode.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteUsergroupAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        ' Passing Nothing as userState leaves UserState empty in the completed event. A caller
        ' that starts several deletes at once cannot tell their completions apart that way and
        ' should use the overload below.
        Me.DeleteUsergroupAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteUsergroupAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in the field. Every later call
        ' reuses that one instance instead of creating a new delegate per request.
        If (Me.DeleteUsergroupOperationCompleted Is Nothing) Then
            Me.DeleteUsergroupOperationCompleted = AddressOf Me.OnDeleteUsergroupOperationCompleted
        End If
        ' InvokeAsync returns at once. When the reply arrives, it calls the cached delegate with
        ' an InvokeCompletedEventArgs holding the results, error, cancellation flag and userState.
        ' It posts this through the SynchronizationContext that was current at the call, so in a
        ' UI application the handler runs on the UI thread.
        Me.InvokeAsync("DeleteUsergroup", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.DeleteUsergroupOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the untyped base-class completion into the typed DeleteUsergroupCompleted event.
    ''' </summary>
    Private Sub OnDeleteUsergroupOperationCompleted(ByVal arg As Object)
        ' DeleteUsergroupCompletedEvent is the backing delegate Visual Basic creates for the
        ' event. When no handler is attached it is Nothing, and the outcome of the call, including
        ' any error, is dropped without notice.
        If (Not (Me.DeleteUsergroupCompletedEvent) Is Nothing) Then
            ' The cast relies on InvokeAsync always passing InvokeCompletedEventArgs to this
            ' callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied over unchanged. The typed args
            ' are built even when the request failed or was cancelled, so a handler must look at
            ' Error and Cancelled before using the result.
            RaiseEvent DeleteUsergroupCompleted(Me, New DeleteUsergroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUserGroupName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateUserGroupName(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal NewGroupName As String) As System.Xml.XmlNode
        ' Same path as DeleteUsergroup, with NewGroupName as a fourth element after the current
        ' GroupName. In wrapped style each parameter's name becomes its XML element name, so
        ' renaming or reordering these parameters changes the request the server receives.
        Dim results() As Object = Me.Invoke("UpdateUserGroupName", New Object() {AuthenticationTicket, DomainName, GroupName, NewGroupName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateUserGroupName(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal NewGroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array must list the four values in the same order as the blocking method's
        ' parameters, because serialization maps them by position.
        Return Me.BeginInvoke("UpdateUserGroupName", New Object() {AuthenticationTicket, DomainName, GroupName, NewGroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateUserGroupName(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any fault or transport error of the rename surfaces here when EndInvoke rethrows it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The node is cast the same way as in UpdateUserGroupName, so the Begin/End and blocking
        ' forms return the same type.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateUserGroupNameAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal NewGroupName As String)
        ' Delegates to the full overload with no user state, so completions of concurrent renames
        ' cannot be told apart by UserState.
        Me.UpdateUserGroupNameAsync(AuthenticationTicket, DomainName, GroupName, NewGroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateUserGroupNameAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal NewGroupName As String, ByVal userState As Object)
        ' As for the other operations, each operation has its own cached delegate, so a rename
        ' completion is never routed to another operation's handler.
        If (Me.UpdateUserGroupNameOperationCompleted Is Nothing) Then
            Me.UpdateUserGroupNameOperationCompleted = AddressOf Me.OnUpdateUserGroupNameOperationCompleted
        End If
        ' The completion fires once per call. A caller that needs the renamed group's state has to
        ' read it from the returned node or query again.
        Me.InvokeAsync("UpdateUserGroupName", New Object() {AuthenticationTicket, DomainName, GroupName, NewGroupName}, Me.UpdateUserGroupNameOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once for each finished rename and forwards it only when UpdateUserGroupNameCompleted
    ''' has subscribers.
    ''' </summary>
    Private Sub OnUpdateUserGroupNameOperationCompleted(ByVal arg As Object)
        ' With no handler attached, a failed rename leaves no trace on this path, because the
        ' error only travels inside the event args.
        If (Not (Me.UpdateUserGroupNameCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw results array into the operation-specific args type, so handlers do
            ' not have to index into the array themselves.
            RaiseEvent UpdateUserGroupNameCompleted(Me, New UpdateUserGroupNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserGroupMembers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserGroupMembers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' A read-only query with the same three leading arguments as DeleteUsergroup. The member
        ' list comes back as raw XML that is not parsed here, so its layout is whatever the
        ' service sends.
        Dim results() As Object = Me.Invoke("GetUserGroupMembers", New Object() {AuthenticationTicket, DomainName, GroupName})
        ' An empty group or an absent reply element reaches the caller as whatever node, or
        ' Nothing, the deserializer produced; no check is made here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetUserGroupMembers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback may run on a thread-pool thread, not the caller's, so code in it that
        ' touches UI state has to marshal back itself.
        Return Me.BeginInvoke("GetUserGroupMembers", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetUserGroupMembers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke should be called once per Begin call so that errors are observed and the
        ' call's result is collected.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetUserGroupMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        ' Forwards to the overload below with Nothing as userState, so the four-argument form is
        ' the one real entry point for the event-based query.
        Me.GetUserGroupMembersAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetUserGroupMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        ' The field stays set for the client's lifetime, so after the first event-based query
        ' later calls skip this branch.
        If (Me.GetUserGroupMembersOperationCompleted Is Nothing) Then
            Me.GetUserGroupMembersOperationCompleted = AddressOf Me.OnGetUserGroupMembersOperationCompleted
        End If
        ' Several queries may be in flight at once on one client; their completions arrive
        ' independently and in any order, and userState is the only thing here that tells them
        ' apart.
        Me.InvokeAsync("GetUserGroupMembers", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.GetUserGroupMembersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetUserGroupMembersCompleted with the member list, or with the error, once the query
    ''' finishes.
    ''' </summary>
    Private Sub OnGetUserGroupMembersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserGroupMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The XmlNode result sits inside invokeArgs.Results, and the typed args type is
            ' responsible for exposing it to handlers.
            RaiseEvent GetUserGroupMembersCompleted(Me, New GetUserGroupMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUsergroupMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Adds the user named by UserName to the group named by GroupName. Both names are sent as
        ' plain strings, and any checks on them happen on the server.
        Dim results() As Object = Me.Invoke("AddUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName})
        ' The returned node is whatever the service replies for the add. This method does not
        ' check it for success, so callers must inspect it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' UserName comes last, after GroupName, matching the order of the blocking method's
        ' parameters that the serializer follows.
        Return Me.BeginInvoke("AddUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUsergroupMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' A fault raised by the server for this add, for example on bad input, is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String)
        ' Same pattern as the other short overloads: no user state, so completions of concurrent
        ' adds cannot be told apart.
        Me.AddUsergroupMemberAsync(AuthenticationTicket, DomainName, GroupName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal userState As Object)
        ' Built lazily in the same way as the other operations' completion delegates, but kept in
        ' its own field for AddUsergroupMember.
        If (Me.AddUsergroupMemberOperationCompleted Is Nothing) Then
            Me.AddUsergroupMemberOperationCompleted = AddressOf Me.OnAddUsergroupMemberOperationCompleted
        End If
        ' Returns before the member is added. Callers must not assume the change has happened
        ' until AddUsergroupMemberCompleted reports success.
        Me.InvokeAsync("AddUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, Me.AddUsergroupMemberOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Maps the completion of an add onto its typed event.
    ''' </summary>
    Private Sub OnAddUsergroupMemberOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddUsergroupMemberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised on the context InvokeAsync captured, so handlers may update UI
            ' directly when the call started on a UI thread.
            RaiseEvent AddUsergroupMemberCompleted(Me, New AddUsergroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUsergroupMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Takes the same arguments as AddUsergroupMember but names the opposite operation. Only
        ' the string and the method name choose which server action runs, so a mix-up here would
        ' go unnoticed by the compiler.
        Dim results() As Object = Me.Invoke("RemoveUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName})
        ' The node is returned without being checked for whether the user was actually a member of
        ' the group.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUsergroupMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array order (ticket, domain, group, user) must stay aligned with
        ' RemoveUsergroupMember's parameters.
        Return Me.BeginInvoke("RemoveUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUsergroupMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Blocks until the remove finishes if it has not already done so.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String)
        ' Forwards to the full overload with Nothing as userState.
        Me.RemoveUsergroupMemberAsync(AuthenticationTicket, DomainName, GroupName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUsergroupMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal UserName As String, ByVal userState As Object)
        ' Same lazy, once-per-client set-up of the completion delegate as in the other operations.
        If (Me.RemoveUsergroupMemberOperationCompleted Is Nothing) Then
            Me.RemoveUsergroupMemberOperationCompleted = AddressOf Me.OnRemoveUsergroupMemberOperationCompleted
        End If
        ' The removal has not finished when this returns, so state shown to the user should wait
        ' for RemoveUsergroupMemberCompleted.
        Me.InvokeAsync("RemoveUsergroupMember", New Object() {AuthenticationTicket, DomainName, GroupName, UserName}, Me.RemoveUsergroupMemberOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the finished removal to RemoveUsergroupMemberCompleted subscribers, if any are
    ''' attached.
    ''' </summary>
    Private Sub OnRemoveUsergroupMemberOperationCompleted(ByVal arg As Object)
        If (Not (Me.RemoveUsergroupMemberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A cancelled call still raises the event, with Cancelled set, so handlers must check
            ' it.
            RaiseEvent RemoveUsergroupMemberCompleted(Me, New RemoveUsergroupMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomainMembers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomainMembers(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Only the ticket and domain are sent, so the array has two elements. The list of domain
        ' members comes back as an unparsed XML node.
        Dim results() As Object = Me.Invoke("GetDomainMembers", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDomainMembers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The callback and asyncState do not go on the wire; the base class keeps them locally for
        ' the completion.
        Return Me.BeginInvoke("GetDomainMembers", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDomainMembers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Returns the same node type as GetDomainMembers once the query completes.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDomainMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Forwards to the overload below without user state.
        Me.GetDomainMembersAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDomainMembersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Caches the delegate that routes GetDomainMembers completions.
        If (Me.GetDomainMembersOperationCompleted Is Nothing) Then
            Me.GetDomainMembersOperationCompleted = AddressOf Me.OnGetDomainMembersOperationCompleted
        End If
        ' The two-element array must match the two parameters of GetDomainMembers, or
        ' serialization against that method's metadata fails.
        Me.InvokeAsync("GetDomainMembers", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainMembersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Delivers the domain member list to GetDomainMembersCompleted handlers.
    ''' </summary>
    Private Sub OnGetDomainMembersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainMembersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDomainMembersCompleted(Me, New GetDomainMembersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocalUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLocalUsers(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Has the same two-argument shape as GetDomainMembers but calls a separate server
        ' operation named by the string.
        Dim results() As Object = Me.Invoke("GetLocalUsers", New Object() {AuthenticationTicket, DomainName})
        ' The node is returned as received, so callers have to parse the user entries themselves.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetLocalUsers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form of GetLocalUsers; pair each call with EndGetLocalUsers.
        Return Me.BeginInvoke("GetLocalUsers", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetLocalUsers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any exception from the request is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetLocalUsersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' No user state is attached, so overlapping queries cannot be matched to their
        ' completions.
        Me.GetLocalUsersAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetLocalUsersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Each operation keeps its own cached delegate, so this one is set up once for
        ' GetLocalUsers calls.
        If (Me.GetLocalUsersOperationCompleted Is Nothing) Then
            Me.GetLocalUsersOperationCompleted = AddressOf Me.OnGetLocalUsersOperationCompleted
        End If
        ' Completion arrives later through OnGetLocalUsersOperationCompleted.
        Me.InvokeAsync("GetLocalUsers", New Object() {AuthenticationTicket, DomainName}, Me.GetLocalUsersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetLocalUsersCompleted only when a handler is attached.
    ''' </summary>
    Private Sub OnGetLocalUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLocalUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLocalUsersCompleted(Me, New GetLocalUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetManagers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetManagers(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Also sends only the ticket and domain and returns the managers as raw XML.
        Dim results() As Object = Me.Invoke("GetManagers", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetManagers(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the manager query and returns immediately.
        Return Me.BeginInvoke("GetManagers", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetManagers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Collects the result of BeginGetManagers.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetManagersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Convenience overload that passes Nothing as userState.
        Me.GetManagersAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetManagersAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Creates the GetManagers completion delegate on first use only.
        If (Me.GetManagersOperationCompleted Is Nothing) Then
            Me.GetManagersOperationCompleted = AddressOf Me.OnGetManagersOperationCompleted
        End If
        ' The reply is reported through GetManagersCompleted, not returned from this call.
        Me.InvokeAsync("GetManagers", New Object() {AuthenticationTicket, DomainName}, Me.GetManagersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Hands the finished manager query to its typed event.
    ''' </summary>
    Private Sub OnGetManagersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetManagersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetManagersCompleted(Me, New GetManagersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserAsDomainMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddUserAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Takes UserName directly after DomainName, with no group involved, unlike the group
        ' member operations.
        Dim results() As Object = Me.Invoke("AddUserAsDomainMember", New Object() {AuthenticationTicket, DomainName, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginAddUserAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The three-element array must follow the ticket, domain, user order of the blocking
        ' method.
        Return Me.BeginInvoke("AddUserAsDomainMember", New Object() {AuthenticationTicket, DomainName, UserName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndAddUserAsDomainMember(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Faults raised when adding the user to the domain are rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddUserAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String)
        ' Forwards to the full overload without user state.
        Me.AddUserAsDomainMemberAsync(AuthenticationTicket, DomainName, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AddUserAsDomainMemberAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal userState As Object)
        ' Sets up the cached completion delegate for this operation.
        If (Me.AddUserAsDomainMemberOperationCompleted Is Nothing) Then
            Me.AddUserAsDomainMemberOperationCompleted = AddressOf Me.OnAddUserAsDomainMemberOperationCompleted
        End If
        ' The domain membership change is confirmed only when AddUserAsDomainMemberCompleted fires
        ' without an error.
        Me.InvokeAsync("AddUserAsDomainMember", New Object() {AuthenticationTicket, DomainName, UserName}, Me.AddUserAsDomainMemberOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Routes completion of the add to AddUserAsDomainMemberCompleted.
    ''' </summary>
    Private Sub OnAddUserAsDomainMemberOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddUserAsDomainMemberCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddUserAsDomainMemberCompleted(Me, New AddUserAsDomainMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveUserFromDomainMembership", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveUserFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String) As System.Xml.XmlNode
        ' The parameter is spelled Username here, unlike UserName elsewhere. In wrapped style that
        ' spelling becomes the XML element name, so changing it alters the request body.
        Dim results() As Object = Me.Invoke("RemoveUserFromDomainMembership", New Object() {AuthenticationTicket, DomainName, Username})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRemoveUserFromDomainMembership(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same three-element order as the blocking form.
        Return Me.BeginInvoke("RemoveUserFromDomainMembership", New Object() {AuthenticationTicket, DomainName, Username}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRemoveUserFromDomainMembership(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure of the removal.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String)
        ' Forwards to the full overload with Nothing as userState.
        Me.RemoveUserFromDomainMembershipAsync(AuthenticationTicket, DomainName, Username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RemoveUserFromDomainMembershipAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Username As String, ByVal userState As Object)
        ' Lazily caches the delegate for RemoveUserFromDomainMembership completions.
        If (Me.RemoveUserFromDomainMembershipOperationCompleted Is Nothing) Then
            Me.RemoveUserFromDomainMembershipOperationCompleted = AddressOf Me.OnRemoveUserFromDomainMembershipOperationCompleted
        End If
        ' Returns before the removal takes effect on the server.
        Me.InvokeAsync("RemoveUserFromDomainMembership", New Object() {AuthenticationTicket, DomainName, Username}, Me.RemoveUserFromDomainMembershipOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the removal result to RemoveUserFromDomainMembershipCompleted subscribers.
    ''' </summary>
    Private Sub OnRemoveUserFromDomainMembershipOperationCompleted(ByVal arg As Object)
        If (Not (Me.RemoveUserFromDomainMembershipCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RemoveUserFromDomainMembershipCompleted(Me, New RemoveUserFromDomainMembershipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddUserGroupAsDomainMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddUserGroupAsDomainMember(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' Sends GroupName rather than a user name, so a whole group is added to the domain in one
        ' call, and the reply comes back as an XmlNode like the other operations.
        Dim results() As Object = Me.Invoke("AddUserGroupAsDomainMember", New Object() {AuthenticationTicket, DomainName, GroupName})
        ' As elsewhere, the first result is the only one and a Nothing reply stays Nothing after
        ' the cast.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
End Class
