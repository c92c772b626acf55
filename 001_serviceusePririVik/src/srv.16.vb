' Acts as a SOAP client for a remote service that manages domains, users and user groups. Every
' operation takes an authentication ticket string and returns its answer as an XML node.
' Operations come in up to four forms, and all of them reach the base SoapHttpClientProtocol
' through the operation's name: a blocking method that carries SoapDocumentMethodAttribute, a
' Begin/End pair built on IAsyncResult, and two Async overloads that report through a Completed
' event. The attributed blocking method is the anchor. The other forms pass the same name and the
' same positional array, and the framework reads element names and namespaces from that method's
' signature. Per-operation state on the instance is limited to a completion delegate field,
' created on first use, and the event's handler list.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts DeleteDomain without blocking; the outcome is reported only through
    ''' DeleteDomainCompleted. userState tags the call so a handler can tell concurrent calls
    ''' apart, and the same object cannot be reused while an earlier call with it is still
    ''' pending.
    ''' </summary>
    Public Overloads Sub DeleteDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' Assigning only when the field is Nothing keeps a single delegate for the life of the
        ' instance instead of allocating one per call.
        If (Me.DeleteDomainOperationCompleted Is Nothing) Then
            ' The delegate is bound to this instance's OnDeleteDomainOperationCompleted and has
            ' the SendOrPostCallback shape that InvokeAsync expects. It receives the completion
            ' data as one Object.
            Me.DeleteDomainOperationCompleted = AddressOf Me.OnDeleteDomainOperationCompleted
        End If
        ' The operation name must equal the name of a method on this class that carries
        ' SoapDocumentMethodAttribute, because the serialization settings are read from that
        ' method. The array must follow that method's parameter order. Completion is posted
        ' back through the context captured here, which under Windows Forms is the UI thread.
        Me.InvokeAsync("DeleteDomain", New Object() {AuthenticationTicket, DomainName}, Me.DeleteDomainOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per call, whether the call succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnDeleteDomainOperationCompleted(ByVal arg As Object)
        ' The hidden event field is Nothing when no handler is attached. In that case the
        ' result, and any error, are dropped without notice.
        If (Not (Me.DeleteDomainCompletedEvent) Is Nothing) Then
            ' SendOrPostCallback delivers its argument as Object. This cast recovers the
            ' InvokeCompletedEventArgs built by the base class so that its Results, Error,
            ' Cancelled and UserState can be read.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed to the handler, not thrown, so a handler must
            ' check them before reading the result.
            RaiseEvent DeleteDomainCompleted(Me, New DeleteDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal wrapped: the parameters travel as child elements of one request element
    ''' in the tempuri.org namespace, and the first string is sent as the SOAPAction header.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomains", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomains(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Blocks the calling thread until the reply arrives or Timeout elapses. A SOAP fault
        ' from the server is thrown here as SoapException. Calling this from the UI thread
        ' freezes the form for the whole round trip.
        Dim results() As Object = Me.Invoke("GetDomains", New Object() {AuthenticationTicket})
        ' Element 0 holds the return value. If the reply carries no result element, this is
        ' Nothing rather than an exception.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' asyncState comes back as IAsyncResult.AsyncState. The callback may run on a thread-pool
    ''' thread, so it must not touch controls directly, unlike handlers of GetDomainsCompleted.
    ''' </summary>
    Public Function BeginGetDomains(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Returns as soon as the request has been started. The IAsyncResult can be polled through
        ' IsCompleted or waited on through AsyncWaitHandle, but the XML node itself is only
        ' reached by passing that object to EndGetDomains.
        Return Me.BeginInvoke("GetDomains", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Must be given the IAsyncResult returned by BeginGetDomains. Errors from the call surface
    ''' here, not in the Begin method.
    ''' </summary>
    Public Function EndGetDomains(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' If the call is still running, EndInvoke waits for it. Calling EndGetDomains straight
        ' after BeginGetDomains therefore blocks the calling thread just as GetDomains does.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The object in slot 0 was deserialized according to the XmlNode return type declared on
        ' GetDomains, so this cast matches what the framework produced for this operation.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes no user state, so handlers cannot use UserState to tell overlapping GetDomains
    ''' calls apart.
    ''' </summary>
    Public Overloads Sub GetDomainsAsync(ByVal AuthenticationTicket As String)
        ' Both overloads end in the same InvokeAsync call with the same one-value array. The
        ' requests they send are identical, and only the UserState that handlers later see
        ' differs.
        Me.GetDomainsAsync(AuthenticationTicket, Nothing)
    End Sub
    
    ''' <summary>
    ''' Same pattern as DeleteDomainAsync: the result is delivered only to GetDomainsCompleted
    ''' handlers.
    ''' </summary>
    Public Overloads Sub GetDomainsAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' Every GetDomainsAsync call on this proxy shares the cached delegate. Which call has
        ' finished is carried by userState inside the completion data, not by the delegate.
        If (Me.GetDomainsOperationCompleted Is Nothing) Then
            Me.GetDomainsOperationCompleted = AddressOf Me.OnGetDomainsOperationCompleted
        End If
        ' The single-element array lines up with the one parameter of GetDomains. The ticket is
        ' therefore written as the AuthenticationTicket child of the GetDomains request element,
        ' and this method returns without waiting for the reply.
        Me.InvokeAsync("GetDomains", New Object() {AuthenticationTicket}, Me.GetDomainsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Serves both GetDomainsAsync overloads. It turns the base-class completion data into the
    ''' GetDomainsCompletedEventArgs that handlers receive.
    ''' </summary>
    Private Sub OnGetDomainsOperationCompleted(ByVal arg As Object)
        ' With no handler attached the returned domain list is discarded.
        If (Not (Me.GetDomainsCompletedEvent) Is Nothing) Then
            ' Same recovery of the typed completion data as in every other completion method here.
            ' The cast relies on the base class passing InvokeCompletedEventArgs to this callback.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' invokeArgs.Results is the array the blocking Invoke would have returned, so the
            ' domain list node sits at index 0 of the array handed to the event arguments.
            RaiseEvent GetDomainsCompleted(Me, New GetDomainsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same binding as GetDomains. The request element is named GetDomain and wraps
    ''' AuthenticationTicket and DomainName as children, in parameter order.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Worked case: GetDomain("t1", "sales") builds {"t1", "sales"}. The framework pairs array
        ' positions with this method's parameters, so slot 0 becomes the AuthenticationTicket
        ' element and slot 1 the DomainName element.
        Dim results() As Object = Me.Invoke("GetDomain", New Object() {AuthenticationTicket, DomainName})
        ' The node is returned as received and is not parsed here. Callers pull the domain's
        ' details out of it themselves, by walking its children or querying it.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' BeginInvoke finds the attributed method by the string "GetDomain" and serializes the
        ' array against its signature. Renaming GetDomain without changing this string, or
        ' reordering the values, breaks the asynchronous request even when the blocking one still
        ' works.
        Return Me.BeginInvoke("GetDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndGetDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' The IAsyncResult must be the one returned by BeginGetDomain on this same proxy.
        ' EndInvoke uses it to collect the reply that belongs to that request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Exists for callers that never need to tell overlapping GetDomain calls apart. It sends
        ' exactly the same request as the overload that takes userState.
        Me.GetDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub GetDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' The field is filled on the first asynchronous GetDomain call and then kept, so later
        ' calls skip the AddressOf allocation.
        If (Me.GetDomainOperationCompleted Is Nothing) Then
            Me.GetDomainOperationCompleted = AddressOf Me.OnGetDomainOperationCompleted
        End If
        ' Returns at once. The reply, an error or a cancellation arrives later through
        ' OnGetDomainOperationCompleted, on the synchronization context that was current when this
        ' line ran.
        Me.InvokeAsync("GetDomain", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Each Async pair has its own completion method and event. A GetDomainCompleted handler is
    ''' therefore raised only for GetDomain calls, never for GetDomains or any other operation.
    ''' </summary>
    Private Sub OnGetDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is True when the call was stopped through the base class's CancelAsync
            ' with the same userState object that was passed to GetDomainAsync.
            RaiseEvent GetDomainCompleted(Me, New GetDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request element wraps six children. With Anonymous True and Hidden False, the Boolean
    ''' elements carry the texts true and false, the xs:boolean forms the XML serializer writes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String) As System.Xml.XmlNode
        ' Order is significant: each value is serialized under the parameter name at the same
        ' position, so swapping DomainName and NewDomainName here would swap them on the wire.
        ' The two Booleans are boxed into the Object array.
        Dim results() As Object = Me.Invoke("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage})
        ' The returned node and any thrown fault are the only reports of the update. Nothing here
        ' compares DomainName with NewDomainName, so an unchanged name is sent as it is.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUpdateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The same six values in the same order as UpdateDomain. callback and asyncState stay on
        ' the client and are not part of the request.
        Return Me.BeginInvoke("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage}, callback, asyncState)
    End Function
    
    Public Function EndUpdateDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any SoapException or transport failure from the update is rethrown by EndInvoke on this
        ' line, not by BeginUpdateDomain.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UpdateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String)
        ' Passes all six values through unchanged and adds Nothing as userState.
        Me.UpdateDomainAsync(AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage, Nothing)
    End Sub
    
    Public Overloads Sub UpdateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal userState As Object)
        If (Me.UpdateDomainOperationCompleted Is Nothing) Then
            Me.UpdateDomainOperationCompleted = AddressOf Me.OnUpdateDomainOperationCompleted
        End If
        ' Must list the values in the same order as the synchronous UpdateDomain call above,
        ' since both map positions to that method's parameters.
        Me.InvokeAsync("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage}, Me.UpdateDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UpdateDomainCompleted handlers get the reply node together with the userState
            ' supplied to UpdateDomainAsync. That userState is their only link back to the values
            ' sent, because the proxy does not store them.
            RaiseEvent UpdateDomainCompleted(Me, New UpdateDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' ArchiveDomain and UnarchiveDomain both take the ticket and a domain name. They differ only
    ''' in the operation name used in the SOAPAction value, the request element and the Invoke
    ''' string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ArchiveDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ArchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' The string selects the attributed method by name. Had it read UnarchiveDomain, the
        ' opposite operation would be sent with the same two values.
        Dim results() As Object = Me.Invoke("ArchiveDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginArchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begin forms capture no synchronization context. If callback touches the user interface,
        ' it must marshal the work itself, unlike ArchiveDomainCompleted handlers.
        Return Me.BeginInvoke("ArchiveDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndArchiveDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub ArchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.ArchiveDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub ArchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.ArchiveDomainOperationCompleted Is Nothing) Then
            Me.ArchiveDomainOperationCompleted = AddressOf Me.OnArchiveDomainOperationCompleted
        End If
        ' The two-value array must stay in the same order as in ArchiveDomain, because both forms
        ' serialize against that method's parameters.
        Me.InvokeAsync("ArchiveDomain", New Object() {AuthenticationTicket, DomainName}, Me.ArchiveDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnArchiveDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.ArchiveDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per ArchiveDomainAsync call that completes, fails or is cancelled,
            ' provided a handler is attached at that moment.
            RaiseEvent ArchiveDomainCompleted(Me, New ArchiveDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UnarchiveDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UnarchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Mirrors ArchiveDomain. A domain name sent here is serialized under the UnarchiveDomain
        ' request element instead.
        Dim results() As Object = Me.Invoke("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUnarchiveDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Started calls run independently on this proxy. An ArchiveDomain and an UnarchiveDomain
        ' request for the same domain can both be in flight, and the order in which the server
        ' handles them is not controlled here.
        Return Me.BeginInvoke("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndUnarchiveDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UnarchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.UnarchiveDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub UnarchiveDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.UnarchiveDomainOperationCompleted Is Nothing) Then
            Me.UnarchiveDomainOperationCompleted = AddressOf Me.OnUnarchiveDomainOperationCompleted
        End If
        ' The cached delegate routes the reply to OnUnarchiveDomainOperationCompleted, which in
        ' turn raises only UnarchiveDomainCompleted.
        Me.InvokeAsync("UnarchiveDomain", New Object() {AuthenticationTicket, DomainName}, Me.UnarchiveDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnUnarchiveDomainOperationCompleted(ByVal arg As Object)
        If (Not (Me.UnarchiveDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UnarchiveDomainCompleted(Me, New UnarchiveDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Returns an XmlNode rather than a Boolean. The yes-or-no answer has to be read from the
    ''' node's content by the caller.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DomainExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DomainExists(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("DomainExists", New Object() {AuthenticationTicket, DomainName})
        ' If the reply holds no result element, this returns Nothing. Callers need to keep that
        ' case apart from a negative answer carried inside a node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginDomainExists(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two values as DomainExists. A check started here can be overtaken by a later
        ' CreateUser or DeleteDomain call, since nothing orders separate requests.
        Return Me.BeginInvoke("DomainExists", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndDomainExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub DomainExistsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.DomainExistsAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub DomainExistsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.DomainExistsOperationCompleted Is Nothing) Then
            Me.DomainExistsOperationCompleted = AddressOf Me.OnDomainExistsOperationCompleted
        End If
        Me.InvokeAsync("DomainExists", New Object() {AuthenticationTicket, DomainName}, Me.DomainExistsOperationCompleted, userState)
    End Sub
    
    Private Sub OnDomainExistsOperationCompleted(ByVal arg As Object)
        If (Not (Me.DomainExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The answer inside Results(0) is still an XmlNode here, so handlers read it exactly
            ' as callers of DomainExists do.
            RaiseEvent DomainExistsCompleted(Me, New DomainExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Keyed like GetDomain, by ticket and DomainName. The flows come back as a single node rather
    ''' than as a typed collection.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomainFlows", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomainFlows(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Worked case: GetDomainFlows("t1", "sales") sends a GetDomainFlows element whose
        ' AuthenticationTicket and DomainName children hold t1 and sales.
        Dim results() As Object = Me.Invoke("GetDomainFlows", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetDomainFlows(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDomainFlows", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndGetDomainFlows(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetDomainFlowsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.GetDomainFlowsAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub GetDomainFlowsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.GetDomainFlowsOperationCompleted Is Nothing) Then
            Me.GetDomainFlowsOperationCompleted = AddressOf Me.OnGetDomainFlowsOperationCompleted
        End If
        ' Same array as the blocking GetDomainFlows, delivered later through
        ' GetDomainFlowsCompleted.
        Me.InvokeAsync("GetDomainFlows", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainFlowsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainFlowsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDomainFlowsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDomainFlowsCompleted(Me, New GetDomainFlowsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The ticket is the only input, so which users come back is decided entirely on the server
    ''' side of the call.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAllUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetAllUsers(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Invoke blocks for up to the Timeout set on the proxy, which the base class defaults to
        ' 100000 milliseconds. A large user list therefore keeps the caller waiting for the whole
        ' transfer.
        Dim results() As Object = Me.Invoke("GetAllUsers", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetAllUsers(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetAllUsers", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndGetAllUsers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetAllUsersAsync(ByVal AuthenticationTicket As String)
        Me.GetAllUsersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    Public Overloads Sub GetAllUsersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetAllUsersOperationCompleted Is Nothing) Then
            Me.GetAllUsersOperationCompleted = AddressOf Me.OnGetAllUsersOperationCompleted
        End If
        ' Returns before the list is received. Handlers of GetAllUsersCompleted get the node once
        ' the whole reply has been read.
        Me.InvokeAsync("GetAllUsers", New Object() {AuthenticationTicket}, Me.GetAllUsersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAllUsersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetAllUsersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAllUsersCompleted(Me, New GetAllUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Has the same one-parameter shape as GetAllUsers and differs only in the operation name. What
    ''' comes back for each depends only on how the server treats the ticket for that operation.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCoWorkers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCoWorkers(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' A one-element array again. Adding a parameter to GetCoWorkers would also require adding
        ' it here, in BeginGetCoWorkers and in GetCoWorkersAsync.
        Dim results() As Object = Me.Invoke("GetCoWorkers", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetCoWorkers(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetCoWorkers", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndGetCoWorkers(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetCoWorkersAsync(ByVal AuthenticationTicket As String)
        Me.GetCoWorkersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    Public Overloads Sub GetCoWorkersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetCoWorkersOperationCompleted Is Nothing) Then
            Me.GetCoWorkersOperationCompleted = AddressOf Me.OnGetCoWorkersOperationCompleted
        End If
        Me.InvokeAsync("GetCoWorkers", New Object() {AuthenticationTicket}, Me.GetCoWorkersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCoWorkersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetCoWorkersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetCoWorkersCompleted(Me, New GetCoWorkersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Looks a user up by name alone. No domain is sent with it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUser(ByVal AuthenticationTicket As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Worked case: GetUser("t1", "user1") sends the GetUser element with AuthenticationTicket
        ' t1 and UserName user1, and returns the reply's result node.
        Dim results() As Object = Me.Invoke("GetUser", New Object() {AuthenticationTicket, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetUser(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUser", New Object() {AuthenticationTicket, UserName}, callback, asyncState)
    End Function
    
    Public Function EndGetUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String)
        Me.GetUserAsync(AuthenticationTicket, UserName, Nothing)
    End Sub
    
    Public Overloads Sub GetUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal userState As Object)
        If (Me.GetUserOperationCompleted Is Nothing) Then
            Me.GetUserOperationCompleted = AddressOf Me.OnGetUserOperationCompleted
        End If
        ' UserName is captured in the array when this line runs. Changing the caller's variable
        ' afterwards does not alter the request that is already under way.
        Me.InvokeAsync("GetUser", New Object() {AuthenticationTicket, UserName}, Me.GetUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserCompleted(Me, New GetUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request element wraps nine children in signature order. ReadOnlyUser is the eighth, at
    ''' array index 7, and AuthenticationSource is the last, at index 8.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUser(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String) As System.Xml.XmlNode
        ' ReadOnlyUser is boxed into the array. Reordering the Visual Basic parameters without
        ' reordering this array would send each value under another parameter's name.
        Dim results() As Object = Me.Invoke("CreateUser", New Object() {AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Carries the same nine values as CreateUser plus callback and asyncState, which are not
    ''' sent to the server.
    ''' </summary>
    Public Function BeginCreateUser(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The array is built anew from the arguments on each call, so later changes to the
        ' caller's variables do not alter a request that has already started.
        Return Me.BeginInvoke("CreateUser", New Object() {AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Exceptions raised while creating the user, including SOAP faults, are thrown here.
    ''' </summary>
    Public Function EndCreateUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards to the overload taking userState, passing Nothing.
    ''' </summary>
    Public Overloads Sub CreateUserAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String)
        ' Passes all nine values through unchanged and adds only userState, as Nothing.
        Me.CreateUserAsync(AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateUserAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal FirstName As String, ByVal LastName As String, ByVal EmailAddress As String, ByVal Password As String, ByVal ReadOnlyUser As Boolean, ByVal AuthenticationSource As String, ByVal userState As Object)
        If (Me.CreateUserOperationCompleted Is Nothing) Then
            Me.CreateUserOperationCompleted = AddressOf Me.OnCreateUserOperationCompleted
        End If
        ' The password travels as one of the nine positional values. The order must match the
        ' signature in the same way as in CreateUser.
        Me.InvokeAsync("CreateUser", New Object() {AuthenticationTicket, DomainName, UserName, FirstName, LastName, EmailAddress, Password, ReadOnlyUser, AuthenticationSource}, Me.CreateUserOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnCreateUserOperationCompleted(ByVal arg As Object) 
        If (Not (Me.CreateUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The completion data carries the userState given to CreateUserAsync. It is the only
            ' way back to which user this reply concerns, since none of the nine values are kept
            ' on the proxy.
            RaiseEvent CreateUserCompleted(Me, New CreateUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUserProfile", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateUserProfile(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewUserName As String, ByVal NewFirstName As String, ByVal NewLastName As String, ByVal AuthenticateSource As String) As System.Xml.XmlNode
        ' This element is named AuthenticateSource, while CreateUser uses
        ' AuthenticationSource, because each name comes from its own signature. Making the two
        ' spellings match would change what this request sends.
        Dim results() As Object = Me.Invoke("UpdateUserProfile", New Object() {AuthenticationTicket, UserName, NewUserName, NewFirstName, NewLastName, AuthenticateSource})
        ' Nothing on this proxy is updated from the reply. The node is handed straight back to the
        ' caller.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateUserProfile(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewUserName As String, ByVal NewFirstName As String, ByVal NewLastName As String, ByVal AuthenticateSource As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Keeps the AuthenticateSource spelling in the last position, matching UpdateUserProfile.
        ' The asynchronous request is therefore serialized with the same element names as the
        ' blocking one.
        Return Me.BeginInvoke("UpdateUserProfile", New Object() {AuthenticationTicket, UserName, NewUserName, NewFirstName, NewLastName, AuthenticateSource}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateUserProfile(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateUserProfileAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewUserName As String, ByVal NewFirstName As String, ByVal NewLastName As String, ByVal AuthenticateSource As String)
        ' Forwards the six values unchanged with Nothing as userState, so the request sent is the
        ' same as through the longer overload.
        Me.UpdateUserProfileAsync(AuthenticationTicket, UserName, NewUserName, NewFirstName, NewLastName, AuthenticateSource, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateUserProfileAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewUserName As String, ByVal NewFirstName As String, ByVal NewLastName As String, ByVal AuthenticateSource As String, ByVal userState As Object)
        If (Me.UpdateUserProfileOperationCompleted Is Nothing) Then
            Me.UpdateUserProfileOperationCompleted = AddressOf Me.OnUpdateUserProfileOperationCompleted
        End If
        ' Six positional values. Putting NewUserName and UserName in the wrong order would
        ' send one value under the other's element name.
        Me.InvokeAsync("UpdateUserProfile", New Object() {AuthenticationTicket, UserName, NewUserName, NewFirstName, NewLastName, AuthenticateSource}, Me.UpdateUserProfileOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnUpdateUserProfileOperationCompleted(ByVal arg As Object) 
        If (Not (Me.UpdateUserProfileCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied one for one into the
            ' operation-specific event arguments, with no inspection of the reply.
            RaiseEvent UpdateUserProfileCompleted(Me, New UpdateUserProfileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeUserStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChangeUserStatus(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal StatusCode As Integer) As System.Xml.XmlNode
        ' StatusCode is sent exactly as given. No value is checked or restricted before the
        ' request goes out.
        Dim results() As Object = Me.Invoke("ChangeUserStatus", New Object() {AuthenticationTicket, UserName, StatusCode})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginChangeUserStatus(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal StatusCode As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Worked case: with StatusCode 2 the array is {ticket, user, 2}, with 2 boxed as Integer,
        ' and the element text is 2. A value of -1 is written as -1, because Integer values are
        ' serialized as signed decimals.
        Return Me.BeginInvoke("ChangeUserStatus", New Object() {AuthenticationTicket, UserName, StatusCode}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndChangeUserStatus(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChangeUserStatusAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal StatusCode As Integer)
        ' The status code is forwarded as received. The range accepted by the server is not known
        ' to this proxy.
        Me.ChangeUserStatusAsync(AuthenticationTicket, UserName, StatusCode, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChangeUserStatusAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal StatusCode As Integer, ByVal userState As Object)
        If (Me.ChangeUserStatusOperationCompleted Is Nothing) Then
            Me.ChangeUserStatusOperationCompleted = AddressOf Me.OnChangeUserStatusOperationCompleted
        End If
        ' Follows the ArchiveDomainAsync pattern: the cached delegate, the context captured at
        ' the start of the call, and userState as the only way to tell overlapping calls
        ' apart.
        Me.InvokeAsync("ChangeUserStatus", New Object() {AuthenticationTicket, UserName, StatusCode}, Me.ChangeUserStatusOperationCompleted, userState)
    End Sub
    
    '''<remarks/>
    Private Sub OnChangeUserStatusOperationCompleted(ByVal arg As Object) 
        If (Not (Me.ChangeUserStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChangeUserStatusCompleted(Me, New ChangeUserStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The new password is written into the SOAP body as ordinary element text. Whether it is
    ''' encrypted in transit depends only on the scheme of the Url the proxy posts to.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ChangeUserPassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChangeUserPassword(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewPassword As String) As System.Xml.XmlNode
        ' The request holds three values: ticket, UserName and NewPassword. No current password is
        ' sent with them.
        Dim results() As Object = Me.Invoke("ChangeUserPassword", New Object() {AuthenticationTicket, UserName, NewPassword})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginChangeUserPassword(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewPassword As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("ChangeUserPassword", New Object() {AuthenticationTicket, UserName, NewPassword}, callback, asyncState)
    End Function
    
    Public Function EndChangeUserPassword(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub ChangeUserPasswordAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewPassword As String)
        Me.ChangeUserPasswordAsync(AuthenticationTicket, UserName, NewPassword, Nothing)
    End Sub
    
    Public Overloads Sub ChangeUserPasswordAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewPassword As String, ByVal userState As Object)
        If (Me.ChangeUserPasswordOperationCompleted Is Nothing) Then
            Me.ChangeUserPasswordOperationCompleted = AddressOf Me.OnChangeUserPasswordOperationCompleted
        End If
        ' The password travels in the third slot, as in the blocking form. Swapping UserName and
        ' NewPassword would send each under the other's element name.
        Me.InvokeAsync("ChangeUserPassword", New Object() {AuthenticationTicket, UserName, NewPassword}, Me.ChangeUserPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnChangeUserPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeUserPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent ChangeUserPasswordCompleted(Me, New ChangeUserPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The new address is sent as a plain string. No format check is made before the request
    ''' leaves, so any rejection comes back as a fault or inside the result node.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUserEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateUserEmail(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewEmailAddress As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("UpdateUserEmail", New Object() {AuthenticationTicket, UserName, NewEmailAddress})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUpdateUserEmail(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewEmailAddress As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateUserEmail", New Object() {AuthenticationTicket, UserName, NewEmailAddress}, callback, asyncState)
    End Function
    
    Public Function EndUpdateUserEmail(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UpdateUserEmailAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewEmailAddress As String)
        Me.UpdateUserEmailAsync(AuthenticationTicket, UserName, NewEmailAddress, Nothing)
    End Sub
    
    Public Overloads Sub UpdateUserEmailAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal NewEmailAddress As String, ByVal userState As Object)
        If (Me.UpdateUserEmailOperationCompleted Is Nothing) Then
            Me.UpdateUserEmailOperationCompleted = AddressOf Me.OnUpdateUserEmailOperationCompleted
        End If
        ' Has the same three-slot layout as UpdateUserEmail. Completion is reported through
        ' UpdateUserEmailCompleted.
        Me.InvokeAsync("UpdateUserEmail", New Object() {AuthenticationTicket, UserName, NewEmailAddress}, Me.UpdateUserEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateUserEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateUserEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateUserEmailCompleted(Me, New UpdateUserEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' xmlPreferences is typed String, so the serializer escapes any markup in it and it travels as
    ''' text. A value of &lt;p/&gt; is sent as &amp;lt;p/&amp;gt; inside the xmlPreferences element,
    ''' and the server receives the original string after unescaping.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateUserPreferences", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateUserPreferences(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal xmlPreferences As String) As System.Xml.XmlNode
        ' Passing an XmlNode's OuterXml here is what lets structured preferences travel through
        ' this String parameter.
        Dim results() As Object = Me.Invoke("UpdateUserPreferences", New Object() {AuthenticationTicket, UserName, xmlPreferences})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginUpdateUserPreferences(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal xmlPreferences As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("UpdateUserPreferences", New Object() {AuthenticationTicket, UserName, xmlPreferences}, callback, asyncState)
    End Function
    
    Public Function EndUpdateUserPreferences(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub UpdateUserPreferencesAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal xmlPreferences As String)
        Me.UpdateUserPreferencesAsync(AuthenticationTicket, UserName, xmlPreferences, Nothing)
    End Sub
    
    Public Overloads Sub UpdateUserPreferencesAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal xmlPreferences As String, ByVal userState As Object)
        If (Me.UpdateUserPreferencesOperationCompleted Is Nothing) Then
            Me.UpdateUserPreferencesOperationCompleted = AddressOf Me.OnUpdateUserPreferencesOperationCompleted
        End If
        ' The preferences string is escaped in the same way on this asynchronous path. Both forms
        ' serialize against UpdateUserPreferences.
        Me.InvokeAsync("UpdateUserPreferences", New Object() {AuthenticationTicket, UserName, xmlPreferences}, Me.UpdateUserPreferencesOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateUserPreferencesOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateUserPreferencesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateUserPreferencesCompleted(Me, New UpdateUserPreferencesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the ticket and a user name are sent. No domain or confirmation goes with the request,
    ''' so the server has only the name to go on.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteUser", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteUser(ByVal AuthenticationTicket As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Blocks until the server answers. A failed deletion surfaces here as an exception, not as
        ' Nothing.
        Dim results() As Object = Me.Invoke("DeleteUser", New Object() {AuthenticationTicket, UserName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginDeleteUser(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("DeleteUser", New Object() {AuthenticationTicket, UserName}, callback, asyncState)
    End Function
    
    Public Function EndDeleteUser(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub DeleteUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String)
        Me.DeleteUserAsync(AuthenticationTicket, UserName, Nothing)
    End Sub
    
    Public Overloads Sub DeleteUserAsync(ByVal AuthenticationTicket As String, ByVal UserName As String, ByVal userState As Object)
        If (Me.DeleteUserOperationCompleted Is Nothing) Then
            Me.DeleteUserOperationCompleted = AddressOf Me.OnDeleteUserOperationCompleted
        End If
        ' Overlapping DeleteUserAsync calls for different users can be told apart in
        ' DeleteUserCompleted handlers only through distinct userState objects.
        Me.InvokeAsync("DeleteUser", New Object() {AuthenticationTicket, UserName}, Me.DeleteUserOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteUserOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteUserCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteUserCompleted(Me, New DeleteUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Addresses a group by domain and group name together, written in that order after the ticket.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetUserGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetUserGroup(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' Worked case: GetUserGroup("t1", "sales", "admins") sends DomainName sales and GroupName
        ' admins. Swapping the last two array slots would ask for a group named sales in a domain
        ' named admins.
        Dim results() As Object = Me.Invoke("GetUserGroup", New Object() {AuthenticationTicket, DomainName, GroupName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetUserGroup(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetUserGroup", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    Public Function EndGetUserGroup(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetUserGroupAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        Me.GetUserGroupAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    Public Overloads Sub GetUserGroupAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        If (Me.GetUserGroupOperationCompleted Is Nothing) Then
            Me.GetUserGroupOperationCompleted = AddressOf Me.OnGetUserGroupOperationCompleted
        End If
        Me.InvokeAsync("GetUserGroup", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.GetUserGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetUserGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetUserGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetUserGroupCompleted(Me, New GetUserGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no domain, unlike GetLocalGroups, which adds DomainName. The two differ only in that
    ''' parameter and in the operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetGlobalGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetGlobalGroups(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' A one-element array like GetGlobalGroups' signature. The result node is returned without
        ' inspection.
        Dim results() As Object = Me.Invoke("GetGlobalGroups", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetGlobalGroups(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetGlobalGroups", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndGetGlobalGroups(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetGlobalGroupsAsync(ByVal AuthenticationTicket As String)
        Me.GetGlobalGroupsAsync(AuthenticationTicket, Nothing)
    End Sub
    
    Public Overloads Sub GetGlobalGroupsAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.GetGlobalGroupsOperationCompleted Is Nothing) Then
            Me.GetGlobalGroupsOperationCompleted = AddressOf Me.OnGetGlobalGroupsOperationCompleted
        End If
        Me.InvokeAsync("GetGlobalGroups", New Object() {AuthenticationTicket}, Me.GetGlobalGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGlobalGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetGlobalGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGlobalGroupsCompleted(Me, New GetGlobalGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same ticket-plus-domain shape as GetDomainFlows, under its own operation name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetLocalGroups", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetLocalGroups(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        Dim results() As Object = Me.Invoke("GetLocalGroups", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginGetLocalGroups(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetLocalGroups", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    Public Function EndGetLocalGroups(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub GetLocalGroupsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        Me.GetLocalGroupsAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    Public Overloads Sub GetLocalGroupsAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        If (Me.GetLocalGroupsOperationCompleted Is Nothing) Then
            Me.GetLocalGroupsOperationCompleted = AddressOf Me.OnGetLocalGroupsOperationCompleted
        End If
        ' The two values keep the order of GetLocalGroups' parameters, which is what the
        ' asynchronous request is serialized against.
        Me.InvokeAsync("GetLocalGroups", New Object() {AuthenticationTicket, DomainName}, Me.GetLocalGroupsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetLocalGroupsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetLocalGroupsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetLocalGroupsCompleted(Me, New GetLocalGroupsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Uses the same three-value shape as GetUserGroup, and only the operation name differs.
    ''' Putting GetUserGroup in the Invoke string would read a group instead of creating one.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateUserGroup", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateUserGroup(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String) As System.Xml.XmlNode
        ' Creating a group that already exists is not detected here. The request is sent, and the
        ' outcome comes back in the node or as a fault.
        Dim results() As Object = Me.Invoke("CreateUserGroup", New Object() {AuthenticationTicket, DomainName, GroupName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Function BeginCreateUserGroup(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("CreateUserGroup", New Object() {AuthenticationTicket, DomainName, GroupName}, callback, asyncState)
    End Function
    
    Public Function EndCreateUserGroup(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    Public Overloads Sub CreateUserGroupAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String)
        Me.CreateUserGroupAsync(AuthenticationTicket, DomainName, GroupName, Nothing)
    End Sub
    
    Public Overloads Sub CreateUserGroupAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal GroupName As String, ByVal userState As Object)
        If (Me.CreateUserGroupOperationCompleted Is Nothing) Then
            Me.CreateUserGroupOperationCompleted = AddressOf Me.OnCreateUserGroupOperationCompleted
        End If
        ' Returns before the group is created. CreateUserGroupCompleted reports the outcome,
        ' including any error, to attached handlers.
        Me.InvokeAsync("CreateUserGroup", New Object() {AuthenticationTicket, DomainName, GroupName}, Me.CreateUserGroupOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateUserGroupOperationCompleted(ByVal arg As Object)
        If (Not (Me.CreateUserGroupCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Closes the pattern used throughout this class. Adding an operation in the same style
            ' means adding the attributed blocking method, the Begin/End pair, the two Async
            ' overloads, a completion method like this one, and its delegate field, event and
            ' event-args type.
            RaiseEvent CreateUserGroupCompleted(Me, New CreateUserGroupCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
