' Wraps a SOAP web service for folder and document operations: listing, paging, moving, copying
' and zip download. Each operation comes in up to three call styles. A synchronous call goes
' through Invoke. A Begin/End pair goes through BeginInvoke and EndInvoke. An event-based Async
' overload goes through InvokeAsync and a private completion handler that raises a typed Completed
' event. All styles pass the operation name as a string plus an object array in parameter order.
' The base protocol uses these to find the attributed synchronous method and build the message
' from its signature. Every style hands back element zero of the result array, cast to the
' declared return type.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class srv
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts GetFoldersAndDocuments without blocking and returns the IAsyncResult that must later
    ''' be given to EndGetFoldersAndDocuments. The callback, if any, runs when the response arrives.
    ''' asyncState is carried unchanged on the IAsyncResult.
    ''' </summary>
    Public Function BeginGetFoldersAndDocuments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The seven values must stay in the same order as the parameters of the method that
        ' carries the GetFoldersAndDocuments SOAP attribute, because the serializer maps them by
        ' position.
        Return Me.BeginInvoke("GetFoldersAndDocuments", New Object() {AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes a call begun by BeginGetFoldersAndDocuments. It blocks until the response is in if
    ''' called early, and any SOAP fault or transport error from the call surfaces here as an
    ''' exception.
    ''' </summary>
    Public Function EndGetFoldersAndDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        ' The array holds only the return value, because the operation has no ByRef parameters, so
        ' element zero is the whole result.
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' The cast fails with an exception if the deserialized return value is not an XmlNode. A
        ' Nothing result passes through as Nothing.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Convenience overload that starts the operation with no user state. The
    ''' GetFoldersAndDocumentsCompleted event will then report a Nothing UserState.
    ''' </summary>
    Public Overloads Sub GetFoldersAndDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean)
        Me.GetFoldersAndDocumentsAsync(AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based start. The call returns immediately, and the outcome, including errors or
    ''' cancellation, arrives only through GetFoldersAndDocumentsCompleted.
    ''' </summary>
    Public Overloads Sub GetFoldersAndDocumentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal withrules As Boolean, ByVal withpropertysets As Boolean, ByVal withsecurity As Boolean, ByVal withOwner As Boolean, ByVal withVersions As Boolean, ByVal userState As Object)
        ' The completion delegate is created once on first use and then reused by every later call
        ' on this instance.
        If (Me.GetFoldersAndDocumentsOperationCompleted Is Nothing) Then
            Me.GetFoldersAndDocumentsOperationCompleted = AddressOf Me.OnGetFoldersAndDocumentsOperationCompleted
        End If
        ' userState travels with the operation and comes back on the event args, so a caller
        ' running several requests at once can tell their results apart.
        Me.InvokeAsync("GetFoldersAndDocuments", New Object() {AuthenticationTicket, Path, withrules, withpropertysets, withsecurity, withOwner, withVersions}, Me.GetFoldersAndDocumentsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when InvokeAsync finishes. It turns the base class's untyped arguments into the
    ''' operation-specific event args.
    ''' </summary>
    Private Sub OnGetFoldersAndDocumentsOperationCompleted(ByVal arg As Object)
        ' GetFoldersAndDocumentsCompletedEvent is the event's hidden backing field. When no
        ' handler is attached, the result, error included, is silently dropped.
        If (Not (Me.GetFoldersAndDocumentsCompletedEvent) Is Nothing) Then
            ' InvokeAsync always passes an InvokeCompletedEventArgs to this delegate, so the cast
            ' is the only step needed to reach the results.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, Cancelled and UserState are forwarded as-is. Handlers should check Error and
            ' Cancelled before reading the typed result, which is built from Results.
            RaiseEvent GetFoldersAndDocumentsCompleted(Me, New GetFoldersAndDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first argument is the SOAPAction header value. Literal use with Wrapped style means the
    ''' body holds one element named after the operation, with one child element per parameter named
    ''' exactly as the parameter. Renaming or recasing a parameter therefore changes the message the
    ''' server sees.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolders", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolders(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean) As System.Xml.XmlNode
        ' Blocks the calling thread until the server replies or the protocol's Timeout elapses.
        ' The flags are sent as XML boolean values in this parameter order.
        Dim results() As Object = Me.Invoke("GetFolders", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner})
        ' The XmlNode is the raw response content; no typed parsing of folders is done here.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of GetFolders. Pair it with EndGetFolders using the returned
    ''' IAsyncResult, since calling End with a result from another operation does not produce a
    ''' GetFolders node.
    ''' </summary>
    Public Function BeginGetFolders(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFolders", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Rethrows any failure of the GetFolders call. On success the single return value is cast to
    ''' XmlNode.
    ''' </summary>
    Public Function EndGetFolders(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as the user state, so concurrent calls made through this overload cannot be
    ''' told apart by UserState in their events.
    ''' </summary>
    Public Overloads Sub GetFoldersAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean)
        Me.GetFoldersAsync(AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner, Nothing)
    End Sub
    
    ''' <summary>
    ''' The same six values in the same order as GetFolders. The GetFoldersCompleted event delivers
    ''' the outcome.
    ''' </summary>
    Public Overloads Sub GetFoldersAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal WithRules As Boolean, ByVal withPropertySets As Boolean, ByVal withSecurity As Boolean, ByVal withOwner As Boolean, ByVal userState As Object)
        If (Me.GetFoldersOperationCompleted Is Nothing) Then
            Me.GetFoldersOperationCompleted = AddressOf Me.OnGetFoldersOperationCompleted
        End If
        ' The shared GetFoldersOperationCompleted delegate means every GetFolders async call ends
        ' in OnGetFoldersOperationCompleted.
        Me.InvokeAsync("GetFolders", New Object() {AuthenticationTicket, Path, WithRules, withPropertySets, withSecurity, withOwner}, Me.GetFoldersOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetFoldersCompleted only when a handler is subscribed. Otherwise the completed call
    ''' has no visible effect.
    ''' </summary>
    Private Sub OnGetFoldersOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFoldersCompleted(Me, New GetFoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' This operation has its own SOAPAction and a two-parameter message. It differs from the
    ''' seven-parameter folder and document request by taking only the ticket and path.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersAndDocuments1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersAndDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Two values, ticket then path, fill the wrapper's two child elements. A different count
        ' or order would not match the attributed signature.
        Dim results() As Object = Me.Invoke("GetFoldersAndDocuments1", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of GetFoldersAndDocuments1. asyncState comes back unchanged on the
    ''' returned IAsyncResult for use in the callback.
    ''' </summary>
    Public Function BeginGetFoldersAndDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFoldersAndDocuments1", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    Public Function EndGetFoldersAndDocuments1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts GetFoldersAndDocuments1 with a Nothing user state.
    ''' </summary>
    Public Overloads Sub GetFoldersAndDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetFoldersAndDocuments1Async(AuthenticationTicket, Path, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate field is filled lazily on the first call. Later calls reuse it, so each
    ''' completion routes to the same handler.
    ''' </summary>
    Public Overloads Sub GetFoldersAndDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.GetFoldersAndDocuments1OperationCompleted Is Nothing) Then
            Me.GetFoldersAndDocuments1OperationCompleted = AddressOf Me.OnGetFoldersAndDocuments1OperationCompleted
        End If
        Me.InvokeAsync("GetFoldersAndDocuments1", New Object() {AuthenticationTicket, Path}, Me.GetFoldersAndDocuments1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the base completion args into GetFoldersAndDocuments1CompletedEventArgs, keeping
    ''' error, cancellation and user state, and raises the event only if someone listens.
    ''' </summary>
    Private Sub OnGetFoldersAndDocuments1OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFoldersAndDocuments1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFoldersAndDocuments1Completed(Me, New GetFoldersAndDocuments1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Declares the two-parameter GetFolders1 operation with its own SOAPAction. It shares the
    ''' request and response namespace of every other operation here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFolders1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFolders1(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Sends only the ticket and path. Element zero of the reply array is the operation's
        ' return value.
        Dim results() As Object = Me.Invoke("GetFolders1", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begins GetFolders1 asynchronously. The matching EndGetFolders1 must receive the returned
    ''' IAsyncResult.
    ''' </summary>
    Public Function BeginGetFolders1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFolders1", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for and unwraps a GetFolders1 result. Failures from the call are rethrown here rather
    ''' than at Begin time.
    ''' </summary>
    Public Function EndGetFolders1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Overload that forwards to the stateful version with Nothing as the user state.
    ''' </summary>
    Public Overloads Sub GetFolders1Async(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetFolders1Async(AuthenticationTicket, Path, Nothing)
    End Sub
    
    ''' <summary>
    ''' Outcome, errors included, is reported only through GetFolders1Completed.
    ''' </summary>
    Public Overloads Sub GetFolders1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.GetFolders1OperationCompleted Is Nothing) Then
            Me.GetFolders1OperationCompleted = AddressOf Me.OnGetFolders1OperationCompleted
        End If
        Me.InvokeAsync("GetFolders1", New Object() {AuthenticationTicket, Path}, Me.GetFolders1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Drops the result when GetFolders1Completed has no subscribers. Otherwise it wraps Results,
    ''' Error, Cancelled and UserState in the typed args.
    ''' </summary>
    Private Sub OnGetFolders1OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFolders1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFolders1Completed(Me, New GetFolders1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Declares GetDocuments1, a two-parameter operation whose message wraps the ticket and path
    ''' under its own element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocuments1", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' The argument array order, ticket first and path second, must match the method's
        ' parameter list because values are bound by position.
        Dim results() As Object = Me.Invoke("GetDocuments1", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts GetDocuments1 without blocking. The callback fires once the reply is received or the
    ''' call fails.
    ''' </summary>
    Public Function BeginGetDocuments1(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocuments1", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' A fault returned by the server for GetDocuments1 is raised as an exception from this call.
    ''' </summary>
    Public Function EndGetDocuments1(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetDocuments1Async(AuthenticationTicket, Path, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created once per instance and reused.
    ''' </summary>
    Public Overloads Sub GetDocuments1Async(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.GetDocuments1OperationCompleted Is Nothing) Then
            Me.GetDocuments1OperationCompleted = AddressOf Me.OnGetDocuments1OperationCompleted
        End If
        Me.InvokeAsync("GetDocuments1", New Object() {AuthenticationTicket, Path}, Me.GetDocuments1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises GetDocuments1Completed with the typed args, and only when a handler is attached.
    ''' </summary>
    Private Sub OnGetDocuments1OperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocuments1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocuments1Completed(Me, New GetDocuments1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged folder listing. The wrapper carries four child elements: ticket, path, folder filter
    ''' and page number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer) As System.Xml.XmlNode
        ' PageNumber is boxed into the array and serialized as an XML integer. For example, page 3
        ' becomes a PageNumber element with the text 3. The filter string is sent unchanged.
        Dim results() As Object = Me.Invoke("GetFoldersByPage", New Object() {AuthenticationTicket, Path, FolderFilter, PageNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Asynchronous start of the paged folder request, taking the same four values in the same
    ''' order.
    ''' </summary>
    Public Function BeginGetFoldersByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFoldersByPage", New Object() {AuthenticationTicket, Path, FolderFilter, PageNumber}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the paged folder result is available, then casts element zero to XmlNode.
    ''' </summary>
    Public Function EndGetFoldersByPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts the paged request with a Nothing user state.
    ''' </summary>
    Public Overloads Sub GetFoldersByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer)
        Me.GetFoldersByPageAsync(AuthenticationTicket, Path, FolderFilter, PageNumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' Each page request can carry its own userState, so a caller fetching several pages at once
    ''' can match each event to its page.
    ''' </summary>
    Public Overloads Sub GetFoldersByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal PageNumber As Integer, ByVal userState As Object)
        If (Me.GetFoldersByPageOperationCompleted Is Nothing) Then
            Me.GetFoldersByPageOperationCompleted = AddressOf Me.OnGetFoldersByPageOperationCompleted
        End If
        Me.InvokeAsync("GetFoldersByPage", New Object() {AuthenticationTicket, Path, FolderFilter, PageNumber}, Me.GetFoldersByPageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Forwards the paged result through GetFoldersByPageCompleted only if a handler is subscribed.
    ''' </summary>
    Private Sub OnGetFoldersByPageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFoldersByPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFoldersByPageCompleted(Me, New GetFoldersByPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Paged document listing. It mirrors the folder version, but its third child element is named
    ''' DocumentFilter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentsByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer) As System.Xml.XmlNode
        ' DocumentFilter and PageNumber follow the ticket and path in that exact order, matching
        ' the declared parameters.
        Dim results() As Object = Me.Invoke("GetDocumentsByPage", New Object() {AuthenticationTicket, Path, DocumentFilter, PageNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begins the paged document request. The returned IAsyncResult must go to
    ''' EndGetDocumentsByPage.
    ''' </summary>
    Public Function BeginGetDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocumentsByPage", New Object() {AuthenticationTicket, Path, DocumentFilter, PageNumber}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Returns the paged document XmlNode, or rethrows the failure of the call.
    ''' </summary>
    Public Function EndGetDocumentsByPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as user state.
    ''' </summary>
    Public Overloads Sub GetDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer)
        Me.GetDocumentsByPageAsync(AuthenticationTicket, Path, DocumentFilter, PageNumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' The first call sets up the completion delegate. The request itself is queued by InvokeAsync
    ''' and returns at once.
    ''' </summary>
    Public Overloads Sub GetDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal userState As Object)
        If (Me.GetDocumentsByPageOperationCompleted Is Nothing) Then
            Me.GetDocumentsByPageOperationCompleted = AddressOf Me.OnGetDocumentsByPageOperationCompleted
        End If
        Me.InvokeAsync("GetDocumentsByPage", New Object() {AuthenticationTicket, Path, DocumentFilter, PageNumber}, Me.GetDocumentsByPageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Wraps the raw completion in GetDocumentsByPageCompletedEventArgs and raises the event when
    ''' it has handlers.
    ''' </summary>
    Private Sub OnGetDocumentsByPageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDocumentsByPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentsByPageCompleted(Me, New GetDocumentsByPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Combined paged listing with both filters. The wrapper has five child elements in the order
    ''' ticket, path, folder filter, document filter and page number.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetFoldersAndDocumentsByPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetFoldersAndDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer) As System.Xml.XmlNode
        ' Swapping FolderFilter and DocumentFilter here would go unnoticed by the compiler, since
        ' both are strings, but would send each filter under the other's element.
        Dim results() As Object = Me.Invoke("GetFoldersAndDocumentsByPage", New Object() {AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Non-blocking start of the combined paged listing, taking the same five values in the same
    ''' order.
    ''' </summary>
    Public Function BeginGetFoldersAndDocumentsByPage(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetFoldersAndDocumentsByPage", New Object() {AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Completes the combined paged call and casts its single return value.
    ''' </summary>
    Public Function EndGetFoldersAndDocumentsByPage(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts the combined paged request with no user state.
    ''' </summary>
    Public Overloads Sub GetFoldersAndDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer)
        Me.GetFoldersAndDocumentsByPageAsync(AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' Results come back only through GetFoldersAndDocumentsByPageCompleted.
    ''' </summary>
    Public Overloads Sub GetFoldersAndDocumentsByPageAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal FolderFilter As String, ByVal DocumentFilter As String, ByVal PageNumber As Integer, ByVal userState As Object)
        If (Me.GetFoldersAndDocumentsByPageOperationCompleted Is Nothing) Then
            Me.GetFoldersAndDocumentsByPageOperationCompleted = AddressOf Me.OnGetFoldersAndDocumentsByPageOperationCompleted
        End If
        Me.InvokeAsync("GetFoldersAndDocumentsByPage", New Object() {AuthenticationTicket, Path, FolderFilter, DocumentFilter, PageNumber}, Me.GetFoldersAndDocumentsByPageOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises the combined paged Completed event only when someone subscribes.
    ''' </summary>
    Private Sub OnGetFoldersAndDocumentsByPageOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetFoldersAndDocumentsByPageCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetFoldersAndDocumentsByPageCompleted(Me, New GetFoldersAndDocumentsByPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Move operation. Its message carries the ticket, the source path and the destination path,
    ''' and the server's reply is returned as an XmlNode.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Move", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Move(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String) As System.Xml.XmlNode
        ' Source comes before destination in the array. Reversing them would ask the server to
        ' move in the opposite direction, because binding is by position.
        Dim results() As Object = Me.Invoke("Move", New Object() {AuthenticationTicket, SourcePath, DestinationPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts a move without blocking. Completion, including a server fault, is observed through
    ''' EndMove.
    ''' </summary>
    Public Function BeginMove(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Move", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any fault from the move surfaces here as an exception. On success the reply node is
    ''' returned.
    ''' </summary>
    Public Function EndMove(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards to the stateful overload with Nothing as user state.
    ''' </summary>
    Public Overloads Sub MoveAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String)
        Me.MoveAsync(AuthenticationTicket, SourcePath, DestinationPath, Nothing)
    End Sub
    
    ''' <summary>
    ''' The move result, or its error, is delivered through MoveCompleted, with the given userState
    ''' echoed back.
    ''' </summary>
    Public Overloads Sub MoveAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal userState As Object)
        If (Me.MoveOperationCompleted Is Nothing) Then
            Me.MoveOperationCompleted = AddressOf Me.OnMoveOperationCompleted
        End If
        Me.InvokeAsync("Move", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, Me.MoveOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Builds MoveCompletedEventArgs from the base arguments and raises MoveCompleted when it has
    ''' subscribers.
    ''' </summary>
    Private Sub OnMoveOperationCompleted(ByVal arg As Object)
        If (Not (Me.MoveCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent MoveCompleted(Me, New MoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Copy operation, shaped like Move: ticket, source path and destination path, with an XmlNode
    ''' reply.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Copy", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Copy(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String) As System.Xml.XmlNode
        ' The argument order is the same as Move, source first and then destination.
        Dim results() As Object = Me.Invoke("Copy", New Object() {AuthenticationTicket, SourcePath, DestinationPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begins a copy. The returned IAsyncResult must later be passed to EndCopy.
    ''' </summary>
    Public Function BeginCopy(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("Copy", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Waits for the copy reply, rethrowing any failure, and casts it to XmlNode.
    ''' </summary>
    Public Function EndCopy(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Starts a copy with a Nothing user state.
    ''' </summary>
    Public Overloads Sub CopyAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String)
        Me.CopyAsync(AuthenticationTicket, SourcePath, DestinationPath, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completion delegate is created on first use. The copy outcome arrives through
    ''' CopyCompleted.
    ''' </summary>
    Public Overloads Sub CopyAsync(ByVal AuthenticationTicket As String, ByVal SourcePath As String, ByVal DestinationPath As String, ByVal userState As Object)
        If (Me.CopyOperationCompleted Is Nothing) Then
            Me.CopyOperationCompleted = AddressOf Me.OnCopyOperationCompleted
        End If
        Me.InvokeAsync("Copy", New Object() {AuthenticationTicket, SourcePath, DestinationPath}, Me.CopyOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises CopyCompleted with typed args when a handler is attached. Otherwise the outcome is
    ''' discarded.
    ''' </summary>
    Private Sub OnCopyOperationCompleted(ByVal arg As Object)
        If (Not (Me.CopyCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CopyCompleted(Me, New CopyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Download operation returning binary content. The return attribute declares the response
    ''' element as base64Binary, so the serializer decodes the base64 text into the returned byte
    ''' array. Paths is sent as one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DownloadZip", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DownloadZip(ByVal AuthenticationTicket As String, ByVal Paths As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
        ' The single return value is the decoded byte array. A Nothing result passes through as
        ' Nothing.
        Dim results() As Object = Me.Invoke("DownloadZip", New Object() {AuthenticationTicket, Paths})
        Return CType(results(0),Byte())
    End Function
    
    ''' <summary>
    ''' Starts the zip download asynchronously. The decoded bytes become available through EndInvoke
    ''' on the returned IAsyncResult.
    ''' </summary>
    Public Function BeginDownloadZip(ByVal AuthenticationTicket As String, ByVal Paths As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The two values, ticket then Paths, must match the DownloadZip parameter order, since the
        ' operation name selects that method's signature for serialization.
        Return Me.BeginInvoke("DownloadZip", New Object() {AuthenticationTicket, Paths}, callback, asyncState)
    End Function
    
End Class
