' Client-side SOAP calls to a remote service that adds and removes domain managers, runs and pages
' searches, and reads or creates property set definitions and field options. Most operations come
' in three styles that end in the same base-class request: a blocking call through Invoke, a
' Begin/End pair over IAsyncResult, and an event-based XAsync method whose completion raises
' XCompleted. Each call sends the authentication ticket first and then the operation's arguments
' in a positional object array, and reads the first element of the returned array as an XmlNode.
' Event-based calls share per-operation completion delegates kept in fields of the class, which
' turn the base completion arguments into the operation's typed event arguments.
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
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddManagerToDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddManagerToDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Invoke finds the method with this name, reads its SoapDocumentMethodAttribute for the
        ' action and namespaces, and serializes the array positionally against that method's
        ' parameters, so the string and the element order must match the signature exactly; a SOAP
        ' fault from the service is thrown here as a SoapException.
        Dim results() As Object = Me.Invoke("AddManagerToDomain", New Object() {AuthenticationTicket, DomainName, UserName})
        ' Element 0 holds the deserialized response body. CType still checks the type at run time,
        ' so Nothing passes through as Nothing, while any value that is not an XmlNode throws
        ' InvalidCastException.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginAddManagerToDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Starts the same request without blocking and returns at once. The name refers to the
        ' blocking method above, whose attribute supplies the SOAP action, and callback and
        ' asyncState go to the base class unchanged.
        Return Me.BeginInvoke("AddManagerToDomain", New Object() {AuthenticationTicket, DomainName, UserName}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndAddManagerToDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' EndInvoke waits until the request started by BeginAddManagerToDomain finishes and
        ' rethrows any fault or transport error from it; the IAsyncResult must come from that
        ' Begin call on this same instance.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' Unwraps the result the same way as the blocking form, so both paths give callers an
        ' identical XmlNode.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub AddManagerToDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String)
        ' Passing Nothing as the user state means the call carries no token for CancelAsync to
        ' target and none for handlers to tell it apart from other calls.
        Me.AddManagerToDomainAsync(AuthenticationTicket, DomainName, UserName, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub AddManagerToDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal userState As Object)
        ' The completion delegate is built on first use and then reused by every later call of
        ' this operation. Two threads arriving together would each store an equivalent delegate,
        ' so the outcome is the same.
        If (Me.AddManagerToDomainOperationCompleted Is Nothing) Then
            Me.AddManagerToDomainOperationCompleted = AddressOf Me.OnAddManagerToDomainOperationCompleted
        End If
        ' Returns immediately. When the request ends, the base class calls the stored delegate
        ' with an InvokeCompletedEventArgs, posted through the synchronization context captured at
        ' this call when one exists, so UI handlers run on the calling thread.
        Me.InvokeAsync("AddManagerToDomain", New Object() {AuthenticationTicket, DomainName, UserName}, Me.AddManagerToDomainOperationCompleted, userState)
    End Sub

    ''' <summary>
    ''' Bridges the untyped base-class callback to the public AddManagerToDomainCompleted event and
    ''' runs once for each finished call started through AddManagerToDomainAsync.
    ''' </summary>
    Private Sub OnAddManagerToDomainOperationCompleted(ByVal arg As Object)
        ' AddManagerToDomainCompletedEvent is the backing field VB creates for the event. It is
        ' Nothing while no handler is attached, and in that case the outcome, including any error,
        ' is dropped silently.
        If (Not (Me.AddManagerToDomainCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands this exact type to the callback, so the cast holds for calls
            ' started by AddManagerToDomainAsync.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied unchanged into the typed
            ' arguments, so a handler should check Error and Cancelled before it reads the result.
            RaiseEvent AddManagerToDomainCompleted(Me, New AddManagerToDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveManagerFromDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveManagerFromDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String) As System.Xml.XmlNode
        ' Same three-string request shape as AddManagerToDomain, but under its own SOAP action;
        ' the order ticket, domain, user must match the parameter list, because three strings in
        ' the wrong order still serialize without error.
        Dim results() As Object = Me.Invoke("RemoveManagerFromDomain", New Object() {AuthenticationTicket, DomainName, UserName})
        ' A missing result element gives Nothing here rather than an exception.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginRemoveManagerFromDomain(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string must stay identical to the blocking method's name; otherwise the base
        ' class cannot find the attribute that defines the request.
        Return Me.BeginInvoke("RemoveManagerFromDomain", New Object() {AuthenticationTicket, DomainName, UserName}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndRemoveManagerFromDomain(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Must receive the IAsyncResult from BeginRemoveManagerFromDomain. Errors raised during
        ' the call appear only when this line runs.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub RemoveManagerFromDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String)
        ' Convenience overload with no user state, so concurrent removals cannot be told apart by
        ' state in the completed handler.
        Me.RemoveManagerFromDomainAsync(AuthenticationTicket, DomainName, UserName, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub RemoveManagerFromDomainAsync(ByVal AuthenticationTicket As String, ByVal DomainName As String, ByVal UserName As String, ByVal userState As Object)
        ' Caches the completion delegate in its own field, separate from those of the other
        ' operations, so each event is raised only for its own calls.
        If (Me.RemoveManagerFromDomainOperationCompleted Is Nothing) Then
            Me.RemoveManagerFromDomainOperationCompleted = AddressOf Me.OnRemoveManagerFromDomainOperationCompleted
        End If
        ' The array order mirrors the blocking form; the completion arrives later through
        ' OnRemoveManagerFromDomainOperationCompleted.
        Me.InvokeAsync("RemoveManagerFromDomain", New Object() {AuthenticationTicket, DomainName, UserName}, Me.RemoveManagerFromDomainOperationCompleted, userState)
    End Sub

    Private Sub OnRemoveManagerFromDomainOperationCompleted(ByVal arg As Object)
        ' Without subscribers the result is discarded; attach the RemoveManagerFromDomainCompleted
        ' handler before starting the call so that no completion is missed.
        If (Not (Me.RemoveManagerFromDomainCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the base outcome in RemoveManagerFromDomainCompletedEventArgs and raises the
            ' event with this proxy as sender.
            RaiseEvent RemoveManagerFromDomainCompleted(Me, New RemoveManagerFromDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Search", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Search(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean) As System.Xml.XmlNode
        ' xmlcriteria travels as a plain string, so the serializer escapes any markup in it
        ' instead of embedding it as XML; for example, the text <a/> goes out as &lt;a/&gt;.
        ' AscendingOrder is sent as an XML boolean.
        Dim results() As Object = Me.Invoke("Search", New Object() {AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder})
        ' The search response is returned as one XmlNode; the shape of its children is left to the
        ' caller.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginSearch(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Carries the same four values as Search, followed by the callback and state for the
        ' IAsyncResult pattern.
        Return Me.BeginInvoke("Search", New Object() {AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndSearch(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any error from the search started by BeginSearch and otherwise returns its
        ' node.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub SearchAsync(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean)
        ' Forwards to the five-argument overload with Nothing as the user state.
        Me.SearchAsync(AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub SearchAsync(ByVal AuthenticationTicket As String, ByVal xmlcriteria As String, ByVal SortBy As String, ByVal AscendingOrder As Boolean, ByVal userState As Object)
        ' Lazily creates the Search completion delegate; the If keeps a new delegate from being
        ' allocated on every call.
        If (Me.SearchOperationCompleted Is Nothing) Then
            Me.SearchOperationCompleted = AddressOf Me.OnSearchOperationCompleted
        End If
        ' Four arguments in signature order; SearchCompleted is raised when the request completes.
        Me.InvokeAsync("Search", New Object() {AuthenticationTicket, xmlcriteria, SortBy, AscendingOrder}, Me.SearchOperationCompleted, userState)
    End Sub

    Private Sub OnSearchOperationCompleted(ByVal arg As Object)
        ' A completion with no SearchCompleted subscriber is ignored, including a failed search.
        If (Not (Me.SearchCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments expose the base Results array, the error, the cancellation flag
            ' and the caller's user state.
            RaiseEvent SearchCompleted(Me, New SearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetNextSearchPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNextSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Six values go out: the ticket, then the flags withrules, withPropertySets, withSecurity,
        ' withOwner and withVersions. Swapping two flags still compiles and runs because all are
        ' Boolean, but it sends the wrong values. The call carries no criteria or search handle,
        ' only the ticket and flags.
        Dim results() As Object = Me.Invoke("GetNextSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions})
        ' The page comes back as an XmlNode, presumably holding the items returned under the
        ' requested flags.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginGetNextSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking form with the same six values, followed by the callback and state.
        Return Me.BeginInvoke("GetNextSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetNextSearchPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Pairs with BeginGetNextSearchPage only; passing an IAsyncResult from another Begin call
        ' returns that call's result or fails in the base class.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetNextSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Forwards with Nothing as the user state.
        Me.GetNextSearchPageAsync(AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetNextSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' The delegate is created once per proxy instance and reused for every next-page request.
        If (Me.GetNextSearchPageOperationCompleted Is Nothing) Then
            Me.GetNextSearchPageOperationCompleted = AddressOf Me.OnGetNextSearchPageOperationCompleted
        End If
        ' The flag order must match the blocking signature exactly, since the base class
        ' serializes by position.
        Me.InvokeAsync("GetNextSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetNextSearchPageOperationCompleted, userState)
    End Sub

    Private Sub OnGetNextSearchPageOperationCompleted(ByVal arg As Object)
        ' No handler means the page and any error are discarded.
        If (Not (Me.GetNextSearchPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetNextSearchPageCompleted with the copied outcome and state.
            RaiseEvent GetNextSearchPageCompleted(Me, New GetNextSearchPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPreviousSearchPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPreviousSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean) As System.Xml.XmlNode
        ' Same parameter set and order as GetNextSearchPage, sent under the previous-page SOAP
        ' action; only the method name string differs.
        Dim results() As Object = Me.Invoke("GetPreviousSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions})
        ' Returns the page node, or Nothing if the response has no result element.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginGetPreviousSearchPage(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The name string selects the previous-page action; copying this line from the next-page
        ' form without changing the string would request the wrong page.
        Return Me.BeginInvoke("GetPreviousSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetPreviousSearchPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any fault from the previous-page request.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetPreviousSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        ' Default overload with no user state.
        Me.GetPreviousSearchPageAsync(AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetPreviousSearchPageAsync(ByVal AuthenticationTicket As String, ByVal withrules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' Uses its own delegate field, so previous-page and next-page completions never raise each
        ' other's events.
        If (Me.GetPreviousSearchPageOperationCompleted Is Nothing) Then
            Me.GetPreviousSearchPageOperationCompleted = AddressOf Me.OnGetPreviousSearchPageOperationCompleted
        End If
        ' Sends the six values in declared order and returns at once.
        Me.InvokeAsync("GetPreviousSearchPage", New Object() {AuthenticationTicket, withrules, withPropertySets, withSecurity, withOwner, withVersions}, Me.GetPreviousSearchPageOperationCompleted, userState)
    End Sub

    Private Sub OnGetPreviousSearchPageOperationCompleted(ByVal arg As Object)
        ' The handler check uses the VB backing field of GetPreviousSearchPageCompleted.
        If (Not (Me.GetPreviousSearchPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Converts the base completion into GetPreviousSearchPageCompletedEventArgs.
            RaiseEvent GetPreviousSearchPageCompleted(Me, New GetPreviousSearchPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetDefinitions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetDefinitions(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' A one-element array holding only the ticket; the request has no filter.
        Dim results() As Object = Me.Invoke("GetPropertySetDefinitions", New Object() {AuthenticationTicket})
        ' Every definition the service returns arrives inside this single XmlNode.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginGetPropertySetDefinitions(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start with only the ticket, the callback and the state.
        Return Me.BeginInvoke("GetPropertySetDefinitions", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetPropertySetDefinitions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes the call started by BeginGetPropertySetDefinitions.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionsAsync(ByVal AuthenticationTicket As String)
        ' Forwards with Nothing as the user state.
        Me.GetPropertySetDefinitionsAsync(AuthenticationTicket, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionsAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate.
        If (Me.GetPropertySetDefinitionsOperationCompleted Is Nothing) Then
            Me.GetPropertySetDefinitionsOperationCompleted = AddressOf Me.OnGetPropertySetDefinitionsOperationCompleted
        End If
        ' The base class raises the callback below when the request finishes.
        Me.InvokeAsync("GetPropertySetDefinitions", New Object() {AuthenticationTicket}, Me.GetPropertySetDefinitionsOperationCompleted, userState)
    End Sub

    Private Sub OnGetPropertySetDefinitionsOperationCompleted(ByVal arg As Object)
        ' The result is dropped when no one is subscribed to GetPropertySetDefinitionsCompleted.
        If (Not (Me.GetPropertySetDefinitionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed event arguments built from the base outcome.
            RaiseEvent GetPropertySetDefinitionsCompleted(Me, New GetPropertySetDefinitionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetDefinitions1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetDefinitions1(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean) As System.Xml.XmlNode
        ' The 1 suffix gives this operation its own SOAP action and method name, distinct from the
        ' ticket-only GetPropertySetDefinitions, so the name string passed to Invoke must include
        ' it. DomainNameFilter comes before the three applies-to flags.
        Dim results() As Object = Me.Invoke("GetPropertySetDefinitions1", New Object() {AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers})
        ' Returns the filtered definitions as one XmlNode.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginGetPropertySetDefinitions1(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Five values in signature order, followed by the callback and state.
        Return Me.BeginInvoke("GetPropertySetDefinitions1", New Object() {AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetPropertySetDefinitions1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Rethrows any error from the call started by BeginGetPropertySetDefinitions1.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitions1Async(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean)
        ' Forwards with no user state.
        Me.GetPropertySetDefinitions1Async(AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitions1Async(ByVal AuthenticationTicket As String, ByVal DomainNameFilter As String, ByVal AppliesToDocuments As Boolean, ByVal AppliesToFolders As Boolean, ByVal AppliesToUsers As Boolean, ByVal userState As Object)
        ' The delegate field is separate from the one used by GetPropertySetDefinitionsAsync.
        If (Me.GetPropertySetDefinitions1OperationCompleted Is Nothing) Then
            Me.GetPropertySetDefinitions1OperationCompleted = AddressOf Me.OnGetPropertySetDefinitions1OperationCompleted
        End If
        ' Document, folder and user flags are sent in that order, matching the blocking signature.
        Me.InvokeAsync("GetPropertySetDefinitions1", New Object() {AuthenticationTicket, DomainNameFilter, AppliesToDocuments, AppliesToFolders, AppliesToUsers}, Me.GetPropertySetDefinitions1OperationCompleted, userState)
    End Sub

    Private Sub OnGetPropertySetDefinitions1OperationCompleted(ByVal arg As Object)
        ' Without a subscriber, the outcome is discarded.
        If (Not (Me.GetPropertySetDefinitions1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetPropertySetDefinitions1Completed with the copied outcome.
            RaiseEvent GetPropertySetDefinitions1Completed(Me, New GetPropertySetDefinitions1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetFieldOptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetFieldOptions(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String) As System.Xml.XmlNode
        ' Four strings in the order ticket, set name, field name, filter. As with the other string
        ' calls, a wrong order is not caught on the client.
        Dim results() As Object = Me.Invoke("GetPropertySetFieldOptions", New Object() {AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter})
        ' The options are returned as a single XmlNode.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginGetPropertySetFieldOptions(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Non-blocking start under the same SOAP action.
        Return Me.BeginInvoke("GetPropertySetFieldOptions", New Object() {AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetPropertySetFieldOptions(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Waits for the call started by BeginGetPropertySetFieldOptions and unwraps the first
        ' result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetPropertySetFieldOptionsAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String)
        ' Default overload with Nothing as the user state.
        Me.GetPropertySetFieldOptionsAsync(AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetPropertySetFieldOptionsAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertyFieldName As String, ByVal OptionFilter As String, ByVal userState As Object)
        ' Builds the completion delegate only on the first asynchronous call.
        If (Me.GetPropertySetFieldOptionsOperationCompleted Is Nothing) Then
            Me.GetPropertySetFieldOptionsOperationCompleted = AddressOf Me.OnGetPropertySetFieldOptionsOperationCompleted
        End If
        ' Returns immediately; the result is delivered through
        ' GetPropertySetFieldOptionsCompleted.
        Me.InvokeAsync("GetPropertySetFieldOptions", New Object() {AuthenticationTicket, PropertySetName, PropertyFieldName, OptionFilter}, Me.GetPropertySetFieldOptionsOperationCompleted, userState)
    End Sub

    Private Sub OnGetPropertySetFieldOptionsOperationCompleted(ByVal arg As Object)
        ' No subscriber means no notification, even when the call fails.
        If (Not (Me.GetPropertySetFieldOptionsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Copies the result, error, cancellation flag and user state into the typed arguments.
            RaiseEvent GetPropertySetFieldOptionsCompleted(Me, New GetPropertySetFieldOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetPropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String) As System.Xml.XmlNode
        ' A two-element request made of the ticket and the property set name.
        Dim results() As Object = Me.Invoke("GetPropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName})
        ' The single definition comes back as an XmlNode.
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Function BeginGetPropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' Asynchronous start carrying the same two values.
        Return Me.BeginInvoke("GetPropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, callback, asyncState)
    End Function

    '''<remarks/>
    Public Function EndGetPropertySetDefinition(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' Completes the call started by BeginGetPropertySetDefinition and rethrows any error from
        ' it.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),XmlNode)
    End Function

    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String)
        ' Forwards with no user state.
        Me.GetPropertySetDefinitionAsync(AuthenticationTicket, PropertySetName, Nothing)
    End Sub

    '''<remarks/>
    Public Overloads Sub GetPropertySetDefinitionAsync(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal userState As Object)
        ' Its own delegate field, distinct from those of the plural definition calls.
        If (Me.GetPropertySetDefinitionOperationCompleted Is Nothing) Then
            Me.GetPropertySetDefinitionOperationCompleted = AddressOf Me.OnGetPropertySetDefinitionOperationCompleted
        End If
        ' Sends the ticket and name and returns at once.
        Me.InvokeAsync("GetPropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName}, Me.GetPropertySetDefinitionOperationCompleted, userState)
    End Sub

    Private Sub OnGetPropertySetDefinitionOperationCompleted(ByVal arg As Object)
        ' The event's backing field is Nothing until a handler is added.
        If (Not (Me.GetPropertySetDefinitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises GetPropertySetDefinitionCompleted with the copied outcome.
            RaiseEvent GetPropertySetDefinitionCompleted(Me, New GetPropertySetDefinitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreatePropertySetDefinition", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function CreatePropertySetDefinition(ByVal AuthenticationTicket As String, ByVal PropertySetName As String, ByVal PropertySetCaption As String, ByVal AppliestoDocuments As Boolean, ByVal AppliestoFolders As Boolean, ByVal AppliestoUsers As Boolean, ByVal DomainNames As String) As System.Xml.XmlNode
        ' Seven values in signature order: the ticket, name, caption, the three applies-to flags,
        ' then DomainNames as one string, which the client does not split or check.
        Dim results() As Object = Me.Invoke("CreatePropertySetDefinition", New Object() {AuthenticationTicket, PropertySetName, PropertySetCaption, AppliestoDocuments, AppliestoFolders, AppliestoUsers, DomainNames})
        ' Whatever the service returns for the create call is passed back as an XmlNode, or
        ' Nothing if the result element is absent.
        Return CType(results(0),XmlNode)
    End Function

End Class
