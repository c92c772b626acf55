' Client-side SOAP proxy operations that send requests to a web service over HTTP and hand back
' its reply as an XmlNode. Most operations come in three styles: a blocking method marked with
' SoapDocumentMethodAttribute that calls Invoke, a Begin/End pair built on BeginInvoke and
' EndInvoke, and Async overloads built on InvokeAsync. The Async overloads report back through a
' private completion method that raises a Completed event. All three styles of an operation share
' only the operation name string and the order of the argument array, which must match the
' parameters of the method Invoke finds under that name.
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
    Public Overloads Sub PurgeRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal userState As Object)
        ' The completion delegate is created on the first asynchronous call and stored on the
        ' instance, so later calls reuse that same delegate instead of building a new one each
        ' time.
        If (Me.PurgeRecycleBinItemOperationCompleted Is Nothing) Then
            Me.PurgeRecycleBinItemOperationCompleted = AddressOf Me.OnPurgeRecycleBinItemOperationCompleted
        End If
        ' InvokeAsync returns at once and sends the ticket and item handler in this order.
        ' userState comes back unchanged as UserState in the completed event, which lets a handler
        ' tell overlapping calls apart.
        Me.InvokeAsync("PurgeRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler}, Me.PurgeRecycleBinItemOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous call ends. arg is the base class's InvokeCompletedEventArgs, and
    ''' this method rewraps its results, error, cancel flag and user state into the
    ''' operation-specific event args.
    ''' </summary>
    Private Sub OnPurgeRecycleBinItemOperationCompleted(ByVal arg As Object)
        ' PurgeRecycleBinItemCompletedEvent is the hidden backing delegate that Visual Basic
        ' creates for the event. It is Nothing when no handler is attached, and then the outcome,
        ' including any error, is dropped without notice.
        If (Not (Me.PurgeRecycleBinItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed on rather than thrown. A failed or cancelled call
            ' therefore still raises the event, and the handler has to check them before it uses
            ' the result.
            RaiseEvent PurgeRecycleBinItemCompleted(Me, New PurgeRecycleBinItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RestoreRecycleBinItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RestoreRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String) As System.Xml.XmlNode
        ' Invoke finds this method through the name string to read its SOAP attribute, serializes
        ' the three arguments in array order and blocks until the reply arrives. A SOAP fault or
        ' HTTP failure surfaces here as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("RestoreRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler, RestorePath})
        ' Element 0 of the results holds the return value. If the reply carried no element for it,
        ' the cast yields Nothing, so callers must expect a null node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginRestoreRecycleBinItem(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking. The returned IAsyncResult must later be passed
        ' to EndRestoreRecycleBinItem, and callback, if given, runs when the reply or an error
        ' arrives.
        Return Me.BeginInvoke("RestoreRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler, RestorePath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndRestoreRecycleBinItem(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the call is still running. It rethrows any fault that happened during
        ' the call, so errors from a Begin call show up here and not at Begin.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub RestoreRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String)
        ' Passes Nothing as the user state, so UserState in the completed event is Nothing for
        ' calls started through this overload.
        Me.RestoreRecycleBinItemAsync(AuthenticationTicket, ItemHandler, RestorePath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub RestoreRecycleBinItemAsync(ByVal AuthenticationTicket As String, ByVal ItemHandler As String, ByVal RestorePath As String, ByVal userState As Object)
        ' The completion delegate is built lazily, the same way as for the other operations.
        If (Me.RestoreRecycleBinItemOperationCompleted Is Nothing) Then
            Me.RestoreRecycleBinItemOperationCompleted = AddressOf Me.OnRestoreRecycleBinItemOperationCompleted
        End If
        ' The arguments must stay in the same order as in the blocking RestoreRecycleBinItem,
        ' because serialization follows that method's parameters. Swapping the last two elements
        ' would send each path value under the other's element name.
        Me.InvokeAsync("RestoreRecycleBinItem", New Object() {AuthenticationTicket, ItemHandler, RestorePath}, Me.RestoreRecycleBinItemOperationCompleted, userState)
    End Sub
    
    Private Sub OnRestoreRecycleBinItemOperationCompleted(ByVal arg As Object)
        ' With no subscribers nothing is raised, and the returned node is discarded.
        If (Not (Me.RestoreRecycleBinItemCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' For a call started on a thread that has a synchronization context, such as a UI
            ' thread, InvokeAsync normally posts this completion back to that thread. Otherwise it
            ' runs on a worker thread.
            RaiseEvent RestoreRecycleBinItemCompleted(Me, New RestoreRecycleBinItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRecycleBinContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRecycleBinContent(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Only the ticket is sent. The reply node is returned as the service shaped it, with no
        ' parsing on this side.
        Dim results() As Object = Me.Invoke("GetRecycleBinContent", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRecycleBinContent(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same single-argument array as the blocking call. The result is available only through
        ' EndGetRecycleBinContent with this IAsyncResult.
        Return Me.BeginInvoke("GetRecycleBinContent", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRecycleBinContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Throws here if the request failed; otherwise element 0 is cast to XmlNode, as in the
        ' blocking method.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRecycleBinContentAsync(ByVal AuthenticationTicket As String)
        ' Shorthand overload with no user state, so UserState in the completed event is Nothing.
        Me.GetRecycleBinContentAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRecycleBinContentAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' The cached delegate is shared by every GetRecycleBinContentAsync call on this instance.
        If (Me.GetRecycleBinContentOperationCompleted Is Nothing) Then
            Me.GetRecycleBinContentOperationCompleted = AddressOf Me.OnGetRecycleBinContentOperationCompleted
        End If
        ' Each call starts its own request. Several can be in flight at once, each reporting
        ' separately through the Completed event.
        Me.InvokeAsync("GetRecycleBinContent", New Object() {AuthenticationTicket}, Me.GetRecycleBinContentOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRecycleBinContentOperationCompleted(ByVal arg As Object)
        ' The event is raised only when at least one handler is attached.
        If (Not (Me.GetRecycleBinContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results carries the reply as element 0. The event args receive it untouched together
            ' with the error and cancel state.
            RaiseEvent GetRecycleBinContentCompleted(Me, New GetRecycleBinContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDeleteLog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDeleteLog(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String) As System.Xml.XmlNode
        ' StartDate and EndDate are boxed into the array and serialized as XML dateTime values. No
        ' range check is made here, so a StartDate later than EndDate reaches the service as
        ' given. The four values sit at indexes 0 to 3: ticket, StartDate, EndDate and PathFilter.
        Dim results() As Object = Me.Invoke("GetDeleteLog", New Object() {AuthenticationTicket, StartDate, EndDate, PathFilter})
        ' A missing result element gives Nothing instead of an empty node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDeleteLog(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same four-element array layout as the blocking GetDeleteLog, in the same order.
        Return Me.BeginInvoke("GetDeleteLog", New Object() {AuthenticationTicket, StartDate, EndDate, PathFilter}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDeleteLog(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult returned by BeginGetDeleteLog. Any error from that call is
        ' rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDeleteLogAsync(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String)
        ' Delegates with a Nothing user state; the dates and filter pass through unchanged.
        Me.GetDeleteLogAsync(AuthenticationTicket, StartDate, EndDate, PathFilter, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDeleteLogAsync(ByVal AuthenticationTicket As String, ByVal StartDate As Date, ByVal EndDate As Date, ByVal PathFilter As String, ByVal userState As Object)
        ' The completion delegate is created once and kept for later GetDeleteLogAsync calls.
        If (Me.GetDeleteLogOperationCompleted Is Nothing) Then
            Me.GetDeleteLogOperationCompleted = AddressOf Me.OnGetDeleteLogOperationCompleted
        End If
        ' The array has to match the blocking method's parameter order. Exchanging StartDate and
        ' EndDate here would silently send a reversed range.
        Me.InvokeAsync("GetDeleteLog", New Object() {AuthenticationTicket, StartDate, EndDate, PathFilter}, Me.GetDeleteLogOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDeleteLogOperationCompleted(ByVal arg As Object)
        ' The event is skipped entirely when nothing is subscribed.
        If (Not (Me.GetDeleteLogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The error, if any, is carried in the event args instead of being thrown on this
            ' thread.
            RaiseEvent GetDeleteLogCompleted(Me, New GetDeleteLogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolderCatalog", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolderCatalog(ByVal AuthenticationTicket As String, ByVal folderPath As String) As System.Xml.XmlNode
        ' folderPath is sent as the second argument; no path checks or normalization happen on the
        ' client side.
        Dim results() As Object = Me.Invoke("GetFolderCatalog", New Object() {AuthenticationTicket, folderPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFolderCatalog(ByVal AuthenticationTicket As String, ByVal folderPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The non-blocking form, ended by EndGetFolderCatalog with the returned IAsyncResult.
        Return Me.BeginInvoke("GetFolderCatalog", New Object() {AuthenticationTicket, folderPath}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFolderCatalog(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any failure from the Begin call, then casts element 0 like the blocking form.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFolderCatalogAsync(ByVal AuthenticationTicket As String, ByVal folderPath As String)
        ' Forwards with Nothing as user state.
        Me.GetFolderCatalogAsync(AuthenticationTicket, folderPath, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFolderCatalogAsync(ByVal AuthenticationTicket As String, ByVal folderPath As String, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate.
        If (Me.GetFolderCatalogOperationCompleted Is Nothing) Then
            Me.GetFolderCatalogOperationCompleted = AddressOf Me.OnGetFolderCatalogOperationCompleted
        End If
        ' Sends the ticket and folderPath in this order and returns before any reply.
        Me.InvokeAsync("GetFolderCatalog", New Object() {AuthenticationTicket, folderPath}, Me.GetFolderCatalogOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFolderCatalogOperationCompleted(ByVal arg As Object)
        ' Returns without raising anything when no handler is attached.
        If (Not (Me.GetFolderCatalogCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler receives the reply node, error, cancel flag and user state, all copied
            ' from invokeArgs.
            RaiseEvent GetFolderCatalogCompleted(Me, New GetFolderCatalogCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/getApplicationParameters", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function getApplicationParameters(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' The name string keeps the lower-case first letter of the Function name. Invoke looks the
        ' method up by this string, so renaming the Function without changing the string, or the
        ' reverse, breaks the call.
        Dim results() As Object = Me.Invoke("getApplicationParameters", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BegingetApplicationParameters(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Uses the same lower-case operation name as the blocking method, so the request resolves
        ' to the same SOAP action.
        Return Me.BeginInvoke("getApplicationParameters", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndgetApplicationParameters(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for and rethrows the outcome of BegingetApplicationParameters, then returns
        ' element 0.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub getApplicationParametersAsync(ByVal AuthenticationTicket As String)
        ' No user state is attached for this overload.
        Me.getApplicationParametersAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub getApplicationParametersAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' The completion delegate is created on first use only.
        If (Me.getApplicationParametersOperationCompleted Is Nothing) Then
            Me.getApplicationParametersOperationCompleted = AddressOf Me.OngetApplicationParametersOperationCompleted
        End If
        ' Starts the request and returns immediately. The result arrives through
        ' getApplicationParametersCompleted.
        Me.InvokeAsync("getApplicationParameters", New Object() {AuthenticationTicket}, Me.getApplicationParametersOperationCompleted, userState)
    End Sub
    
    Private Sub OngetApplicationParametersOperationCompleted(ByVal arg As Object)
        ' No subscribers means the reply is thrown away.
        If (Not (Me.getApplicationParametersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the finished call's results, error, cancel state and user state into the
            ' operation's own event args.
            RaiseEvent getApplicationParametersCompleted(Me, New getApplicationParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String) As System.Xml.XmlNode
        ' Five values at indexes 0 to 4: ticket, DomainName, Anonymous, Hidden and WelcomeMessage.
        ' The two Booleans are serialized as XML boolean values, so Anonymous True and Hidden
        ' False go out as true and false.
        Dim results() As Object = Me.Invoke("CreateDomain", New Object() {AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage})
        ' The reply node is returned without inspection. Whether the domain was created can be
        ' read only from its content or from an exception thrown by Invoke.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginCreateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five-argument layout as CreateDomain. Reordering the two Booleans would swap their
        ' meanings on the wire.
        Return Me.BeginInvoke("CreateDomain", New Object() {AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndCreateDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes BeginCreateDomain, rethrowing any SOAP fault before element 0 is cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CreateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String)
        ' Shorthand that supplies Nothing as user state.
        Me.CreateDomainAsync(AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CreateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal userState As Object)
        ' The delegate is cached after the first CreateDomainAsync call.
        If (Me.CreateDomainOperationCompleted Is Nothing) Then
            Me.CreateDomainOperationCompleted = AddressOf Me.OnCreateDomainOperationCompleted
        End If
        ' Starts the create request without waiting. Its outcome arrives only through
        ' CreateDomainCompleted.
        Me.InvokeAsync("CreateDomain", New Object() {AuthenticationTicket, DomainName, Anonymous, Hidden, WelcomeMessage}, Me.CreateDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnCreateDomainOperationCompleted(ByVal arg As Object)
        ' Returns silently when no handler is subscribed, so a failed create would go unreported.
        If (Not (Me.CreateDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the error on rather than throwing, leaving failure handling to the
            ' subscriber.
            RaiseEvent CreateDomainCompleted(Me, New CreateDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' Sends the ticket and DomainName; the domain is identified by name alone.
        Dim results() As Object = Me.Invoke("DeleteDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDeleteDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The non-blocking form, ended by EndDeleteDomain with the returned IAsyncResult.
        Return Me.BeginInvoke("DeleteDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDeleteDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Any fault from the delete request is rethrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Forwards with Nothing as user state.
        Me.DeleteDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' The completion delegate is created once per instance.
        If (Me.DeleteDomainOperationCompleted Is Nothing) Then
            Me.DeleteDomainOperationCompleted = AddressOf Me.OnDeleteDomainOperationCompleted
        End If
        ' Starts the delete request and returns before the service answers.
        Me.InvokeAsync("DeleteDomain", New Object() {AuthenticationTicket, DomainName}, Me.DeleteDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteDomainOperationCompleted(ByVal arg As Object)
        ' The event fires only if a handler is attached.
        If (Not (Me.DeleteDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args receive the reply node along with the error and cancel state.
            RaiseEvent DeleteDomainCompleted(Me, New DeleteDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomains", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomains(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Only the ticket is sent. The whole reply comes back as a single XmlNode.
        Dim results() As Object = Me.Invoke("GetDomains", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDomains(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Begins GetDomains; pair it with EndGetDomains.
        Return Me.BeginInvoke("GetDomains", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDomains(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for completion if needed and rethrows any error.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDomainsAsync(ByVal AuthenticationTicket As String)
        ' Forwards with no user state.
        Me.GetDomainsAsync(AuthenticationTicket, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDomainsAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' The completion delegate is created lazily once.
        If (Me.GetDomainsOperationCompleted Is Nothing) Then
            Me.GetDomainsOperationCompleted = AddressOf Me.OnGetDomainsOperationCompleted
        End If
        ' Starts the request; the reply node arrives in GetDomainsCompleted.
        Me.InvokeAsync("GetDomains", New Object() {AuthenticationTicket}, Me.GetDomainsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainsOperationCompleted(ByVal arg As Object)
        ' The outcome is dropped when there are no handlers.
        If (Not (Me.GetDomainsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Rewraps the finished call for the GetDomains-specific event args.
            RaiseEvent GetDomainsCompleted(Me, New GetDomainsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String) As System.Xml.XmlNode
        ' DomainName selects the single domain to fetch and follows the ticket in the array.
        Dim results() As Object = Me.Invoke("GetDomain", New Object() {AuthenticationTicket, DomainName})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same two-element array as the blocking GetDomain.
        Return Me.BeginInvoke("GetDomain", New Object() {AuthenticationTicket, DomainName}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Ends BeginGetDomain, rethrowing faults before the cast.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String)
        ' Shorthand with a Nothing user state.
        Me.GetDomainAsync(AuthenticationTicket, DomainName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal userState As Object)
        ' The delegate is built on the first GetDomainAsync call and reused after that.
        If (Me.GetDomainOperationCompleted Is Nothing) Then
            Me.GetDomainOperationCompleted = AddressOf Me.OnGetDomainOperationCompleted
        End If
        ' Returns at once; the reply or error comes through GetDomainCompleted.
        Me.InvokeAsync("GetDomain", New Object() {AuthenticationTicket, DomainName}, Me.GetDomainOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDomainOperationCompleted(ByVal arg As Object)
        ' No event is raised without subscribers.
        If (Not (Me.GetDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four completion values into GetDomainCompletedEventArgs.
            RaiseEvent GetDomainCompleted(Me, New GetDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String) As System.Xml.XmlNode
        ' DomainName at index 1 identifies the existing entry and NewDomainName at index 2 carries
        ' the replacement. Renaming a domain from a to b therefore sends a, then b, followed by
        ' the two flags and the message at indexes 3 to 5.
        Dim results() As Object = Me.Invoke("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage})
        ' Returns the reply node as is; element 0 of the results is the only value read.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginUpdateDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six-element order as UpdateDomain. Swapping DomainName and NewDomainName here would
        ' target the other name.
        Return Me.BeginInvoke("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndUpdateDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes BeginUpdateDomain, surfacing any fault as an exception.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String)
        ' Passes every update value through unchanged, with Nothing as user state.
        Me.UpdateDomainAsync(AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal NewDomainName As String, ByVal Anonymous As Boolean, ByVal Hidden As Boolean, ByVal WelcomeMessage As String, ByVal userState As Object)
        ' The completion delegate is created once and reused for later UpdateDomainAsync calls.
        If (Me.UpdateDomainOperationCompleted Is Nothing) Then
            Me.UpdateDomainOperationCompleted = AddressOf Me.OnUpdateDomainOperationCompleted
        End If
        ' Starts the update request with the same argument order as the blocking method and
        ' returns before the service responds.
        Me.InvokeAsync("UpdateDomain", New Object() {AuthenticationTicket, DomainName, NewDomainName, Anonymous, Hidden, WelcomeMessage}, Me.UpdateDomainOperationCompleted, userState)
    End Sub
    
End Class
