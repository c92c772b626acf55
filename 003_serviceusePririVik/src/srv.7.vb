' Client-side proxy for a remote SOAP web service over HTTP, covering document and version text,
' comments and links between documents, with an authentication ticket string sent as the first
' argument of every call. Each operation is offered in up to three styles that all go through the
' base class. A decorated synchronous method hands its name and an argument array to Invoke and
' casts the first result to XmlNode. Begin/End pairs wrap BeginInvoke and EndInvoke. Async
' overloads call InvokeAsync through a completion delegate created once per operation, and that
' delegate raises a Completed event. Replies are returned as raw XML nodes and never parsed here,
' so callers must read the server's XML themselves.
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
    ''' Finishes a GetDocumentAbstract call begun through BeginInvoke: EndInvoke blocks until the
    ''' reply is in, rethrows any fault or transport error from that call, and returns the
    ''' deserialized values, of which the first is the web method's return value.
    ''' </summary>
    Public Function EndGetDocumentAbstract(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        ' With Option Strict Off the cast is still explicit; a Nothing result stays Nothing, while
        ' any other non-XmlNode object would raise InvalidCastException.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as user state, so a handler of GetDocumentAbstractCompleted sees Nothing in
    ''' UserState and cannot tell this call apart from another started the same way.
    ''' </summary>
    Public Overloads Sub GetDocumentAbstractAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer)
        Me.GetDocumentAbstractAsync(AuthenticationTicket, Path, VersionNumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the request without blocking; the answer arrives only through the
    ''' GetDocumentAbstractCompleted event. userState rides along unchanged and comes back in the
    ''' event arguments; a non-null userState that is still in use by an unfinished call on this
    ''' instance is rejected by the base class with an ArgumentException.
    ''' </summary>
    Public Overloads Sub GetDocumentAbstractAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        ' The completion delegate is built on first use and kept in a field, so every later async
        ' call of this operation on the same instance reports through the same private handler.
        If (Me.GetDocumentAbstractOperationCompleted Is Nothing) Then
            Me.GetDocumentAbstractOperationCompleted = AddressOf Me.OnGetDocumentAbstractOperationCompleted
        End If
        ' The array must list the arguments in the web method's parameter order, because the
        ' serializer maps them by position: ticket, path, then version number.
        Me.InvokeAsync("GetDocumentAbstract", New Object() {AuthenticationTicket, Path, VersionNumber}, Me.GetDocumentAbstractOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Typed as a SendOrPostCallback target, so the base class's InvokeCompletedEventArgs arrive as
    ''' a plain Object and are cast back here; the base class posts this callback through the
    ''' synchronization context captured when the call started, so in a UI application it runs on
    ''' the starting thread.
    ''' </summary>
    Private Sub OnGetDocumentAbstractOperationCompleted(ByVal arg As Object)
        ' The backing delegate of the event is Nothing when no handler is attached; in that case
        ' nothing is raised and the outcome of the call, error included, is reported nowhere.
        If (Not (Me.GetDocumentAbstractCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are forwarded unchanged; when Error is set
            ' or the call was cancelled, Results is not a usable reply, so handlers have to check
            ' those two first.
            RaiseEvent GetDocumentAbstractCompleted(Me, New GetDocumentAbstractCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Document/literal, wrapped: the action string is sent as the SOAPAction header, the
    ''' parameters become child elements of one request element named after the operation, and
    ''' request and response share a single namespace with no SOAP encoding.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Invoke serializes the ticket and path, posts to the proxy's Url and blocks until the
        ' reply; a SOAP fault surfaces as SoapException and an HTTP or network failure as
        ' WebException.
        Dim results() As Object = Me.Invoke("GetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path})
        ' Element 0 of the results holds the return value; any out parameters would follow it, and
        ' this operation has none.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Non-blocking form of the same request; callback runs when the reply is in, asyncState is
    ''' exposed as the result's AsyncState, and the IAsyncResult returned here must later be handed
    ''' to EndGetDocumentTextOnlyContent.
    ''' </summary>
    Public Function BeginGetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Calling this before completion blocks the caller; it is also where an error from the request
    ''' is thrown, not in the Begin call.
    ''' </summary>
    Public Function EndGetDocumentTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Same as the overload below with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetDocumentTextOnlyContentAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    ''' <summary>
    ''' Event-based variant: the result comes back via GetDocumentTextOnlyContentCompleted, with
    ''' userState returned in the event arguments.
    ''' </summary>
    Public Overloads Sub GetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        ' Lazy creation keeps one delegate per operation, so repeated calls do not allocate a new
        ' callback each time.
        If (Me.GetDocumentTextOnlyContentOperationCompleted Is Nothing) Then
            Me.GetDocumentTextOnlyContentOperationCompleted = AddressOf Me.OnGetDocumentTextOnlyContentOperationCompleted
        End If
        ' Same two-element argument array as the synchronous call, ticket first and path second.
        Me.InvokeAsync("GetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path}, Me.GetDocumentTextOnlyContentOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentTextOnlyContentOperationCompleted(ByVal arg As Object)
        ' Building the event arguments is skipped when nobody listens; RaiseEvent alone would do
        ' nothing in that case either.
        If (Not (Me.GetDocumentTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentTextOnlyContentCompleted(Me, New GetDocumentTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same wrapped literal binding; VersionNumber picks which version's text is fetched and is
    ''' sent as the XML text of an integer element, with no range check here, so zero or negative
    ''' numbers reach the server as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVersionTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer) As System.Xml.XmlNode
        ' Example: ticket T, path a.txt and version 2 produce a request element whose three child
        ' elements hold T, a.txt and 2, in that order.
        Dim results() As Object = Me.Invoke("GetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' The version number sits between path and callback; the object array, not the signature, sets
    ''' what goes on the wire.
    ''' </summary>
    Public Function BeginGetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' The reply node is whatever XML the server returned for the version; no check of its content
    ''' happens here.
    ''' </summary>
    Public Function EndGetVersionTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Delegates with Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer)
        Me.GetVersionTextOnlyContentAsync(AuthenticationTicket, Path, VersionNumber, Nothing)
    End Sub
    
    ''' <summary>
    ''' The handler for GetVersionTextOnlyContentCompleted receives the XmlNode through the event
    ''' arguments rather than a return value.
    ''' </summary>
    Public Overloads Sub GetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal userState As Object)
        If (Me.GetVersionTextOnlyContentOperationCompleted Is Nothing) Then
            Me.GetVersionTextOnlyContentOperationCompleted = AddressOf Me.OnGetVersionTextOnlyContentOperationCompleted
        End If
        ' Positional order ticket, path, version must match the web method's parameters or the
        ' server receives values in the wrong elements.
        Me.InvokeAsync("GetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber}, Me.GetVersionTextOnlyContentOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetVersionTextOnlyContentOperationCompleted(ByVal arg As Object)
        ' No handler attached means the completed call is silently dropped.
        If (Not (Me.GetVersionTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetVersionTextOnlyContentCompleted(Me, New GetVersionTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Writes ContentText as the text of the document at Path; the serializer escapes markup
    ''' characters, so a string containing angle brackets arrives as literal text, not as XML.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetDocumentTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String) As System.Xml.XmlNode
        ' The server's reply to the write comes back as an XmlNode like the read operations; this
        ' method does not inspect it, so any success or failure the server reports inside it must
        ' be read by the caller.
        Dim results() As Object = Me.Invoke("SetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path, ContentText})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the write; the request is sent in the background and
    ''' EndSetDocumentTextOnlyContent yields the reply node or throws the call's error.
    ''' </summary>
    Public Function BeginSetDocumentTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path, ContentText}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' EndInvoke must get the IAsyncResult from the matching Begin call; passing one from a
    ''' different operation leaves the result unmatched.
    ''' </summary>
    Public Function EndSetDocumentTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Overload with no user state; the completion event still fires with UserState set to Nothing.
    ''' </summary>
    Public Overloads Sub SetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String)
        Me.SetDocumentTextOnlyContentAsync(AuthenticationTicket, Path, ContentText, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starts the write without waiting; the caller learns the outcome only from
    ''' SetDocumentTextOnlyContentCompleted.
    ''' </summary>
    Public Overloads Sub SetDocumentTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal ContentText As String, ByVal userState As Object)
        If (Me.SetDocumentTextOnlyContentOperationCompleted Is Nothing) Then
            Me.SetDocumentTextOnlyContentOperationCompleted = AddressOf Me.OnSetDocumentTextOnlyContentOperationCompleted
        End If
        ' Argument order ticket, path, content text mirrors the synchronous call.
        Me.InvokeAsync("SetDocumentTextOnlyContent", New Object() {AuthenticationTicket, Path, ContentText}, Me.SetDocumentTextOnlyContentOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetDocumentTextOnlyContentOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the reply of the write, and any error, are not surfaced.
        If (Not (Me.SetDocumentTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetDocumentTextOnlyContentCompleted(Me, New SetDocumentTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Writes text for one numbered version instead of the current document; the four arguments go
    ''' out in the order ticket, path, version number, content text.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetVersionTextOnlyContent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String) As System.Xml.XmlNode
        ' Same blocking Invoke path; faults arrive as SoapException rather than as an error node.
        Dim results() As Object = Me.Invoke("SetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber, ContentText})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form carries all four service arguments plus callback and state, which the base class
    ''' keeps in the returned IAsyncResult.
    ''' </summary>
    Public Function BeginSetVersionTextOnlyContent(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("SetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber, ContentText}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the version write completes and then returns the first result element.
    ''' </summary>
    Public Function EndSetVersionTextOnlyContent(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Supplies Nothing for userState and defers to the full overload.
    ''' </summary>
    Public Overloads Sub SetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String)
        Me.SetVersionTextOnlyContentAsync(AuthenticationTicket, Path, VersionNumber, ContentText, Nothing)
    End Sub
    
    ''' <summary>
    ''' Non-blocking write of a version; outcome delivered through
    ''' SetVersionTextOnlyContentCompleted.
    ''' </summary>
    Public Overloads Sub SetVersionTextOnlyContentAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal VersionNumber As Integer, ByVal ContentText As String, ByVal userState As Object)
        If (Me.SetVersionTextOnlyContentOperationCompleted Is Nothing) Then
            Me.SetVersionTextOnlyContentOperationCompleted = AddressOf Me.OnSetVersionTextOnlyContentOperationCompleted
        End If
        ' VersionNumber stays an Integer in the boxed array, so it is serialized as an integer
        ' element, not as a string.
        Me.InvokeAsync("SetVersionTextOnlyContent", New Object() {AuthenticationTicket, Path, VersionNumber, ContentText}, Me.SetVersionTextOnlyContentOperationCompleted, userState)
    End Sub
    
    Private Sub OnSetVersionTextOnlyContentOperationCompleted(ByVal arg As Object)
        ' Event raised only when a handler is attached.
        If (Not (Me.SetVersionTextOnlyContentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SetVersionTextOnlyContentCompleted(Me, New SetVersionTextOnlyContentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Fetches the comments of the document at Path; only the ticket and path are sent.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetDocumentComments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDocumentComments(ByVal AuthenticationTicket As String, ByVal Path As String) As System.Xml.XmlNode
        ' Two-element argument array, same shape as the text-only read.
        Dim results() As Object = Me.Invoke("GetDocumentComments", New Object() {AuthenticationTicket, Path})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' IAsyncResult pattern; pair with EndGetDocumentComments.
    ''' </summary>
    Public Function BeginGetDocumentComments(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("GetDocumentComments", New Object() {AuthenticationTicket, Path}, callback, asyncState)
    End Function
    
    Public Function EndGetDocumentComments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState.
    ''' </summary>
    Public Overloads Sub GetDocumentCommentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String)
        Me.GetDocumentCommentsAsync(AuthenticationTicket, Path, Nothing)
    End Sub
    
    ''' <summary>
    ''' Comments arrive through GetDocumentCommentsCompleted rather than as a return value.
    ''' </summary>
    Public Overloads Sub GetDocumentCommentsAsync(ByVal AuthenticationTicket As String, ByVal Path As String, ByVal userState As Object)
        If (Me.GetDocumentCommentsOperationCompleted Is Nothing) Then
            Me.GetDocumentCommentsOperationCompleted = AddressOf Me.OnGetDocumentCommentsOperationCompleted
        End If
        Me.InvokeAsync("GetDocumentComments", New Object() {AuthenticationTicket, Path}, Me.GetDocumentCommentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDocumentCommentsOperationCompleted(ByVal arg As Object)
        ' Skipped entirely when no handler is attached.
        If (Not (Me.GetDocumentCommentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDocumentCommentsCompleted(Me, New GetDocumentCommentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The only operation here that takes nothing but the ticket; the reply node lists association
    ''' types as the server defines them.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociationTypes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssociationTypes(ByVal AuthenticationTicket As String) As System.Xml.XmlNode
        ' Single-element argument array holding just the ticket.
        Dim results() As Object = Me.Invoke("AssociationTypes", New Object() {AuthenticationTicket})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Non-blocking form; EndAssociationTypes returns the node.
    ''' </summary>
    Public Function BeginAssociationTypes(ByVal AuthenticationTicket As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AssociationTypes", New Object() {AuthenticationTicket}, callback, asyncState)
    End Function
    
    Public Function EndAssociationTypes(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub AssociationTypesAsync(ByVal AuthenticationTicket As String)
        Me.AssociationTypesAsync(AuthenticationTicket, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reply delivered through AssociationTypesCompleted.
    ''' </summary>
    Public Overloads Sub AssociationTypesAsync(ByVal AuthenticationTicket As String, ByVal userState As Object)
        If (Me.AssociationTypesOperationCompleted Is Nothing) Then
            Me.AssociationTypesOperationCompleted = AddressOf Me.OnAssociationTypesOperationCompleted
        End If
        Me.InvokeAsync("AssociationTypes", New Object() {AuthenticationTicket}, Me.AssociationTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssociationTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.AssociationTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssociationTypesCompleted(Me, New AssociationTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Links DocumentPath to AssociateWith_DocumentPath with the given AssociationTypeID; nothing
    ''' here checks that the ID matches a type the server knows, so an unknown ID is sent as given.
    ''' In the wrapped style each child element is named after its parameter, so renaming a
    ''' parameter changes the XML the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociateDocument", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssociateDocument(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer) As System.Xml.XmlNode
        ' Four arguments in order: ticket, source path, target path, type ID.
        Dim results() As Object = Me.Invoke("AssociateDocument", New Object() {AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form of the link request; the same four values are captured in the array before the
    ''' call returns.
    ''' </summary>
    Public Function BeginAssociateDocument(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AssociateDocument", New Object() {AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Any server fault on the link request is thrown here rather than at Begin.
    ''' </summary>
    Public Function EndAssociateDocument(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Nothing is passed as userState.
    ''' </summary>
    Public Overloads Sub AssociateDocumentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer)
        Me.AssociateDocumentAsync(AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID, Nothing)
    End Sub
    
    ''' <summary>
    ''' Link request started without blocking; result through AssociateDocumentCompleted.
    ''' </summary>
    Public Overloads Sub AssociateDocumentAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociateWith_DocumentPath As String, ByVal AssociationTypeID As Integer, ByVal userState As Object)
        If (Me.AssociateDocumentOperationCompleted Is Nothing) Then
            Me.AssociateDocumentOperationCompleted = AddressOf Me.OnAssociateDocumentOperationCompleted
        End If
        Me.InvokeAsync("AssociateDocument", New Object() {AuthenticationTicket, DocumentPath, AssociateWith_DocumentPath, AssociationTypeID}, Me.AssociateDocumentOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssociateDocumentOperationCompleted(ByVal arg As Object)
        ' No subscriber means the outcome is not reported.
        If (Not (Me.AssociateDocumentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssociateDocumentCompleted(Me, New AssociateDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Removes the link between DocumentPath and AssociationWith_DocumentPath; IsReverseAssociation
    ''' is sent as an XML boolean, true or false, and the two path parameter names here differ from
    ''' those of AssociateDocument, which shapes the element names on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RemoveAssociation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function RemoveAssociation(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean) As System.Xml.XmlNode
        ' Order ticket, path, other path, flag must match the web method's parameters.
        Dim results() As Object = Me.Invoke("RemoveAssociation", New Object() {AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form; pair the returned IAsyncResult with EndRemoveAssociation.
    ''' </summary>
    Public Function BeginRemoveAssociation(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("RemoveAssociation", New Object() {AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation}, callback, asyncState)
    End Function
    
    ''' <summary>
    ''' Blocks until the removal reply is in and rethrows any error from it.
    ''' </summary>
    Public Function EndRemoveAssociation(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub RemoveAssociationAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean)
        Me.RemoveAssociationAsync(AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation, Nothing)
    End Sub
    
    ''' <summary>
    ''' Removal started without blocking; outcome through RemoveAssociationCompleted.
    ''' </summary>
    Public Overloads Sub RemoveAssociationAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal AssociationWith_DocumentPath As String, ByVal IsReverseAssociation As Boolean, ByVal userState As Object)
        If (Me.RemoveAssociationOperationCompleted Is Nothing) Then
            Me.RemoveAssociationOperationCompleted = AddressOf Me.OnRemoveAssociationOperationCompleted
        End If
        Me.InvokeAsync("RemoveAssociation", New Object() {AuthenticationTicket, DocumentPath, AssociationWith_DocumentPath, IsReverseAssociation}, Me.RemoveAssociationOperationCompleted, userState)
    End Sub
    
    Private Sub OnRemoveAssociationOperationCompleted(ByVal arg As Object)
        ' Nothing is raised when there is no handler.
        If (Not (Me.RemoveAssociationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent RemoveAssociationCompleted(Me, New RemoveAssociationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Lists the documents linked to DocumentPath; the reply node is returned without being parsed
    ''' here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AssociatedDocuments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AssociatedDocuments(ByVal AuthenticationTicket As String, ByVal DocumentPath As String) As System.Xml.XmlNode
        ' Two-element array, ticket then path.
        Dim results() As Object = Me.Invoke("AssociatedDocuments", New Object() {AuthenticationTicket, DocumentPath})
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Begin form; EndAssociatedDocuments returns the node.
    ''' </summary>
    Public Function BeginAssociatedDocuments(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Return Me.BeginInvoke("AssociatedDocuments", New Object() {AuthenticationTicket, DocumentPath}, callback, asyncState)
    End Function
    
    Public Function EndAssociatedDocuments(ByVal asyncResult As System.IAsyncResult) As System.Xml.XmlNode
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub AssociatedDocumentsAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String)
        Me.AssociatedDocumentsAsync(AuthenticationTicket, DocumentPath, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reply comes via AssociatedDocumentsCompleted.
    ''' </summary>
    Public Overloads Sub AssociatedDocumentsAsync(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal userState As Object)
        If (Me.AssociatedDocumentsOperationCompleted Is Nothing) Then
            Me.AssociatedDocumentsOperationCompleted = AddressOf Me.OnAssociatedDocumentsOperationCompleted
        End If
        Me.InvokeAsync("AssociatedDocuments", New Object() {AuthenticationTicket, DocumentPath}, Me.AssociatedDocumentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnAssociatedDocumentsOperationCompleted(ByVal arg As Object)
        ' Event arguments are built only when a handler exists.
        If (Not (Me.AssociatedDocumentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AssociatedDocumentsCompleted(Me, New AssociatedDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Adds CommentText as a comment on DocumentPath through a blocking call; like the other
    ''' writes, the server's reply comes back as an XmlNode that is not inspected here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddDocumentComment", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddDocumentComment(ByVal AuthenticationTicket As String, ByVal DocumentPath As String, ByVal CommentText As String) As System.Xml.XmlNode
        ' Three arguments in order ticket, path, comment text; the text is escaped as XML
        ' character data during serialization.
        Dim results() As Object = Me.Invoke("AddDocumentComment", New Object() {AuthenticationTicket, DocumentPath, CommentText})
        ' First result element is the reply node; Nothing stays Nothing after the cast.
        Return CType(results(0),System.Xml.XmlNode)
    End Function
    
End Class
