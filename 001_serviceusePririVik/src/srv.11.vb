' Client proxy for a SOAP web service in which each remote operation gets a blocking call, a
' Begin/End pair built on IAsyncResult, and an event-based Async pair that reports completion
' through an event. Every wrapper packs its arguments into an Object array in declared order and
' hands it, with the operation name as a string, to the inherited Invoke, BeginInvoke or
' InvokeAsync, which send a literal, wrapped SOAP request. The first element of the reply is cast
' to XmlNode, so callers get raw XML instead of typed objects. Each event-based operation keeps
' one lazily created completion delegate on the instance, which routes to a private handler that
' repackages the library's InvokeCompletedEventArgs into an operation-specific args object and
' raises the event. An End call must receive the IAsyncResult from its matching Begin call, and
' every operation takes the authentication ticket string as its first argument.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml



Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ApplyInheritedAccessList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ApplyInheritedAccessList(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Invoke blocks until the response arrives and finds the SOAP metadata by matching this
        ' string to the public method of that name on this class, so renaming the method without
        ' the string breaks the call. The array elements are serialized as child elements of the
        ' wrapper in this order, so they must follow the parameter list: ticket first, then Path.
        ' A SOAP fault reaches the caller as a thrown exception, not as a result.
        Dim results() As Object = Me.Invoke("ApplyInheritedAccessList", New Object() {AuthenticationTicket, Path})
        ' Index 0 holds the operation's return value, and any out parameters would follow it.
        ' CType of Nothing yields Nothing, so if nothing was deserialized the caller gets Nothing
        ' instead of an error.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginApplyInheritedAccessList(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns at once. The callback fires when
        ' the reply arrives, and asyncState is carried on the returned IAsyncResult. The argument
        ' array must match the blocking version element for element.
        Return Me.BeginInvoke("ApplyInheritedAccessList", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndApplyInheritedAccessList(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits if the request is still running and rethrows any failure, so errors from
        ' the Begin call surface here. Pass only the IAsyncResult returned by
        ' BeginApplyInheritedAccessList on this same instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unpacked the same way as the blocking call: element 0 is the returned node.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ApplyInheritedAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Convenience overload that passes Nothing as userState, so a completion handler cannot
        ' tell this call apart from other calls made without state.
        Me.ApplyInheritedAccessListAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ApplyInheritedAccessListAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' The completion delegate is created on first use and kept in the instance field, so later
        ' calls reuse one SendOrPostCallback instead of allocating a new one each time.
        If (Me.ApplyInheritedAccessListOperationCompleted Is Nothing) Then
            Me.ApplyInheritedAccessListOperationCompleted = AddressOf Me.OnApplyInheritedAccessListOperationCompleted
        End If
        ' InvokeAsync returns immediately. When the call finishes, the library posts the
        ' completion delegate through the synchronization context that was current here, such as a
        ' UI thread, and passes it an InvokeCompletedEventArgs. userState comes back unchanged in
        ' that object, which lets handlers match results to requests.
        Me.InvokeAsync("ApplyInheritedAccessList", New Object() {AuthenticationTicket, Path}, Me.ApplyInheritedAccessListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler shared by every ApplyInheritedAccessListAsync call on this instance; it
    ''' runs on the context captured by InvokeAsync.
    ''' </summary>
    Private Sub OnApplyInheritedAccessListOperationCompleted(ByVal arg As Object)
        ' ApplyInheritedAccessListCompletedEvent is the hidden backing delegate of the event. With
        ' no handler attached, no args object is built and the completion, including any error, is
        ' dropped.
        If (Not (Me.ApplyInheritedAccessListCompletedEvent) Is Nothing) Then
            ' The cast holds because InvokeAsync hands its callback an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied into the operation-specific args
            ' type. On failure Error is set and Results may be Nothing, so handlers need to check
            ' Error before reading the result.
            RaiseEvent ApplyInheritedAccessListCompleted(Me, New ApplyInheritedAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DocumentExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DocumentExists(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Same two-argument shape as ApplyInheritedAccessList, ticket then Path. The answer is an
        ' XmlNode that the caller has to inspect; there is no typed Boolean result.
        Dim results() As Object = Me.Invoke("DocumentExists", New Object() {AuthenticationTicket, Path})
        ' Element 0 is cast to XmlNode. A mismatched type would throw InvalidCastException here
        ' rather than inside Invoke.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginDocumentExists(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start of DocumentExists with the same two-element array; completion is
        ' observed through callback or the returned IAsyncResult.
        Return Me.BeginInvoke("DocumentExists", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndDocumentExists(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for and unwraps the DocumentExists reply, rethrowing any fault raised during the
        ' request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DocumentExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        ' Delegates to the three-argument overload with no userState.
        Me.DocumentExistsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DocumentExistsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazily builds the DocumentExists completion delegate once per instance, as the other
        ' Async methods in this class do.
        If (Me.DocumentExistsOperationCompleted Is Nothing) Then
            Me.DocumentExistsOperationCompleted = AddressOf Me.OnDocumentExistsOperationCompleted
        End If
        ' The request is tagged with userState. The completion delegate runs later on the captured
        ' context, not on the thread that made this call.
        Me.InvokeAsync("DocumentExists", New Object() {AuthenticationTicket, Path}, Me.DocumentExistsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished DocumentExistsAsync call and converts the library's generic args into
    ''' the event's own args type.
    ''' </summary>
    Private Sub OnDocumentExistsOperationCompleted(ByVal arg As Object)
        ' Skips all work when nobody has subscribed to DocumentExistsCompleted.
        If (Not (Me.DocumentExistsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event is raised with Me as sender, so one handler can serve several proxy
            ' instances and still tell them apart.
            RaiseEvent DocumentExistsCompleted(Me, New DocumentExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Six arguments. The four Boolean flags travel as separate elements in the order
        ' withPropertySets, withSecurity, withOwner, withVersions, so GetDocuments(t, p, True,
        ' False, False, True) sends {t, p, True, False, False, True}. Because all four flags are
        ' Boolean, swapping two in the array still compiles but changes the request. Element names
        ' are taken from the parameter names, so renaming a parameter also changes the XML sent.
        Dim results() As Object = Me.Invoke("GetDocuments", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions})
        ' The documents come back as a single XmlNode that the caller must walk.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Builds the same six-element array as the blocking GetDocuments before the callback and
        ' state arguments; both copies must change together.
        Return Me.BeginInvoke("GetDocuments", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes an asynchronous GetDocuments and surfaces any exception from the request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Forwards all six request arguments unchanged and adds Nothing as userState.
        Me.GetDocumentsAsync(AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' One cached delegate per operation means completions of every concurrent
        ' GetDocumentsAsync call arrive at the same handler.
        If (Me.GetDocumentsOperationCompleted Is Nothing) Then
            Me.GetDocumentsOperationCompleted = AddressOf Me.OnGetDocumentsOperationCompleted
        End If
        ' The array here must stay identical in order to the ones in GetDocuments and
        ' BeginGetDocuments.
        Me.InvokeAsync("GetDocuments", New Object() {AuthenticationTicket, Path, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber, GetDocumentsAsync results are discarded.
        If (Not (Me.GetDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState from the original call is passed through so handlers can tell which
            ' request this reply answers.
            RaiseEvent GetDocumentsCompleted(Me, New GetDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetSubscriptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSubscriptions(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' No Path here: the ticket is followed by five flags, starting with withrules. The
        ' lower-case parameter names become the element names in the wrapped request, so their
        ' casing is part of the wire format.
        Dim results() As Object = Me.Invoke("GetSubscriptions", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetSubscriptions(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same six-element array as GetSubscriptions, followed by the callback and asyncState used
        ' only by the caller.
        Return Me.BeginInvoke("GetSubscriptions", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetSubscriptions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes a GetSubscriptions call started with BeginGetSubscriptions; any exception from
        ' the request is thrown here.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSubscriptionsAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Supplies Nothing as userState for callers that do not need to correlate replies.
        Me.GetSubscriptionsAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSubscriptionsAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Creates the GetSubscriptions completion delegate on the first async call only.
        If (Me.GetSubscriptionsOperationCompleted Is Nothing) Then
            Me.GetSubscriptionsOperationCompleted = AddressOf Me.OnGetSubscriptionsOperationCompleted
        End If
        ' Queues the call and returns at once; the result reaches the caller only through
        ' GetSubscriptionsCompleted.
        Me.InvokeAsync("GetSubscriptions", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetSubscriptionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSubscriptionsOperationCompleted(ByVal arg As Object)
        ' Handler guard: without a subscriber, the args object is never created.
        If (Not (Me.GetSubscriptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the four library fields into the GetSubscriptions-specific args object before
            ' raising the event.
            RaiseEvent GetSubscriptionsCompleted(Me, New GetSubscriptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFavorites", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFavorites(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Same ticket-plus-five-flags layout as GetSubscriptions, sent as the GetFavorites
        ' operation.
        Dim results() As Object = Me.Invoke("GetFavorites", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetFavorites(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start of GetFavorites with an argument array identical to the blocking
        ' form.
        Return Me.BeginInvoke("GetFavorites", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetFavorites(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for and returns the GetFavorites node, rethrowing any failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetFavoritesAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Passes Nothing as userState.
        Me.GetFavoritesAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetFavoritesAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' The GetFavorites completion delegate is cached on the instance after the first call.
        If (Me.GetFavoritesOperationCompleted Is Nothing) Then
            Me.GetFavoritesOperationCompleted = AddressOf Me.OnGetFavoritesOperationCompleted
        End If
        ' userState returns in GetFavoritesCompleted; the array order here must match
        ' GetFavorites.
        Me.InvokeAsync("GetFavorites", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetFavoritesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetFavoritesOperationCompleted(ByVal arg As Object)
        ' Nothing is raised if GetFavoritesCompleted has no handler.
        If (Not (Me.GetFavoritesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled travel alongside Results, so a failed call still raises the
            ' event.
            RaiseEvent GetFavoritesCompleted(Me, New GetFavoritesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMyDocumentsAndFolders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMyDocumentsAndFolders(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Takes the same five flags after the ticket as GetFavorites, including withrules, and no
        ' Path.
        Dim results() As Object = Me.Invoke("GetMyDocumentsAndFolders", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetMyDocumentsAndFolders(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking version of GetMyDocumentsAndFolders with the identical six-element array.
        Return Me.BeginInvoke("GetMyDocumentsAndFolders", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetMyDocumentsAndFolders(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Finishes the call and casts element 0, as the other End methods do.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMyDocumentsAndFoldersAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Forwards to the overload that takes userState, passing Nothing.
        Me.GetMyDocumentsAndFoldersAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMyDocumentsAndFoldersAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Lazy one-time creation of the completion delegate for this operation.
        If (Me.GetMyDocumentsAndFoldersOperationCompleted Is Nothing) Then
            Me.GetMyDocumentsAndFoldersOperationCompleted = AddressOf Me.OnGetMyDocumentsAndFoldersOperationCompleted
        End If
        ' The operation name string must equal the method name that carries the SOAP attribute, or
        ' the library cannot find its metadata.
        Me.InvokeAsync("GetMyDocumentsAndFolders", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetMyDocumentsAndFoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMyDocumentsAndFoldersOperationCompleted(ByVal arg As Object)
        ' Guard against building args when no handler is attached.
        If (Not (Me.GetMyDocumentsAndFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Sender is Me; the args wrap the library's results for this operation.
            RaiseEvent GetMyDocumentsAndFoldersCompleted(Me, New GetMyDocumentsAndFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetCheckedoutDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCheckedoutDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Five arguments only: this operation takes neither Path nor withrules, so the array is
        ' ticket, withpropertysets, withsecurity, withOwner, withVersions.
        Dim results() As Object = Me.Invoke("GetCheckedoutDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetCheckedoutDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Same five-element array as the blocking call. Adding withrules here alone would put the
        ' parameters and the array out of step.
        Return Me.BeginInvoke("GetCheckedoutDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetCheckedoutDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Unwraps the checked-out documents node after the asynchronous call ends.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCheckedoutDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Passes Nothing as userState.
        Me.GetCheckedoutDocumentsAsync(AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetCheckedoutDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.GetCheckedoutDocumentsOperationCompleted Is Nothing) Then
            Me.GetCheckedoutDocumentsOperationCompleted = AddressOf Me.OnGetCheckedoutDocumentsOperationCompleted
        End If
        ' The five-element array matches GetCheckedoutDocuments.
        Me.InvokeAsync("GetCheckedoutDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetCheckedoutDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetCheckedoutDocumentsOperationCompleted(ByVal arg As Object)
        ' Skips building the args when no handler is attached.
        If (Not (Me.GetCheckedoutDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Repackages the generic completion data for GetCheckedoutDocumentsCompleted.
            RaiseEvent GetCheckedoutDocumentsCompleted(Me, New GetCheckedoutDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetRecentDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetRecentDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Same five-argument layout as GetCheckedoutDocuments: ticket and four flags, with no
        ' withrules.
        Dim results() As Object = Me.Invoke("GetRecentDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetRecentDocuments(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start with the same five elements.
        Return Me.BeginInvoke("GetRecentDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetRecentDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes GetRecentDocuments and returns element 0 as XmlNode.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetRecentDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' No userState is given; the overload passes Nothing.
        Me.GetRecentDocumentsAsync(AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetRecentDocumentsAsync(ByVal AuthenticationTicket As String, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' The delegate is created once and then reused.
        If (Me.GetRecentDocumentsOperationCompleted Is Nothing) Then
            Me.GetRecentDocumentsOperationCompleted = AddressOf Me.OnGetRecentDocumentsOperationCompleted
        End If
        ' The array order here must stay in step with GetRecentDocuments.
        Me.InvokeAsync("GetRecentDocuments", New Object() {AuthenticationTicket, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetRecentDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetRecentDocumentsOperationCompleted(ByVal arg As Object)
        ' No subscriber means the result is discarded.
        If (Not (Me.GetRecentDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetRecentDocumentsCompleted with the copied result, error, cancel flag and
            ' state.
            RaiseEvent GetRecentDocumentsCompleted(Me, New GetRecentDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDownloadQue", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDownloadQue(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Ticket plus five flags including withrules; the operation name string is spelled exactly
        ' as the method so that Invoke can resolve it.
        Dim results() As Object = Me.Invoke("GetDownloadQue", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Function BeginGetDownloadQue(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form with an identical argument array.
        Return Me.BeginInvoke("GetDownloadQue", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndGetDownloadQue(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Ends the download-queue call and rethrows any request failure.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDownloadQueAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Passes Nothing as userState.
        Me.GetDownloadQueAsync(AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDownloadQueAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' One cached completion delegate for GetDownloadQueAsync on this instance.
        If (Me.GetDownloadQueOperationCompleted Is Nothing) Then
            Me.GetDownloadQueOperationCompleted = AddressOf Me.OnGetDownloadQueOperationCompleted
        End If
        ' Queues the request and returns immediately; results arrive through
        ' GetDownloadQueCompleted.
        Me.InvokeAsync("GetDownloadQue", New Object() {AuthenticationTicket, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetDownloadQueOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDownloadQueOperationCompleted(ByVal arg As Object)
        ' Guard so the args are built only when someone is listening.
        If (Not (Me.GetDownloadQueCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the library results in the operation's own args type.
            RaiseEvent GetDownloadQueCompleted(Me, New GetDownloadQueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersAndDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersAndDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' The widest request in this class: seven elements, Path after the ticket and then five
        ' flags starting with withrules. The order must follow the parameter list, since every
        ' flag is Boolean and a swap would still compile.
        Dim results() As Object = Me.Invoke("GetFoldersAndDocuments", New Object() {AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions})
        ' Element 0 is the folders-and-documents reply as raw XML.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
End Class
